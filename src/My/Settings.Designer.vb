Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Program Files\Rockstar Games\GTA3\gta3.exe")>  _
        Public Property gta3exelocation() As String
            Get
                Return CType(Me("gta3exelocation"),String)
            End Get
            Set(ByVal value As String)
                Me("gta3exelocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Program Files\Rockstar Games\Grand Theft Auto Vice City\gta-vc.exe")>  _
        Public Property gtavcexeloc() As String
            Get
                Return CType(Me("gtavcexeloc"),String)
            End Get
            Set(ByVal value As String)
                Me("gtavcexeloc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Program Files\Rockstar Games\GTA San Andreas\gta_sa.exe")>  _
        Public Property gtasaexeloc() As String
            Get
                Return CType(Me("gtasaexeloc"),String)
            End Get
            Set(ByVal value As String)
                Me("gtasaexeloc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property multilaunch1() As String
            Get
                Return CType(Me("multilaunch1"),String)
            End Get
            Set(ByVal value As String)
                Me("multilaunch1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property multilaunch2() As String
            Get
                Return CType(Me("multilaunch2"),String)
            End Get
            Set(ByVal value As String)
                Me("multilaunch2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property multilaunch3() As String
            Get
                Return CType(Me("multilaunch3"),String)
            End Get
            Set(ByVal value As String)
                Me("multilaunch3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property multilaunch4() As String
            Get
                Return CType(Me("multilaunch4"),String)
            End Get
            Set(ByVal value As String)
                Me("multilaunch4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("MultiLaunch1")>  _
        Public Property multilaunch1name() As String
            Get
                Return CType(Me("multilaunch1name"),String)
            End Get
            Set(ByVal value As String)
                Me("multilaunch1name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("MultiLaunch2")>  _
        Public Property multilaunch2name() As String
            Get
                Return CType(Me("multilaunch2name"),String)
            End Get
            Set(ByVal value As String)
                Me("multilaunch2name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("MultiLaunch3")>  _
        Public Property multilaunch3name() As String
            Get
                Return CType(Me("multilaunch3name"),String)
            End Get
            Set(ByVal value As String)
                Me("multilaunch3name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("MultiLaunch4")>  _
        Public Property multilaunch4name() As String
            Get
                Return CType(Me("multilaunch4name"),String)
            End Get
            Set(ByVal value As String)
                Me("multilaunch4name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property password() As String
            Get
                Return CType(Me("password"),String)
            End Get
            Set(ByVal value As String)
                Me("password") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("gta3_1")>  _
        Public Property gta3icon() As String
            Get
                Return CType(Me("gta3icon"),String)
            End Get
            Set(ByVal value As String)
                Me("gta3icon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("gtavc_1")>  _
        Public Property gtavcicon() As String
            Get
                Return CType(Me("gtavcicon"),String)
            End Get
            Set(ByVal value As String)
                Me("gtavcicon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("gtasa_1")>  _
        Public Property gtasaicon() As String
            Get
                Return CType(Me("gtasaicon"),String)
            End Get
            Set(ByVal value As String)
                Me("gtasaicon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap1() As String
            Get
                Return CType(Me("fileswap1"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap2() As String
            Get
                Return CType(Me("fileswap2"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap3() As String
            Get
                Return CType(Me("fileswap3"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap4() As String
            Get
                Return CType(Me("fileswap4"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap5() As String
            Get
                Return CType(Me("fileswap5"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap6() As String
            Get
                Return CType(Me("fileswap6"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap7() As String
            Get
                Return CType(Me("fileswap7"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap8() As String
            Get
                Return CType(Me("fileswap8"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap9() As String
            Get
                Return CType(Me("fileswap9"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fileswap10() As String
            Get
                Return CType(Me("fileswap10"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswap10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 1")>  _
        Public Property fileswapname1() As String
            Get
                Return CType(Me("fileswapname1"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 2")>  _
        Public Property fileswapname2() As String
            Get
                Return CType(Me("fileswapname2"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 3")>  _
        Public Property fileswapname3() As String
            Get
                Return CType(Me("fileswapname3"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 4")>  _
        Public Property fileswapname4() As String
            Get
                Return CType(Me("fileswapname4"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 5")>  _
        Public Property fileswapname5() As String
            Get
                Return CType(Me("fileswapname5"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 6")>  _
        Public Property fileswapname6() As String
            Get
                Return CType(Me("fileswapname6"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 7")>  _
        Public Property fileswapname7() As String
            Get
                Return CType(Me("fileswapname7"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 8")>  _
        Public Property fileswapname8() As String
            Get
                Return CType(Me("fileswapname8"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 9")>  _
        Public Property fileswapname9() As String
            Get
                Return CType(Me("fileswapname9"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fileswap 10")>  _
        Public Property fileswapname10() As String
            Get
                Return CType(Me("fileswapname10"),String)
            End Get
            Set(ByVal value As String)
                Me("fileswapname10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property launchgta3vis() As Boolean
            Get
                Return CType(Me("launchgta3vis"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("launchgta3vis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property launchgtavcvis() As Boolean
            Get
                Return CType(Me("launchgtavcvis"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("launchgtavcvis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property lanuchgtasavis() As Boolean
            Get
                Return CType(Me("lanuchgtasavis"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("lanuchgtasavis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property multilaunch() As Boolean
            Get
                Return CType(Me("multilaunch"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("multilaunch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property lockstation() As Boolean
            Get
                Return CType(Me("lockstation"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("lockstation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property extras() As Boolean
            Get
                Return CType(Me("extras"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("extras") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property newfileswap() As Boolean
            Get
                Return CType(Me("newfileswap"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("newfileswap") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property links() As Boolean
            Get
                Return CType(Me("links"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("links") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property help() As Boolean
            Get
                Return CType(Me("help"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("help") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property configure() As Boolean
            Get
                Return CType(Me("configure"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("configure") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property separator1() As Boolean
            Get
                Return CType(Me("separator1"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("separator1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property separator2() As Boolean
            Get
                Return CType(Me("separator2"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("separator2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property separator3() As Boolean
            Get
                Return CType(Me("separator3"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("separator3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property sawindowmode_exe_loc() As String
            Get
                Return CType(Me("sawindowmode_exe_loc"),String)
            End Get
            Set(ByVal value As String)
                Me("sawindowmode_exe_loc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property sawmbutton_enabled() As Boolean
            Get
                Return CType(Me("sawmbutton_enabled"),Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("sawmbutton_enabled") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.GTALauncher.My.MySettings
            Get
                Return Global.GTALauncher.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
