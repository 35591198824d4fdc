''' <summary>
''' Drives the launcher's main menu inside Ui.Run, which gives each test fresh forms and default
''' settings, by clicking menu items and dialog buttons and then checking the stored settings and
''' which menu items are available.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub MenusStoresTheBoxesAndShowsOrHidesTheItems()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.MenusToolStripMenuItem.PerformClick()
                   Ui.Forms.menusettings.CheckBox7.Checked = False
                   Ui.Forms.menusettings.OK_Button.PerformClick()
                   Assert.False(Ui.Settings.extras)
                   Assert.False(menu.ExtrasToolStripMenuItem.Available)
                   Assert.True(menu.HelpToolStripMenuItem.Available)

                   ' Reopening the menu settings dialog must show CheckBox7 still unchecked, so
                   ' the dialog reads its boxes back from the stored settings; checking CheckBox14
                   ' then turns extras on again.
                   menu.MenusToolStripMenuItem.PerformClick()
                   Assert.False(Ui.Forms.menusettings.CheckBox7.Checked)
                   Ui.Forms.menusettings.CheckBox14.Checked = True
                   Ui.Forms.menusettings.OK_Button.PerformClick()
                   Assert.True(Ui.Settings.extras)
                   Assert.True(menu.ExtrasToolStripMenuItem.Available)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExternalToolsSaysItIsNotYetAvailable()
        Ui.Run(Sub()
                   ' Dialogs records the message box's text, and the expected string must match it
                   ' word for word.
                   Using dialogs As New Dialogs()
                       Ui.Forms.SplashScreen1.NewExternalToolToolStripMenuItem.PerformClick()
                       Assert.Equal({"Sorry this feature is not yet avalible"}, dialogs.Messages)
                   End Using
               End Sub)
    End Sub
End Class
