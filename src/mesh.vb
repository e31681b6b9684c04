Imports Microsoft.Web.WebView2.Core

Public Class mesh
    Private Async Sub mesh_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Initialize WebView with options
        Dim options = New CoreWebView2EnvironmentOptions()
        ' Nothing for both paths means the installed runtime and the default user data folder are
        ' used.
        Dim envs As CoreWebView2Environment = Await CoreWebView2Environment.CreateAsync(Nothing, Nothing, options)
        Await WebView_Mesh.EnsureCoreWebView2Async(envs)
        WebView_Mesh.Source = New Uri("https://mesh.example")
        ' The handler runs after each completed navigation until the first successful one, which
        ' fills and submits the form.
        AddHandler WebView_Mesh.NavigationCompleted, AddressOf WebView_Mesh_NavigationCompleted
    End Sub
    Private Async Sub WebView_Mesh_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs)
        If e.IsSuccess Then
            ' Submit once: the page reached by submitting, even a rejected login, must not submit again.
            RemoveHandler WebView_Mesh.NavigationCompleted, AddressOf WebView_Mesh_NavigationCompleted
            ' Inject JavaScript to enter credentials and submit the form
            Await WebView_Mesh.EnsureCoreWebView2Async(Nothing)

            ' JavaScript injection (make sure the element IDs match the form on the page)
            ' The account is read from the user settings, so it is kept out of the source.
            Dim username As String = My.Settings.MeshUsername
            Dim password As String = My.Settings.MeshPassword

            ' The values sit unescaped inside single-quoted JavaScript strings, so they must not
            ' contain quotes or backslashes.
            Dim script As String = $"
            document.getElementById('username').value = '{username}';
            document.getElementById('password').value = '{password}';
            document.querySelector('form').submit();
        "

            ' Execute JavaScript
            Await WebView_Mesh.CoreWebView2.ExecuteScriptAsync(script)
        Else
            MessageBox.Show("Page failed to load.")
        End If
    End Sub
End Class
