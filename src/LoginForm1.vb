' Gates startup on a password: loading hides the splash screen, then OK compares the typed text
' with the stored password setting and either shows the splash screen's tray icon or quits.
Option Explicit On
Option Strict On
Public Class LoginForm1
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If PasswordTextBox.Text = My.Settings.password Then
            SplashScreen1.NotifyIcon1.Visible = True
            Me.Close()
        Else
            ' A mismatch ends the whole program right after the message box, not just this form.
            MsgBox("An incorrect password was enter...GTALauncher is now closing down...")
            End
        End If
    End Sub
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub LoginForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SplashScreen1.Visible = False
    End Sub

End Class
