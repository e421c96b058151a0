Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Win32
Imports HinagataBank

''' <summary>
''' The New, Open and home panels. The templates live under the fixed CommonApplicationData folder,
''' so the tests make their own categories there and remove them afterwards. Under Mono, opening a
''' document always fails (no shell handler), so a job ends in the code's own failure report.
''' </summary>
Public Class NewFileTests
    Implements IDisposable

    ''' <summary>
    ''' This is the program's own failure text when a document cannot be opened, and every opening
    ''' test here ends with it.
    ''' </summary>
    Private Const NOT_OPENED As String = "Excelがインストールされていない、" & vbCrLf & "もしくは指定したファイルが見つかりません。"
    ''' <summary>
    ''' These are the top-level folders the tests create and Dispose deletes: two under the sample
    ''' data path and one under the default data path.
    ''' </summary>
    Private ReadOnly categories() As String = {Class01define.DATA_PATH_SAMPLE & "\試験A", Class01define.DATA_PATH_SAMPLE & "\試験B", Class01define.DATA_PATH_DEFAULT & "\試験C"}
    Private ReadOnly form As Form01Main

    Public Sub New()
        ' Empty files are enough because the lists are built from folder and file names in the
        ' form category\type\file.
        For Each template In {"試験A\売買\a.xls", "試験A\売買\b.xls", "試験A\賃貸\c.xls", "試験B\重説\d.xls"}
            Directory.CreateDirectory(Path.GetDirectoryName(Class01define.DATA_PATH_SAMPLE & "\" & template))
            File.WriteAllText(Class01define.DATA_PATH_SAMPLE & "\" & template, "")
        Next
        Directory.CreateDirectory(categories(2) & "\管理")
        File.WriteAllText(categories(2) & "\管理\e.xls", "")
        ' The form is shown only after the folders exist.
        ResetRegistry()
        form = ShowMain()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        For Each category In categories
            ' Recursive delete removes each category together with its type folders and files.
            Directory.Delete(category, True)
        Next
        WebRequest.DefaultWebProxy = Nothing
    End Sub

    ''' <summary>
    ''' Cast(Of String) throws if any item is not a String.
    ''' </summary>
    Private Shared Function Items(list As ComboBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>
    ''' Returns Nothing when the key does not exist, which the tests use to prove that no choice was
    ''' stored under that key.
    ''' </summary>
    Private Shared Function Choice(key As String) As String()
        Dim values As RegistryKey = Registry.CurrentUser.OpenSubKey(key)
        If values Is Nothing Then Return Nothing
        Return {CStr(values.GetValue("CATEGORY")), CStr(values.GetValue("TYPE")), CStr(values.GetValue("FILENAME"))}
    End Function

    ''' <summary>Answers the guide dialog, with "don't show again" checked or not.</summary>
    Private Shared Function Guide(dontShowAgain As Boolean) As Action(Of Form)
        ' Answering calls this with the open modal window, and the cast assumes that window is the
        ' guide.
        Return Sub(dialog)
                   Dim guideForm As Form02RibbonMsg = CType(dialog, Form02RibbonMsg)
                   guideForm.ChkBoxRibbonMsg.Checked = dontShowAgain
                   Click(guideForm.BtnRibbonMsgOK)
               End Sub
    End Function

    <Fact>
    Public Sub ListsFollowTheFoldersAndTheNextStartSelectsTheLastChoice()
        Click(form.PicBox_Menu02)
        ' Before a choice is made, the category box shows the prompt, and the type list holds only
        ' the prompt.
        Assert.Equal(Class01define.CMB_NEW_SELECT_MSG, form.CmbBox_New_Category.Text)
        Assert.Contains("試験A", Items(form.CmbBox_New_Category))
        Assert.Contains("試験B", Items(form.CmbBox_New_Category))
        ' 試験C exists only under the default data path, so sample mode does not list it.
        Assert.DoesNotContain("試験C", Items(form.CmbBox_New_Category))
        Assert.Equal({Class01define.CMB_NEW_SELECT_MSG}, Items(form.CmbBox_New_Type))

        form.CmbBox_New_Category.Text = "試験A"
        ' Setting a category's text fills the type list with that category's subfolders after the
        ' prompt, and choosing a type fills the file list the same way.
        Assert.Equal({Class01define.CMB_NEW_SELECT_MSG, "売買", "賃貸"}, Items(form.CmbBox_New_Type))
        form.CmbBox_New_Type.Text = "売買"
        Assert.Equal({Class01define.CMB_NEW_SELECT_MSG, "a.xls", "b.xls"}, Items(form.CmbBox_New_File))
        ' Changing the category rebuilds the type list and empties the file list back to the
        ' prompt.
        form.CmbBox_New_Category.Text = "試験B"
        Assert.Equal({Class01define.CMB_NEW_SELECT_MSG, "重説"}, Items(form.CmbBox_New_Type))
        Assert.Equal({Class01define.CMB_NEW_SELECT_MSG}, Items(form.CmbBox_New_File))

        form.CmbBox_New_Category.Text = "試験A"
        form.CmbBox_New_Type.Text = "賃貸"
        form.CmbBox_New_File.Text = "c.xls"
        ' The click shows the guide first and then the failure box; Answering records the guide's
        ' type name followed by the message text.
        Assert.Equal({"Form02RibbonMsg", NOT_OPENED}, Answering(Sub() Click(form.BtnNew_Sample), Guide(False)))
        ' The choice is stored under the sample key only.
        Assert.Equal({"試験A", "賃貸", "c.xls"}, Choice(Class01define.REG_SUB_KEY_NEWFILE_SAMPLE_PATH))
        Assert.Null(Choice(Class01define.REG_SUB_KEY_NEWFILE_AUTH_PATH))

        ' A second window reads the stored choice and selects it again.
        Using second = ShowMain()
            Click(second.PicBox_Menu02)
            Assert.Equal("試験A", second.CmbBox_New_Category.Text)
            Assert.Equal("賃貸", second.CmbBox_New_Type.Text)
            Assert.Equal("c.xls", second.CmbBox_New_File.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GuideShowsUntilDontShowAgainAndThenOnlyWhenAskedFor()
        Click(form.PicBox_Menu02)
        ' The guide keeps appearing until it is closed with "don't show again" checked, which
        ' stores "1". After that it is skipped, until the New tab's guide check box is ticked
        ' again.
        Assert.Equal({"Form02RibbonMsg", NOT_OPENED}, Answering(Sub() Click(form.BtnNew_Sample), Guide(False)))
        Assert.Equal({"Form02RibbonMsg", NOT_OPENED}, Answering(Sub() Click(form.BtnNew_Sample), Guide(True)))
        Assert.Equal("1", Registry.CurrentUser.OpenSubKey(Class01define.REG_SUB_KEY_SETTING_PATH).GetValue(Class01define.REG_KEY_RIBBON_MSG))
        Assert.Equal({NOT_OPENED}, Answering(Sub() Click(form.BtnNew_Sample), Guide(False)))
        form.ChkBox_New_GuideShow.Checked = True
        Assert.Equal({"Form02RibbonMsg", NOT_OPENED}, Answering(Sub() Click(form.BtnNew_Sample), Guide(False)))
    End Sub

    <Fact>
    Public Sub LicensedModeListsTheDataFolderAndStoresUnderTheAuthKeyAndLogsTheFailure()
        ' The log is deleted first, so its contents can only come from this test.
        Dim log As String = Class01define.LOG_PATH & "\" & Class01define.LOG_NAME
        File.Delete(log)
        ' Outside sample mode, the lists come from the default data path, so 試験C appears and 試験A
        ' does not.
        SetField(form, "boSampleMode", False)
        Click(form.PicBox_Menu02)
        Assert.Contains("試験C", Items(form.CmbBox_New_Category))
        Assert.DoesNotContain("試験A", Items(form.CmbBox_New_Category))
        form.CmbBox_New_Category.Text = "試験C"
        form.CmbBox_New_Type.Text = "管理"
        form.CmbBox_New_File.Text = "e.xls"
        Assert.Equal({"Form02RibbonMsg", NOT_OPENED}, Answering(Sub() Click(form.BtnNew_Open), Guide(False)))
        Assert.Equal({"試験C", "管理", "e.xls"}, Choice(Class01define.REG_SUB_KEY_NEWFILE_AUTH_PATH))
        Assert.Null(Choice(Class01define.REG_SUB_KEY_NEWFILE_SAMPLE_PATH))
        ' The log entry names the Win32Exception that the failed open raised.
        Assert.Contains("System.ComponentModel.Win32Exception", File.ReadAllText(log))
    End Sub

    <Fact>
    Public Sub OpenOpensTheChosenFileAndCancelDoesNothing()
        Click(form.PicBox_Menu03)
        ' This exact string is what the file dialog must report back as FileName.
        Dim chosen As String = categories(2) & "/管理/e.xls"
        Dim choose As Action(Of Form) =
            Sub(dialog)
                ' Reflection reaches the dialog's private file-name box and Open button, types the
                ' path and presses Open.
                Dim fields = GetType(FileDialog)
                CType(fields.GetField("fileNameComboBox", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form.OpenFileDialog1), ComboBox).Text = chosen
                CType(fields.GetField("openSaveButton", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form.OpenFileDialog1), Button).PerformClick()
            End Sub
        ' DialogForm is the type name recorded for the file dialog's window; the layout button
        ' follows the same path.
        Assert.Equal({"DialogForm", NOT_OPENED}, Answering(Sub() Click(form.Btn_FileOpen_FileOpen), choose))
        Assert.Equal(chosen, form.OpenFileDialog1.FileName)
        Assert.Equal({"DialogForm", NOT_OPENED}, Answering(Sub() Click(form.Btn_FileOpen_LayoutOpen), choose))
        ' Closing the dialog without a choice produces no failure box, so cancelling opens
        ' nothing.
        Assert.Equal({"DialogForm"}, Answering(Sub() Click(form.Btn_FileOpen_FileOpen), Sub(dialog) dialog.Close()))
    End Sub

    <Fact>
    Public Sub NewsRefreshAsksTheVersionServer()
        ' The page the news panel then shows can't be seen under Mono (its WebBrowser has no engine).
        Dim server As New TcpListener(IPAddress.Loopback, 0)
        server.Start()
        Dim asked As New List(Of String)
        Dim serving As New Threading.Thread(
            Sub()
                ' The server answers two requests, the first with an empty body and the second
                ' with a VER line, and records the request line of each.
                For Each answer In {"", "VER=9.9.9.9"}
                    Using client = server.AcceptTcpClient(), stream = client.GetStream()
                        Dim reader As New StreamReader(stream)
                        asked.Add(reader.ReadLine())
                        ' Reads and discards header lines up to the blank line that ends them.
                        Do While reader.ReadLine() <> ""
                        Loop
                        ' Content-Length tells the client where the body ends; with 0, the first
                        ' reply has no body.
                        Dim reply() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & answer.Length & vbCrLf & vbCrLf & answer)
                        stream.Write(reply, 0, reply.Length)
                    End Using
                Next
            End Sub)
        serving.Start()
        ProxyTo(CType(server.LocalEndpoint, IPEndPoint).Port)
        Click(form.BtnMenu01_Infomation)
        ' Join is capped at five seconds, so a missing request cannot hang the test; asked then
        ' holds fewer lines and the assert fails.
        serving.Join(5000)
        server.Stop()
        ' Through a proxy, the request line carries the absolute URL. Cutting at the last space
        ' drops the HTTP version, which leaves a HEAD and then a GET of the version URL.
        Assert.Equal({"HEAD " & Class01define.HINAGATA_VERSION_URL, "GET " & Class01define.HINAGATA_VERSION_URL},
                     asked.Select(Function(line) line.Substring(0, line.LastIndexOf(" "c))))
    End Sub

End Class
