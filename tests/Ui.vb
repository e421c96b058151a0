Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' What the tests do as the user does: a fresh registry, a shown main window, clicks, and the
''' answers to the message boxes that the handlers show.
''' </summary>
Friend Module Ui

    ''' <summary>Removes every key the program writes, so each test starts as a first start.</summary>
    Sub ResetRegistry()
        Registry.CurrentUser.DeleteSubKeyTree("Software\VB and VBA Program Settings", False)
    End Sub

    ''' <summary>Builds and shows the main window as My.MyApplication does (its Load runs).</summary>
    Function ShowMain() As HinagataBank.Form01Main
        Dim form As New HinagataBank.Form01Main()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Raises the control's Click event, as a mouse click does.</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Points the program's URLs at 127.0.0.1:port, as http_proxy does for the program.</summary>
    Sub ProxyTo(port As Integer)
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & port & "/")
    End Sub

    Function GetField(form As Object, name As String) As Object
        Return form.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Sub SetField(form As Object, name As String, value As Object)
        form.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, value)
    End Sub

    Private dialogAnswer As Action(Of Form)

    ''' <summary>
    ''' As below; another modal window is answered by the given action, and its type name is recorded.
    ''' </summary>
    Function Answering(action As Action, dialog As Action(Of Form)) As List(Of String)
        dialogAnswer = dialog
        Try
            Return Answering(action)
        Finally
            dialogAnswer = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs the action and answers each message box it shows, in turn with the given answers (OK
    ''' when they run out). Returns the texts of the message boxes shown.
    ''' </summary>
    Function Answering(action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                If box.GetType().Name <> "MessageBoxForm" Then
                    If box.Modal AndAlso dialogAnswer IsNot Nothing Then
                        texts.Add(box.GetType().Name)
                        dialogAnswer(box)
                    End If
                    Return
                End If
                texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.DialogResult = If(texts.Count <= answers.Length, answers(texts.Count - 1), DialogResult.OK)
                box.Close()
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function

End Module
