''' <summary>
''' Shows the ReadMe. The menu items set the title and navigate WebBrowser2 to the copy they name.
''' </summary>
Public Class Dialog8

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
