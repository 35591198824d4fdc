''' <summary>
''' Edits the three game paths that the Launch GTA3, Vice City and San Andreas items run.
''' </summary>
Public Class Configure_Screen

    ''' <summary>
    ''' Shows the saved paths so they can be edited in place. Nothing is written back until OK.
    ''' </summary>
    Private Sub Configure_Screen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.gta3exelocation
        TextBox2.Text = My.Settings.gtavcexeloc
        TextBox3.Text = My.Settings.gtasaexeloc
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Browse(TextBox1, "Find your GTA3's exe")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Browse(TextBox2, "Find your GTA Vice City's exe")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Browse(TextBox3, "Find your GTA San Andreas's exe")
    End Sub

    ''' <summary>
    ''' Shared by the three browse buttons. It fills the given box only when the dialog returns OK,
    ''' so cancelling keeps the old path, and CheckFileExists lets only an existing .exe be chosen.
    ''' </summary>
    Private Sub Browse(ByVal box As TextBox, ByVal title As String)
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.ProgramFiles
        OpenFileDialog1.Filter = "Programs|*.exe"
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.Title = title
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then box.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Copies all three boxes back into the settings, whether typed or browsed, and Save persists
    ''' them before the form closes.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.gta3exelocation = TextBox1.Text
        My.Settings.gtavcexeloc = TextBox2.Text
        My.Settings.gtasaexeloc = TextBox3.Text
        My.Settings.Save()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing here skips the copy in OK_Button_Click, so any edits are dropped.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
