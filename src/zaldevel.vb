''' <summary>
''' Form showing an admin page and a public site in two WebView controls; its one button reloads
''' only the admin view.
''' </summary>
Public Class zaldevel
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        WebView_Admin.Reload()
    End Sub

    Private Async Sub zaldevel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await WebView_Admin.EnsureCoreWebView2Async

        WebView_Admin.Source = New Uri("https://games-portal.example/wp-admin")
        WebView_Website.Source = New Uri("https://games-portal.example")
    End Sub
End Class
