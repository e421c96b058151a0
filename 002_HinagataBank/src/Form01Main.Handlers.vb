Option Explicit On

Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Imports System.Text
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO


Imports System.Net.Sockets
Imports System.Security


Partial Public Class Form01Main
    Inherits System.Windows.Forms.Form

    '情報表示　変数

#Region " メニュー ボタンイベント・確認ダイアログOKボタン 入力順処理"

#Region " リボン メニューボタンイベント"
    ''' <summary>
    ''' Each ribbon handler runs mode 1 first to put all six buttons back to their normal image and
    ''' position and to hide every page. It then runs mode 3 to enlarge the target button and show
    ''' its page. Without the reset, the previously selected button would stay enlarged and its
    ''' panel could remain visible next to the new one.
    ''' </summary>
    Private Sub PicBox_Menu01_Click(sender As Object, e As EventArgs) Handles PicBox_Menu01.Click
        Call f_menu_select(0, 1)
        Call f_menu_select(1, 3)
    End Sub

    ''' <summary>
    ''' The ribbon button, the home page's button and the home page's label all reach the same page.
    ''' Page numbers are the iMenu values that f_menu_select looks up in {1,2,3,5,6,7}; the 0 passed
    ''' with mode 1 is ignored.
    ''' </summary>
    Private Sub PicBox_Menu02_Click(sender As Object, e As EventArgs) Handles PicBox_Menu02.Click, BtnMenu01_New.Click, Lbl_Home_New.Click
        Call f_menu_select(0, 1)
        Call f_menu_select(2, 3)
    End Sub

    Private Sub PicBox_Menu03_Click(sender As Object, e As EventArgs) Handles PicBox_Menu03.Click, BtnMenu01_Open.Click, Lbl_Home_FileOpen.Click
        Call f_menu_select(0, 1)
        Call f_menu_select(3, 3)
    End Sub

    Private Sub PicBox_Menu05_Click(sender As Object, e As EventArgs) Handles PicBox_Menu05.Click, BtnMenu01_MyOffice.Click, Lbl_Home_MyOffice.Click
        Call f_menu_select(0, 1)
        Call f_menu_select(5, 3)
    End Sub

    Private Sub PicBox_Menu06_Click(sender As Object, e As EventArgs) Handles PicBox_Menu06.Click, BtnMenu01_License.Click, Lbl_Home_License.Click
        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)
    End Sub

    Private Sub PicBox_Menu07_Click(sender As Object, e As EventArgs) Handles PicBox_Menu07.Click, BtnMenu01_support.Click, Lbl_Home_Support.Click
        Call f_menu_select(0, 1)
        Call f_menu_select(7, 3)
    End Sub
#End Region
#Region " リボンページ    選択"
    ''' <summary>
    ''' メニュー選択（iMode 1:全メニューを初期化 3:iMenuのメニューを選択しページを表示）
    ''' </summary>
    ''' <param name="iMenu">メニュー番号(1,2,3,5,6,7)</param>
    ''' <param name="iMode">1:初期化 3:選択</param>
    Private Sub f_menu_select(ByVal iMenu As Integer, ByVal iMode As Integer)
        ' The arrays here and in f_menu_init are parallel. Position i in picMenu, pnlMenu,
        ' imgSelect and imgBackground belongs to the same menu, and i is the position of iMenu in
        ' {1,2,3,5,6,7}. For example, iMenu 5 gives i = 3, which picks PicBox_Menu05, PanelMenu05
        ' and img_05_formbackground.
        Dim picMenu() As PictureBox = {PicBox_Menu01, PicBox_Menu02, PicBox_Menu03, PicBox_Menu05, PicBox_Menu06, PicBox_Menu07}
        ' The order of pnlLicense matches the mode list {1,2,10,20,21,30,31} on the next line. For
        ' example, iLicenceMode 20 is at index 3, so PanelMenu06_20 becomes the license slot in
        ' pnlMenu. pnlMenu is built before the Select, so iLicenceMode must hold one of these
        ' seven values even for a mode 1 call.
        Dim pnlLicense() As Panel = {PanelMenu06_01, PanelMenu06_02, PanelMenu06_10, PanelMenu06_20, PanelMenu06_21, PanelMenu06_30, PanelMenu06_31}
        ' ライセンスのページはライセンスモードで決まる
        Dim pnlMenu() As Panel = {PanelMenu01, PanelMenu02, PanelMenu03, PanelMenu05, pnlLicense(Array.IndexOf(New Integer() {1, 2, 10, 20, 21, 30, 31}, iLicenceMode)), PanelMenu07}

        ' Only modes 1 and 3 do anything; any other value leaves the form unchanged.
        Select Case iMode
            Case 1
                ' In mode 1 the iMenu argument is not read, which is why callers pass 0 here.
                Call f_menu_init(picMenu)
                For Each pnl As Panel In pnlMenu
                    pnl.Visible = False
                Next
                ' pnlMenu holds only the one license panel for the current iLicenceMode. The other
                ' six license panels are hidden here as well, because the earlier mode's panel
                ' would otherwise stay visible after the mode changes.
                For Each pnl As Panel In pnlLicense
                    pnl.Visible = False
                Next
            Case 3
                ' iMenu must be one of the six listed numbers. i is used directly as an index into
                ' all the parallel arrays, so the position found here drives everything below.
                Dim i As Integer = Array.IndexOf(New Integer() {1, 2, 3, 5, 6, 7}, iMenu)
                Dim imgSelect() As Drawing.Image = {img_menu01_select, img_menu02_select, img_menu03_select, img_menu05_select, img_menu06_select, img_menu07_select}
                Dim imgBackground() As Drawing.Image = {img_01_formbackground, img_02_formbackground, img_03_formbackground, img_05_formbackground, img_06_formbackground, img_07_formbackground}

                picMenu(i).Image = imgSelect(i)
                picMenu(i).Size = New Size(MenuSelectSizeX, MenuSelectSizeY)
                ' The selected button's x is MenuSelectLocationX + i * (MenuSelectSizeX +
                ' MenuSpasePic). For example, i = 2 places it two slot widths (button plus gap) to
                ' the right of the first slot, using the select size rather than the normal size.
                picMenu(i).Location = New Point(MenuSelectLocationX + i * (MenuSelectSizeX + MenuSpasePic), MenuSelectLocationY)
                Me.BackgroundImage = imgBackground(i)

                ' The new-file page swaps between a sample set and a normal set of controls, and
                ' reloads its lists each time it is shown.
                If iMenu = 2 Then
                    ' 新規作成：サンプルモードと製品版で表示を切り替える
                    For Each ctlSample As Control In New Control() {Lbl_New_SamleTitle, Lbl_New_SampleMsg1, Lbl_New_SampleMsg2, Lbl_New_SampleMsg3, LinkLbl_New_SampleMsg1, BtnNew_Sample}
                        ' Exactly one of the two control sets is visible, driven by boSampleMode.
                        ' The second loop uses the negated flag.
                        ctlSample.Visible = boSampleMode
                    Next
                    For Each ctlNormal As Control In New Control() {Lbl_New_Message1, Lbl_New_Message2, BtnNew_Open}
                        ctlNormal.Visible = Not boSampleMode
                    Next
                    ' Each sample control is given the same coordinates as its normal counterpart:
                    ' SampleMsg1 takes Message1's place and BtnNew_Sample takes BtnNew_Open's
                    ' place. Because only one set is visible, the page keeps the same layout in
                    ' both modes.
                    Lbl_New_Message1.Location = New Point(LblNewMessage1LocationX, LblNewMessage1LocationY)
                    Lbl_New_Message2.Location = New Point(LblNewMessage2LocationX, LblNewMessage2LocationY)
                    BtnNew_Open.Location = New Point(BtnNewOpenLocationX, BtnNewOpenLocationY)
                    Lbl_New_SampleMsg1.Location = New Point(LblNewMessage1LocationX, LblNewMessage1LocationY)
                    Lbl_New_SampleMsg2.Location = New Point(LblNewMessage2LocationX, LblNewMessage2LocationY)
                    Lbl_New_SampleMsg3.Location = New Point(LblNewMessage3LocationX, LblNewMessage3LocationY)
                    LinkLbl_New_SampleMsg1.Location = New Point(LblNewMessage4LocationX, LblNewMessage4LocationY)
                    BtnNew_Sample.Location = New Point(BtnNewOpenLocationX, BtnNewOpenLocationY)
                    ' DATA_PATH must be switched before NewFileListSet, because that method builds
                    ' its folder paths from DATA_PATH and reads the saved selection for the
                    ' current boSampleMode.
                    If boSampleMode Then
                        DATA_PATH = DATA_PATH_SAMPLE
                    Else
                        DATA_PATH = DATA_PATH_DEFAULT
                    End If
                    ' Only the category list is filled here. Setting its SelectedIndex raises
                    ' SelectedIndexChanged, which fills the type list. That in turn fills the file
                    ' list, so all three lists cascade from this one call.
                    Call NewFileListSet(0)
                ElseIf iMenu = 7 Then
                    ' サポート：バージョン番号
                    Lbl_Support_VersionNo.Text = My.Application.Info.Version.ToString()
                End If

                ' Every page is placed and sized from the same shared constants, so each one
                ' occupies the same area whatever its position in the designer.
                pnlMenu(i).Location = New Point(MainPanelLocationX, MainPanelLocationY)
                pnlMenu(i).Size = New Size(MainPanelSizeX, MainPanelSizeY)
                pnlMenu(i).Visible = True
        End Select
    End Sub
#End Region

#Region " ボタン色初期化 ・ ボタン位置初期化"
    ''' <summary>
    ''' 全メニューのボタンをnormal画像・位置に戻す
    ''' </summary>
    Private Sub f_menu_init(ByVal picMenu() As PictureBox)
        ' The normal images are in the same order as picMenu, so index i restores each button's
        ' own unselected image.
        Dim imgNormal() As Drawing.Image = {img_menu01_normal, img_menu02_normal, img_menu03_normal, img_menu05_normal, img_menu06_normal, img_menu07_normal}

        For i As Integer = 0 To picMenu.Length - 1
            picMenu(i).Image = imgNormal(i)
            picMenu(i).Size = New Size(MenuNormalSizeX, MenuNormalSizeY)
            ' Slot i's x is MenuNormalLocationX + i * (MenuNormalSizeX + MenuSpasePic). This
            ' evenly spaces all buttons at normal size and undoes the larger size and position set
            ' for the selected button.
            picMenu(i).Location = New Point(MenuNormalLocationX + i * (MenuNormalSizeX + MenuSpasePic), MenuNormalLocationY)
        Next
    End Sub
#End Region


#Region " 確認ダイアログOKボタン 入力順処理"


#End Region
#End Region

#Region " ダイアログ・エラーメッセージ 表示く"
#End Region

#Region " Windowsキー 2重起動防止 特殊処理"
#End Region

#Region " ライセンス認証 処理"
    ''' <summary>
    ''' The fax check happens entirely on this machine. The expected password comes from getSehinPS
    ''' applied to the stored product ID, and it is compared with the text of the two input boxes
    ''' joined together. No server is contacted.
    ''' </summary>
    Private Sub Btn_License_FaxAuth_Click(sender As Object, e As EventArgs) Handles Btn_License_FaxAuth.Click
        ' The cursor in effect is saved, and it is restored before every message box, so the wait
        ' cursor does not stay up while a dialog is shown.
        Dim objCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        Dim AuthMessage As String
        AuthMessage = ""
        Try

            '----------------------------------------------------
            '   FAX認証処理
            '----------------------------------------------------
            Dim sSeihinID As String = ""
            Dim sSeihinPS As String = ""
            Dim sInputPS As String = ""
            ' 認証情報設定 
            ClsCommom.getAuthInfomation(False, sSeihinID, "", "", "", "", "")
            ' パスワード情報の取得
            sSeihinPS = ClsCommom.getSehinPS(sSeihinID)
            ' 入力されたパスワードの取得
            sInputPS = TextBox_License_FaxPassword_01.Text & TextBox_License_FaxPassword_02.Text

            ' This is an exact, case-sensitive string match of the joined boxes against the
            ' derived password. Any difference, including empty boxes, takes the Else branch.
            If sSeihinPS = sInputPS Then
                ' The registry values and the encrypted pass file are written first. Then mode 10
                ' is set and the license page is rebuilt, so the page shown already reflects the
                ' licensed state.
                Call LicenseAuthInfoSet(sSeihinPS)
                iLicenceMode = 10
                Call f_menu_select(0, 1)
                Call f_menu_select(6, 3)

                Cursor.Current = objCursor
                AuthMessage = "認証が成功しました。" & vbNewLine & "製品版としてご利用いただけます。"
                MsgBox(AuthMessage, MsgBoxStyle.Information, APP_NAME & "-ライセンス認証")
                Exit Sub

                '===================================================================================

            Else
                ' On a mismatch nothing is written; the user gets a message and focus returns to
                ' the first password box.
                Cursor.Current = objCursor
                AuthMessage = "パスワードに誤りがあります。" & vbNewLine & _
                "正しいFAX認証パスワードを入力してください。"
                MsgBox(AuthMessage, MsgBoxStyle.Critical, APP_NAME & "-ライセンス認証")
                TextBox_License_FaxPassword_01.Focus()
                Exit Sub
            End If

        Catch ex As Exception

            ' Exceptions from getAuthInfomation, getSehinPS or the first registry step in
            ' LicenseAuthInfoSet all end here. That registry step sits outside
            ' LicenseAuthInfoSet's own Try, so its errors reach this Catch.
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            Cursor.Current = objCursor
            AuthMessage = ""
            AuthMessage = "FAX認証失敗。"
            MsgBox(AuthMessage, MsgBoxStyle.Critical, APP_NAME & "-ライセンス認証")
            TextBox_License_FaxPassword_01.Focus()
        End Try

    End Sub

    ''' <summary>
    ''' 認証成功時の処理：製品版として認証用レジストリ・旧シリーズレジストリ・パス情報を設定する
    ''' </summary>
    ''' <param name="sSeihinPS">製品PS</param>
    Private Sub LicenseAuthInfoSet(ByVal sSeihinPS As String)
        '===================================================================================

        '   認証用レジストリの設定

        '===================================================================================
        Dim RegUser As Microsoft.Win32.RegistryKey
        '----------------------------------------
        '   I/Oに設定
        '----------------------------------------
        'HKEY_CURRENT_USER_Softwareキーを開く
        RegUser = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(REG_SUB_KEY_SETTING_PATH, True)
        'パスワードとサンプルモードに設定
        RegUser.SetValue(REG_KEY_SEIHIN_PS, sSeihinPS, Microsoft.Win32.RegistryValueKind.String)
        ' The settings key is opened writable but, unlike the older-product keys below, it is not
        ' created when missing. It must already exist, or the SetValue calls throw into the
        ' caller's Catch. The three values record the product password plus the sample and check
        ' settings.
        RegUser.SetValue(REG_KEY_SAMPLE, REG_VALUE_SAMPLE, Microsoft.Win32.RegistryValueKind.String)
        RegUser.SetValue(REG_KEY_CHECK, REG_VALUE_EXCEL, Microsoft.Win32.RegistryValueKind.String)
        'HKEY_CURRENT_USER_Softwareキーを閉じる
        RegUser.Close()

        ' 旧ｼﾘｰｽﾞ(地番BANK,額面BANK等々)ﾚｼﾞｽﾄﾘ情報
        Try
            ' The four older-product keys are handled one after another with the same steps: open
            ' writable, create if missing, write, close. A failure in any of them skips the rest
            ' of this Try, including the pass file.
            Dim RegOldSoftSetup01 As Microsoft.Win32.RegistryKey     ' 地番BANK\Setup
            Dim RegOldSoftSetup02 As Microsoft.Win32.RegistryKey     ' 額面BANK\Setup
            Dim RegOldSoftSetup03 As Microsoft.Win32.RegistryKey     ' BANK-OPT\Setup
            Dim RegOldSoftSetup04 As Microsoft.Win32.RegistryKey     ' ま～く

            '===================================================================================
            '   旧ｼﾘｰｽﾞでCDｷｰを入力させない為とパスを自動入力にしとく為　※データ作成用にパスのみ設定
            '===================================================================================
            'HKEY_CURRENT_USER_Softwareキーを開く
            RegOldSoftSetup01 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(REG_OLD_SOFT_KEY_PATH01_SETUP, True)
            ' OpenSubKey returns Nothing when the key does not exist. CreateSubKey then makes it
            ' and returns it writable, so the SetValue below has a key in both cases.
            If RegOldSoftSetup01 Is Nothing Then
                '   キーがない場合は、キーを作成する
                RegOldSoftSetup01 = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(REG_OLD_SOFT_KEY_PATH01_SETUP)
            End If
            '「SC」の値を「1」とにする
            RegOldSoftSetup01.SetValue(REG_OLD_SOFT_KEY_OK, REG_OLD_SOFT_VALUE_1, Microsoft.Win32.RegistryValueKind.String)
            '「HKEY_CURRENT_USER_Softwareキー」を閉じる
            RegOldSoftSetup01.Close()
            'HKEY_CURRENT_USER_Softwareキーを開く
            RegOldSoftSetup02 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(REG_OLD_SOFT_KEY_PATH02_SETUP, True)
            If RegOldSoftSetup02 Is Nothing Then
                '   キーがない場合は、キーを作成する
                RegOldSoftSetup02 = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(REG_OLD_SOFT_KEY_PATH02_SETUP)
            End If
            '「SC」の値を「1」とにする
            RegOldSoftSetup02.SetValue(REG_OLD_SOFT_KEY_OK, REG_OLD_SOFT_VALUE_1, Microsoft.Win32.RegistryValueKind.String)
            '「HKEY_CURRENT_USER_Softwareキー」を閉じる
            RegOldSoftSetup02.Close()
            'HKEY_CURRENT_USER_Softwareキーを開く
            RegOldSoftSetup03 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(REG_OLD_SOFT_KEY_PATH03_SETUP, True)
            If RegOldSoftSetup03 Is Nothing Then
                '   キーがない場合は、キーを作成する
                RegOldSoftSetup03 = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(REG_OLD_SOFT_KEY_PATH03_SETUP)
            End If
            '「SC」の値を「1」とにする
            RegOldSoftSetup03.SetValue(REG_OLD_SOFT_KEY_OK, REG_OLD_SOFT_VALUE_1, Microsoft.Win32.RegistryValueKind.String)
            '「HKEY_CURRENT_USER_Softwareキー」を閉じる
            RegOldSoftSetup03.Close()
            'HKEY_CURRENT_USER_Softwareキーを開く
            RegOldSoftSetup04 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(REG_OLD_SOFT_KEY_PATH04, True)
            If RegOldSoftSetup04 Is Nothing Then
                '   キーがない場合は、キーを作成する
                RegOldSoftSetup04 = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(REG_OLD_SOFT_KEY_PATH04)
            End If
            ' The fourth key gets two values, the check value and the data value, instead of the
            ' single flag written to the first three keys.
            RegOldSoftSetup04.SetValue(REG_OLD_SOFT_KEY_CHECK, REG_OLD_SOFT_VALUE_EXCEL, Microsoft.Win32.RegistryValueKind.String)
            RegOldSoftSetup04.SetValue(REG_OLD_SOFT_KEY_DATAEXCEL, REG_OLD_SOFT_VALUE_OK, Microsoft.Win32.RegistryValueKind.String)
            '「HKEY_CURRENT_USER_Softwareキー」を閉じる
            RegOldSoftSetup04.Close()

            '-------------------
            '　認証情報作成
            '-------------------
            ' ﾊﾟｽ(Pass)情報の配列初期化
            gstrPerson = New String(4) {}

            ' 共通関数に かっこ 1〜4 まで、セット！
            gstrPerson = ClsCommom.DisplayTypeAndAddress(True)

            ' 拡縮・正規サイズ追加(DisplayTypeAndAddress)
            ' (1) 出力処理情報
            '  200601XX:OFF / 20060901:ON         '2006/09/20
            gstrPerson(2) = CStr(True)

            ' ４：マイコレクション・地番bank　社員情報出力  2007/03/16
            gstrPerson(3) = CStr(False)

            ' (4) パス情報(年月日＋区切り文字＋I/O水道パスワード) ★注意（写真のパスをホストマシンID（パス２）の認証に併用しているので無くなってはいけない）

            ' パス情報を書き込み
            Dim sw As New IO.StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_TXT, False, System.Text.Encoding.GetEncoding(932))
            ' The five fields are written joined by KAIGYO with code page 932 encoding, and any
            ' existing file is overwritten because append is False. DisplayTypeAndAddress must
            ' return at least five elements. Indices 2 and 3 hold the text CStr gives for True and
            ' False.
            sw.Write(
                gstrPerson(0) & KAIGYO & _
                gstrPerson(1) & KAIGYO & _
                gstrPerson(2) & KAIGYO & _
                gstrPerson(3) & KAIGYO & _
                gstrPerson(4))
            ' The writer is closed before EncryptFile runs, so the plain file is flushed and
            ' complete when it is read for encryption.
            sw.Close()

            '暗号化
            ClsCommom.EncryptFile(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_TXT, PASS_KEY)

            'パス情報を削除
            Dim fi As New System.IO.FileInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_TXT)
            ' The plain-text copy is removed as soon as it has been encrypted, so only encrypted
            ' pass data remains in the common application data folder.
            fi.Delete()

            'ファイルのリネーム（ファイルの移動）　または　ファイルの削除
            If System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_ENC) Then
                '★ 「loginpas.ENC」がある時
                Dim fi2 As System.IO.FileInfo
                ' 「loginpas.ENC」を削除
                fi2 = New System.IO.FileInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_ENC)
                ' When an encrypted file already exists, it is deleted and the file at PASS_TMP is
                ' moved into its place. FileInfo.MoveTo throws if the destination exists, so the
                ' delete must come first. When no encrypted file exists, this rename step is
                ' skipped.
                fi2.Delete()
                ' 「loginpas.TEM」を「loginpas.ENC」に名前を変更(移動)
                Dim fiTEM2 As New System.IO.FileInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_TMP)
                fiTEM2.MoveTo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_ENC)
            End If

            ' A leftover file at PASS_DEL is removed whenever one exists, independent of the
            ' rename step above.
            If System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_DEL) Then
                '★ 「loginpas.DEL」がある時
                Dim fiDel2 As System.IO.FileInfo
                ' 「loginpas.DEL」を削除
                fiDel2 = New System.IO.FileInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_DEL)
                fiDel2.Delete()
            End If
        Catch ex As Exception
            ' Errors in the older-product keys or the pass file are only logged. The caller still
            ' reports success, and sample mode is still cleared below.
            Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
        End Try

        ' Sample mode is cleared whether or not the Try above succeeded. Setting the check box
        ' raises CheckedChanged, which writes the same False into boSampleMode again.
        boSampleMode = False
        Me.ChkBoxSampleMode.Checked = False
    End Sub

    ''' <summary>
    ''' Server authentication sends the user ID, password, product ID and three hardware values to
    ''' the web server. It then reads a flag or an error code out of the reply text.
    ''' </summary>
    Private Sub Btn_License_ServerAuth_Click(sender As Object, e As EventArgs) Handles Btn_License_ServerAuth.Click
        Dim objCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        Dim AuthMessage As String = ""
        Try
            '----------------------------------------------------
            '   サーバー認証処理
            '----------------------------------------------------
            Dim sSeihinID As String = ""
            Dim sHDD As String = ""
            Dim sCPU As String = ""
            Dim sBIOS As String = ""
            ' 認証情報設定
            ClsCommom.getAuthInfomation(False, sSeihinID, "", "", sHDD, sCPU, sBIOS)
            ' ユーザーIDとサーバー認証パスワード
            Dim sUserID As String = TextBox_License_ServerPassword_01.Text
            ' The user ID is the first box. The server password is the second and third boxes
            ' joined, and it is the same string later saved to the registry for releasing the
            ' license.
            Dim sServerPass As String = TextBox_License_ServerPassword_02.Text & TextBox_License_ServerPassword_03.Text

            ' Web-Serverから認証情報を取得
            Dim strGetData As String = ClsCommom.WebRequestConnection("AUTH", sUserID, sServerPass, sSeihinID, sHDD, sCPU, sBIOS)
            ' An empty reply is treated as no connection. Otherwise the reply is read by position:
            ' the two characters after the last "FLG=", so "...FLG=OK..." yields "OK". On failure
            ' it reads the three characters after the last "ERROR=".
            If strGetData = "" Then
                ' 認証情報がない時
                Cursor.Current = objCursor
                AuthMessage = "認証サーバーと接続出来ませんでした。" & vbNewLine & _
                    "ネットワーク接続をご確認ください。" & vbNewLine & _
                    "なおセキュリティソフトのファイアウォール機能等で" & vbNewLine & _
                    "「ひな形Bank」からのアクセスが遮断されている場合は、" & vbNewLine & _
                    "インターネットへのアクセスの設定を許可してください。" & vbNewLine & _
                    "ネットワーク接続をご確認ください。"
                Call MsgBox(AuthMessage, MsgBoxStyle.Critical, APP_NAME & "-ライセンス認証")
                TextBox_License_ServerPassword_01.Focus()
                Exit Sub
            End If

            ' 認証フラグ　'ok'ならば認証完了
            If strGetData.Substring(strGetData.LastIndexOf("FLG=") + 4, 2) = "OK" Then
                ' The product password passed here is derived locally from the product ID, not
                ' taken from the server reply. The server reply only decides success.
                Call LicenseAuthInfoSet(ClsCommom.getSehinPS(sSeihinID))
                ' サーバー認証パスワード（認証解除に使用）
                Dim RegUser As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(REG_SUB_KEY_SETTING_PATH, True)
                ' The server password is stored so that Btn_License_Release_Show can later find a
                ' non-empty value and offer the server release page (mode 20).
                RegUser.SetValue(REG_KEY_SERVER_ID, sServerPass, Microsoft.Win32.RegistryValueKind.String)
                RegUser.Close()

                iLicenceMode = 10
                Call f_menu_select(0, 1)
                Call f_menu_select(6, 3)

                Cursor.Current = objCursor
                AuthMessage = "認証が成功しました。" & vbNewLine & "製品版としてご利用いただけます。"
                MsgBox(AuthMessage, MsgBoxStyle.Information, APP_NAME & "-ライセンス認証")
                Exit Sub
            End If

            '-----------------------------------------------------------------------------------------------
            ' ERROR
            '-----------------------------------------------------------------------------------------------
            Dim sErrCode As String = strGetData.Substring(strGetData.LastIndexOf("ERROR=") + 6, 3)
            ' sErrCode was cut as three characters after the last "ERROR=", so "ERROR=103" gives
            ' "103". Codes other than 101 and 103 leave sErrMess empty, and the message then shows
            ' only the code.
            Dim sErrMess As String = ""
            Select Case sErrCode
                Case "101" '認証パスワード不一致
                    sErrMess = "パスワードに誤りがあります。" & vbNewLine & _
                    "正しいサーバー認証パスワードを入力してください。"
                Case "103" '利用可能回数オーバー
                    sErrMess = "利用可能回数が上限に達しております。" & vbNewLine & _
                    "弊社サポートセンタへお問い合わせください。"
            End Select
            Cursor.Current = objCursor
            AuthMessage = "認証エラーコード:" & sErrCode & vbNewLine & sErrMess
            ' The MsgBoxStyle members summed here are distinct bit flags, so adding them gives the
            ' same value as Or-ing them. The CType turns the Integer sum back into MsgBoxStyle.
            MsgBox(AuthMessage, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME & "-ライセンス認証")
            TextBox_License_ServerPassword_01.Focus()

        Catch ex As Exception
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            Cursor.Current = objCursor
            AuthMessage = "Server認証失敗。"
            MsgBox(AuthMessage, MsgBoxStyle.Critical, APP_NAME & "-ライセンス認証")
            TextBox_License_ServerPassword_01.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Mode 1 shows the server authentication input page and mode 2 shows the fax page. These
    ''' buttons only switch pages and change no stored state.
    ''' </summary>
    Private Sub Btn_License_ServerAuthChange_Click(sender As Object, e As EventArgs) Handles Btn_License_ServerAuthChange.Click
        iLicenceMode = 1
        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)
    End Sub

    Private Sub Btn_License_FaxAuthChange_Click(sender As Object, e As EventArgs) Handles Btn_License_FaxAuthChange.Click
        iLicenceMode = 2
        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)
    End Sub

    ''' <summary>
    ''' At five or more characters, focus moves on to the next box, so typing or pasting a full
    ''' block advances the cursor automatically. The last box of each group moves focus to its
    ''' authenticate button.
    ''' </summary>
    Private Sub TextBox_License_FaxPassword_01_TextChanged(sender As Object, e As EventArgs) Handles TextBox_License_FaxPassword_01.TextChanged
        If TextBox_License_FaxPassword_01.Text.Length >= 5 Then
            TextBox_License_FaxPassword_02.Focus()
        End If
    End Sub

    Private Sub TextBox_License_FaxPassword_02_TextChanged(sender As Object, e As EventArgs) Handles TextBox_License_FaxPassword_02.TextChanged
        If TextBox_License_FaxPassword_02.Text.Length >= 5 Then
            Btn_License_FaxAuth.Focus()
        End If
    End Sub

    Private Sub TextBox_License_ServerPassword_01_TextChanged(sender As Object, e As EventArgs) Handles TextBox_License_ServerPassword_01.TextChanged
        If TextBox_License_ServerPassword_01.Text.Length >= 5 Then
            TextBox_License_ServerPassword_02.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The server password is split across boxes 02 and 03, each advancing after five characters.
    ''' </summary>
    Private Sub TextBox_License_ServerPassword_02_TextChanged(sender As Object, e As EventArgs) Handles TextBox_License_ServerPassword_02.TextChanged
        If TextBox_License_ServerPassword_02.Text.Length >= 5 Then
            TextBox_License_ServerPassword_03.Focus()
        End If
    End Sub

    Private Sub TextBox_License_ServerPassword_03_TextChanged(sender As Object, e As EventArgs) Handles TextBox_License_ServerPassword_03.TextChanged
        If TextBox_License_ServerPassword_03.Text.Length >= 5 Then
            Btn_License_ServerAuth.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This picks the release page. Mode 20, server release, needs both an internet connection and
    ''' a stored server password. Anything else, including an error reading the stored data, falls
    ''' back to mode 30, local release.
    ''' </summary>
    Private Sub Btn_License_Release_Show_Click(sender As Object, e As EventArgs) Handles Btn_License_Release_Show.Click
        Dim RetPcState As Boolean    'インターネット接続判定
        Dim sServerPass As String = ""

        ' サーバー認証状態を取得し
        Try
            Dim sSeihinID As String = ""
            ' 認証情報設定 
            ClsCommom.getAuthInfomation(False, sSeihinID, "", sServerPass, "", "", "")
        Catch ex As Exception
            ' A failure while reading the auth info is treated the same as having no stored server
            ' password.
            sServerPass = ""
        End Try

        ' インターネット接続状態を取得し
        RetPcState = ClsCommom.IsInternetConnected

        ' And evaluates both sides. Either an offline result or an empty stored password leads to
        ' the local release page.
        If RetPcState = True And sServerPass.Length > 0 Then
            ' サーバー認証情報がある時
            iLicenceMode = 20
            Call f_menu_select(0, 1)
            Call f_menu_select(6, 3)
        Else
            ' サーバー認証情報がない時
            iLicenceMode = 30
            Call f_menu_select(0, 1)
            Call f_menu_select(6, 3)
        End If

    End Sub

    ''' <summary>
    ''' A server release asks the server to drop this machine's license. It removes the local
    ''' license only after the server answers OK and its delete key matches the one derived locally.
    ''' </summary>
    Private Sub Btn_License_ServerAuth_Delete_Click(sender As Object, e As EventArgs) Handles Btn_License_ServerAuth_Delete.Click


        Dim sMsgBoxCheck As String
        sMsgBoxCheck = "このコンピュータからライセンスを削除します。" & vbNewLine & _
        "ライセンスを削除すると、このコンピュータで「ひな形Bank」を製品版として" & _
        "利用できなくなります。" & vbNewLine & _
        vbNewLine & _
        "ライセンスを削除しますか？"
        ' Only Yes continues. No, Cancel and closing the dialog all exit, and DefaultButton2 makes
        ' No the default answer.
        If MsgBoxResult.Yes <> MsgBox(sMsgBoxCheck, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation, MsgBoxStyle), APP_NAME & "-ライセンス削除") Then
            Exit Sub
        End If

        ' カーソル設定
        Dim objCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        Try
            'シリアルコードの取得
            Dim sSerialCode01 As String = TextBox_License_ServerAuth_Release_01.Text
            ' The serial for the DELETE request comes from the three release boxes: box 01 as the
            ' ID, and boxes 02 and 03 joined as the password.
            Dim sSerialCode02 As String = TextBox_License_ServerAuth_Release_02.Text & TextBox_License_ServerAuth_Release_03.Text
            Dim sIDPS As String = TextBox_License_ServerAuth_Release_01.Text & "-" & _
            TextBox_License_ServerPassword_02.Text & "-" & _
            TextBox_License_ServerPassword_03.Text

            Dim strGetData As String
            Dim sSeihinID As String = ""
            Dim sSeihinPN As String = ""
            Dim sInputPN As String = ""
            ' 認証情報設定 
            Dim sWebServerPsCode As String = ""
            Dim bResult As Boolean
            ' The Boolean result from getAuthInfomation is checked here. If it is False, the
            ' method stops before any server request, so no release is sent without a product ID.
            bResult = ClsCommom.getAuthInfomation(boSampleMode, sSeihinID, "", sWebServerPsCode, sSeihinPN, sInputPN, "")
            If bResult = False Then
                Cursor.Current = objCursor
                MsgBox("認証状態の読み込みに失敗しました", CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME & "-ライセンス認証")
                TextBox_License_ServerAuth_Release_01.Focus()
                Exit Sub
            End If

            strGetData = ClsCommom.WebRequestConnection("DELETE", sSerialCode01, sSerialCode02, sSeihinID, "", "", "")
            ' Web-Serverから認証・削除情報を取得
            If strGetData <> "" Then
                ' 認証情報がある時
                ' Deleteフラグ初期化
                Dim bDel As Boolean = False
                ' 認証メッセージ初期化
                Dim sAuthMessTki As String = ""
                ' 認証フラグ　'ok'ならば認証完了
                If strGetData.Substring(strGetData.LastIndexOf("FLG=") + 4, 2) = "OK" Then
                    '===============================================================================================
                    ' 認証コードの確認
                    '===============================================================================================
                    Dim strDeleteKey As String = strGetData.Substring(strGetData.LastIndexOf("DELETE_KEY=") + 11, 7)
                    ' The seven characters after the last "DELETE_KEY=" must equal getDeleteCode
                    ' for the local product ID. On a mismatch the method stops, and no local
                    ' license data is changed.
                    If strDeleteKey <> ClsCommom.getDeleteCode(sSeihinID) Then
                        '       認証IDが違う場合
                        '--------------------------------------
                        'ERROR
                        Cursor.Current = objCursor
                        sAuthMessTki = "Serverからの製品削除コードに誤りがあります。"             'メッセージを格納
                        MsgBox(sAuthMessTki, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME & "-ライセンス認証")
                        TextBox_License_ServerAuth_Release_01.Focus()
                        Exit Sub
                    Else
                    '       認証IDが一致した場合
                    '--------------------------------------
                    ' 認証OK
                        bDel = True
                    End If
                Else
                     '-----------------------------------------------------------------------------------------------
                    ' ERROR
                    '-----------------------------------------------------------------------------------------------
                    Dim sErrCode As String = ""                       'エラーメッセージ
                    Dim sErrMess As String = ""
                    ' The error code is parsed the same way as in Btn_License_ServerAuth_Click,
                    ' and the same two codes get explanations.
                    sErrCode = strGetData.Substring(strGetData.LastIndexOf("ERROR=") + 6, 3)
                    Select Case sErrCode
                        Case "101" '認証パスワード不一致
                            sErrMess = "パスワードに誤りがあります。" & vbNewLine & _
                            "正しいサーバー認証パスワードを入力してください。"
                        Case "103" '利用可能回数オーバー
                            sErrMess = "利用可能回数が上限に達しております。" & vbNewLine & _
                            "弊社サポートセンタへお問い合わせください。"
                    End Select
                    Cursor.Current = objCursor
                    sAuthMessTki = "認証エラーコード:" & sErrCode & vbNewLine & sErrMess             'メッセージを格納
                    MsgBox(sAuthMessTki, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME & "-ライセンス認証")
                    TextBox_License_ServerAuth_Release_01.Focus()
                    Exit Sub
                End If
                '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%

                '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
                ' 認証削除処理
                '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
                ' 削除フラグの判定 True:DELETE成功
                If bDel = True Then
                    ' 認証情報作成処理
                    ClsCommom.AuthInfomationCreate(sSeihinID)

                    ' AuthInfomationCreate runs first, and then the ID and password labels are
                    ' refreshed from the same product ID, so the labels match the rewritten auth
                    ' info.
                    Call DispLicenseInfoSet(sSeihinID)
                    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
                    '  認証解除画面
                    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
                    '### 認証ラベル変更
                    Me.boSampleMode = True
                    ' Turning sample mode on also raises CheckedChanged, which keeps boSampleMode
                    ' at True.
                    Me.ChkBoxSampleMode.Checked = True

                    ' The entered release codes are copied to the boxes on the result page (mode
                    ' 21), so they stay visible after the page switch.
                    Me.TextBox_License_ServerAuth_Release_Ok_01.Text = Me.TextBox_License_ServerAuth_Release_01.Text
                    Me.TextBox_License_ServerAuth_Release_Ok_02.Text = Me.TextBox_License_ServerAuth_Release_02.Text
                    Me.TextBox_License_ServerAuth_Release_Ok_03.Text = Me.TextBox_License_ServerAuth_Release_03.Text

                    Me.iLicenceMode = 21
                    Call f_menu_select(0, 1)
                    Call f_menu_select(6, 3)

                    Cursor.Current = objCursor
                    sAuthMessTki = "認証解除が成功しました。" & vbNewLine & "体験版としてご利用いただけます。"
                    MsgBox(sAuthMessTki, MsgBoxStyle.Information, APP_NAME & "-ライセンス認証")
                    Exit Sub
                End If
            Else
                ' 認証情報がない時
                Cursor.Current = objCursor
                ' An empty reply from the DELETE request is reported as a connection failure, and
                ' nothing local is changed.
                Dim AuthMessage As String = ""
                AuthMessage = "認証サーバーと接続出来ませんでした。" & vbNewLine & _
                    "ネットワーク接続をご確認ください。" & vbNewLine & _
                    "なおセキュリティソフトのファイアウォール機能等で" & vbNewLine & _
                    "「ひな形Bank」からのアクセスが遮断されている場合は、" & vbNewLine & _
                    "インターネットへのアクセスの設定を許可してください。" & vbNewLine & _
                    "ネットワーク接続をご確認ください。"
                Call MsgBox(AuthMessage, MsgBoxStyle.Critical, APP_NAME & "-ライセンス認証")
                TextBox_License_ServerAuth_Release_01.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            ' Any exception during the release is logged, and the user is told it failed. The
            ' local license data is changed only on the success path above, after the server reply
            ' is checked.
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            Cursor.Current = objCursor
            Dim ErrMessage As String = ""
            ErrMessage = "Server認証　解除失敗。"
            Call MsgBox(ErrMessage, MsgBoxStyle.Critical, APP_NAME & "-ライセンス認証")
            TextBox_License_ServerAuth_Release_01.Focus()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Mode 10 is the licensed page, so cancelling returns there without changing any stored data.
    ''' </summary>
    Private Sub Btn_License_ServerAuth_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_License_ServerAuth_Cancel.Click
        iLicenceMode = 10
        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)
    End Sub

    Private Sub Btn_License_ReAuth_Server_Click(sender As Object, e As EventArgs) Handles Btn_License_ReAuth_Server.Click
        iLicenceMode = 1
        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)
    End Sub

    Private Sub Btn_License_ReAuth_Fax_Click(sender As Object, e As EventArgs) Handles Btn_License_ReAuth_Fax.Click
        iLicenceMode = 2
        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)
    End Sub

    ''' <summary>
    ''' A local release contacts no server. The user confirms, the delete code for the stored
    ''' product ID is shown, and the auth info is then rebuilt with an empty product ID.
    ''' </summary>
    Private Sub Btn_License_LocalRelease_Click(sender As Object, e As EventArgs) Handles Btn_License_LocalRelease.Click
        Dim sMsgBoxCheck As String
        Dim sBuff As String = ""
        sMsgBoxCheck = "このコンピュータからライセンスを削除します。" & vbNewLine & _
            "ライセンスを削除すると、このコンピュータで「ひな形Bank」を製品版として" & _
            "利用できなくなります。" & vbNewLine & _
            vbNewLine & _
            "ライセンスを削除しますか？"
        If MsgBoxResult.Yes <> _
            MsgBox(sMsgBoxCheck, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation, MsgBoxStyle), APP_NAME & "-ライセンス削除") Then
            Exit Sub
        End If
        ' カーソル設定
        Dim objCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        ' サーバー認証状態取得処理
        ClsCommom.getAuthInfomation(False, sBuff, "", "", "", "", "")
        ' 削除コードを表示用に設定
        TextBox_License_DeleteCode.Text = ClsCommom.getDeleteCode(sBuff)

        ' IDPSを削除し　起動モードをサンプルモードにしてサンプルモード２
        sBuff = ""
        ' 認証情報作成処理
        ClsCommom.AuthInfomationCreate(sBuff)

        ' sBuff was emptied above, so the labels are refreshed from the same empty ID that was
        ' just passed to AuthInfomationCreate.
        Call DispLicenseInfoSet(sBuff)

        boSampleMode = True
        Me.ChkBoxSampleMode.Checked = True

        ' Mode 31 shows the local-release result page, where the delete code set above is
        ' displayed.
        iLicenceMode = 31

        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)

        ' カーソルデフォルトへ
        Cursor.Current = objCursor
    End Sub

    Private Sub Btn_License_LocalRelease_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_License_LocalRelease_Cancel.Click
        iLicenceMode = 10
        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)
    End Sub

    Private Sub Btn_License_LocalReleaseReturn_Click(sender As Object, e As EventArgs) Handles Btn_License_LocalReleaseReturn.Click
        iLicenceMode = 1
        Call f_menu_select(0, 1)
        Call f_menu_select(6, 3)
    End Sub
#End Region

#Region " 会社情報 登録処理"
    ''' <summary>
    ''' CreateSubKey opens the key when it exists and creates it otherwise, so a first registration
    ''' works too. Combo boxes are stored by their displayed text. The postal code is stored as
    ''' front-hyphen-rear, so "123" and "4567" become "123-4567".
    ''' </summary>
    Private Sub BtnMyOfficeResist_Click(sender As Object, e As EventArgs) Handles BtnMyOfficeResist.Click
        Try
            ' コンストラクタで読み込む値をそのまま書き込む（ComboBoxは表示文字で復元する）
            Dim regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(REG_SUB_KEY_MYOFFICE_PATH)
            regKey.SetValue(REG_KEY_LICENSE_NAME, CmbBox_MyOffice_License.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_LICENSE_UPDATENO, CmbBox_MyOffice_UpdateNo.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_LICENSE_NO, TextBox_MyOffice_LicenseNo.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_COMPANY_NAME, TextBox_MyOffice_Company_Name.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_POST_NO, TextBox_MyOffice_PostNo_F.Text & "-" & TextBox_MyOffice_PostNo_R.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_ADDRESS, TextBox_MyOffice_Address.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_EXTRA_LIST1, CmbBox_MyOffice_ExtraList1.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_EXTRA_TEXT1, TextBox_MyOffice_ExtraText1.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_EXTRA_LIST2, CmbBox_MyOffice_ExtraList2.Text, RegistryValueKind.String)
            regKey.SetValue(REG_KEY_EXTRA_TEXT2, TextBox_MyOffice_ExtraText2.Text, RegistryValueKind.String)
            regKey.Close()

            MsgBox("会社情報を登録しました。", MsgBoxStyle.Information, APP_NAME & "-会社情報")
        Catch ex As Exception
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            MsgBox("会社情報の登録に失敗しました。", MsgBoxStyle.Critical, APP_NAME & "-会社情報")
        End Try
    End Sub
#End Region

#Region " 新規作成・開く 処理"
    ''' <summary>
    ''' 新規作成のリストを設定する（0:カテゴリー 1:タイプ 2:ファイル）。前回の選択を選択し直す
    ''' </summary>
    ''' <param name="iList">設定するリスト</param>
    Private Sub NewFileListSet(ByVal iList As Integer)
        ' iList selects the level: 0 for category, 1 for type, 2 for file. The path is DATA_PATH
        ' followed by the current text of every list before iList. For example, iList 2 with
        ' category "A" and type "B" lists the files in DATA_PATH\A\B.
        Dim cmbList() As ComboBox = {CmbBox_New_Category, CmbBox_New_Type, CmbBox_New_File}
        Dim sSelect() As String = {"", "", ""}
        ' The saved selection for the current boSampleMode is read for all three levels, but only
        ' sSelect(iList) is used to restore this list's choice.
        ClsCommom.getNewFileSelect(boSampleMode, sSelect(0), sSelect(1), sSelect(2))

        ' DATA_PATH\カテゴリー\タイプ\ファイル
        Dim sPath As String = DATA_PATH
        For i As Integer = 0 To iList - 1
            sPath = sPath & "\" & cmbList(i).Text
        Next

        cmbList(iList).Items.Clear()
        ' The placeholder is always at index 0, which is why it is kept even when the folder is
        ' missing or empty.
        cmbList(iList).Items.Add(CMB_NEW_SELECT_MSG)
        If Directory.Exists(sPath) Then
            ' The first two levels list subfolders and the third lists files. Only the final name
            ' part is added, so the list text can be appended straight back into a path.
            Dim sNames() As String = If(iList < 2, Directory.GetDirectories(sPath), Directory.GetFiles(sPath))
            ' Names are sorted with the default string comparison before being added, so the list
            ' order does not depend on the order the file system returns.
            Array.Sort(sNames)
            For Each sName As String In sNames
                cmbList(iList).Items.Add(Path.GetFileName(sName))
            Next
        End If
        ' IndexOf returns -1 when the saved name is not in the list, and Math.Max turns that into
        ' 0. So a missing saved entry, or a missing folder, selects the placeholder.
        cmbList(iList).SelectedIndex = Math.Max(0, cmbList(iList).Items.IndexOf(sSelect(iList)))
    End Sub

    Private Sub CmbBox_New_Category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbBox_New_Category.SelectedIndexChanged
        ' A category change refills the type list. Its new selection then raises the type list's
        ' own event, which refills the file list.
        Call NewFileListSet(1)
    End Sub

    Private Sub CmbBox_New_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbBox_New_Type.SelectedIndexChanged
        Call NewFileListSet(2)
    End Sub

    ''' <summary>
    ''' The normal and sample buttons share this handler. They differ only through DATA_PATH and
    ''' boSampleMode, which f_menu_select set when the page was shown.
    ''' </summary>
    Private Sub BtnNew_Open_Click(sender As Object, e As EventArgs) Handles BtnNew_Open.Click, BtnNew_Sample.Click
        ' ガイド（「表示しない」が登録済みで、再表示がチェックされていない時は表示しない）
        If Not ClsCommom.getRibbonMsg() Or ChkBox_New_GuideShow.Checked Then
            ' The guide shows when getRibbonMsg returns False or the reshow box is checked. Using
            ' disposes the dialog after it closes.
            Using frmGuide As New Form02RibbonMsg
                frmGuide.ShowDialog(Me)
            End Using
        End If

        ' 選択を登録し、ひな形を開く
        Dim sCategory As String = CmbBox_New_Category.Text
        Dim sType As String = CmbBox_New_Type.Text
        Dim sFileName As String = CmbBox_New_File.Text
        ' The selection is saved per mode before opening, so NewFileListSet can restore it next
        ' time. If the placeholder is selected, the built path names no real file, and
        ' ExcelFile_Open reports that.
        ClsCommom.setNewFileSelect(boSampleMode, sCategory, sType, sFileName)
        Call ExcelFile_Open(DATA_PATH & "\" & sCategory & "\" & sType & "\" & sFileName)
    End Sub

    Private Sub Btn_FileOpen_Click(sender As Object, e As EventArgs) Handles Btn_FileOpen_FileOpen.Click, Btn_FileOpen_LayoutOpen.Click
        ' FileName is cleared so the dialog does not start with the previously chosen file. The
        ' same filter is used for both buttons.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Excelファイル(*.xls;*.xlsx;*.xlsm)|*.xls;*.xlsx;*.xlsm"
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Call ExcelFile_Open(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub ExcelFile_Open(ByVal sFilePath As String)
        Try
            ' Process.Start on a file path opens the file with the program registered for its
            ' type. Any failure, such as no association or a missing file, goes to the Catch.
            Call System.Diagnostics.Process.Start(sFilePath)
        Catch ex As Exception
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            MsgBox("Excelがインストールされていない、" & KAIGYO & "もしくは指定したファイルが見つかりません。", CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME)
        End Try
    End Sub
#End Region

#Region " I/O連携関数 仮関数"
#End Region

#Region " Imemo最新情報取得 WEBアクセス"
    ''' <summary>
    ''' The news page is loaded every time. The update notice is shown only when online and the
    ''' server's version string differs from this assembly's version; AndAlso skips the version
    ''' request when offline.
    ''' </summary>
    Private Sub BtnMenu01_Infomation_Click(sender As Object, e As EventArgs) Handles BtnMenu01_Infomation.Click
        ' 新着情報
        WebBrowserInfomation.Navigate(HINAGATA_INFOMATION)
        ' バージョン情報（サーバーの最新バージョンと異なる時は更新のお知らせ）
        If ClsCommom.IsVersionInternetConnected() AndAlso ClsCommom.VersionRequest() <> My.Application.Info.Version.ToString() Then
            WebBrowserVersionInfo.Navigate(VERSION_INFO_UPDATE)
        Else
            WebBrowserVersionInfo.Navigate(VERSION_INFO_LATEST)
        End If
    End Sub
#End Region

#Region " 内部関数 サポート情報関連 処理"

#Region " リンク： マニュアルダウンロード(Manual.pdf) 処理"
    Private Sub PicBox_Support_Manual_Click(sender As Object, e As EventArgs) Handles PicBox_Support_Manual.Click
        SupportManual_Open()
    End Sub

    Private Sub Lbl_Support_Manual_Click(sender As Object, e As EventArgs) Handles Lbl_Support_Manual.Click
        SupportManual_Open()
    End Sub
    ''' <summary>
    ''' The manual is opened with its registered viewer. On failure the error is logged and ERR_PDF
    ''' is shown. Both click handlers call this and ignore its result.
    ''' </summary>
    Private Function SupportManual_Open() As Boolean

        Try
            ' Manual.pdf PDFファイル表示
            Call System.Diagnostics.Process.Start(SUPPORT_MANUAL)
        Catch ex As Exception
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            MsgBox(ERR_PDF, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME)
        End Try
    End Function

#End Region

#Region " リンク 商品情報サポートホームページ 処理"
    Private Sub PicBox_Support_SPSupport_Click(sender As Object, e As EventArgs) Handles PicBox_Support_SPSupport.Click
        SupportHomePage_Open()
    End Sub
    Private Sub Lbl_Support_SPPage_Click(sender As Object, e As EventArgs) Handles Lbl_Support_SPPage.Click
        SupportHomePage_Open()
    End Sub

    ''' <summary>
    ''' This follows the same pattern as SupportManual_Open: the target is handed to Process.Start,
    ''' and failures are logged and shown with the same ERR_PDF message.
    ''' </summary>
    Private Function SupportHomePage_Open() As Boolean

        Try
            '商品情報のホームページを表示
            Call System.Diagnostics.Process.Start(SUPPORT_HP_URL)
        Catch ex As Exception
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            MsgBox(ERR_PDF, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME)
        End Try
    End Function

#End Region

#Region " リンク クラウドソフト課すぽーとメール 処理"
    Private Sub PicBox_Support_Mail_Click(sender As Object, e As EventArgs) Handles PicBox_Support_Mail.Click
        SupportMail_Open()
    End Sub

    Private Sub Lbl_Support_Mail_Click(sender As Object, e As EventArgs) Handles Lbl_Support_Mail.Click
        SupportMail_Open()
    End Sub

    ''' <summary>
    ''' The mail link is started the same way, so whether it opens depends on the handler registered
    ''' for that target; failures show ERR_PDF.
    ''' </summary>
    Private Function SupportMail_Open() As Boolean

        Try
            ' クラウドソフト課すぽーとメールアドレス
            Call System.Diagnostics.Process.Start(SUPPORT_MAIL_URL)
        Catch ex As Exception
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            MsgBox(ERR_PDF, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME)
        End Try
    End Function

#End Region

#Region " リンク 会社ホームページ 処理"
    Private Sub PicBox_Support_HomePage_Click(sender As Object, e As EventArgs) Handles PicBox_Support_HomePage.Click
        SupportPCCHP_Open()
    End Sub
    Private Sub Lbl_Support_HomePage_Click(sender As Object, e As EventArgs) Handles Lbl_Support_HomePage.Click
        SupportPCCHP_Open()
    End Sub

    ''' <summary>
    ''' The company page is opened with the same pattern and the same error message as the other
    ''' support links.
    ''' </summary>
    Private Function SupportPCCHP_Open() As Boolean

        Try
            '会社ホームページを表示
            Call System.Diagnostics.Process.Start(SOLMEVIA_HP_URL)
        Catch ex As Exception
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            MsgBox(ERR_PDF, CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME)
        End Try
    End Function

#End Region

#End Region

#Region " 内部関数 フォーム表示関連 処理"

#Region " 情報表示　コントロールセット処理"
    ''' <summary>
    ''' The product ID is expected as two parts joined by a hyphen. "AB-CD" puts "AB" in every front
    ''' label and "CD" in every rear label. The password label shows characters 1 to 5 and 6 to 10
    ''' with a hyphen between them. Mid returns fewer or no characters for a short password instead
    ''' of throwing.
    ''' </summary>
    Private Function DispLicenseInfoSet(ByVal sTempSeihinID As String)
        Try
            '................................................
            ' 表示用配列の設定
            '................................................
            Dim sTempID() As String = sTempSeihinID.Split("-"c)
            ' 認証ID Labelコントロール設定
            Me.Label_SeihinID.Text = "製品ID:" & sTempID(0) & "-" & sTempID(1)
            Me.Lbl_License0602_SeihinID_F.Text = sTempID(0)
            Me.Lbl_License0602_SeihinID_R.Text = sTempID(1)
            Me.Lbl_License0630_SeihinID_F.Text = sTempID(0)
            Me.Lbl_License0630_SeihinID_R.Text = sTempID(1)

            Dim sSehinPS As String
            sSehinPS = ClsCommom.getSehinPS(sTempSeihinID)
            ' 認証PS Labelコントロール設定
            Me.Label_SeihinPS.Text = "製品PS:" & Mid(sSehinPS, 1, 5) & "-" & Mid(sSehinPS, 6, 5)
            ' The result is True on success and False after the error is logged and shown. Both
            ' callers ignore it.
            Return True
        Catch ex As Exception
            Call Class99log.LogTextLogWrite(LOG_PATH, ex.ToString, LOG_NAME)
            MsgBox("License Disp Set Error", CType(MsgBoxStyle.ApplicationModal + MsgBoxStyle.DefaultButton1 + MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), APP_NAME)
            Return False
        End Try
    End Function
#End Region

#Region " サンプルモード　変更イベント関数"
    '------------------------------------------------------------------------------
    '   サンプルモード　変更イベント関数
    '------------------------------------------------------------------------------
    Private Sub ChkBoxSampleMode_CheckedChanged(sender As Object, e As EventArgs) Handles ChkBoxSampleMode.CheckedChanged
        ' boSampleMode follows the check box. This is why code that sets Checked also ends up with
        ' boSampleMode holding the same value.
        If Me.ChkBoxSampleMode.Checked = True Then
            boSampleMode = True
        Else
            boSampleMode = False
        End If
    End Sub
#End Region

#Region " 新元号変更「見①」用参照"
#End Region

#Region " 原稿用紙などタブサイズ16pt化 外観改善関数"
#End Region


#End Region

End Class
