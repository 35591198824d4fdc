''' <summary>
''' Lets the user pick one of two icon variants for each of three games, stores each choice as a
''' string in My.Settings, and pushes the settings onto the splash screen's menus. Load reads the
''' stored strings into the radio buttons. OK writes the buttons back, saves, then rebuilds the
''' splash screen menus from settings. Cancel closes without touching settings. The menu refresh
''' reads only settings, so it must run after ApplyChanges for a new choice to show.
''' </summary>
Public Class Dialog11

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Settings must be written first. RefreshGTAL reads the icon strings from My.Settings, not
        ' from the radio buttons, so swapping these two calls would show the previous choice until
        ' the next refresh.
        ApplyChanges()
        RefreshGTAL()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Only ApplyChanges writes settings, so any radio button changes made in the dialog are
        ' dropped here.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each game's choice is binary: only the first button of a group yields the "_1" string. Every
    ''' other state, including no button checked, yields "_2". Only RadioButton1, 4 and 7 are read,
    ''' so their partner buttons matter only by unchecking them.
    ''' </summary>
    Private Sub ApplyChanges()

        If RadioButton1.Checked = True Then
            My.Settings.gta3icon = "gta3_1"
        Else
            My.Settings.gta3icon = "gta3_2"
        End If

        If RadioButton4.Checked = True Then
            My.Settings.gtavcicon = "gtavc_1"
        Else
            My.Settings.gtavcicon = "gtavc_2"
        End If
        If RadioButton7.Checked = True Then
            My.Settings.gtasaicon = "gtasa_1"
        Else
            My.Settings.gtasaicon = "gtasa_2"
        End If
        ' Persists the three strings to user settings, so Dialog11_Load and RefreshGTAL see the
        ' same values on the next run.
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Mirror of ApplyChanges, with the pairs RadioButton1/2, 4/6 and 7/9. Any stored value other
    ''' than the exact "_1" string selects the second button, so a round trip normalises it. For
    ''' example, "gtavc_x" checks RadioButton6, and pressing OK unchanged saves "gtavc_2".
    ''' </summary>
    Private Sub Dialog11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.gta3icon = "gta3_1" Then
            RadioButton1.Checked = True
        Else
            RadioButton2.Checked = True
        End If
        If My.Settings.gtavcicon = "gtavc_1" Then
            RadioButton4.Checked = True
        Else
            RadioButton6.Checked = True
        End If
        If My.Settings.gtasaicon = "gtasa_1" Then
            RadioButton7.Checked = True
        Else
            RadioButton9.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Copies settings onto the menus of the splash screen form reached through My.Forms, whose
    ''' default instance is created on first access if needed. It reads nothing from this dialog, so
    ''' it also reflects settings changed elsewhere.
    ''' </summary>
    Private Sub RefreshGTAL()

        ' Each If/Else below sets Visible to the Boolean setting as it stands. Separators are
        ' switched by their own flags, independent of the items beside them.
        If My.Settings.sawmbutton_enabled = True Then
            My.Forms.SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = False
        End If
        If My.Settings.launchgta3vis = True Then
            My.Forms.SplashScreen1.LoadGTA3ToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.LoadGTA3ToolStripMenuItem.Visible = False
        End If
        If My.Settings.launchgtavcvis = True Then
            My.Forms.SplashScreen1.LaunchVCToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.LaunchVCToolStripMenuItem.Visible = False
        End If
        If My.Settings.lanuchgtasavis = True Then
            My.Forms.SplashScreen1.SALaunchTool.Visible = True
        Else
            My.Forms.SplashScreen1.SALaunchTool.Visible = False
        End If

        If My.Settings.multilaunch = True Then
            My.Forms.SplashScreen1.MultiLaunchToolStripMenuItem1.Visible = True
        Else
            My.Forms.SplashScreen1.MultiLaunchToolStripMenuItem1.Visible = False
        End If

        If My.Settings.separator1 = True Then
            My.Forms.SplashScreen1.ToolStripSeparator5.Visible = True
        Else
            My.Forms.SplashScreen1.ToolStripSeparator5.Visible = False
        End If

        If My.Settings.lockstation = True Then
            My.Forms.SplashScreen1.LockStationToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.LockStationToolStripMenuItem.Visible = False
        End If

        If My.Settings.extras = True Then
            My.Forms.SplashScreen1.ExtrasToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.ExtrasToolStripMenuItem.Visible = False
        End If
        If My.Settings.newfileswap = True Then
            My.Forms.SplashScreen1.NewFileswapToolStripMenuItem1.Visible = True
        Else
            My.Forms.SplashScreen1.NewFileswapToolStripMenuItem1.Visible = False
        End If
        If My.Settings.separator2 = True Then
            My.Forms.SplashScreen1.ToolStripSeparator4.Visible = True
        Else
            My.Forms.SplashScreen1.ToolStripSeparator4.Visible = False
        End If
        If My.Settings.links = True Then
            My.Forms.SplashScreen1.LinkToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.LinkToolStripMenuItem.Visible = False

        End If
        If My.Settings.help = True Then
            My.Forms.SplashScreen1.HelpToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.HelpToolStripMenuItem.Visible = False

        End If
        If My.Settings.separator3 = True Then
            My.Forms.SplashScreen1.ToolStripSeparator2.Visible = True
        Else
            My.Forms.SplashScreen1.ToolStripSeparator2.Visible = False
        End If
        If My.Settings.configure = True Then
            My.Forms.SplashScreen1.ConfigureToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.ConfigureToolStripMenuItem.Visible = False

        End If

        ' Custom names map in order, from fileswapname1 to ToolStripMenuItem17 through
        ' fileswapname10 to ToolStripMenuItem26, overwriting whatever caption the item had.
        My.Forms.SplashScreen1.ToolStripMenuItem17.Text = My.Settings.fileswapname1
        My.Forms.SplashScreen1.ToolStripMenuItem18.Text = My.Settings.fileswapname2
        My.Forms.SplashScreen1.ToolStripMenuItem19.Text = My.Settings.fileswapname3
        My.Forms.SplashScreen1.ToolStripMenuItem20.Text = My.Settings.fileswapname4
        My.Forms.SplashScreen1.ToolStripMenuItem21.Text = My.Settings.fileswapname5
        My.Forms.SplashScreen1.ToolStripMenuItem22.Text = My.Settings.fileswapname6
        My.Forms.SplashScreen1.ToolStripMenuItem23.Text = My.Settings.fileswapname7
        My.Forms.SplashScreen1.ToolStripMenuItem24.Text = My.Settings.fileswapname8
        My.Forms.SplashScreen1.ToolStripMenuItem25.Text = My.Settings.fileswapname9
        My.Forms.SplashScreen1.ToolStripMenuItem26.Text = My.Settings.fileswapname10

        ' Each icon setting drives the same five menu entries for its game. Only the exact
        ' "gta3_1" string picks gta3_0; anything else picks icon42, matching how Dialog11_Load
        ' treats unknown values.
        If My.Settings.gta3icon = "gta3_1" Then
            My.Forms.SplashScreen1.ToolStripMenuItem14.Image = My.Resources.gta3_0
            My.Forms.SplashScreen1.ToolStripMenuItem6.Image = My.Resources.gta3_0
            My.Forms.SplashScreen1.ForGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            My.Forms.SplashScreen1.LoadGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            My.Forms.SplashScreen1.ForGTA3ToolStripMenuItem1.Image = My.Resources.gta3_0
        Else
            My.Forms.SplashScreen1.ToolStripMenuItem14.Image = My.Resources.icon42
            My.Forms.SplashScreen1.ToolStripMenuItem6.Image = My.Resources.icon42
            My.Forms.SplashScreen1.ForGTA3ToolStripMenuItem.Image = My.Resources.icon42
            My.Forms.SplashScreen1.LoadGTA3ToolStripMenuItem.Image = My.Resources.icon42
            My.Forms.SplashScreen1.ForGTA3ToolStripMenuItem1.Image = My.Resources.icon42
        End If
        ' Same pattern for the second game: "gtavc_1" selects gta_vc_0 for all five entries, and
        ' any other value selects icon41.
        If My.Settings.gtavcicon = "gtavc_1" Then
            My.Forms.SplashScreen1.ToolStripMenuItem15.Image = My.Resources.gta_vc_0
            My.Forms.SplashScreen1.ToolStripMenuItem7.Image = My.Resources.gta_vc_0
            My.Forms.SplashScreen1.ForGTAVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            My.Forms.SplashScreen1.LaunchVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            My.Forms.SplashScreen1.ForViceCityToolStripMenuItem.Image = My.Resources.gta_vc_0
        Else
            My.Forms.SplashScreen1.ToolStripMenuItem15.Image = My.Resources.icon41
            My.Forms.SplashScreen1.ToolStripMenuItem7.Image = My.Resources.icon41
            My.Forms.SplashScreen1.ForGTAVCToolStripMenuItem.Image = My.Resources.icon41
            My.Forms.SplashScreen1.LaunchVCToolStripMenuItem.Image = My.Resources.icon41
            My.Forms.SplashScreen1.ForViceCityToolStripMenuItem.Image = My.Resources.icon41
        End If

        ' Same pattern for the third game: "gtasa_1" selects gta_sa_0 and anything else selects
        ' icon43, including for SALaunchTool, whose visibility was set from a separate flag above.
        If My.Settings.gtasaicon = "gtasa_1" Then
            My.Forms.SplashScreen1.ToolStripMenuItem16.Image = My.Resources.gta_sa_0
            My.Forms.SplashScreen1.ToolStripMenuItem8.Image = My.Resources.gta_sa_0
            My.Forms.SplashScreen1.ForGTASAToolStripMenuItem.Image = My.Resources.gta_sa_0
            My.Forms.SplashScreen1.SALaunchTool.Image = My.Resources.gta_sa_0
            My.Forms.SplashScreen1.ForSanAndreasToolStripMenuItem.Image = My.Resources.gta_sa_0
        Else
            My.Forms.SplashScreen1.ToolStripMenuItem16.Image = My.Resources.icon43
            My.Forms.SplashScreen1.ToolStripMenuItem8.Image = My.Resources.icon43
            My.Forms.SplashScreen1.ForGTASAToolStripMenuItem.Image = My.Resources.icon43
            My.Forms.SplashScreen1.SALaunchTool.Image = My.Resources.icon43
            My.Forms.SplashScreen1.ForSanAndreasToolStripMenuItem.Image = My.Resources.icon43
        End If
        ' The four multi-launch names go to items whose suffixes run none, 1, 2, 3, so the setting
        ' number is one ahead of the suffix. For example, multilaunch2name lands on
        ' MultiLaunch1ToolStripMenuItem1.
        My.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        My.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        My.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        My.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name
    End Sub
End Class
