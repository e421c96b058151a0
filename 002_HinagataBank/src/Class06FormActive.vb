' Brings a given form to the foreground by briefly sharing input state between the form's thread
' and the thread that owns the current foreground window, using the user32 calls declared here.
' Activate looks up both thread IDs, attaches them, activates the form, then detaches.
Imports System.Runtime.InteropServices
Public Class Class06FormActive
    ''' <summary>
    ''' 【参照】Win32API（スレッド入力接続）
    ''' </summary>
    ''' <param name="idAttach">接続するスレッドID</param>
    ''' <param name="idAttachTo">接続されるスレッドID</param>
    ''' <param name="fAttach">アクション（1接続 0解除)</param>
    <DllImport("user32.dll")> _
    Public Shared Function AttachThreadInput(ByVal idAttach As Integer, ByVal idAttachTo As Integer, ByVal fAttach As Boolean) As Boolean
    End Function

    ''' <summary>
    ''' 【参照】Win32API（ウィンドウハンドル取得）
    ''' </summary>
    <DllImport("user32.dll")> _
    Public Shared Function GetForegroundWindow() As IntPtr
    End Function

    ''' <summary>
    ''' 【参照】Win32API（スレッドIDとプロセスID取得）
    ''' </summary>
    ''' <param name="hwnd">ウィンドウハンドル</param>
    ''' <param name="lpdwProcessId">プロセスID</param>
    ''' <returns>スレッドID</returns>
    <DllImport("user32.dll")> _
    Public Shared Function GetWindowThreadProcessId(ByVal hwnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    End Function

    ''' <summary>
    ''' 追加フォームをアクティブ化する
    ''' </summary>
    ''' <param name="FormObj">アクティブさせたいフォーム</param>
    Public Sub Activate(ByRef FormObj As Form)
        ' 現在最前面にあるウィンドウのスレッド
        Dim intActiveThreadId As Integer
        ' アクティブ化したいウィンドウのスレッド
        Dim intAttachActiveThreadId As Integer

        '現在最前面にあるウィンドウのスレッド
        intActiveThreadId = GetWindowThreadProcessId(GetForegroundWindow(), 0)
        'アクティブ化したいウィンドウのスレッドを取得
        intAttachActiveThreadId = GetWindowThreadProcessId(FormObj.Handle, 0)

        ' Attaching the form's thread input to the foreground thread's input lets the Activate
        ' below take focus from the other window; the Boolean result is ignored, so activation is
        ' tried even if attaching fails.
        Call AttachThreadInput(intAttachActiveThreadId, intActiveThreadId, True)
        FormObj.Activate()
        ' Detach straight after activating so the two threads do not keep sharing input state.
        Call AttachThreadInput(intAttachActiveThreadId, intActiveThreadId, False)
    End Sub
End Class
