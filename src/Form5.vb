''' <summary>
''' Shows a picture file, zoomed to the window.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Each pick replaces PictureBox1's image, and a cancelled dialog leaves the current picture.
    ''' Image.FromFile throws on a file that is not a readable image.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Filter = "Images|*.bmp;*.gif;*.jpg;*.jpeg;*.png;*.ico"
        OpenFileDialog1.Title = "Open an image"
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
        End If
    End Sub

End Class
