''' <summary>
''' Unlocks the station when it was locked while a password is set.
''' </summary>
Public Class LoginForm3

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If PasswordTextBox.Text = My.Settings.password Then
            SplashScreen1.UnlockStation()
        Else
            MsgBox("An incorrect password was entered, the station stays locked.")
        End If
        SplashScreen1.NotifyIcon1.Visible = True
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        SplashScreen1.NotifyIcon1.Visible = True
        Me.Close()
    End Sub

End Class
