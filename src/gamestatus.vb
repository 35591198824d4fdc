''' <summary>
''' Reports, for three games, whether each is installed at a fixed Program Files location and
''' whether a copy of its executable sits in the launcher's own exe folder, showing each answer as a
''' green "Yes" or red "No" label. The same checks run when the form loads, when the Refreshinfo
''' button is clicked and when the Refresh menu item is chosen. The three handlers hold identical
''' code, so a path or label change must be made in all three. Nothing is kept between runs: each
''' one reads the file system afresh and overwrites all six labels. The About menu item opens the
''' about box only when none is open.
''' </summary>
Public Class gamestatus

    ''' <summary>
    ''' Fills the six status labels when the form first appears; until this runs they show whatever
    ''' text the designer gave them.
    ''' </summary>
    Private Sub gamestatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Launcher-side check: true only if the file exists at this exact absolute path, so a
        ' launcher kept on another drive or in another folder reads as "No".
        Dim gta3exe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gta3\gta3.exe")
        ' Install-side check against the default Program Files location only; a game installed
        ' elsewhere reports "No" even if it runs. FileExists returns False rather than throwing
        ' when the folder itself is absent.
        Dim gta3installed As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\GTA3\gta3.exe")

        ' Text is set first because the colour steps below read the label's text back rather than
        ' the Boolean.
        If gta3installed = True Then
            gta3installedlabel.Text = "Yes"
        Else
            gta3installedlabel.Text = "No"
        End If

        ' The colour follows the text, and the text was just set to exactly "Yes" or "No", so
        ' exactly one of this If and the next one matches. If either literal were edited here but
        ' not in the assignment above, neither branch would match and the label would keep the
        ' colour from the previous run.
        If gta3installedlabel.Text = "Yes" Then
            gta3installedlabel.ForeColor = Color.Green
        End If

        ' Example: when gta3installed is False, the text becomes "No" above, the "Yes" test is
        ' skipped, and this branch turns the label red.
        If gta3installedlabel.Text = "No" Then
            gta3installedlabel.ForeColor = Color.Red
        End If

        ' The launcher-copy result for this game goes to gta3launchconfig. The other two games
        ' write to labels whose names end in configlabel, so search for this name separately when
        ' editing.
        If gta3exe = True Then
            gta3launchconfig.Text = "Yes"
        Else
            gta3launchconfig.Text = "No"
        End If

        If gta3launchconfig.Text = "Yes" Then
            gta3launchconfig.ForeColor = Color.Green
        End If

        If gta3launchconfig.Text = "No" Then
            gta3launchconfig.ForeColor = Color.Red
        End If

        '''''''''''''''''''VICE CITY


        Dim vcexe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gtavc\gta-vc.exe")
        ' The second game gets the same two checks in the same order, paired with vcinstalledlabel
        ' and vcconfiglabel. The launcher path and the install path use different folder names for
        ' the same executable file name.
        Dim vcinstalled As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\Grand Theft Auto Vice City\gta-vc.exe")

        If vcinstalled = True Then
            vcinstalledlabel.Text = "Yes"
        Else
            vcinstalledlabel.Text = "No"
        End If

        If vcinstalledlabel.Text = "Yes" Then
            vcinstalledlabel.ForeColor = Color.Green
        End If

        If vcinstalledlabel.Text = "No" Then
            vcinstalledlabel.ForeColor = Color.Red
        End If

        If vcexe = True Then
            vcconfiglabel.Text = "Yes"
        Else
            vcconfiglabel.Text = "No"
        End If

        If vcconfiglabel.Text = "Yes" Then
            vcconfiglabel.ForeColor = Color.Green
        End If

        If vcconfiglabel.Text = "No" Then
            vcconfiglabel.ForeColor = Color.Red
        End If

        '''''''''''''''''''''SAN ANDREAS


        Dim saexe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gtasa\gta_sa.exe")
        ' The third game follows the same order: the install result goes to sainstalledlabel and
        ' the launcher result to saconfiglabel.
        Dim sainstalled As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\GTA San Andreas\gta_sa.exe")

        If sainstalled = True Then
            sainstalledlabel.Text = "Yes"
        Else
            sainstalledlabel.Text = "No"
        End If

        If sainstalledlabel.Text = "Yes" Then
            sainstalledlabel.ForeColor = Color.Green
        End If

        If sainstalledlabel.Text = "No" Then
            sainstalledlabel.ForeColor = Color.Red
        End If

        If saexe = True Then
            saconfiglabel.Text = "Yes"
        Else
            saconfiglabel.Text = "No"
        End If

        If saconfiglabel.Text = "Yes" Then
            saconfiglabel.ForeColor = Color.Green
        End If

        If saconfiglabel.Text = "No" Then
            saconfiglabel.ForeColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Manual refresh that repeats the load-time checks, so the labels catch files added or removed
    ''' while the form is open. For example, copying the executable into the launcher's gtasa folder
    ''' after load turns saconfiglabel from red "No" to green "Yes" on the next click.
    ''' </summary>
    Private Sub Refreshinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Refreshinfo.Click
        Dim gta3exe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gta3\gta3.exe")
        Dim gta3installed As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\GTA3\gta3.exe")


        If gta3installed = True Then
            gta3installedlabel.Text = "Yes"
        Else
            gta3installedlabel.Text = "No"
        End If

        If gta3installedlabel.Text = "Yes" Then
            gta3installedlabel.ForeColor = Color.Green
        End If

        If gta3installedlabel.Text = "No" Then
            gta3installedlabel.ForeColor = Color.Red
        End If

        If gta3exe = True Then
            gta3launchconfig.Text = "Yes"
        Else
            gta3launchconfig.Text = "No"
        End If

        If gta3launchconfig.Text = "Yes" Then
            gta3launchconfig.ForeColor = Color.Green
        End If

        If gta3launchconfig.Text = "No" Then
            gta3launchconfig.ForeColor = Color.Red
        End If


        '''''''''''''''''''''''''VICE CITY


        Dim vcexe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gtavc\gta-vc.exe")
        Dim vcinstalled As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\Grand Theft Auto Vice City\gta-vc.exe")

        If vcinstalled = True Then
            vcinstalledlabel.Text = "Yes"
        Else
            vcinstalledlabel.Text = "No"
        End If

        If vcinstalledlabel.Text = "Yes" Then
            vcinstalledlabel.ForeColor = Color.Green
        End If

        If vcinstalledlabel.Text = "No" Then
            vcinstalledlabel.ForeColor = Color.Red
        End If

        If vcexe = True Then
            vcconfiglabel.Text = "Yes"
        Else
            vcconfiglabel.Text = "No"
        End If

        If vcconfiglabel.Text = "Yes" Then
            vcconfiglabel.ForeColor = Color.Green
        End If

        If vcconfiglabel.Text = "No" Then
            vcconfiglabel.ForeColor = Color.Red
        End If

        '''''''''''''''''''''SAN ANDREAS


        Dim saexe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gtasa\gta_sa.exe")
        Dim sainstalled As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\GTA San Andreas\gta_sa.exe")

        If sainstalled = True Then
            sainstalledlabel.Text = "Yes"
        Else
            sainstalledlabel.Text = "No"
        End If

        If sainstalledlabel.Text = "Yes" Then
            sainstalledlabel.ForeColor = Color.Green
        End If

        If sainstalledlabel.Text = "No" Then
            sainstalledlabel.ForeColor = Color.Red
        End If

        If saexe = True Then
            saconfiglabel.Text = "Yes"
        Else
            saconfiglabel.Text = "No"
        End If

        If saconfiglabel.Text = "Yes" Then
            saconfiglabel.ForeColor = Color.Green
        End If

        If saconfiglabel.Text = "No" Then
            saconfiglabel.ForeColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' A menu route to the same refresh. Its body matches Refreshinfo_Click, so the button and the
    ''' menu item always give the same six results for the same files on disk.
    ''' </summary>
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        Dim gta3exe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gta3\gta3.exe")
        Dim gta3installed As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\GTA3\gta3.exe")


        If gta3installed = True Then
            gta3installedlabel.Text = "Yes"
        Else
            gta3installedlabel.Text = "No"
        End If

        If gta3installedlabel.Text = "Yes" Then
            gta3installedlabel.ForeColor = Color.Green
        End If

        If gta3installedlabel.Text = "No" Then
            gta3installedlabel.ForeColor = Color.Red
        End If

        If gta3exe = True Then
            gta3launchconfig.Text = "Yes"
        Else
            gta3launchconfig.Text = "No"
        End If

        If gta3launchconfig.Text = "Yes" Then
            gta3launchconfig.ForeColor = Color.Green
        End If

        If gta3launchconfig.Text = "No" Then
            gta3launchconfig.ForeColor = Color.Red
        End If


        '''''''''''''''''''''''''VICE CITY


        Dim vcexe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gtavc\gta-vc.exe")
        Dim vcinstalled As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\Grand Theft Auto Vice City\gta-vc.exe")

        If vcinstalled = True Then
            vcinstalledlabel.Text = "Yes"
        Else
            vcinstalledlabel.Text = "No"
        End If

        If vcinstalledlabel.Text = "Yes" Then
            vcinstalledlabel.ForeColor = Color.Green
        End If

        If vcinstalledlabel.Text = "No" Then
            vcinstalledlabel.ForeColor = Color.Red
        End If

        If vcexe = True Then
            vcconfiglabel.Text = "Yes"
        Else
            vcconfiglabel.Text = "No"
        End If

        If vcconfiglabel.Text = "Yes" Then
            vcconfiglabel.ForeColor = Color.Green
        End If

        If vcconfiglabel.Text = "No" Then
            vcconfiglabel.ForeColor = Color.Red
        End If

        '''''''''''''''''''''SAN ANDREAS

        Dim saexe As Boolean = My.Computer.FileSystem.FileExists("C:\GTALauncher\exe's\gtasa\gta_sa.exe")
        Dim sainstalled As Boolean = My.Computer.FileSystem.FileExists("C:\Program Files\Rockstar Games\GTA San Andreas\gta_sa.exe")

        If sainstalled = True Then
            sainstalledlabel.Text = "Yes"
        Else
            sainstalledlabel.Text = "No"
        End If

        If sainstalledlabel.Text = "Yes" Then
            sainstalledlabel.ForeColor = Color.Green
        End If

        If sainstalledlabel.Text = "No" Then
            sainstalledlabel.ForeColor = Color.Red
        End If

        If saexe = True Then
            saconfiglabel.Text = "Yes"
        Else
            saconfiglabel.Text = "No"
        End If

        If saconfiglabel.Text = "Yes" Then
            saconfiglabel.ForeColor = Color.Green
        End If

        If saconfiglabel.Text = "No" Then
            saconfiglabel.ForeColor = Color.Red
        End If
    End Sub


    ''' <summary>
    ''' Opens the about box at most once at a time.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Checks the backing field m_AboutBox1 rather than the AboutBox1 property, because reading
        ' the default-instance property would create a form instead of reporting that none exists.
        ' IsDisposed covers a box that was opened and then closed.
        If My.Forms.m_AboutBox1 Is Nothing OrElse My.Forms.m_AboutBox1.IsDisposed Then
            ' Reached only when there is no live about box. Touching AboutBox1 then creates a
            ' fresh default instance and shows it modelessly. If one is already open, the click
            ' does nothing and does not bring that box to the front.
            AboutBox1.Show()
        End If
    End Sub
End Class
