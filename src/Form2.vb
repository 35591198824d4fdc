''' <summary>
''' Hosts a WebBrowser control with an address box, a status label, navigation buttons and menu
''' items that open fixed sites. Addresses typed by the user go through Navigate, which builds a Uri
''' from the trimmed address text and reports a failed parse in a message box. The control's
''' Navigating event sets the status to "Navigating...", and its Navigated event writes the loaded
''' address back into the address box and resets the status to "Ready". The address box therefore
''' ends up showing the page actually loaded rather than what was typed. Menu items and toolbar
''' buttons pass their address strings straight to the control, so they skip the Uri check in
''' Navigate.
''' </summary>
Public Class Form2


    'A Quick and Simple Web Browser for the Form.


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Links, the right-click menu and keyboard shortcuts inside the hosted page are switched
        ' on at load, whatever the designer settings leave.
        webBrowser1.AllowNavigation = True
        webBrowser1.IsWebBrowserContextMenuEnabled = True
        webBrowser1.WebBrowserShortcutsEnabled = True
    End Sub

#Region "Simple Web Browser"

    ''' <summary>
    ''' Navigate reads this value and the Navigated handler writes it. The getter trims, so leading
    ''' or trailing spaces typed by the user never reach the Uri constructor.
    ''' </summary>
    Private Property browserUrl() As String
        Get
            ' Return the contents of the browser address text box.
            Return Me.browserAddressTextBox.Text.Trim()
        End Get

        Set(ByVal value As String)
            ' Set the contents of the browser address text box.
            Me.browserAddressTextBox.Text = value
        End Set
    End Property

    ''' <summary>
    ''' An empty or whitespace-only message maps to the idle text. For example, the Navigated
    ''' handler passes String.Empty and the label then reads "Ready".
    ''' </summary>
    Private Sub updateBrowserStatus(ByVal message As String)
        If message.Trim() = String.Empty Then
            message = "Ready"
        End If

        Me.browserStatusLabel.Text = message
    End Sub

    Private Sub browserGoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserGoButton.Click
        Me.Navigate()
    End Sub

    Private Sub Navigate()
        Try
            Me.webBrowser1.Navigate(New Uri(Me.browserUrl))
        Catch
            MessageBox.Show("Invalid Url.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub browserBackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserBackButton.Click
        ' GoBack returns False and does nothing when there is no earlier page, so pressing Back on
        ' the first page is harmless.
        Me.webBrowser1.GoBack()
    End Sub

    Private Sub browserForwardButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserForwardButton.Click
        ' Like Back, this returns False without error when there is no later page in the history.
        Me.webBrowser1.GoForward()
    End Sub

    Private Sub webBrowser1_Navigated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles webBrowser1.Navigated
        ' e.Url is the address the control loaded, so anything the user typed is overwritten once
        ' loading completes.
        Me.browserUrl = e.Url.ToString()
        Me.updateBrowserStatus(String.Empty)
    End Sub

    Private Sub webBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles webBrowser1.Navigating
        ' Navigating fires before the load starts, which gives the label a busy state that
        ' Navigated later clears.
        Me.updateBrowserStatus("Navigating...")
    End Sub

    Public Sub Form2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter arrives as a carriage-return character, so only Enter triggers the same path as
        ' the Go button.
        If e.KeyChar = vbCr Then
            Navigate()
        End If
    End Sub

    Private Sub browserStopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserStopButton.Click
        ' Stop cancels a pending load. Navigated may then never fire, and the status can stay at
        ' "Navigating...".
        Me.webBrowser1.Stop()
    End Sub

    Private Sub browserRefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browserRefreshButton.Click
        Me.webBrowser1.Navigate("www.gta-home.example")
    End Sub

    Private Sub JarjarsGTAPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JarjarsGTAPageToolStripMenuItem.Click
        ' The menu items below hand fixed strings to the control's string overload, which bypasses
        ' the Uri check and the "Invalid Url." box in Navigate.
        Me.webBrowser1.Navigate("www.gta-home.example")
    End Sub

    Private Sub KestrelsGTAPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KestrelsGTAPageToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.kestrel-gta.example")
    End Sub

    Private Sub MarlowsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarlowsToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://marlow-files.example/")
    End Sub

    Private Sub GTAForumsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAForumsToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gtaforums.com")
    End Sub

    Private Sub GTAGARAGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAGARAGToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gtagarage.com")
    End Sub

    Private Sub GTAToolsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAToolsToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gtatools.com")
    End Sub

    Private Sub GTADownloadscomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTADownloadscomToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gta-downloads.com")
    End Sub

    Private Sub GTAmodsdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAmodsdeToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gta-mods.de")
    End Sub

    Private Sub GTAActioncomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAActioncomToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gta-action.com")
    End Sub

    Private Sub HaldenGTAModdingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HaldenGTAModdingToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://halden-modding.example/")
    End Sub

    Private Sub MainPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPageToolStripMenuItem.Click
        Me.webBrowser1.Navigate("www.gtanet.com")
    End Sub

    Private Sub GTA3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTA3ToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gta3.com/")
    End Sub

    Private Sub GTAViceCityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAViceCityToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gtavice.com/")
    End Sub

    Private Sub GTASanAnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTASanAnToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gtasanandreas.net/")
    End Sub

    Private Sub GTALCSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTALCSToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gtalibertycitystories.net/")
    End Sub

    Private Sub GTA4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTA4ToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gta4.net/")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Refresh reloads the page currently shown, without changing the address box.
        Me.webBrowser1.Refresh()
    End Sub

    Private Sub GTAUniverseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTAUniverseToolStripMenuItem.Click
        Me.webBrowser1.Navigate("http://www.gtauniverse.net")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' This fixed address goes directly to the control, like the menu items above.
        Me.webBrowser1.Navigate("http://www.google.com")
    End Sub

#End Region

End Class
