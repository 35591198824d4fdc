' Serves as the launcher's menu hub: its handlers start the three games and four user-defined
' programs through Shell, using paths held in My.Settings. They also open the other forms through
' their default instances and point Form2's web browser at a chosen site. MainLayoutPanel's Paint
' handler writes the settings back onto the menus as visibility, captions and icons, then asks for
' the password and checks for the startup config file. Locking is a two-state toggle kept in the
' lock item's own text: locking disables a fixed set of menu items, and UnlockStation re-enables
' the same set. The file swap handler copies a configured file into the data folder of the game
' the user names.
Partial Public NotInheritable Class SplashScreen1
    Inherits System.Windows.Forms.Form

#Region " context menus "
   
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label's designer text is used as a format string, so its {0} and {1} placeholders
        ' get the major and minor version. For example, "Version {0}.{1}" with version 2.3 becomes
        ' "Version 2.3". The placeholders are gone after this line, so the formatting works only
        ' once per form instance.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Copyright.Text = My.Application.Info.Copyright
    End Sub
    Private Sub LoadGTA3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadGTA3ToolStripMenuItem.Click
        ' Shell starts the program stored in the setting and returns at once without waiting for
        ' it. The three game launch items depend on these three path settings, and the file swap
        ' also uses them to find each game's folder.
        Shell(My.Settings.gta3exelocation, AppWinStyle.NormalFocus)
    End Sub

    Private Sub LaunchVCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaunchVCToolStripMenuItem.Click
        Shell(My.Settings.gtavcexeloc, AppWinStyle.NormalFocus)
    End Sub

    Private Sub LaunchSAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALaunchTool.Click
        Shell(My.Settings.gtasaexeloc, AppWinStyle.NormalFocus)
    End Sub

    Private Sub BrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowserToolStripMenuItem.Click
        ' The default instance of Form2 is created on first use. The link items below reuse this
        ' same browser window.
        Form2.Show()
    End Sub

    Private Sub MakeViewableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakeViewableToolStripMenuItem.Click
        ' This brings the form back after Hide or Button1 has set Visible to False.
        Me.Show()
    End Sub

    Private Sub HideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem.Click
        ' Hiding rather than closing keeps this instance and its components alive, so Make
        ' Viewable can show it again.
        Me.Visible = False
    End Sub

    Private Sub ForGTA3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForGTA3ToolStripMenuItem.Click
       GTA3BSaves.Show()
    End Sub

    Private Sub ForGTAVCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForGTAVCToolStripMenuItem.Click
       GTAVCBSaves.Show()
    End Sub

    Private Sub ForGTASAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForGTASAToolStripMenuItem.Click
        GTASABSaves.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This does the same as the Hide menu item.
        Me.Visible = False
    End Sub

    Private Sub ConfigureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Configure_Screen.Show()
    End Sub

    Private Sub ConfigureToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureToolStripMenuItem.Click

    End Sub
    Private Sub MemoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoToolStripMenuItem.Click
        Memo.Show()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AboutBox1.Show()
    End Sub

    Private Sub ReadMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadMeToolStripMenuItem.Click



    End Sub

    Private Sub EULAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EULAToolStripMenuItem.Click

        ' These three dialogs, one per menu item, are shown modeless, so the menu stays usable
        ' while they are open.
        Dialog5.Show()

    End Sub

    Private Sub DistrubutionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DistrubutionToolStripMenuItem1.Click
        Dialog6.Show()

    End Sub

    Private Sub CopyrightToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyrightToolStripMenuItem1.Click
        Dialog7.Show()

    End Sub

    ''' <summary>
    ''' End stops the whole program at once; forms' closing events do not run and nothing is saved
    ''' on the way out.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub PatrickWGTAModdingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatrickWGTAModdingToolStripMenuItem.Click
        ' Show comes first so the browser window is visible. Navigate then loads the page into
        ' that same default instance, replacing whatever it showed.
        Form2.Show()
        Form2.webBrowser1.Navigate("http://modding-page.example/")

    End Sub
    Private Sub JarjarsGTAPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JarjarsGTAPageToolStripMenuItem.Click
        Form2.Show()
        ' Addresses without a scheme are passed to Navigate exactly as written; only some link
        ' items include one.
        Form2.webBrowser1.Navigate("www.fan-page-one.example")

    End Sub
    Private Sub StevemsGTAPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StevemsGTAPageToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.fan-page-two.example")

    End Sub
    Private Sub OcramsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OcramsToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://fan-page-three.example/")

    End Sub
    Private Sub GTAForumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAForumsToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.gtaforums.com")


    End Sub
    Private Sub GTAGARAGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAGARAGToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.gtagarage.com")

    End Sub
    Private Sub GTAToolsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAToolsToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.gtatools.com")

    End Sub
    Private Sub GTADownloadscomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTADownloadscomToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.gta-downloads.com")

    End Sub
    Private Sub GTAmodsdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAmodsdeToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.gta-mods.de")
    End Sub
    Private Sub GTAActioncomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAActioncomToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.gta-action.com")

    End Sub

    Private Sub MainPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPageToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("www.gtanet.com")
    End Sub

    Private Sub GTA3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTA3ToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gta3.com/")
    End Sub

    Private Sub GTAViceCityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAViceCityToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtavice.com/")
    End Sub

    Private Sub GTASanAnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTASanAnToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtasanandreas.net/")
    End Sub

    Private Sub GTALCSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTALCSToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtalibertycitystories.net/")
    End Sub

    Private Sub GTA4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTA4ToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gta4.net/")
    End Sub

    ''' <summary>
    ''' The item's caption is the lock state: "Unlock Station" means the menus are currently locked.
    ''' A click while locked unlocks, and a click while unlocked locks.
    ''' </summary>
    Private Sub LockStationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockStationToolStripMenuItem.Click
        If LockStationToolStripMenuItem.Text = "Unlock Station" Then

            ' On a String, = Nothing is true for both Nothing and an empty string. So when no
            ' password is stored, the click unlocks at once with no prompt.
            If My.Settings.password = Nothing Then
                UnlockStation()
              Else
                ' When a password exists, unlocking waits for the login form, and the tray icon is
                ' hidden while that form is up.
                LoginForm3.Show()
                NotifyIcon1.Visible = False
            End If
        Else
            ' Changing the caption first flips the state, so the next click takes the unlock
            ' branch.
            LockStationToolStripMenuItem.Text = "Unlock Station"
            LockStationToolStripMenuItem.Image = My.Resources.locko
            ' Locking disables these eleven items. The lock item itself stays enabled, because it
            ' is the only way back. UnlockStation must re-enable exactly this list, so add or
            ' remove items in both places together.
            LoadGTA3ToolStripMenuItem.Enabled = False
            LaunchVCToolStripMenuItem.Enabled = False
            SALaunchTool.Enabled = False
            ExitToolStripMenuItem.Enabled = False
            ExtrasToolStripMenuItem.Enabled = False
            LinkToolStripMenuItem.Enabled = False
            HelpToolStripMenuItem.Enabled = False
            ConfigureToolStripMenuItem.Enabled = False
            LaunchToolToolStripMenuItem.Enabled = False
            NewFileswapToolStripMenuItem1.Enabled = False
            MultiLaunchToolStripMenuItem1.Enabled = False
            LockStationToolStripMenuItem.ToolTipText = "Unlock Icons and Menus"
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the station: LoginForm3 runs this too once the right password is given.
    ''' </summary>
    Friend Sub UnlockStation()
        LockStationToolStripMenuItem.Image = My.Resources.locko
        ' Setting the caption back to "Lock Station" returns the click handler to its locking
        ' branch.
        LockStationToolStripMenuItem.Text = "Lock Station"

        ' These are the same eleven items that locking disables, in the same order.
        LoadGTA3ToolStripMenuItem.Enabled = True
        LaunchVCToolStripMenuItem.Enabled = True
        SALaunchTool.Enabled = True
        ExitToolStripMenuItem.Enabled = True
        ExtrasToolStripMenuItem.Enabled = True
        LinkToolStripMenuItem.Enabled = True
        HelpToolStripMenuItem.Enabled = True
        ConfigureToolStripMenuItem.Enabled = True
        LaunchToolToolStripMenuItem.Enabled = True
        NewFileswapToolStripMenuItem1.Enabled = True
        MultiLaunchToolStripMenuItem1.Enabled = True
        LockStationToolStripMenuItem.ToolTipText = "Lock Icons and Menus"
    End Sub

#End Region
    ''' <summary>
    ''' This runs on every repaint of the panel, not just once. Each repaint copies the current
    ''' settings onto the menus, so changes saved elsewhere appear at the next paint. The password
    ''' and startup-file checks below also run on each paint.
    ''' </summary>
    Private Sub MainLayoutPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MainLayoutPanel.Paint
        ' Each block copies one Boolean setting straight onto one item's Visible property. Setting
        ' names such as lanuchgtasavis must match the settings file exactly as spelled.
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
        ' separator3 is the separator above Configure.
        If My.Settings.separator3 = True Then
            ' A separator can be hidden on its own, independently of the items around it.
            ToolStripSeparator2.Visible = True
        Else
            ToolStripSeparator2.Visible = False
        End If
        If My.Settings.configure = True Then
            ConfigureToolStripMenuItem.Visible = True
        Else
            ConfigureToolStripMenuItem.Visible = False
        End If
        ' Each of the ten file swap items takes its caption from its matching fileswapname
        ' setting, 1 through 10 in order.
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
        ' Only the exact value "gta3_1" picks the gta3_0 image. Any other value, including an
        ' empty one, falls back to icon42. The same five GTA3 items change together, and the Vice
        ' City and San Andreas blocks follow the same pattern.
        If My.Settings.gta3icon = "gta3_1" Then
            ToolStripMenuItem14.Image = My.Resources.gta3_0
            ToolStripMenuItem6.Image = My.Resources.gta3_0
            ForGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            LoadGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            ForGTA3ToolStripMenuItem1.Image = My.Resources.gta3_0
        Else
            ToolStripMenuItem14.Image = My.Resources.icon42
            ToolStripMenuItem6.Image = My.Resources.icon42
            ForGTA3ToolStripMenuItem.Image = My.Resources.icon42
            LoadGTA3ToolStripMenuItem.Image = My.Resources.icon42
            ForGTA3ToolStripMenuItem1.Image = My.Resources.icon42
        End If
        If My.Settings.gtavcicon = "gtavc_1" Then
            ToolStripMenuItem15.Image = My.Resources.gta_vc_0
            ToolStripMenuItem7.Image = My.Resources.gta_vc_0
            ForGTAVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            LaunchVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            ForViceCityToolStripMenuItem.Image = My.Resources.gta_vc_0
        Else
            ToolStripMenuItem15.Image = My.Resources.icon41
            ToolStripMenuItem7.Image = My.Resources.icon41
            ForGTAVCToolStripMenuItem.Image = My.Resources.icon41
            ForViceCityToolStripMenuItem.Image = My.Resources.icon41
            LaunchVCToolStripMenuItem.Image = My.Resources.icon41
        End If
        If My.Settings.gtasaicon = "gtasa_1" Then
            ToolStripMenuItem16.Image = My.Resources.gta_sa_0
            ToolStripMenuItem8.Image = My.Resources.gta_sa_0
            ForGTASAToolStripMenuItem.Image = My.Resources.gta_sa_0
            SALaunchTool.Image = My.Resources.gta_sa_0
            ForSanAndreasToolStripMenuItem.Image = My.Resources.gta_sa_0
        Else
            ToolStripMenuItem16.Image = My.Resources.icon43
            ToolStripMenuItem8.Image = My.Resources.icon43
            ForGTASAToolStripMenuItem.Image = My.Resources.icon43
            SALaunchTool.Image = My.Resources.icon43
            ForSanAndreasToolStripMenuItem.Image = My.Resources.icon43
        End If
        ' An empty or missing password hides the remove-password item and skips the login
        ' entirely.
        If My.Settings.password = Nothing Then
            RemovePasswordToolStripMenuItem.Visible = False
        Else
            ' The login is asked once a run: a closed login form leaves m_LoginForm1 set, so a
            ' later repaint does not ask again.
            If My.Forms.m_LoginForm1 Is Nothing Then
                LoginForm1.Show()
                NotifyIcon1.Visible = False
            End If
            RemovePasswordToolStripMenuItem.Visible = True
        End If
        Dim ExistenceFileCheck As Boolean
        ' Whether this fixed-path file exists decides if the launcher counts as configured. If it
        ' is missing, a warning balloon is shown, the setup dialog Dialog9 opens and the tray icon
        ' is hidden; this happens on every paint until the file exists.
        ExistenceFileCheck = My.Computer.FileSystem.FileExists("C:\GTALauncher\config\startup\startup-config.gtal")
        ' ShowBalloonTip takes its timeout in milliseconds.
        Dim timeout As Integer = 100
        If ExistenceFileCheck = True Then
            NotifyIcon1.ShowBalloonTip(timeout, "GTALauncher Ready...", "GTALauncher is running.", ToolTipIcon.Info)
        Else
            NotifyIcon1.ShowBalloonTip(timeout, "WARNING", "GTALauncher must be configured before you start using it. This will only take a few minutes...", ToolTipIcon.Warning)
            Dialog9.Show()
            NotifyIcon1.Visible = False
        End If
        ' Each of the four multi-launch items gets its caption from its matching name setting.
        ' Their click handlers below launch the matching path settings multilaunch1 through
        ' multilaunch4.
        MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name
    End Sub

    ''' <summary>
    ''' Opening fires each time the menu is about to show, so these tooltips are rewritten every
    ''' time. This includes the lock item's tooltip, which replaces the "Unlock Icons and Menus"
    ''' text set when locking.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        LoadGTA3ToolStripMenuItem.ToolTipText = "Launch Grand Theft Auto 3"
        LaunchVCToolStripMenuItem.ToolTipText = "Launch Grand Theft Auto Vice City"
        SALaunchTool.ToolTipText = "Launch Grand Theft Auto San Andreas"
        ExitToolStripMenuItem.ToolTipText = "Exit GTALauncher"
        ExtrasToolStripMenuItem.ToolTipText = "Extra Features"
        ConfigureToolStripMenuItem.ToolTipText = "Configure GTALauncher to your wants and needs..."
        LockStationToolStripMenuItem.ToolTipText = "Lock Icons and Menus"
    End Sub

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        ' The Index item opens the same AboutBox1 as the help button handler.
        AboutBox1.Show()
    End Sub
    Private Sub ExtraLaunchesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Copyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copyright.Click

    End Sub
    Private Sub ComputerStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerStatusToolStripMenuItem.Click
        ' m_Form4 is the field behind the default instance and is Nothing until that instance is
        ' first created. A closed window leaves it set to a disposed form, so Form4 is shown in
        ' either case.
        If My.Forms.m_Form4 Is Nothing OrElse My.Forms.m_Form4.IsDisposed Then
            Form4.Show()
        End If
    End Sub
    Private Sub GameStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameStatusToolStripMenuItem.Click
        ' The form is shown without the existence check used for Form4 above.
        gamestatus.Show()
    End Sub
    Private Sub SpalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpalToolStripMenuItem.Click

    End Sub
    Private Sub PlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Computer.Audio.Play("C:\GTALauncher\audio\sa\sa_theme_song.wav", AudioPlayMode.WaitToComplete)

    End Sub
    Private Sub ExtrasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtrasToolStripMenuItem.Click


    End Sub
    Private Sub GTAMediaPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MultiLaunch1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiLaunch1ToolStripMenuItem.Click
        ' A menu item's caption and its Shell path come from separate settings (multilaunch1name
        ' and multilaunch1), so they can disagree if only one is changed.
        Shell(My.Settings.multilaunch1, AppWinStyle.NormalFocus)
    End Sub

    Private Sub MultiLaunch1ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiLaunch1ToolStripMenuItem1.Click
        Shell(My.Settings.multilaunch2, AppWinStyle.NormalFocus)
    End Sub

    Private Sub MultiLaunch1ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiLaunch1ToolStripMenuItem2.Click
        Shell(My.Settings.multilaunch3, AppWinStyle.NormalFocus)
    End Sub

    Private Sub MultiLaunch1ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiLaunch1ToolStripMenuItem3.Click
        Shell(My.Settings.multilaunch4, AppWinStyle.NormalFocus)
    End Sub

    Private Sub ImageViewerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageViewerToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub ImageConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageConverterToolStripMenuItem.Click
        ' The image converter is started from a fixed install path, not from a setting.
        Shell("C:\GTALauncher\add-ons\imageconverter.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub MediaPlayerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaPlayerToolStripMenuItem.Click
        Form10.Show()
    End Sub

    Private Sub PasswordProtectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        passwordprotection.Show()
    End Sub

    Private Sub GameIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dialog11.Show()
    End Sub

    Private Sub CalendarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

   

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' This opens the same password form as PasswordProtectionToolStripMenuItem_Click;
        ' ToolStripMenuItem5 below likewise opens the same Dialog11 as the game icons handler.
        passwordprotection.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dialog11.Show()
    End Sub

    Private Sub GTAUniverseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAUniverseToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtauniverse.net")
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' The window-mode form for San Andreas is opened here. Its menu entry's visibility is
        ' controlled by sawmbutton_enabled in the Paint handler.
        sawindowmode.Show()
    End Sub


    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Configure_Screen.Show()
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        ' InputBox returns an empty string when the user cancels, which matches none of the
        ' choices below, so nothing is copied.
        Dim user_choice As String = InputBox("Which game is this mod for:")
        ' converts string to upper case
        user_choice = user_choice.ToUpper
        ' The three answer lists share no entry, so at most one copy runs. Any other answer copies
        ' nothing and shows no message.
        If user_choice = "GTA3" Or user_choice = "GTA 3" Then
            ' GetDirectoryName strips the exe name from the stored game path, so
            ' C:\Games\GTA3\gta3.exe gives C:\Games\GTA3, and the target becomes
            ' C:\Games\GTA3\data.
            MsgBox("Okay, files will be copied into " + IO.Path.GetDirectoryName(My.Settings.gta3exelocation) + "\data")
            ' The file keeps its name and replaces the one of that name in the game's data folder.
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap1, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) + "\data\" + IO.Path.GetFileName(My.Settings.fileswap1), True)
        End If
        If user_choice = "VICE CITY" Or user_choice = "GTAVC" Or user_choice = "VC" Then
            MsgBox("Okay, files will be copied into " + IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) + "\data")
            ' Vice City follows the same pattern, using the path in gtavcexeloc.
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap1, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) + "\data\" + IO.Path.GetFileName(My.Settings.fileswap1), True)
        End If
        If user_choice = "SA" Or user_choice = "GTASA" Or user_choice = "SAN ANDREAS" Or user_choice = "SAN AN" Then
            ' San Andreas is the one case that targets the data\script subfolder instead of data.
            MsgBox("Okay, files will be copied into " + IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) + "\data\script")
            ' The final True lets CopyFile overwrite an existing file of that name. A missing
            ' source file or a missing target folder makes the copy throw.
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap1, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) + "\data\script\" + IO.Path.GetFileName(My.Settings.fileswap1), True)
        End If
    End Sub

End Class
