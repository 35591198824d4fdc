''' <summary>
''' A calendar that selects the date typed into the box.
''' </summary>
Public Class Form6

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If IsDate(TextBox1.Text) Then
            MonthCalendar1.SetDate(CDate(TextBox1.Text))
        Else
            MsgBox("Please type in a date, for example " & Today.ToShortDateString & ".")
        End If
    End Sub

End Class
