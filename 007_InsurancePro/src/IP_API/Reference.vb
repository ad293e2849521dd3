' Defines the XML-serializable data shapes exchanged with a policy and contact SOAP service, and
' one completion-argument class for each asynchronous operation. TT2Element, BridgeRequest and
' ParsingResults are property bags. XmlSerializer maps each of their public read/write properties
' to an element in the shared data namespace, so renaming a property changes the wire format. Each
' completion class is given the raw result array, any error, the cancel flag and the caller's
' state object when it is built. Its Result getter first rethrows a stored error or cancellation,
' and only then casts the first array element to the operation's return type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IP_API
    
    ''' <summary>
    ''' Holds a key name, a scope and a list of string values. XmlSerializer writes PRISATROValues
    ''' as one wrapping element with a child element for each array item, and leaves a Nothing array
    ''' out of the XML instead of writing it empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.agencydata.example/data")>  _
    Public Class TT2Element
        
        ''' <summary>
        ''' Starts as Nothing, and a Nothing string is left out of the serialized element. The same
        ''' holds for the other String fields in these classes.
        ''' </summary>
        Private keyNameField As String
        
        Private scopeField As String
        
        ''' <summary>
        ''' The setter stores the caller's array reference as given, so changing an item in that
        ''' array later also changes what this object serializes.
        ''' </summary>
        Private prisaTroValuesField() As String
        
        Public Property KeyName() As String
            Get
                Return Me.keyNameField
            End Get
            Set
                Me.keyNameField = value
            End Set
        End Property
        
        Public Property Scope() As String
            Get
                Return Me.scopeField
            End Get
            Set
                Me.scopeField = value
            End Set
        End Property
        
        Public Property PRISATROValues() As String()
            Get
                Return Me.prisaTroValuesField
            End Get
            Set
                Me.prisaTroValuesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request payload for the bridge operations: credentials and a database identifier, the
    ''' integer ids of the bridged and overwritten policies, the agents, the company and the
    ''' location, and the new policy number, fee, status, coverage and reference source. The setters
    ''' store values as given, with no trimming or validation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.agencydata.example/data")>  _
    Public Class BridgeRequest
        
        Private authenticationStringField As String
        
        Private databaseIdField As String
        
        Private integrationUserNameField As String
        
        Private integrationPasswordField As String
        
        ''' <summary>
        ''' Integer and Double members are value types, so an id that was never set is still
        ''' serialized as an explicit 0. A receiver cannot tell a deliberate 0 from a missing value.
        ''' </summary>
        Private bridgePolicyIdField As Integer
        
        Private overwritePolicyIdField As Integer
        
        Private actingAgentIdField As Integer
        
        Private agentOnPolicyIdField As Integer
        
        Private companyIdField As Integer
        
        Private agencyLocationIdField As Integer
        
        Private newPolicyNumberField As String
        
        ''' <summary>
        ''' XmlSerializer writes a Double in culture-invariant form. A fee of 12.5 goes out as 12.5
        ''' even on a machine whose locale uses a comma as the decimal separator.
        ''' </summary>
        Private agencyFeeField As Double
        
        Private policyStatusField As String
        
        Private coverageField As String
        
        Private referenceSourceField As String
        
        Public Property AuthenticationString() As String
            Get
                Return Me.authenticationStringField
            End Get
            Set
                Me.authenticationStringField = value
            End Set
        End Property
        
        Public Property DatabaseId() As String
            Get
                Return Me.databaseIdField
            End Get
            Set
                Me.databaseIdField = value
            End Set
        End Property
        
        Public Property IntegrationUserName() As String
            Get
                Return Me.integrationUserNameField
            End Get
            Set
                Me.integrationUserNameField = value
            End Set
        End Property
        
        Public Property IntegrationPassword() As String
            Get
                Return Me.integrationPasswordField
            End Get
            Set
                Me.integrationPasswordField = value
            End Set
        End Property
        
        Public Property BridgePolicyId() As Integer
            Get
                Return Me.bridgePolicyIdField
            End Get
            Set
                Me.bridgePolicyIdField = value
            End Set
        End Property
        
        Public Property OverwritePolicyId() As Integer
            Get
                Return Me.overwritePolicyIdField
            End Get
            Set
                Me.overwritePolicyIdField = value
            End Set
        End Property
        
        Public Property ActingAgentId() As Integer
            Get
                Return Me.actingAgentIdField
            End Get
            Set
                Me.actingAgentIdField = value
            End Set
        End Property
        
        Public Property AgentOnPolicyId() As Integer
            Get
                Return Me.agentOnPolicyIdField
            End Get
            Set
                Me.agentOnPolicyIdField = value
            End Set
        End Property
        
        Public Property CompanyId() As Integer
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
            End Set
        End Property
        
        Public Property AgencyLocationId() As Integer
            Get
                Return Me.agencyLocationIdField
            End Get
            Set
                Me.agencyLocationIdField = value
            End Set
        End Property
        
        Public Property NewPolicyNumber() As String
            Get
                Return Me.newPolicyNumberField
            End Get
            Set
                Me.newPolicyNumberField = value
            End Set
        End Property
        
        Public Property AgencyFee() As Double
            Get
                Return Me.agencyFeeField
            End Get
            Set
                Me.agencyFeeField = value
            End Set
        End Property
        
        Public Property PolicyStatus() As String
            Get
                Return Me.policyStatusField
            End Get
            Set
                Me.policyStatusField = value
            End Set
        End Property
        
        Public Property Coverage() As String
            Get
                Return Me.coverageField
            End Get
            Set
                Me.coverageField = value
            End Set
        End Property
        
        Public Property ReferenceSource() As String
            Get
                Return Me.referenceSourceField
            End Get
            Set
                Me.referenceSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single DataTable so it can be returned as a typed object. DataTable serializes
    ''' through its own IXmlSerializable implementation, which writes the table's schema along with
    ''' its rows, so the column definitions travel with the data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.agencydata.example/data")>  _
    Public Class ParsingResults
        
        ''' <summary>
        ''' Nothing until set. DataTable cannot be XML-serialized without a TableName, so a table
        ''' assigned here needs one before the object is written.
        ''' </summary>
        Private resultsField As System.Data.DataTable
        
        Public Property Results() As System.Data.DataTable
            Get
                Return Me.resultsField
            End Get
            Set
                Me.resultsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_InsertContactAnyFormat. The constructor is Friend, so only code
    ''' in this assembly creates instances; consumers only read them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_InsertContactAnyFormatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw response values in the order the operation returns them. Only index 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps the error, the cancel flag and the user state. The result array is
        ''' kept here so the cast is deferred until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' Throws before results is touched if the call failed or was cancelled: a
                ' TargetInvocationException wrapping Error, or InvalidOperationException when
                ' Cancelled is set. Check Error and Cancelled first if no exception is wanted.
                Me.RaiseExceptionIfNecessary
                ' Casts the first element directly. A Nothing array throws NullReferenceException,
                ' an empty one IndexOutOfRangeException, and a first element that is not a
                ' DataTable InvalidCastException. A Nothing element comes back as Nothing.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other contact operations, this one returns its table wrapped in ParsingResults,
    ''' so callers reach the DataTable through Result.Results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_InsertContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ParsingResults
            Get
                ' Same rule as the other completion classes: a stored error or cancellation is
                ' rethrown here, so Result cannot be read at all for a failed call.
                Me.RaiseExceptionIfNecessary
                ' If the first element is Nothing, Result is Nothing and Result.Results then
                ' throws NullReferenceException.
                Return CType(Me.results(0),ParsingResults)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_InsertOrUpdateContact; its Result is read as a DataTable, like
    ''' the any-format contact call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_InsertOrUpdateContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The service may return no table, which gives Nothing here, so check for Nothing
                ' before reading Rows.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_UpdateContact, with the same DataTable result and the same
    ''' rethrow-then-cast behaviour as the other contact operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_UpdateContactCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_InsertPolicyString. The result is a DataTable even though the
    ''' call's name refers to a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_InsertPolicyStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_InsertPolicy, with a DataTable result read from index 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_InsertPolicyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_InsertOrUpdateACORDXML. Like the other insert and update calls
    ''' it yields a DataTable, not a count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_InsertOrUpdateACORDXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_SaveAcordXmlDirect. This is one of the operations whose result
    ''' is an Integer instead of a table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_SaveAcordXmlDirectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType of a Nothing element to Integer gives 0 instead of throwing, so a missing
                ' value looks the same as a returned 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_SaveAcordXmlBridge, with the same Integer result handling as the
    ''' direct save.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_SaveAcordXmlBridgeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing first element converts to 0 here as well.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_BridgePolicyToVelsaRio, whose result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_BridgePolicyToVelsaRioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to String passes a Nothing element through as Nothing, so check for
                ' Nothing as well as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_BridgePolicyToTT2, with a String result handled the same way as
    ''' the VelsaRio bridge.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_BridgePolicyToTT2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for fn_CommitBridge, whose result is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fn_CommitBridgeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the save operations, a Nothing first element reads as 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
End Namespace
