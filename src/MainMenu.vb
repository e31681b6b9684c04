''' <summary>
''' Acts as the hub after login: it shows the stored user name on load and routes each button or
''' menu click to another form, an external mail program, the login screen, or application exit.
''' Forms are opened through their default instances, so a second click on an already open window
''' reaches that same window rather than a new one. Some entries open a form modally and others
''' modelessly, which is why two buttons check visibility first.
''' </summary>
Public Class MainMenu

    Private Sub MainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The label shows whatever LoggedUser held when the form loaded and is not refreshed
        ' later.
        LblUser.Text = My.Settings.LoggedUser
    End Sub

    Private Sub BtnVelteVio_Click(sender As Object, e As EventArgs) Handles BtnVelteVio.Click
        ' ShowDialog blocks this menu until VelteVio closes; the View menu item opens it without
        ' blocking. Once it is open that way, the button brings it to the front instead.
        If veltevio.Visible Then
            veltevio.Activate()
        Else
            veltevio.ShowDialog()
        End If
    End Sub

    Private Sub BtnLogOut_Click(sender As Object, e As EventArgs) Handles BtnLogOut.Click
        LoginForm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats the logout button's steps; keep both handlers matching when changing either.
    ''' </summary>
    Private Sub LogoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogoutToolStripMenuItem.Click
        LoginForm.Show()
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Ends the whole application, closing every open form, instead of returning to login.
        Application.Exit()
    End Sub

    Private Sub BtnFinances_Click(sender As Object, e As EventArgs) Handles BtnFinances.Click
        finances.Show()
    End Sub

    Private Sub VelteVioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VelteVioToolStripMenuItem.Click
        veltevio.Show()
    End Sub

    Private Sub BtnZaldeVel_Click(sender As Object, e As EventArgs) Handles BtnZaldeVel.Click
        zaldevel.Show()
    End Sub

    Private Sub BtnPriceChecker_Click(sender As Object, e As EventArgs) Handles BtnPriceChecker.Click
        OOPriceChecker.Show()
    End Sub

    Private Sub BtnMesh_Click(sender As Object, e As EventArgs) Handles BtnMesh.Click
        mesh.Show()
    End Sub

    Private Sub MeshToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MeshToolStripMenuItem.Click
        mesh.Show()
    End Sub

    ''' <summary>
    ''' One handler serves both the button and the FMail menu item.
    ''' </summary>
    Private Sub BtnFMail_Click(sender As Object, e As EventArgs) Handles BtnFMail.Click, FMailToolStripMenuItem.Click
        ' The path is fixed; if the program is missing or elsewhere, Process.Start throws and the
        ' catch reports it instead of crashing.
        Dim fmailPath As String = "C:\Program Files (x86)\RalraNix\FMail\FMail.exe"
        Try
            System.Diagnostics.Process.Start(fmailPath)
        Catch ex As Exception
            MessageBox.Show("Error launching FMail: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnOutdoors_Click(sender As Object, e As EventArgs) Handles BtnOutdoors.Click
        ' Follows the VelteVio button's pattern, since the menu item opens this form modelessly.
        If outdoors.Visible Then
            outdoors.Activate()
        Else
            outdoors.ShowDialog()
        End If
    End Sub

    Private Sub OutdoorsmansOutletToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutdoorsmansOutletToolStripMenuItem.Click
        outdoors.Show()
    End Sub
End Class
