Imports System.IO
Imports HinagataBank

''' <summary>
''' The support tab's links. Under Mono a URL never reaches a browser (Process.Start throws), so
''' each link ends in the code's own report and log entry.
''' </summary>
Public Class SupportTests

    <Fact>
    Public Sub EachLinkIsOpenedOrItsFailureReportedAndLogged()
        ResetRegistry()
        Using form = ShowMain()
            Click(form.PicBox_Menu07)
            For Each link As Control In {form.PicBox_Support_Manual, form.Lbl_Support_Manual, form.PicBox_Support_SPSupport, form.Lbl_Support_SPPage,
                                         form.PicBox_Support_Mail, form.Lbl_Support_Mail, form.PicBox_Support_HomePage, form.Lbl_Support_HomePage}
                Dim log As String = Class01define.LOG_PATH & "\" & Class01define.LOG_NAME
                File.Delete(log)
                Assert.Equal({Class01define.ERR_PDF}, Answering(Sub() Click(link)))
                Assert.Contains("Win32Exception", File.ReadAllText(log))
            Next
        End Using
    End Sub

End Class
