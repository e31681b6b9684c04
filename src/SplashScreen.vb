Public NotInheritable Class SplashScreen
    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' read version from settings and display
        Version.Text = My.Settings.Version
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
