''' <summary>
''' Holds shared read-only settings for the rest of the program: a title string, numeric registry
''' root identifiers, two registry subkey paths, and the value names and fixed values kept under
''' them. No method runs here. A caller picks a root, a subkey path and a value name to address one
''' registry entry.
''' </summary>
Public Class Class01define
    '共通定義
    Public Shared ReadOnly APP_NAME As String = "不動産ひな形Bank Installer"

    'レジストリ

    '要素は
    'LICENSE-NAME:文字
    'LICENSE-UPDATENO:文字
    'LICENSE-NO:文字
    'COMPANY-NAME:文字
    'POST_NO:文字
    'ADDRESS:文字
    'EXTRA_LIST1:番号(全角半角が想定されるので文字ではなく番号で持つ)
    'EXTRA_TEXT1:文字
    'EXTRA_LIST2:番号(全角半角が想定されるので文字ではなく番号で持つ)
    'EXTRA_TEXT2:文字

    Public Shared ReadOnly HKEY_CLASSES_ROOT = &H80000000
    ''' <summary>
    ''' These root fields have no As clause, so they are typed Object. A hex literal with the high
    ''' bit set is a negative Integer, so &amp;H80000001 holds -2147483647.
    ''' </summary>
    Public Shared ReadOnly HKEY_CURRENT_USER = &H80000001
    Public Shared ReadOnly HKEY_CURRENT_CONFIG = &H80000005
    Public Shared ReadOnly HKEY_DYN_DATA = &H80000006
    Public Shared ReadOnly HKEY_LOCAL_MACHINE = &H80000002
    Public Shared ReadOnly HKEY_USERS = &H80000003

    ''' <summary>
    ''' The &amp; suffix makes this a Long zero, the Win32 success code.
    ''' </summary>
    Public Shared ReadOnly ERROR_SUCCESS = 0&

    ''' <summary>
    ''' Both subkey paths share the same three leading folders under the base folder that VB
    ''' GetSetting and SaveSetting use. They differ only in their last folder. Neither string
    ''' includes a root key, so a root must be supplied separately.
    ''' </summary>
    Public Shared ReadOnly REG_SUB_KEY_SETTING_PATH As String = "Software\VB and VBA Program Settings\" _
                                                 & "SOLMEVIA\" _
                                                 & "HINAGATA\" _
                                                 & "setting"


    Public Shared ReadOnly REG_SUB_KEY_MYOFFICE_PATH As String = "Software\VB and VBA Program Settings\" _
                                                & "SOLMEVIA\" _
                                                & "HINAGATA\" _
                                                & "my office"

    ''' <summary>
    ''' These fields hold registry value names, not the data stored under them.
    ''' </summary>
    Public Shared ReadOnly REG_KEY_SAMPLE As String = "sample"
    Public Shared ReadOnly REG_KEY_CHECK As String = "check"
    Public Shared ReadOnly REG_KEY_SEIHIN_ID As String = "SEIHIN-ID"
    Public Shared ReadOnly REG_KEY_SEIHIN_PS As String = "SEIHIN-PS"
    Public Shared ReadOnly REG_KEY_SERVER_ID As String = "SERVER-ID"
    Public Shared ReadOnly REG_KEY_HDD As String = "HARD-HDD"
    Public Shared ReadOnly REG_KEY_CPU As String = "HARD-CPU"
    Public Shared ReadOnly REG_KEY_BIOS As String = "HARD-BIOS"

    ''' <summary>
    ''' Fixed literal values kept beside the names. Each ordinary value has a matching DUMMY
    ''' counterpart.
    ''' </summary>
    Public Shared ReadOnly REG_VALUE_SAMPLE As String = "xCvt2r9u4e"        'Ver5.0.4以降基本固定
    Public Shared ReadOnly REG_VALUE_SAMPLE_DUMMY As String = "leI92sefd3"  '体験版からの復帰に使用する制限なし固定 OK時に固定して下さい
    Public Shared ReadOnly REG_VALUE_EXCEL As String = "1aff55re5wew65vcvvsdf4450rrree"
    Public Shared ReadOnly REG_VALUE_EXCEL_DUMMY As String = "eoae20dsnfla9iga4s35jseothg43"
    Public Shared ReadOnly REG_KEY_LICENSE_NAME As String = "LICENSE-NAME"
    Public Shared ReadOnly REG_KEY_LICENSE_UPDATENO As String = "LICENSE-UPDATENO"
    Public Shared ReadOnly REG_KEY_LICENSE_NO As String = "LICENSE-NO"
    Public Shared ReadOnly REG_KEY_COMPANY_NAME As String = "COMPANY-NAME"
    Public Shared ReadOnly REG_KEY_POST_NO As String = "POST_NO"
    Public Shared ReadOnly REG_KEY_ADDRESS As String = "ADDRESS"

    ''' <summary>
    ''' List and text names pair by their trailing digit, giving two list-and-text slots.
    ''' </summary>
    Public Shared ReadOnly REG_KEY_EXTRA_LIST1 As String = "EXTRA_LIST1"
    Public Shared ReadOnly REG_KEY_EXTRA_TEXT1 As String = "EXTRA_TEXT1"
    Public Shared ReadOnly REG_KEY_EXTRA_LIST2 As String = "EXTRA_LIST2"
    Public Shared ReadOnly REG_KEY_EXTRA_TEXT2 As String = "EXTRA_TEXT2"

End Class
