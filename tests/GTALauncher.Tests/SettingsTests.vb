''' <summary>
''' Checks that each settings screen opened from the main menu writes its fields into My.Settings on
''' OK, leaves them alone on Cancel, and updates the main menu's items to match. Each test runs
''' inside Ui.Run, so settings start from their defaults and every form is new. Dialogs answers any
''' message box or file dialog that opens while it is alive. Screens that are not reached through
''' My.Forms are found with Ui.OpenForm after the menu click has shown them.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub ApplicationSettingsStoresTheGamePathsAndCancelStoresNothing()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.SettingsToolStripMenuItem.PerformClick()
                   Ui.Forms.Configure_Screen.TextBox1.Text = "/games/gta3.exe"
                   Ui.Forms.Configure_Screen.TextBox2.Text = "/games/gta-vc.exe"
                   Ui.Forms.Configure_Screen.TextBox3.Text = "/games/gta_sa.exe"
                   Ui.Forms.Configure_Screen.OK_Button.PerformClick()
                   Assert.Equal({"/games/gta3.exe", "/games/gta-vc.exe", "/games/gta_sa.exe"}, {Ui.Settings.gta3exelocation, Ui.Settings.gtavcexeloc, Ui.Settings.gtasaexeloc})

                   ' On reopening, TextBox2 shows the stored Vice City path, so the dialog loads
                   ' its fields from settings; the edit made before Cancel must not reach
                   ' gtavcexeloc.
                   Ui.Forms.SplashScreen1.SettingsToolStripMenuItem.PerformClick()
                   Assert.Equal("/games/gta-vc.exe", Ui.Forms.Configure_Screen.TextBox2.Text)
                   Ui.Forms.Configure_Screen.TextBox2.Text = "/elsewhere/gta-vc.exe"
                   Ui.Forms.Configure_Screen.Cancel_Button.PerformClick()
                   Assert.Equal("/games/gta-vc.exe", Ui.Settings.gtavcexeloc)
               End Sub)
    End Sub

    <Fact>
    Public Sub MultiLaunchStoresTheProgramsAndRenamesTheItems()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.ToolStripMenuItem1.PerformClick()
                   Ui.Forms.multilaunch.TextBox1.Text = "/tools/one.exe"
                   Ui.Forms.multilaunch.TextBox4.Text = "/tools/four.exe"
                   Ui.Forms.multilaunch.TextBox5.Text = "Editor"
                   Ui.Forms.multilaunch.TextBox8.Text = "Mapper"
                   Ui.Forms.multilaunch.OK_Button.PerformClick()
                   Assert.Equal({"/tools/one.exe", "/tools/four.exe", "Editor", "Mapper"}, {Ui.Settings.multilaunch1, Ui.Settings.multilaunch4, Ui.Settings.multilaunch1name, Ui.Settings.multilaunch4name})
                   ' Only items 1 and 4 were given names, and items 2 and 3 keep their default
                   ' captions MultiLaunch2 and MultiLaunch3, so a name box left empty leaves its
                   ' caption unchanged.
                   Assert.Equal({"Editor", "MultiLaunch2", "MultiLaunch3", "Mapper"}, {menu.MultiLaunch1ToolStripMenuItem.Text, menu.MultiLaunch1ToolStripMenuItem1.Text, menu.MultiLaunch1ToolStripMenuItem2.Text, menu.MultiLaunch1ToolStripMenuItem3.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowModeSettingsShowTheItemAndDisableHidesIt()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.ToolStripMenuItem2.PerformClick()
                   Dim settings = Ui.OpenForm(Of GTALauncher.sawindowmode)()
                   settings.TextBox4.Text = "/games/sa/window-mode.exe"
                   ' The single answer Nothing makes Dialogs cancel the file dialog that Button8
                   ' opens, and TextBox4 must keep the path typed into it before.
                   Using dialogs As New Dialogs(New String() {Nothing})
                       settings.Button8.PerformClick()
                   End Using
                   Assert.Equal("/games/sa/window-mode.exe", settings.TextBox4.Text)
                   settings.CheckBox1.Checked = True
                   settings.OK_Button.PerformClick()
                   Assert.Equal("/games/sa/window-mode.exe", Ui.Settings.sawindowmode_exe_loc)
                   Assert.True(menu.LaunchSanAndreasWindowModeToolStripMenuItem.Available)
                   ' Checking CheckBox2 clears sawmbutton_enabled at once, without any OK, but the
                   ' menu item only hides once the launcher is refreshed.
                   settings.CheckBox2.Checked = True
                   Assert.False(Ui.Settings.sawmbutton_enabled)
                   menu.RefreshGTALauncherToolStripMenuItem.PerformClick()
                   Assert.False(menu.LaunchSanAndreasWindowModeToolStripMenuItem.Available)
               End Sub)
    End Sub

    <Fact>
    Public Sub PasswordProtectionRefusesAnEmptyEntryStoresAndChangesThePassword()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.ToolStripMenuItem4.PerformClick()
                   Dim protection = Ui.OpenForm(Of GTALauncher.passwordprotection)()
                   ' TextBox2, the box for the current password, stays hidden while no password is
                   ' stored.
                   Assert.False(protection.TextBox2.Visible)
                   Using dialogs As New Dialogs()
                       ' Pressing OK with TextBox1 empty must bring up exactly one message, which
                       ' starts with "You have not typed in a password".
                       protection.OK_Button.PerformClick()
                       Assert.StartsWith("You have not typed in a password", dialogs.Messages.Single())
                   End Using
                   protection.TextBox1.Text = "secret"
                   protection.OK_Button.PerformClick()
                   Assert.Equal("secret", Ui.Settings.password)
                   ' Closing disposes the dialog, so the next OpenForm finds the newly shown one
                   ' rather than this one.
                   protection.Close()

                   ' With a password stored, the dialog shows TextBox2, and the change goes
                   ' through when the old password is typed there.
                   menu.ToolStripMenuItem4.PerformClick()
                   protection = Ui.OpenForm(Of GTALauncher.passwordprotection)()
                   Assert.True(protection.TextBox2.Visible)
                   protection.TextBox2.Text = "secret"
                   protection.TextBox1.Text = "newer"
                   protection.OK_Button.PerformClick()
                   Assert.Equal("newer", Ui.Settings.password)
               End Sub)
    End Sub

    <Fact>
    Public Sub RemovePasswordNeedsTheCurrentOne()
        Ui.Run(Sub()
                   Ui.Settings.password = "secret"
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.RemovePasswordToolStripMenuItem.PerformClick()
                   ' A wrong guess brings up one message and leaves the password as it was.
                   Ui.Forms.Dialog12.TextBox2.Text = "guess"
                   Using dialogs As New Dialogs()
                       Ui.Forms.Dialog12.OK_Button.PerformClick()
                       Assert.Single(dialogs.Messages)
                   End Using
                   Assert.Equal("secret", Ui.Settings.password)

                   menu.RemovePasswordToolStripMenuItem.PerformClick()
                   Ui.Forms.Dialog12.TextBox2.Text = "secret"
                   Ui.Forms.Dialog12.OK_Button.PerformClick()
                   ' The right password sets the setting to Nothing and hides the Remove Password
                   ' item.
                   Assert.Null(Ui.Settings.password)
                   Assert.False(menu.RemovePasswordToolStripMenuItem.Available)
               End Sub)
    End Sub

    <Fact>
    Public Sub GameIconsStoresTheChoiceAndPutsItsImageOnTheItems()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   ' The images are cleared first, so the NotNull checks below prove that OK sets
                   ' them.
                   menu.LoadGTA3ToolStripMenuItem.Image = Nothing
                   menu.SALaunchTool.Image = Nothing
                   menu.ToolStripMenuItem5.PerformClick()
                   Dim icons = Ui.OpenForm(Of GTALauncher.Dialog11)()
                   ' RadioButton1 is checked by default. Picking RadioButton2 changes only the
                   ' GTA3 icon, to gta3_2, while Vice City and San Andreas keep their _1 icons.
                   Assert.True(icons.RadioButton1.Checked)
                   icons.RadioButton2.Checked = True
                   icons.OK_Button.PerformClick()
                   Assert.Equal({"gta3_2", "gtavc_1", "gtasa_1"}, {Ui.Settings.gta3icon, Ui.Settings.gtavcicon, Ui.Settings.gtasaicon})
                   Assert.NotNull(menu.LoadGTA3ToolStripMenuItem.Image)
                   Assert.NotNull(menu.SALaunchTool.Image)

                   ' On reopening, RadioButton2 is checked, so the dialog reads the stored choice
                   ' back.
                   menu.ToolStripMenuItem5.PerformClick()
                   Assert.True(Ui.OpenForm(Of GTALauncher.Dialog11)().RadioButton2.Checked)
               End Sub)
    End Sub
End Class
