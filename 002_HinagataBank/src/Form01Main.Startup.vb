' Builds the main window and checks its license state on first load. Field initializers load every
' background and menu-state bitmap from the images folder under the start path, so they run before
' the constructor body. The constructor sets paint styles, size and frame layout. It binds the
' license, update-number and extra-list combo boxes to tables read from XML schema and data files,
' then fills the entry fields from a current-user registry key or from defaults. The Load handler
' runs the license lookup through Class02Common, picks sample or full mode, hides the diagnostic
' controls and passes the form to Class06FormActive.Activate.
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Security
Imports System.ComponentModel
Imports System.Data.Odbc
Imports System.Security.Cryptography

Partial Public Class Form01Main 'メインフォーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the constructor and the Load handler; it supplies the Excel version text and every
    ''' license lookup and creation call.
    ''' </summary>
    Dim ClsCommom As New Class02Common
    Dim ClsFormActive As New Class06FormActive

    Dim boDebugMode As Boolean = False
    Dim sExcelVersion As String = ""

    ''' <summary>
    ''' Starts at 1. The Load handler sets it to 1 in sample mode or 10 otherwise.
    ''' </summary>
    Dim iLicenceMode As Integer = 1

#Region "フォーム背景画像をロード"
    ''' <summary>
    ''' Image.FromFile runs as each field is initialized, before the constructor's Try block, so an
    ''' unreadable file throws while the form is being created and is not logged. The numbering used
    ''' is 01, 02, 03, 05, 06 and 07.
    ''' </summary>
    Dim img_01_formbackground As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/background/background01.jpg")
    Dim img_02_formbackground As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/background/background02.jpg")
    Dim img_03_formbackground As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/background/background03.jpg")
    Dim img_05_formbackground As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/background/background05.jpg")
    Dim img_06_formbackground As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/background/background06.jpg")
    Dim img_07_formbackground As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/background/background07.jpg")
#End Region

#Region "フォーム選択時のボタンnormal画像をロード"
    ''' <summary>
    ''' Each menu has three bitmaps, one per state: normal, underline and select. All of them are
    ''' loaded the same way as the backgrounds.
    ''' </summary>
    Dim img_menu01_normal As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/01/menu01-normal.bmp")
    Dim img_menu02_normal As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/02/menu02-normal.bmp")
    Dim img_menu03_normal As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/03/menu03-normal.bmp")
    Dim img_menu05_normal As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/05/menu05-normal.bmp")
    Dim img_menu06_normal As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/06/menu06-normal.bmp")
    Dim img_menu07_normal As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/07/menu07-normal.bmp")
#End Region

#Region "フォーム選択時のボタンunderline画像をロード"
    Dim img_menu01_underline As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/01/menu01-underline.bmp")
    Dim img_menu02_underline As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/02/menu02-underline.bmp")
    Dim img_menu03_underline As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/03/menu03-underline.bmp")
    Dim img_menu05_underline As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/05/menu05-underline.bmp")
    Dim img_menu06_underline As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/06/menu06-underline.bmp")
    Dim img_menu07_underline As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & "/images/main/menu/07/menu07-underline.bmp")
#End Region

#Region "フォーム選択時のボタンselect画像をロード"
    ''' <summary>
    ''' Here the path is joined with + rather than &amp;; with two String operands both concatenate
    ''' the same way.
    ''' </summary>
    Dim img_menu01_select As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath + "/images/main/menu/01/menu01-select.bmp")
    Dim img_menu02_select As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath + "/images/main/menu/02/menu02-select.bmp")
    Dim img_menu03_select As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath + "/images/main/menu/03/menu03-select.bmp")
    Dim img_menu05_select As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath + "/images/main/menu/05/menu05-select.bmp")
    Dim img_menu06_select As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath + "/images/main/menu/06/menu06-select.bmp")
    Dim img_menu07_select As Drawing.Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath + "/images/main/menu/07/menu07-select.bmp")
#End Region

    ''' <summary>
    ''' クラス名:Form01Main
    ''' <para>機能:メインフォームのコンストラクタ</para>
    ''' </summary>
    Public Sub New()

        ' The base form is constructed before InitializeComponent creates the designer controls
        ' that the rest of the constructor uses.
        MyBase.New()

        Dim regKey As RegistryKey
        Dim DirPath As String
        Dim XmlPath As String
        Dim dsXML_DATA As DataTable
        Dim dsXML_DATA2 As DataTable

        '呼び出し元のフォームでInitializeComponentを呼び出します
        Me.InitializeComponent()

        ' One Try covers layout, XML binding and registry reading, so the first failure skips
        ' every later step. For example, an unreadable License.xsd leaves all combo boxes unbound
        ' and the registry values unread, with only a log entry.
        Try

            'フォームのコンストラクタで入れておく
            Me.SetStyle(ControlStyles.DoubleBuffer, True)
            ' Together with double buffering, these styles make the form paint everything itself
            ' inside WM_PAINT, which avoids a separate background erase and reduces flicker.
            Me.SetStyle(ControlStyles.UserPaint, True)
            Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

            With Me
                .Text = Class01define.APP_NAME
                ' The size is given as sums: 680 + 136 gives 816 wide and 426 + 111 gives 537
                ' high.
                .Width = 680 + 136
                .Height = 426 + 111
            End With

            '初期設定
            With PicBoxMainFrame
                ' The frame picture box takes its position and size from MainFrameLocationX/Y and
                ' MainFrameSizeX/Y.
                .Location = New Point(MainFrameLocationX, MainFrameLocationY)
                .Size = New Size(MainFrameSizeX, MainFrameSizeY)

            End With

            ' The Load handler repeats f_menu_select(1, 3), so that selection is the one in place
            ' once loading finishes.
            f_menu_select(0, 1)
            f_menu_select(1, 3)

            '説明用ブラウザーを設定する
            WebBrowserInfomation.Url = New System.Uri(Class01define.HINAGATA_INFOMATION)

            'Excelのバージョンを調べる
            ClsCommom.Get_Excel_Version(sExcelVersion)
            ' The label shows whatever sExcelVersion holds after Get_Excel_Version runs; it stays
            ' empty if that call leaves the variable unchanged.
            Lbl_ExcelVersion.Text = sExcelVersion

#Region "MyOffice連動 Tab bpライセンス情報ComboBoxにXML読み込み処理"
            XmlPath = Class01define.XML_DATA_PATH & "\MyOffice\License\"
            dsXML_DATA = New DataTable
            ' A DataTable needs a schema before ReadXml can load rows, so the xsd is read first
            ' and defines the columns and their types.
            dsXML_DATA.ReadXmlSchema(XmlPath & "License.xsd")
            dsXML_DATA.ReadXml(XmlPath & "License.xml")
            '添付XMLファイルを読み込みComboBoxにセット
            CmbBox_MyOffice_License.DataSource = dsXML_DATA
            ' The box displays LicenseValue text and carries LicenseCode as its value. The
            ' registry restore below sets Text, so it matches on the displayed value, not the
            ' code.
            CmbBox_MyOffice_License.DisplayMember = "LicenseValue"
            CmbBox_MyOffice_License.ValueMember = "LicenseCode"

            dsXML_DATA2 = New DataTable
            dsXML_DATA2.ReadXmlSchema(XmlPath & "UpdateNo.xsd")
            dsXML_DATA2.ReadXml(XmlPath & "UpdateNo.xml")
            '添付XMLファイルを読み込みComboBoxにセット
            CmbBox_MyOffice_UpdateNo.DataSource = dsXML_DATA2
            CmbBox_MyOffice_UpdateNo.DisplayMember = "UpdateNoValue"
            CmbBox_MyOffice_UpdateNo.ValueMember = "UpdateNoCode"

#End Region

#Region "MyOffice連動 Tab ExtraリストComboBoxにXML読み込み処理"
            DirPath = Class01define.XML_DATA_PATH & "\MyOffice\Extra\"
            Dim dsXML_DATA3 As DataTable
            ' Each Extra combo box gets its own table read from the same files. If both bound one
            ' DataTable, they would share a position under the form's BindingContext, and choosing
            ' an item in one box would move the other.
            dsXML_DATA3 = New DataTable
            dsXML_DATA3.ReadXmlSchema(DirPath & "Extra.xsd")
            dsXML_DATA3.ReadXml(DirPath & "Extra.xml")
            '添付XMLファイルを読み込みComboBoxにセット
            CmbBox_MyOffice_ExtraList1.DataSource = dsXML_DATA3
            CmbBox_MyOffice_ExtraList1.DisplayMember = "ExtraValue"
            CmbBox_MyOffice_ExtraList1.ValueMember = "ExtraCode"
            ' This selects the row whose ExtraCode equals 0, if such a row exists.
            CmbBox_MyOffice_ExtraList1.SelectedValue = 0

            Dim dsXML_DATA4 As DataTable
            dsXML_DATA4 = New DataTable
            dsXML_DATA4.ReadXmlSchema(DirPath & "Extra.xsd")
            dsXML_DATA4.ReadXml(DirPath & "Extra.xml")
            '添付XMLファイルを読み込みComboBoxにセット
            CmbBox_MyOffice_ExtraList2.DataSource = dsXML_DATA4
            CmbBox_MyOffice_ExtraList2.DisplayMember = "ExtraValue"
            CmbBox_MyOffice_ExtraList2.ValueMember = "ExtraCode"
            CmbBox_MyOffice_ExtraList2.SelectedValue = 0

#End Region

#Region "レジストリ読み込み処理"
            '処理概要: レジストリから読み込み
            regKey = Registry.CurrentUser.OpenSubKey(Class01define.REG_SUB_KEY_MYOFFICE_PATH, False)

            '存在チェック
            If Not regKey Is Nothing Then

                ' The key is opened read-only, and a missing key takes the default branch below.
                ' CStr of an absent value gives an empty string, so a missing entry blanks its
                ' field. Setting a combo box's Text selects the matching item when one exists.
                CmbBox_MyOffice_License.Text = CStr(regKey.GetValue(Class01define.REG_KEY_LICENSE_NAME))
                CmbBox_MyOffice_UpdateNo.Text = CStr(regKey.GetValue(Class01define.REG_KEY_LICENSE_UPDATENO))
                TextBox_MyOffice_LicenseNo.Text = CStr(regKey.GetValue(Class01define.REG_KEY_LICENSE_NO))
                TextBox_MyOffice_Company_Name.Text = CStr(regKey.GetValue(Class01define.REG_KEY_COMPANY_NAME))
                ' The "" default means Split always has a string to work on. For example,
                ' "111-2222" gives "111" and "2222" for the split boxes. A value without a hyphen
                ' gives one element, so those two boxes keep their text while the combined box
                ' still gets the whole string.
                Dim tmp As String = CStr(regKey.GetValue(Class01define.REG_KEY_POST_NO, ""))
                Dim data As String() = tmp.Split("-"c)
                ' With more than one hyphen, such as "a-b-c", only the first two parts go to the
                ' split boxes.
                If data.Length > 1 Then
                    TextBox_MyOffice_PostNo_F.Text = data(0)
                    TextBox_MyOffice_PostNo_R.Text = data(1)
                End If
                TextBox_MyOffice_PostNo.Text = tmp
                TextBox_MyOffice_Address.Text = CStr(regKey.GetValue(Class01define.REG_KEY_ADDRESS))
                CmbBox_MyOffice_ExtraList1.Text = CStr(regKey.GetValue(Class01define.REG_KEY_EXTRA_LIST1))
                TextBox_MyOffice_ExtraText1.Text = CStr(regKey.GetValue(Class01define.REG_KEY_EXTRA_TEXT1))
                CmbBox_MyOffice_ExtraList2.Text = CStr(regKey.GetValue(Class01define.REG_KEY_EXTRA_LIST2))
                TextBox_MyOffice_ExtraText2.Text = CStr(regKey.GetValue(Class01define.REG_KEY_EXTRA_TEXT2))
            Else
                'キーが存在しないとき(初期設定)
                CmbBox_MyOffice_ExtraList1.Text = "TEL:"
                ' These labels are filled in only when the registry key does not exist yet.
                CmbBox_MyOffice_ExtraList2.Text = "FAX:"

            End If
#End Region

        Catch ex As System.Exception

            'エラーが発生したときの報告
            Class99log.LogTextLogWrite(Class01define.LOG_PATH, ex.ToString(), Class01define.LOG_NAME)

        Finally
            ' The key is closed whether the reads succeed or throw.
            If Not regKey Is Nothing Then regKey.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Works out the license state once the form is loading. It reads stored authentication through
    ''' getAuthInfomation and creates a new entry when none is usable. It compares the result with a
    ''' freshly generated reference ID, and on a mismatch clears the settings and forces sample
    ''' mode.
    ''' </summary>
    Private Sub Form01Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim GetHashKey As String = ""
        Dim sHashKey As String = ""
        ' Filled by getNewSehinID with empty arguments. Only its first five characters are used,
        ' in the comparison further down.
        Dim CheckCryptNum As String
        Dim AuthInfoMation As Boolean

        'フォーム初期ロード時
        'HashKey 3外字英数->Sampleバージョンで起動 'SeihinIDを比較する為
        CheckCryptNum = ClsCommom.getNewSehinID("", "", "")

        'HashKey 2->SeihinID PointID 4外字英数
        AuthInfoMation = ClsCommom.getAuthInfomation(boSampleMode, GetHashKey, sHashKey, "", "", "", "")
        ' Three paths are possible. On a failed lookup, or a successful one that leaves GetHashKey
        ' empty, a new entry is created and looked up again before display. Otherwise the stored
        ' key is displayed directly. Every path ends in DispLicenseInfoSet.
        If AuthInfoMation = False Then
            'レジストリが存在しないのでSampleモードへ
            'Sampleモードとして認証処理を行う
            Call ClsCommom.AuthInfomationCreate(GetHashKey)
            '取得し直し
            Call ClsCommom.getAuthInfomation(boSampleMode, GetHashKey, sHashKey, "", "", "", "")
            Call DispLicenseInfoSet(GetHashKey)
        Else
            ' A lookup can succeed and still return an empty key; this case is treated the same as
            ' no entry at all.
            If GetHashKey = "" Then
                'レジストリが存在するが不正な書き方
                'Sampleモードとして認証処理を行う
                Call ClsCommom.AuthInfomationCreate(GetHashKey)
                '取得し直し
                Call ClsCommom.getAuthInfomation(boSampleMode, GetHashKey, sHashKey, "", "", "", "")
                Call DispLicenseInfoSet(GetHashKey)
            Else
                'レジストリが存在するのでボタン Disp
                Call DispLicenseInfoSet(GetHashKey)
            End If
        End If


        '正しいレジストリかチェック
        If Mid(GetHashKey, 1, 5) <> Mid(CheckCryptNum, 1, 5) Then
            'レジストリが存在するが不正な書き方
            'Sampleモードとして認証処理を行う
            MsgBox("ライセンスの認証が不正な状態です" & vbCrLf & "再度ライセンス認証を行ってください", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            ' Runs when the first five characters of GetHashKey and CheckCryptNum differ; for
            ' example, "ABCDE-…" against "ABCDF…" differs, and so does an empty key against any
            ' non-empty ID. The settings subtree is removed, a new entry is created and shown, and
            ' sample mode is set no matter what the lookup reported.
            Call Registry.CurrentUser.DeleteSubKeyTree(Class01define.REG_SUB_KEY_SETTING_PATH)
            Call ClsCommom.AuthInfomationCreate(GetHashKey)
            Call DispLicenseInfoSet(GetHashKey)
            boSampleMode = True
        End If

        ' The hidden check box and iLicenceMode both follow boSampleMode: sample mode gives 1 and
        ' a checked box, otherwise 10 and an unchecked box.
        If boSampleMode = True Then
            'Samoleモードボタン On
            iLicenceMode = 1
            ChkBoxSampleMode.Checked = True
        Else
            'Samoleモードボタン Off
            iLicenceMode = 10
            ChkBoxSampleMode.Checked = False
        End If

        'Debug用 Label_SeihinID
        If GetHashKey = "" Then
            GetHashKey = "●●●●●-●●●●●"
        End If

        '初期フォーム選択 メニューフォーム縁取り線色を変更する Select Menu05
        f_menu_select(1, 3)

        ' These controls keep the values set above but are hidden from the user.
        Me.ChkBoxSampleMode.Visible = False
        Me.Lbl_ExcelVersion.Visible = False
        Me.Label_SeihinID.Visible = False
        ' Activation comes last, once the license state, the menu selection and the visibility of
        ' every control are settled.
        Me.Label_SeihinPS.Visible = False

        'フォーム非表示&表示
        ClsFormActive.Activate(Me)

    End Sub
End Class
