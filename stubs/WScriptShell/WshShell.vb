' Stand-in for Windows Script Host's WScript.Shell COM object, which Installer.Commit creates with
' CreateObject("WScript.Shell") to write a shortcut. There is no COM here: CreateObject finds this
' class by its ProgId in a loaded or referenced assembly. Only what Commit calls is here. A Windows
' .lnk file can't be made, so Save writes the shortcut's values to its path as "Name=value" lines.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WshShell

    Public Function CreateShortcut(pathLink As String) As WshShortcut
        Return New WshShortcut(pathLink)
    End Function

End Class

Public Class WshShortcut

    Public ReadOnly Property FullName As String
    Public Property Description As String = ""
    Public Property TargetPath As String = ""
    Public Property WorkingDirectory As String = ""

    Public Sub New(pathLink As String)
        FullName = pathLink
    End Sub

    Public Sub Save()
        File.WriteAllLines(FullName, {"Description=" & Description, "TargetPath=" & TargetPath, "WorkingDirectory=" & WorkingDirectory})
    End Sub

End Class
