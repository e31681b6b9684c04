''' <summary>
''' Saves the typed name as logged user, shows the menu, closes itself.
''' </summary>
Public Class LoginForm

    Private Sub BtnLogIn_Click(sender As Object, e As EventArgs) Handles BtnLogIn.Click
        My.Settings.LoggedUser = TxtUser.Text
        MainMenu.Show()
        Me.Close()
    End Sub
End Class
