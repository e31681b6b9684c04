Public Class LoginForm

    Private Sub BtnLogIn_Click(sender As Object, e As EventArgs) Handles BtnLogIn.Click
        ' No password: the name is only shown by the menu.
        My.Settings.LoggedUser = TxtUser.Text
        MainMenu.Show()
        Me.Close()
    End Sub
End Class
