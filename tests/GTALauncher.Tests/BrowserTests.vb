Imports System.Reflection

''' <summary>
''' Each test opens Form2 through SplashScreen1's Browser item inside Ui.Run. Dialogs records the
''' message boxes shown while it is in scope, so a test can assert which messages appeared, if any.
''' </summary>
Public Class BrowserTests
    <Fact>
    Public Sub GoRefusesAnAddressThatIsNoUrl()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.BrowserToolStripMenuItem.PerformClick()
                   Dim browser = Ui.OpenForm(Of GTALauncher.Form2)()
                   browser.browserAddressTextBox.Text = "no address"
                   Using dialogs As New Dialogs()
                       ' The text "no address" is not a URL, so exactly one message, "Invalid
                       ' Url.", is expected.
                       browser.browserGoButton.PerformClick()
                       Assert.Equal({"Invalid Url."}, dialogs.Messages)
                   End Using
                   Using dialogs As New Dialogs()
                       ' The URL is padded with spaces on both sides, and the test expects Go to
                       ' accept it without any message.
                       browser.browserAddressTextBox.Text = "  http://gta.example/  "
                       browser.browserGoButton.PerformClick()
                       ' The Cast to ToolStripItem gives the strip's buttons and the split
                       ' button's menu items a common type, so Concat can join them. Every one of
                       ' them is clicked, and none may show a message.
                       For Each item In browser.simpleBrowserToolStrip.Items.OfType(Of ToolStripButton).Cast(Of ToolStripItem).Concat(browser.ToolStripSplitButton1.DropDownItems.OfType(Of ToolStripMenuItem))
                           item.PerformClick()
                       Next
                       Assert.Empty(dialogs.Messages)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub EnterInTheAddressBoxGoes()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.BrowserToolStripMenuItem.PerformClick()
                   Dim browser = Ui.OpenForm(Of GTALauncher.Form2)()
                   browser.browserAddressTextBox.Text = "no address"
                   Dim box = browser.browserAddressTextBox.TextBox
                   ' &H102 is WM_CHAR and 13 is the carriage return, so this message is an Enter
                   ' keystroke aimed at the hosted text box.
                   Dim enter = Message.Create(box.Handle, &H102, New IntPtr(13), IntPtr.Zero)
                   Using dialogs As New Dialogs()
                       ' ProcessKeyMessage is not public, so reflection feeds the Enter message in
                       ' as if it had been typed. Enter must behave like Go and give the same
                       ' "Invalid Url." message.
                       box.GetType().GetMethod("ProcessKeyMessage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {enter})
                       Assert.Equal({"Invalid Url."}, dialogs.Messages)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TheStatusLineAndAddressFollowTheBrowser()
        Ui.Run(Sub()
                   Ui.Forms.SplashScreen1.BrowserToolStripMenuItem.PerformClick()
                   Dim browser = Ui.OpenForm(Of GTALauncher.Form2)()
                   ' This helper invokes webBrowser1's non-public On* method by name, which raises
                   ' its events without loading any page.
                   Dim raise = Sub(name As String, args As EventArgs) browser.webBrowser1.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(browser.webBrowser1, {args})
                   raise("OnNavigating", New WebBrowserNavigatingEventArgs(New Uri("http://gta.example/"), ""))
                   Assert.Equal("Navigating...", browser.browserStatusLabel.Text)
                   ' The URL after navigation differs from the one seen while navigating, so the
                   ' address box must take the navigated URL and not the earlier one.
                   raise("OnNavigated", New WebBrowserNavigatedEventArgs(New Uri("http://gta.example/mods")))
                   Assert.Equal("Ready", browser.browserStatusLabel.Text)
                   Assert.Equal("http://gta.example/mods", browser.browserAddressTextBox.Text)
               End Sub)
    End Sub
End Class
