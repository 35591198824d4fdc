' Fills a Windows Forms window with readings from the Visual Basic My namespace. The readings
' cover the computer name, drive count, clock, user, keyboard and mouse state, network
' availability, the primary screen, memory and operating system, plus a grid bound to the drive
' collection. The same read-and-color sequence runs on load, from the Refreshinfo button and from
' the Refresh menu item, and each run overwrites the labels with values taken at that moment.
' Boolean readings are turned into text and colored green or red by comparing that text. Other
' readings are always green.
Option Explicit On 
''' <summary>
''' Declares no fields of its own, so nothing is cached between handlers and each one reads every
''' value fresh from My.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Gives the labels their first values. The two refresh handlers copy this sequence, so a label
    ''' added or changed here must be changed in all three places.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set title to include time that the form loaded
        Me.Text = "Techno YourSystem - " & CStr(DateTime.Now)

        ' show Computer name.
        Me.computerNameLabel.Text = My.Computer.Name
        ' Make the label green
        Me.computerNameLabel.ForeColor = Color.Green


        ' Show number of drives in the collection of drives (from FileSystem property)
        Me.driveCountLabel.Text = _
            CStr(My.Computer.FileSystem.Drives.Count)

        'Show the local time with a format of Month/Day/Year hour:minutes AM/PM
        Me.clockLabel.Text = My.Computer.Clock.LocalTime.ToString("MM/dd/yyyy hh:mm tt")
        ' Make the label green
        Me.clockLabel.ForeColor = Color.Green

        'Show the current user in a status bar

        ' show current user
        Me.user.Text = My.User.Name

        ' Make the label green if the user is an admin
        If My.User.IsInRole("Administrators") Then Me.user.ForeColor = Color.Green
        ' The padding spaces on both sides position the timestamp inside the status strip.
        ' CStr(DateTime.Now) uses the current culture's general date format, which can differ from
        ' the explicit pattern used for clockLabel.
        Me.ToolStripStatusLabel1.Text = "                                                       " & CStr(DateTime.Now) & "                                   "
        Me.ToolStripStatusLabel1.ForeColor = Color.IndianRed

        ' The Boolean is converted implicitly to the string "True" or "False". The two tests below
        ' compare against exactly those strings, so exactly one of them matches and the label is
        ' always recolored.
        Me.capstext.Text = My.Computer.Keyboard.CapsLock
        If Me.capstext.Text = "True" Then Me.capstext.ForeColor = Color.Green
        If Me.capstext.Text = "False" Then Me.capstext.ForeColor = Color.Red
        ' The Alt, Ctrl and Shift readings are a snapshot taken when the line runs, so they show
        ' True only if the key is held down at that instant.
        Me.alttext.Text = My.Computer.Keyboard.AltKeyDown
        If Me.alttext.Text = "True" Then Me.alttext.ForeColor = Color.Green
        If Me.alttext.Text = "False" Then Me.alttext.ForeColor = Color.Red
        Me.controldowntext.Text = My.Computer.Keyboard.CtrlKeyDown
        If Me.controldowntext.Text = "True" Then Me.controldowntext.ForeColor = Color.Green
        If Me.controldowntext.Text = "False" Then Me.controldowntext.ForeColor = Color.Red
        Me.numtext.Text = My.Computer.Keyboard.NumLock
        If Me.numtext.Text = "True" Then Me.numtext.ForeColor = Color.Green
        If Me.numtext.Text = "False" Then Me.numtext.ForeColor = Color.Red
        Me.scrollock.Text = My.Computer.Keyboard.ScrollLock
        If Me.scrollock.Text = "True" Then Me.scrollock.ForeColor = Color.Green
        If Me.scrollock.Text = "False" Then Me.scrollock.ForeColor = Color.Red
        Me.shiftdown.Text = My.Computer.Keyboard.ShiftKeyDown
        If Me.shiftdown.Text = "True" Then Me.shiftdown.ForeColor = Color.Green
        If Me.shiftdown.Text = "False" Then Me.shiftdown.ForeColor = Color.Red
        ' The same text-compare coloring pattern is used for the mouse, network and screen
        ' readings that follow.
        Me.mousebuttonsswapped.Text = My.Computer.Mouse.ButtonsSwapped
        If Me.mousebuttonsswapped.Text = "True" Then Me.mousebuttonsswapped.ForeColor = Color.Green
        If Me.mousebuttonsswapped.Text = "False" Then Me.mousebuttonsswapped.ForeColor = Color.Red
        Me.network.Text = My.Computer.Network.IsAvailable
        If Me.network.Text = "True" Then Me.network.ForeColor = Color.Green
        If Me.network.Text = "False" Then Me.network.ForeColor = Color.Red
        ' BitsPerPixel is an integer, so it has no red state and is always green; a 32-bit display
        ' shows "32".
        Me.bitsperpixel.Text = My.Computer.Screen.BitsPerPixel
        Me.bitsperpixel.ForeColor = Color.Green
        Me.devicename.Text = My.Computer.Screen.DeviceName
        Me.devicename.ForeColor = Color.Green
        ' My.Computer.Screen refers to the primary screen, so this label is expected to read True
        ' and turn green.
        Me.prim.Text = My.Computer.Screen.Primary
        If Me.prim.Text = "True" Then Me.prim.ForeColor = Color.Green
        If Me.prim.Text = "False" Then Me.prim.ForeColor = Color.Red
        ' The memory values are unsigned 64-bit byte counts, and CStr gives the raw digits with no
        ' unit or grouping, so 8 GiB shows as 8589934592.
        Me.AvailablePhysicalMemory.Text = CStr(My.Computer.Info.AvailablePhysicalMemory)
        Me.AvailablePhysicalMemory.ForeColor = Color.Green
        Me.AvailableVirtualMemory.Text = CStr(My.Computer.Info.AvailableVirtualMemory)
        Me.AvailableVirtualMemory.ForeColor = Color.Green
        Me.OSFullName.Text = My.Computer.Info.OSFullName
        Me.OSFullName.ForeColor = Color.Green
        Me.OSPlatform.Text = My.Computer.Info.OSPlatform
        Me.OSPlatform.ForeColor = Color.Green
        Me.OSVersion.Text = My.Computer.Info.OSVersion
        Me.OSVersion.ForeColor = Color.Green
        Me.TotalPhysicalMemory.Text = CStr(My.Computer.Info.TotalPhysicalMemory)
        Me.TotalPhysicalMemory.ForeColor = Color.Green
        Me.TotalVirtualMemory.Text = CStr(My.Computer.Info.TotalVirtualMemory)
        Me.TotalVirtualMemory.ForeColor = Color.Green

        ' populate the grid; set the source to the drives property of FileSystem object, 
        ' which is the collection of Drives
        ' add a handler for the edit's DataError Event 
        AddHandler Me.drivesDataGridView.DataError, AddressOf Me.drivesDataGridView_DataError
        ' set the data source of the grid control to the Drive collection
        Me.drivesDataGridView.DataSource = My.Computer.FileSystem.Drives
        ' The columns are generated from the public properties of the DriveInfo items in the bound
        ' collection. A value that cannot be read raises the grid's DataError event instead of an
        ' unhandled exception.
        Me.drivesDataGridView.AutoGenerateColumns = True

    End Sub

    ''' <summary>
    ''' Has an empty body, but attaching it to DataError stops the grid from showing its default
    ''' error dialog. Cells whose value throws while being read, such as DriveInfo size properties
    ''' on a drive that is not ready, are simply left without a value.
    ''' </summary>
    Private Sub drivesDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
    End Sub


    ''' <summary>
    ''' Repeats the load sequence, including the status strip timestamp, so a click brings every
    ''' label up to date.
    ''' </summary>
    Private Sub Refreshinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Refreshinfo.Click

        ' The title time uses the culture's general format, while clockLabel below uses a fixed
        ' pattern, so the two may look different.
        Me.Text = "Techno YourSystem - " & CStr(DateTime.Now)
        Me.computerNameLabel.Text = My.Computer.Name

        Me.computerNameLabel.ForeColor = Color.Green


        ' Drives lists every logical drive, including ones that are not ready. A machine with a
        ' hard disk C: and an empty optical drive D: therefore shows 2.
        Me.driveCountLabel.Text = _
            CStr(My.Computer.FileSystem.Drives.Count)

        ' "hh" is the 12-hour clock, so "tt" adds the AM/PM marker: 14:05 shows as 02:05 PM. The
        ' "/" is replaced by the current culture's date separator.
        Me.clockLabel.Text = My.Computer.Clock.LocalTime.ToString("MM/dd/yyyy hh:mm tt")
        ' The clock label is green regardless of the time value.
        Me.clockLabel.ForeColor = Color.Green
        Me.user.Text = My.User.Name

        ' There is no Else branch, so a user outside the Administrators group keeps whatever color
        ' the label already had. A label once turned green stays green for the life of the form.
        If My.User.IsInRole("Administrators") Then Me.user.ForeColor = Color.Green
        Me.ToolStripStatusLabel1.Text = "                                                       " & CStr(DateTime.Now) & "                                   "
        Me.ToolStripStatusLabel1.ForeColor = Color.IndianRed

        ' Lock-key states can change between clicks, so they are re-read and recolored on every
        ' refresh.
        Me.capstext.Text = My.Computer.Keyboard.CapsLock
        If Me.capstext.Text = "True" Then Me.capstext.ForeColor = Color.Green
        If Me.capstext.Text = "False" Then Me.capstext.ForeColor = Color.Red
        Me.alttext.Text = My.Computer.Keyboard.AltKeyDown
        If Me.alttext.Text = "True" Then Me.alttext.ForeColor = Color.Green
        If Me.alttext.Text = "False" Then Me.alttext.ForeColor = Color.Red
        Me.controldowntext.Text = My.Computer.Keyboard.CtrlKeyDown
        If Me.controldowntext.Text = "True" Then Me.controldowntext.ForeColor = Color.Green
        If Me.controldowntext.Text = "False" Then Me.controldowntext.ForeColor = Color.Red
        Me.numtext.Text = My.Computer.Keyboard.NumLock
        If Me.numtext.Text = "True" Then Me.numtext.ForeColor = Color.Green
        If Me.numtext.Text = "False" Then Me.numtext.ForeColor = Color.Red
        Me.scrollock.Text = My.Computer.Keyboard.ScrollLock
        If Me.scrollock.Text = "True" Then Me.scrollock.ForeColor = Color.Green
        If Me.scrollock.Text = "False" Then Me.scrollock.ForeColor = Color.Red
        Me.shiftdown.Text = My.Computer.Keyboard.ShiftKeyDown
        If Me.shiftdown.Text = "True" Then Me.shiftdown.ForeColor = Color.Green
        If Me.shiftdown.Text = "False" Then Me.shiftdown.ForeColor = Color.Red
        Me.mousebuttonsswapped.Text = My.Computer.Mouse.ButtonsSwapped
        If Me.mousebuttonsswapped.Text = "True" Then Me.mousebuttonsswapped.ForeColor = Color.Green
        If Me.mousebuttonsswapped.Text = "False" Then Me.mousebuttonsswapped.ForeColor = Color.Red
        Me.network.Text = My.Computer.Network.IsAvailable
        If Me.network.Text = "True" Then Me.network.ForeColor = Color.Green
        If Me.network.Text = "False" Then Me.network.ForeColor = Color.Red
        ' As on load, the screen and memory values are read again here, so a change in display
        ' depth or free memory shows after each click.
        Me.bitsperpixel.Text = My.Computer.Screen.BitsPerPixel
        Me.bitsperpixel.ForeColor = Color.Green
        Me.devicename.Text = My.Computer.Screen.DeviceName
        Me.devicename.ForeColor = Color.Green
        Me.prim.Text = My.Computer.Screen.Primary
        If Me.prim.Text = "True" Then Me.prim.ForeColor = Color.Green
        If Me.prim.Text = "False" Then Me.prim.ForeColor = Color.Red
        ' Available memory changes constantly, so two clicks a moment apart usually show different
        ' byte counts.
        Me.AvailablePhysicalMemory.Text = CStr(My.Computer.Info.AvailablePhysicalMemory)
        Me.AvailablePhysicalMemory.ForeColor = Color.Green
        Me.AvailableVirtualMemory.Text = CStr(My.Computer.Info.AvailableVirtualMemory)
        Me.AvailableVirtualMemory.ForeColor = Color.Green
        Me.OSFullName.Text = My.Computer.Info.OSFullName
        Me.OSFullName.ForeColor = Color.Green
        Me.OSPlatform.Text = My.Computer.Info.OSPlatform
        Me.OSPlatform.ForeColor = Color.Green
        Me.OSVersion.Text = My.Computer.Info.OSVersion

        Me.OSVersion.ForeColor = Color.Green
        Me.TotalPhysicalMemory.Text = CStr(My.Computer.Info.TotalPhysicalMemory)
        Me.TotalPhysicalMemory.ForeColor = Color.Green
        Me.TotalVirtualMemory.Text = CStr(My.Computer.Info.TotalVirtualMemory)
        Me.TotalVirtualMemory.ForeColor = Color.Green


        AddHandler Me.drivesDataGridView.DataError, AddressOf Me.drivesDataGridView_DataError
        ' Assigning DataSource again makes the grid read the drive collection again, so drives
        ' added or removed since the last refresh appear.
        Me.drivesDataGridView.DataSource = My.Computer.FileSystem.Drives
        Me.drivesDataGridView.AutoGenerateColumns = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the about box only when it is not already open.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click


        ' Reading the backing field m_AboutBox1 directly avoids the automatic instance creation
        ' that reading My.Forms.AboutBox1 would trigger. The default instance is therefore created
        ' only when it is null or has been closed and disposed. If the box is already open, the
        ' click does nothing and does not bring it to the front.
        If My.Forms.m_AboutBox1 Is Nothing OrElse My.Forms.m_AboutBox1.IsDisposed Then
            AboutBox1.Show()
        End If


    End Sub

    ''' <summary>
    ''' Runs the same refresh as the Refreshinfo button, except that it does not touch
    ''' ToolStripStatusLabel1. The status strip therefore keeps the time of the last load or button
    ''' click.
    ''' </summary>
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        Me.Text = "Techno YourSystem - " & CStr(DateTime.Now)
        Me.computerNameLabel.Text = My.Computer.Name


        ' Make the label green
        Me.computerNameLabel.ForeColor = Color.Green


        ' Show number of drives in the collection of drives (from FileSystem property)
        Me.driveCountLabel.Text = _
            CStr(My.Computer.FileSystem.Drives.Count)

        'Show the local time with a format of Month/Day/Year hour:minutes AM/PM
        Me.clockLabel.Text = My.Computer.Clock.LocalTime.ToString("MM/dd/yyyy hh:mm tt")
        ' Make the label green
        Me.clockLabel.ForeColor = Color.Green


        ' show current user
        Me.user.Text = My.User.Name
        ' Make the label green if the user is an admin
        If My.User.IsInRole("Administrators") Then Me.user.ForeColor = Color.Green

        Me.user.Text = My.User.Name
        ' Make the label green if the user is an admin
        If My.User.IsInRole("Administrators") Then Me.user.ForeColor = Color.Green

        ' The same Boolean-as-text coloring as on load: "True" becomes green and "False" becomes
        ' red.
        Me.capstext.Text = My.Computer.Keyboard.CapsLock
        If Me.capstext.Text = "True" Then Me.capstext.ForeColor = Color.Green
        If Me.capstext.Text = "False" Then Me.capstext.ForeColor = Color.Red
        Me.alttext.Text = My.Computer.Keyboard.AltKeyDown
        If Me.alttext.Text = "True" Then Me.alttext.ForeColor = Color.Green
        If Me.alttext.Text = "False" Then Me.alttext.ForeColor = Color.Red
        Me.controldowntext.Text = My.Computer.Keyboard.CtrlKeyDown
        If Me.controldowntext.Text = "True" Then Me.controldowntext.ForeColor = Color.Green
        If Me.controldowntext.Text = "False" Then Me.controldowntext.ForeColor = Color.Red
        Me.numtext.Text = My.Computer.Keyboard.NumLock
        If Me.numtext.Text = "True" Then Me.numtext.ForeColor = Color.Green
        If Me.numtext.Text = "False" Then Me.numtext.ForeColor = Color.Red
        Me.scrollock.Text = My.Computer.Keyboard.ScrollLock
        If Me.scrollock.Text = "True" Then Me.scrollock.ForeColor = Color.Green
        If Me.scrollock.Text = "False" Then Me.scrollock.ForeColor = Color.Red
        Me.shiftdown.Text = My.Computer.Keyboard.ShiftKeyDown
        If Me.shiftdown.Text = "True" Then Me.shiftdown.ForeColor = Color.Green
        If Me.shiftdown.Text = "False" Then Me.shiftdown.ForeColor = Color.Red
        Me.mousebuttonsswapped.Text = My.Computer.Mouse.ButtonsSwapped
        If Me.mousebuttonsswapped.Text = "True" Then Me.mousebuttonsswapped.ForeColor = Color.Green
        If Me.mousebuttonsswapped.Text = "False" Then Me.mousebuttonsswapped.ForeColor = Color.Red
        ' Network availability reflects the moment of the click, so a connection dropped since
        ' load is shown in red after this refresh.
        Me.network.Text = My.Computer.Network.IsAvailable
        If Me.network.Text = "True" Then Me.network.ForeColor = Color.Green
        If Me.network.Text = "False" Then Me.network.ForeColor = Color.Red
        Me.bitsperpixel.Text = My.Computer.Screen.BitsPerPixel
        Me.bitsperpixel.ForeColor = Color.Green
        Me.devicename.Text = My.Computer.Screen.DeviceName
        Me.devicename.ForeColor = Color.Green
        Me.prim.Text = My.Computer.Screen.Primary
        If Me.prim.Text = "True" Then Me.prim.ForeColor = Color.Green
        If Me.prim.Text = "False" Then Me.prim.ForeColor = Color.Red
        ' The memory figures are raw byte counts, the same as on load.
        Me.AvailablePhysicalMemory.Text = CStr(My.Computer.Info.AvailablePhysicalMemory)
        Me.AvailablePhysicalMemory.ForeColor = Color.Green
        Me.AvailableVirtualMemory.Text = CStr(My.Computer.Info.AvailableVirtualMemory)
        Me.AvailableVirtualMemory.ForeColor = Color.Green
        Me.OSFullName.Text = My.Computer.Info.OSFullName
        Me.OSFullName.ForeColor = Color.Green
        Me.OSPlatform.Text = My.Computer.Info.OSPlatform
        Me.OSPlatform.ForeColor = Color.Green
        Me.OSVersion.Text = My.Computer.Info.OSVersion
        Me.OSVersion.ForeColor = Color.Green
        Me.TotalPhysicalMemory.Text = CStr(My.Computer.Info.TotalPhysicalMemory)
        Me.TotalPhysicalMemory.ForeColor = Color.Green
        Me.TotalVirtualMemory.Text = CStr(My.Computer.Info.TotalVirtualMemory)
        Me.TotalVirtualMemory.ForeColor = Color.Green


        ' add a handler for the edit's DataError Event 
        AddHandler Me.drivesDataGridView.DataError, AddressOf Me.drivesDataGridView_DataError
        ' set the data source of the grid control to the Drive collection
        Me.drivesDataGridView.DataSource = My.Computer.FileSystem.Drives
        ' Setting AutoGenerateColumns after DataSource leaves the generated columns in place,
        ' because generation already defaults to on for a grid bound in code.
        Me.drivesDataGridView.AutoGenerateColumns = True

    End Sub
End Class
