Partial Public Class Form10
    ''' <summary>
    ''' No Handles clause, so this runs only when attached with AddHandler.
    ''' </summary>
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' If the About box is not already launched launch it otherwise do nothing.
        If (AboutBox1 Is Nothing) Then
            AboutBox1.Show()
        End If
    End Sub

End Class
