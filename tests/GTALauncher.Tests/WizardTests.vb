''' <summary>
''' Walks the configuration wizard, Dialog9. Apply (OK) writes the startup file under
''' C:/GTALauncher/config/startup, shows the tray icon and applies the settings to the menu items.
''' After that, Cancel finishes the wizard with a "Well done" message and disposes it. A second test
''' clicks each of the seven link labels in turn and checks that the matching settings screen opens.
''' </summary>
Public Class WizardTests
    <Fact>
    Public Sub ApplyWritesTheStartupFileShowsTheIconAndEnablesNext()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.ConfigurationWizardToolStripMenuItem.PerformClick()
                   Dim wizard = Ui.OpenForm(Of GTALauncher.Dialog9)()
                   Assert.False(Ui.Forms.SplashScreen1.NotifyIcon1.Visible)
                   Assert.False(wizard.Cancel_Button.Enabled)
                   ' Setting links to False beforehand means the hidden LinkToolStripMenuItem
                   ' shows that Apply carries the stored settings over to the menu.
                   Ui.Settings.links = False
                   wizard.OK_Button.PerformClick()
                   Assert.True(IO.File.Exists("C:/GTALauncher/config/startup/startup-config.gtal"))
                   Assert.True(Ui.Forms.SplashScreen1.NotifyIcon1.Visible)
                   Assert.False(Ui.Forms.SplashScreen1.LinkToolStripMenuItem.Available)
                   Using dialogs As New Dialogs()
                       wizard.Cancel_Button.PerformClick()
                       Assert.StartsWith("Well done", dialogs.Messages.Single())
                   End Using
                   Assert.True(wizard.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachLinkOpensItsScreen()
        Ui.Run(Sub()
                   Dim wizard = Ui.Forms.Dialog9
                   wizard.Show()
                   Dim links = {wizard.LinkLabel1, wizard.LinkLabel2, wizard.LinkLabel3, wizard.LinkLabel4, wizard.LinkLabel5, wizard.LinkLabel6, wizard.LinkLabel7}
                   Dim screens = {GetType(GTALauncher.Configure_Screen), GetType(GTALauncher.passwordprotection), GetType(GTALauncher.Dialog11), GetType(GTALauncher.menusettings), GetType(GTALauncher.multilaunch), GetType(GTALauncher.sawindowmode), GetType(GTALauncher.newfileswap)}
                   For i = 0 To 6
                       Dim screen = screens(i)
                       ' Ui.ClickLink raises the click by calling the protected OnLinkClicked with
                       ' the label's first link.
                       Ui.ClickLink(links(i))
                       Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) f.GetType() Is screen AndAlso Not f.InvokeRequired)
                   Next
               End Sub)
    End Sub
End Class
