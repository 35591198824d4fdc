''' <summary>
''' Covers more of SplashScreen1's items. Refresh must re-apply settings changed after start-up, the
''' window-mode item and a trainer must run their programs, and the readme items must open Dialog8
''' with their titles. The searchable calendar must select a typed date and reject text it cannot
''' read, each cheats item must open its list, and the contact items must show their addresses. Each
''' test runs inside Ui.Run, and message boxes are recorded by Dialogs.
''' </summary>
Public Class MenuItemTests
    <Fact>
    Public Sub RefreshAppliesTheSavedSettingsToTheMenu()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   Ui.Settings.help = False
                   Ui.Settings.fileswapname3 = "Stunt mod"
                   ' Both settings change after the menu exists. Refresh must hide Help and give
                   ' ToolStripMenuItem19 (fileswap slot 3) the new name.
                   menu.RefreshGTALauncherToolStripMenuItem.PerformClick()
                   Assert.False(menu.HelpToolStripMenuItem.Available)
                   Assert.Equal("Stunt mod", menu.ToolStripMenuItem19.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowModeRunsTheConfiguredProgram()
        Ui.Run(Sub()
                   Dim mark = Ui.MarkingProgram(IO.Path.GetFullPath("window-mode.sh"))
                   Ui.Settings.sawindowmode_exe_loc = IO.Path.GetFullPath("window-mode.sh")
                   Ui.Forms.SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Appears(mark))
               End Sub)
    End Sub

    <Fact>
    Public Sub ATrainerRunsFromItsFixedPathAndIsMissedWithoutIt()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   ' Before the trainer exists, the click's FileNotFoundException comes out of
                   ' PerformClick instead of being shown as a message.
                   Assert.Throws(Of IO.FileNotFoundException)(Sub() menu.ToolStripMenuItem14.PerformClick())
                   IO.Directory.CreateDirectory("C:/GTALauncher/trainers/gta3")
                   ' The trainer is run from this fixed path, not from a setting.
                   Dim mark = Ui.MarkingProgram("C:/GTALauncher/trainers/gta3/Ultimate Trainer 3.5.exe", "C:\GTALauncher\trainers\gta3\Ultimate Trainer 3.5.exe")
                   menu.ToolStripMenuItem14.PerformClick()
                   Assert.True(Ui.Appears(mark))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheReadMeItemsOpenDialog8WithTheirTitles()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.OfflineReadMeToolStripMenuItem.PerformClick()
                   Assert.Equal("GTALauncher ReadMe", Ui.OpenForm(Of GTALauncher.Dialog8)().Text)
                   ' Both items open Dialog8. OpenForm returns the instance now open, whose title
                   ' must match the item clicked.
                   menu.OnlineReadMeToolStripMenuItem.PerformClick()
                   Assert.Equal("GTALauncher ReadMe - Online Version", Ui.OpenForm(Of GTALauncher.Dialog8)().Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheCalendarsOpenAndTheSearchableOneSelectsATypedDate()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.SearchableCalendarToolStripMenuItem.PerformClick()
                   Dim calendar = Ui.OpenForm(Of GTALauncher.Form6)()
                   ' ToShortDateString follows the current culture's short date format.
                   calendar.TextBox1.Text = New Date(2007, 3, 14).ToShortDateString()
                   calendar.Button1.PerformClick()
                   Assert.Equal(New Date(2007, 3, 14), calendar.MonthCalendar1.SelectionStart)
                   Using dialogs As New Dialogs()
                       calendar.TextBox1.Text = "next tuesday"
                       ' Text that is no date gives exactly one message, and the earlier selection
                       ' of 14 March 2007 stays.
                       calendar.Button1.PerformClick()
                       Assert.Single(dialogs.Messages)
                   End Using
                   Assert.Equal(New Date(2007, 3, 14), calendar.MonthCalendar1.SelectionStart)
                   Ui.Forms.SplashScreen1.MicroCalendarToolStripMenuItem1.PerformClick()
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.Form9)())
               End Sub)
    End Sub

    <Fact>
    Public Sub EachCheatItemOpensItsList()
        Ui.Run(Sub()
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.ForGTA3ToolStripMenuItem1.PerformClick()
                   menu.ForViceCityToolStripMenuItem.PerformClick()
                   menu.ForSanAndreasToolStripMenuItem.PerformClick()
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.gta3cheats)())
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.gtavccheats)())
                   Assert.NotNull(Ui.OpenForm(Of GTALauncher.gtasacheats)())
               End Sub)
    End Sub

    <Fact>
    Public Sub ContactItemsSayTheAddresses()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Ui.Forms.SplashScreen1.EMailMeToolStripMenuItem.PerformClick()
                       Ui.Forms.SplashScreen1.TalkToMeOnMSNToolStripMenuItem.PerformClick()
                       ' Messages are recorded in click order, so index 0 belongs to the e-mail
                       ' item and index 1 to the messenger item.
                       Assert.Contains("author@launcherpage.example", dialogs.Messages(0))
                       Assert.Contains("messenger@launcherpage.example", dialogs.Messages(1))
                   End Using
               End Sub)
    End Sub
End Class
