''' <summary>
''' Opens the computer and game status forms from the main menu and checks what their labels show on
''' load and after each of their two refresh controls. Labels are blanked, or game files are placed,
''' between refreshes, so each assertion proves that the refresh itself rewrote them. The game
''' checks rely on Ui.PlaceUnderItsVeryName, which creates an empty file named after the whole C:\
''' path in the test's working directory.
''' </summary>
Public Class StatusTests
    <Fact>
    Public Sub ComputerStatusFillsItsLabelsOnLoadAndOnRefresh()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.ComputerStatusToolStripMenuItem.PerformClick()
                   Dim status = Ui.OpenForm(Of GTALauncher.Form4)()
                   Assert.Equal(Environment.MachineName, status.computerNameLabel.Text)
                   Assert.True(status.drivesDataGridView.Rows.Count > 0)
                   ' Both the Refreshinfo button and the Refresh menu item are tried, and clearing
                   ' the labels first shows that each one refills them.
                   For Each refresh As Action In {Sub() status.Refreshinfo.PerformClick(), Sub() status.RefreshToolStripMenuItem.PerformClick()}
                       status.computerNameLabel.Text = ""
                       status.OSFullName.Text = ""
                       refresh()
                       Assert.Equal(Environment.MachineName, status.computerNameLabel.Text)
                       Assert.NotEqual("", status.OSFullName.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ComputerStatusAndItsAboutOpenAgainOnceClosed()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.ComputerStatusToolStripMenuItem.PerformClick()
                   ' Closing disposes the form, so the second click must show a new Form4 rather
                   ' than reuse the old one; the same holds for its About box.
                   Ui.OpenForm(Of GTALauncher.Form4)().Close()
                   menu.ComputerStatusToolStripMenuItem.PerformClick()
                   Dim status = Ui.OpenForm(Of GTALauncher.Form4)()
                   Assert.NotNull(status)
                   status.AboutToolStripMenuItem.PerformClick()
                   Ui.OpenForm(Of GTALauncher.AboutBox1)().Close()
                   status.AboutToolStripMenuItem.PerformClick()
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.AboutBox1)())
               End Sub)
    End Sub

    <Fact>
    Public Sub GameStatusShowsEachGameOnLoadAndOnRefresh()
        Ui.Run(Sub()
                   Dim rows = Function(status As GTALauncher.gamestatus) {status.gta3installedlabel.Text, status.gta3launchconfig.Text, status.vcinstalledlabel.Text, status.vcconfiglabel.Text, status.sainstalledlabel.Text, status.saconfiglabel.Text}
                   Ui.PlaceUnderItsVeryName("C:\Program Files\Rockstar Games\GTA3\gta3.exe")
                   Ui.Forms.SplashScreen1.GameStatusToolStripMenuItem.PerformClick()
                   Dim shown = Ui.OpenForm(Of GTALauncher.gamestatus)()
                   ' Only gta3.exe exists, so only GTA3 reads Yes for installed and none has a
                   ' launch config; installed shows in green and missing in red.
                   Assert.Equal({"Yes", "No", "No", "No", "No", "No"}, rows(shown))
                   Assert.Equal(Color.Green, shown.gta3installedlabel.ForeColor)
                   Assert.Equal(Color.Red, shown.vcinstalledlabel.ForeColor)

                   ' A gta-vc.exe under C:\GTALauncher\exe's turns the Vice City config label to
                   ' Yes while its installed label stays No.
                   Ui.PlaceUnderItsVeryName("C:\GTALauncher\exe's\gtavc\gta-vc.exe")
                   shown.Refreshinfo.PerformClick()
                   Assert.Equal({"Yes", "No", "No", "Yes", "No", "No"}, rows(shown))

                   Ui.PlaceUnderItsVeryName("C:\Program Files\Rockstar Games\GTA San Andreas\gta_sa.exe")
                   shown.RefreshToolStripMenuItem.PerformClick()
                   Assert.Equal({"Yes", "No", "No", "Yes", "Yes", "No"}, rows(shown))
               End Sub)
    End Sub
End Class
