Option Strict On
Option Explicit On

' Settings of the desktop program (My.Settings), as the settings designer writes them from
' My/Settings.settings. Every web service address points at this machine: 009's services under
' xsp4 on 127.0.0.1:8089; the outside services have no host here.

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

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

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AccountID() As String
            Get
                Return CType(Me("AccountID"), String)
            End Get
            Set(ByVal value As String)
                Me("AccountID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("00000000-0000-0000-0000-000000000000")> _
        Public Property UniqueID() As Global.System.Guid
            Get
                Return CType(Me("UniqueID"), Global.System.Guid)
            End Get
            Set(ByVal value As Global.System.Guid)
                Me("UniqueID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MyUniqueID() As String
            Get
                Return CType(Me("MyUniqueID"), String)
            End Get
            Set(ByVal value As String)
                Me("MyUniqueID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property UpgradeSettings() As Boolean
            Get
                Return CType(Me("UpgradeSettings"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UpgradeSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Show_BrowserOnStartup() As Boolean
            Get
                Return CType(Me("Show_BrowserOnStartup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Show_BrowserOnStartup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Show_BlogStartupTip() As Boolean
            Get
                Return CType(Me("Show_BlogStartupTip"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Show_BlogStartupTip") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Show_LeftMenuBar() As Boolean
            Get
                Return CType(Me("Show_LeftMenuBar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Show_LeftMenuBar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property isMaximized() As Boolean
            Get
                Return CType(Me("isMaximized"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("isMaximized") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Show_AcordFeatureDidntSave() As Boolean
            Get
                Return CType(Me("Show_AcordFeatureDidntSave"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Show_AcordFeatureDidntSave") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("859, 596")> _
        Public Property FindClient_Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("FindClient_Size"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("FindClient_Size") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1024, 720")> _
        Public Property ClientSummary_Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("ClientSummary_Size"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("ClientSummary_Size") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("800, 600")> _
        Public Property frmEmail_Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("frmEmail_Size"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("frmEmail_Size") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property FindClientLastUsedNameFilter() As String
            Get
                Return CType(Me("FindClientLastUsedNameFilter"), String)
            End Get
            Set(ByVal value As String)
                Me("FindClientLastUsedNameFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FindGroup() As Boolean
            Get
                Return CType(Me("FindGroup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FindGroup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property dbIsOnline() As Boolean
            Get
                Return CType(Me("dbIsOnline"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("dbIsOnline") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property isUsingIvansDotNet() As Boolean
            Get
                Return CType(Me("isUsingIvansDotNet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("isUsingIvansDotNet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ColorBlindModeEnabled() As Boolean
            Get
                Return CType(Me("ColorBlindModeEnabled"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ColorBlindModeEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AccuAutoDataFilePath() As String
            Get
                Return CType(Me("AccuAutoDataFilePath"), String)
            End Get
            Set(ByVal value As String)
                Me("AccuAutoDataFilePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property FSCDataFilePath() As String
            Get
                Return CType(Me("FSCDataFilePath"), String)
            End Get
            Set(ByVal value As String)
                Me("FSCDataFilePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property IPmainConnectionString() As String
            Get
                Return CType(Me("IPmainConnectionString"), String)
            End Get
            Set(ByVal value As String)
                Me("IPmainConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/")> _
        Public ReadOnly Property URL_BlogSite() As String
            Get
                Return CType(Me("URL_BlogSite"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/ALFService.asmx")> _
        Public ReadOnly Property InsurancePro_ALFAudit_ALFService() As String
            Get
                Return CType(Me("InsurancePro_ALFAudit_ALFService"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/AgencyBuzz/api22.asmx")> _
        Public ReadOnly Property InsurancePro_AgencyBuzzBridge_api22() As String
            Get
                Return CType(Me("InsurancePro_AgencyBuzzBridge_api22"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/EZLynx/QuoteSubmission.asmx")> _
        Public ReadOnly Property InsurancePro_EZLynxQuotingWS_QuoteSubmission() As String
            Get
                Return CType(Me("InsurancePro_EZLynxQuotingWS_QuoteSubmission"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/EZLynx/EzLynxFileUpload.asmx")> _
        Public ReadOnly Property InsurancePro_EZLynxUpload_EzLynxFileUpload() As String
            Get
                Return CType(Me("InsurancePro_EZLynxUpload_EzLynxFileUpload"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/LicenseCheck.asmx")> _
        Public ReadOnly Property InsurancePro_IPLicensing_LicenseCheck() As String
            Get
                Return CType(Me("InsurancePro_IPLicensing_LicenseCheck"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/Data.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesData_Data() As String
            Get
                Return CType(Me("InsurancePro_IPServicesData_Data"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/Database.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesDatabase_Database() As String
            Get
                Return CType(Me("InsurancePro_IPServicesDatabase_Database"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/ProcessDownload.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesProcessDownload_ProcessDownload() As String
            Get
                Return CType(Me("InsurancePro_IPServicesProcessDownload_ProcessDownload"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/ReportError.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesReportError_ReportError() As String
            Get
                Return CType(Me("InsurancePro_IPServicesReportError_ReportError"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/EmailAccounts.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesEmailAccounts_EmailAccounts() As String
            Get
                Return CType(Me("InsurancePro_IPServicesEmailAccounts_EmailAccounts"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/UserCheck.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesUserCheck_UserCheck() As String
            Get
                Return CType(Me("InsurancePro_IPServicesUserCheck_UserCheck"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/VersionCheck.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesVersionCheck_VersionCheck() As String
            Get
                Return CType(Me("InsurancePro_IPServicesVersionCheck_VersionCheck"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/Integration.asmx")> _
        Public ReadOnly Property InsurancePro_IPIntegration_Integration() As String
            Get
                Return CType(Me("InsurancePro_IPIntegration_Integration"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/Persistence.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesPersistence_Persistence() As String
            Get
                Return CType(Me("InsurancePro_IPServicesPersistence_Persistence"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/Reports.asmx")> _
        Public ReadOnly Property InsurancePro_IPServicesReports_Reports() As String
            Get
                Return CType(Me("InsurancePro_IPServicesReports_Reports"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/IP_API/IP_API.asmx")> _
        Public ReadOnly Property InsurancePro_IP_API_IP_API() As String
            Get
                Return CType(Me("InsurancePro_IP_API_IP_API"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/VINHelper/VINHelper.asmx")> _
        Public ReadOnly Property InsurancePro_com_zenlatro_www_VINHelper() As String
            Get
                Return CType(Me("InsurancePro_com_zenlatro_www_VINHelper"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/IPConfiguration.asmx")> _
        Public ReadOnly Property InsurancePro_iptws2k31_IPConfiguration() As String
            Get
                Return CType(Me("InsurancePro_iptws2k31_IPConfiguration"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/ws_iwb/getData.asmx")> _
        Public ReadOnly Property InsurancePro_ws_iwb_getData() As String
            Get
                Return CType(Me("InsurancePro_ws_iwb_getData"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/IPForms.asmx")> _
        Public ReadOnly Property PelvoDor_IPForms_IPForms() As String
            Get
                Return CType(Me("PelvoDor_IPForms_IPForms"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/Integration.asmx")> _
        Public ReadOnly Property PelvoDor_IPIntegration_Integration() As String
            Get
                Return CType(Me("PelvoDor_IPIntegration_Integration"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/Persistence.asmx")> _
        Public ReadOnly Property PelvoDor_IPServicesPersistence_Persistence() As String
            Get
                Return CType(Me("PelvoDor_IPServicesPersistence_Persistence"), String)
            End Get
        End Property

    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.InsurancePro.My.MySettings
            Get
                Return Global.InsurancePro.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
