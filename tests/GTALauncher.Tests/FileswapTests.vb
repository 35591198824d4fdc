''' <summary>
''' Drives SplashScreen1's fileswap items and the newfileswap form, working with folders and files
''' made relative to the current directory. A Dialogs instance built with answers supplies the game
''' name each swap asks for, and also records any messages. The tests check that a swap copies the
''' stored file into the chosen game's data folder, that an unknown game name copies nothing, and
''' that newfileswap stores ten slots and renames menu items ToolStripMenuItem17 to
''' ToolStripMenuItem26.
''' </summary>
Public Class FileswapTests
    <Fact>
    Public Sub AnAnswerThatNamesNoGameCopiesNothing()
        Ui.Run(Sub()
                   Dim game = IO.Directory.CreateDirectory("game").FullName
                   IO.File.WriteAllText("mod.scm", "mod")
                   Ui.Settings.fileswap2 = IO.Path.GetFullPath("mod.scm")
                   Ui.Settings.gta3exelocation = game
                   ' "Doom" is the answer given to the swap's question, and it names none of the
                   ' games.
                   Using dialogs As New Dialogs("Doom")
                       ' ToolStripMenuItem18 is slot 2, so this swap uses the file stored in
                       ' fileswap2.
                       Ui.Forms.SplashScreen1.ToolStripMenuItem18.PerformClick()
                       Assert.Empty(dialogs.Messages)
                   End Using
                   ' gta3exelocation points at this folder, so any copy made despite the unknown
                   ' answer would leave an entry here.
                   Assert.Empty(IO.Directory.GetFileSystemEntries(game))
               End Sub)
    End Sub

    <Fact>
    Public Sub ASwapReplacesTheFileInTheGamesDataFolder()
        Ui.Run(Sub()
                   IO.Directory.CreateDirectory("mods")
                   IO.File.WriteAllText("mods/main.scm", "mod")
                   IO.Directory.CreateDirectory("gta3/data")
                   IO.File.WriteAllText("gta3/data/main.scm", "original")
                   IO.Directory.CreateDirectory("sa/data/script")
                   IO.File.WriteAllText("sa/data/script/main.scm", "original")
                   Ui.Settings.fileswap1 = IO.Path.GetFullPath("mods/main.scm")
                   Ui.Settings.fileswap10 = IO.Path.GetFullPath("mods/main.scm")
                   ' Neither exe file exists. The target folder comes from the exe's folder, so
                   ' "gta3/gta3.exe" leads to gta3\data and "sa/gta_sa.exe" leads to
                   ' sa\data\script, as the expected messages show.
                   Ui.Settings.gta3exelocation = IO.Path.GetFullPath("gta3/gta3.exe")
                   Ui.Settings.gtasaexeloc = IO.Path.GetFullPath("sa/gta_sa.exe")
                   ' The answers are used in click order: "gta3" for ToolStripMenuItem17 (slot 1)
                   ' and "San Andreas" for ToolStripMenuItem26 (slot 10).
                   Using dialogs As New Dialogs("gta3", "San Andreas")
                       Ui.Forms.SplashScreen1.ToolStripMenuItem17.PerformClick()
                       Ui.Forms.SplashScreen1.ToolStripMenuItem26.PerformClick()
                       Assert.Equal({"Okay, files will be copied into " & IO.Path.GetFullPath("gta3") & "\data", "Okay, files will be copied into " & IO.Path.GetFullPath("sa") & "\data\script"}, dialogs.Messages)
                   End Using
                   Assert.Equal("mod", IO.File.ReadAllText("gta3/data/main.scm"))
                   Assert.Equal("mod", IO.File.ReadAllText("sa/data/script/main.scm"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AddNewFileswapStoresTheSlotsAndRenamesTheItems()
        Ui.Run(Sub()
                   Ui.Settings.fileswap1 = "/mods/old/main.scm"
                   Dim menu = Ui.Forms.SplashScreen1
                   menu.NewFileswapToolStripMenuItem.PerformClick()
                   Dim swaps = Ui.OpenForm(Of GTALauncher.newfileswap)()
                   ' Button1's prompt gets a Nothing answer. scm1 must still hold the value loaded
                   ' from fileswap1, which shows that the form loads the stored slots and that a
                   ' Nothing answer leaves the box unchanged.
                   Using dialogs As New Dialogs(New String() {Nothing})
                       swaps.Button1.PerformClick()
                   End Using
                   Assert.Equal("/mods/old/main.scm", swaps.scm1.Text)
                   For slot = 1 To 10
                       ' Passing True searches nested containers too, and (0) takes the first
                       ' control with that name.
                       swaps.Controls.Find("scm" & slot, True)(0).Text = "/mods/" & slot & "/main.scm"
                       swaps.Controls.Find("name" & slot, True)(0).Text = "Mod " & slot
                   Next
                   Using dialogs As New Dialogs()
                       ' Button8 stores the slots and must show exactly one message, starting with
                       ' "Success".
                       swaps.Button8.PerformClick()
                       Assert.StartsWith("Success", dialogs.Messages.Single())
                   End Using
                   Assert.Equal("/mods/1/main.scm", Ui.Settings.fileswap1)
                   Assert.Equal("/mods/10/main.scm", Ui.Settings.fileswap10)
                   Assert.Equal("Mod 7", Ui.Settings.fileswapname7)
                   ' ToolStripMenuItem17 to ToolStripMenuItem26 take the names of slots 1 to 10 in
                   ' order.
                   Assert.Equal({"Mod 1", "Mod 2", "Mod 3", "Mod 4", "Mod 5", "Mod 6", "Mod 7", "Mod 8", "Mod 9", "Mod 10"},
                                {menu.ToolStripMenuItem17, menu.ToolStripMenuItem18, menu.ToolStripMenuItem19, menu.ToolStripMenuItem20, menu.ToolStripMenuItem21,
                                 menu.ToolStripMenuItem22, menu.ToolStripMenuItem23, menu.ToolStripMenuItem24, menu.ToolStripMenuItem25, menu.ToolStripMenuItem26}.Select(Function(item) item.Text))
               End Sub)
    End Sub
End Class
