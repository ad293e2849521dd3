' Data types that the desktop's IPServicesInstallConfig web reference (009's IPConfiguration.asmx) carries, as
' wsdl.exe declares them in the proxy's namespace (the same types as in the PelvoDor.IPServicesInstallConfig reference,
' with 009's XML namespace).
Imports System.Xml.Serialization

Namespace IPServicesInstallConfig
    
    ''' <summary>
    ''' Response type of the setup service. XmlSerializer maps each public read/write property to an
    ''' element of the same name in this namespace, so renaming a property or changing the namespace
    ''' breaks deserialization without a compile error. It also needs a public parameterless
    ''' constructor, so one must remain if others are added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class AccountInfo
        
        Private accountIDField As String
        
        ''' <summary>
        ''' A Guid here but a String in IPSystem.UniqueID. An element missing from the response
        ''' leaves Guid.Empty, not Nothing.
        ''' </summary>
        Private uniqueIDField As System.Guid
        
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        Public Property UniqueID() As System.Guid
            Get
                Return Me.uniqueIDField
            End Get
            Set
                Me.uniqueIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Storage credentials returned by GetAWSConfig. Elements the service adds that have no
    ''' matching property are ignored on deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class AwsInfo
        
        Private usernameField As String
        
        Private accessKeyIdField As String
        
        Private secretAccessKeyField As String
        
        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        Public Property AccessKeyId() As String
            Get
                Return Me.accessKeyIdField
            End Get
            Set
                Me.accessKeyIdField = value
            End Set
        End Property
        
        Public Property SecretAccessKey() As String
            Get
                Return Me.secretAccessKeyField
            End Get
            Set
                Me.secretAccessKeyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Credentials returned by GetRackspaceConfig, carrying a user name and key only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class RackspaceInfo
        
        Private usernameField As String
        
        Private aPIKeyField As String
        
        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        Public Property APIKey() As String
            Get
                Return Me.aPIKeyField
            End Get
            Set
                Me.aPIKeyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Server settings returned singly by GetConfiguration and GetConfigurationIntegration, and as
    ''' an array by GetConfigurationsByAccountNumber.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class ServerConfig
        
        Private fTPServerField As String
        
        Private fTPUsernameField As String
        
        Private fTPPasswordField As String
        
        Private sQLServerField As String
        
        ''' <summary>
        ''' Held as text exactly as received. Convert it to a number before use, and expect Nothing
        ''' if the service omits it.
        ''' </summary>
        Private sQLPortField As String
        
        Private sQLUsernameField As String
        
        Private sQLPasswordField As String
        
        Public Property FTPServer() As String
            Get
                Return Me.fTPServerField
            End Get
            Set
                Me.fTPServerField = value
            End Set
        End Property
        
        Public Property FTPUsername() As String
            Get
                Return Me.fTPUsernameField
            End Get
            Set
                Me.fTPUsernameField = value
            End Set
        End Property
        
        Public Property FTPPassword() As String
            Get
                Return Me.fTPPasswordField
            End Get
            Set
                Me.fTPPasswordField = value
            End Set
        End Property
        
        Public Property SQLServer() As String
            Get
                Return Me.sQLServerField
            End Get
            Set
                Me.sQLServerField = value
            End Set
        End Property
        
        Public Property SQLPort() As String
            Get
                Return Me.sQLPortField
            End Get
            Set
                Me.sQLPortField = value
            End Set
        End Property
        
        Public Property SQLUsername() As String
            Get
                Return Me.sQLUsernameField
            End Get
            Set
                Me.sQLUsernameField = value
            End Set
        End Property
        
        Public Property SQLPassword() As String
            Get
                Return Me.sQLPasswordField
            End Get
            Set
                Me.sQLPasswordField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Per-account system record returned by GetIPSystemInfo. Every field is a String, so comparing
    ''' UniqueID with AccountInfo.UniqueID needs an explicit Guid conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class IPSystem
        
        Private accountIDField As String
        
        Private databasePasswordField As String
        
        Private databaseServerField As String
        
        Private databaseUsernameField As String
        
        Private fTPPasswordField As String
        
        Private fTPUsernameField As String
        
        Private uniqueIDField As String
        
        Private databaseNameField As String
        
        ''' <summary>
        ''' No set of values is enforced here; any text the service sends is accepted.
        ''' </summary>
        Private statusField As String
        
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        Public Property DatabasePassword() As String
            Get
                Return Me.databasePasswordField
            End Get
            Set
                Me.databasePasswordField = value
            End Set
        End Property
        
        Public Property DatabaseServer() As String
            Get
                Return Me.databaseServerField
            End Get
            Set
                Me.databaseServerField = value
            End Set
        End Property
        
        Public Property DatabaseUsername() As String
            Get
                Return Me.databaseUsernameField
            End Get
            Set
                Me.databaseUsernameField = value
            End Set
        End Property
        
        Public Property FTPPassword() As String
            Get
                Return Me.fTPPasswordField
            End Get
            Set
                Me.fTPPasswordField = value
            End Set
        End Property
        
        Public Property FTPUsername() As String
            Get
                Return Me.fTPUsernameField
            End Get
            Set
                Me.fTPUsernameField = value
            End Set
        End Property
        
        Public Property UniqueID() As String
            Get
                Return Me.uniqueIDField
            End Get
            Set
                Me.uniqueIDField = value
            End Set
        End Property
        
        Public Property DatabaseName() As String
            Get
                Return Me.databaseNameField
            End Get
            Set
                Me.databaseNameField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
End Namespace
