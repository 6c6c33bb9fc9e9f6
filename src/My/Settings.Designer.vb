Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.4.0.0"),  _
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
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property UserName() As String
            Get
                Return CType(Me("UserName"),String)
            End Get
            Set
                Me("UserName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Password() As String
            Get
                Return CType(Me("Password"),String)
            End Get
            Set
                Me("Password") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property timecount_para() As String
            Get
                Return CType(Me("timecount_para"),String)
            End Get
            Set
                Me("timecount_para") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Resolution_para() As String
            Get
                Return CType(Me("Resolution_para"),String)
            End Get
            Set
                Me("Resolution_para") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property length_para() As String
            Get
                Return CType(Me("length_para"),String)
            End Get
            Set
                Me("length_para") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property width_para() As String
            Get
                Return CType(Me("width_para"),String)
            End Get
            Set
                Me("width_para") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CurSoftwareVersion() As String
            Get
                Return CType(Me("CurSoftwareVersion"),String)
            End Get
            Set
                Me("CurSoftwareVersion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CurAgreementVersion() As String
            Get
                Return CType(Me("CurAgreementVersion"),String)
            End Get
            Set
                Me("CurAgreementVersion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ForceUpgrade() As String
            Get
                Return CType(Me("ForceUpgrade"),String)
            End Get
            Set
                Me("ForceUpgrade") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ClientCode() As String
            Get
                Return CType(Me("ClientCode"),String)
            End Get
            Set
                Me("ClientCode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CurrAgreementText() As String
            Get
                Return CType(Me("CurrAgreementText"),String)
            End Get
            Set
                Me("CurrAgreementText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CurrAgreementAcceptance() As Boolean
            Get
                Return CType(Me("CurrAgreementAcceptance"),Boolean)
            End Get
            Set
                Me("CurrAgreementAcceptance") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FutureAgreementText() As String
            Get
                Return CType(Me("FutureAgreementText"),String)
            End Get
            Set
                Me("FutureAgreementText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FutureAgreementVersion() As String
            Get
                Return CType(Me("FutureAgreementVersion"),String)
            End Get
            Set
                Me("FutureAgreementVersion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FutureAgreementAccptance() As Boolean
            Get
                Return CType(Me("FutureAgreementAccptance"),Boolean)
            End Get
            Set
                Me("FutureAgreementAccptance") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SecondIdle() As Integer
            Get
                Return CType(Me("SecondIdle"),Integer)
            End Get
            Set
                Me("SecondIdle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SystemIdle() As Boolean
            Get
                Return CType(Me("SystemIdle"),Boolean)
            End Get
            Set
                Me("SystemIdle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProcessKillList() As String
            Get
                Return CType(Me("ProcessKillList"),String)
            End Get
            Set
                Me("ProcessKillList") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Stealthmode() As Integer
            Get
                Return CType(Me("Stealthmode"),Integer)
            End Get
            Set
                Me("Stealthmode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PCUniqueId() As String
            Get
                Return CType(Me("PCUniqueId"),String)
            End Get
            Set
                Me("PCUniqueId") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://app-host.example//Web%20Services/AddImages.asmx")>  _
        Public ReadOnly Property CheckMonitor_closemonitor_com_addImg_AddImages() As String
            Get
                Return CType(Me("CheckMonitor_closemonitor_com_addImg_AddImages"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://app-host.example//Web%20Services/FirstTimeLogin.asmx")>  _
        Public ReadOnly Property CheckMonitor_closemonitor_com_FirstLogin_FirstTimeLogin1() As String
            Get
                Return CType(Me("CheckMonitor_closemonitor_com_FirstLogin_FirstTimeLogin1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://app-host.example//Web%20Services/ChangePassword.asmx")>  _
        Public ReadOnly Property CloseMonitor_localhost3_ChangePassword() As String
            Get
                Return CType(Me("CloseMonitor_localhost3_ChangePassword"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.product-site.example/Web%20Services/FirstTimeLogin.asmx")>  _
        Public ReadOnly Property CloseMonitor_com_closemonitor_www3_FirstTimeLogin1() As String
            Get
                Return CType(Me("CloseMonitor_com_closemonitor_www3_FirstTimeLogin1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:50354/Web%20Services/addImages.asmx")>  _
        Public ReadOnly Property CloseMonitor_localhost3_AddImages() As String
            Get
                Return CType(Me("CloseMonitor_localhost3_AddImages"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:50354/Web%20Services/firsttimelogin.asmx")>  _
        Public ReadOnly Property CloseMonitor_localhost4_FirstTimeLogin1() As String
            Get
                Return CType(Me("CloseMonitor_localhost4_FirstTimeLogin1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:50354/Web%20Services/changepassword.asmx")>  _
        Public ReadOnly Property CloseMonitor_localhost5_ChangePassword() As String
            Get
                Return CType(Me("CloseMonitor_localhost5_ChangePassword"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.product-site.example/Web%20Services/AddImages.asmx")>  _
        Public ReadOnly Property CloseMonitor_AddImg_AddImages() As String
            Get
                Return CType(Me("CloseMonitor_AddImg_AddImages"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.product-site.example/Web%20Services/FirstTimeLogin.asmx")>  _
        Public ReadOnly Property CloseMonitor_Firstlogin_FirstTimeLogin1() As String
            Get
                Return CType(Me("CloseMonitor_Firstlogin_FirstTimeLogin1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.product-site.example/Web%20Services/changepassword.asmx")>  _
        Public ReadOnly Property CloseMonitor_chgpwd_ChangePassword() As String
            Get
                Return CType(Me("CloseMonitor_chgpwd_ChangePassword"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://services.product-site.example/Web%20Services/AddImages.asmx")>  _
        Public ReadOnly Property CheckMonitor_com_closemonitor_www_AddImages() As String
            Get
                Return CType(Me("CheckMonitor_com_closemonitor_www_AddImages"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://services.product-site.example/Web%20Services/FirstTimeLogin.asmx")>  _
        Public ReadOnly Property CheckMonitor_com_closemonitor_www1_FirstTimeLogin1() As String
            Get
                Return CType(Me("CheckMonitor_com_closemonitor_www1_FirstTimeLogin1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://services.product-site.example/Web%20Services/ChangePassword.asmx")>  _
        Public ReadOnly Property CheckMonitor_com_closemonitor_www2_ChangePassword() As String
            Get
                Return CType(Me("CheckMonitor_com_closemonitor_www2_ChangePassword"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.CloseMonitor.My.MySettings
            Get
                Return Global.CloseMonitor.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
