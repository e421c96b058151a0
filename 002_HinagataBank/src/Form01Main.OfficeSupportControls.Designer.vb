Partial Class Form01Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_DownloadSite As System.Windows.Forms.LinkLabel

    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CmbBox_MyOffice_UpdateNo As System.Windows.Forms.ComboBox
    Friend WithEvents CmbBox_MyOffice_License As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_MyOffice_LicenseNo As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_MyOffice_Company_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MyOffice_Address As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MyOffice_ExtraText2 As System.Windows.Forms.TextBox
    Friend WithEvents CmbBox_MyOffice_ExtraList2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_MyOffice_ExtraText1 As System.Windows.Forms.TextBox
    Friend WithEvents CmbBox_MyOffice_ExtraList1 As System.Windows.Forms.ComboBox
    Friend WithEvents BtnMyOfficeResist As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Support_TEL As System.Windows.Forms.Label
    Friend WithEvents PicBox_Support_TEL As System.Windows.Forms.PictureBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Support_HomePage As System.Windows.Forms.Label
    Friend WithEvents PicBox_Support_HomePage As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Support_VersionNo As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Support_Manual As System.Windows.Forms.Label
    Friend WithEvents PicBox_Support_Manual As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Support_Mail As System.Windows.Forms.Label
    Friend WithEvents PicBox_Support_Mail As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Support_SPPage As System.Windows.Forms.Label
    Friend WithEvents PicBox_Support_SPSupport As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowserInfomation As System.Windows.Forms.WebBrowser
    Friend WithEvents ChkBoxSampleMode As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_ExcelVersion As System.Windows.Forms.Label

    Friend WithEvents Lbl_New_SampleMsg1 As System.Windows.Forms.Label
    Friend WithEvents BtnNew_Sample As System.Windows.Forms.Button
    Friend WithEvents PanelMenu06_02 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Btn_License_FaxAuthChange As System.Windows.Forms.Button
    Friend WithEvents Btn_License_ServerAuth As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox_License_ServerPassword_03 As System.Windows.Forms.TextBox
End Class
