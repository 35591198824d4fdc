''' <summary>
''' Acts as a setup dialog whose links open separate configuration forms and whose OK and Cancel
''' buttons finish the setup. Each link shows its form and swaps the picture in PictureBox1 to a
''' matching resource image. OK copies the saved My.Settings values onto the menu items of the
''' SplashScreen1 form, shows that form's tray icon and writes the startup config file; only then
''' does the Cancel button become usable. Cancel therefore works as a final step that shows a
''' success message and closes the dialog, so the expected order is configure, OK, then Cancel.
''' </summary>
Public Class Dialog9

    ' This code implements the customized Okay and Cancel buttons for the 
    ' main dialog window. The button handlers for these buttons set the 
    ' DialogResult property of the dialog window.

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cancel stays disabled until OK_Button_Click_1 has applied the settings, which forces OK
        ' to run before the closing step in Cancel_Button_Click_1.
        Me.Cancel_Button.Enabled = False

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Show opens the form without blocking, so this dialog stays usable and several
        ' configuration forms can be open at once; the same pattern of opening a form and swapping
        ' the picture repeats for each link below.
        Configure_Screen.Show()
        PictureBox1.Image = My.Resources.best_secure_big
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        passwordprotection.Show()
        PictureBox1.Image = My.Resources.connected_data_big
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dialog11.Show()
        PictureBox1.Image = My.Resources.safe_easy_easier_big
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        menusettings.Show()
        PictureBox1.Image = My.Resources.best_road_big
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        multilaunch.Show()
        PictureBox1.Image = My.Resources.connected_networks_big
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        sawindowmode.Show()
        PictureBox1.Image = My.Resources.unlock_optimized_big
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        newfileswap.Show()
        PictureBox1.Image = My.Resources.unlock_built_big
    End Sub

    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Menu state is applied first, from whatever the configuration forms have saved to
        ' My.Settings so far; settings changed after this click do not reach the menu until OK is
        ' clicked again.
        RefreshGTAL()


        ' Shows the NotifyIcon1 tray icon of SplashScreen1 once the menu items have been
        ' refreshed.
        SplashScreen1.NotifyIcon1.Visible = True
        ' CreateDirectory also creates missing parent folders and does nothing if the path already
        ' exists, so clicking OK again is harmless; WriteAllText with append set to False then
        ' creates the file or truncates it to zero length.
        My.Computer.FileSystem.CreateDirectory("C:\GTALauncher\config\startup")
        My.Computer.FileSystem.WriteAllText("C:\GTALauncher\config\startup\startup-config.gtal", String.Empty, False)
        ' Enabling Cancel here is what unlocks the finishing message.
        Cancel_Button.Enabled = True

    End Sub

    ''' <summary>
    ''' Rebuilds the SplashScreen1 menu from My.Settings; every branch sets both states, so the
    ''' method can run any number of times and always leaves the menu matching the current settings
    ''' rather than depending on its previous state. Each If/Else pair is equivalent to assigning
    ''' the Boolean setting directly to Visible.
    ''' </summary>
    Private Sub RefreshGTAL()
        If My.Settings.sawmbutton_enabled = True Then
            SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = False
        End If
        If My.Settings.launchgta3vis = True Then
            SplashScreen1.LoadGTA3ToolStripMenuItem.Visible = True

        Else
            SplashScreen1.LoadGTA3ToolStripMenuItem.Visible = False

        End If
        If My.Settings.launchgtavcvis = True Then
            SplashScreen1.LaunchVCToolStripMenuItem.Visible = True

        Else
            SplashScreen1.LaunchVCToolStripMenuItem.Visible = False

        End If
        If My.Settings.lanuchgtasavis = True Then
            SplashScreen1.SALaunchTool.Visible = True
        Else
            SplashScreen1.SALaunchTool.Visible = False
        End If
        If My.Settings.multilaunch = True Then
            SplashScreen1.MultiLaunchToolStripMenuItem1.Visible = True
        Else
            SplashScreen1.MultiLaunchToolStripMenuItem1.Visible = False
        End If
        ' Separator settings are not numbered like the controls: separator1 drives
        ' ToolStripSeparator5, separator2 drives ToolStripSeparator4 and separator3 drives
        ' ToolStripSeparator2.
        If My.Settings.separator1 = True Then
            SplashScreen1.ToolStripSeparator5.Visible = True
        Else
            SplashScreen1.ToolStripSeparator5.Visible = False
        End If
        If My.Settings.lockstation = True Then
            SplashScreen1.LockStationToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LockStationToolStripMenuItem.Visible = False
        End If

        If My.Settings.extras = True Then
            SplashScreen1.ExtrasToolStripMenuItem.Visible = True
        Else
            SplashScreen1.ExtrasToolStripMenuItem.Visible = False
        End If
        If My.Settings.newfileswap = True Then
            SplashScreen1.NewFileswapToolStripMenuItem1.Visible = True
        Else
            SplashScreen1.NewFileswapToolStripMenuItem1.Visible = False
        End If
        If My.Settings.separator2 = True Then
            SplashScreen1.ToolStripSeparator4.Visible = True

        Else
            SplashScreen1.ToolStripSeparator4.Visible = False

        End If
        If My.Settings.links = True Then
            SplashScreen1.LinkToolStripMenuItem.Visible = True

        Else
            SplashScreen1.LinkToolStripMenuItem.Visible = False

        End If
        If My.Settings.help = True Then
            SplashScreen1.HelpToolStripMenuItem.Visible = True

        Else
            SplashScreen1.HelpToolStripMenuItem.Visible = False

        End If
        If My.Settings.separator3 = True Then
            SplashScreen1.ToolStripSeparator2.Visible = True

        Else
            SplashScreen1.ToolStripSeparator2.Visible = False

        End If
        If My.Settings.configure = True Then
            SplashScreen1.ConfigureToolStripMenuItem.Visible = True

        Else
            SplashScreen1.ConfigureToolStripMenuItem.Visible = False

        End If

        ' The ten file swap names map in order, with the item number equal to the setting number
        ' plus 16; for example fileswapname4 labels ToolStripMenuItem20 and fileswapname10 labels
        ' ToolStripMenuItem26.
        SplashScreen1.ToolStripMenuItem17.Text = My.Settings.fileswapname1
        SplashScreen1.ToolStripMenuItem18.Text = My.Settings.fileswapname2
        SplashScreen1.ToolStripMenuItem19.Text = My.Settings.fileswapname3
        SplashScreen1.ToolStripMenuItem20.Text = My.Settings.fileswapname4
        SplashScreen1.ToolStripMenuItem21.Text = My.Settings.fileswapname5
        SplashScreen1.ToolStripMenuItem22.Text = My.Settings.fileswapname6
        SplashScreen1.ToolStripMenuItem23.Text = My.Settings.fileswapname7
        SplashScreen1.ToolStripMenuItem24.Text = My.Settings.fileswapname8
        SplashScreen1.ToolStripMenuItem25.Text = My.Settings.fileswapname9
        SplashScreen1.ToolStripMenuItem26.Text = My.Settings.fileswapname10
        ' The icon choice is an exact string match, case sensitive under the default binary
        ' comparison: only the value gta3_1 selects gta3_0, while any other value falls through to
        ' icon42 on the same five items.
        If My.Settings.gta3icon = "gta3_1" Then
            SplashScreen1.ToolStripMenuItem14.Image = My.Resources.gta3_0
            SplashScreen1.ToolStripMenuItem6.Image = My.Resources.gta3_0
            SplashScreen1.ForGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            SplashScreen1.LoadGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            SplashScreen1.ForGTA3ToolStripMenuItem1.Image = My.Resources.gta3_0

        Else
            SplashScreen1.ToolStripMenuItem14.Image = My.Resources.icon42
            SplashScreen1.ToolStripMenuItem6.Image = My.Resources.icon42
            SplashScreen1.ForGTA3ToolStripMenuItem.Image = My.Resources.icon42
            SplashScreen1.LoadGTA3ToolStripMenuItem.Image = My.Resources.icon42
            SplashScreen1.ForGTA3ToolStripMenuItem1.Image = My.Resources.icon42

        End If
        ' Vice City follows the same rule with ToolStripMenuItem15 and ToolStripMenuItem7, so
        ' gtavc_1 gives gta_vc_0 and anything else, such as GTAVC_1, gives icon41.
        If My.Settings.gtavcicon = "gtavc_1" Then
            SplashScreen1.ToolStripMenuItem15.Image = My.Resources.gta_vc_0
            SplashScreen1.ToolStripMenuItem7.Image = My.Resources.gta_vc_0
            SplashScreen1.ForGTAVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            SplashScreen1.LaunchVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            SplashScreen1.ForViceCityToolStripMenuItem.Image = My.Resources.gta_vc_0

        Else
            SplashScreen1.ToolStripMenuItem15.Image = My.Resources.icon41
            SplashScreen1.ToolStripMenuItem7.Image = My.Resources.icon41
            SplashScreen1.ForGTAVCToolStripMenuItem.Image = My.Resources.icon41
            SplashScreen1.LaunchVCToolStripMenuItem.Image = My.Resources.icon41
            SplashScreen1.ForViceCityToolStripMenuItem.Image = My.Resources.icon41
        End If
        ' San Andreas uses ToolStripMenuItem16 and ToolStripMenuItem8; SALaunchTool gets its icon
        ' here as well as its visibility from lanuchgtasavis above.
        If My.Settings.gtasaicon = "gtasa_1" Then
            SplashScreen1.ToolStripMenuItem16.Image = My.Resources.gta_sa_0
            SplashScreen1.ToolStripMenuItem8.Image = My.Resources.gta_sa_0
            SplashScreen1.ForGTASAToolStripMenuItem.Image = My.Resources.gta_sa_0
            SplashScreen1.SALaunchTool.Image = My.Resources.gta_sa_0
            SplashScreen1.ForSanAndreasToolStripMenuItem.Image = My.Resources.gta_sa_0
        Else
            SplashScreen1.ToolStripMenuItem16.Image = My.Resources.icon43
            SplashScreen1.ToolStripMenuItem8.Image = My.Resources.icon43
            SplashScreen1.ForGTASAToolStripMenuItem.Image = My.Resources.icon43
            SplashScreen1.SALaunchTool.Image = My.Resources.icon43
            SplashScreen1.ForSanAndreasToolStripMenuItem.Image = My.Resources.icon43
        End If

        ' Multi-launch item suffixes run one behind the settings: multilaunch1name goes to the
        ' unsuffixed MultiLaunch1ToolStripMenuItem and multilaunch4name to
        ' MultiLaunch1ToolStripMenuItem3.
        SplashScreen1.MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        SplashScreen1.MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        SplashScreen1.MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        SplashScreen1.MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name


    End Sub

    Private Sub Cancel_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Reached only after OK has enabled this button; it closes the dialog without setting
        ' DialogResult itself.
        MsgBox("Well done, you have successfully configured GTALauncher for your personal needs and wants. Enjoy GTALauncher and remember to always check for updats when you get a chance. Enjoy....", MsgBoxStyle.Information, "Success")
        Me.Close()
    End Sub

End Class
