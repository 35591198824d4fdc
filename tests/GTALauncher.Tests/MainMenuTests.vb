''' <summary>
''' Drives SplashScreen1's menu and the forms it opens, with each scenario inside Ui.Run. Launch
''' items are checked by giving Ui.MarkingProgram the path a setting or fixed location holds,
''' clicking the item, and asserting that Ui.Appears finds the returned mark. Other tests cover
''' start-up flow, station locking and passwords, hiding the window, backups, the memo, the image
''' viewer and version text. Exit is tested in a separate process running Child, since Exit ends the
''' process.
''' </summary>
Public Class MainMenuTests
    <Fact>
    Public Sub TheStartShowsTheVersionAndOpensTheWizardWithoutTheStartupFile()
        Ui.Run(Sub()
                   Dim splash = Ui.Forms.SplashScreen1
                   splash.Show()
                   ' The wizard is waited for, not checked at once, so the start sequence may open
                   ' it after Show has returned.
                   Ui.WaitFor(Function() Ui.OpenForm(Of GTALauncher.Dialog9)() IsNot Nothing)
                   Dim version = Reflection.Assembly.GetEntryAssembly().GetName().Version
                   ' The minor part is padded to two digits, so version 1.5 reads "Version 1.05".
                   Assert.Equal(String.Format("Version {0}.{1:00}", version.Major, version.Minor), splash.Version.Text)
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.Dialog9)())
                   ' While the wizard is up, the tray icon stays hidden.
                   Assert.False(splash.NotifyIcon1.Visible)
               End Sub)
        Ui.Run(Sub()
                   ' With the startup file present, the start must skip the wizard.
                   Ui.PlaceUnderItsVeryName("C:\GTALauncher\config\startup\startup-config.gtal")
                   ' With help off, the start must hide the Help item.
                   Ui.Settings.help = False
                   Dim splash = Ui.Forms.SplashScreen1
                   splash.Show()
                   Ui.WaitFor(Function() Not splash.HelpToolStripMenuItem.Available)
                   Assert.Null(Ui.OpenForm(Of GTALauncher.Dialog9)())
                   Assert.Null(Ui.OpenForm(Of GTALauncher.LoginForm1)())
                   Assert.True(splash.NotifyIcon1.Visible)
                   Assert.False(splash.HelpToolStripMenuItem.Available)
               End Sub)
        Ui.Run(Sub()
                   Ui.PlaceUnderItsVeryName("C:\GTALauncher\config\startup\startup-config.gtal")
                   ' A stored password makes the start ask for it in LoginForm1, and the tray icon
                   ' stays hidden until the right one is given.
                   Ui.Settings.password = "secret"
                   Ui.Forms.SplashScreen1.Show()
                   Ui.WaitFor(Function() Ui.OpenForm(Of GTALauncher.LoginForm1)() IsNot Nothing)
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.LoginForm1)())
                   Assert.False(Ui.Forms.SplashScreen1.NotifyIcon1.Visible)
                   Ui.Forms.LoginForm1.PasswordTextBox.Text = "secret"
                   Ui.Forms.LoginForm1.OK.PerformClick()
                   ' After the correct login, the window is made viewable. LoginForm1 must then be
                   ' closed and the tray icon shown.
                   Ui.Forms.SplashScreen1.MakeViewableToolStripMenuItem.PerformClick()
                   Ui.Forms.SplashScreen1.MainLayoutPanel.Refresh()
                   Assert.Null(Ui.OpenForm(Of GTALauncher.LoginForm1)())
                   Assert.True(Ui.Forms.SplashScreen1.NotifyIcon1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub LaunchGTA3RunsTheConfiguredPath()
        Ui.Run(Sub()
                   Ui.Settings.gta3exelocation = IO.Path.GetFullPath("gta3.sh")
                   ' Each launch test prepares a program at exactly the configured path.
                   ' Ui.Appears then shows whether the item ran that path.
                   Dim mark = Ui.MarkingProgram(Ui.Settings.gta3exelocation)
                   Ui.Forms.SplashScreen1.LoadGTA3ToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Appears(mark))
               End Sub)
    End Sub

    <Fact>
    Public Sub LaunchSanAndreasRunsTheConfiguredPath()
        Ui.Run(Sub()
                   Ui.Settings.gtasaexeloc = IO.Path.GetFullPath("gta_sa.sh")
                   Dim mark = Ui.MarkingProgram(Ui.Settings.gtasaexeloc)
                   Ui.Forms.SplashScreen1.SALaunchTool.PerformClick()
                   Assert.True(Ui.Appears(mark))
               End Sub)
    End Sub

    <Fact>
    Public Sub MultiLaunch1RunsItsProgram()
        Ui.Run(Sub()
                   Ui.Settings.multilaunch1 = IO.Path.GetFullPath("editor.sh")
                   Dim mark = Ui.MarkingProgram(Ui.Settings.multilaunch1)
                   ' MultiLaunch1ToolStripMenuItem runs the program stored in slot 1, the path
                   ' that the multilaunch form saves in multilaunch1.
                   Ui.Forms.SplashScreen1.MultiLaunch1ToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Appears(mark))
               End Sub)
    End Sub

    <Fact>
    Public Sub LockStationLocksAndUnlocksTheMenus()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   ' With no password set, the first click locks the station: the caption becomes
                   ' "Unlock Station" and Extras and LoadGTA3 are disabled. A second click unlocks
                   ' it.
                   menu.LockStationToolStripMenuItem.PerformClick()
                   Assert.Equal("Unlock Station", menu.LockStationToolStripMenuItem.Text)
                   Assert.False(menu.ExtrasToolStripMenuItem.Enabled)
                   Assert.False(menu.LoadGTA3ToolStripMenuItem.Enabled)
                   menu.LockStationToolStripMenuItem.PerformClick()
                   Assert.Equal("Lock Station", menu.LockStationToolStripMenuItem.Text)
                   Assert.True(menu.ExtrasToolStripMenuItem.Enabled)
                   Assert.True(menu.LoadGTA3ToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithAPasswordLoginForm3UnlocksOnlyOnTheRightOne()
        Ui.Run(Sub()
                   Ui.Settings.password = "secret"
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.LockStationToolStripMenuItem.PerformClick()
                   ' With a password, the second click does not unlock straight away. It asks in
                   ' LoginForm3 and hides the tray icon while asking.
                   menu.LockStationToolStripMenuItem.PerformClick()
                   Assert.False(menu.NotifyIcon1.Visible)
                   Using dialogs As New Dialogs()
                       Ui.Forms.LoginForm3.PasswordTextBox.Text = "guess"
                       ' A wrong password shows one message, leaves the menus locked and brings
                       ' the tray icon back.
                       Ui.Forms.LoginForm3.OK.PerformClick()
                       Assert.Single(dialogs.Messages)
                   End Using
                   Assert.False(menu.ExtrasToolStripMenuItem.Enabled)
                   Assert.True(menu.NotifyIcon1.Visible)

                   ' The station is still locked, so this click asks for the password again.
                   menu.LockStationToolStripMenuItem.PerformClick()
                   Ui.Forms.LoginForm3.PasswordTextBox.Text = "secret"
                   Ui.Forms.LoginForm3.OK.PerformClick()
                   Assert.True(menu.ExtrasToolStripMenuItem.Enabled)
                   Assert.Equal("Lock Station", menu.LockStationToolStripMenuItem.Text)
                   Assert.True(menu.NotifyIcon1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheRightPasswordAtStartShowsTheTrayIcon()
        Ui.Run(Sub()
                   Ui.Settings.password = "secret"
                   Dim menu = Ui.Forms.SplashScreen1
                   ' The icon is hidden first, so the test can see that Cancel leaves it hidden
                   ' and that only the right password turns it on.
                   menu.NotifyIcon1.Visible = False
                   Ui.Forms.LoginForm1.Show()
                   Ui.Forms.LoginForm1.Cancel.PerformClick()
                   Assert.False(menu.NotifyIcon1.Visible)
                   Ui.Forms.LoginForm1.Show()
                   Ui.Forms.LoginForm1.PasswordTextBox.Text = "secret"
                   Ui.Forms.LoginForm1.OK.PerformClick()
                   Assert.True(menu.NotifyIcon1.Visible)
                   Assert.Null(Ui.OpenForm(Of GTALauncher.LoginForm1)())
               End Sub)
    End Sub

    <Fact>
    Public Sub HideWindowAndMakeViewable()
        Ui.Run(Sub()
                   Dim splash = Ui.Forms.SplashScreen1
                   splash.Show()
                   ' Button1 hides the window in the same way as the Hide item. The tray icon
                   ' stays visible so the window can be restored.
                   splash.Button1.PerformClick()
                   Assert.False(splash.Visible)
                   splash.MakeViewableToolStripMenuItem.PerformClick()
                   Assert.True(splash.Visible)
                   splash.HideToolStripMenuItem.PerformClick()
                   Assert.False(splash.Visible)
                   Assert.True(splash.NotifyIcon1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ALinksItemOpensTheBrowser()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.GTAForumsToolStripMenuItem.PerformClick()
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.Form2)())
               End Sub)
    End Sub

    <Fact>
    Public Sub BackupForGTA3CopiesTheSavesAndSaysWhenThereAreNone()
        Ui.Run(Sub()
                   Dim saves = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "GTA3 User Files")
                   ' Deleting the save folder lets the first backup find no saves. That backup
                   ' must report this and must not create the backup folder.
                   If IO.Directory.Exists(saves) Then IO.Directory.Delete(saves, True)
                   Ui.Forms.SplashScreen1.ForGTA3ToolStripMenuItem.PerformClick()
                   Using dialogs As New Dialogs()
                       Ui.Forms.GTA3BSaves.Button1.PerformClick()
                       Assert.StartsWith("No saves", dialogs.Messages.Single())
                   End Using
                   Assert.False(IO.Directory.Exists("C:/GTALauncher/backups/gta3"))

                   IO.Directory.CreateDirectory(saves)
                   ' A single save file must be copied into C:\GTALauncher\backups\gta3, and the
                   ' one message must name that folder.
                   IO.File.WriteAllText(IO.Path.Combine(saves, "GTA3sf1.b"), "save")
                   Using dialogs As New Dialogs()
                       Ui.Forms.GTA3BSaves.Button1.PerformClick()
                       Assert.Contains("C:\GTALauncher\backups\gta3", dialogs.Messages.Single())
                   End Using
                   Assert.Equal("save", IO.File.ReadAllText("C:/GTALauncher/backups/gta3/GTA3sf1.b"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AMemoSavedIsThereOnTheNextOpen()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.MemoToolStripMenuItem.PerformClick()
                   Ui.Forms.Memo.TextBox1.Text = "buy the Vice City soundtrack"
                   Ui.Forms.Memo.Button1.PerformClick()
                   ' After Button1 and then Button2, the text must be stored, so that a fresh open
                   ' of the memo shows it.
                   Ui.Forms.Memo.Button2.PerformClick()
                   Ui.Forms.SplashScreen1.MemoToolStripMenuItem.PerformClick()
                   Assert.Equal("buy the Vice City soundtrack", Ui.OpenForm(Of GTALauncher.Memo)().TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheImageViewerShowsAPictureFile()
        Ui.Run(Sub()
                   Using picture As New Bitmap(40, 30)
                       picture.Save(IO.Path.GetFullPath("shot.png"), Imaging.ImageFormat.Png)
                   End Using
                   Ui.Forms.SplashScreen1.ImageViewerToolStripMenuItem.PerformClick()
                   ' The path is given as the answer to Form5's file prompt. The loaded picture
                   ' must keep its 40 by 30 size.
                   Using dialogs As New Dialogs(IO.Path.GetFullPath("shot.png"))
                       Ui.Forms.Form5.Button1.PerformClick()
                   End Using
                   Assert.Equal(New Size(40, 30), Ui.Forms.Form5.PictureBox1.Image.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub ImageConverterRunsTheAddOn()
        Ui.Run(Sub()
                   IO.Directory.CreateDirectory("C:/GTALauncher/add-ons")
                   ' The fixed add-on path is passed in both its slash and backslash spellings.
                   Dim mark = Ui.MarkingProgram("C:/GTALauncher/add-ons/imageconverter.exe", "C:\GTALauncher\add-ons\imageconverter.exe")
                   Ui.Forms.SplashScreen1.ImageConverterToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Appears(mark))
               End Sub)
    End Sub

    <Fact>
    Public Sub MediaCenterOpensWithItsFileSelectControl()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.MediaPlayerToolStripMenuItem.PerformClick()
                   ' AxSelectFile1 must be a direct child of Form10, not nested inside another
                   ' container.
                   Assert.Contains(Ui.OpenForm(Of GTALauncher.Form10)().AxSelectFile1, Ui.OpenForm(Of GTALauncher.Form10)().Controls.Cast(Of Control))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheUserInformationItemsOpenTheirDialogs()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.EULAToolStripMenuItem.PerformClick()
                   menu.DistrubutionToolStripMenuItem1.PerformClick()
                   menu.CopyrightToolStripMenuItem1.PerformClick()
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.Dialog5)())
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.Dialog6)())
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.Dialog7)())
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.IndexToolStripMenuItem.PerformClick()
                   Assert.Equal("Version " & Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString(), Ui.OpenForm(Of GTALauncher.AboutBox1)().LabelVersion.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        ' Child runs under mono in a process of its own. An exit code of 0 within 60000 ms means
        ' Exit ended the process, and 3 means the click returned.
        Using child = Process.Start(New ProcessStartInfo("mono", """" & GetType(Child).Assembly.Location & """") With {.UseShellExecute = False})
            Assert.True(child.WaitForExit(60000))
            Assert.Equal(0, child.ExitCode)
        End Using
    End Sub
End Class
