<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class SplashScreen1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents MainLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DetailsLayoutPanel As System.Windows.Forms.TableLayoutPanel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LaunchVCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupSavesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MakeViewableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForGTA3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForGTAVCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForGTASAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JarjarsGTAPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StevemsGTAPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OcramsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAGARAGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTADownloadscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAmodsdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAActioncomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TheGTANetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTA3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAViceCityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTASanAnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTALCSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTA4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatrickWGTAModdingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ConfigureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EULAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DistrubutionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyrightToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LockStationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputerStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTALauncherForumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineReadMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineReadMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameCheatsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForGTA3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForViceCityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForSanAndreasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchOnlineDataBaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SALaunchTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewFileswapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewExternalToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewFileswapToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FAQsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadGTA3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaunchToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GXTEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SanAndreasAdvancedControllerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMGToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MissionBuilderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MooMapperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DsMaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GMaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TXDWorkshopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CordinateCatcherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTATextEncoderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScmCodeGenearatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotepadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiLaunchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiLaunch1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiLaunch1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiLaunch1ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiLaunch1ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAModInstallerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SAModInstallerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageViewerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MediaPlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GTAUniverseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMoreOnlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemovePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshGTALauncherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaunchSanAndreasWindowModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactMeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitJarjarsGTAPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EMailMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TalkToMeOnMSNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicroCalendarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicroCalendarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchableCalendarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
