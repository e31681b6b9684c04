''' <summary>
''' Form showing an admin page and a public site in two WebView controls, each reloaded by its own
''' button.
''' </summary>
Public Class veltevio
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        WebView_Admin.Reload()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        WebView_Website.Reload()
    End Sub

    Private Async Sub veltevio_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The admin view's core is awaited before either address is assigned.
        Await WebView_Admin.EnsureCoreWebView2Async

        WebView_Admin.Source = New Uri("https://shop-portal.example/admin")
        WebView_Website.Source = New Uri("https://shop-portal.example")
    End Sub
End Class
