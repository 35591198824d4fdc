Public Class Dialog7

    Private Sub Dialog7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Application.Info.Copyright & vbCrLf & vbCrLf & "Grand Theft Auto and the names of its games belong to their owners."
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
