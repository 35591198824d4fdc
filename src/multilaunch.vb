''' <summary>
''' Edits the four programs of Launch MultiLaunch and the captions their menu items show.
''' </summary>
Public Class multilaunch

    ''' <summary>
    ''' Copies the four stored program paths into TextBox1 to TextBox4 and their captions into
    ''' TextBox5 to TextBox8, so the form always opens showing what was last saved and not any
    ''' unsaved edits from an earlier opening.
    ''' </summary>
    Private Sub multilaunch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.multilaunch1
        TextBox2.Text = My.Settings.multilaunch2
        TextBox3.Text = My.Settings.multilaunch3
        TextBox4.Text = My.Settings.multilaunch4
        TextBox5.Text = My.Settings.multilaunch1name
        TextBox6.Text = My.Settings.multilaunch2name
        TextBox7.Text = My.Settings.multilaunch3name
        TextBox8.Text = My.Settings.multilaunch4name
    End Sub

    ''' <summary>
    ''' The word "Button" has six characters, so Substring(6) keeps only the digits; for example
    ''' "Button3" gives "3", which looks up Controls("TextBox3").
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        ' Button1 to Button4 fill TextBox1 to TextBox4, the box on the same row.
        Dim box As TextBox = Controls("TextBox" & CType(sender, Button).Name.Substring(6))
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Filter = "Programs|*.exe"
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.Title = "Find the program to launch"
        ' If the user cancels, the box keeps its text. CheckFileExists means only an existing
        ' file's path is ever written to the box.
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then box.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Assigns all eight settings before Save so that one call writes them together. The four menu
    ''' captions are then read back from the settings just stored. Paths are not shown on the menu.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.multilaunch1 = TextBox1.Text
        My.Settings.multilaunch2 = TextBox2.Text
        My.Settings.multilaunch3 = TextBox3.Text
        My.Settings.multilaunch4 = TextBox4.Text
        My.Settings.multilaunch1name = TextBox5.Text
        My.Settings.multilaunch2name = TextBox6.Text
        My.Settings.multilaunch3name = TextBox7.Text
        My.Settings.multilaunch4name = TextBox8.Text
        ' Without Save, the new values would last only for this run and be lost on restart.
        My.Settings.Save()
        ' The items MultiLaunch1ToolStripMenuItem, ...1, ...2 and ...3 take the captions of slots
        ' 1 to 4 in that order.
        SplashScreen1.MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        SplashScreen1.MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        SplashScreen1.MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        SplashScreen1.MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing is written here, so edits are discarded, and the next Load shows the stored
        ' values again.
        Me.Close()
    End Sub

End Class
