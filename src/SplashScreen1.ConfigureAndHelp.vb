' Builds the tray-style menu from the user's saved settings and answers its menu clicks. The
' refresh handler reads boolean flags from My.Settings to show or hide each top-level entry and
' separator. It also copies the saved file-swap and multi-launch names into item captions and
' picks one of two icons for each game's group of entries. The remaining handlers start external
' programs through Shell, open the shared browser window Form2 or the read-me dialog Dialog8 on a
' page, show other default-instance forms non-modally, or show an information message box.
Partial NotInheritable Class SplashScreen1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the menu state from the current My.Settings values. Each If/Else works like
    ''' assigning the flag straight to Visible, so True shows the entry and False hides it. No value
    ''' is cached, so running this handler again after the settings change brings the menu back in
    ''' line with them.
    ''' </summary>
    Private Sub RefreshGTALauncherToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RefreshGTALauncherToolStripMenuItem.Click
        If My.Settings.sawmbutton_enabled = True Then
            LaunchSanAndreasWindowModeToolStripMenuItem.Visible = True
        Else
            LaunchSanAndreasWindowModeToolStripMenuItem.Visible = False
        End If

        If My.Settings.launchgta3vis = True Then
            LoadGTA3ToolStripMenuItem.Visible = True
        Else
            LoadGTA3ToolStripMenuItem.Visible = False
        End If

        If My.Settings.launchgtavcvis = True Then
            LaunchVCToolStripMenuItem.Visible = True
        Else
            LaunchVCToolStripMenuItem.Visible = False
        End If

        If My.Settings.lanuchgtasavis = True Then
            SALaunchTool.Visible = True
        Else
            SALaunchTool.Visible = False
        End If

        If My.Settings.multilaunch = True Then
            MultiLaunchToolStripMenuItem1.Visible = True
        Else
            MultiLaunchToolStripMenuItem1.Visible = False
        End If

        ' Separators have their own flags and are not tied to the entries beside them. Hiding a
        ' group's items therefore leaves its separator showing unless the matching separator flag
        ' is also False.
        If My.Settings.separator1 = True Then
            ToolStripSeparator5.Visible = True
        Else
            ToolStripSeparator5.Visible = False
        End If

        If My.Settings.lockstation = True Then
            LockStationToolStripMenuItem.Visible = True
        Else
            LockStationToolStripMenuItem.Visible = False
        End If

        If My.Settings.extras = True Then
            ExtrasToolStripMenuItem.Visible = True
        Else
            ExtrasToolStripMenuItem.Visible = False
        End If

        If My.Settings.newfileswap = True Then
            NewFileswapToolStripMenuItem1.Visible = True
        Else
            NewFileswapToolStripMenuItem1.Visible = False
        End If

        If My.Settings.separator2 = True Then
            ToolStripSeparator4.Visible = True
        Else
            ToolStripSeparator4.Visible = False
        End If

        If My.Settings.links = True Then
            LinkToolStripMenuItem.Visible = True
        Else
            LinkToolStripMenuItem.Visible = False
        End If

        If My.Settings.help = True Then
            HelpToolStripMenuItem.Visible = True
        Else
            HelpToolStripMenuItem.Visible = False
        End If

        If My.Settings.separator3 = True Then
            ToolStripSeparator2.Visible = True
        Else
            ToolStripSeparator2.Visible = False
        End If

        If My.Settings.configure = True Then
            ConfigureToolStripMenuItem.Visible = True
        Else
            ConfigureToolStripMenuItem.Visible = False
        End If

        ' The ten file-swap names are copied in order, so setting number n goes to
        ' ToolStripMenuItem(16+n). For example, fileswapname3 becomes the caption of
        ' ToolStripMenuItem19. The text is not checked, so a blank name gives an entry with no
        ' caption.
        ToolStripMenuItem17.Text = My.Settings.fileswapname1
        ToolStripMenuItem18.Text = My.Settings.fileswapname2
        ToolStripMenuItem19.Text = My.Settings.fileswapname3
        ToolStripMenuItem20.Text = My.Settings.fileswapname4
        ToolStripMenuItem21.Text = My.Settings.fileswapname5
        ToolStripMenuItem22.Text = My.Settings.fileswapname6
        ToolStripMenuItem23.Text = My.Settings.fileswapname7
        ToolStripMenuItem24.Text = My.Settings.fileswapname8
        ToolStripMenuItem25.Text = My.Settings.fileswapname9
        ToolStripMenuItem26.Text = My.Settings.fileswapname10

        ' Only the exact value "gta3_1" selects the gta3_0 image, and every other value falls
        ' through to icon42. All four entries for this game get the same image in either branch,
        ' so the trainer, forum, cheat and launch entries always match.
        If My.Settings.gta3icon = "gta3_1" Then
            ToolStripMenuItem14.Image = My.Resources.gta3_0
            ToolStripMenuItem6.Image = My.Resources.gta3_0
            ForGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            LoadGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
        Else
            ToolStripMenuItem14.Image = My.Resources.icon42
            ToolStripMenuItem6.Image = My.Resources.icon42
            ForGTA3ToolStripMenuItem.Image = My.Resources.icon42
            LoadGTA3ToolStripMenuItem.Image = My.Resources.icon42
        End If

        ' This follows the same rule as the GTA3 block: "gtavc_1" selects gta_vc_0, and any other
        ' value gives icon41 to all four Vice City entries.
        If My.Settings.gtavcicon = "gtavc_1" Then
            ToolStripMenuItem15.Image = My.Resources.gta_vc_0
            ToolStripMenuItem7.Image = My.Resources.gta_vc_0
            ForGTAVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            LaunchVCToolStripMenuItem.Image = My.Resources.gta_vc_0
        Else
            ToolStripMenuItem15.Image = My.Resources.icon41
            ToolStripMenuItem7.Image = My.Resources.icon41
            ForGTAVCToolStripMenuItem.Image = My.Resources.icon41
            LaunchVCToolStripMenuItem.Image = My.Resources.icon41
        End If

        ' Here "gtasa_1" selects gta_sa_0, and any other value gives icon43. SALaunchTool is
        ' included, so its image changes even while its visibility flag keeps it hidden.
        If My.Settings.gtasaicon = "gtasa_1" Then
            ToolStripMenuItem16.Image = My.Resources.gta_sa_0
            ToolStripMenuItem8.Image = My.Resources.gta_sa_0
            ForGTASAToolStripMenuItem.Image = My.Resources.gta_sa_0
            SALaunchTool.Image = My.Resources.gta_sa_0
        Else
            ToolStripMenuItem16.Image = My.Resources.icon43
            ToolStripMenuItem8.Image = My.Resources.icon43
            ForGTASAToolStripMenuItem.Image = My.Resources.icon43
            SALaunchTool.Image = My.Resources.icon43
        End If

        ' The item suffixes are offset by one from the setting numbers. The item with no suffix
        ' gets multilaunch1name, and the item with suffix k gets multilaunch(k+1)name, so suffix 3
        ' shows multilaunch4name.
        MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name

    End Sub

    ''' <summary>
    ''' Show opens the form without blocking and returns at once. Because this is the default form
    ''' instance, repeated clicks reuse the same window rather than opening new copies.
    ''' </summary>
    Private Sub RemovePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemovePasswordToolStripMenuItem.Click
        Dialog12.Show()
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        multilaunch.Show()
    End Sub
    Private Sub LaunchSanAndreasWindowModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaunchSanAndreasWindowModeToolStripMenuItem.Click
        ' NormalFocus opens the program in a normal window with focus. Shell throws if the file
        ' cannot be found.
        Shell(My.Settings.sawindowmode_exe_loc, AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' The trainer paths are fixed absolute paths, unlike the window-mode path, which comes from
    ''' settings. If the install folder moves, these strings must be edited.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Shell("C:\GTALauncher\trainers\gta3\Ultimate Trainer 3.5.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Shell("C:\GTALauncher\trainers\gtavc\GTA Vice ultimate Trainer.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Shell("C:\GTALauncher\trainers\gtasa\GTA-SA +113 Trainer.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' Dialog9 is shown non-modally, so the tray icon is hidden straight away while the wizard is
    ''' still open. No code in this handler makes the icon visible again.
    ''' </summary>
    Private Sub ConfigurationWizardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationWizardToolStripMenuItem.Click

        Dialog9.Show()
        NotifyIcon1.Visible = False
    End Sub


    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtaforums.com/index.php?s=65767658e2be519f90fea0dbd4bf2331&showforum=87")
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtaforums.com/index.php?s=65767658e2be519f90fea0dbd4bf2331&showforum=87")
    End Sub
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtaforums.com/index.php?s=65767658e2be519f90fea0dbd4bf2331&showforum=87")
    End Sub
    ''' <summary>
    ''' Show comes first so the browser window is already on screen while the page loads. Every
    ''' forum handler below follows the same two-step pattern and shares the single Form2 instance,
    ''' so each click replaces whatever page was showing.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtaforums.com/index.php?s=65767658e2be519f90fea0dbd4bf2331&showforum=87")
    End Sub
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtaforums.com/index.php?s=65767658e2be519f90fea0dbd4bf2331&showforum=86")
    End Sub
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtaforums.com/index.php?showforum=93")
    End Sub
    ''' <summary>
    ''' This opens the online help topic in the same shared Form2 browser, replacing any forum page
    ''' already loaded there.
    ''' </summary>
    Private Sub OnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineHelpToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtaforums.com/index.php?showtopic=228639")
    End Sub
    ''' <summary>
    ''' The three cheat handlers each open their own default form instance non-modally, so all three
    ''' lists can stay open side by side.
    ''' </summary>
    Private Sub ForGTA3ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForGTA3ToolStripMenuItem1.Click
        gta3cheats.Show()
    End Sub
    Private Sub ForViceCityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForViceCityToolStripMenuItem.Click
        gtavccheats.Show()
    End Sub
    Private Sub ForSanAndreasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForSanAndreasToolStripMenuItem.Click
        gtasacheats.Show()
    End Sub

    ''' <summary>
    ''' This address has no scheme, unlike the forum addresses above, and is passed to the browser
    ''' exactly as written.
    ''' </summary>
    Private Sub SearchOnlineDataBaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchOnlineDataBaseToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.launcherpage.example/cheats")
    End Sub

    Private Sub GetMoreOnlineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMoreOnlineToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.google.com")
    End Sub

    ''' <summary>
    ''' The offline and online read-me handlers share one Dialog8 instance. The title is set on
    ''' every click so that it shows which copy was loaded last, and the local file path goes
    ''' straight to the embedded browser.
    ''' </summary>
    Private Sub OfflineReadMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfflineReadMeToolStripMenuItem.Click
        Dialog8.Show()
        Dialog8.Text = "GTALauncher ReadMe"
        Dialog8.WebBrowser2.Navigate("C:\GTALauncher\ReadMe\readme.html")
    End Sub

    ''' <summary>
    ''' Visual Basic identifiers ignore case, so webBrowser2 here refers to the same control as
    ''' WebBrowser2 in the offline handler.
    ''' </summary>
    Private Sub OnlineReadMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineReadMeToolStripMenuItem.Click
        Dialog8.Show()
        Dialog8.Text = "GTALauncher ReadMe - Online Version"
        Dialog8.webBrowser2.Navigate("www.launcherpage.example/gtalauncher/readme.html")
    End Sub
    ''' <summary>
    ''' This uses the same shared Form2 browser as the forum links, so it replaces the page that
    ''' window was showing.
    ''' </summary>
    Private Sub VisitJarjarsGTAPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitJarjarsGTAPageToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.launcherpage.example")
    End Sub

    ''' <summary>
    ''' MsgBox is modal and blocks the menu until the user closes it. The Information style gives
    ''' the box its information icon.
    ''' </summary>
    Private Sub EMailMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMailMeToolStripMenuItem.Click
        MsgBox("You can e-mail me at author@launcherpage.example", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' This is the same modal information box as the e-mail entry, with only the message text
    ''' changed.
    ''' </summary>
    Private Sub TalkToMeOnMSNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TalkToMeOnMSNToolStripMenuItem.Click
        MsgBox("You can talk to me on MSN Messenger by adding me to your Contact List, my MSN Messenger contact address is messenger@launcherpage.example", MsgBoxStyle.Information)
    End Sub

    Private Sub MicroCalendarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicroCalendarToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Form6 and Form9 are shown non-modally as default instances, so clicking either entry again
    ''' brings back the same form rather than creating a new one.
    ''' </summary>
    Private Sub SearchableCalendarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchableCalendarToolStripMenuItem.Click
        Form6.Show()
    End Sub

    Private Sub MicroCalendarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicroCalendarToolStripMenuItem1.Click
        Form9.Show()
    End Sub

    Private Sub ExploreGTAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Explorer1.Show()
    End Sub
End Class
