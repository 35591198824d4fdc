''' <summary>
''' Lets the user choose which entries of SplashScreen1's menu are shown, keeping each choice as one
''' of thirteen Boolean user settings, one per checkbox from CheckBox1 to CheckBox13. On load the
''' checkboxes are filled from those settings. OK writes them back, saves them, then redraws
''' SplashScreen1's menu from My.Settings before closing. That order matters because RefreshGTAL
''' reads only My.Settings and never the checkboxes. CheckBox14 acts as a master switch that forces
''' all thirteen settings to True, and Cancel closes without writing anything.
''' </summary>
Public Class menusettings
#Region "PRIVATE CODE"
    ''' <summary>
    ''' Settings must be written and saved before RefreshGTAL runs, because RefreshGTAL reads only
    ''' My.Settings; calling them the other way round would redraw the menu with the previous
    ''' choices.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ApplyChanges()
        RefreshGTAL()
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Setting DialogResult lets a caller using ShowDialog see the cancel. No setting is
        ' touched here, so any checkbox edits are discarded and the next Load shows the stored
        ' values again.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' When CheckBox14 is checked, every one of the thirteen settings becomes True whatever the
    ''' individual boxes say. For example, with CheckBox3 cleared but CheckBox14 checked,
    ''' lanuchgtasavis is still stored as True. Otherwise the work passes to ApplyChanges2, which
    ''' copies each box separately.
    ''' </summary>
    Private Sub ApplyChanges()
        If CheckBox14.Checked = True Then
            My.Settings.launchgta3vis = True
            My.Settings.launchgtavcvis = True
            My.Settings.lanuchgtasavis = True
            My.Settings.multilaunch = True
            My.Settings.separator1 = True
            My.Settings.lockstation = True
            My.Settings.extras = True
            My.Settings.newfileswap = True
            My.Settings.separator2 = True
            My.Settings.links = True
            My.Settings.help = True
            My.Settings.separator3 = True
            My.Settings.configure = True
            ' Persists the values to the user settings store, so later runs of the program and the
            ' next Load of this dialog see them.
            My.Settings.Save()
        Else
            ApplyChanges2()
        End If
    End Sub
    ''' <summary>
    ''' Copies each checkbox one-to-one into its setting, storing False for a cleared box so a
    ''' hidden entry stays hidden after saving.
    ''' </summary>
    Private Sub ApplyChanges2()
        ' The branch for a checked CheckBox14 is empty, so calling this method while the master
        ' box is checked writes nothing. ApplyChanges only calls it when that box is cleared, so
        ' from there the Else branch always runs.
        If CheckBox14.Checked = True Then
           
        Else
            ' The pairing between boxes and settings here must stay the same as in
            ' menusettings_Load and RefreshGTAL. CheckBox1 to CheckBox13 map in order to the three
            ' launch entries, multilaunch, separator1, lockstation, extras, newfileswap,
            ' separator2, links, help, separator3 and configure.
            If CheckBox1.Checked = True Then
                My.Settings.launchgta3vis = True
            Else
                My.Settings.launchgta3vis = False
            End If

            If CheckBox2.Checked = True Then
                My.Settings.launchgtavcvis = True
            Else
                My.Settings.launchgtavcvis = False
            End If

            If CheckBox3.Checked = True Then
                My.Settings.lanuchgtasavis = True
            Else
                My.Settings.lanuchgtasavis = False
            End If

            If CheckBox4.Checked = True Then
                My.Settings.multilaunch = True
            Else
                My.Settings.multilaunch = False
            End If

            If CheckBox5.Checked = True Then
                My.Settings.separator1 = True
            Else
                My.Settings.separator1 = False
            End If

            If CheckBox6.Checked = True Then
                My.Settings.lockstation = True
            Else
                My.Settings.lockstation = False
            End If

            If CheckBox7.Checked = True Then
                My.Settings.extras = True
            Else
                My.Settings.extras = False
            End If

            If CheckBox8.Checked = True Then
                My.Settings.newfileswap = True
            Else
                My.Settings.newfileswap = False
            End If

            If CheckBox9.Checked = True Then
                My.Settings.separator2 = True
            Else
                My.Settings.separator2 = False
            End If

            If CheckBox10.Checked = True Then
                My.Settings.links = True
            Else
                My.Settings.links = False
            End If

            If CheckBox11.Checked = True Then
                My.Settings.help = True
            Else
                My.Settings.help = False
            End If

            If CheckBox12.Checked = True Then
                My.Settings.separator3 = True
            Else
                My.Settings.separator3 = False
            End If

            If CheckBox13.Checked = True Then
                My.Settings.configure = True
            Else
                My.Settings.configure = False
            End If

            ' A single Save after all thirteen writes stores them together. An exception before
            ' this point leaves the values changed in memory only.
            My.Settings.Save()
            
        End If
       
    End Sub
    ''' <summary>
    ''' Reverses ApplyChanges2, putting each stored Boolean back into its checkbox with the same
    ''' pairing. CheckBox14 is never set here, so it does not reflect whether every setting is
    ''' currently True.
    ''' </summary>
    Private Sub menusettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.launchgta3vis = True Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If My.Settings.launchgtavcvis = True Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If My.Settings.lanuchgtasavis = True Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If My.Settings.multilaunch = True Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If My.Settings.separator1 = True Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If My.Settings.lockstation = True Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If
        If My.Settings.extras = True Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If My.Settings.newfileswap = True Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If My.Settings.separator2 = True Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If
        If My.Settings.links = True Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If
        If My.Settings.help = True Then
            CheckBox11.Checked = True
        Else
            CheckBox11.Checked = False
        End If
        If My.Settings.separator3 = True Then
            CheckBox12.Checked = True
        Else
            CheckBox12.Checked = False
        End If
        If My.Settings.configure = True Then
            CheckBox13.Checked = True
        Else
            CheckBox13.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Pushes the stored settings onto the default SplashScreen1 instance reached through My.Forms.
    ''' It sets menu visibility, fileswap captions, game icons and multilaunch captions. Because it
    ''' reads only My.Settings, it redraws whatever was last stored, not the unsaved checkbox
    ''' states.
    ''' </summary>
    Private Sub RefreshGTAL()
        'SAWM/NORMAL
        If My.Settings.sawmbutton_enabled = True Then
            ' sawmbutton_enabled is not edited by this dialog, but it is reapplied here so the
            ' window-mode entry matches its stored value whenever the menu is refreshed.
            My.Forms.SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = True
        Else
            My.Forms.SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = False
        End If

        'MAIN MENU
        If My.Settings.launchgta3vis = True Then
            ' Each visibility setting drives one menu item. The three separator settings do not
            ' follow their digits: separator1 controls ToolStripSeparator5, separator2 controls
            ' ToolStripSeparator4 and separator3 controls ToolStripSeparator2.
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

        'FILESWAPS NAMES
        My.Forms.SplashScreen1.ToolStripMenuItem17.Text = My.Settings.fileswapname1
        ' Together with the line above, ToolStripMenuItem17 to ToolStripMenuItem26 take
        ' fileswapname1 to fileswapname10 in order. The item number is always the name number plus
        ' 16, so fileswapname5 goes to ToolStripMenuItem21.
        My.Forms.SplashScreen1.ToolStripMenuItem18.Text = My.Settings.fileswapname2
        My.Forms.SplashScreen1.ToolStripMenuItem19.Text = My.Settings.fileswapname3
        My.Forms.SplashScreen1.ToolStripMenuItem20.Text = My.Settings.fileswapname4
        My.Forms.SplashScreen1.ToolStripMenuItem21.Text = My.Settings.fileswapname5
        My.Forms.SplashScreen1.ToolStripMenuItem22.Text = My.Settings.fileswapname6
        My.Forms.SplashScreen1.ToolStripMenuItem23.Text = My.Settings.fileswapname7
        My.Forms.SplashScreen1.ToolStripMenuItem24.Text = My.Settings.fileswapname8
        My.Forms.SplashScreen1.ToolStripMenuItem25.Text = My.Settings.fileswapname9
        My.Forms.SplashScreen1.ToolStripMenuItem26.Text = My.Settings.fileswapname10

        'FILESWAPS ICONS
        'GTA3
        If My.Settings.gta3icon = "gta3_1" Then
            ' Only the exact string "gta3_1" selects the gta3_0 image. Any other stored value
            ' falls back to icon42. The same image goes on five GTA3-related items, including the
            ' launch entry whose visibility was set above.
            My.Forms.SplashScreen1.ToolStripMenuItem14.Image() = My.Resources.gta3_0
            My.Forms.SplashScreen1.ToolStripMenuItem6.Image() = My.Resources.gta3_0
            My.Forms.SplashScreen1.ForGTA3ToolStripMenuItem.Image() = My.Resources.gta3_0
            My.Forms.SplashScreen1.LoadGTA3ToolStripMenuItem.Image() = My.Resources.gta3_0
            My.Forms.SplashScreen1.ForGTA3ToolStripMenuItem1.Image() = My.Resources.gta3_0
        Else
            My.Forms.SplashScreen1.ToolStripMenuItem14.Image() = My.Resources.icon42
            My.Forms.SplashScreen1.ToolStripMenuItem6.Image() = My.Resources.icon42
            My.Forms.SplashScreen1.ForGTA3ToolStripMenuItem.Image() = My.Resources.icon42
            My.Forms.SplashScreen1.LoadGTA3ToolStripMenuItem.Image() = My.Resources.icon42
            My.Forms.SplashScreen1.ForGTA3ToolStripMenuItem1.Image() = My.Resources.icon42
        End If
        'GTAVC
        If My.Settings.gtavcicon = "gtavc_1" Then
            ' Same rule for the Vice City group. The value "gtavc_1" selects gta_vc_0 for five
            ' items, and anything else gives icon41.
            My.Forms.SplashScreen1.ToolStripMenuItem15.Image() = My.Resources.gta_vc_0
            My.Forms.SplashScreen1.ToolStripMenuItem7.Image() = My.Resources.gta_vc_0
            My.Forms.SplashScreen1.ForGTAVCToolStripMenuItem.Image() = My.Resources.gta_vc_0
            My.Forms.SplashScreen1.LaunchVCToolStripMenuItem.Image() = My.Resources.gta_vc_0
            My.Forms.SplashScreen1.ForViceCityToolStripMenuItem.Image() = My.Resources.gta_vc_0
        Else
            My.Forms.SplashScreen1.ToolStripMenuItem15.Image() = My.Resources.icon41
            My.Forms.SplashScreen1.ToolStripMenuItem7.Image() = My.Resources.icon41
            My.Forms.SplashScreen1.ForGTAVCToolStripMenuItem.Image() = My.Resources.icon41
            My.Forms.SplashScreen1.LaunchVCToolStripMenuItem.Image() = My.Resources.icon41
            My.Forms.SplashScreen1.ForViceCityToolStripMenuItem.Image() = My.Resources.icon41
        End If
        'GTASA
        If My.Settings.gtasaicon = "gtasa_1" Then
            ' Same rule for the San Andreas group. The value "gtasa_1" selects gta_sa_0 for five
            ' items, including SALaunchTool, and anything else gives icon43.
            My.Forms.SplashScreen1.ToolStripMenuItem16.Image() = My.Resources.gta_sa_0
            My.Forms.SplashScreen1.ToolStripMenuItem8.Image() = My.Resources.gta_sa_0
            My.Forms.SplashScreen1.ForGTASAToolStripMenuItem.Image() = My.Resources.gta_sa_0
            My.Forms.SplashScreen1.SALaunchTool.Image() = My.Resources.gta_sa_0
            My.Forms.SplashScreen1.ForSanAndreasToolStripMenuItem.Image() = My.Resources.gta_sa_0
        Else
            My.Forms.SplashScreen1.ToolStripMenuItem16.Image() = My.Resources.icon43
            My.Forms.SplashScreen1.ToolStripMenuItem8.Image() = My.Resources.icon43
            My.Forms.SplashScreen1.ForGTASAToolStripMenuItem.Image() = My.Resources.icon43
            My.Forms.SplashScreen1.SALaunchTool.Image() = My.Resources.icon43
            My.Forms.SplashScreen1.ForSanAndreasToolStripMenuItem.Image() = My.Resources.icon43
        End If

        'MULTILAUNCH NAMES
        My.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        ' The item suffix is one less than the setting number. MultiLaunch1ToolStripMenuItem, with
        ' no suffix, takes multilaunch1name on the line above, and suffixes 1, 2 and 3 take
        ' multilaunch2name, multilaunch3name and multilaunch4name.
        My.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        My.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        My.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name
    End Sub
#End Region

   
End Class
