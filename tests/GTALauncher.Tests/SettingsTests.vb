Public Class SettingsTests
    <Fact>
    Public Sub ApplicationSettingsStoresTheGamePathsAndCancelStoresNothing()
        Ui.Run(Sub()
                   Ui.Forms.Configure_Screen.Show()
                   Ui.Forms.Configure_Screen.TextBox1.Text = "/games/gta3.exe"
                   Ui.Forms.Configure_Screen.TextBox2.Text = "/games/gta-vc.exe"
                   Ui.Forms.Configure_Screen.TextBox3.Text = "/games/gta_sa.exe"
                   Ui.Forms.Configure_Screen.OK_Button.PerformClick()
                   Assert.Equal({"/games/gta3.exe", "/games/gta-vc.exe", "/games/gta_sa.exe"}, {Ui.Settings.gta3exelocation, Ui.Settings.gtavcexeloc, Ui.Settings.gtasaexeloc})

                   Ui.Forms.Configure_Screen.Show()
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
                   Ui.Forms.multilaunch.Show()
                   Ui.Forms.multilaunch.TextBox1.Text = "/tools/one.exe"
                   Ui.Forms.multilaunch.TextBox4.Text = "/tools/four.exe"
                   Ui.Forms.multilaunch.TextBox5.Text = "Editor"
                   Ui.Forms.multilaunch.TextBox8.Text = "Mapper"
                   Ui.Forms.multilaunch.OK_Button.PerformClick()
                   Assert.Equal({"/tools/one.exe", "/tools/four.exe", "Editor", "Mapper"}, {Ui.Settings.multilaunch1, Ui.Settings.multilaunch4, Ui.Settings.multilaunch1name, Ui.Settings.multilaunch4name})
                   Assert.Equal({"Editor", "MultiLaunch2", "MultiLaunch3", "Mapper"}, {menu.MultiLaunch1ToolStripMenuItem.Text, menu.MultiLaunch1ToolStripMenuItem1.Text, menu.MultiLaunch1ToolStripMenuItem2.Text, menu.MultiLaunch1ToolStripMenuItem3.Text})
               End Sub)
    End Sub
End Class
