''' <summary>
''' Stand-in for AxCOMPATUILib.AxSelectFile, the ActiveX file-select control of Windows'
''' compatibility UI, which cannot be had here. A text box with a Browse... button that fills it
''' from an OpenFileDialog.
''' </summary>
Namespace Global.AxCOMPATUILib
    Public Class AxSelectFile
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize

        Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(3, 5), .Width = 300}
        Friend WithEvents Button1 As New Button With {.Location = New Point(309, 3), .Text = "Browse..."}

        Public Sub New()
            Controls.Add(TextBox1)
            Controls.Add(Button1)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
            Dim OpenFileDialog1 As New OpenFileDialog()
            If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then TextBox1.Text = OpenFileDialog1.FileName
        End Sub
    End Class
End Namespace
