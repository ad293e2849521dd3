Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00000000-0000-0000-0000-000000000000")>  _
        Public ReadOnly Property AuthKey() As Global.System.Guid
            Get
                Return CType(Me("AuthKey"),Global.System.Guid)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\\files.example\LogAttachments\")>  _
        Public ReadOnly Property ALFAttachmentDirectory() As String
            Get
                Return CType(Me("ALFAttachmentDirectory"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source='server1.example,1855';Initial Catalog='master';Network Library=DBMSSOCN;Integrated Security=SSPI;")>  _
        Public ReadOnly Property ALFConnectionString() As String
            Get
                Return CType(Me("ALFConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.forms.example/downloads/forms/")>  _
        Public ReadOnly Property IPFormsURL() As String
            Get
                Return CType(Me("IPFormsURL"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\\web.example\Downloads\Forms\")>  _
        Public ReadOnly Property IPFormsUNCPath() As String
            Get
                Return CType(Me("IPFormsUNCPath"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("rackspaceuser")>  _
        Public ReadOnly Property RackspaceUsername() As String
            Get
                Return CType(Me("RackspaceUsername"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_RACKSPACE_PASSWORD")>  _
        Public ReadOnly Property RackspacePassword() As String
            Get
                Return CType(Me("RackspacePassword"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_RACKSPACE_API_KEY")>  _
        Public ReadOnly Property RackspaceAPIKey() As String
            Get
                Return CType(Me("RackspaceAPIKey"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_EZLYNX_VENDOR_ID")>  _
        Public ReadOnly Property EZLynxVendorID() As String
            Get
                Return CType(Me("EZLynxVendorID"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_EZLYNX_VENDOR_PASSWORD")>  _
        Public ReadOnly Property EZLynxVendorPassword() As String
            Get
                Return CType(Me("EZLynxVendorPassword"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("180")>  _
        Public ReadOnly Property LoginPingTimeSpan() As Integer
            Get
                Return CType(Me("LoginPingTimeSpan"),Integer)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public ReadOnly Property VersionCheckLog() As Boolean
            Get
                Return CType(Me("VersionCheckLog"),Boolean)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source='server1.example,1855';Initial Catalog='master';Network Library=DBMSSOCN;Integrated Security=SSPI;")>  _
        Public ReadOnly Property IPA1ConnectionString() As String
            Get
                Return CType(Me("IPA1ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source='server3.example,1855';Initial Catalog='master';Network Library=DBMSSOCN;Integrated Security=SSPI;")>  _
        Public ReadOnly Property IPA3ConnectionString() As String
            Get
                Return CType(Me("IPA3ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source='server4.example,1855';Initial Catalog='master';Network Library=DBMSSOCN;Integrated Security=SSPI;")>  _
        Public ReadOnly Property IPA4ConnectionString() As String
            Get
                Return CType(Me("IPA4ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source='server5.example,1855';Initial Catalog='master';Network Library=DBMSSOCN;Integrated Security=SSPI;")>  _
        Public ReadOnly Property IPTDB05ConnectionString() As String
            Get
                Return CType(Me("IPTDB05ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source='server8.example,1855';Initial Catalog='master';Network Library=DBMSSOCN;Integrated Security=SSPI;")>  _
        Public ReadOnly Property IPTDB08ConnectionString() As String
            Get
                Return CType(Me("IPTDB08ConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_AWS_USER")>  _
        Public ReadOnly Property AWSUser() As String
            Get
                Return CType(Me("AWSUser"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_AWS_ACCESS_KEY_ID")>  _
        Public ReadOnly Property AWSAccessKeyId() As String
            Get
                Return CType(Me("AWSAccessKeyId"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_AWS_SECRET_ACCESS_KEY")>  _
        Public ReadOnly Property AWSSecretAccessKey() As String
            Get
                Return CType(Me("AWSSecretAccessKey"),String)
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
        Friend ReadOnly Property Settings() As My.MySettings
            Get
                Return My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
