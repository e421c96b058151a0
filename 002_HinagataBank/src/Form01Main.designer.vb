Partial Class Form01Main
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form01Main))
        Me.PicBox_Menu01 = New System.Windows.Forms.PictureBox()
        Me.PicBox_Menu02 = New System.Windows.Forms.PictureBox()
        Me.PicBox_Menu03 = New System.Windows.Forms.PictureBox()
        Me.PicBox_Menu04 = New System.Windows.Forms.PictureBox()
        Me.PicBox_Menu05 = New System.Windows.Forms.PictureBox()
        Me.PicBox_Menu06 = New System.Windows.Forms.PictureBox()
        Me.PicBox_Menu07 = New System.Windows.Forms.PictureBox()
        Me.PanelMenu01 = New System.Windows.Forms.Panel()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.BtnMenu01_Infomation = New System.Windows.Forms.PictureBox()
        Me.WebBrowserVersionInfo = New System.Windows.Forms.WebBrowser()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.WebBrowserInfomation = New System.Windows.Forms.WebBrowser()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Lbl_Home_Support = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Lbl_Home_License = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Lbl_Home_MyOffice = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Lbl_Home_FileOpen = New System.Windows.Forms.Label()
        Me.BtnMenu01_support = New System.Windows.Forms.PictureBox()
        Me.BtnMenu01_License = New System.Windows.Forms.PictureBox()
        Me.BtnMenu01_MyOffice = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Lbl_Home_New = New System.Windows.Forms.Label()
        Me.BtnMenu01_Open = New System.Windows.Forms.PictureBox()
        Me.BtnMenu01_New = New System.Windows.Forms.PictureBox()
        Me.PanelMenu02 = New System.Windows.Forms.Panel()
        Me.ChkBox_New_GuideShow = New System.Windows.Forms.CheckBox()
        Me.Lbl_New_SampleMsg1 = New System.Windows.Forms.Label()
        Me.Lbl_New_SampleMsg2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LinkLbl_New_SampleMsg1 = New System.Windows.Forms.LinkLabel()
        Me.Lbl_New_SampleMsg3 = New System.Windows.Forms.Label()
        Me.BtnNew_Sample = New System.Windows.Forms.Button()
        Me.BtnNew_Open = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PicBox_New_Thumbnail = New System.Windows.Forms.PictureBox()
        Me.CmbBox_New_File = New System.Windows.Forms.ComboBox()
        Me.CmbBox_New_Type = New System.Windows.Forms.ComboBox()
        Me.CmbBox_New_Category = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Lbl_New_SamleTitle = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Lbl_New_Message2 = New System.Windows.Forms.Label()
        Me.Lbl_New_Message1 = New System.Windows.Forms.Label()
        Me.PanelMenu04 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LinkLabel_DownloadSite = New System.Windows.Forms.LinkLabel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PanelMenu03 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Btn_FileOpen_LayoutOpen = New System.Windows.Forms.Button()
        Me.Btn_FileOpen_FileOpen = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PanelMenu05 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox_MyOffice_PostNo = New System.Windows.Forms.MaskedTextBox()
        Me.BtnMyOfficeResist = New System.Windows.Forms.Button()
        Me.TextBox_MyOffice_ExtraText2 = New System.Windows.Forms.TextBox()
        Me.CmbBox_MyOffice_ExtraList2 = New System.Windows.Forms.ComboBox()
        Me.TextBox_MyOffice_ExtraText1 = New System.Windows.Forms.TextBox()
        Me.CmbBox_MyOffice_ExtraList1 = New System.Windows.Forms.ComboBox()
        Me.TextBox_MyOffice_Address = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox_MyOffice_Company_Name = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.CmbBox_MyOffice_UpdateNo = New System.Windows.Forms.ComboBox()
        Me.CmbBox_MyOffice_License = New System.Windows.Forms.ComboBox()
        Me.TextBox_MyOffice_LicenseNo = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PanelMenu06_01 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Btn_License_FaxAuthChange = New System.Windows.Forms.Button()
        Me.Btn_License_ServerAuth = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox_License_ServerPassword_03 = New System.Windows.Forms.TextBox()
        Me.TextBox_License_ServerPassword_02 = New System.Windows.Forms.TextBox()
        Me.TextBox_License_ServerPassword_01 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PanelMenu07 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Lbl_Support_Mail = New System.Windows.Forms.Label()
        Me.PicBox_Support_Mail = New System.Windows.Forms.PictureBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Lbl_Support_SPPage = New System.Windows.Forms.Label()
        Me.PicBox_Support_SPSupport = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Lbl_Support_Manual = New System.Windows.Forms.Label()
        Me.PicBox_Support_Manual = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Lbl_Support_VersionNo = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Lbl_Support_TEL = New System.Windows.Forms.Label()
        Me.PicBox_Support_TEL = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Lbl_Support_HomePage = New System.Windows.Forms.Label()
        Me.PicBox_Support_HomePage = New System.Windows.Forms.PictureBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.PicBoxMainFrame = New System.Windows.Forms.PictureBox()
        Me.ChkBoxSampleMode = New System.Windows.Forms.CheckBox()
        Me.Lbl_ExcelVersion = New System.Windows.Forms.Label()
        Me.PanelMenu06_02 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Lbl_License0602_SeihinID_R = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Lbl_License0602_SeihinID_F = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Btn_License_ServerAuthChange = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox_License_FaxPassword_02 = New System.Windows.Forms.TextBox()
        Me.TextBox_License_FaxPassword_01 = New System.Windows.Forms.TextBox()
        Me.Btn_License_FaxAuth = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelMenu06_10 = New System.Windows.Forms.Panel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Btn_License_Release_Show = New System.Windows.Forms.Button()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.PanelMenu06_20 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Btn_License_ServerAuth_Cancel = New System.Windows.Forms.Button()
        Me.Btn_License_ServerAuth_Delete = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox_License_ServerAuth_Release_03 = New System.Windows.Forms.TextBox()
        Me.TextBox_License_ServerAuth_Release_02 = New System.Windows.Forms.TextBox()
        Me.TextBox_License_ServerAuth_Release_01 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.PanelMenu06_21 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Btn_License_ReAuth_Fax = New System.Windows.Forms.Button()
        Me.Btn_License_ReAuth_Server = New System.Windows.Forms.Button()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox_License_ServerAuth_Release_Ok_03 = New System.Windows.Forms.TextBox()
        Me.TextBox_License_ServerAuth_Release_Ok_02 = New System.Windows.Forms.TextBox()
        Me.TextBox_License_ServerAuth_Release_Ok_01 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.PanelMenu06_30 = New System.Windows.Forms.Panel()
        Me.Btn_License_LocalRelease_Cancel = New System.Windows.Forms.Button()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Lbl_License0630_SeihinID_R = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Lbl_License0630_SeihinID_F = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Btn_License_LocalRelease = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.PanelMenu06_31 = New System.Windows.Forms.Panel()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox_License_DeleteCode = New System.Windows.Forms.TextBox()
        Me.Btn_License_LocalReleaseReturn = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label_SeihinID = New System.Windows.Forms.Label()
        Me.Label_SeihinPS = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PanelMenuごみ箱 = New System.Windows.Forms.Panel()
        Me.Lbl_Home_SamleTitle = New System.Windows.Forms.Label()
        Me.Label_Title01 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lbl_Home_Infomation = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Lbl_Home_Download = New System.Windows.Forms.Label()
        Me.BtnMenu01_Infomation_X = New System.Windows.Forms.PictureBox()
        Me.BtnMenu01_Download = New System.Windows.Forms.PictureBox()
        Me.TextBox_MyOffice_PostNo_F = New System.Windows.Forms.TextBox()
        Me.TextBox_MyOffice_PostNo_R = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        CType(Me.PicBox_Menu01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Menu02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Menu03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Menu04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Menu05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Menu06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Menu07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMenu01.SuspendLayout()
        CType(Me.BtnMenu01_Infomation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.BtnMenu01_support, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMenu01_License, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMenu01_MyOffice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMenu01_Open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMenu01_New, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMenu02.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PicBox_New_Thumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMenu04.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelMenu03.SuspendLayout()
        Me.PanelMenu05.SuspendLayout()
        Me.PanelMenu06_01.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelMenu07.SuspendLayout()
        CType(Me.PicBox_Support_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Support_SPSupport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Support_Manual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Support_TEL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox_Support_HomePage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxMainFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMenu06_02.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PanelMenu06_10.SuspendLayout()
        Me.PanelMenu06_20.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelMenu06_21.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.PanelMenu06_30.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.PanelMenu06_31.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.PanelMenuごみ箱.SuspendLayout()
        CType(Me.BtnMenu01_Infomation_X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMenu01_Download, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicBox_Menu01
        '
        Me.PicBox_Menu01.Image = CType(resources.GetObject("PicBox_Menu01.Image"), System.Drawing.Image)
        Me.PicBox_Menu01.Location = New System.Drawing.Point(20, 44)
        Me.PicBox_Menu01.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBox_Menu01.Name = "PicBox_Menu01"
        Me.PicBox_Menu01.Size = New System.Drawing.Size(94, MenuNormalSizeY)
        Me.PicBox_Menu01.TabIndex = 0
        Me.PicBox_Menu01.TabStop = False
        '
        'PicBox_Menu02
        '
        Me.PicBox_Menu02.Image = CType(resources.GetObject("PicBox_Menu02.Image"), System.Drawing.Image)
        Me.PicBox_Menu02.Location = New System.Drawing.Point(117, 44)
        Me.PicBox_Menu02.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBox_Menu02.Name = "PicBox_Menu02"
        Me.PicBox_Menu02.Size = New System.Drawing.Size(94, MenuNormalSizeY)
        Me.PicBox_Menu02.TabIndex = 1
        Me.PicBox_Menu02.TabStop = False
        '
        'PicBox_Menu03
        '
        Me.PicBox_Menu03.Image = CType(resources.GetObject("PicBox_Menu03.Image"), System.Drawing.Image)
        Me.PicBox_Menu03.Location = New System.Drawing.Point(214, 44)
        Me.PicBox_Menu03.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBox_Menu03.Name = "PicBox_Menu03"
        Me.PicBox_Menu03.Size = New System.Drawing.Size(94, MenuNormalSizeY)
        Me.PicBox_Menu03.TabIndex = 2
        Me.PicBox_Menu03.TabStop = False
        '
        'PicBox_Menu04
        '
        Me.PicBox_Menu04.Image = CType(resources.GetObject("PicBox_Menu04.Image"), System.Drawing.Image)
        Me.PicBox_Menu04.Location = New System.Drawing.Point(689, 8)
        Me.PicBox_Menu04.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBox_Menu04.Name = "PicBox_Menu04"
        Me.PicBox_Menu04.Size = New System.Drawing.Size(94, MenuNormalSizeY)
        Me.PicBox_Menu04.TabIndex = 3
        Me.PicBox_Menu04.TabStop = False
        Me.PicBox_Menu04.Visible = False
        '
        'PicBox_Menu05
        '
        Me.PicBox_Menu05.Image = CType(resources.GetObject("PicBox_Menu05.Image"), System.Drawing.Image)
        Me.PicBox_Menu05.Location = New System.Drawing.Point(311, 44)
        Me.PicBox_Menu05.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBox_Menu05.Name = "PicBox_Menu05"
        Me.PicBox_Menu05.Size = New System.Drawing.Size(94, MenuNormalSizeY)
        Me.PicBox_Menu05.TabIndex = 4
        Me.PicBox_Menu05.TabStop = False
        '
        'PicBox_Menu06
        '
        Me.PicBox_Menu06.Image = CType(resources.GetObject("PicBox_Menu06.Image"), System.Drawing.Image)
        Me.PicBox_Menu06.Location = New System.Drawing.Point(408, 44)
        Me.PicBox_Menu06.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBox_Menu06.Name = "PicBox_Menu06"
        Me.PicBox_Menu06.Size = New System.Drawing.Size(94, MenuNormalSizeY)
        Me.PicBox_Menu06.TabIndex = 5
        Me.PicBox_Menu06.TabStop = False
        '
        'PicBox_Menu07
        '
        Me.PicBox_Menu07.Image = CType(resources.GetObject("PicBox_Menu07.Image"), System.Drawing.Image)
        Me.PicBox_Menu07.Location = New System.Drawing.Point(505, 44)
        Me.PicBox_Menu07.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBox_Menu07.Name = "PicBox_Menu07"
        Me.PicBox_Menu07.Size = New System.Drawing.Size(94, MenuNormalSizeY)
        Me.PicBox_Menu07.TabIndex = 6
        Me.PicBox_Menu07.TabStop = False
        '
        'PanelMenu01
        '
        Me.PanelMenu01.BackColor = System.Drawing.Color.White
        Me.PanelMenu01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu01.Controls.Add(Me.Label108)
        Me.PanelMenu01.Controls.Add(Me.BtnMenu01_Infomation)
        Me.PanelMenu01.Controls.Add(Me.WebBrowserVersionInfo)
        Me.PanelMenu01.Controls.Add(Me.Panel3)
        Me.PanelMenu01.Controls.Add(Me.Label18)
        Me.PanelMenu01.Controls.Add(Me.Lbl_Home_Support)
        Me.PanelMenu01.Controls.Add(Me.Label16)
        Me.PanelMenu01.Controls.Add(Me.Lbl_Home_License)
        Me.PanelMenu01.Controls.Add(Me.Label13)
        Me.PanelMenu01.Controls.Add(Me.Lbl_Home_MyOffice)
        Me.PanelMenu01.Controls.Add(Me.Label9)
        Me.PanelMenu01.Controls.Add(Me.Lbl_Home_FileOpen)
        Me.PanelMenu01.Controls.Add(Me.BtnMenu01_support)
        Me.PanelMenu01.Controls.Add(Me.BtnMenu01_License)
        Me.PanelMenu01.Controls.Add(Me.BtnMenu01_MyOffice)
        Me.PanelMenu01.Controls.Add(Me.Label8)
        Me.PanelMenu01.Controls.Add(Me.Lbl_Home_New)
        Me.PanelMenu01.Controls.Add(Me.BtnMenu01_Open)
        Me.PanelMenu01.Controls.Add(Me.BtnMenu01_New)
        Me.PanelMenu01.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu01.Location = New System.Drawing.Point(30, 90)
        Me.PanelMenu01.Name = "PanelMenu01"
        Me.PanelMenu01.Size = New System.Drawing.Size(181, 86)
        Me.PanelMenu01.TabIndex = 8
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(38, 210)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(90, MenuSelectLocationY)
        Me.Label108.TabIndex = 29
        Me.Label108.Text = "新着情報"
        '
        'BtnMenu01_Infomation
        '
        Me.BtnMenu01_Infomation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMenu01_Infomation.Image = CType(resources.GetObject("BtnMenu01_Infomation.Image"), System.Drawing.Image)
        Me.BtnMenu01_Infomation.Location = New System.Drawing.Point(LblNewMessage4LocationY, 205)
        Me.BtnMenu01_Infomation.Name = "BtnMenu01_Infomation"
        Me.BtnMenu01_Infomation.Size = New System.Drawing.Size(22, 22)
        Me.BtnMenu01_Infomation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BtnMenu01_Infomation.TabIndex = 28
        Me.BtnMenu01_Infomation.TabStop = False
        '
        'WebBrowserVersionInfo
        '
        Me.WebBrowserVersionInfo.AllowWebBrowserDrop = False
        Me.WebBrowserVersionInfo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.WebBrowserVersionInfo.Location = New System.Drawing.Point(100, 137)
        Me.WebBrowserVersionInfo.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserVersionInfo.Name = "WebBrowserVersionInfo"
        Me.WebBrowserVersionInfo.ScrollBarsEnabled = False
        Me.WebBrowserVersionInfo.Size = New System.Drawing.Size(330, 84)
        Me.WebBrowserVersionInfo.TabIndex = 27
        Me.WebBrowserVersionInfo.Url = New System.Uri("http://www.sample-soft.example/support/information/hgbk_2014/msg_latest.html", System.UriKind.Absolute)
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.WebBrowserInfomation)
        Me.Panel3.Location = New System.Drawing.Point(LblNewMessage4LocationY, 230)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(700, 137)
        Me.Panel3.TabIndex = 24
        '
        'WebBrowserInfomation
        '
        Me.WebBrowserInfomation.AllowWebBrowserDrop = False
        Me.WebBrowserInfomation.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowserInfomation.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserInfomation.Name = "WebBrowserInfomation"
        Me.WebBrowserInfomation.Size = New System.Drawing.Size(690, 130)
        Me.WebBrowserInfomation.TabIndex = 25
        Me.WebBrowserInfomation.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(434, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(250, MenuSelectLocationY)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "ソフトウェアの各種サポートメニュー"
        '
        'Lbl_Home_Support
        '
        Me.Lbl_Home_Support.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Home_Support.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Home_Support.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Home_Support.Location = New System.Drawing.Point(434, 85)
        Me.Lbl_Home_Support.Name = "Lbl_Home_Support"
        Me.Lbl_Home_Support.Size = New System.Drawing.Size(MainPanelLocationY, MenuSelectLocationY)
        Me.Lbl_Home_Support.TabIndex = 20
        Me.Lbl_Home_Support.Text = "サポート"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(434, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(250, MenuSelectLocationY)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "認証を行い製品版として利用します"
        '
        'Lbl_Home_License
        '
        Me.Lbl_Home_License.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Home_License.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Home_License.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Home_License.Location = New System.Drawing.Point(434, MenuSelectLocationY)
        Me.Lbl_Home_License.Name = "Lbl_Home_License"
        Me.Lbl_Home_License.Size = New System.Drawing.Size(MainPanelLocationY, MenuSelectLocationY)
        Me.Lbl_Home_License.TabIndex = 18
        Me.Lbl_Home_License.Text = "ライセンス"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(97, 174)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(270, MenuSelectLocationY)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "販売図面等に表示する会社情報を設定"
        '
        'Lbl_Home_MyOffice
        '
        Me.Lbl_Home_MyOffice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Home_MyOffice.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Home_MyOffice.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Home_MyOffice.Location = New System.Drawing.Point(97, 155)
        Me.Lbl_Home_MyOffice.Name = "Lbl_Home_MyOffice"
        Me.Lbl_Home_MyOffice.Size = New System.Drawing.Size(MainPanelLocationY, MenuSelectLocationY)
        Me.Lbl_Home_MyOffice.TabIndex = 16
        Me.Lbl_Home_MyOffice.Text = "会社情報"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(97, 103)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, MenuSelectLocationY)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "作成したファイルを開きます"
        '
        'Lbl_Home_FileOpen
        '
        Me.Lbl_Home_FileOpen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Home_FileOpen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Home_FileOpen.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Home_FileOpen.Location = New System.Drawing.Point(97, 85)
        Me.Lbl_Home_FileOpen.Name = "Lbl_Home_FileOpen"
        Me.Lbl_Home_FileOpen.Size = New System.Drawing.Size(MainPanelLocationY, MenuSelectLocationY)
        Me.Lbl_Home_FileOpen.TabIndex = LblNewMessage4LocationY
        Me.Lbl_Home_FileOpen.Text = "開く"
        '
        'BtnMenu01_support
        '
        Me.BtnMenu01_support.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMenu01_support.Image = CType(resources.GetObject("BtnMenu01_support.Image"), System.Drawing.Image)
        Me.BtnMenu01_support.Location = New System.Drawing.Point(379, MainPanelLocationY)
        Me.BtnMenu01_support.Name = "BtnMenu01_support"
        Me.BtnMenu01_support.Size = New System.Drawing.Size(40, 40)
        Me.BtnMenu01_support.TabIndex = 9
        Me.BtnMenu01_support.TabStop = False
        '
        'BtnMenu01_License
        '
        Me.BtnMenu01_License.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMenu01_License.Image = CType(resources.GetObject("BtnMenu01_License.Image"), System.Drawing.Image)
        Me.BtnMenu01_License.Location = New System.Drawing.Point(379, LblNewMessage4LocationY)
        Me.BtnMenu01_License.Name = "BtnMenu01_License"
        Me.BtnMenu01_License.Size = New System.Drawing.Size(40, 40)
        Me.BtnMenu01_License.TabIndex = 8
        Me.BtnMenu01_License.TabStop = False
        '
        'BtnMenu01_MyOffice
        '
        Me.BtnMenu01_MyOffice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMenu01_MyOffice.Image = CType(resources.GetObject("BtnMenu01_MyOffice.Image"), System.Drawing.Image)
        Me.BtnMenu01_MyOffice.Location = New System.Drawing.Point(42, 150)
        Me.BtnMenu01_MyOffice.Name = "BtnMenu01_MyOffice"
        Me.BtnMenu01_MyOffice.Size = New System.Drawing.Size(40, 40)
        Me.BtnMenu01_MyOffice.TabIndex = 7
        Me.BtnMenu01_MyOffice.TabStop = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(97, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(220, MenuSelectLocationY)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "ひな形を選択して新しく作成します"
        '
        'Lbl_Home_New
        '
        Me.Lbl_Home_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Home_New.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Home_New.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Home_New.Location = New System.Drawing.Point(97, MenuSelectLocationY)
        Me.Lbl_Home_New.Name = "Lbl_Home_New"
        Me.Lbl_Home_New.Size = New System.Drawing.Size(MainPanelLocationY, MenuSelectLocationY)
        Me.Lbl_Home_New.TabIndex = 5
        Me.Lbl_Home_New.Text = "新規作成"
        '
        'BtnMenu01_Open
        '
        Me.BtnMenu01_Open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMenu01_Open.Image = CType(resources.GetObject("BtnMenu01_Open.Image"), System.Drawing.Image)
        Me.BtnMenu01_Open.Location = New System.Drawing.Point(42, MainPanelLocationY)
        Me.BtnMenu01_Open.Name = "BtnMenu01_Open"
        Me.BtnMenu01_Open.Size = New System.Drawing.Size(40, 40)
        Me.BtnMenu01_Open.TabIndex = 2
        Me.BtnMenu01_Open.TabStop = False
        '
        'BtnMenu01_New
        '
        Me.BtnMenu01_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMenu01_New.Image = CType(resources.GetObject("BtnMenu01_New.Image"), System.Drawing.Image)
        Me.BtnMenu01_New.Location = New System.Drawing.Point(42, LblNewMessage4LocationY)
        Me.BtnMenu01_New.Name = "BtnMenu01_New"
        Me.BtnMenu01_New.Size = New System.Drawing.Size(40, 40)
        Me.BtnMenu01_New.TabIndex = 1
        Me.BtnMenu01_New.TabStop = False
        '
        'PanelMenu02
        '
        Me.PanelMenu02.BackColor = System.Drawing.Color.White
        Me.PanelMenu02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu02.Controls.Add(Me.ChkBox_New_GuideShow)
        Me.PanelMenu02.Controls.Add(Me.Lbl_New_SampleMsg1)
        Me.PanelMenu02.Controls.Add(Me.Lbl_New_SampleMsg2)
        Me.PanelMenu02.Controls.Add(Me.Label20)
        Me.PanelMenu02.Controls.Add(Me.LinkLbl_New_SampleMsg1)
        Me.PanelMenu02.Controls.Add(Me.Lbl_New_SampleMsg3)
        Me.PanelMenu02.Controls.Add(Me.BtnNew_Sample)
        Me.PanelMenu02.Controls.Add(Me.BtnNew_Open)
        Me.PanelMenu02.Controls.Add(Me.Panel1)
        Me.PanelMenu02.Controls.Add(Me.CmbBox_New_File)
        Me.PanelMenu02.Controls.Add(Me.CmbBox_New_Type)
        Me.PanelMenu02.Controls.Add(Me.CmbBox_New_Category)
        Me.PanelMenu02.Controls.Add(Me.Label25)
        Me.PanelMenu02.Controls.Add(Me.Lbl_New_SamleTitle)
        Me.PanelMenu02.Controls.Add(Me.Label24)
        Me.PanelMenu02.Controls.Add(Me.Label23)
        Me.PanelMenu02.Controls.Add(Me.Label22)
        Me.PanelMenu02.Controls.Add(Me.Lbl_New_Message2)
        Me.PanelMenu02.Controls.Add(Me.Lbl_New_Message1)
        Me.PanelMenu02.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu02.Location = New System.Drawing.Point(217, 90)
        Me.PanelMenu02.Name = "PanelMenu02"
        Me.PanelMenu02.Size = New System.Drawing.Size(181, 86)
        Me.PanelMenu02.TabIndex = 9
        '
        'ChkBox_New_GuideShow
        '
        Me.ChkBox_New_GuideShow.AutoSize = True
        Me.ChkBox_New_GuideShow.ForeColor = System.Drawing.Color.Black
        Me.ChkBox_New_GuideShow.Location = New System.Drawing.Point(44, 328)
        Me.ChkBox_New_GuideShow.Name = "ChkBox_New_GuideShow"
        Me.ChkBox_New_GuideShow.Size = New System.Drawing.Size(186, 16)
        Me.ChkBox_New_GuideShow.TabIndex = 29
        Me.ChkBox_New_GuideShow.Text = "新規作成時のガイドを再表示する"
        Me.ChkBox_New_GuideShow.UseVisualStyleBackColor = True
        '
        'Lbl_New_SampleMsg1
        '
        Me.Lbl_New_SampleMsg1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_New_SampleMsg1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_New_SampleMsg1.Location = New System.Drawing.Point(391, 45)
        Me.Lbl_New_SampleMsg1.Name = "Lbl_New_SampleMsg1"
        Me.Lbl_New_SampleMsg1.Size = New System.Drawing.Size(560, 18)
        Me.Lbl_New_SampleMsg1.TabIndex = 25
        Me.Lbl_New_SampleMsg1.Text = "収録されているひな形のサンプルを開いて、一部機能の操作ができます。"
        '
        'Lbl_New_SampleMsg2
        '
        Me.Lbl_New_SampleMsg2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_New_SampleMsg2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_New_SampleMsg2.Location = New System.Drawing.Point(394, 68)
        Me.Lbl_New_SampleMsg2.Name = "Lbl_New_SampleMsg2"
        Me.Lbl_New_SampleMsg2.Size = New System.Drawing.Size(650, MenuNormalSizeY)
        Me.Lbl_New_SampleMsg2.TabIndex = 18
        Me.Lbl_New_SampleMsg2.Text = "「1．カテゴリー」→「2．タイプ」→「3．ファイル」の順に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             作成する種類を選択し、［サンプルを確認］をクリックします。"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 25)
        Me.Label20.TabIndex = LblNewMessage4LocationY
        Me.Label20.Text = "新規作成"
        '
        'LinkLbl_New_SampleMsg1
        '
        Me.LinkLbl_New_SampleMsg1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLbl_New_SampleMsg1.Location = New System.Drawing.Point(LblNewMessage4LocationX, LblNewMessage4LocationY)
        Me.LinkLbl_New_SampleMsg1.Name = "LinkLbl_New_SampleMsg1"
        Me.LinkLbl_New_SampleMsg1.Size = New System.Drawing.Size(340, 25)
        Me.LinkLbl_New_SampleMsg1.TabIndex = 28
        Me.LinkLbl_New_SampleMsg1.TabStop = True
        Me.LinkLbl_New_SampleMsg1.Text = "すべての収録ファイルを確認する"
        '
        'Lbl_New_SampleMsg3
        '
        Me.Lbl_New_SampleMsg3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_New_SampleMsg3.ForeColor = System.Drawing.Color.Red
        Me.Lbl_New_SampleMsg3.Location = New System.Drawing.Point(40, LblNewMessage3LocationY)
        Me.Lbl_New_SampleMsg3.Name = "Lbl_New_SampleMsg3"
        Me.Lbl_New_SampleMsg3.Size = New System.Drawing.Size(650, 35)
        Me.Lbl_New_SampleMsg3.TabIndex = 27
        Me.Lbl_New_SampleMsg3.Text = "※体験版では１００種類以上のサンプルを収録しています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 認証（購入）すると全ての機能が利用できます。"
        '
        'BtnNew_Sample
        '
        Me.BtnNew_Sample.AutoSize = True
        Me.BtnNew_Sample.ForeColor = System.Drawing.Color.Black
        Me.BtnNew_Sample.Location = New System.Drawing.Point(333, 322)
        Me.BtnNew_Sample.Name = "BtnNew_Sample"
        Me.BtnNew_Sample.Size = New System.Drawing.Size(120, 25)
        Me.BtnNew_Sample.TabIndex = 26
        Me.BtnNew_Sample.Text = "サンプルを確認"
        Me.BtnNew_Sample.UseVisualStyleBackColor = True
        '
        'BtnNew_Open
        '
        Me.BtnNew_Open.AutoSize = True
        Me.BtnNew_Open.ForeColor = System.Drawing.Color.Black
        Me.BtnNew_Open.Location = New System.Drawing.Point(333, BtnNewOpenLocationY)
        Me.BtnNew_Open.Name = "BtnNew_Open"
        Me.BtnNew_Open.Size = New System.Drawing.Size(120, 25)
        Me.BtnNew_Open.TabIndex = 24
        Me.BtnNew_Open.Text = "新規作成"
        Me.BtnNew_Open.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PicBox_New_Thumbnail)
        Me.Panel1.Location = New System.Drawing.Point(480, 145)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 220)
        Me.Panel1.TabIndex = 23
        '
        'PicBox_New_Thumbnail
        '
        Me.PicBox_New_Thumbnail.Location = New System.Drawing.Point(LblNewMessage4LocationY, LblNewMessage4LocationY)
        Me.PicBox_New_Thumbnail.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBox_New_Thumbnail.Name = "PicBox_New_Thumbnail"
        Me.PicBox_New_Thumbnail.Size = New System.Drawing.Size(200, 200)
        Me.PicBox_New_Thumbnail.TabIndex = 0
        Me.PicBox_New_Thumbnail.TabStop = False
        '
        'CmbBox_New_File
        '
        Me.CmbBox_New_File.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBox_New_File.FormattingEnabled = True
        Me.CmbBox_New_File.Location = New System.Drawing.Point(178, 225)
        Me.CmbBox_New_File.Name = "CmbBox_New_File"
        Me.CmbBox_New_File.Size = New System.Drawing.Size(276, 20)
        Me.CmbBox_New_File.TabIndex = 22
        '
        'CmbBox_New_Type
        '
        Me.CmbBox_New_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBox_New_Type.FormattingEnabled = True
        Me.CmbBox_New_Type.Location = New System.Drawing.Point(178, 185)
        Me.CmbBox_New_Type.Name = "CmbBox_New_Type"
        Me.CmbBox_New_Type.Size = New System.Drawing.Size(276, 20)
        Me.CmbBox_New_Type.TabIndex = 21
        '
        'CmbBox_New_Category
        '
        Me.CmbBox_New_Category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBox_New_Category.FormattingEnabled = True
        Me.CmbBox_New_Category.Location = New System.Drawing.Point(178, 145)
        Me.CmbBox_New_Category.Name = "CmbBox_New_Category"
        Me.CmbBox_New_Category.Size = New System.Drawing.Size(276, 20)
        Me.CmbBox_New_Category.TabIndex = 20
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(40, 93)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 12)
        Me.Label25.TabIndex = 17
        '
        'Lbl_New_SamleTitle
        '
        Me.Lbl_New_SamleTitle.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_New_SamleTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_New_SamleTitle.Location = New System.Drawing.Point(142, LblNewMessage4LocationY)
        Me.Lbl_New_SamleTitle.Name = "Lbl_New_SamleTitle"
        Me.Lbl_New_SamleTitle.Size = New System.Drawing.Size(200, 25)
        Me.Lbl_New_SamleTitle.TabIndex = 16
        Me.Lbl_New_SamleTitle.Text = "（サンプルの確認）"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(40, 230)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(86, 12)
        Me.Label24.TabIndex = MenuSelectLocationY
        Me.Label24.Text = "3．ファイル選択:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(40, 190)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 12)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "2．タイプ選択:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(40, 150)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 12)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "1．カテゴリー選択:"
        '
        'Lbl_New_Message2
        '
        Me.Lbl_New_Message2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_New_Message2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_New_Message2.Location = New System.Drawing.Point(40, LblNewMessage2LocationY)
        Me.Lbl_New_Message2.Name = "Lbl_New_Message2"
        Me.Lbl_New_Message2.Size = New System.Drawing.Size(650, MenuNormalSizeY)
        Me.Lbl_New_Message2.TabIndex = 12
        Me.Lbl_New_Message2.Text = "「1．カテゴリー」→「2．タイプ」→「3．ファイル」の順に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          作成する種類を選択し、［新規作成］をクリックします。"
        '
        'Lbl_New_Message1
        '
        Me.Lbl_New_Message1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_New_Message1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_New_Message1.Location = New System.Drawing.Point(40, 45)
        Me.Lbl_New_Message1.Name = "Lbl_New_Message1"
        Me.Lbl_New_Message1.Size = New System.Drawing.Size(410, 20)
        Me.Lbl_New_Message1.TabIndex = 11
        Me.Lbl_New_Message1.Text = "収録されているひな形を開いて、新たに作成します。"
        '
        'PanelMenu04
        '
        Me.PanelMenu04.BackColor = System.Drawing.Color.White
        Me.PanelMenu04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu04.Controls.Add(Me.Panel2)
        Me.PanelMenu04.Controls.Add(Me.Label4)
        Me.PanelMenu04.Controls.Add(Me.Label32)
        Me.PanelMenu04.Controls.Add(Me.Label33)
        Me.PanelMenu04.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu04.Location = New System.Drawing.Point(588, 90)
        Me.PanelMenu04.Name = "PanelMenu04"
        Me.PanelMenu04.Size = New System.Drawing.Size(180, 86)
        Me.PanelMenu04.TabIndex = 11
        Me.PanelMenu04.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LinkLabel_DownloadSite)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Location = New System.Drawing.Point(100, 170)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 50)
        Me.Panel2.TabIndex = 17
        '
        'LinkLabel_DownloadSite
        '
        Me.LinkLabel_DownloadSite.AutoSize = True
        Me.LinkLabel_DownloadSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel_DownloadSite.Location = New System.Drawing.Point(295, 17)
        Me.LinkLabel_DownloadSite.Name = "LinkLabel_DownloadSite"
        Me.LinkLabel_DownloadSite.Size = New System.Drawing.Size(119, 12)
        Me.LinkLabel_DownloadSite.TabIndex = 0
        Me.LinkLabel_DownloadSite.TabStop = True
        Me.LinkLabel_DownloadSite.Text = "http://www.template-download.example"
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(2, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(497, 18)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "テンプレート（ひな形）ダウンロードサイト　（URL：　                               ）　"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(40, MainPanelLocationY)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(475, 12)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "以下のサイトにアクセスして、追加するテンプレートをダウンロードし、保存してご利用くだ" & _
    "さい。"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(40, 55)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(581, 12)
        Me.Label32.TabIndex = MenuSelectLocationY
        Me.Label32.Text = "「ひな形Bank」では、収録以外の様々なテンプレート（ひな形）を専用サイトから取り込み、利用することが" & _
    "できます。"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(114, 19)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "ダウンロード"
        '
        'PanelMenu03
        '
        Me.PanelMenu03.BackColor = System.Drawing.Color.White
        Me.PanelMenu03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu03.Controls.Add(Me.Label27)
        Me.PanelMenu03.Controls.Add(Me.Label26)
        Me.PanelMenu03.Controls.Add(Me.Btn_FileOpen_LayoutOpen)
        Me.PanelMenu03.Controls.Add(Me.Btn_FileOpen_FileOpen)
        Me.PanelMenu03.Controls.Add(Me.Label29)
        Me.PanelMenu03.Controls.Add(Me.Label28)
        Me.PanelMenu03.Controls.Add(Me.Label3)
        Me.PanelMenu03.Controls.Add(Me.Label21)
        Me.PanelMenu03.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu03.Location = New System.Drawing.Point(404, 90)
        Me.PanelMenu03.Name = "PanelMenu03"
        Me.PanelMenu03.Size = New System.Drawing.Size(178, 86)
        Me.PanelMenu03.TabIndex = LblNewMessage4LocationY
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Black
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(MainPanelLocationY, 320)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(550, 1)
        Me.Label27.TabIndex = 22
        Me.Label27.Text = "　　　　　　　　　　　"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(MainPanelLocationY, 260)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(550, 1)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "　　　　　　　　　　　"
        '
        'Btn_FileOpen_LayoutOpen
        '
        Me.Btn_FileOpen_LayoutOpen.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_FileOpen_LayoutOpen.ForeColor = System.Drawing.Color.Black
        Me.Btn_FileOpen_LayoutOpen.Location = New System.Drawing.Point(464, 289)
        Me.Btn_FileOpen_LayoutOpen.Name = "Btn_FileOpen_LayoutOpen"
        Me.Btn_FileOpen_LayoutOpen.Size = New System.Drawing.Size(135, 25)
        Me.Btn_FileOpen_LayoutOpen.TabIndex = 20
        Me.Btn_FileOpen_LayoutOpen.Text = "保存レイアウトを開く"
        Me.Btn_FileOpen_LayoutOpen.UseVisualStyleBackColor = True
        '
        'Btn_FileOpen_FileOpen
        '
        Me.Btn_FileOpen_FileOpen.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_FileOpen_FileOpen.ForeColor = System.Drawing.Color.Black
        Me.Btn_FileOpen_FileOpen.Location = New System.Drawing.Point(465, 229)
        Me.Btn_FileOpen_FileOpen.Name = "Btn_FileOpen_FileOpen"
        Me.Btn_FileOpen_FileOpen.Size = New System.Drawing.Size(135, 25)
        Me.Btn_FileOpen_FileOpen.TabIndex = 18
        Me.Btn_FileOpen_FileOpen.Text = "開く"
        Me.Btn_FileOpen_FileOpen.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(MainPanelLocationY, BtnNewOpenLocationX)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(220, 16)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "レイアウト保存したファイルを開く"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(MainPanelLocationY, 240)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(220, 16)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "ひな形から作成したファイルを開く"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(40, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(560, 165)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "作成したファイルやレイアウト保存したファイルを開きます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ひな形か" & _
    "ら作成したファイルを開くには［開く］をクリックします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "社名ロゴや画像を配置し" & _
    "た状態でレイアウト保存を行ったファイルを開くには" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "［保存レイアウトを開く］をクリックします。"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 19)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "開く"
        '
        'PanelMenu05
        '
        Me.PanelMenu05.BackColor = System.Drawing.Color.White
        Me.PanelMenu05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu05.Controls.Add(Me.Label68)
        Me.PanelMenu05.Controls.Add(Me.TextBox_MyOffice_PostNo_R)
        Me.PanelMenu05.Controls.Add(Me.TextBox_MyOffice_PostNo_F)
        Me.PanelMenu05.Controls.Add(Me.Label30)
        Me.PanelMenu05.Controls.Add(Me.TextBox_MyOffice_PostNo)
        Me.PanelMenu05.Controls.Add(Me.BtnMyOfficeResist)
        Me.PanelMenu05.Controls.Add(Me.TextBox_MyOffice_ExtraText2)
        Me.PanelMenu05.Controls.Add(Me.CmbBox_MyOffice_ExtraList2)
        Me.PanelMenu05.Controls.Add(Me.TextBox_MyOffice_ExtraText1)
        Me.PanelMenu05.Controls.Add(Me.CmbBox_MyOffice_ExtraList1)
        Me.PanelMenu05.Controls.Add(Me.TextBox_MyOffice_Address)
        Me.PanelMenu05.Controls.Add(Me.Label41)
        Me.PanelMenu05.Controls.Add(Me.Label40)
        Me.PanelMenu05.Controls.Add(Me.TextBox_MyOffice_Company_Name)
        Me.PanelMenu05.Controls.Add(Me.Label39)
        Me.PanelMenu05.Controls.Add(Me.CmbBox_MyOffice_UpdateNo)
        Me.PanelMenu05.Controls.Add(Me.CmbBox_MyOffice_License)
        Me.PanelMenu05.Controls.Add(Me.TextBox_MyOffice_LicenseNo)
        Me.PanelMenu05.Controls.Add(Me.Label38)
        Me.PanelMenu05.Controls.Add(Me.Label37)
        Me.PanelMenu05.Controls.Add(Me.Label5)
        Me.PanelMenu05.Controls.Add(Me.Label35)
        Me.PanelMenu05.Controls.Add(Me.Label36)
        Me.PanelMenu05.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu05.Location = New System.Drawing.Point(30, 90)
        Me.PanelMenu05.Name = "PanelMenu05"
        Me.PanelMenu05.Size = New System.Drawing.Size(734, 365)
        Me.PanelMenu05.TabIndex = 12
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(607, LblNewMessage3LocationY)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 12)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "号"
        '
        'TextBox_MyOffice_PostNo
        '
        Me.TextBox_MyOffice_PostNo.Location = New System.Drawing.Point(349, 164)
        Me.TextBox_MyOffice_PostNo.Mask = "000-0000"
        Me.TextBox_MyOffice_PostNo.Name = "TextBox_MyOffice_PostNo"
        Me.TextBox_MyOffice_PostNo.Size = New System.Drawing.Size(MainPanelLocationY, 19)
        Me.TextBox_MyOffice_PostNo.TabIndex = 26
        Me.TextBox_MyOffice_PostNo.Visible = False
        '
        'BtnMyOfficeResist
        '
        Me.BtnMyOfficeResist.ForeColor = System.Drawing.Color.Black
        Me.BtnMyOfficeResist.Location = New System.Drawing.Point(322, 327)
        Me.BtnMyOfficeResist.Name = "BtnMyOfficeResist"
        Me.BtnMyOfficeResist.Size = New System.Drawing.Size(90, 25)
        Me.BtnMyOfficeResist.TabIndex = 34
        Me.BtnMyOfficeResist.Text = "登録（&R）"
        Me.BtnMyOfficeResist.UseVisualStyleBackColor = True
        '
        'TextBox_MyOffice_ExtraText2
        '
        Me.TextBox_MyOffice_ExtraText2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_MyOffice_ExtraText2.Location = New System.Drawing.Point(185, 260)
        Me.TextBox_MyOffice_ExtraText2.Name = "TextBox_MyOffice_ExtraText2"
        Me.TextBox_MyOffice_ExtraText2.Size = New System.Drawing.Size(244, 19)
        Me.TextBox_MyOffice_ExtraText2.TabIndex = 31
        '
        'CmbBox_MyOffice_ExtraList2
        '
        Me.CmbBox_MyOffice_ExtraList2.FormattingEnabled = True
        Me.CmbBox_MyOffice_ExtraList2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.CmbBox_MyOffice_ExtraList2.Location = New System.Drawing.Point(MainPanelLocationY, 260)
        Me.CmbBox_MyOffice_ExtraList2.Name = "CmbBox_MyOffice_ExtraList2"
        Me.CmbBox_MyOffice_ExtraList2.Size = New System.Drawing.Size(94, 20)
        Me.CmbBox_MyOffice_ExtraList2.TabIndex = 30
        '
        'TextBox_MyOffice_ExtraText1
        '
        Me.TextBox_MyOffice_ExtraText1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_MyOffice_ExtraText1.Location = New System.Drawing.Point(185, 230)
        Me.TextBox_MyOffice_ExtraText1.Name = "TextBox_MyOffice_ExtraText1"
        Me.TextBox_MyOffice_ExtraText1.Size = New System.Drawing.Size(244, 19)
        Me.TextBox_MyOffice_ExtraText1.TabIndex = 29
        '
        'CmbBox_MyOffice_ExtraList1
        '
        Me.CmbBox_MyOffice_ExtraList1.FormattingEnabled = True
        Me.CmbBox_MyOffice_ExtraList1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.CmbBox_MyOffice_ExtraList1.Location = New System.Drawing.Point(MainPanelLocationY, 230)
        Me.CmbBox_MyOffice_ExtraList1.Name = "CmbBox_MyOffice_ExtraList1"
        Me.CmbBox_MyOffice_ExtraList1.Size = New System.Drawing.Size(94, 20)
        Me.CmbBox_MyOffice_ExtraList1.TabIndex = 28
        '
        'TextBox_MyOffice_Address
        '
        Me.TextBox_MyOffice_Address.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_MyOffice_Address.Location = New System.Drawing.Point(120, 195)
        Me.TextBox_MyOffice_Address.Name = "TextBox_MyOffice_Address"
        Me.TextBox_MyOffice_Address.Size = New System.Drawing.Size(309, 19)
        Me.TextBox_MyOffice_Address.TabIndex = 27
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(MainPanelLocationY, 200)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 12)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "住所："
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(MainPanelLocationY, 170)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 12)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "郵便："
        '
        'TextBox_MyOffice_Company_Name
        '
        Me.TextBox_MyOffice_Company_Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_MyOffice_Company_Name.Location = New System.Drawing.Point(120, 135)
        Me.TextBox_MyOffice_Company_Name.Name = "TextBox_MyOffice_Company_Name"
        Me.TextBox_MyOffice_Company_Name.Size = New System.Drawing.Size(309, 19)
        Me.TextBox_MyOffice_Company_Name.TabIndex = 25
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(MainPanelLocationY, 140)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 12)
        Me.Label39.TabIndex = 24
        Me.Label39.Text = "商号："
        '
        'CmbBox_MyOffice_UpdateNo
        '
        Me.CmbBox_MyOffice_UpdateNo.FormattingEnabled = True
        Me.CmbBox_MyOffice_UpdateNo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.CmbBox_MyOffice_UpdateNo.Location = New System.Drawing.Point(360, 105)
        Me.CmbBox_MyOffice_UpdateNo.Name = "CmbBox_MyOffice_UpdateNo"
        Me.CmbBox_MyOffice_UpdateNo.Size = New System.Drawing.Size(69, 20)
        Me.CmbBox_MyOffice_UpdateNo.TabIndex = 23
        '
        'CmbBox_MyOffice_License
        '
        Me.CmbBox_MyOffice_License.FormattingEnabled = True
        Me.CmbBox_MyOffice_License.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.CmbBox_MyOffice_License.Location = New System.Drawing.Point(120, 105)
        Me.CmbBox_MyOffice_License.Name = "CmbBox_MyOffice_License"
        Me.CmbBox_MyOffice_License.Size = New System.Drawing.Size(177, 20)
        Me.CmbBox_MyOffice_License.TabIndex = 22
        '
        'TextBox_MyOffice_LicenseNo
        '
        Me.TextBox_MyOffice_LicenseNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_MyOffice_LicenseNo.Location = New System.Drawing.Point(547, 105)
        Me.TextBox_MyOffice_LicenseNo.Name = "TextBox_MyOffice_LicenseNo"
        Me.TextBox_MyOffice_LicenseNo.Size = New System.Drawing.Size(MainFrameLocationY, 19)
        Me.TextBox_MyOffice_LicenseNo.TabIndex = 21
        Me.TextBox_MyOffice_LicenseNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(460, LblNewMessage3LocationY)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 12)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "免許番号：第"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(320, LblNewMessage3LocationY)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 12)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "更新："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(MainPanelLocationY, LblNewMessage3LocationY)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 12)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "免許："
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(40, 55)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(453, 12)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "「ひな形Bank」に収録されている「販売図面」（会社情報欄）に登録する情報を設定します。"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Gray
        Me.Label36.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(89, 19)
        Me.Label36.TabIndex = 16
        Me.Label36.Text = "会社情報"
        '
        'PanelMenu06_01
        '
        Me.PanelMenu06_01.BackColor = System.Drawing.Color.White
        Me.PanelMenu06_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu06_01.Controls.Add(Me.Label19)
        Me.PanelMenu06_01.Controls.Add(Me.Label63)
        Me.PanelMenu06_01.Controls.Add(Me.Btn_License_FaxAuthChange)
        Me.PanelMenu06_01.Controls.Add(Me.Btn_License_ServerAuth)
        Me.PanelMenu06_01.Controls.Add(Me.Label49)
        Me.PanelMenu06_01.Controls.Add(Me.Label47)
        Me.PanelMenu06_01.Controls.Add(Me.TextBox_License_ServerPassword_03)
        Me.PanelMenu06_01.Controls.Add(Me.TextBox_License_ServerPassword_02)
        Me.PanelMenu06_01.Controls.Add(Me.TextBox_License_ServerPassword_01)
        Me.PanelMenu06_01.Controls.Add(Me.Label45)
        Me.PanelMenu06_01.Controls.Add(Me.Panel4)
        Me.PanelMenu06_01.Controls.Add(Me.Label14)
        Me.PanelMenu06_01.Controls.Add(Me.Label12)
        Me.PanelMenu06_01.Controls.Add(Me.Label10)
        Me.PanelMenu06_01.Controls.Add(Me.Label6)
        Me.PanelMenu06_01.Controls.Add(Me.Label42)
        Me.PanelMenu06_01.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu06_01.Location = New System.Drawing.Point(216, 179)
        Me.PanelMenu06_01.Name = "PanelMenu06_01"
        Me.PanelMenu06_01.Size = New System.Drawing.Size(182, 88)
        Me.PanelMenu06_01.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(104, 293)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(500, 1)
        Me.Label19.TabIndex = 32
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Gray
        Me.Label63.Location = New System.Drawing.Point(116, 11)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(105, 19)
        Me.Label63.TabIndex = 31
        Me.Label63.Text = "（Internet）"
        Me.Label63.Visible = False
        '
        'Btn_License_FaxAuthChange
        '
        Me.Btn_License_FaxAuthChange.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_FaxAuthChange.Location = New System.Drawing.Point(530, 311)
        Me.Btn_License_FaxAuthChange.Name = "Btn_License_FaxAuthChange"
        Me.Btn_License_FaxAuthChange.Size = New System.Drawing.Size(150, 26)
        Me.Btn_License_FaxAuthChange.TabIndex = 28
        Me.Btn_License_FaxAuthChange.Text = "FAX認証に切替え"
        Me.Btn_License_FaxAuthChange.UseVisualStyleBackColor = True
        '
        'Btn_License_ServerAuth
        '
        Me.Btn_License_ServerAuth.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_ServerAuth.Location = New System.Drawing.Point(325, 310)
        Me.Btn_License_ServerAuth.Name = "Btn_License_ServerAuth"
        Me.Btn_License_ServerAuth.Size = New System.Drawing.Size(150, 26)
        Me.Btn_License_ServerAuth.TabIndex = 27
        Me.Btn_License_ServerAuth.Text = "サーバー認証する"
        Me.Btn_License_ServerAuth.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(496, 266)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 16)
        Me.Label49.TabIndex = 28
        Me.Label49.Text = "-"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(401, 266)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 16)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = "-"
        '
        'TextBox_License_ServerPassword_03
        '
        Me.TextBox_License_ServerPassword_03.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerPassword_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerPassword_03.Location = New System.Drawing.Point(526, 261)
        Me.TextBox_License_ServerPassword_03.MaxLength = 5
        Me.TextBox_License_ServerPassword_03.Name = "TextBox_License_ServerPassword_03"
        Me.TextBox_License_ServerPassword_03.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerPassword_03.TabIndex = 26
        Me.TextBox_License_ServerPassword_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_License_ServerPassword_02
        '
        Me.TextBox_License_ServerPassword_02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerPassword_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerPassword_02.Location = New System.Drawing.Point(MainFrameSizeY, 261)
        Me.TextBox_License_ServerPassword_02.MaxLength = 5
        Me.TextBox_License_ServerPassword_02.Name = "TextBox_License_ServerPassword_02"
        Me.TextBox_License_ServerPassword_02.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerPassword_02.TabIndex = 25
        Me.TextBox_License_ServerPassword_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_License_ServerPassword_01
        '
        Me.TextBox_License_ServerPassword_01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerPassword_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerPassword_01.Location = New System.Drawing.Point(336, 261)
        Me.TextBox_License_ServerPassword_01.MaxLength = 5
        Me.TextBox_License_ServerPassword_01.Name = "TextBox_License_ServerPassword_01"
        Me.TextBox_License_ServerPassword_01.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerPassword_01.TabIndex = 24
        Me.TextBox_License_ServerPassword_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(116, 268)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(156, 16)
        Me.Label45.TabIndex = 23
        Me.Label45.Text = "サーバ認証パスワード:"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Location = New System.Drawing.Point(40, 140)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(640, 101)
        Me.Panel4.TabIndex = 22
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(20, 23)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(611, 74)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "製品のライセンス認証はインターネット経由で数秒で完了します。インターネット接続を通じてライセ" & _
    "ンス認証を行うには、発行されたサーバ認証パスワードを入力して［サーバ認証する］をクリックして" & _
    "ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "サーバ認証が行えない場合は［FAX認証に切替え］をクリックしてくださ" & _
    "い。"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(20, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(191, 12)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "インターネットで認証が行えます。"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(40, 109)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(494, 12)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "制限を解除してソフトウェアを「製品版」として利用するには、ライセンスの購入と認証が必要です。"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(40, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(552, 12)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "本製品ではソフトウェアのインストールを行うと「サンプル確認」状態で起動し、一部機能が制限されています。"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(40, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(238, 12)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "「ひな形Bank」のご利用ありがとうございます。"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(40, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(253, 16)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "現在ライセンスは登録されていません"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Gray
        Me.Label42.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(94, 19)
        Me.Label42.TabIndex = 17
        Me.Label42.Text = "ライセンス"
        '
        'PanelMenu07
        '
        Me.PanelMenu07.BackColor = System.Drawing.Color.White
        Me.PanelMenu07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu07.Controls.Add(Me.Label48)
        Me.PanelMenu07.Controls.Add(Me.Lbl_Support_Mail)
        Me.PanelMenu07.Controls.Add(Me.PicBox_Support_Mail)
        Me.PanelMenu07.Controls.Add(Me.Label46)
        Me.PanelMenu07.Controls.Add(Me.Lbl_Support_SPPage)
        Me.PanelMenu07.Controls.Add(Me.PicBox_Support_SPSupport)
        Me.PanelMenu07.Controls.Add(Me.Label44)
        Me.PanelMenu07.Controls.Add(Me.Lbl_Support_Manual)
        Me.PanelMenu07.Controls.Add(Me.PicBox_Support_Manual)
        Me.PanelMenu07.Controls.Add(Me.Label56)
        Me.PanelMenu07.Controls.Add(Me.Lbl_Support_VersionNo)
        Me.PanelMenu07.Controls.Add(Me.Label54)
        Me.PanelMenu07.Controls.Add(Me.Label53)
        Me.PanelMenu07.Controls.Add(Me.Label7)
        Me.PanelMenu07.Controls.Add(Me.Lbl_Support_TEL)
        Me.PanelMenu07.Controls.Add(Me.PicBox_Support_TEL)
        Me.PanelMenu07.Controls.Add(Me.Label50)
        Me.PanelMenu07.Controls.Add(Me.Lbl_Support_HomePage)
        Me.PanelMenu07.Controls.Add(Me.PicBox_Support_HomePage)
        Me.PanelMenu07.Controls.Add(Me.Label43)
        Me.PanelMenu07.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu07.Location = New System.Drawing.Point(590, 371)
        Me.PanelMenu07.Name = "PanelMenu07"
        Me.PanelMenu07.Size = New System.Drawing.Size(178, 95)
        Me.PanelMenu07.TabIndex = 14
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(95, 213)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(235, 12)
        Me.Label48.TabIndex = 49
        Me.Label48.Text = "お問い合わせ内容の入力ページを表示します"
        '
        'Lbl_Support_Mail
        '
        Me.Lbl_Support_Mail.AutoSize = True
        Me.Lbl_Support_Mail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Support_Mail.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Support_Mail.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Support_Mail.Location = New System.Drawing.Point(95, 195)
        Me.Lbl_Support_Mail.Name = "Lbl_Support_Mail"
        Me.Lbl_Support_Mail.Size = New System.Drawing.Size(108, 12)
        Me.Lbl_Support_Mail.TabIndex = 48
        Me.Lbl_Support_Mail.Text = "メールでの問い合せ"
        '
        'PicBox_Support_Mail
        '
        Me.PicBox_Support_Mail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBox_Support_Mail.Image = CType(resources.GetObject("PicBox_Support_Mail.Image"), System.Drawing.Image)
        Me.PicBox_Support_Mail.Location = New System.Drawing.Point(40, 190)
        Me.PicBox_Support_Mail.Name = "PicBox_Support_Mail"
        Me.PicBox_Support_Mail.Size = New System.Drawing.Size(40, 40)
        Me.PicBox_Support_Mail.TabIndex = 47
        Me.PicBox_Support_Mail.TabStop = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(95, 143)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(172, 12)
        Me.Label46.TabIndex = MenuSelectSizeY
        Me.Label46.Text = "商品サポートページを表示します"
        '
        'Lbl_Support_SPPage
        '
        Me.Lbl_Support_SPPage.AutoSize = True
        Me.Lbl_Support_SPPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Support_SPPage.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Support_SPPage.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Support_SPPage.Location = New System.Drawing.Point(95, 125)
        Me.Lbl_Support_SPPage.Name = "Lbl_Support_SPPage"
        Me.Lbl_Support_SPPage.Size = New System.Drawing.Size(82, 12)
        Me.Lbl_Support_SPPage.TabIndex = 45
        Me.Lbl_Support_SPPage.Text = "サポートページ"
        '
        'PicBox_Support_SPSupport
        '
        Me.PicBox_Support_SPSupport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBox_Support_SPSupport.Image = CType(resources.GetObject("PicBox_Support_SPSupport.Image"), System.Drawing.Image)
        Me.PicBox_Support_SPSupport.Location = New System.Drawing.Point(40, 120)
        Me.PicBox_Support_SPSupport.Name = "PicBox_Support_SPSupport"
        Me.PicBox_Support_SPSupport.Size = New System.Drawing.Size(40, 40)
        Me.PicBox_Support_SPSupport.TabIndex = 44
        Me.PicBox_Support_SPSupport.TabStop = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(95, 73)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(225, 12)
        Me.Label44.TabIndex = 43
        Me.Label44.Text = "製品マニュアルを表示します（PDFファイル）"
        '
        'Lbl_Support_Manual
        '
        Me.Lbl_Support_Manual.AutoSize = True
        Me.Lbl_Support_Manual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Support_Manual.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Support_Manual.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Support_Manual.Location = New System.Drawing.Point(95, 55)
        Me.Lbl_Support_Manual.Name = "Lbl_Support_Manual"
        Me.Lbl_Support_Manual.Size = New System.Drawing.Size(84, 12)
        Me.Lbl_Support_Manual.TabIndex = 42
        Me.Lbl_Support_Manual.Text = "製品マニュアル"
        '
        'PicBox_Support_Manual
        '
        Me.PicBox_Support_Manual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBox_Support_Manual.Image = CType(resources.GetObject("PicBox_Support_Manual.Image"), System.Drawing.Image)
        Me.PicBox_Support_Manual.Location = New System.Drawing.Point(40, 50)
        Me.PicBox_Support_Manual.Name = "PicBox_Support_Manual"
        Me.PicBox_Support_Manual.Size = New System.Drawing.Size(40, 40)
        Me.PicBox_Support_Manual.TabIndex = 41
        Me.PicBox_Support_Manual.TabStop = False
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(306, 327)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(400, 17)
        Me.Label56.TabIndex = 37
        Me.Label56.Text = "Copyright (C) 2010 Sample Soft Inc. All rights reserved."
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Support_VersionNo
        '
        Me.Lbl_Support_VersionNo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Support_VersionNo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Support_VersionNo.Location = New System.Drawing.Point(573, 303)
        Me.Lbl_Support_VersionNo.Name = "Lbl_Support_VersionNo"
        Me.Lbl_Support_VersionNo.Size = New System.Drawing.Size(MainFrameLocationY, 17)
        Me.Lbl_Support_VersionNo.TabIndex = MenuNormalSizeY
        Me.Lbl_Support_VersionNo.Text = "0.0.0.0"
        Me.Lbl_Support_VersionNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(356, 303)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(310, 17)
        Me.Label54.TabIndex = 35
        Me.Label54.Text = "ひな形Bank2014　Ver.        "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(435, 172)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(180, 16)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "（月～金/10：00～18：00）"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(435, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(180, 22)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "06-0000-0000"
        '
        'Lbl_Support_TEL
        '
        Me.Lbl_Support_TEL.AutoSize = True
        Me.Lbl_Support_TEL.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lbl_Support_TEL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Support_TEL.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Support_TEL.Location = New System.Drawing.Point(435, 125)
        Me.Lbl_Support_TEL.Name = "Lbl_Support_TEL"
        Me.Lbl_Support_TEL.Size = New System.Drawing.Size(210, 12)
        Me.Lbl_Support_TEL.TabIndex = 32
        Me.Lbl_Support_TEL.Text = "お電話での問い合せ（サポートダイヤル）"
        '
        'PicBox_Support_TEL
        '
        Me.PicBox_Support_TEL.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicBox_Support_TEL.Image = CType(resources.GetObject("PicBox_Support_TEL.Image"), System.Drawing.Image)
        Me.PicBox_Support_TEL.Location = New System.Drawing.Point(380, 120)
        Me.PicBox_Support_TEL.Name = "PicBox_Support_TEL"
        Me.PicBox_Support_TEL.Size = New System.Drawing.Size(40, 40)
        Me.PicBox_Support_TEL.TabIndex = 31
        Me.PicBox_Support_TEL.TabStop = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(435, 74)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(236, 12)
        Me.Label50.TabIndex = 30
        Me.Label50.Text = "サンプルソフトのホームページを表示します"
        '
        'Lbl_Support_HomePage
        '
        Me.Lbl_Support_HomePage.AutoSize = True
        Me.Lbl_Support_HomePage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Support_HomePage.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Support_HomePage.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Support_HomePage.Location = New System.Drawing.Point(435, 55)
        Me.Lbl_Support_HomePage.Name = "Lbl_Support_HomePage"
        Me.Lbl_Support_HomePage.Size = New System.Drawing.Size(74, 12)
        Me.Lbl_Support_HomePage.TabIndex = 29
        Me.Lbl_Support_HomePage.Text = "ホームページ"
        '
        'PicBox_Support_HomePage
        '
        Me.PicBox_Support_HomePage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBox_Support_HomePage.Image = CType(resources.GetObject("PicBox_Support_HomePage.Image"), System.Drawing.Image)
        Me.PicBox_Support_HomePage.Location = New System.Drawing.Point(380, 50)
        Me.PicBox_Support_HomePage.Name = "PicBox_Support_HomePage"
        Me.PicBox_Support_HomePage.Size = New System.Drawing.Size(40, 40)
        Me.PicBox_Support_HomePage.TabIndex = 28
        Me.PicBox_Support_HomePage.TabStop = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Gray
        Me.Label43.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(MainPanelLocationY, 19)
        Me.Label43.TabIndex = 18
        Me.Label43.Text = "サポート"
        '
        'PicBoxMainFrame
        '
        Me.PicBoxMainFrame.Location = New System.Drawing.Point(20, MainPanelLocationY)
        Me.PicBoxMainFrame.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBoxMainFrame.Name = "PicBoxMainFrame"
        Me.PicBoxMainFrame.Size = New System.Drawing.Size(MainFrameSizeX, 400)
        Me.PicBoxMainFrame.TabIndex = 7
        Me.PicBoxMainFrame.TabStop = False
        '
        'ChkBoxSampleMode
        '
        Me.ChkBoxSampleMode.BackColor = System.Drawing.Color.Transparent
        Me.ChkBoxSampleMode.Location = New System.Drawing.Point(21, 485)
        Me.ChkBoxSampleMode.Name = "ChkBoxSampleMode"
        Me.ChkBoxSampleMode.Size = New System.Drawing.Size(94, 17)
        Me.ChkBoxSampleMode.TabIndex = MenuSelectLocationY
        Me.ChkBoxSampleMode.Text = "SampleMode"
        Me.ChkBoxSampleMode.UseVisualStyleBackColor = False
        Me.ChkBoxSampleMode.Visible = False
        '
        'Lbl_ExcelVersion
        '
        Me.Lbl_ExcelVersion.AutoSize = True
        Me.Lbl_ExcelVersion.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_ExcelVersion.Location = New System.Drawing.Point(114, 487)
        Me.Lbl_ExcelVersion.Name = "Lbl_ExcelVersion"
        Me.Lbl_ExcelVersion.Size = New System.Drawing.Size(76, 12)
        Me.Lbl_ExcelVersion.TabIndex = 16
        Me.Lbl_ExcelVersion.Text = "Excel Version"
        Me.Lbl_ExcelVersion.Visible = False
        '
        'PanelMenu06_02
        '
        Me.PanelMenu06_02.BackColor = System.Drawing.Color.White
        Me.PanelMenu06_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu06_02.Controls.Add(Me.Label66)
        Me.PanelMenu06_02.Controls.Add(Me.Lbl_License0602_SeihinID_R)
        Me.PanelMenu06_02.Controls.Add(Me.Label67)
        Me.PanelMenu06_02.Controls.Add(Me.Lbl_License0602_SeihinID_F)
        Me.PanelMenu06_02.Controls.Add(Me.Label65)
        Me.PanelMenu06_02.Controls.Add(Me.Label64)
        Me.PanelMenu06_02.Controls.Add(Me.Btn_License_ServerAuthChange)
        Me.PanelMenu06_02.Controls.Add(Me.Label62)
        Me.PanelMenu06_02.Controls.Add(Me.TextBox_License_FaxPassword_02)
        Me.PanelMenu06_02.Controls.Add(Me.TextBox_License_FaxPassword_01)
        Me.PanelMenu06_02.Controls.Add(Me.Btn_License_FaxAuth)
        Me.PanelMenu06_02.Controls.Add(Me.Label51)
        Me.PanelMenu06_02.Controls.Add(Me.Panel5)
        Me.PanelMenu06_02.Controls.Add(Me.Label58)
        Me.PanelMenu06_02.Controls.Add(Me.Label59)
        Me.PanelMenu06_02.Controls.Add(Me.Label60)
        Me.PanelMenu06_02.Controls.Add(Me.Label61)
        Me.PanelMenu06_02.Controls.Add(Me.Label1)
        Me.PanelMenu06_02.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu06_02.Location = New System.Drawing.Point(404, 179)
        Me.PanelMenu06_02.Name = "PanelMenu06_02"
        Me.PanelMenu06_02.Size = New System.Drawing.Size(181, 90)
        Me.PanelMenu06_02.TabIndex = 17
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(232, 287)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(233, 12)
        Me.Label66.TabIndex = 51
        Me.Label66.Text = "*この製品IDをFAX認証用紙に記入して送信"
        '
        'Lbl_License0602_SeihinID_R
        '
        Me.Lbl_License0602_SeihinID_R.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_License0602_SeihinID_R.ForeColor = System.Drawing.Color.Black
        Me.Lbl_License0602_SeihinID_R.Location = New System.Drawing.Point(348, 256)
        Me.Lbl_License0602_SeihinID_R.Name = "Lbl_License0602_SeihinID_R"
        Me.Lbl_License0602_SeihinID_R.Size = New System.Drawing.Size(93, 20)
        Me.Lbl_License0602_SeihinID_R.TabIndex = 50
        Me.Lbl_License0602_SeihinID_R.Text = "●●●●●"
        Me.Lbl_License0602_SeihinID_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(327, 255)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 16)
        Me.Label67.TabIndex = 49
        Me.Label67.Text = "-"
        '
        'Lbl_License0602_SeihinID_F
        '
        Me.Lbl_License0602_SeihinID_F.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_License0602_SeihinID_F.ForeColor = System.Drawing.Color.Black
        Me.Lbl_License0602_SeihinID_F.Location = New System.Drawing.Point(230, 256)
        Me.Lbl_License0602_SeihinID_F.Name = "Lbl_License0602_SeihinID_F"
        Me.Lbl_License0602_SeihinID_F.Size = New System.Drawing.Size(93, 20)
        Me.Lbl_License0602_SeihinID_F.TabIndex = 48
        Me.Lbl_License0602_SeihinID_F.Text = "●●●●●"
        Me.Lbl_License0602_SeihinID_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(71, 257)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(62, 16)
        Me.Label65.TabIndex = 47
        Me.Label65.Text = "製品ID:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Gray
        Me.Label64.Location = New System.Drawing.Point(120, LblNewMessage4LocationY)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(67, 19)
        Me.Label64.TabIndex = MenuSelectSizeY
        Me.Label64.Text = "（FAX）"
        Me.Label64.Visible = False
        '
        'Btn_License_ServerAuthChange
        '
        Me.Btn_License_ServerAuthChange.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_ServerAuthChange.Location = New System.Drawing.Point(526, 343)
        Me.Btn_License_ServerAuthChange.Name = "Btn_License_ServerAuthChange"
        Me.Btn_License_ServerAuthChange.Size = New System.Drawing.Size(150, 26)
        Me.Btn_License_ServerAuthChange.TabIndex = 44
        Me.Btn_License_ServerAuthChange.Text = "サーバー認証に切替え"
        Me.Btn_License_ServerAuthChange.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(325, 317)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 16)
        Me.Label62.TabIndex = 43
        Me.Label62.Text = "-"
        '
        'TextBox_License_FaxPassword_02
        '
        Me.TextBox_License_FaxPassword_02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_FaxPassword_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_FaxPassword_02.Location = New System.Drawing.Point(353, 312)
        Me.TextBox_License_FaxPassword_02.MaxLength = 5
        Me.TextBox_License_FaxPassword_02.Name = "TextBox_License_FaxPassword_02"
        Me.TextBox_License_FaxPassword_02.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_FaxPassword_02.TabIndex = 41
        Me.TextBox_License_FaxPassword_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_License_FaxPassword_01
        '
        Me.TextBox_License_FaxPassword_01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_FaxPassword_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_FaxPassword_01.Location = New System.Drawing.Point(258, 312)
        Me.TextBox_License_FaxPassword_01.MaxLength = 5
        Me.TextBox_License_FaxPassword_01.Name = "TextBox_License_FaxPassword_01"
        Me.TextBox_License_FaxPassword_01.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_FaxPassword_01.TabIndex = 40
        Me.TextBox_License_FaxPassword_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_License_FaxAuth
        '
        Me.Btn_License_FaxAuth.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_FaxAuth.Location = New System.Drawing.Point(272, 343)
        Me.Btn_License_FaxAuth.Name = "Btn_License_FaxAuth"
        Me.Btn_License_FaxAuth.Size = New System.Drawing.Size(200, 26)
        Me.Btn_License_FaxAuth.TabIndex = 43
        Me.Btn_License_FaxAuth.Text = "FAX認証パスワードで認証する"
        Me.Btn_License_FaxAuth.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(69, 317)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(145, 16)
        Me.Label51.TabIndex = 35
        Me.Label51.Text = "FAX認証パスワード:"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label55)
        Me.Panel5.Controls.Add(Me.Label57)
        Me.Panel5.Location = New System.Drawing.Point(40, 140)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(640, 112)
        Me.Panel5.TabIndex = 34
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(20, 21)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(611, 89)
        Me.Label55.TabIndex = 27
        Me.Label55.Text = "インターネット接続を通じてライセンス認証ができなかったため、FAXで認証を行います。サーバ認証パスワ" & _
    "ードが記載された用紙に下記「製品ID」を記載してライセンス認証窓口までFAXを送信してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FAX認証用のパスワードが記載された用紙が返信されますので、そのパスワー" & _
    "ドを画面に入力して認証してください。"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(20, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(140, 12)
        Me.Label57.TabIndex = 24
        Me.Label57.Text = "FAXで認証が行えます。"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(40, 109)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(494, 12)
        Me.Label58.TabIndex = 33
        Me.Label58.Text = "制限を解除してソフトウェアを「製品版」として利用するには、ライセンスの購入と認証が必要です。"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(40, 92)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(552, 12)
        Me.Label59.TabIndex = 32
        Me.Label59.Text = "本製品ではソフトウェアのインストールを行うと「サンプル確認」状態で起動し、一部機能が制限されています。"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(40, 75)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(238, 12)
        Me.Label60.TabIndex = 31
        Me.Label60.Text = "「ひな形Bank」のご利用ありがとうございます。"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Location = New System.Drawing.Point(40, 40)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(253, 16)
        Me.Label61.TabIndex = 30
        Me.Label61.Text = "現在ライセンスは登録されていません"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 19)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "ライセンス"
        '
        'PanelMenu06_10
        '
        Me.PanelMenu06_10.BackColor = System.Drawing.Color.White
        Me.PanelMenu06_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu06_10.Controls.Add(Me.Label69)
        Me.PanelMenu06_10.Controls.Add(Me.Btn_License_Release_Show)
        Me.PanelMenu06_10.Controls.Add(Me.Label76)
        Me.PanelMenu06_10.Controls.Add(Me.Label77)
        Me.PanelMenu06_10.Controls.Add(Me.Label78)
        Me.PanelMenu06_10.Controls.Add(Me.Label79)
        Me.PanelMenu06_10.Controls.Add(Me.Label80)
        Me.PanelMenu06_10.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu06_10.Location = New System.Drawing.Point(588, 179)
        Me.PanelMenu06_10.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelMenu06_10.Name = "PanelMenu06_10"
        Me.PanelMenu06_10.Size = New System.Drawing.Size(180, 90)
        Me.PanelMenu06_10.TabIndex = 18
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Gray
        Me.Label69.Location = New System.Drawing.Point(116, 11)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(91, 19)
        Me.Label69.TabIndex = 31
        Me.Label69.Text = "（認証済）"
        Me.Label69.Visible = False
        '
        'Btn_License_Release_Show
        '
        Me.Btn_License_Release_Show.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_Release_Show.Location = New System.Drawing.Point(265, 291)
        Me.Btn_License_Release_Show.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_License_Release_Show.Name = "Btn_License_Release_Show"
        Me.Btn_License_Release_Show.Size = New System.Drawing.Size(250, 37)
        Me.Btn_License_Release_Show.TabIndex = 29
        Me.Btn_License_Release_Show.Text = "ライセンス削除画面を表示する"
        Me.Btn_License_Release_Show.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(40, 155)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(341, 24)
        Me.Label76.TabIndex = 21
        Me.Label76.Text = "このコンピュータで「ひな形Bank」のライセンスを削除するには、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　　［ライセンス削除画面を表示する］" & _
    "をクリックします。"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(40, 115)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(509, 12)
        Me.Label77.TabIndex = 20
        Me.Label77.Text = "本製品を別のコンピュータで利用するには、まずこの画面でライセンスの削除を行う必要があります。"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(40, 75)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(238, 12)
        Me.Label78.TabIndex = 19
        Me.Label78.Text = "「ひな形Bank」のご利用ありがとうございます。"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(40, 40)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(190, 16)
        Me.Label79.TabIndex = 18
        Me.Label79.Text = "ライセンス認証されています"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Gray
        Me.Label80.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(94, 19)
        Me.Label80.TabIndex = 17
        Me.Label80.Text = "ライセンス"
        '
        'PanelMenu06_20
        '
        Me.PanelMenu06_20.BackColor = System.Drawing.Color.White
        Me.PanelMenu06_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu06_20.Controls.Add(Me.Label31)
        Me.PanelMenu06_20.Controls.Add(Me.Label70)
        Me.PanelMenu06_20.Controls.Add(Me.Btn_License_ServerAuth_Cancel)
        Me.PanelMenu06_20.Controls.Add(Me.Btn_License_ServerAuth_Delete)
        Me.PanelMenu06_20.Controls.Add(Me.Label71)
        Me.PanelMenu06_20.Controls.Add(Me.Label72)
        Me.PanelMenu06_20.Controls.Add(Me.TextBox_License_ServerAuth_Release_03)
        Me.PanelMenu06_20.Controls.Add(Me.TextBox_License_ServerAuth_Release_02)
        Me.PanelMenu06_20.Controls.Add(Me.TextBox_License_ServerAuth_Release_01)
        Me.PanelMenu06_20.Controls.Add(Me.Label73)
        Me.PanelMenu06_20.Controls.Add(Me.Panel7)
        Me.PanelMenu06_20.Controls.Add(Me.Label84)
        Me.PanelMenu06_20.Controls.Add(Me.Label85)
        Me.PanelMenu06_20.Controls.Add(Me.Label86)
        Me.PanelMenu06_20.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu06_20.Location = New System.Drawing.Point(30, 272)
        Me.PanelMenu06_20.Name = "PanelMenu06_20"
        Me.PanelMenu06_20.Size = New System.Drawing.Size(180, 90)
        Me.PanelMenu06_20.TabIndex = 19
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Black
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(94, 283)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(500, 1)
        Me.Label31.TabIndex = 33
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Gray
        Me.Label70.Location = New System.Drawing.Point(158, 11)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(156, 25)
        Me.Label70.TabIndex = 31
        Me.Label70.Text = "（解除：Internet）"
        Me.Label70.Visible = False
        '
        'Btn_License_ServerAuth_Cancel
        '
        Me.Btn_License_ServerAuth_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_ServerAuth_Cancel.Location = New System.Drawing.Point(607, 310)
        Me.Btn_License_ServerAuth_Cancel.Name = "Btn_License_ServerAuth_Cancel"
        Me.Btn_License_ServerAuth_Cancel.Size = New System.Drawing.Size(79, 26)
        Me.Btn_License_ServerAuth_Cancel.TabIndex = 30
        Me.Btn_License_ServerAuth_Cancel.Text = "キャンセル"
        Me.Btn_License_ServerAuth_Cancel.UseVisualStyleBackColor = True
        '
        'Btn_License_ServerAuth_Delete
        '
        Me.Btn_License_ServerAuth_Delete.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_ServerAuth_Delete.Location = New System.Drawing.Point(325, 310)
        Me.Btn_License_ServerAuth_Delete.Name = "Btn_License_ServerAuth_Delete"
        Me.Btn_License_ServerAuth_Delete.Size = New System.Drawing.Size(150, 26)
        Me.Btn_License_ServerAuth_Delete.TabIndex = 29
        Me.Btn_License_ServerAuth_Delete.Text = "ライセンスを削除する"
        Me.Btn_License_ServerAuth_Delete.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(498, 262)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(17, 16)
        Me.Label71.TabIndex = 28
        Me.Label71.Text = "-"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(403, 262)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(17, 16)
        Me.Label72.TabIndex = 27
        Me.Label72.Text = "-"
        '
        'TextBox_License_ServerAuth_Release_03
        '
        Me.TextBox_License_ServerAuth_Release_03.Enabled = False
        Me.TextBox_License_ServerAuth_Release_03.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerAuth_Release_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerAuth_Release_03.Location = New System.Drawing.Point(528, 257)
        Me.TextBox_License_ServerAuth_Release_03.MaxLength = 4
        Me.TextBox_License_ServerAuth_Release_03.Name = "TextBox_License_ServerAuth_Release_03"
        Me.TextBox_License_ServerAuth_Release_03.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerAuth_Release_03.TabIndex = 26
        Me.TextBox_License_ServerAuth_Release_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_License_ServerAuth_Release_02
        '
        Me.TextBox_License_ServerAuth_Release_02.Enabled = False
        Me.TextBox_License_ServerAuth_Release_02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerAuth_Release_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerAuth_Release_02.Location = New System.Drawing.Point(428, 257)
        Me.TextBox_License_ServerAuth_Release_02.MaxLength = 4
        Me.TextBox_License_ServerAuth_Release_02.Name = "TextBox_License_ServerAuth_Release_02"
        Me.TextBox_License_ServerAuth_Release_02.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerAuth_Release_02.TabIndex = 25
        Me.TextBox_License_ServerAuth_Release_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_License_ServerAuth_Release_01
        '
        Me.TextBox_License_ServerAuth_Release_01.Enabled = False
        Me.TextBox_License_ServerAuth_Release_01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerAuth_Release_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerAuth_Release_01.Location = New System.Drawing.Point(338, 257)
        Me.TextBox_License_ServerAuth_Release_01.MaxLength = 4
        Me.TextBox_License_ServerAuth_Release_01.Name = "TextBox_License_ServerAuth_Release_01"
        Me.TextBox_License_ServerAuth_Release_01.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerAuth_Release_01.TabIndex = 24
        Me.TextBox_License_ServerAuth_Release_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(108, 262)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(156, 16)
        Me.Label73.TabIndex = 23
        Me.Label73.Text = "サーバ認証パスワード:"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label75)
        Me.Panel7.Controls.Add(Me.Label81)
        Me.Panel7.Location = New System.Drawing.Point(40, 140)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(640, 91)
        Me.Panel7.TabIndex = 22
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(20, 30)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(618, 59)
        Me.Label75.TabIndex = 27
        Me.Label75.Text = "製品のライセンス削除はインターネット経由で数秒で完了します。インターネット接続を通じてライセ" & _
    "ンスの削除を行うには［ライセンスを削除する］をクリックしてください。このコンピュータからライ" & _
    "センスが削除され、他のコンピュータで認証が可能になります。"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(20, 5)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(273, 12)
        Me.Label81.TabIndex = 24
        Me.Label81.Text = "インターネットにてライセンスの削除が行えます。"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(40, 75)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(513, MenuNormalSizeY)
        Me.Label84.TabIndex = 19
        Me.Label84.Text = "ライセンスの削除では、このコンピュータの「ひな形Bank」のライセンスを無効にできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ライセンスの削除が完了す" & _
    "ると、このコンピュータでは「ひな形Bank」を製品版として使用できなくなり、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作成したファイルの編集" & _
    "が行えなくなります。（※データが自動的に削除されることはございません）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Red
        Me.Label85.Location = New System.Drawing.Point(40, 40)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(360, 22)
        Me.Label85.TabIndex = 18
        Me.Label85.Text = "このコンピュータからライセンスを削除します"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Gray
        Me.Label86.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(140, 25)
        Me.Label86.TabIndex = 17
        Me.Label86.Text = "ライセンス"
        '
        'PanelMenu06_21
        '
        Me.PanelMenu06_21.BackColor = System.Drawing.Color.White
        Me.PanelMenu06_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu06_21.Controls.Add(Me.Label52)
        Me.PanelMenu06_21.Controls.Add(Me.Label87)
        Me.PanelMenu06_21.Controls.Add(Me.Btn_License_ReAuth_Fax)
        Me.PanelMenu06_21.Controls.Add(Me.Btn_License_ReAuth_Server)
        Me.PanelMenu06_21.Controls.Add(Me.Label88)
        Me.PanelMenu06_21.Controls.Add(Me.Label89)
        Me.PanelMenu06_21.Controls.Add(Me.TextBox_License_ServerAuth_Release_Ok_03)
        Me.PanelMenu06_21.Controls.Add(Me.TextBox_License_ServerAuth_Release_Ok_02)
        Me.PanelMenu06_21.Controls.Add(Me.TextBox_License_ServerAuth_Release_Ok_01)
        Me.PanelMenu06_21.Controls.Add(Me.Label90)
        Me.PanelMenu06_21.Controls.Add(Me.Panel9)
        Me.PanelMenu06_21.Controls.Add(Me.Label96)
        Me.PanelMenu06_21.Controls.Add(Me.Label97)
        Me.PanelMenu06_21.Controls.Add(Me.Label98)
        Me.PanelMenu06_21.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu06_21.Location = New System.Drawing.Point(214, 270)
        Me.PanelMenu06_21.Name = "PanelMenu06_21"
        Me.PanelMenu06_21.Size = New System.Drawing.Size(184, 92)
        Me.PanelMenu06_21.TabIndex = 20
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Black
        Me.Label52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(93, 294)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(500, 1)
        Me.Label52.TabIndex = 34
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Gray
        Me.Label87.Location = New System.Drawing.Point(116, 11)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(196, 19)
        Me.Label87.TabIndex = 31
        Me.Label87.Text = "（解除完了：Internet）"
        Me.Label87.Visible = False
        '
        'Btn_License_ReAuth_Fax
        '
        Me.Btn_License_ReAuth_Fax.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_ReAuth_Fax.Location = New System.Drawing.Point(500, 311)
        Me.Btn_License_ReAuth_Fax.Name = "Btn_License_ReAuth_Fax"
        Me.Btn_License_ReAuth_Fax.Size = New System.Drawing.Size(150, 26)
        Me.Btn_License_ReAuth_Fax.TabIndex = 30
        Me.Btn_License_ReAuth_Fax.Text = "FAX認証に切替え"
        Me.Btn_License_ReAuth_Fax.UseVisualStyleBackColor = True
        '
        'Btn_License_ReAuth_Server
        '
        Me.Btn_License_ReAuth_Server.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_ReAuth_Server.Location = New System.Drawing.Point(325, 310)
        Me.Btn_License_ReAuth_Server.Name = "Btn_License_ReAuth_Server"
        Me.Btn_License_ReAuth_Server.Size = New System.Drawing.Size(150, 26)
        Me.Btn_License_ReAuth_Server.TabIndex = 29
        Me.Btn_License_ReAuth_Server.Text = "サーバー認証する"
        Me.Btn_License_ReAuth_Server.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(495, 269)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(17, 16)
        Me.Label88.TabIndex = 28
        Me.Label88.Text = "-"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(400, 269)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(17, 16)
        Me.Label89.TabIndex = 27
        Me.Label89.Text = "-"
        '
        'TextBox_License_ServerAuth_Release_Ok_03
        '
        Me.TextBox_License_ServerAuth_Release_Ok_03.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerAuth_Release_Ok_03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerAuth_Release_Ok_03.Location = New System.Drawing.Point(525, 264)
        Me.TextBox_License_ServerAuth_Release_Ok_03.MaxLength = 4
        Me.TextBox_License_ServerAuth_Release_Ok_03.Name = "TextBox_License_ServerAuth_Release_Ok_03"
        Me.TextBox_License_ServerAuth_Release_Ok_03.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerAuth_Release_Ok_03.TabIndex = 26
        Me.TextBox_License_ServerAuth_Release_Ok_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_License_ServerAuth_Release_Ok_02
        '
        Me.TextBox_License_ServerAuth_Release_Ok_02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerAuth_Release_Ok_02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerAuth_Release_Ok_02.Location = New System.Drawing.Point(425, 264)
        Me.TextBox_License_ServerAuth_Release_Ok_02.MaxLength = 4
        Me.TextBox_License_ServerAuth_Release_Ok_02.Name = "TextBox_License_ServerAuth_Release_Ok_02"
        Me.TextBox_License_ServerAuth_Release_Ok_02.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerAuth_Release_Ok_02.TabIndex = 25
        Me.TextBox_License_ServerAuth_Release_Ok_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_License_ServerAuth_Release_Ok_01
        '
        Me.TextBox_License_ServerAuth_Release_Ok_01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_ServerAuth_Release_Ok_01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_ServerAuth_Release_Ok_01.Location = New System.Drawing.Point(335, 264)
        Me.TextBox_License_ServerAuth_Release_Ok_01.MaxLength = 4
        Me.TextBox_License_ServerAuth_Release_Ok_01.Name = "TextBox_License_ServerAuth_Release_Ok_01"
        Me.TextBox_License_ServerAuth_Release_Ok_01.Size = New System.Drawing.Size(56, 23)
        Me.TextBox_License_ServerAuth_Release_Ok_01.TabIndex = 24
        Me.TextBox_License_ServerAuth_Release_Ok_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(109, 271)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(156, 16)
        Me.Label90.TabIndex = 23
        Me.Label90.Text = "サーバ認証パスワード:"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label92)
        Me.Panel9.Controls.Add(Me.Label93)
        Me.Panel9.Location = New System.Drawing.Point(40, 140)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(640, 100)
        Me.Panel9.TabIndex = 22
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(20, 28)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(611, 66)
        Me.Label92.TabIndex = 27
        Me.Label92.Text = "現在利用できる「サーバ認証パスワード」が以下に表示されています。購入時に発行されたサーバ認証パ" & _
    "スワード記載の用紙を紛失された場合は、以下のパスワードを利用して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※再度このコン" & _
    "ピュータで認証を行うには［認証画面を表示する］をクリックしてください。"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(20, 5)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(360, 16)
        Me.Label93.TabIndex = 24
        Me.Label93.Text = "下記サーバ認証パスワードをご利用下さい"
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(40, 75)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(640, 64)
        Me.Label96.TabIndex = 19
        Me.Label96.Text = "このコンピュータの「ひな形Bank」のライセンスが削除されました。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "これにより、別のコンピュータで「ひな形Bank」" & _
    "のライセンス認証が可能となります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別のコンピュータ上で「ひな形Bank」を使用するには、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　サーバ認" & _
    "証パスワードをライセンス認証画面に入力してください。"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Red
        Me.Label97.Location = New System.Drawing.Point(40, 40)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(189, 16)
        Me.Label97.TabIndex = 18
        Me.Label97.Text = "ライセンスは削除されました"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Gray
        Me.Label98.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(94, 19)
        Me.Label98.TabIndex = 17
        Me.Label98.Text = "ライセンス"
        '
        'PanelMenu06_30
        '
        Me.PanelMenu06_30.BackColor = System.Drawing.Color.White
        Me.PanelMenu06_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu06_30.Controls.Add(Me.Btn_License_LocalRelease_Cancel)
        Me.PanelMenu06_30.Controls.Add(Me.Label112)
        Me.PanelMenu06_30.Controls.Add(Me.Lbl_License0630_SeihinID_R)
        Me.PanelMenu06_30.Controls.Add(Me.Label100)
        Me.PanelMenu06_30.Controls.Add(Me.Lbl_License0630_SeihinID_F)
        Me.PanelMenu06_30.Controls.Add(Me.Label102)
        Me.PanelMenu06_30.Controls.Add(Me.Label103)
        Me.PanelMenu06_30.Controls.Add(Me.Btn_License_LocalRelease)
        Me.PanelMenu06_30.Controls.Add(Me.Panel11)
        Me.PanelMenu06_30.Controls.Add(Me.Label113)
        Me.PanelMenu06_30.Controls.Add(Me.Label114)
        Me.PanelMenu06_30.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu06_30.Location = New System.Drawing.Point(404, 272)
        Me.PanelMenu06_30.Name = "PanelMenu06_30"
        Me.PanelMenu06_30.Size = New System.Drawing.Size(178, 90)
        Me.PanelMenu06_30.TabIndex = 21
        '
        'Btn_License_LocalRelease_Cancel
        '
        Me.Btn_License_LocalRelease_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_LocalRelease_Cancel.Location = New System.Drawing.Point(607, 320)
        Me.Btn_License_LocalRelease_Cancel.Name = "Btn_License_LocalRelease_Cancel"
        Me.Btn_License_LocalRelease_Cancel.Size = New System.Drawing.Size(79, 26)
        Me.Btn_License_LocalRelease_Cancel.TabIndex = 54
        Me.Btn_License_LocalRelease_Cancel.Text = "キャンセル"
        Me.Btn_License_LocalRelease_Cancel.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(40, 75)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(640, 55)
        Me.Label112.TabIndex = 51
        Me.Label112.Text = "ライセンスの削除では、このコンピュータの「ひな形Bank」のライセンスを無効にできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ライセンスの削除が完了す" & _
    "ると、このコンピュータでは「ひな形Bank」を製品版として使用できなくなり、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作成したファイルの編集" & _
    "が行えなくなります。（※データが自動的に削除されることはございません）"
        '
        'Lbl_License0630_SeihinID_R
        '
        Me.Lbl_License0630_SeihinID_R.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_License0630_SeihinID_R.ForeColor = System.Drawing.Color.Black
        Me.Lbl_License0630_SeihinID_R.Location = New System.Drawing.Point(431, 279)
        Me.Lbl_License0630_SeihinID_R.Name = "Lbl_License0630_SeihinID_R"
        Me.Lbl_License0630_SeihinID_R.Size = New System.Drawing.Size(93, 22)
        Me.Lbl_License0630_SeihinID_R.TabIndex = 50
        Me.Lbl_License0630_SeihinID_R.Text = "●●●●●"
        Me.Lbl_License0630_SeihinID_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(410, 278)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(17, 16)
        Me.Label100.TabIndex = 49
        Me.Label100.Text = "-"
        '
        'Lbl_License0630_SeihinID_F
        '
        Me.Lbl_License0630_SeihinID_F.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_License0630_SeihinID_F.ForeColor = System.Drawing.Color.Black
        Me.Lbl_License0630_SeihinID_F.Location = New System.Drawing.Point(313, 279)
        Me.Lbl_License0630_SeihinID_F.Name = "Lbl_License0630_SeihinID_F"
        Me.Lbl_License0630_SeihinID_F.Size = New System.Drawing.Size(93, 22)
        Me.Lbl_License0630_SeihinID_F.TabIndex = 48
        Me.Lbl_License0630_SeihinID_F.Text = "●●●●●"
        Me.Lbl_License0630_SeihinID_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(154, BtnNewOpenLocationY)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(90, 22)
        Me.Label102.TabIndex = 47
        Me.Label102.Text = "製品ID:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Gray
        Me.Label103.Location = New System.Drawing.Point(120, LblNewMessage4LocationY)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(145, 19)
        Me.Label103.TabIndex = MenuSelectSizeY
        Me.Label103.Text = "（解除：LOCAL）"
        Me.Label103.Visible = False
        '
        'Btn_License_LocalRelease
        '
        Me.Btn_License_LocalRelease.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_LocalRelease.Location = New System.Drawing.Point(155, 320)
        Me.Btn_License_LocalRelease.Name = "Btn_License_LocalRelease"
        Me.Btn_License_LocalRelease.Size = New System.Drawing.Size(321, 26)
        Me.Btn_License_LocalRelease.TabIndex = 39
        Me.Btn_License_LocalRelease.Text = "インターネットを経由せずにライセンスを削除する"
        Me.Btn_License_LocalRelease.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label109)
        Me.Panel11.Controls.Add(Me.Label101)
        Me.Panel11.Location = New System.Drawing.Point(40, 140)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(640, 123)
        Me.Panel11.TabIndex = 34
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(20, 5)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(493, 12)
        Me.Label109.TabIndex = 24
        Me.Label109.Text = "このコンピュータでFAX認証を実行した、もしくはインターネットの接続が検出されません。"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(20, 26)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(618, 85)
        Me.Label101.TabIndex = 55
        Me.Label101.Text = "インターネット経由でライセンスの削除ができないため" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「インターネットを経由せずにライセンスを削除する」をクリックしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このコン" & _
    "ピュータからライセンスが削除されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "削除実行後の画面に表示される「削除コード」をFAXで申請していただくことにより、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このコン" & _
    "ピュータや他のコンピュータで再度ライセンス認証を行うことができます。"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Red
        Me.Label113.Location = New System.Drawing.Point(40, 40)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(289, 16)
        Me.Label113.TabIndex = 30
        Me.Label113.Text = "このコンピュータからライセンスを削除します"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Gray
        Me.Label114.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(94, 19)
        Me.Label114.TabIndex = 17
        Me.Label114.Text = "ライセンス"
        '
        'PanelMenu06_31
        '
        Me.PanelMenu06_31.BackColor = System.Drawing.Color.White
        Me.PanelMenu06_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu06_31.Controls.Add(Me.Label107)
        Me.PanelMenu06_31.Controls.Add(Me.Label118)
        Me.PanelMenu06_31.Controls.Add(Me.Label119)
        Me.PanelMenu06_31.Controls.Add(Me.TextBox_License_DeleteCode)
        Me.PanelMenu06_31.Controls.Add(Me.Btn_License_LocalReleaseReturn)
        Me.PanelMenu06_31.Controls.Add(Me.Panel13)
        Me.PanelMenu06_31.Controls.Add(Me.Label128)
        Me.PanelMenu06_31.Controls.Add(Me.Label129)
        Me.PanelMenu06_31.Controls.Add(Me.Label130)
        Me.PanelMenu06_31.ForeColor = System.Drawing.Color.Silver
        Me.PanelMenu06_31.Location = New System.Drawing.Point(589, 272)
        Me.PanelMenu06_31.Name = "PanelMenu06_31"
        Me.PanelMenu06_31.Size = New System.Drawing.Size(179, 93)
        Me.PanelMenu06_31.TabIndex = 22
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Red
        Me.Label107.Location = New System.Drawing.Point(409, 262)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(206, 24)
        Me.Label107.TabIndex = 48
        Me.Label107.Text = "*この削除コードを上記サポートセンター" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「ライセンス認証窓口」に報告ください。"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(71, 265)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(150, 16)
        Me.Label118.TabIndex = 47
        Me.Label118.Text = "ライセンス削除コード:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Gray
        Me.Label119.Location = New System.Drawing.Point(120, LblNewMessage4LocationY)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(185, 19)
        Me.Label119.TabIndex = MenuSelectSizeY
        Me.Label119.Text = "（解除完了：LOCAL）"
        Me.Label119.Visible = False
        '
        'TextBox_License_DeleteCode
        '
        Me.TextBox_License_DeleteCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_License_DeleteCode.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_License_DeleteCode.ForeColor = System.Drawing.Color.Red
        Me.TextBox_License_DeleteCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_License_DeleteCode.Location = New System.Drawing.Point(258, 260)
        Me.TextBox_License_DeleteCode.MaxLength = 4
        Me.TextBox_License_DeleteCode.Name = "TextBox_License_DeleteCode"
        Me.TextBox_License_DeleteCode.Size = New System.Drawing.Size(125, 28)
        Me.TextBox_License_DeleteCode.TabIndex = 40
        Me.TextBox_License_DeleteCode.Text = "1234567"
        Me.TextBox_License_DeleteCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_License_LocalReleaseReturn
        '
        Me.Btn_License_LocalReleaseReturn.ForeColor = System.Drawing.Color.Black
        Me.Btn_License_LocalReleaseReturn.Location = New System.Drawing.Point(276, 320)
        Me.Btn_License_LocalReleaseReturn.Name = "Btn_License_LocalReleaseReturn"
        Me.Btn_License_LocalReleaseReturn.Size = New System.Drawing.Size(200, 26)
        Me.Btn_License_LocalReleaseReturn.TabIndex = 39
        Me.Btn_License_LocalReleaseReturn.Text = "認証画面を表示する"
        Me.Btn_License_LocalReleaseReturn.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label106)
        Me.Panel13.Controls.Add(Me.Label105)
        Me.Panel13.Controls.Add(Me.Label104)
        Me.Panel13.Controls.Add(Me.Label124)
        Me.Panel13.Controls.Add(Me.Label125)
        Me.Panel13.Location = New System.Drawing.Point(40, 140)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(640, 101)
        Me.Panel13.TabIndex = 34
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Red
        Me.Label106.Location = New System.Drawing.Point(380, 48)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(150, 22)
        Me.Label106.TabIndex = 51
        Me.Label106.Text = "06-0000-0000"
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(380, 75)
        Me.Label105.Margin = New System.Windows.Forms.Padding(0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(230, 19)
        Me.Label105.TabIndex = 30
        Me.Label105.Text = "（月～金／10：00～18：00）"
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(20, 51)
        Me.Label104.Margin = New System.Windows.Forms.Padding(0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(420, 16)
        Me.Label104.TabIndex = 29
        Me.Label104.Text = "サンプルソフト　サポートセンター「ライセンス認証窓口」"
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(20, 30)
        Me.Label124.Margin = New System.Windows.Forms.Padding(0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(611, 16)
        Me.Label124.TabIndex = 27
        Me.Label124.Text = "現在利用できる「サーバ認証パスワード」が以下に表示されています。"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(20, 5)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(BtnNewOpenLocationY, 16)
        Me.Label125.TabIndex = 24
        Me.Label125.Text = "下記削除コードを申請してください"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(40, 77)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(639, 63)
        Me.Label128.TabIndex = 31
        Me.Label128.Text = "このコンピュータから「ひな形Bank」のライセンスが削除されました。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別のコンピュータで「ひな形Bank」のライセンス認証を行" & _
    "うには、下記サポートセンター「ライセンス認証窓口」までライセンス再利用の申請が必要です。"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Red
        Me.Label129.Location = New System.Drawing.Point(40, 40)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(189, 16)
        Me.Label129.TabIndex = 30
        Me.Label129.Text = "ライセンスは削除されました"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Gray
        Me.Label130.Location = New System.Drawing.Point(20, LblNewMessage4LocationY)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(94, 19)
        Me.Label130.TabIndex = 17
        Me.Label130.Text = "ライセンス"
        '
        'Label_SeihinID
        '
        Me.Label_SeihinID.AutoSize = True
        Me.Label_SeihinID.BackColor = System.Drawing.Color.Violet
        Me.Label_SeihinID.Location = New System.Drawing.Point(210, 486)
        Me.Label_SeihinID.Name = "Label_SeihinID"
        Me.Label_SeihinID.Size = New System.Drawing.Size(44, 12)
        Me.Label_SeihinID.TabIndex = 23
        Me.Label_SeihinID.Text = "製品ID "
        Me.Label_SeihinID.Visible = False
        '
        'Label_SeihinPS
        '
        Me.Label_SeihinPS.AutoSize = True
        Me.Label_SeihinPS.BackColor = System.Drawing.Color.Violet
        Me.Label_SeihinPS.Location = New System.Drawing.Point(364, 487)
        Me.Label_SeihinPS.Name = "Label_SeihinPS"
        Me.Label_SeihinPS.Size = New System.Drawing.Size(43, 12)
        Me.Label_SeihinPS.TabIndex = 24
        Me.Label_SeihinPS.Text = "製品PS"
        Me.Label_SeihinPS.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PanelMenuごみ箱
        '
        Me.PanelMenuごみ箱.Controls.Add(Me.Lbl_Home_SamleTitle)
        Me.PanelMenuごみ箱.Controls.Add(Me.Label_Title01)
        Me.PanelMenuごみ箱.Controls.Add(Me.Label2)
        Me.PanelMenuごみ箱.Controls.Add(Me.Lbl_Home_Infomation)
        Me.PanelMenuごみ箱.Controls.Add(Me.Label11)
        Me.PanelMenuごみ箱.Controls.Add(Me.Lbl_Home_Download)
        Me.PanelMenuごみ箱.Controls.Add(Me.BtnMenu01_Infomation_X)
        Me.PanelMenuごみ箱.Controls.Add(Me.BtnMenu01_Download)
        Me.PanelMenuごみ箱.Location = New System.Drawing.Point(262, 371)
        Me.PanelMenuごみ箱.Name = "PanelMenuごみ箱"
        Me.PanelMenuごみ箱.Size = New System.Drawing.Size(BtnNewOpenLocationX, 93)
        Me.PanelMenuごみ箱.TabIndex = 25
        Me.PanelMenuごみ箱.Visible = False
        '
        'Lbl_Home_SamleTitle
        '
        Me.Lbl_Home_SamleTitle.AutoSize = True
        Me.Lbl_Home_SamleTitle.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Home_SamleTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_Home_SamleTitle.Location = New System.Drawing.Point(79, 11)
        Me.Lbl_Home_SamleTitle.Name = "Lbl_Home_SamleTitle"
        Me.Lbl_Home_SamleTitle.Size = New System.Drawing.Size(186, 16)
        Me.Lbl_Home_SamleTitle.TabIndex = 34
        Me.Lbl_Home_SamleTitle.Text = "（体験版モードで起動中）"
        '
        'Label_Title01
        '
        Me.Label_Title01.AutoSize = True
        Me.Label_Title01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Title01.ForeColor = System.Drawing.Color.Gray
        Me.Label_Title01.Location = New System.Drawing.Point(5, 9)
        Me.Label_Title01.Name = "Label_Title01"
        Me.Label_Title01.Size = New System.Drawing.Size(75, 19)
        Me.Label_Title01.TabIndex = 33
        Me.Label_Title01.Text = "ようこそ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(107, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 12)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "（クリックで情報更新）"
        Me.Label2.Visible = False
        '
        'Lbl_Home_Infomation
        '
        Me.Lbl_Home_Infomation.AutoSize = True
        Me.Lbl_Home_Infomation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Home_Infomation.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Home_Infomation.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Home_Infomation.Location = New System.Drawing.Point(51, 72)
        Me.Lbl_Home_Infomation.Name = "Lbl_Home_Infomation"
        Me.Lbl_Home_Infomation.Size = New System.Drawing.Size(53, 12)
        Me.Lbl_Home_Infomation.TabIndex = 31
        Me.Lbl_Home_Infomation.Text = "新着情報"
        Me.Lbl_Home_Infomation.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(55, 141)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(179, 12)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "様々なひな形をダウンロードします"
        Me.Label11.Visible = False
        '
        'Lbl_Home_Download
        '
        Me.Lbl_Home_Download.AutoSize = True
        Me.Lbl_Home_Download.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Home_Download.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Home_Download.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Home_Download.Location = New System.Drawing.Point(55, 123)
        Me.Lbl_Home_Download.Name = "Lbl_Home_Download"
        Me.Lbl_Home_Download.Size = New System.Drawing.Size(67, 12)
        Me.Lbl_Home_Download.TabIndex = 29
        Me.Lbl_Home_Download.Text = "ダウンロード"
        Me.Lbl_Home_Download.Visible = False
        '
        'BtnMenu01_Infomation_X
        '
        Me.BtnMenu01_Infomation_X.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMenu01_Infomation_X.Image = CType(resources.GetObject("BtnMenu01_Infomation_X.Image"), System.Drawing.Image)
        Me.BtnMenu01_Infomation_X.Location = New System.Drawing.Point(-4, 67)
        Me.BtnMenu01_Infomation_X.Name = "BtnMenu01_Infomation_X"
        Me.BtnMenu01_Infomation_X.Size = New System.Drawing.Size(40, 40)
        Me.BtnMenu01_Infomation_X.TabIndex = 28
        Me.BtnMenu01_Infomation_X.TabStop = False
        Me.BtnMenu01_Infomation_X.Visible = False
        '
        'BtnMenu01_Download
        '
        Me.BtnMenu01_Download.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMenu01_Download.Image = CType(resources.GetObject("BtnMenu01_Download.Image"), System.Drawing.Image)
        Me.BtnMenu01_Download.Location = New System.Drawing.Point(0, 118)
        Me.BtnMenu01_Download.Name = "BtnMenu01_Download"
        Me.BtnMenu01_Download.Size = New System.Drawing.Size(40, 40)
        Me.BtnMenu01_Download.TabIndex = 27
        Me.BtnMenu01_Download.TabStop = False
        Me.BtnMenu01_Download.Visible = False
        '
        'TextBox_MyOffice_PostNo_F
        '
        Me.TextBox_MyOffice_PostNo_F.Location = New System.Drawing.Point(120, 163)
        Me.TextBox_MyOffice_PostNo_F.MaxLength = 3
        Me.TextBox_MyOffice_PostNo_F.Name = "TextBox_MyOffice_PostNo_F"
        Me.TextBox_MyOffice_PostNo_F.Size = New System.Drawing.Size(34, 19)
        Me.TextBox_MyOffice_PostNo_F.TabIndex = 26
        '
        'TextBox_MyOffice_PostNo_R
        '
        Me.TextBox_MyOffice_PostNo_R.Location = New System.Drawing.Point(168, 163)
        Me.TextBox_MyOffice_PostNo_R.MaxLength = 4
        Me.TextBox_MyOffice_PostNo_R.Name = "TextBox_MyOffice_PostNo_R"
        Me.TextBox_MyOffice_PostNo_R.Size = New System.Drawing.Size(54, 19)
        Me.TextBox_MyOffice_PostNo_R.TabIndex = 27
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(156, 166)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(11, 12)
        Me.Label68.TabIndex = MenuNormalSizeY
        Me.Label68.Text = "-"
        '
        'Form01Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.PanelMenu05)
        Me.Controls.Add(Me.PanelMenu01)
        Me.Controls.Add(Me.PanelMenu06_02)
        Me.Controls.Add(Me.PanelMenu02)
        Me.Controls.Add(Me.PanelMenu07)
        Me.Controls.Add(Me.PanelMenu06_30)
        Me.Controls.Add(Me.PanelMenu06_20)
        Me.Controls.Add(Me.PanelMenu06_10)
        Me.Controls.Add(Me.PanelMenu03)
        Me.Controls.Add(Me.PanelMenu06_31)
        Me.Controls.Add(Me.PanelMenu06_21)
        Me.Controls.Add(Me.PanelMenu06_01)
        Me.Controls.Add(Me.PanelMenu04)
        Me.Controls.Add(Me.PanelMenuごみ箱)
        Me.Controls.Add(Me.Label_SeihinPS)
        Me.Controls.Add(Me.Label_SeihinID)
        Me.Controls.Add(Me.Lbl_ExcelVersion)
        Me.Controls.Add(Me.ChkBoxSampleMode)
        Me.Controls.Add(Me.PicBoxMainFrame)
        Me.Controls.Add(Me.PicBox_Menu07)
        Me.Controls.Add(Me.PicBox_Menu06)
        Me.Controls.Add(Me.PicBox_Menu05)
        Me.Controls.Add(Me.PicBox_Menu04)
        Me.Controls.Add(Me.PicBox_Menu03)
        Me.Controls.Add(Me.PicBox_Menu02)
        Me.Controls.Add(Me.PicBox_Menu01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form01Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frm01Menu"
        CType(Me.PicBox_Menu01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Menu02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Menu03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Menu04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Menu05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Menu06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Menu07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMenu01.ResumeLayout(False)
        Me.PanelMenu01.PerformLayout()
        CType(Me.BtnMenu01_Infomation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.BtnMenu01_support, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMenu01_License, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMenu01_MyOffice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMenu01_Open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMenu01_New, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMenu02.ResumeLayout(False)
        Me.PanelMenu02.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PicBox_New_Thumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMenu04.ResumeLayout(False)
        Me.PanelMenu04.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PanelMenu03.ResumeLayout(False)
        Me.PanelMenu03.PerformLayout()
        Me.PanelMenu05.ResumeLayout(False)
        Me.PanelMenu05.PerformLayout()
        Me.PanelMenu06_01.ResumeLayout(False)
        Me.PanelMenu06_01.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.PanelMenu07.ResumeLayout(False)
        Me.PanelMenu07.PerformLayout()
        CType(Me.PicBox_Support_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Support_SPSupport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Support_Manual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Support_TEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox_Support_HomePage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxMainFrame, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMenu06_02.ResumeLayout(False)
        Me.PanelMenu06_02.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.PanelMenu06_10.ResumeLayout(False)
        Me.PanelMenu06_10.PerformLayout()
        Me.PanelMenu06_20.ResumeLayout(False)
        Me.PanelMenu06_20.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.PanelMenu06_21.ResumeLayout(False)
        Me.PanelMenu06_21.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.PanelMenu06_30.ResumeLayout(False)
        Me.PanelMenu06_30.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.PanelMenu06_31.ResumeLayout(False)
        Me.PanelMenu06_31.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.PanelMenuごみ箱.ResumeLayout(False)
        Me.PanelMenuごみ箱.PerformLayout()
        CType(Me.BtnMenu01_Infomation_X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMenu01_Download, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
