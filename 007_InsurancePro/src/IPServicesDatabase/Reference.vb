' Defines the data shapes exchanged with a SOAP web service: IPSystem is a plain XML-serializable
' record of one system's account, database, FTP and status strings, and four event-argument
' classes carry the outcome of asynchronous service calls. Each event-args class is built with the
' call's object array of results plus any exception, a cancellation flag and the caller's state
' object. Its Result property first checks for error or cancellation and then casts the array's
' first element to that call's return type. Result should therefore be read only once the call has
' completed without error or cancellation; otherwise it throws instead of returning a value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IPServicesDatabase
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://servicehost.example/")>  _
    Partial Public Class IPSystem
        
        ''' <summary>
        ''' Each private field backs exactly one public property of the same name. XmlSerializer
        ''' reads and writes the public properties, so every value travels as an XML element in the
        ''' namespace set on the class. All nine values are strings and none are validated here, so
        ''' Nothing or empty values pass through unchanged.
        ''' </summary>
        Private accountIDField As String
        
        Private databasePasswordField As String
        
        Private databaseServerField As String
        
        Private databaseUsernameField As String
        
        Private fTPPasswordField As String
        
        Private fTPUsernameField As String
        
        Private uniqueIDField As String
        
        Private databaseNameField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Every property is a plain get/set with no checks, so callers may assign Nothing, which
        ''' the serializer then leaves out of or marks in the XML.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSystemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the service call's return values in order; only index 0 is ever read by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code in this assembly constructs these arguments. The base class
        ''' keeps the exception, cancellation flag and user state that Result checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPSystem()
            Get
                ' Throws a TargetInvocationException wrapping the stored error if the call failed,
                ' or an InvalidOperationException if it was cancelled, so no cast is attempted on
                ' a failed call.
                Me.RaiseExceptionIfNecessary
                ' The first result must be an IPSystem array or Nothing. Any other type raises
                ' InvalidCastException, and an empty results array makes the index throw.
                Return CType(Me.results(0),IPSystem())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAvailableDatabaseServersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet the service produced for available servers. Its tables and columns
        ''' are defined by the service, not checked here.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing, and a non-DataSet element raises
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetEligibleDatabaseServersForNewSystemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same pattern as the available-servers result, but filled by the call that picks servers
        ''' eligible for a new system.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class InsertSupportingDatabasesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Unlike the other results this is a value type, so a missing value cannot surface as
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing element into 0 rather than throwing, so a returned 0
                ' cannot be told apart from an absent value. A boxed Integer unboxes directly.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
End Namespace
