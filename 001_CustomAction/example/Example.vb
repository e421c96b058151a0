' Does the Windows Installer host's part for the custom action, and no more: the installer's
' context with name and dir (the folder holding the template package's installer, ending with the
' path separator, as Commit appends file names to it), then Install and Commit with one saved state.
' Usage: CustomActionExample.exe [dir]   (dir: this program's folder unless given)
Imports System.Collections
Imports System.Configuration.Install

Public Module Example

    Sub Main(args As String())
        Dim dir As String = If(args.Length > 0, args(0), AppDomain.CurrentDomain.BaseDirectory)
        If Not dir.EndsWith(IO.Path.DirectorySeparatorChar) Then dir &= IO.Path.DirectorySeparatorChar

        Dim action As New CustomAction.Installer()
        action.Context = New InstallContext()
        action.Context.Parameters("name") = "ひな形Bank2014"
        action.Context.Parameters("dir") = dir
        Dim savedState As New Hashtable()
        action.Install(savedState)
        action.Commit(savedState)
        Console.WriteLine("Committed: " & dir & "ひな形Bank2014標準テンプレート.lnk")
    End Sub

End Module
