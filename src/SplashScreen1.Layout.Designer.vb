Partial Class SplashScreen1
    Inherits System.Windows.Forms.Form
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen1))
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.DetailsLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.Version = New System.Windows.Forms.Label
        Me.Copyright = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.LoadGTA3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaunchVCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SALaunchTool = New System.Windows.Forms.ToolStripMenuItem
        Me.LaunchSanAndreasWindowModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiLaunchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiLaunch1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiLaunch1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiLaunch1ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiLaunch1ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.LaunchToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GXTEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SanAndreasAdvancedControllerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IMGToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MissionBuilderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MooMapperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MapEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CollEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TXDWorkshopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CordinateCatcherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTATextEncoderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScmCodeGenearatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GMaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DsMaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTAModInstallerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SAModInstallerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LockStationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MakeViewableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackupSavesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ForGTA3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ForGTAVCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ForGTASAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicroCalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicroCalendarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchableCalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ImageViewerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediaPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.NewFileswapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewExternalToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewFileswapToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.LinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTALauncherForumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JarjarsGTAPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTAUniverseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StevemsGTAPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OcramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTAForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTAGARAGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTAToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTADownloadscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTAmodsdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTAActioncomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TheGTANetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTA3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTAViceCityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTASanAnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTALCSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GTA4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatrickWGTAModdingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EULAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DistrubutionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyrightToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactMeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VisitJarjarsGTAPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EMailMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TalkToMeOnMSNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ComputerStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GameStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.GameCheatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ForGTA3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ForViceCityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ForSanAndreasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchOnlineDataBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FAQsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.GetMoreOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigurationWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.RemovePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshGTALauncherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MainLayoutPanel.SuspendLayout()
        Me.DetailsLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        Me.NotifyIcon1.BalloonTipText = "Before starting to use GTALauncher you must configure it to you wants and needs " & _
            "of you computer and environment." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please" & _
            " take a few minutes to do so..."
        Me.NotifyIcon1.BalloonTipTitle = "GTALauncher Configuration"
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "GTALauncher"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadGTA3ToolStripMenuItem, Me.LaunchVCToolStripMenuItem, Me.SALaunchTool, Me.LaunchSanAndreasWindowModeToolStripMenuItem, Me.MultiLaunchToolStripMenuItem1, Me.LaunchToolToolStripMenuItem, Me.ToolStripSeparator5, Me.LockStationToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.NewFileswapToolStripMenuItem1, Me.ToolStripSeparator4, Me.LinkToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripSeparator2, Me.ConfigureToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(273, 336)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(269, 6)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(269, 6)
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.BackgroundImage = CType(resources.GetObject("MainLayoutPanel.BackgroundImage"), System.Drawing.Image)
        Me.MainLayoutPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainLayoutPanel.ColumnCount = 2
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 243.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 253.0!))
        Me.MainLayoutPanel.Controls.Add(Me.DetailsLayoutPanel, 0, 1)
        Me.MainLayoutPanel.Controls.Add(Me.Button1, 1, 0)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainLayoutPanel.Name = "MainLayoutPanel"
        Me.MainLayoutPanel.RowCount = 2
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 218.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(496, 303)
        Me.MainLayoutPanel.TabIndex = 0
        '
        'DetailsLayoutPanel
        '
        Me.DetailsLayoutPanel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DetailsLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.DetailsLayoutPanel.ColumnCount = 1
        Me.DetailsLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 247.0!))
        Me.DetailsLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.DetailsLayoutPanel.Controls.Add(Me.Version, 0, 0)
        Me.DetailsLayoutPanel.Controls.Add(Me.Copyright, 0, 1)
        Me.DetailsLayoutPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailsLayoutPanel.ForeColor = System.Drawing.Color.Red
        Me.DetailsLayoutPanel.Location = New System.Drawing.Point(3, 221)
        Me.DetailsLayoutPanel.Name = "DetailsLayoutPanel"
        Me.DetailsLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.DetailsLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.DetailsLayoutPanel.Size = New System.Drawing.Size(237, 79)
        Me.DetailsLayoutPanel.TabIndex = 1
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.Location = New System.Drawing.Point(3, 9)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(241, 20)
        Me.Version.TabIndex = 1
        Me.Version.Text = "Version {0}.{1:00}"
        '
        'Copyright
        '
        Me.Copyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.Location = New System.Drawing.Point(3, 39)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(241, 40)
        Me.Copyright.TabIndex = 2
        Me.Copyright.Text = "Copyright"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Button1.Location = New System.Drawing.Point(304, 173)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 42)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Hide Window"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LoadGTA3ToolStripMenuItem
        '
        Me.LoadGTA3ToolStripMenuItem.Image = CType(resources.GetObject("LoadGTA3ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadGTA3ToolStripMenuItem.Name = "LoadGTA3ToolStripMenuItem"
        Me.LoadGTA3ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.LoadGTA3ToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.LoadGTA3ToolStripMenuItem.Text = "Launch GTA3"
        '
        'LaunchVCToolStripMenuItem
        '
        Me.LaunchVCToolStripMenuItem.Image = CType(resources.GetObject("LaunchVCToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LaunchVCToolStripMenuItem.Name = "LaunchVCToolStripMenuItem"
        Me.LaunchVCToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.LaunchVCToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.LaunchVCToolStripMenuItem.Text = "Launch GTA Vice City"
        '
        'SALaunchTool
        '
        Me.SALaunchTool.Image = CType(resources.GetObject("SALaunchTool.Image"), System.Drawing.Image)
        Me.SALaunchTool.Name = "SALaunchTool"
        Me.SALaunchTool.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.SALaunchTool.Size = New System.Drawing.Size(272, 22)
        Me.SALaunchTool.Text = "Launch GTA San Andreas"
        '
        'LaunchSanAndreasWindowModeToolStripMenuItem
        '
        Me.LaunchSanAndreasWindowModeToolStripMenuItem.Image = CType(resources.GetObject("LaunchSanAndreasWindowModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LaunchSanAndreasWindowModeToolStripMenuItem.Name = "LaunchSanAndreasWindowModeToolStripMenuItem"
        Me.LaunchSanAndreasWindowModeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.LaunchSanAndreasWindowModeToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.LaunchSanAndreasWindowModeToolStripMenuItem.Text = "Launch San Andreas Window Mode"
        '
        'MultiLaunchToolStripMenuItem1
        '
        Me.MultiLaunchToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MultiLaunch1ToolStripMenuItem, Me.MultiLaunch1ToolStripMenuItem1, Me.MultiLaunch1ToolStripMenuItem2, Me.MultiLaunch1ToolStripMenuItem3})
        Me.MultiLaunchToolStripMenuItem1.Image = CType(resources.GetObject("MultiLaunchToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.MultiLaunchToolStripMenuItem1.Name = "MultiLaunchToolStripMenuItem1"
        Me.MultiLaunchToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.MultiLaunchToolStripMenuItem1.Size = New System.Drawing.Size(272, 22)
        Me.MultiLaunchToolStripMenuItem1.Text = "Launch MultiLaunch"
        '
        'MultiLaunch1ToolStripMenuItem
        '
        Me.MultiLaunch1ToolStripMenuItem.Name = "MultiLaunch1ToolStripMenuItem"
        Me.MultiLaunch1ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.MultiLaunch1ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.MultiLaunch1ToolStripMenuItem.Text = "MultiLaunch 1"
        '
        'MultiLaunch1ToolStripMenuItem1
        '
        Me.MultiLaunch1ToolStripMenuItem1.Name = "MultiLaunch1ToolStripMenuItem1"
        Me.MultiLaunch1ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.MultiLaunch1ToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.MultiLaunch1ToolStripMenuItem1.Text = "MultiLaunch 2"
        '
        'MultiLaunch1ToolStripMenuItem2
        '
        Me.MultiLaunch1ToolStripMenuItem2.Name = "MultiLaunch1ToolStripMenuItem2"
        Me.MultiLaunch1ToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.MultiLaunch1ToolStripMenuItem2.Size = New System.Drawing.Size(169, 22)
        Me.MultiLaunch1ToolStripMenuItem2.Text = "MultiLaunch 3"
        '
        'MultiLaunch1ToolStripMenuItem3
        '
        Me.MultiLaunch1ToolStripMenuItem3.Name = "MultiLaunch1ToolStripMenuItem3"
        Me.MultiLaunch1ToolStripMenuItem3.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.MultiLaunch1ToolStripMenuItem3.Size = New System.Drawing.Size(169, 22)
        Me.MultiLaunch1ToolStripMenuItem3.Text = "MultiLaunch 4"
        '
        'LaunchToolToolStripMenuItem
        '
        Me.LaunchToolToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GXTEditorToolStripMenuItem, Me.SanAndreasAdvancedControllerToolStripMenuItem, Me.IMGToolToolStripMenuItem, Me.MissionBuilderToolStripMenuItem, Me.MooMapperToolStripMenuItem, Me.MapEditorToolStripMenuItem, Me.CollEditorToolStripMenuItem, Me.TXDWorkshopToolStripMenuItem, Me.CordinateCatcherToolStripMenuItem, Me.GTATextEncoderToolStripMenuItem, Me.ScmCodeGenearatorToolStripMenuItem, Me.NotepadToolStripMenuItem, Me.GMaxToolStripMenuItem, Me.DsMaxToolStripMenuItem, Me.GTAModInstallerToolStripMenuItem, Me.SAModInstallerToolStripMenuItem})
        Me.LaunchToolToolStripMenuItem.Image = CType(resources.GetObject("LaunchToolToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LaunchToolToolStripMenuItem.Name = "LaunchToolToolStripMenuItem"
        Me.LaunchToolToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.LaunchToolToolStripMenuItem.Text = "Launch Tool"
        Me.LaunchToolToolStripMenuItem.Visible = False
        '
        'GXTEditorToolStripMenuItem
        '
        Me.GXTEditorToolStripMenuItem.Name = "GXTEditorToolStripMenuItem"
        Me.GXTEditorToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.GXTEditorToolStripMenuItem.Text = "GXT Editor"
        '
        'SanAndreasAdvancedControllerToolStripMenuItem
        '
        Me.SanAndreasAdvancedControllerToolStripMenuItem.Name = "SanAndreasAdvancedControllerToolStripMenuItem"
        Me.SanAndreasAdvancedControllerToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SanAndreasAdvancedControllerToolStripMenuItem.Text = "San Andreas Advanced Controller"
        '
        'IMGToolToolStripMenuItem
        '
        Me.IMGToolToolStripMenuItem.Name = "IMGToolToolStripMenuItem"
        Me.IMGToolToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.IMGToolToolStripMenuItem.Text = "IMG Tool"
        '
        'MissionBuilderToolStripMenuItem
        '
        Me.MissionBuilderToolStripMenuItem.Name = "MissionBuilderToolStripMenuItem"
        Me.MissionBuilderToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.MissionBuilderToolStripMenuItem.Text = "Mission Builder"
        '
        'MooMapperToolStripMenuItem
        '
        Me.MooMapperToolStripMenuItem.Name = "MooMapperToolStripMenuItem"
        Me.MooMapperToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.MooMapperToolStripMenuItem.Text = "Moo Mapper"
        '
        'MapEditorToolStripMenuItem
        '
        Me.MapEditorToolStripMenuItem.Name = "MapEditorToolStripMenuItem"
        Me.MapEditorToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.MapEditorToolStripMenuItem.Text = "Map Editor"
        '
        'CollEditorToolStripMenuItem
        '
        Me.CollEditorToolStripMenuItem.Name = "CollEditorToolStripMenuItem"
        Me.CollEditorToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.CollEditorToolStripMenuItem.Text = "Coll Editor"
        '
        'TXDWorkshopToolStripMenuItem
        '
        Me.TXDWorkshopToolStripMenuItem.Name = "TXDWorkshopToolStripMenuItem"
        Me.TXDWorkshopToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.TXDWorkshopToolStripMenuItem.Text = "TXD Workshop"
        '
        'CordinateCatcherToolStripMenuItem
        '
        Me.CordinateCatcherToolStripMenuItem.Name = "CordinateCatcherToolStripMenuItem"
        Me.CordinateCatcherToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.CordinateCatcherToolStripMenuItem.Text = "Cordinate Catcher"
        '
        'GTATextEncoderToolStripMenuItem
        '
        Me.GTATextEncoderToolStripMenuItem.Name = "GTATextEncoderToolStripMenuItem"
        Me.GTATextEncoderToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.GTATextEncoderToolStripMenuItem.Text = "GTA Text Encoder"
        '
        'ScmCodeGenearatorToolStripMenuItem
        '
        Me.ScmCodeGenearatorToolStripMenuItem.Name = "ScmCodeGenearatorToolStripMenuItem"
        Me.ScmCodeGenearatorToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ScmCodeGenearatorToolStripMenuItem.Text = "Scm Code Genearator"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.NotepadToolStripMenuItem.Text = "Notepad"
        '
        'GMaxToolStripMenuItem
        '
        Me.GMaxToolStripMenuItem.Name = "GMaxToolStripMenuItem"
        Me.GMaxToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.GMaxToolStripMenuItem.Text = "GMax"
        '
        'DsMaxToolStripMenuItem
        '
        Me.DsMaxToolStripMenuItem.Name = "DsMaxToolStripMenuItem"
        Me.DsMaxToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.DsMaxToolStripMenuItem.Text = "3ds Max"
        '
        'GTAModInstallerToolStripMenuItem
        '
        Me.GTAModInstallerToolStripMenuItem.Name = "GTAModInstallerToolStripMenuItem"
        Me.GTAModInstallerToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.GTAModInstallerToolStripMenuItem.Text = "GTA Mod Installer"
        '
        'SAModInstallerToolStripMenuItem
        '
        Me.SAModInstallerToolStripMenuItem.Name = "SAModInstallerToolStripMenuItem"
        Me.SAModInstallerToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SAModInstallerToolStripMenuItem.Text = "SA Mod Installer"
        '
        'LockStationToolStripMenuItem
        '
        Me.LockStationToolStripMenuItem.Image = My.Resources.Resources.lockc
        Me.LockStationToolStripMenuItem.Name = "LockStationToolStripMenuItem"
        Me.LockStationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LockStationToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.LockStationToolStripMenuItem.Text = "&Lock Station"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BrowserToolStripMenuItem, Me.SpalToolStripMenuItem, Me.BackupSavesToolStripMenuItem, Me.MemoToolStripMenuItem, Me.ToolStripSeparator7, Me.MicroCalendarToolStripMenuItem, Me.ImageViewerToolStripMenuItem, Me.ImageConverterToolStripMenuItem, Me.MediaPlayerToolStripMenuItem, Me.ToolStripSeparator8, Me.NewFileswapToolStripMenuItem, Me.NewExternalToolToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Image = CType(resources.GetObject("ExtrasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ExtrasToolStripMenuItem.Text = "Extras"
        '
        'BrowserToolStripMenuItem
        '
        Me.BrowserToolStripMenuItem.Image = CType(resources.GetObject("BrowserToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BrowserToolStripMenuItem.Name = "BrowserToolStripMenuItem"
        Me.BrowserToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BrowserToolStripMenuItem.Text = "GTA Browser"
        '
        'SpalToolStripMenuItem
        '
        Me.SpalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MakeViewableToolStripMenuItem, Me.HideToolStripMenuItem})
        Me.SpalToolStripMenuItem.Image = CType(resources.GetObject("SpalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SpalToolStripMenuItem.Name = "SpalToolStripMenuItem"
        Me.SpalToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SpalToolStripMenuItem.Text = "Splash Screen"
        '
        'MakeViewableToolStripMenuItem
        '
        Me.MakeViewableToolStripMenuItem.Image = CType(resources.GetObject("MakeViewableToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MakeViewableToolStripMenuItem.Name = "MakeViewableToolStripMenuItem"
        Me.MakeViewableToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.MakeViewableToolStripMenuItem.Text = "Make Viewable"
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.Image = CType(resources.GetObject("HideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'BackupSavesToolStripMenuItem
        '
        Me.BackupSavesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ForGTA3ToolStripMenuItem, Me.ForGTAVCToolStripMenuItem, Me.ForGTASAToolStripMenuItem})
        Me.BackupSavesToolStripMenuItem.Image = CType(resources.GetObject("BackupSavesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BackupSavesToolStripMenuItem.Name = "BackupSavesToolStripMenuItem"
        Me.BackupSavesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.BackupSavesToolStripMenuItem.Text = "BackupSaves"
        '
        'ForGTA3ToolStripMenuItem
        '
        Me.ForGTA3ToolStripMenuItem.Image = My.Resources.Resources.gta3_0
        Me.ForGTA3ToolStripMenuItem.Name = "ForGTA3ToolStripMenuItem"
        Me.ForGTA3ToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ForGTA3ToolStripMenuItem.Text = "For GTA3"
        '
        'ForGTAVCToolStripMenuItem
        '
        Me.ForGTAVCToolStripMenuItem.Image = My.Resources.Resources.gta_vc_0
        Me.ForGTAVCToolStripMenuItem.Name = "ForGTAVCToolStripMenuItem"
        Me.ForGTAVCToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ForGTAVCToolStripMenuItem.Text = "For GTAVC"
        '
        'ForGTASAToolStripMenuItem
        '
        Me.ForGTASAToolStripMenuItem.Image = My.Resources.Resources.gta_sa_0
        Me.ForGTASAToolStripMenuItem.Name = "ForGTASAToolStripMenuItem"
        Me.ForGTASAToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ForGTASAToolStripMenuItem.Text = "For GTASA"
        '
        'MemoToolStripMenuItem
        '
        Me.MemoToolStripMenuItem.Image = CType(resources.GetObject("MemoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MemoToolStripMenuItem.Name = "MemoToolStripMenuItem"
        Me.MemoToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.MemoToolStripMenuItem.Text = "Memo"
        '
        'MicroCalendarToolStripMenuItem
        '
        Me.MicroCalendarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MicroCalendarToolStripMenuItem1, Me.SearchableCalendarToolStripMenuItem})
        Me.MicroCalendarToolStripMenuItem.Image = CType(resources.GetObject("MicroCalendarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MicroCalendarToolStripMenuItem.Name = "MicroCalendarToolStripMenuItem"
        Me.MicroCalendarToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.MicroCalendarToolStripMenuItem.Text = "Calendar's"
        '
        'MicroCalendarToolStripMenuItem1
        '
        Me.MicroCalendarToolStripMenuItem1.Image = CType(resources.GetObject("MicroCalendarToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.MicroCalendarToolStripMenuItem1.Name = "MicroCalendarToolStripMenuItem1"
        Me.MicroCalendarToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.MicroCalendarToolStripMenuItem1.Text = "MicroCalendar"
        '
        'SearchableCalendarToolStripMenuItem
        '
        Me.SearchableCalendarToolStripMenuItem.Image = CType(resources.GetObject("SearchableCalendarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchableCalendarToolStripMenuItem.Name = "SearchableCalendarToolStripMenuItem"
        Me.SearchableCalendarToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SearchableCalendarToolStripMenuItem.Text = "Searchable Calendar"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(181, 6)
        '
        'ImageViewerToolStripMenuItem
        '
        Me.ImageViewerToolStripMenuItem.Image = CType(resources.GetObject("ImageViewerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImageViewerToolStripMenuItem.Name = "ImageViewerToolStripMenuItem"
        Me.ImageViewerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImageViewerToolStripMenuItem.Text = "ImageViewer"
        '
        'ImageConverterToolStripMenuItem
        '
        Me.ImageConverterToolStripMenuItem.Image = CType(resources.GetObject("ImageConverterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImageConverterToolStripMenuItem.Name = "ImageConverterToolStripMenuItem"
        Me.ImageConverterToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImageConverterToolStripMenuItem.Text = "ImageConverter"
        Me.ImageConverterToolStripMenuItem.Visible = False
        '
        'MediaPlayerToolStripMenuItem
        '
        Me.MediaPlayerToolStripMenuItem.Image = CType(resources.GetObject("MediaPlayerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MediaPlayerToolStripMenuItem.Name = "MediaPlayerToolStripMenuItem"
        Me.MediaPlayerToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.MediaPlayerToolStripMenuItem.Text = "Media Center"
        Me.MediaPlayerToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(181, 6)
        '
        'NewFileswapToolStripMenuItem
        '
        Me.NewFileswapToolStripMenuItem.Image = CType(resources.GetObject("NewFileswapToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewFileswapToolStripMenuItem.Name = "NewFileswapToolStripMenuItem"
        Me.NewFileswapToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.NewFileswapToolStripMenuItem.Text = "Add New Fileswap..."
        '
        'NewExternalToolToolStripMenuItem
        '
        Me.NewExternalToolToolStripMenuItem.Image = CType(resources.GetObject("NewExternalToolToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewExternalToolToolStripMenuItem.Name = "NewExternalToolToolStripMenuItem"
        Me.NewExternalToolToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.NewExternalToolToolStripMenuItem.Text = "External Tools..."
        Me.NewExternalToolToolStripMenuItem.Visible = False
        '
        'NewFileswapToolStripMenuItem1
        '
        Me.NewFileswapToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26})
        Me.NewFileswapToolStripMenuItem1.Image = CType(resources.GetObject("NewFileswapToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.NewFileswapToolStripMenuItem1.Name = "NewFileswapToolStripMenuItem1"
        Me.NewFileswapToolStripMenuItem1.Size = New System.Drawing.Size(272, 22)
        Me.NewFileswapToolStripMenuItem1.Text = "New Fileswap"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem17.Text = "1"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem18.Text = "2"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem19.Text = "3"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem20.Text = "4"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem21.Text = "5"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem22.Text = "6"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem23.Text = "7"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem24.Text = "8"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem25.Text = "9"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem26.Text = "10"
        '
        'LinkToolStripMenuItem
        '
        Me.LinkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GTALauncherForumToolStripMenuItem, Me.JarjarsGTAPageToolStripMenuItem, Me.GTAUniverseToolStripMenuItem, Me.StevemsGTAPageToolStripMenuItem, Me.OcramsToolStripMenuItem, Me.GTAForumsToolStripMenuItem, Me.GTAGARAGToolStripMenuItem, Me.GTAToolsToolStripMenuItem, Me.GTADownloadscomToolStripMenuItem, Me.GTAmodsdeToolStripMenuItem, Me.GTAActioncomToolStripMenuItem, Me.TheGTANetworkToolStripMenuItem, Me.PatrickWGTAModdingToolStripMenuItem})
        Me.LinkToolStripMenuItem.Image = CType(resources.GetObject("LinkToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LinkToolStripMenuItem.Name = "LinkToolStripMenuItem"
        Me.LinkToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.LinkToolStripMenuItem.Text = "Links"
        '
        'GTALauncherForumToolStripMenuItem
        '
        Me.GTALauncherForumToolStripMenuItem.Name = "GTALauncherForumToolStripMenuItem"
        Me.GTALauncherForumToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTALauncherForumToolStripMenuItem.Text = "GTALauncher Forum"
        '
        'JarjarsGTAPageToolStripMenuItem
        '
        Me.JarjarsGTAPageToolStripMenuItem.Name = "JarjarsGTAPageToolStripMenuItem"
        Me.JarjarsGTAPageToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.JarjarsGTAPageToolStripMenuItem.Text = "dalsatra's GTA Page"
        '
        'GTAUniverseToolStripMenuItem
        '
        Me.GTAUniverseToolStripMenuItem.Name = "GTAUniverseToolStripMenuItem"
        Me.GTAUniverseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAUniverseToolStripMenuItem.Text = "GTAUniverse"
        '
        'StevemsGTAPageToolStripMenuItem
        '
        Me.StevemsGTAPageToolStripMenuItem.Name = "StevemsGTAPageToolStripMenuItem"
        Me.StevemsGTAPageToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.StevemsGTAPageToolStripMenuItem.Text = "Kestrel's GTA Page"
        '
        'OcramsToolStripMenuItem
        '
        Me.OcramsToolStripMenuItem.Name = "OcramsToolStripMenuItem"
        Me.OcramsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.OcramsToolStripMenuItem.Text = "Harbin's GTA Files"
        '
        'GTAForumsToolStripMenuItem
        '
        Me.GTAForumsToolStripMenuItem.Name = "GTAForumsToolStripMenuItem"
        Me.GTAForumsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAForumsToolStripMenuItem.Text = "GTAForums"
        '
        'GTAGARAGToolStripMenuItem
        '
        Me.GTAGARAGToolStripMenuItem.Name = "GTAGARAGToolStripMenuItem"
        Me.GTAGARAGToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAGARAGToolStripMenuItem.Text = "GTAGarage"
        '
        'GTAToolsToolStripMenuItem
        '
        Me.GTAToolsToolStripMenuItem.Name = "GTAToolsToolStripMenuItem"
        Me.GTAToolsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAToolsToolStripMenuItem.Text = "GTATools"
        '
        'GTADownloadscomToolStripMenuItem
        '
        Me.GTADownloadscomToolStripMenuItem.Name = "GTADownloadscomToolStripMenuItem"
        Me.GTADownloadscomToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTADownloadscomToolStripMenuItem.Text = "GTA-Downloads.com"
        '
        'GTAmodsdeToolStripMenuItem
        '
        Me.GTAmodsdeToolStripMenuItem.Name = "GTAmodsdeToolStripMenuItem"
        Me.GTAmodsdeToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAmodsdeToolStripMenuItem.Text = "GTA-Mods.de"
        '
        'GTAActioncomToolStripMenuItem
        '
        Me.GTAActioncomToolStripMenuItem.Name = "GTAActioncomToolStripMenuItem"
        Me.GTAActioncomToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.GTAActioncomToolStripMenuItem.Text = "GTA-Action.com"
        '
        'TheGTANetworkToolStripMenuItem
        '
        Me.TheGTANetworkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainPageToolStripMenuItem, Me.GTA3ToolStripMenuItem, Me.GTAViceCityToolStripMenuItem, Me.GTASanAnToolStripMenuItem, Me.GTALCSToolStripMenuItem, Me.GTA4ToolStripMenuItem})
        Me.TheGTANetworkToolStripMenuItem.Name = "TheGTANetworkToolStripMenuItem"
        Me.TheGTANetworkToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TheGTANetworkToolStripMenuItem.Text = "The GTA Network"
        '
        'MainPageToolStripMenuItem
        '
        Me.MainPageToolStripMenuItem.Name = "MainPageToolStripMenuItem"
        Me.MainPageToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.MainPageToolStripMenuItem.Text = "Main Page"
        '
        'GTA3ToolStripMenuItem
        '
        Me.GTA3ToolStripMenuItem.Name = "GTA3ToolStripMenuItem"
        Me.GTA3ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTA3ToolStripMenuItem.Text = "GTA3"
        '
        'GTAViceCityToolStripMenuItem
        '
        Me.GTAViceCityToolStripMenuItem.Name = "GTAViceCityToolStripMenuItem"
        Me.GTAViceCityToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTAViceCityToolStripMenuItem.Text = "GTAViceCity"
        '
        'GTASanAnToolStripMenuItem
        '
        Me.GTASanAnToolStripMenuItem.Name = "GTASanAnToolStripMenuItem"
        Me.GTASanAnToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTASanAnToolStripMenuItem.Text = "GTASanAn"
        '
        'GTALCSToolStripMenuItem
        '
        Me.GTALCSToolStripMenuItem.Name = "GTALCSToolStripMenuItem"
        Me.GTALCSToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTALCSToolStripMenuItem.Text = "GTALCS"
        '
        'GTA4ToolStripMenuItem
        '
        Me.GTA4ToolStripMenuItem.Name = "GTA4ToolStripMenuItem"
        Me.GTA4ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.GTA4ToolStripMenuItem.Text = "GTA4"
        '
        'PatrickWGTAModdingToolStripMenuItem
        '
        Me.PatrickWGTAModdingToolStripMenuItem.Name = "PatrickWGTAModdingToolStripMenuItem"
        Me.PatrickWGTAModdingToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.PatrickWGTAModdingToolStripMenuItem.Text = "Vostok GTA Modding"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadMeToolStripMenuItem, Me.OnlineHelpToolStripMenuItem, Me.UserInformationToolStripMenuItem, Me.ContactMeToolStripMenuItem1, Me.IndexToolStripMenuItem, Me.ToolStripSeparator6, Me.ComputerStatusToolStripMenuItem, Me.GameStatusToolStripMenuItem, Me.ToolStripSeparator3, Me.GameCheatsToolStripMenuItem, Me.FAQsToolStripMenuItem, Me.TrainersToolStripMenuItem})
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ReadMeToolStripMenuItem
        '
        Me.ReadMeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OfflineReadMeToolStripMenuItem, Me.OnlineReadMeToolStripMenuItem})
        Me.ReadMeToolStripMenuItem.Image = CType(resources.GetObject("ReadMeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReadMeToolStripMenuItem.Name = "ReadMeToolStripMenuItem"
        Me.ReadMeToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ReadMeToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ReadMeToolStripMenuItem.Text = "ReadMe"
        '
        'OfflineReadMeToolStripMenuItem
        '
        Me.OfflineReadMeToolStripMenuItem.Image = CType(resources.GetObject("OfflineReadMeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OfflineReadMeToolStripMenuItem.Name = "OfflineReadMeToolStripMenuItem"
        Me.OfflineReadMeToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.OfflineReadMeToolStripMenuItem.Text = "Offline ReadMe"
        '
        'OnlineReadMeToolStripMenuItem
        '
        Me.OnlineReadMeToolStripMenuItem.Image = CType(resources.GetObject("OnlineReadMeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OnlineReadMeToolStripMenuItem.Name = "OnlineReadMeToolStripMenuItem"
        Me.OnlineReadMeToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.OnlineReadMeToolStripMenuItem.Text = "Online ReadMe"
        '
        'OnlineHelpToolStripMenuItem
        '
        Me.OnlineHelpToolStripMenuItem.Image = CType(resources.GetObject("OnlineHelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OnlineHelpToolStripMenuItem.Name = "OnlineHelpToolStripMenuItem"
        Me.OnlineHelpToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.OnlineHelpToolStripMenuItem.Text = "Online Help"
        '
        'UserInformationToolStripMenuItem
        '
        Me.UserInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EULAToolStripMenuItem, Me.DistrubutionToolStripMenuItem1, Me.CopyrightToolStripMenuItem1})
        Me.UserInformationToolStripMenuItem.Image = CType(resources.GetObject("UserInformationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UserInformationToolStripMenuItem.Name = "UserInformationToolStripMenuItem"
        Me.UserInformationToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.UserInformationToolStripMenuItem.Text = "User Information"
        '
        'EULAToolStripMenuItem
        '
        Me.EULAToolStripMenuItem.Name = "EULAToolStripMenuItem"
        Me.EULAToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.EULAToolStripMenuItem.Text = "EULA"
        '
        'DistrubutionToolStripMenuItem1
        '
        Me.DistrubutionToolStripMenuItem1.Name = "DistrubutionToolStripMenuItem1"
        Me.DistrubutionToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.DistrubutionToolStripMenuItem1.Text = "Distrubution"
        '
        'CopyrightToolStripMenuItem1
        '
        Me.CopyrightToolStripMenuItem1.Name = "CopyrightToolStripMenuItem1"
        Me.CopyrightToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.CopyrightToolStripMenuItem1.Text = "Copyright"
        '
        'ContactMeToolStripMenuItem1
        '
        Me.ContactMeToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisitJarjarsGTAPageToolStripMenuItem, Me.EMailMeToolStripMenuItem, Me.TalkToMeOnMSNToolStripMenuItem})
        Me.ContactMeToolStripMenuItem1.Image = CType(resources.GetObject("ContactMeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ContactMeToolStripMenuItem1.Name = "ContactMeToolStripMenuItem1"
        Me.ContactMeToolStripMenuItem1.Size = New System.Drawing.Size(226, 22)
        Me.ContactMeToolStripMenuItem1.Text = "Contact Me"
        '
        'VisitJarjarsGTAPageToolStripMenuItem
        '
        Me.VisitJarjarsGTAPageToolStripMenuItem.Image = CType(resources.GetObject("VisitJarjarsGTAPageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisitJarjarsGTAPageToolStripMenuItem.Name = "VisitJarjarsGTAPageToolStripMenuItem"
        Me.VisitJarjarsGTAPageToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.VisitJarjarsGTAPageToolStripMenuItem.Text = "Visit dalsatra's GTA Page"
        '
        'EMailMeToolStripMenuItem
        '
        Me.EMailMeToolStripMenuItem.Image = CType(resources.GetObject("EMailMeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EMailMeToolStripMenuItem.Name = "EMailMeToolStripMenuItem"
        Me.EMailMeToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.EMailMeToolStripMenuItem.Text = "e-Mail Me"
        '
        'TalkToMeOnMSNToolStripMenuItem
        '
        Me.TalkToMeOnMSNToolStripMenuItem.Image = CType(resources.GetObject("TalkToMeOnMSNToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TalkToMeOnMSNToolStripMenuItem.Name = "TalkToMeOnMSNToolStripMenuItem"
        Me.TalkToMeOnMSNToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.TalkToMeOnMSNToolStripMenuItem.Text = "Talk To Me On MSN"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.IndexToolStripMenuItem.Text = "&About..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(223, 6)
        '
        'ComputerStatusToolStripMenuItem
        '
        Me.ComputerStatusToolStripMenuItem.Image = CType(resources.GetObject("ComputerStatusToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ComputerStatusToolStripMenuItem.Name = "ComputerStatusToolStripMenuItem"
        Me.ComputerStatusToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ComputerStatusToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ComputerStatusToolStripMenuItem.Text = "Computer Status"
        '
        'GameStatusToolStripMenuItem
        '
        Me.GameStatusToolStripMenuItem.Image = CType(resources.GetObject("GameStatusToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GameStatusToolStripMenuItem.Name = "GameStatusToolStripMenuItem"
        Me.GameStatusToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GameStatusToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.GameStatusToolStripMenuItem.Text = "Game Status"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(223, 6)
        '
        'GameCheatsToolStripMenuItem
        '
        Me.GameCheatsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ForGTA3ToolStripMenuItem1, Me.ForViceCityToolStripMenuItem, Me.ForSanAndreasToolStripMenuItem, Me.SearchOnlineDataBaseToolStripMenuItem})
        Me.GameCheatsToolStripMenuItem.Image = CType(resources.GetObject("GameCheatsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GameCheatsToolStripMenuItem.Name = "GameCheatsToolStripMenuItem"
        Me.GameCheatsToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.GameCheatsToolStripMenuItem.Text = "Game Cheats"
        '
        'ForGTA3ToolStripMenuItem1
        '
        Me.ForGTA3ToolStripMenuItem1.Image = My.Resources.Resources.gta3_0
        Me.ForGTA3ToolStripMenuItem1.Name = "ForGTA3ToolStripMenuItem1"
        Me.ForGTA3ToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.ForGTA3ToolStripMenuItem1.Text = "For GTA3"
        '
        'ForViceCityToolStripMenuItem
        '
        Me.ForViceCityToolStripMenuItem.Image = My.Resources.Resources.gta_vc_0
        Me.ForViceCityToolStripMenuItem.Name = "ForViceCityToolStripMenuItem"
        Me.ForViceCityToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ForViceCityToolStripMenuItem.Text = "For Vice City"
        '
        'ForSanAndreasToolStripMenuItem
        '
        Me.ForSanAndreasToolStripMenuItem.Image = My.Resources.Resources.gta_sa_0
        Me.ForSanAndreasToolStripMenuItem.Name = "ForSanAndreasToolStripMenuItem"
        Me.ForSanAndreasToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ForSanAndreasToolStripMenuItem.Text = "For San Andreas"
        '
        'SearchOnlineDataBaseToolStripMenuItem
        '
        Me.SearchOnlineDataBaseToolStripMenuItem.Image = CType(resources.GetObject("SearchOnlineDataBaseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchOnlineDataBaseToolStripMenuItem.Name = "SearchOnlineDataBaseToolStripMenuItem"
        Me.SearchOnlineDataBaseToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SearchOnlineDataBaseToolStripMenuItem.Text = "Search Online DataBase"
        '
        'FAQsToolStripMenuItem
        '
        Me.FAQsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.FAQsToolStripMenuItem.Image = CType(resources.GetObject("FAQsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FAQsToolStripMenuItem.Name = "FAQsToolStripMenuItem"
        Me.FAQsToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.FAQsToolStripMenuItem.Text = "Get Help On"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = My.Resources.Resources.gta3_0
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem6.Text = "GTA3"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = My.Resources.Resources.gta_vc_0
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem7.Text = "Vice City"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = My.Resources.Resources.gta_sa_0
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem8.Text = "San Andreas"
        '
        'TrainersToolStripMenuItem
        '
        Me.TrainersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.GetMoreOnlineToolStripMenuItem})
        Me.TrainersToolStripMenuItem.Image = CType(resources.GetObject("TrainersToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TrainersToolStripMenuItem.Name = "TrainersToolStripMenuItem"
        Me.TrainersToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.TrainersToolStripMenuItem.Text = "Trainers"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Image = My.Resources.Resources.gta3_0
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem14.Text = "For GTA3"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = My.Resources.Resources.gta_vc_0
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem15.Text = "For Vice City"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = My.Resources.Resources.gta_sa_0
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem16.Text = "For San Andreas"
        '
        'GetMoreOnlineToolStripMenuItem
        '
        Me.GetMoreOnlineToolStripMenuItem.Image = CType(resources.GetObject("GetMoreOnlineToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GetMoreOnlineToolStripMenuItem.Name = "GetMoreOnlineToolStripMenuItem"
        Me.GetMoreOnlineToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.GetMoreOnlineToolStripMenuItem.Text = "Get More Online"
        '
        'ConfigureToolStripMenuItem
        '
        Me.ConfigureToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurationWizardToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem4, Me.RemovePasswordToolStripMenuItem, Me.ToolStripMenuItem5, Me.MenusToolStripMenuItem, Me.RefreshGTALauncherToolStripMenuItem})
        Me.ConfigureToolStripMenuItem.Image = CType(resources.GetObject("ConfigureToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConfigureToolStripMenuItem.Name = "ConfigureToolStripMenuItem"
        Me.ConfigureToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ConfigureToolStripMenuItem.Text = "Configure"
        '
        'ConfigurationWizardToolStripMenuItem
        '
        Me.ConfigurationWizardToolStripMenuItem.Image = CType(resources.GetObject("ConfigurationWizardToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConfigurationWizardToolStripMenuItem.Name = "ConfigurationWizardToolStripMenuItem"
        Me.ConfigurationWizardToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ConfigurationWizardToolStripMenuItem.Text = "Configuration Wizard"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = CType(resources.GetObject("SettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.SettingsToolStripMenuItem.Text = "Application Settings"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem1.Text = "MultiLaunch"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem2.Text = "SA Windowed Mode"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem4.Text = "Password Protection"
        '
        'RemovePasswordToolStripMenuItem
        '
        Me.RemovePasswordToolStripMenuItem.Image = CType(resources.GetObject("RemovePasswordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemovePasswordToolStripMenuItem.Name = "RemovePasswordToolStripMenuItem"
        Me.RemovePasswordToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.RemovePasswordToolStripMenuItem.Text = "Remove Password Protection"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem5.Text = "Game Icons"
        '
        'MenusToolStripMenuItem
        '
        Me.MenusToolStripMenuItem.Image = CType(resources.GetObject("MenusToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MenusToolStripMenuItem.Name = "MenusToolStripMenuItem"
        Me.MenusToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.MenusToolStripMenuItem.Text = "Menus"
        '
        'RefreshGTALauncherToolStripMenuItem
        '
        Me.RefreshGTALauncherToolStripMenuItem.Image = CType(resources.GetObject("RefreshGTALauncherToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RefreshGTALauncherToolStripMenuItem.Name = "RefreshGTALauncherToolStripMenuItem"
        Me.RefreshGTALauncherToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.RefreshGTALauncherToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.RefreshGTALauncherToolStripMenuItem.Text = "Refresh GTALauncher"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.DetailsLayoutPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
