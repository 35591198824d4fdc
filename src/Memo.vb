''' <summary>
''' A note kept in C:\GTALauncher\memo\memo.txt.
''' </summary>
Public Class Memo

    Private Sub Memo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            TextBox1.Text = My.Computer.FileSystem.ReadAllText("C:\GTALauncher\memo\memo.txt")
        Catch ex As IO.IOException
            ' No memo has been saved yet, so the box starts empty.
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Computer.FileSystem.CreateDirectory("C:\GTALauncher\memo")
        My.Computer.FileSystem.WriteAllText("C:\GTALauncher\memo\memo.txt", TextBox1.Text, False)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
