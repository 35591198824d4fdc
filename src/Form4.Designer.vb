<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Refreshinfo = New System.Windows.Forms.Button
        Me.drivesDataGridView = New System.Windows.Forms.DataGridView
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.OSVersion = New System.Windows.Forms.Label
        Me.TotalPhysicalMemory = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TotalVirtualMemory = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.AvailablePhysicalMemory = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.AvailableVirtualMemory = New System.Windows.Forms.Label
        Me.OSPlatform = New System.Windows.Forms.Label
        Me.OSFullName = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.prim = New System.Windows.Forms.Label
        Me.devicename = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.bitsperpixel = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.network = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.mousebuttonsswapped = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.scrollock = New System.Windows.Forms.Label
        Me.shiftdown = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.controldowntext = New System.Windows.Forms.Label
        Me.numtext = New System.Windows.Forms.Label
        Me.alttext = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.capstext = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.driveCountLabel = New System.Windows.Forms.Label
        Me.clockLabel = New System.Windows.Forms.Label
        Me.computerNameLabel = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.user = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.drivesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Refreshinfo
        '
        Me.Refreshinfo.Location = New System.Drawing.Point(524, 166)
        Me.Refreshinfo.Name = "Refreshinfo"
        Me.Refreshinfo.Size = New System.Drawing.Size(71, 24)
        Me.Refreshinfo.TabIndex = 28
        Me.Refreshinfo.Text = "Refresh"
        '
        'drivesDataGridView
        '
        Me.drivesDataGridView.AllowUserToOrderColumns = True
        Me.drivesDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.drivesDataGridView.Location = New System.Drawing.Point(0, 238)
        Me.drivesDataGridView.Name = "drivesDataGridView"
        Me.drivesDataGridView.Size = New System.Drawing.Size(595, 109)
        Me.drivesDataGridView.TabIndex = 27
        Me.drivesDataGridView.Text = "DataGridView1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.OSVersion)
        Me.GroupBox6.Controls.Add(Me.TotalPhysicalMemory)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.TotalVirtualMemory)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.AvailablePhysicalMemory)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.AvailableVirtualMemory)
        Me.GroupBox6.Controls.Add(Me.OSPlatform)
        Me.GroupBox6.Controls.Add(Me.OSFullName)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 101)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(315, 131)
        Me.GroupBox6.TabIndex = 24
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Information"
        '
        'OSVersion
        '
        Me.OSVersion.AutoSize = True
        Me.OSVersion.Location = New System.Drawing.Point(78, 105)
        Me.OSVersion.Name = "OSVersion"
        Me.OSVersion.Size = New System.Drawing.Size(39, 13)
        Me.OSVersion.TabIndex = 7
        Me.OSVersion.Text = "Label2"
        '
        'TotalPhysicalMemory
        '
        Me.TotalPhysicalMemory.AutoSize = True
        Me.TotalPhysicalMemory.Location = New System.Drawing.Point(130, 39)
        Me.TotalPhysicalMemory.Name = "TotalPhysicalMemory"
        Me.TotalPhysicalMemory.Size = New System.Drawing.Size(39, 13)
        Me.TotalPhysicalMemory.TabIndex = 8
        Me.TotalPhysicalMemory.Text = "Label2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Virtual Memory Available"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 79)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 13)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Operating System"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Total Virtual Memory"
        '
        'TotalVirtualMemory
        '
        Me.TotalVirtualMemory.AutoSize = True
        Me.TotalVirtualMemory.Location = New System.Drawing.Point(121, 65)
        Me.TotalVirtualMemory.Name = "TotalVirtualMemory"
        Me.TotalVirtualMemory.Size = New System.Drawing.Size(39, 13)
        Me.TotalVirtualMemory.TabIndex = 13
        Me.TotalVirtualMemory.Text = "Label2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 92)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "OS Platform"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(113, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Total Physical Memory"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 105)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "OS Version"
        '
        'AvailablePhysicalMemory
        '
        Me.AvailablePhysicalMemory.AutoSize = True
        Me.AvailablePhysicalMemory.Location = New System.Drawing.Point(150, 26)
        Me.AvailablePhysicalMemory.Name = "AvailablePhysicalMemory"
        Me.AvailablePhysicalMemory.Size = New System.Drawing.Size(39, 13)
        Me.AvailablePhysicalMemory.TabIndex = 2
        Me.AvailablePhysicalMemory.Text = "Label2"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(16, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(132, 13)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Physical Memory Available"
        '
        'AvailableVirtualMemory
        '
        Me.AvailableVirtualMemory.AutoSize = True
        Me.AvailableVirtualMemory.Location = New System.Drawing.Point(140, 52)
        Me.AvailableVirtualMemory.Name = "AvailableVirtualMemory"
        Me.AvailableVirtualMemory.Size = New System.Drawing.Size(39, 13)
        Me.AvailableVirtualMemory.TabIndex = 6
        Me.AvailableVirtualMemory.Text = "Label2"
        '
        'OSPlatform
        '
        Me.OSPlatform.AutoSize = True
        Me.OSPlatform.Location = New System.Drawing.Point(81, 92)
        Me.OSPlatform.Name = "OSPlatform"
        Me.OSPlatform.Size = New System.Drawing.Size(39, 13)
        Me.OSPlatform.TabIndex = 6
        Me.OSPlatform.Text = "Label2"
        '
        'OSFullName
        '
        Me.OSFullName.AutoSize = True
        Me.OSFullName.Location = New System.Drawing.Point(108, 79)
        Me.OSFullName.Name = "OSFullName"
        Me.OSFullName.Size = New System.Drawing.Size(39, 13)
        Me.OSFullName.TabIndex = 7
        Me.OSFullName.Text = "Label2"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.prim)
        Me.GroupBox5.Controls.Add(Me.devicename)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.bitsperpixel)
        Me.GroupBox5.Location = New System.Drawing.Point(221, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(162, 89)
        Me.GroupBox5.TabIndex = 25
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Screen"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Device Name"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(15, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 13)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Primary"
        '
        'prim
        '
        Me.prim.AutoSize = True
        Me.prim.Location = New System.Drawing.Point(58, 56)
        Me.prim.Name = "prim"
        Me.prim.Size = New System.Drawing.Size(39, 13)
        Me.prim.TabIndex = 7
        Me.prim.Text = "Label2"
        '
        'devicename
        '
        Me.devicename.AutoSize = True
        Me.devicename.Location = New System.Drawing.Point(89, 43)
        Me.devicename.Name = "devicename"
        Me.devicename.Size = New System.Drawing.Size(39, 13)
        Me.devicename.TabIndex = 6
        Me.devicename.Text = "Label2"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(15, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Bits Per Pixel"
        '
        'bitsperpixel
        '
        Me.bitsperpixel.AutoSize = True
        Me.bitsperpixel.Location = New System.Drawing.Point(85, 30)
        Me.bitsperpixel.Name = "bitsperpixel"
        Me.bitsperpixel.Size = New System.Drawing.Size(39, 13)
        Me.bitsperpixel.TabIndex = 2
        Me.bitsperpixel.Text = "Label2"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.network)
        Me.GroupBox4.Location = New System.Drawing.Point(389, 64)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(197, 55)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Network"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Network Available"
        '
        'network
        '
        Me.network.AutoSize = True
        Me.network.Location = New System.Drawing.Point(111, 26)
        Me.network.Name = "network"
        Me.network.Size = New System.Drawing.Size(39, 13)
        Me.network.TabIndex = 2
        Me.network.Text = "Label2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.mousebuttonsswapped)
        Me.GroupBox3.Location = New System.Drawing.Point(389, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(197, 56)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Mouse"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Mouse Buttons Spawed"
        '
        'mousebuttonsswapped
        '
        Me.mousebuttonsswapped.AutoSize = True
        Me.mousebuttonsswapped.Location = New System.Drawing.Point(138, 25)
        Me.mousebuttonsswapped.Name = "mousebuttonsswapped"
        Me.mousebuttonsswapped.Size = New System.Drawing.Size(39, 13)
        Me.mousebuttonsswapped.TabIndex = 2
        Me.mousebuttonsswapped.Text = "Label2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.scrollock)
        Me.GroupBox2.Controls.Add(Me.shiftdown)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.controldowntext)
        Me.GroupBox2.Controls.Add(Me.numtext)
        Me.GroupBox2.Controls.Add(Me.alttext)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.capstext)
        Me.GroupBox2.Location = New System.Drawing.Point(333, 117)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(189, 114)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "KeyBoard"
        '
        'scrollock
        '
        Me.scrollock.AutoSize = True
        Me.scrollock.Location = New System.Drawing.Point(95, 78)
        Me.scrollock.Name = "scrollock"
        Me.scrollock.Size = New System.Drawing.Size(39, 13)
        Me.scrollock.TabIndex = 7
        Me.scrollock.Text = "Label2"
        '
        'shiftdown
        '
        Me.shiftdown.AutoSize = True
        Me.shiftdown.Location = New System.Drawing.Point(98, 91)
        Me.shiftdown.Name = "shiftdown"
        Me.shiftdown.Size = New System.Drawing.Size(39, 13)
        Me.shiftdown.TabIndex = 8
        Me.shiftdown.Text = "Label2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Alt Key Down"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Control Key Down"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Num Lock On"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Scroll Lock On"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Shift Key Down"
        '
        'controldowntext
        '
        Me.controldowntext.AutoSize = True
        Me.controldowntext.Location = New System.Drawing.Point(110, 52)
        Me.controldowntext.Name = "controldowntext"
        Me.controldowntext.Size = New System.Drawing.Size(39, 13)
        Me.controldowntext.TabIndex = 7
        Me.controldowntext.Text = "Label2"
        '
        'numtext
        '
        Me.numtext.AutoSize = True
        Me.numtext.Location = New System.Drawing.Point(91, 65)
        Me.numtext.Name = "numtext"
        Me.numtext.Size = New System.Drawing.Size(39, 13)
        Me.numtext.TabIndex = 6
        Me.numtext.Text = "Label2"
        '
        'alttext
        '
        Me.alttext.AutoSize = True
        Me.alttext.Location = New System.Drawing.Point(89, 39)
        Me.alttext.Name = "alttext"
        Me.alttext.Size = New System.Drawing.Size(39, 13)
        Me.alttext.TabIndex = 6
        Me.alttext.Text = "Label2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "CapsLock On"
        '
        'capstext
        '
        Me.capstext.AutoSize = True
        Me.capstext.Location = New System.Drawing.Point(89, 26)
        Me.capstext.Name = "capstext"
        Me.capstext.Size = New System.Drawing.Size(39, 13)
        Me.capstext.TabIndex = 2
        Me.capstext.Text = "Label2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.driveCountLabel)
        Me.GroupBox1.Controls.Add(Me.clockLabel)
        Me.GroupBox1.Controls.Add(Me.computerNameLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(203, 89)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "My Computer"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Number of Drives"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Date and Time"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Computers Name"
        '
        'driveCountLabel
        '
        Me.driveCountLabel.AutoSize = True
        Me.driveCountLabel.Location = New System.Drawing.Point(110, 45)
        Me.driveCountLabel.Name = "driveCountLabel"
        Me.driveCountLabel.Size = New System.Drawing.Size(85, 13)
        Me.driveCountLabel.TabIndex = 4
        Me.driveCountLabel.Text = "Current Location"
        '
        'clockLabel
        '
        Me.clockLabel.AutoSize = True
        Me.clockLabel.Location = New System.Drawing.Point(95, 73)
        Me.clockLabel.Name = "clockLabel"
        Me.clockLabel.Size = New System.Drawing.Size(39, 13)
        Me.clockLabel.TabIndex = 2
        Me.clockLabel.Text = "Label1"
        '
        'computerNameLabel
        '
        Me.computerNameLabel.AutoSize = True
        Me.computerNameLabel.Location = New System.Drawing.Point(106, 16)
        Me.computerNameLabel.Name = "computerNameLabel"
        Me.computerNameLabel.Size = New System.Drawing.Size(39, 13)
        Me.computerNameLabel.TabIndex = 2
        Me.computerNameLabel.Text = "Label2"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.user, Me.ToolStripStatusLabel1, Me.ToolStripDropDownButton1})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 360)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(597, 22)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'user
        '
        Me.user.Name = "user"
        Me.user.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.RefreshToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripDropDownButton1.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 382)
        Me.Controls.Add(Me.Refreshinfo)
        Me.Controls.Add(Me.drivesDataGridView)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.Text = "Computer Status"
        CType(Me.drivesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Refreshinfo As System.Windows.Forms.Button
    Friend WithEvents drivesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents OSVersion As System.Windows.Forms.Label
    Friend WithEvents TotalPhysicalMemory As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TotalVirtualMemory As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents AvailablePhysicalMemory As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents AvailableVirtualMemory As System.Windows.Forms.Label
    Friend WithEvents OSPlatform As System.Windows.Forms.Label
    Friend WithEvents OSFullName As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents prim As System.Windows.Forms.Label
    Friend WithEvents devicename As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents bitsperpixel As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents network As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents mousebuttonsswapped As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents scrollock As System.Windows.Forms.Label
    Friend WithEvents shiftdown As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents controldowntext As System.Windows.Forms.Label
    Friend WithEvents numtext As System.Windows.Forms.Label
    Friend WithEvents alttext As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents capstext As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents driveCountLabel As System.Windows.Forms.Label
    Friend WithEvents clockLabel As System.Windows.Forms.Label
    Friend WithEvents computerNameLabel As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents user As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
