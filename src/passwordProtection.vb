''' <summary>
''' Sets or changes the launcher's stored password, then re-applies the user's menu settings to
''' SplashScreen1. On load, the dialog shows the current-password field only when a password is
''' already saved. That field's visibility later decides whether OK stores the new password directly
''' or first checks the old one. After a successful save, RefreshGTAL copies visibility flags, item
''' captions and icon choices from My.Settings onto SplashScreen1's menu items. My.Settings is the
''' state this dialog shares with the rest of the launcher.
''' </summary>
Public Class passwordprotection

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' An empty new-password box is rejected here and the dialog stays open, so this path never
        ' stores an empty password; in VB an empty Text compares equal to vbNullString.
        If TextBox1.Text = vbNullString Then
            MsgBox("You have not typed in a password, please do so now.")
        Else
            ' ApplyChanges runs before RefreshGTAL; if the current-password check fails, the
            ' application ends inside it, so the menu refresh and the OK result below are reached
            ' only after a password was saved.
            ApplyChanges()
            RefreshGTAL()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel closes the dialog without touching My.Settings, so any stored password stays as
        ' it was.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' TextBox2.Visible, set in the Load handler, serves as the flag for whether a password already
    ''' exists: visible means the old password must be verified first, hidden means the new one is
    ''' stored directly.
    ''' </summary>
    Private Sub ApplyChanges()
        If TextBox2.Visible = True Then
            PassToPass()
        Else
            My.Settings.password = TextBox1.Text
            ' Save persists the user setting so the new password is still there the next time the
            ' application starts.
            My.Settings.Save()
        End If
    End Sub

    Private Sub PassToPass()
        ' The typed current password must equal the stored one exactly as compared by the string =
        ' operator; only then is the stored value replaced with TextBox1's text.
        If TextBox2.Text = My.Settings.password Then
            My.Settings.password = TextBox1.Text
            My.Settings.Save()
        Else
            ' On a mismatch the message is shown and End then terminates the whole application at
            ' once, so nothing after this point in the dialog or the launcher runs.
            MsgBox("Your Current password is incorrect...GTALauncher closing down...")
            End
        End If
    End Sub

    Private Sub passwordprotection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty stored password counts as none set, so the current-password label and box are
        ' hidden; any other stored value shows them, and ApplyChanges reads that visibility later.
        If My.Settings.password = vbNullString Then
            Label3.Visible = False
            TextBox2.Visible = False
        Else
            Label3.Visible = True
            TextBox2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the saved settings onto SplashScreen1's menu. Each Boolean setting sets the Visible
    ''' property of one menu item or separator, True showing it and False hiding it.
    ''' </summary>
    Private Sub RefreshGTAL()
        If My.Settings.sawmbutton_enabled Then
            SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LaunchSanAndreasWindowModeToolStripMenuItem.Visible = False
        End If
        If My.Settings.launchgta3vis Then
            SplashScreen1.LoadGTA3ToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LoadGTA3ToolStripMenuItem.Visible = False
        End If
        If My.Settings.launchgtavcvis Then
            SplashScreen1.LaunchVCToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LaunchVCToolStripMenuItem.Visible = False
        End If
        If My.Settings.lanuchgtasavis Then
            SplashScreen1.SALaunchTool.Visible = True
        Else
            SplashScreen1.SALaunchTool.Visible = False
        End If
        If My.Settings.multilaunch Then
            SplashScreen1.MultiLaunchToolStripMenuItem1.Visible = True

        Else
            SplashScreen1.MultiLaunchToolStripMenuItem1.Visible = False
        End If
        If My.Settings.separator1 Then
            SplashScreen1.ToolStripSeparator5.Visible = True
        Else
            SplashScreen1.ToolStripSeparator5.Visible = False
        End If
        If My.Settings.lockstation Then
            SplashScreen1.LockStationToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LockStationToolStripMenuItem.Visible = False
        End If
        If My.Settings.extras Then
            SplashScreen1.ExtrasToolStripMenuItem.Visible = True
        Else
            SplashScreen1.ExtrasToolStripMenuItem.Visible = False
        End If
        If My.Settings.newfileswap Then
            SplashScreen1.NewFileswapToolStripMenuItem1.Visible = True
        Else
            SplashScreen1.NewFileswapToolStripMenuItem1.Visible = False
        End If
        If My.Settings.separator2 Then
            SplashScreen1.ToolStripSeparator4.Visible = True
        Else
            SplashScreen1.ToolStripSeparator4.Visible = False
        End If
        If My.Settings.links Then
            SplashScreen1.LinkToolStripMenuItem.Visible = True
        Else
            SplashScreen1.LinkToolStripMenuItem.Visible = False
        End If
        If My.Settings.help Then
            SplashScreen1.HelpToolStripMenuItem.Visible = True
        Else
            SplashScreen1.HelpToolStripMenuItem.Visible = False
        End If
        If My.Settings.separator3 Then
            SplashScreen1.ToolStripSeparator2.Visible = True
        Else
            SplashScreen1.ToolStripSeparator2.Visible = False
        End If
        If My.Settings.configure Then
            SplashScreen1.ConfigureToolStripMenuItem.Visible = True
        Else
            SplashScreen1.ConfigureToolStripMenuItem.Visible = False
        End If
        ' The ten fileswap captions are copied as stored; an empty name leaves an item with no
        ' caption, since this method does not change those items' visibility.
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
        ' The icon choice for each game is a string match: only the exact value "gta3_1" gives all
        ' five GTA3-related items the gta3_0 image, and any other value, including an empty one,
        ' falls back to icon42. Vice City and San Andreas follow with the same five-item pattern.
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
        ' The four multi-launch item captions are likewise taken straight from their name
        ' settings, with no check for empty values.
        SplashScreen1.MultiLaunch1ToolStripMenuItem.Text = My.Settings.multilaunch1name
        SplashScreen1.MultiLaunch1ToolStripMenuItem1.Text = My.Settings.multilaunch2name
        SplashScreen1.MultiLaunch1ToolStripMenuItem2.Text = My.Settings.multilaunch3name
        SplashScreen1.MultiLaunch1ToolStripMenuItem3.Text = My.Settings.multilaunch4name

    End Sub
End Class
