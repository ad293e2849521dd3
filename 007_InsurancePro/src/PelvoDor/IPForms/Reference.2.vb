' Holds the form record exchanged with the forms web service, and the argument types that return
' the result of each asynchronous call to it. When a call finishes, its raw results array,
' exception, cancel flag and caller state are passed into one of the EventArgs classes below.
' Reading that class's Result property first rethrows any failure or cancellation, then casts the
' first array element to the operation's return type. IPForm has no behavior of its own: each
' property only reads or writes its backing field, so the XML serializer fills the record one
' element at a time.
Imports InsurancePro
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.PelvoDor.IPForms
    
    ''' <summary>
    ''' XmlType puts this record in the service's XML namespace. No member carries an XmlElement
    ''' attribute, so the serializer uses each public property's own name as its element name.
    ''' Renaming a property therefore changes the wire format and breaks round-tripping with the
    ''' service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.forms-service.example/ipforms")>  _
    Public Class IPForm
        
        Private idField As Integer
        
        Private mappedField As Boolean
        
        Private nameField As String
        
        Private filenameField As String
        
        Private relativeFilenameField As String
        
        Private relativeMappingField As String
        
        Private uNCFilenameField As String
        
        Private uRLFilenameField As String
        
        Private uNCMappingField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Value-type fields such as this date, the two flags and the Guid can never be Nothing.
        ''' When an element is missing from a reply they keep their type's default, so absence
        ''' cannot be detected from them.
        ''' </summary>
        Private createdField As DateTime
        
        Private activeField As Boolean
        
        Private lastModifiedField As DateTime
        
        Private applicationIDField As Guid
        
        Private typeField As String
        
        Private misc1Field As String
        
        Private misc2Field As String
        
        Private misc3Field As String
        
        Private formURLField As String
        
        ''' <summary>
        ''' The lowercase name is used as-is for the XML element, so it has to stay lowercase to
        ''' match what the service sends and expects.
        ''' </summary>
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Mapped() As Boolean
            Get
                Return Me.mappedField
            End Get
            Set
                Me.mappedField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        Public Property RelativeFilename() As String
            Get
                Return Me.relativeFilenameField
            End Get
            Set
                Me.relativeFilenameField = value
            End Set
        End Property
        
        Public Property RelativeMapping() As String
            Get
                Return Me.relativeMappingField
            End Get
            Set
                Me.relativeMappingField = value
            End Set
        End Property
        
        Public Property UNCFilename() As String
            Get
                Return Me.uNCFilenameField
            End Get
            Set
                Me.uNCFilenameField = value
            End Set
        End Property
        
        Public Property URLFilename() As String
            Get
                Return Me.uRLFilenameField
            End Get
            Set
                Me.uRLFilenameField = value
            End Set
        End Property
        
        Public Property UNCMapping() As String
            Get
                Return Me.uNCMappingField
            End Get
            Set
                Me.uNCMappingField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Created() As DateTime
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        Public Property Active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property LastModified() As DateTime
            Get
                Return Me.lastModifiedField
            End Get
            Set
                Me.lastModifiedField = value
            End Set
        End Property
        
        Public Property ApplicationID() As Guid
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property Misc1() As String
            Get
                Return Me.misc1Field
            End Get
            Set
                Me.misc1Field = value
            End Set
        End Property
        
        Public Property Misc2() As String
            Get
                Return Me.misc2Field
            End Get
            Set
                Me.misc2Field = value
            End Set
        End Property
        
        Public Property Misc3() As String
            Get
                Return Me.misc3Field
            End Get
            Set
                Me.misc3Field = value
            End Set
        End Property
        
        Public Property FormURL() As String
            Get
                Return Me.formURLField
            End Get
            Set
                Me.formURLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Handed to subscribers when a forms-list request finishes. Result yields the whole array of
    ''' forms that the service returned in the first slot of results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFormsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The call's raw return values, with the operation's return value in slot 0. The getter
        ''' reads this array only after RaiseExceptionIfNecessary has passed, so a failed or
        ''' cancelled call throws before the array is touched.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create it. The base constructor keeps the
        ''' error, cancel flag and user state that RaiseExceptionIfNecessary and the public Error,
        ''' Cancelled and UserState properties report.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPForm()
            Get
                ' Throws a TargetInvocationException wrapping Error if the call failed, or an
                ' InvalidOperationException if it was cancelled. Callers should check Error or
                ' Cancelled, or catch, before reading Result.
                Me.RaiseExceptionIfNecessary
                ' This is a cast, not a conversion. Anything other than an IPForm array in slot 0
                ' raises InvalidCastException, while a Nothing slot comes back as Nothing.
                Return CType(Me.results(0),IPForm())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the list class above, but the operation's result is a single timestamp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLastDateTimeUpdatedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' Visual Basic converts a Nothing Object to the default Date rather than throwing.
                ' A missing value therefore cannot be told apart from the minimum date.
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result for a save request. It carries the form as the service sends it back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveNewFormCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPForm
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns a new instance deserialized from the reply, not the object the caller
                ' sent. Any value the service assigned, such as the id, must be read from here.
                Return CType(Me.results(0),IPForm)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Both this class and the next return a Guid. Each reads it from slot 0 only after the error
    ''' and cancellation check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAppIDFromAppNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Guid
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast unboxes slot 0 as a Guid, so any other type stored there raises
                ' InvalidCastException.
                Return CType(Me.results(0),Guid)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result for adding an application. The Guid it returns has the same type as
    ''' IPForm.ApplicationID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddApplicationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Guid
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Guid)
            End Get
        End Property
    End Class
End Namespace
