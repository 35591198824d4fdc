''' <summary>
''' Lets the user fill ten mod slots, each an .scm file path picked through a file dialog plus a
''' display name, and stores them in the application settings fileswap1–10 and fileswapname1–10. On
''' load the boxes are filled from those settings. The browse buttons change only the boxes, and
''' nothing is written until Button8 runs ApplyChanges. Button8 then calls RefreshGTAL, which
''' rebuilds SplashScreen1's menu from the settings: item visibility, the ten slot names, the game
''' icons and the multi-launch names. The settings are the only state this form and that menu share,
''' so the save has to come before the refresh.
''' </summary>
Public Class newfileswap

    ''' <summary>
    ''' Order matters here. RefreshGTAL reads the slot names from My.Settings, not from the boxes,
    ''' so calling it before ApplyChanges would label the menu with the old names. MsgBox blocks
    ''' until it is dismissed, so the form closes only after the user acknowledges the message.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ApplyChanges()
        RefreshGTAL()
        MsgBox("Success, you can now swap between mods through the New Fileswap menu on the main menu. If you have disabled this menu you will need to enable it.")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies every box into its setting without condition, with no check that a box is filled or
    ''' that a path still points at a file, and then persists them all with Save. Slot N's path goes
    ''' to fileswapN and its label to fileswapnameN, so scm3 and name3 together describe the third
    ''' slot.
    ''' </summary>
    Private Sub ApplyChanges()
        My.Settings.fileswap1 = scm1.Text
        My.Settings.fileswap2 = scm2.Text
        My.Settings.fileswap3 = scm3.Text
        My.Settings.fileswap4 = scm4.Text
        My.Settings.fileswap5 = scm5.Text
        My.Settings.fileswap6 = scm6.Text
        My.Settings.fileswap7 = scm7.Text
        My.Settings.fileswap8 = scm8.Text
        My.Settings.fileswap9 = scm9.Text
        My.Settings.fileswap10 = scm10.Text
        My.Settings.fileswapname1 = name1.Text
        My.Settings.fileswapname2 = name2.Text
        My.Settings.fileswapname3 = name3.Text
        My.Settings.fileswapname4 = name4.Text
        My.Settings.fileswapname5 = name5.Text
        My.Settings.fileswapname6 = name6.Text
        My.Settings.fileswapname7 = name7.Text
        My.Settings.fileswapname8 = name8.Text
        My.Settings.fileswapname9 = name9.Text
        My.Settings.fileswapname10 = name10.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The boxes open with the stored slots, so saving one slot keeps the other nine.
    ''' </summary>
    Private Sub newfileswap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each box is read from the same setting ApplyChanges writes it to, so saving without
        ' edits writes the stored values back unchanged.
        scm1.Text = My.Settings.fileswap1
        scm2.Text = My.Settings.fileswap2
        scm3.Text = My.Settings.fileswap3
        scm4.Text = My.Settings.fileswap4
        scm5.Text = My.Settings.fileswap5
        scm6.Text = My.Settings.fileswap6
        scm7.Text = My.Settings.fileswap7
        scm8.Text = My.Settings.fileswap8
        scm9.Text = My.Settings.fileswap9
        scm10.Text = My.Settings.fileswap10
        name1.Text = My.Settings.fileswapname1
        name2.Text = My.Settings.fileswapname2
        name3.Text = My.Settings.fileswapname3
        name4.Text = My.Settings.fileswapname4
        name5.Text = My.Settings.fileswapname5
        name6.Text = My.Settings.fileswapname6
        name7.Text = My.Settings.fileswapname7
        name8.Text = My.Settings.fileswapname8
        name9.Text = My.Settings.fileswapname9
        name10.Text = My.Settings.fileswapname10
    End Sub

    ''' <summary>
    ''' Rebuilds SplashScreen1's menu purely from saved settings, so it must follow ApplyChanges.
    ''' Each visibility flag is applied in both directions, so any earlier show or hide on these
    ''' items is overwritten by whatever the setting holds.
    ''' </summary>
    Private Sub RefreshGTAL()
        If My.Settings.sawmbutton_enabled = True Then
            SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = False
        End If
        If My.Settings.launchgta3vis = True Then
            SplashScreen1.LoadGTA3ToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LoadGTA3ToolStripMenuItem.Visible = False
        End If
        If My.Settings.launchgtavcvis = True Then
            SplashScreen1.LaunchVCToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LaunchVCToolStripMenuItem.Visible = False
        End If
        If My.Settings.lanuchgtasavis = True Then
            SplashScreen1.SALaunchTool.Visible = True
        Else
            SplashScreen1.SALaunchTool.Visible = False
        End If
        If My.Settings.multilaunch = True Then
            SplashScreen1.MultiLaunchToolStripMenuItem1.Visible = True
        Else
            SplashScreen1.MultiLaunchToolStripMenuItem1.Visible = False
        End If
        ' The separators are toggled by separator1, separator2 and separator3 independently of the
        ' items around them, so hiding neighbouring items without their separator can leave a
        ' separator standing alone in the menu.
        If My.Settings.separator1 = True Then
            SplashScreen1.ToolStripSeparator5.Visible = True
        Else
            SplashScreen1.ToolStripSeparator5.Visible = False
        End If
        If My.Settings.lockstation = True Then
            SplashScreen1.LockStationToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LockStationToolStripMenuItem.Visible = False
        End If
        If My.Settings.extras = True Then
            SplashScreen1.ExtrasToolStripMenuItem.Visible = True
        Else
            SplashScreen1.ExtrasToolStripMenuItem.Visible = False
        End If
        ' This only reflects the newfileswap flag and never turns it on, which is why the success
        ' message tells the user to enable the menu themselves.
        If My.Settings.newfileswap = True Then
            SplashScreen1.NewFileswapToolStripMenuItem1.Visible = True
        Else
            SplashScreen1.NewFileswapToolStripMenuItem1.Visible = False
        End If
        If My.Settings.separator2 = True Then
            SplashScreen1.ToolStripSeparator4.Visible = True
        Else
            SplashScreen1.ToolStripSeparator4.Visible = False
        End If
        If My.Settings.links = True Then
            SplashScreen1.LinkToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LinkToolStripMenuItem.Visible = False
        End If
        If My.Settings.help = True Then
            SplashScreen1.HelpToolStripMenuItem.Visible = True
        Else
            SplashScreen1.HelpToolStripMenuItem.Visible = False
        End If
        If My.Settings.separator3 = True Then
            SplashScreen1.ToolStripSeparator2.Visible = True
        Else
            SplashScreen1.ToolStripSeparator2.Visible = False
        End If
        If My.Settings.configure = True Then
            SplashScreen1.ConfigureToolStripMenuItem.Visible = True
        Else
            SplashScreen1.ConfigureToolStripMenuItem.Visible = False
        End If

        ' Slot N's name goes to ToolStripMenuItem(16 + N): slot 1 labels ToolStripMenuItem17 and
        ' slot 10 labels ToolStripMenuItem26. Adding or reordering slots means keeping this offset
        ' in step with the settings.
        SplashScreen1.ToolStripMenuItem17.Text = My.Settings.fileswapname1
        SplashScreen1.ToolStripMenuItem18.Text = My.Settings.fileswapname2
        SplashScreen1.ToolStripMenuItem19.Text = My.Settings.fileswapname3
        SplashScreen1.ToolStripMenuItem20.Text = My.Settings.fileswapname4
        SplashScreen1.ToolStripMenuItem21.Text = My.Settings.fileswapname5
        SplashScreen1.ToolStripMenuItem22.Text = My.Settings.fileswapname6
        SplashScreen1.ToolStripMenuItem23.Text = My.Settings.fileswapname7
        SplashScreen1.ToolStripMenuItem24.Text = My.Settings.fileswapname8
        SplashScreen1.ToolStripMenuItem25.Text = My.Settings.fileswapname9
        SplashScreen1.ToolStripMenuItem26.Text = My.Settings.fileswapname10

        ' Each game has one image pair applied to the same five menu items. Only the exact value
        ' gta3_1 selects the gta3_0 image, and any other value falls through to icon42. Vice City
        ' (gtavc_1, icon41) and San Andreas (gtasa_1, icon43) follow the same pattern.
        ' LoadGTA3ToolStripMenuItem, LaunchVCToolStripMenuItem and SALaunchTool get both their
        ' visibility above and their image here.
        If My.Settings.gta3icon = "gta3_1" Then
            SplashScreen1.ToolStripMenuItem14.Image = My.Resources.gta3_0
            SplashScreen1.ToolStripMenuItem6.Image = My.Resources.gta3_0
            SplashScreen1.ForGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            SplashScreen1.LoadGTA3ToolStripMenuItem.Image = My.Resources.gta3_0
            SplashScreen1.ForGTA3ToolStripMenuItem1.Image = My.Resources.gta3_0
        Else
            SplashScreen1.ToolStripMenuItem14.Image = My.Resources.icon42
            SplashScreen1.ToolStripMenuItem6.Image = My.Resources.icon42
            SplashScreen1.ForGTA3ToolStripMenuItem.Image = My.Resources.icon42
            SplashScreen1.LoadGTA3ToolStripMenuItem.Image = My.Resources.icon42
            SplashScreen1.ForGTA3ToolStripMenuItem1.Image = My.Resources.icon42
        End If

        If My.Settings.gtavcicon = "gtavc_1" Then
            SplashScreen1.ToolStripMenuItem15.Image = My.Resources.gta_vc_0
            SplashScreen1.ToolStripMenuItem7.Image = My.Resources.gta_vc_0
            SplashScreen1.ForGTAVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            SplashScreen1.LaunchVCToolStripMenuItem.Image = My.Resources.gta_vc_0
            SplashScreen1.ForViceCityToolStripMenuItem.Image = My.Resources.gta_vc_0
        Else
            SplashScreen1.ToolStripMenuItem15.Image = My.Resources.icon41
            SplashScreen1.ToolStripMenuItem7.Image = My.Resources.icon41
            SplashScreen1.ForGTAVCToolStripMenuItem.Image = My.Resources.icon41
            SplashScreen1.LaunchVCToolStripMenuItem.Image = My.Resources.icon41
            SplashScreen1.ForViceCityToolStripMenuItem.Image = My.Resources.icon41
        End If

        If My.Settings.gtasaicon = "gtasa_1" Then
            SplashScreen1.ToolStripMenuItem16.Image = My.Resources.gta_sa_0
            SplashScreen1.ToolStripMenuItem8.Image = My.Resources.gta_sa_0
            SplashScreen1.ForGTASAToolStripMenuItem.Image = My.Resources.gta_sa_0
            SplashScreen1.SALaunchTool.Image = My.Resources.gta_sa_0
            SplashScreen1.ForSanAndreasToolStripMenuItem.Image = My.Resources.gta_sa_0
        Else
            SplashScreen1.ToolStripMenuItem16.Image = My.Resources.icon43
            SplashScreen1.ToolStripMenuItem8.Image = My.Resources.icon43
            SplashScreen1.ForGTASAToolStripMenuItem.Image = My.Resources.icon43
            SplashScreen1.SALaunchTool.Image = My.Resources.icon43
            SplashScreen1.ForSanAndreasToolStripMenuItem.Image = My.Resources.icon43
        End If

        ' Four multi-launch names are copied in order: multilaunch1name goes to
        ' MultiLaunch1ToolStripMenuItem, and multilaunch2name through multilaunch4name go to the
        ' items suffixed 1 through 3.
        SplashScreen1.MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        SplashScreen1.MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        SplashScreen1.MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        SplashScreen1.MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name

    End Sub

    ''' <summary>
    ''' Browses for slot 1. The filter lists every file ending in .scm, with main.scm only as the
    ''' label. CheckFileExists makes the dialog reject a typed name for a file that does not exist.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        ' The dialog is modal and owned by this form, so the form stays blocked until the dialog
        ' closes. Cancel leaves the box as it was.
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        ' Only the text box changes here. The path reaches the settings when Button8 saves.
        scm1.Text = "" & ofd.FileName & ""
    End Sub


    ''' <summary>
    ''' Works like Button1_Click but fills slot 2. The ten browse handlers differ only in the box
    ''' they write.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm2.Text = "" & ofd.FileName & ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm3.Text = "" & ofd.FileName & ""
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm4.Text = "" & ofd.FileName & ""
    End Sub

    ''' <summary>
    ''' Despite its number, Button17 browses for slot 5 and writes scm5.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm5.Text = "" & ofd.FileName & ""
    End Sub

    ''' <summary>
    ''' Button5 fills slot 6, not slot 5. Buttons 5, 6 and 7 fill slots 6, 7 and 8.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm6.Text = "" & ofd.FileName & ""
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm7.Text = "" & ofd.FileName & ""
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm8.Text = "" & ofd.FileName & ""
    End Sub

    ''' <summary>
    ''' Button16 fills slot 9.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm9.Text = "" & ofd.FileName & ""
    End Sub

    ''' <summary>
    ''' Button15 fills slot 10, the last slot.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "main.scm|*.scm"
        ofd.CheckFileExists = True
        ofd.Title = "Find your mod's main.scm..."
        If ofd.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
        Catch ex As Exception

        Finally

        End Try
        scm10.Text = "" & ofd.FileName & ""
    End Sub
End Class
