Public Class FileswapTests
    <Fact>
    Public Sub AnAnswerThatNamesNoGameCopiesNothing()
        Ui.Run(Sub()
                   Dim game = IO.Directory.CreateDirectory("game").FullName
                   IO.File.WriteAllText("mod.scm", "mod")
                   Ui.Settings.fileswap2 = IO.Path.GetFullPath("mod.scm")
                   Ui.Settings.gta3exelocation = game
                   Using dialogs As New Dialogs("Doom")
                       Ui.Forms.SplashScreen1.ToolStripMenuItem18.PerformClick()
                       Assert.Empty(dialogs.Messages)
                   End Using
                   Assert.Empty(IO.Directory.GetFileSystemEntries(game))
               End Sub)
    End Sub
End Class
