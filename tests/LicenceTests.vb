Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Win32
Imports HinagataBank

''' <summary>
''' The licence tab from a first start (sample mode). The licence server is the stand-in, which
''' refuses every request; no test computes or stores a password that unlocks the licence.
''' </summary>
Public Class LicenceTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own form, opened on the
    ''' licence tab after a first start.
    ''' </summary>
    Private ReadOnly form As Form01Main

    Public Sub New()
        ResetRegistry()
        form = ShowMain()
        Click(form.PicBox_Menu06)
    End Sub

    ''' <summary>
    ''' Clearing the default proxy undoes ProxyTo, so later tests do not send their requests to a
    ''' port that is no longer listening.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        WebRequest.DefaultWebProxy = Nothing
    End Sub

    ''' <summary>
    ''' Reads one value from the program's settings key under HKEY_CURRENT_USER.
    ''' </summary>
    Private Shared Function Setting(name As String) As String
        Return CStr(Registry.CurrentUser.OpenSubKey(Class01define.REG_SUB_KEY_SETTING_PATH).GetValue(name))
    End Function

    Private Shared Sub SetSetting(name As String, value As String)
        Registry.CurrentUser.CreateSubKey(Class01define.REG_SUB_KEY_SETTING_PATH).SetValue(name, value)
    End Sub

    ''' <summary>
    ''' Fills the three server-password boxes and clicks authenticate, returning the texts of the
    ''' message boxes that followed.
    ''' </summary>
    Private Function ServerAuth() As List(Of String)
        form.TextBox_License_ServerPassword_01.Text = "user1"
        form.TextBox_License_ServerPassword_02.Text = "12345"
        form.TextBox_License_ServerPassword_03.Text = "67890"
        Return Answering(Sub() Click(form.Btn_License_ServerAuth))
    End Function

    <Fact>
    Public Sub ServerAuthenticationRefusedByTheServerKeepsSampleMode()
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint so the
        ' proxy can route the program's request there.
        Dim server As TcpListener = LicenceServer.LicenceServer.Start(0, "1.0.0.0")
        Try
            ProxyTo(CType(server.LocalEndpoint, IPEndPoint).Port)
            Assert.Equal({"認証エラーコード:101" & vbNewLine & "パスワードに誤りがあります。" & vbNewLine &
                          "正しいサーバー認証パスワードを入力してください。"}, ServerAuth())
        Finally
            ' The listener is stopped in Finally, so its port is released even when an assertion
            ' fails.
            server.Stop()
        End Try
        ' After a refusal, the registry still holds the sample-mode values and an empty server ID,
        ' and the private boSampleMode field is still True.
        Assert.Equal(Class01define.REG_VALUE_SAMPLE_DUMMY, Setting(Class01define.REG_KEY_SAMPLE))
        Assert.Equal(Class01define.REG_VALUE_EXCEL_DUMMY, Setting(Class01define.REG_KEY_CHECK))
        Assert.Equal("", Setting(Class01define.REG_KEY_SERVER_ID))
        Assert.True(CBool(GetField(form, "boSampleMode")))
        Assert.True(form.PanelMenu06_01.Visible)
    End Sub

    <Fact>
    Public Sub ServerAuthenticationWithoutAServerCannotConnect()
        ' Starting and then stopping a listener on port 0 gives a port that was just free and now
        ' has no listener, so the program's connection is refused.
        Dim closed As New TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        Dim port As Integer = CType(closed.LocalEndpoint, IPEndPoint).Port
        closed.Stop()
        ProxyTo(port)
        Dim texts As List(Of String) = ServerAuth()
        Assert.Single(texts)
        ' Only the opening of the message is fixed; the text after it is not checked.
        Assert.StartsWith("認証サーバーと接続出来ませんでした。", texts(0))
        Assert.Equal(Class01define.REG_VALUE_SAMPLE_DUMMY, Setting(Class01define.REG_KEY_SAMPLE))
    End Sub

    <Fact>
    Public Sub ServerPasswordBoxesMoveOnWhenFull()
        ' Four characters leave the focus in place and a fifth moves it on, so each box advances
        ' at five characters. A full third box moves the focus to the authenticate button.
        form.TextBox_License_ServerPassword_01.Focus()
        form.TextBox_License_ServerPassword_01.Text = "abcd"
        Assert.Same(form.TextBox_License_ServerPassword_01, form.ActiveControl)
        form.TextBox_License_ServerPassword_01.Text = "abcde"
        Assert.Same(form.TextBox_License_ServerPassword_02, form.ActiveControl)
        form.TextBox_License_ServerPassword_02.Text = "12345"
        Assert.Same(form.TextBox_License_ServerPassword_03, form.ActiveControl)
        form.TextBox_License_ServerPassword_03.Text = "67890"
        Assert.Same(form.Btn_License_ServerAuth, form.ActiveControl)
    End Sub

    <Fact>
    Public Sub FaxSwitchShowsTheProductIdAndTheServerSwitchReturns()
        Click(form.Btn_License_FaxAuthChange)
        Assert.True(form.PanelMenu06_02.Visible)
        Assert.False(form.PanelMenu06_01.Visible)
        ' The fax panel shows the stored product ID split into two labels, one on each side of its
        ' hyphen.
        Assert.Equal(Setting(Class01define.REG_KEY_SEIHIN_ID), form.Lbl_License0602_SeihinID_F.Text & "-" & form.Lbl_License0602_SeihinID_R.Text)
        Click(form.Btn_License_ServerAuthChange)
        Assert.True(form.PanelMenu06_01.Visible)
        Assert.False(form.PanelMenu06_02.Visible)
    End Sub

    <Fact>
    Public Sub WrongFaxPasswordIsRefused()
        Click(form.Btn_License_FaxAuthChange)
        ' After the wrong FAX password is refused, sample mode is still stored, the product
        ' password stays empty and the FAX panel stays visible.
        form.TextBox_License_FaxPassword_01.Text = "00000"
        form.TextBox_License_FaxPassword_02.Text = "00000"
        Assert.Equal({"パスワードに誤りがあります。" & vbNewLine & "正しいFAX認証パスワードを入力してください。"},
                     Answering(Sub() Click(form.Btn_License_FaxAuth)))
        Assert.Equal(Class01define.REG_VALUE_SAMPLE_DUMMY, Setting(Class01define.REG_KEY_SAMPLE))
        Assert.Equal("", Setting(Class01define.REG_KEY_SEIHIN_PS))
        Assert.True(form.PanelMenu06_02.Visible)
    End Sub

    <Fact>
    Public Sub LocalRemovalShowsTheDeleteCodeOnlyWhenConfirmedAndWritesANewSampleEntry()
        ' A known product ID is stored and the licence mode is set to 30 before the tab is clicked
        ' again, so the tab reads that ID and shows the local-removal panel.
        SetSetting(Class01define.REG_KEY_SEIHIN_ID, "13579-24680")
        SetField(form, "iLicenceMode", 30)
        Click(form.PicBox_Menu06)

        Dim shown As String = form.TextBox_License_DeleteCode.Text
        ' Answering the confirmation with Cancel leaves both the delete code shown and the stored
        ' ID unchanged.
        Answering(Sub() Click(form.Btn_License_LocalRelease), DialogResult.Cancel)
        Assert.Equal(shown, form.TextBox_License_DeleteCode.Text)
        Assert.Equal("13579-24680", Setting(Class01define.REG_KEY_SEIHIN_ID))

        Answering(Sub() Click(form.Btn_License_LocalRelease), DialogResult.Yes)
        ' ID 13579-24680: 10 - 9, the second digit 4 of 24680, 10 - 6, 9, 6, 0, 9.
        Assert.Equal("1449609", form.TextBox_License_DeleteCode.Text)
        ' A confirmed removal replaces the stored ID and writes the sample value back.
        Assert.NotEqual("13579-24680", Setting(Class01define.REG_KEY_SEIHIN_ID))
        Assert.Equal(Class01define.REG_VALUE_SAMPLE_DUMMY, Setting(Class01define.REG_KEY_SAMPLE))
        ' After removal, panel 31 is shown, and its return button leads back to the
        ' server-authentication panel.
        Assert.True(form.PanelMenu06_31.Visible)
        Click(form.Btn_License_LocalReleaseReturn)
        Assert.True(form.PanelMenu06_01.Visible)
    End Sub

    <Fact>
    Public Sub RemovalScreenFollowsTheServerAuthenticationAndTheServerRefusesTheRemoval()
        Dim server As TcpListener = LicenceServer.LicenceServer.Start(0, "1.0.0.0")
        Try
            ProxyTo(CType(server.LocalEndpoint, IPEndPoint).Port)
            ' With mode 10 and no server ID stored, the removal button leads to the local panel
            ' 30. Once a server ID is stored, the same button leads to the server-removal panel
            ' 20.
            SetField(form, "iLicenceMode", 10)
            Click(form.PicBox_Menu06)
            Click(form.Btn_License_Release_Show)
            Assert.True(form.PanelMenu06_30.Visible)

            SetSetting(Class01define.REG_KEY_SERVER_ID, "1234567890")
            Click(form.Btn_License_Release_Show)
            Assert.True(form.PanelMenu06_20.Visible)
            form.TextBox_License_ServerAuth_Release_01.Text = "user1"
            form.TextBox_License_ServerAuth_Release_02.Text = "12345"
            form.TextBox_License_ServerAuth_Release_03.Text = "67890"
            ' The first box, the confirmation answered Yes, is skipped by Skip(1); the next one is
            ' the server's refusal.
            Dim texts As List(Of String) = Answering(Sub() Click(form.Btn_License_ServerAuth_Delete), DialogResult.Yes)
            Assert.Equal({"認証エラーコード:101" & vbNewLine & "パスワードに誤りがあります。" & vbNewLine &
                          "正しいサーバー認証パスワードを入力してください。"}, texts.Skip(1))
            ' Because the server refused the removal, the stored server ID is kept.
            Assert.Equal("1234567890", Setting(Class01define.REG_KEY_SERVER_ID))
            Assert.True(form.PanelMenu06_20.Visible)
        Finally
            server.Stop()
        End Try
        ' Without the server, the removal screen is the local one.
        Click(form.Btn_License_Release_Show)
        Assert.True(form.PanelMenu06_30.Visible)
    End Sub

    <Fact>
    Public Sub CancelAndReturnButtonsShowTheirPanels()
        ' Each button is paired with the panel it must show. The button's Name is the assert
        ' message, so a failure names the button.
        Dim buttons As New Dictionary(Of Button, Panel) From {
            {form.Btn_License_ServerAuth_Cancel, form.PanelMenu06_10}, {form.Btn_License_ReAuth_Fax, form.PanelMenu06_02},
            {form.Btn_License_ReAuth_Server, form.PanelMenu06_01}, {form.Btn_License_LocalRelease_Cancel, form.PanelMenu06_10},
            {form.Btn_License_LocalReleaseReturn, form.PanelMenu06_01}}
        For Each button In buttons
            Click(button.Key)
            Assert.True(button.Value.Visible, button.Key.Name)
        Next
    End Sub

    <Fact>
    Public Sub StartWithAnotherComputersProductIdReportsAndReplacesIt()
        ' The first five characters are the part of the ID that this computer produced at its
        ' first start.
        Dim thisComputer As String = Setting(Class01define.REG_KEY_SEIHIN_ID).Substring(0, 5)
        ' Storing an ID whose first part differs from this computer's makes the next start see
        ' another computer's ID. The value is 99999, or 88888 when this computer's part is 99999.
        SetSetting(Class01define.REG_KEY_SEIHIN_ID, If(thisComputer = "99999", "88888", "99999") & "-11111")
        Dim second As Form01Main = Nothing
        Assert.Equal({"ライセンスの認証が不正な状態です" & vbCrLf & "再度ライセンス認証を行ってください"},
                     Answering(Sub() second = ShowMain()))
        second.Dispose()
        ' The start replaced the foreign ID with one that begins with this computer's part, and
        ' stored sample mode again.
        Assert.StartsWith(thisComputer & "-", Setting(Class01define.REG_KEY_SEIHIN_ID))
        Assert.Equal(Class01define.REG_VALUE_SAMPLE_DUMMY, Setting(Class01define.REG_KEY_SAMPLE))
    End Sub

End Class
