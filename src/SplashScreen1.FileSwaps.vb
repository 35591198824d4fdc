' Copies one stored mod file into a game's folder, using a path kept in My.Settings. Each fileswap
' menu handler asks the user which game the mod is for, matches the upper-cased answer against
' fixed aliases, and builds the target folder from the directory of that game's stored executable
' path. The handlers differ only in which fileswap setting they copy. The remaining handlers open
' other forms through their Visual Basic default instances, or show a message. No state is kept on
' the form; every path is read fresh from My.Settings at click time.
Partial Public NotInheritable Class SplashScreen1
    Inherits System.Windows.Forms.Form
#Region "FileSwaps"
    ''' <summary>
    ''' Copies the file stored in My.Settings.fileswap2 into the chosen game's folder. The target is
    ''' the executable's directory plus "data", or plus "data\script" for the SA aliases. The copied
    ''' file keeps its own name.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem18.Click
        ' InputBox returns an empty string when the user cancels. That matches none of the aliases
        ' below, so nothing is copied and no message appears.
        Dim InputGame As String = InputBox("Which game is this mod for:")
        ' Upper-casing makes matching case-insensitive, so "vc" and "Vc" both hit the "VC" branch.
        ' Surrounding spaces are not trimmed, so " vc" matches nothing.
        InputGame = InputGame.ToUpper
        ' The alias sets of the three If blocks are disjoint, so at most one block runs per click
        ' even without ElseIf. Or evaluates both operands, which only costs string comparisons
        ' here.
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            ' MsgBox is modal, so the copy starts only after the user dismisses the message. The
            ' shown folder is the stored executable path minus its file name, plus "data". For
            ' example, "D:\G3\gta3.exe" gives "D:\G3\data".
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            ' The destination name is the source's own file name, and overwrite is True, so an
            ' existing file with that name in the folder is replaced. If the source or destination
            ' folder is missing, CopyFile throws. Nothing here catches that exception, so it
            ' leaves the handler.
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap2, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap2), True)
        End If
        ' Three aliases select the executable path held in gtavcexeloc. The copy goes to its
        ' "data" subfolder, the same layout as the first branch.
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap2, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap2), True)
        End If
        ' Four aliases select gtasaexeloc. "SAN AN" must be typed with exactly one space, and
        ' "SANANDREAS" without a space matches nothing.
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            ' Unlike the other two branches, the target here is two levels down, "data\script".
            ' For example, "D:\SA\gta_sa.exe" gives "D:\SA\data\script".
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            ' Builds the same two-level path as the message above, then appends the source's file
            ' name. An existing file there is overwritten.
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap2, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap2), True)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the ToolStripMenuItem18 handler, but it copies My.Settings.fileswap3. Across
    ''' these handlers the setting number is the menu item number minus 16, so item 19 maps to 3.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Dim InputGame As String = InputBox("Which game is this mod for:")
        InputGame = InputGame.ToUpper
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap3, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap3), True)
        End If
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap3, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap3), True)
        End If
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap3, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap3), True)
        End If
    End Sub

    ''' <summary>
    ''' Same alias matching and target folders, copying My.Settings.fileswap4. Item 20 minus 16
    ''' gives 4.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Dim InputGame As String = InputBox("Which game is this mod for:")
        InputGame = InputGame.ToUpper
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap4, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap4), True)
        End If
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap4, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap4), True)
        End If
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap4, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap4), True)
        End If
    End Sub
    ''' <summary>
    ''' Copies My.Settings.fileswap5 with the same game choice. Item 21 minus 16 gives 5.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Dim InputGame As String = InputBox("Which game is this mod for:")
        InputGame = InputGame.ToUpper
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap5, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap5), True)
        End If
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap5, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap5), True)
        End If
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap5, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap5), True)
        End If
    End Sub
    ''' <summary>
    ''' Copies My.Settings.fileswap6. Item 22 minus 16 gives 6.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Dim InputGame As String = InputBox("Which game is this mod for:")
        InputGame = InputGame.ToUpper
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap6, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap6), True)
        End If
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap6, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap6), True)
        End If
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap6, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap6), True)
        End If
    End Sub
    ''' <summary>
    ''' Copies My.Settings.fileswap7 into the chosen game's data, or data\script, folder. Item 23
    ''' minus 16 gives 7.
    ''' </summary>
    Private Sub ToolStripMenuItem23_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Dim InputGame As String = InputBox("Which game is this mod for:")
        InputGame = InputGame.ToUpper
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap7, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap7), True)
        End If
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap7, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap7), True)
        End If
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap7, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap7), True)
        End If
    End Sub
    ''' <summary>
    ''' Copies My.Settings.fileswap8. Item 24 minus 16 gives 8.
    ''' </summary>
    Private Sub ToolStripMenuItem24_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem24.Click
        Dim InputGame As String = InputBox("Which game is this mod for:")
        InputGame = InputGame.ToUpper
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap8, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap8), True)
        End If
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap8, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap8), True)
        End If
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap8, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap8), True)
        End If
    End Sub
    ''' <summary>
    ''' Copies My.Settings.fileswap9. Item 25 minus 16 gives 9.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Dim InputGame As String = InputBox("Which game is this mod for:")
        InputGame = InputGame.ToUpper
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap9, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap9), True)
        End If
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap9, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap9), True)
        End If
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap9, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap9), True)
        End If
    End Sub
    ''' <summary>
    ''' Copies My.Settings.fileswap10, the last of these handlers. Item 26 minus 16 gives 10. To add
    ''' a slot, copy a handler and change only the setting name in its three CopyFile calls.
    ''' </summary>
    Private Sub ToolStripMenuItem26_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem26.Click
        Dim InputGame As String = InputBox("Which game is this mod for:")
        InputGame = InputGame.ToUpper
        If InputGame = "GTA3" Or InputGame = "GTA 3" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap10, IO.Path.GetDirectoryName(My.Settings.gta3exelocation) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap10), True)
        End If
        If InputGame = "VICE CITY" Or InputGame = "GTAVC" Or InputGame = "VC" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap10, IO.Path.GetDirectoryName(My.Settings.gtavcexeloc) & "\" & "data" & "\" & IO.Path.GetFileName(My.Settings.fileswap10), True)
        End If
        If InputGame = "SA" Or InputGame = "GTASA" Or InputGame = "SAN ANDREAS" Or InputGame = "SAN AN" Then
            MsgBox("Okay, files will be copied into " & IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script")
            My.Computer.FileSystem.CopyFile(My.Settings.fileswap10, IO.Path.GetDirectoryName(My.Settings.gtasaexeloc) & "\" & "data" & "\" & "script" & "\" & IO.Path.GetFileName(My.Settings.fileswap10), True)
        End If
    End Sub

#End Region
#Region "Updater"
#Region "Forum"
    ''' <summary>
    ''' Form2 here is the Visual Basic default instance, so repeated clicks reuse one window rather
    ''' than creating new ones. Show runs first so the window is visible. The browser then loads the
    ''' forum page.
    ''' </summary>
    Private Sub GTALauncherForumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GTALauncherForumToolStripMenuItem.Click
        Form2.Show()
        Form2.webBrowser1.Navigate("http://www.gtaforums.com/index.php?showtopic=228639")
    End Sub
#End Region
#End Region
#Region "Edit SplashScreen"
    ''' <summary>
    ''' Opens the menusettings form through its default instance. A second click brings up the same
    ''' instance rather than a new window.
    ''' </summary>
    Private Sub MenusToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MenusToolStripMenuItem.Click
        menusettings.Show()
    End Sub
#End Region
    ''' <summary>
    ''' Opens the newfileswap form through its default instance. What that form saves is not handled
    ''' here.
    ''' </summary>
    Private Sub NewFileswapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewFileswapToolStripMenuItem.Click
        newfileswap.Show()
    End Sub
    ''' <summary>
    ''' Shows only a message; the menu item performs no other action.
    ''' </summary>
    Private Sub NewExternalToolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewExternalToolToolStripMenuItem.Click
        MsgBox("Sorry this feature is not yet avalible")
    End Sub
End Class
