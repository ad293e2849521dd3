' Holds the data types and completion-result wrappers for a SOAP web service that hands out
' account, server and cloud-credential settings. AccountInfo, AwsInfo, RackspaceInfo, ServerConfig
' and IPSystem are plain property bags. XmlSerializer fills them from response elements in the
' service's XML namespace by matching public property names. Each *CompletedEventArgs class is
' built from the results array of an asynchronous call. Its Result property rethrows the call's
' error or cancellation before casting element zero to the expected type. Every field is a plain
' backing field: no setter validates, trims or copies its input.
Option Strict Off
Option Explicit On

Imports InsurancePro
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.PelvoDor.IPServicesInstallConfig
    
    ''' <summary>
    ''' XmlType puts this type in the service namespace, so the serializer only binds response
    ''' elements from that namespace. Instances reach callers through the Result of
    ''' GetConfigReverseLookupCompletedEventArgs and
    ''' GetConfigReverseLookupWithServerConfigFieldsCompletedEventArgs, and as an array through
    ''' GetAccountInformationByAccountNumberCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class AccountInfo
        
        ''' <summary>
        ''' AccountID is text, so any account format passes through unchanged. It stays Nothing when
        ''' the response omits the element.
        ''' </summary>
        Private accountIDField As String
        
        ''' <summary>
        ''' This field is a Guid, which is a value type. When the element is absent it reads as
        ''' Guid.Empty rather than Nothing, so test against Guid.Empty, not Is Nothing. IPSystem
        ''' keeps its UniqueID as a String instead.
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
    ''' Three string credentials returned through GetAWSConfigCompletedEventArgs.Result. Each one
    ''' stays Nothing unless the response carries the matching element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class AwsInfo
        
        Private usernameField As String
        
        Private accessKeyIdField As String
        
        ''' <summary>
        ''' Stored exactly as received. Nothing here masks the value, so it is readable by anyone
        ''' who holds the object.
        ''' </summary>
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
    ''' Two string credentials returned through GetRackspaceConfigCompletedEventArgs.Result. Like
    ''' the other property bags, each value defaults to Nothing and is never checked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class RackspaceInfo
        
        Private usernameField As String
        
        ''' <summary>
        ''' The field name starts with a lower-case a while the property is APIKey. The serializer
        ''' goes by the public property name, so renaming the property changes the XML element it
        ''' reads.
        ''' </summary>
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
    ''' FTP and SQL connection settings returned as a single object by
    ''' GetConfigurationCompletedEventArgs and GetConfigurationIntegrationCompletedEventArgs. They
    ''' come back as an array from GetConfigurationsByAccountNumberCompletedEventArgs.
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
        ''' The port is kept as text, so a non-numeric value is accepted here. A caller needing a
        ''' number must parse it itself: Integer.Parse throws on Nothing or non-digits, whereas
        ''' Integer.TryParse returns False and leaves 0.
        ''' </summary>
        Private sQLPortField As String
        
        Private sQLUsernameField As String
        
        ''' <summary>
        ''' Paired with SQLUsername. Both stay Nothing when the service leaves them out, so check
        ''' them before building a connection string.
        ''' </summary>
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
    ''' Describes one installed system: account, database and FTP credentials, an identifier and a
    ''' status. All nine values are strings, including UniqueID, which AccountInfo holds as a Guid.
    ''' Converting between the two needs Guid.Parse, which throws on text that is not in Guid form.
    ''' Returned through GetIPSystemInfoCompletedEventArgs.Result.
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
        
        ''' <summary>
        ''' Text form of an identifier. Comparing it with AccountInfo.UniqueID needs an explicit
        ''' parse or a ToString of the Guid.
        ''' </summary>
        Private uniqueIDField As String
        
        Private databaseNameField As String
        
        ''' <summary>
        ''' Free text: no set of allowed values is enforced in this class.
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
    
    ''' <summary>
    ''' Wraps the outcome of an asynchronous reverse-lookup call. The base AsyncCompletedEventArgs
    ''' keeps the error, the cancelled flag and the caller's userState, while this class keeps the
    ''' raw results array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetConfigReverseLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values in the order the service returned them. Only element zero is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these, normally the proxy's
        ''' completion handler. The results array is stored as is, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AccountInfo
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException when the call was
                ' cancelled, or TargetInvocationException wrapping the original error when one
                ' occurred. Reading Result therefore never yields a partial value after a failure.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to a class returns Nothing when element zero is Nothing, and
                ' throws InvalidCastException if the element holds another type.
                Return CType(Me.results(0),AccountInfo)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIPSystemInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same pattern as the reverse-lookup wrapper: the base class keeps error, cancelled flag
        ''' and userState, and this field keeps the raw results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Call this only after checking Error and Cancelled if you want no exception. Otherwise
        ''' the first line rethrows.
        ''' </summary>
        Public ReadOnly Property Result() As IPSystem
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),IPSystem)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetConfigReverseLookupWithServerConfigFieldsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Holds the results array for the reverse lookup that also asks for server-config fields.
        ''' The payload type is still AccountInfo.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns AccountInfo, not ServerConfig, despite the operation it belongs to. Element zero
        ''' is cast straight to AccountInfo.
        ''' </summary>
        Public ReadOnly Property Result() As AccountInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AccountInfo)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetConfigurationIntegrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor is called first so that Error, Cancelled and UserState are set
            ' before the results are stored.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A ServerConfig from the integration variant of the configuration call. Nothing is
        ''' returned when the service sent no element.
        ''' </summary>
        Public ReadOnly Property Result() As ServerConfig
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ServerConfig)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetConfigurationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same shape as the integration variant. It reads element zero as ServerConfig after the
        ''' error or cancellation check.
        ''' </summary>
        Public ReadOnly Property Result() As ServerConfig
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ServerConfig)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetConfigurationLegacyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The legacy call returns plain text rather than a ServerConfig. The caller must interpret
        ''' the string itself.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting Object to String returns Nothing when element zero is Nothing. With
                ' Option Strict Off, a non-string element is converted by the runtime instead of
                ' failing at compile time.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDBConfigurationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The database configuration also comes back as a plain string. It passes through the same
        ''' error and cancellation check as the other wrappers.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRackspaceConfigCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Yields the RackspaceInfo built from the response, or Nothing when the response had no
        ''' element.
        ''' </summary>
        Public ReadOnly Property Result() As RackspaceInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RackspaceInfo)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAWSConfigCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Yields the AwsInfo built from the response, after RaiseExceptionIfNecessary has
        ''' confirmed the call neither failed nor was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As AwsInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AwsInfo)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetConfigurationsByAccountNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the whole array from element zero, not a copy. It may be Nothing or empty when
        ''' the account has no configurations, so check both before indexing.
        ''' </summary>
        Public ReadOnly Property Result() As ServerConfig()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ServerConfig())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAccountInformationByAccountNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array of AccountInfo for an account number. An empty or Nothing result means no match
        ''' came back, and indexing it without a check throws.
        ''' </summary>
        Public ReadOnly Property Result() As AccountInfo()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AccountInfo())
            End Get
        End Property
    End Class
    
End Namespace
