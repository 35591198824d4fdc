''' <summary>
''' Removes the saved password once the user confirms it, then rebuilds the menu on the
''' SplashScreen1 form from saved settings. The OK handler compares TextBox2 with the stored
''' password. On a match it calls ApplyChanges, which clears and saves the setting, and then
''' RefreshGTAL, which reapplies each menu item's visibility, caption and icon. RefreshGTAL never
''' touches the remove-password item, so that item stays hidden. The dialog closes after a single
''' attempt whether or not the password matched.
''' </summary>
Public Class Dialog12

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' This is a plain string comparison. On a mismatch, neither the settings nor the menu
        ' change.
        If TextBox2.Text = My.Settings.password Then
            ApplyChanges()
            RefreshGTAL()
        Else
            MsgBox("You didn't enter you current password correctly")
        End If
        ' Close runs on both branches, so a wrong entry allows no retry and the user must reopen
        ' the dialog. Unlike Cancel, this path sets no DialogResult.
        Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' A caller that opened the dialog with ShowDialog receives Cancel from this path, and
        ' nothing is changed.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ApplyChanges()
        ' The String setting is set to Nothing, and Save writes it to the user settings store so
        ' the removal survives a restart.
        My.Settings.password = Nothing
        My.Settings.Save()

        ' This hides the item on the default SplashScreen1 instance, so the user can't try to
        ' remove a password that is already gone.
        SplashScreen1.RemovePasswordToolStripMenuItem.Visible = False
    End Sub

    ''' <summary>
    ''' Copies settings onto the SplashScreen1 menu. Each Boolean setting drives one item's Visible
    ''' flag, each name setting one caption, and each icon setting chooses the image for a group of
    ''' five items. It only reads settings and saves nothing.
    ''' </summary>
    Private Sub RefreshGTAL()
        ' Each If/Else pair sets Visible explicitly in both directions, so an item shown earlier
        ' is hidden again when its setting is now False.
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

        ' Separators follow their own settings, independent of the items around them. For example,
        ' separator1 True with multilaunch False still shows ToolStripSeparator5.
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

        ' The ten swap captions map in order: fileswapname1 goes to ToolStripMenuItem17, and so on
        ' up to fileswapname10 on ToolStripMenuItem26.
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

        ' Only the exact value gta3_1 selects the gta3_0 image; any other value falls back to
        ' icon42. LoadGTA3ToolStripMenuItem gets the same image here, and its visibility was
        ' already set above.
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

        ' The same rule applies here: only gtavc_1 selects gta_vc_0, otherwise icon41, for all
        ' five Vice City items including LaunchVCToolStripMenuItem.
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

        ' Only gtasa_1 selects gta_sa_0, otherwise icon43. SALaunchTool is part of this group of
        ' five.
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

        ' The four multi-launch captions map in order: multilaunch1name goes to
        ' MultiLaunch1ToolStripMenuItem, then names 2 to 4 go to the items suffixed 1 to 3.
        SplashScreen1.MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        SplashScreen1.MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        SplashScreen1.MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        SplashScreen1.MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name

    End Sub

End Class
