''' <summary>
''' Shows four embedded browser views for a shop's admin page, its public site and two online
''' spreadsheets; their addresses are set when the form loads, and a button reloads the admin and
''' site views.
''' </summary>
Public Class outdoors
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ' The two spreadsheet views are not reloaded here.
        WebView_Admin.Reload()
        WebView_Website.Reload()
    End Sub

    Private Async Sub outdoors_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the admin view is awaited; setting Source on the other views starts their
        ' initialization implicitly.
        Await WebView_Admin.EnsureCoreWebView2Async()
        WebView_Admin.Source = New Uri("https://shop.example/wp-admin")
        WebView_Website.Source = New Uri("https://shop.example")
        WebView_Tasks.Source = New Uri("https://docs.google.com/spreadsheets/d/TASKS_SPREADSHEET_ID/edit?gid=1757131319#gid=1757131319")
        WebView_Stock.Source = New Uri("https://docs.google.com/spreadsheets/d/STOCK_SPREADSHEET_ID/edit?gid=0#gid=0")
    End Sub
End Class
