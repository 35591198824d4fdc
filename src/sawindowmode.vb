''' <summary>
''' A settings dialog that stores the path of a windowed-mode launcher executable and a flag for its
''' menu entry, then rebuilds the SplashScreen1 menu from My.Settings. A path reaches TextBox4 by
''' typing or through Button8's file dialog, and the text box and CheckBox1 decide whether OK_Button
''' is enabled. OK saves through ApplyChanges and then calls RefreshGTAL, so the menu is rebuilt
''' from the values just written. CheckBox2 bypasses OK and writes the disable flag at once. All
''' shared state lives in My.Settings and in the SplashScreen1 default form instance.
''' </summary>
Public Class sawindowmode

    Private Sub sawindowmode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning a text that differs from the current one raises TextBox4_TextChanged, which
        ' then sets OK_Button from whether the stored path is empty.
        TextBox4.Text = My.Settings.sawindowmode_exe_loc
    End Sub

    Private Sub ApplyChanges()

        ' In Visual Basic, comparing a String to Nothing with = treats Nothing as the empty
        ' string, so an empty box takes this branch and nothing is written to the path or the
        ' flag.
        If TextBox4.Text = Nothing Then

        Else
            My.Settings.sawindowmode_exe_loc = TextBox4.Text
            ' Only a non-empty path with Enable ticked switches the entry on. Clearing the box
            ' never switches it off; only CheckBox2 does.
            If CheckBox1.Checked = True Then
                My.Settings.sawmbutton_enabled = True
            End If
        End If
        ' Save runs on both branches, so it also persists any other pending setting changes even
        ' when the path was empty.
        My.Settings.Save()

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckBox1 and TextBox4 both set OK_Button, and whichever event fired last wins. For
        ' example, if the user unticks Enable and then edits the path, OK is enabled again.
        ' Pressing OK then saves the path but leaves sawmbutton_enabled unchanged.
        If CheckBox1.Checked = False Then
            OK_Button.Enabled = False
        Else
            OK_Button.Enabled = True
        End If

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' ApplyChanges must save before RefreshGTAL reads My.Settings, or the menu would show the
        ' previous values.
        Call ApplyChanges()
        ' OK stays disabled until CheckBox1 or TextBox4 changes again.
        OK_Button.Enabled = False

        Call RefreshGTAL()

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' This uses the same Nothing-equals-empty comparison as ApplyChanges. Whitespace-only text
        ' counts as a path and enables OK.
        If TextBox4.Text = Nothing Then
            OK_Button.Enabled = False
        Else
            OK_Button.Enabled = True
        End If

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' This is information only and changes no settings.
        MsgBox("This will enable you to Launcher San Andreas in a windowed mode if you have San Andreas Window Mode installed already on your computer. It can be place anywhere in the GTA San Andreas Folder and under anyname.")
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' This runs on every change of CheckBox2, whether it is ticked or unticked, and clears the
        ' flag in both cases. It also saves at once, so Cancel cannot undo it. The splash menu is
        ' not refreshed here, because only OK_Button_Click calls RefreshGTAL in this class.
        My.Settings.sawmbutton_enabled = False
        My.Settings.Save()
        OK_Button.Enabled = False
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Closing discards a path that was not saved with OK. Anything CheckBox2 already wrote
        ' stays saved.
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Copies My.Settings into SplashScreen1's menu in one direction only. Each If sets Visible in
    ''' both branches, so the result depends only on the current settings and never on the items'
    ''' earlier state. Menu items are found by their fixed names on SplashScreen1, so renaming one
    ''' there breaks this method.
    ''' </summary>
    Private Sub RefreshGTAL()


        ' This is the only block that depends on a setting this dialog writes. The blocks after it
        ' re-apply settings owned elsewhere so the whole menu stays consistent.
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

        ' Fileswap names 1 to 10 are copied in order to items 17 to 26. An empty setting gives an
        ' item with an empty caption, not a hidden one.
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

        ' Only an exact match on "gta3_1" selects the gta3_0 image. Any other value, empty
        ' included, falls back to icon42. Both branches update the same five items, so the icons
        ' never end up mixed.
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

        ' This follows the same rule for the five Vice City items: "gtavc_1" selects gta_vc_0, and
        ' anything else selects icon41.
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

        ' This follows the same rule for the five San Andreas items: "gtasa_1" selects gta_sa_0,
        ' and anything else selects icon43.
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

        ' Multi-launch names 1 to 4 map to the items without a suffix, then to suffixes 1, 2 and
        ' 3.
        SplashScreen1.MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        SplashScreen1.MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        SplashScreen1.MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        SplashScreen1.MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' A new dialog is created on each click, so it always starts in Program Files rather than
        ' the last folder used.
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.InitialDirectory =
            My.Computer.FileSystem.SpecialDirectories.ProgramFiles
        ' The filter accepts any .exe whatever its label says, which lets the launcher have any
        ' file name.
        OpenFileDialog1.Filter = "gta_sa.exe|*.exe"
        ' CheckFileExists checks that the file exists only at the moment it is chosen. The saved
        ' path is not checked again later.
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.Title = "Find your GTA Vice City's exe"
        ' On Cancel the text box keeps its path.
        If OpenFileDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub

        Try


        Catch ex As Exception
            'No include a message box or msgbox showing a message if you'd like.
        End Try

        ' Concatenating with "" turns a Nothing file name into an empty string. Setting the text
        ' raises TextChanged, which enables OK, but nothing is saved until OK is pressed.
        TextBox4.Text = "" & OpenFileDialog1.FileName

    End Sub
End Class
