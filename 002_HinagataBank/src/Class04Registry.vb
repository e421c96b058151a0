''' <summary>
''' Holds the registry location Software\ followed by Class01define.APP_NAME and "auth", plus a
''' RegistryKey field, beside get and set functions for authentication registry information.
''' </summary>
Public Class Class04Registry

    '================================================================================
    '　				　変数定義 
    '================================================================================

    'レジストリキーの位置.
    Dim subKey As String = "Software\" + _
        Class01define.APP_NAME + "auth"

    'レジストリキーの位置.
    Private regkey As Microsoft.Win32.RegistryKey

    ''' -----------------------------------------------------------------------------
    ''' 
    ''' Function: getAuthRegstry
    ''' 
    ''' 認証レジストリ情報を取得する
    ''' 
    ''' <returns>
    ''' 処理結果<para></para>
    ''' </returns>
    ''' 
    Public Function getAuthRegstry()
        ' Reports True in every case without reading the registry; with no As clause, the result
        ' is an Object holding a Boolean.
        Return True

    End Function ' function end

    ''' -----------------------------------------------------------------------------
    ''' 
    ''' Function: setAuthRegstry
    ''' 
    ''' 認証レジストリ情報を書き込む
    ''' 
    ''' <returns>
    ''' 処理結果<para></para>
    ''' </returns>
    ''' 
    Public Function setAuthRegstry()
        ' Likewise returns True without writing anything to the registry.
        Return True

    End Function ' function end


End Class
