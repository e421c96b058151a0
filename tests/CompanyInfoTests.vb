Imports HinagataBank

''' <summary>The company-info tab: what is registered comes back at the next start.</summary>
Public Class CompanyInfoTests

    ''' <summary>
    ''' Fills every field of the company-info tab and clicks register, returning the texts of the
    ''' message boxes that click showed. The licence fields stay fixed, while the company name,
    ''' first extra label and both postcode parts vary, so a second call with other arguments can be
    ''' told apart from the first.
    ''' </summary>
    Private Shared Function Register(form As Form01Main, company As String, extra1 As String, postF As String, postR As String) As List(Of String)
        ' Clicking tab 05 first brings the company panel to the front before its controls are
        ' filled.
        Click(form.PicBox_Menu05)
        form.CmbBox_MyOffice_License.Text = "東京都知事"
        form.CmbBox_MyOffice_UpdateNo.Text = "(3)"
        form.TextBox_MyOffice_LicenseNo.Text = "12345"
        form.TextBox_MyOffice_Company_Name.Text = company
        form.TextBox_MyOffice_PostNo_F.Text = postF
        form.TextBox_MyOffice_PostNo_R.Text = postR
        form.TextBox_MyOffice_Address.Text = "東京都千代田区1-1"
        form.CmbBox_MyOffice_ExtraList1.Text = extra1
        form.TextBox_MyOffice_ExtraText1.Text = "03-1111-2222"
        form.CmbBox_MyOffice_ExtraList2.Text = "E-mail:"
        form.TextBox_MyOffice_ExtraText2.Text = "info@example.com"
        ' Answering closes each message box with OK, so the register click returns instead of
        ' blocking on a modal box.
        Return Answering(Sub() Click(form.BtnMyOfficeResist))
    End Function

    <Fact>
    Public Sub RegisteredValuesComeBackAtTheNextStartAndASecondRegisterReplacesThem()
        ' With the registry cleared, the first window starts with no company data stored, so
        ' anything a later window shows can only have come from the register click.
        ResetRegistry()
        Using form = ShowMain()
            Assert.Equal({"会社情報を登録しました。"}, Register(form, "ひな形不動産", "TEL:", "100", "0001"))
        End Using
        ' A newly built window can only fill its controls from what registering stored, because
        ' the first window has already been disposed.
        Using form = ShowMain()
            Assert.Equal("東京都知事", form.CmbBox_MyOffice_License.Text)
            Assert.Equal("(3)", form.CmbBox_MyOffice_UpdateNo.Text)
            Assert.Equal("12345", form.TextBox_MyOffice_LicenseNo.Text)
            Assert.Equal("ひな形不動産", form.TextBox_MyOffice_Company_Name.Text)
            Assert.Equal("100", form.TextBox_MyOffice_PostNo_F.Text)
            Assert.Equal("0001", form.TextBox_MyOffice_PostNo_R.Text)
            Assert.Equal("東京都千代田区1-1", form.TextBox_MyOffice_Address.Text)
            Assert.Equal("TEL:", form.CmbBox_MyOffice_ExtraList1.Text)
            Assert.Equal("03-1111-2222", form.TextBox_MyOffice_ExtraText1.Text)
            Assert.Equal("E-mail:", form.CmbBox_MyOffice_ExtraList2.Text)
            Assert.Equal("info@example.com", form.TextBox_MyOffice_ExtraText2.Text)
            ' Its messages are not checked here. The third window checks the four fields that
            ' differ, which shows the stored values were replaced rather than kept.
            Register(form, "第二不動産", "URL:", "530", "0002")
        End Using
        Using form = ShowMain()
            Assert.Equal("第二不動産", form.TextBox_MyOffice_Company_Name.Text)
            Assert.Equal("URL:", form.CmbBox_MyOffice_ExtraList1.Text)
            Assert.Equal("530", form.TextBox_MyOffice_PostNo_F.Text)
            Assert.Equal("0002", form.TextBox_MyOffice_PostNo_R.Text)
        End Using
    End Sub

End Class
