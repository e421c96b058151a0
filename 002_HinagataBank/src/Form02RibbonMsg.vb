' Closes the dialog on OK, first storing "1" under a current-user registry value when the checkbox
' is ticked.
Imports Microsoft.Win32

Public Class Form02RibbonMsg
    ''' <summary>
    ''' OKボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnRibbonMsgOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRibbonMsgOK.Click
        If ChkBoxRibbonMsg.Checked = True Then
            'レジストリの更新を行う

            Dim regkey As RegistryKey = Registry.CurrentUser.OpenSubKey(Class01define.REG_SUB_KEY_SETTING_PATH, True)
            regkey.SetValue(Class01define.REG_KEY_RIBBON_MSG, "1", RegistryValueKind.String)
            ' Releases the registry handle before the form closes.
            regkey.Close()

        End If

        '画面を閉じる
        Me.Close()

    End Sub
End Class
