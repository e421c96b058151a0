' Gathers the program's shared, read-only settings in one place: names, folder paths, web
' addresses, registry key paths, registry value names and stored values, and file paths. Every
' member is Shared, so callers read them through the class name and never create an instance. The
' folder paths come from Application.StartupPath and the common application data folder, and they
' are fixed once when the class is first used. Some values are built from fields declared above
' them, such as ERR_PDF from KAIGYO and the PASS_ paths from PASS_FOLDER. Shared initializers run
' in textual order, so those source fields must stay above the fields that use them.
Imports Microsoft.Win32

Public Class Class01define

    Public Shared ReadOnly APP_NAME As String _
                                    = "ひな形Bank2014"
    Public Shared ReadOnly OLD_APP_NAME As String _
                                    = "不動産ひな形Bank"
    ''' <summary>
    ''' Application.StartupPath has no trailing separator, so each path that starts from it adds its
    ''' own leading backslash; if the program runs from C:\App, LOG_PATH is C:\App\log.
    ''' </summary>
    Public Shared ReadOnly LOG_PATH As String _
                                    = Application.StartupPath & "\log"
    Public Shared ReadOnly LOG_NAME As String _
                                    = "error.log"
    ''' <summary>
    ''' This is declared before ERR_PDF because ERR_PDF concatenates it; if it were moved below,
    ''' ERR_PDF would be built while this is still Nothing, which concatenates as an empty string,
    ''' and the message would lose its line break.
    ''' </summary>
    Public Shared ReadOnly KAIGYO As String _
                                    = vbNewLine
    Public Shared ReadOnly SAMPLE_HP_URL As String _
                                    = "http://www.vendor.example/product/hgbk_2014/documents/"
    Public Shared ReadOnly HINAGATA_INFOMATION As String _
                                    = "http://www.vendor.example/support/information/hgbk_2014/index.html"
    Public Shared ReadOnly SOLMEVIA_HP_URL As String _
                                    = "http://www.vendor.example/"
    Public Shared ReadOnly SUPPORT_MANUAL As String _
                                    = "http://www.vendor.example/manual/hgbk_2014_mn.pdf"
    Public Shared ReadOnly SUPPORT_HP_URL As String _
                                    = "http://www.vendor.example/support/"
    Public Shared ReadOnly SUPPORT_MAIL_URL As String _
                                    = "http://www.vendor.example/support/contact/form.html"
    Public Shared ReadOnly WEB_AUTH_URL As String _
                                    = "http://www.vendor-corp.example/sample/webauth/WebauthByHinagata.php"
    Public Shared ReadOnly ERR_PDF As String _
                                    = "Adobe Readerがインストールされていない、" & KAIGYO & "もしくは指定したファイルが見つかりません。"
    Public Shared ReadOnly CMB_NEW_SELECT_MSG As String _
                                    = "--- 選択してください ---"
    ''' <summary>
    ''' The default and sample paths share the same parent folder and differ only in the last
    ''' segment, so if the special folder resolves to C:\ProgramData, they end in \data and \sample
    ''' under the same folder.
    ''' </summary>
    Public Shared ReadOnly DATA_PATH_DEFAULT As String _
                                    = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ひな形Bank2014標準テンプレート\data"
    Public Shared ReadOnly DATA_PATH_SAMPLE As String _
                                    = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ひな形Bank2014標準テンプレート\sample"
    Public Shared ReadOnly XML_DATA_PATH As String _
                                    = Application.StartupPath & "\xml"
    Public Shared ReadOnly HINAGATA_VERSION_URL As String _
                                    = "http://www.vendor-corp.example/sample/webauth/HinagataVersionInfo.php"
    Public Shared ReadOnly VERSION_INFO_LATEST As String _
                                    = "http://www.vendor.example/support/information/hgbk_2014/msg_latest.html"
    Public Shared ReadOnly VERSION_INFO_UPDATE As String _
                                    = "http://www.vendor.example/support/information/hgbk_2014/msg_update.html"
    ''' <summary>
    ''' Unlike the other _URL members, this is a local file path under the startup folder, not a web
    ''' address.
    ''' </summary>
    Public Shared ReadOnly SAMPLE_MODE_URL As String _
                                    = Application.StartupPath & "\html\samplemode\msg_trial.html"


    'レジストリ
    Public Shared ReadOnly HKEY_CLASSES_ROOT As Object = &H80000000
    ''' <summary>
    ''' These are the Win32 predefined registry key handle values; VB types a hex literal that fits
    ''' in 32 bits as Integer, so &amp;H80000001 is stored as a boxed Integer of -2147483647, not as
    ''' a positive number.
    ''' </summary>
    Public Shared ReadOnly HKEY_CURRENT_USER As Object = &H80000001
    Public Shared ReadOnly HKEY_CURRENT_CONFIG As Object = &H80000005
    Public Shared ReadOnly HKEY_DYN_DATA As Object = &H80000006
    Public Shared ReadOnly HKEY_LOCAL_MACHINE As Object = &H80000002
    Public Shared ReadOnly HKEY_USERS As Object = &H80000003
    ''' <summary>
    ''' The &amp; suffix makes this a Long literal, so it is boxed as Long 0, not as Integer 0.
    ''' </summary>
    Public Shared ReadOnly ERROR_SUCCESS As Object = 0&

    '== レジストリキー
    Public Shared ReadOnly REG_SUB_KEY_SETTING_PATH As String = "Software\VB and VBA Program Settings\SOLMEVIA\HINAGATA\setting"
    ''' <summary>
    ''' These paths lie in the Software\VB and VBA Program Settings tree, which VB's SaveSetting and
    ''' GetSetting use under HKEY_CURRENT_USER. The settings, my office and newfile keys all sit
    ''' under the same parent key.
    ''' </summary>
    Public Shared ReadOnly REG_SUB_KEY_MYOFFICE_PATH As String = "Software\VB and VBA Program Settings\SOLMEVIA\HINAGATA\my office"
    '2012追加キー------------------------------------------------------------------------------------------------------
    Public Shared ReadOnly REG_SUB_KEY_NEWFILE_AUTH_PATH As String = "Software\VB and VBA Program Settings\SOLMEVIA\HINAGATA\newfile\auth"
    Public Shared ReadOnly REG_SUB_KEY_NEWFILE_SAMPLE_PATH As String = "Software\VB and VBA Program Settings\SOLMEVIA\HINAGATA\newfile\sample"
    '------------------------------------------------------------------------------------------------------------------
    'レジストリのキー名
    Public Shared ReadOnly REG_KEY_SAMPLE As String = "sample"
    ''' <summary>
    ''' The old-software section also has a key named check, so the same name refers to different
    ''' entries depending on the sub-key path it is read under.
    ''' </summary>
    Public Shared ReadOnly REG_KEY_CHECK As String = "check"
    Public Shared ReadOnly REG_KEY_SEIHIN_ID As String = "SEIHIN-ID"
    Public Shared ReadOnly REG_KEY_SEIHIN_PS As String = "SEIHIN-PS"
    Public Shared ReadOnly REG_KEY_SERVER_ID As String = "SERVER-ID"
    Public Shared ReadOnly REG_KEY_HDD As String = "HARD-HDD"
    Public Shared ReadOnly REG_KEY_CPU As String = "HARD-CPU"
    Public Shared ReadOnly REG_KEY_BIOS As String = "HARD-BIOS"
    'レジストリの値
    Public Shared ReadOnly REG_VALUE_SAMPLE As String = "xCvt2r9u4e"
    ''' <summary>
    ''' Each real value has a _DUMMY counterpart next to it; these strings are used exactly as
    ''' written, and REG_OLD_SOFT_VALUE_EXCEL below has the same characters as REG_VALUE_EXCEL.
    ''' </summary>
    Public Shared ReadOnly REG_VALUE_SAMPLE_DUMMY As String = "leI92sefd3"
    Public Shared ReadOnly REG_VALUE_EXCEL As String = "1aff55re5wew65vcvvsdf4450rrree"
    Public Shared ReadOnly REG_VALUE_EXCEL_DUMMY As String = "eoae20dsnfla9iga4s35jseothg43"
    'レジストリのキー名
    Public Shared ReadOnly REG_KEY_RIBBON_MSG As String = "RibbonMsg"
    Public Shared ReadOnly REG_KEY_LICENSE_NAME As String = "LICENSE-NAME"
    Public Shared ReadOnly REG_KEY_LICENSE_UPDATENO As String = "LICENSE-UPDATENO"
    Public Shared ReadOnly REG_KEY_LICENSE_NO As String = "LICENSE-NO"
    Public Shared ReadOnly REG_KEY_COMPANY_NAME As String = "COMPANY-NAME"
    Public Shared ReadOnly REG_KEY_POST_NO As String = "POST_NO"
    Public Shared ReadOnly REG_KEY_ADDRESS As String = "ADDRESS"
    Public Shared ReadOnly REG_KEY_EXTRA_LIST1 As String = "EXTRA_LIST1"
    Public Shared ReadOnly REG_KEY_EXTRA_TEXT1 As String = "EXTRA_TEXT1"
    Public Shared ReadOnly REG_KEY_EXTRA_LIST2 As String = "EXTRA_LIST2"
    Public Shared ReadOnly REG_KEY_EXTRA_TEXT2 As String = "EXTRA_TEXT2"
    '---
    Public Shared ReadOnly REG_KEY_NEWFILE_CATEGORY As String = "CATEGORY"  'カテゴリ（id)
    Public Shared ReadOnly REG_KEY_NEWFILE_TYPE As String = "TYPE"           '帳票種類(id)
    Public Shared ReadOnly REG_KEY_NEWFILE_FILENAME As String = "FILENAME"
    '------------------------------------------------------------------------------------------------------------------
    '旧ソフトのレジストリキー
    Public Shared ReadOnly REG_OLD_SOFT_KEY_PATH01 As String = "Software\VB and VBA Program Settings\PSWCKR"
    ''' <summary>
    ''' Each _SETUP path is its base path with \Setup added; PATH04 is under a different parent and
    ''' has no Setup counterpart.
    ''' </summary>
    Public Shared ReadOnly REG_OLD_SOFT_KEY_PATH01_SETUP As String = "Software\VB and VBA Program Settings\PSWCKR\Setup"
    Public Shared ReadOnly REG_OLD_SOFT_KEY_PATH02 As String = "Software\VB and VBA Program Settings\PSWCKR2"
    Public Shared ReadOnly REG_OLD_SOFT_KEY_PATH02_SETUP As String = "Software\VB and VBA Program Settings\PSWCKR2\Setup"
    Public Shared ReadOnly REG_OLD_SOFT_KEY_PATH03 As String = "Software\VB and VBA Program Settings\PSWCKRTWO"
    Public Shared ReadOnly REG_OLD_SOFT_KEY_PATH03_SETUP As String = "Software\VB and VBA Program Settings\PSWCKRTWO\Setup"
    Public Shared ReadOnly REG_OLD_SOFT_KEY_PATH04 As String = "Software\VB and VBA Program Settings\SOLMEVIA\setting"
    ''' <summary>
    ''' The key name and the stored value are both the text OK; one names the registry entry, and
    ''' the other is the content compared against it.
    ''' </summary>
    Public Shared ReadOnly REG_OLD_SOFT_KEY_OK As String = "OK"
    Public Shared ReadOnly REG_OLD_SOFT_VALUE_1 As String = "1"
    Public Shared ReadOnly REG_OLD_SOFT_KEY_CHECK As String = "check"
    Public Shared ReadOnly REG_OLD_SOFT_VALUE_EXCEL As String = "1aff55re5wew65vcvvsdf4450rrree"
    Public Shared ReadOnly REG_OLD_SOFT_KEY_DATAEXCEL As String = "data_Excel"
    Public Shared ReadOnly REG_OLD_SOFT_VALUE_OK As String = "OK"


    ''' <summary>
    ''' This is the only field without ReadOnly, so any code can replace the array. It starts as
    ''' Nothing, so reading Length or indexing into it before it is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Public Shared gstrPerson() As String = Nothing 'レジストリとかに使う．
    Public Shared ReadOnly PASS_DEF As String = "0000000000"
    Public Shared ReadOnly PASS_KEY As Object = "YOUR_PASS_KEY"
    Public Shared ReadOnly OLD_APPLI_NAME As String = "販売図面デラックス"
    ''' <summary>
    ''' PASS_FOLDER starts with a backslash and has no trailing one, so it must be added to a base
    ''' folder that has no trailing separator; a base of C:\Base gives C:\Base followed by
    ''' PASS_FOLDER and \mspcc.txt. The five PASS_ paths below differ only in the file name.
    ''' </summary>
    Public Shared ReadOnly PASS_FOLDER As String = "\SOLMEVIA\" & OLD_APPLI_NAME
    Public Shared ReadOnly PASS_TXT As String = PASS_FOLDER & "\mspcc.txt"
    Public Shared ReadOnly PASS_TMP As String = PASS_FOLDER & "\mspcc.txt.dat"
    Public Shared ReadOnly PASS_ENC As String = PASS_FOLDER & "\mspcc.dll"
    Public Shared ReadOnly PASS_DEC As String = PASS_FOLDER & "\mspcc"
    Public Shared ReadOnly PASS_DEL As String = PASS_FOLDER & "\mspcc_m.pcdx"

    ' MACアドレス
    Public Shared ReadOnly MAC_NONE As String = "00000000000000E0"
    Public Shared ReadOnly MAC_OK As String = "M"
    Public Shared ReadOnly MAC_NO As String = "Z"

End Class
