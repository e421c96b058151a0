''' <summary>
''' Splash form that, on load, fills its version label by using the label's own design-time text as
''' the format pattern.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 起動時に、アプリケーションのバージョン情報をラベルコントロールに表示する。
        Version.Text = System.String.Format(Version.Text, _
            My.Application.Info.Version.Major, _
            My.Application.Info.Version.Minor, _
            My.Application.Info.Version.Build, _
            My.Application.Info.Version.Revision)

    End Sub

End Class
