Imports Microsoft.Win32
Imports HinagataBank

''' <summary>The start of the main window and its tabs.</summary>
Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly form As Form01Main

    ''' <summary>
    ''' Every test starts from an empty registry, so the form loads as on a first start.
    ''' </summary>
    Public Sub New()
        ResetRegistry()
        form = ShowMain()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub FirstStartWritesSampleLicenceAndLoadsTheCompanyLists()
        ' A first start stores the sample value and a product ID. The ID appears split across two
        ' labels on the FAX panel, and its first part appears alone on the local-removal panel.
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(Class01define.REG_SUB_KEY_SETTING_PATH)
        Assert.Equal(Class01define.REG_VALUE_SAMPLE_DUMMY, key.GetValue(Class01define.REG_KEY_SAMPLE))
        Dim id As String = CStr(key.GetValue(Class01define.REG_KEY_SEIHIN_ID))
        Assert.Equal(id, form.Lbl_License0602_SeihinID_F.Text & "-" & form.Lbl_License0602_SeihinID_R.Text)
        Assert.Equal(id.Split("-"c)(0), form.Lbl_License0630_SeihinID_F.Text)
        Assert.True(CBool(GetField(form, "boSampleMode")))

        ' With no company data stored, the company combo boxes show these defaults.
        Assert.Equal("TEL:", form.CmbBox_MyOffice_ExtraList1.Text)
        Assert.Equal("FAX:", form.CmbBox_MyOffice_ExtraList2.Text)
        Assert.Equal("国土交通大臣", form.CmbBox_MyOffice_License.Text)
        Assert.Equal("(1)", form.CmbBox_MyOffice_UpdateNo.Text)
        Assert.True(form.PanelMenu01.Visible)
    End Sub

    <Fact>
    Public Sub EachTabAndHomeShortcutShowsItsPanelAlone()
        ' The six panels the tabs switch between; on a first start the licence tab shows 06_01.
        Dim panels() As Panel = {form.PanelMenu01, form.PanelMenu02, form.PanelMenu03, form.PanelMenu05, form.PanelMenu06_01, form.PanelMenu07}
        Dim clicks As New Dictionary(Of Control, Panel) From {
            {form.PicBox_Menu02, form.PanelMenu02}, {form.PicBox_Menu03, form.PanelMenu03},
            {form.PicBox_Menu05, form.PanelMenu05}, {form.PicBox_Menu06, form.PanelMenu06_01},
            {form.PicBox_Menu07, form.PanelMenu07}, {form.PicBox_Menu01, form.PanelMenu01},
            {form.BtnMenu01_New, form.PanelMenu02}, {form.Lbl_Home_FileOpen, form.PanelMenu03},
            {form.BtnMenu01_MyOffice, form.PanelMenu05}, {form.Lbl_Home_License, form.PanelMenu06_01},
            {form.BtnMenu01_support, form.PanelMenu07}}
        ' Each pass clicks home first, so the home-panel buttons and labels are reachable. The
        ' target panel must then be the only visible one, placed at 45,80 with size 720x386.
        For Each pair In clicks
            Click(form.PicBox_Menu01)
            Click(pair.Key)
            For Each panel In panels
                Assert.True(panel.Visible = (panel Is pair.Value), pair.Key.Name & " -> " & panel.Name)
            Next
            Assert.Equal(New Point(45, 80), pair.Value.Location)
            Assert.Equal(New Size(720, 386), pair.Value.Size)
        Next
        ' The version label is filled during load rather than left at 0.0.0.0.
        Assert.NotEqual("0.0.0.0", form.Lbl_Support_VersionNo.Text)
    End Sub

    <Fact>
    Public Sub SelectedTabIsRaisedAndTheOthersReturnToNormal()
        Click(form.PicBox_Menu05)
        ' Tabs start at x 25 and are 97 px apart; Menu05 is the fourth tab, so 25 + 3 * 97 = 316.
        ' The selected tab sits at y 15 and is 46 tall, and the others sit at y 25 and are 36
        ' tall, so all tabs share a bottom edge at 61.
        Assert.Equal(New Rectangle(25 + 3 * 97, 15, 94, 46), form.PicBox_Menu05.Bounds)
        Assert.Equal(New Rectangle(25, 25, 94, 36), form.PicBox_Menu01.Bounds)
        Assert.Equal(New Rectangle(25 + 5 * 97, 25, 94, 36), form.PicBox_Menu07.Bounds)
    End Sub

    <Fact>
    Public Sub LicenceTabShowsThePanelOfTheLicenceMode()
        ' Maps each licence mode to the one panel the tab must show for it.
        Dim panels As New Dictionary(Of Integer, Panel) From {
            {1, form.PanelMenu06_01}, {2, form.PanelMenu06_02}, {10, form.PanelMenu06_10}, {20, form.PanelMenu06_20},
            {21, form.PanelMenu06_21}, {30, form.PanelMenu06_30}, {31, form.PanelMenu06_31}}
        For Each mode In panels
            ' The private mode field is read when the tab is clicked, so setting it and clicking
            ' again is enough to switch panels.
            SetField(form, "iLicenceMode", mode.Key)
            Click(form.PicBox_Menu06)
            For Each panel In panels.Values
                Assert.True(panel.Visible = (panel Is mode.Value), mode.Key & " -> " & panel.Name)
            Next
        Next
    End Sub

    <Fact>
    Public Sub NewTabFollowsSampleMode()
        Click(form.PicBox_Menu02)
        Assert.True(form.BtnNew_Sample.Visible)
        Assert.False(form.BtnNew_Open.Visible)
        Assert.Equal(Class01define.DATA_PATH_SAMPLE, GetField(form, "DATA_PATH"))

        ' boSampleMode is also read on the tab click. Outside sample mode, the Open button takes
        ' the sample button's place at 300,280 and the data path switches to the default folder.
        SetField(form, "boSampleMode", False)
        Click(form.PicBox_Menu02)
        Assert.False(form.BtnNew_Sample.Visible)
        Assert.False(form.Lbl_New_SamleTitle.Visible)
        Assert.True(form.BtnNew_Open.Visible)
        Assert.Equal(New Point(300, 280), form.BtnNew_Open.Location)
        Assert.Equal(Class01define.DATA_PATH_DEFAULT, GetField(form, "DATA_PATH"))
    End Sub

End Class
