Imports System.IO

''' <summary>The custom action as the Windows Installer host runs it after install (the README's example).</summary>
Public Class CustomActionTests

    ''' <summary>
    ''' The installer is expected beside the test assembly and is copied into a fresh temporary
    ''' folder, whose path is passed to the custom action as its only argument.
    ''' </summary>
    Private Const INSTALLER_NAME As String = "ひな形Bank標準テンプレート201507_01.exe"

    <Fact>
    Public Sub CommitStartsTheTemplateInstallerAndSavesTheShortcut()
        Dim commonData As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        Dim templates As String = Path.Combine(commonData, "ひな形Bank2014標準テンプレート")
        Dim laid As String = Path.Combine(templates, "sample", "売買", "契約書", "土地売買契約書.xls")
        ' Deleting the four category folders first means the file checks below can pass only if
        ' this run's installer lays them out again.
        For Each category In {"data/売買", "data/賃貸", "sample/売買", "sample/賃貸"}
            If Directory.Exists(Path.Combine(templates, category)) Then Directory.Delete(Path.Combine(templates, category), True)
        Next
        ' The trailing separator is needed because file names are appended to this path with &
        ' below.
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, INSTALLER_NAME), dir & INSTALLER_NAME)

        CustomActionExample.Example.Main({dir})

        ' The shortcut is read as three plain key=value text lines: description, target folder and
        ' working folder.
        Assert.Equal({"Description=ひな形Bank2014標準テンプレート",
                      "TargetPath=" & commonData & "\ひな形Bank2014標準テンプレート",
                      "WorkingDirectory=" & commonData},
                     File.ReadAllLines(dir & "ひな形Bank2014標準テンプレート.lnk"))
        Dim waited As New Stopwatch()
        waited.Start()
        ' The template files appear after Main has returned. The loop polls every 100 ms for up to
        ' 30 seconds, and the assert below fails if the file never appeared.
        Do Until File.Exists(laid) OrElse waited.Elapsed.TotalSeconds > 30
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(File.Exists(laid))
        Assert.True(File.Exists(Path.Combine(templates, "data", "賃貸", "重要事項説明書", "建物賃貸借重要事項説明書.xls")))
        Directory.Delete(dir, True)
    End Sub

End Class
