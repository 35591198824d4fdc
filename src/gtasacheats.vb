''' <summary>
''' Closes itself when the OK button is clicked, and does nothing else.
''' </summary>
Public Class gtasacheats
    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
