' The proxy part of the desktop's IPServicesPersistence web reference (009's Persistence.asmx), which held only some of its
' completion arguments: the same generated proxy and data types as the PelvoDor.IPServicesPersistence reference, in this namespace,
' with the XML namespace 009's service declares (http://www.services.example/IPServices).
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IPServicesPersistence
    
    ''' <summary>
    ''' SOAP client for the persistence service. Each operation has a blocking method, two
    ''' asynchronous overloads and a completed event. Every operation sends the same authKey and
    ''' configXML pair ahead of its own arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PersistenceSoap", [Namespace]:="http://www.services.example/IPServices")>  _
    Public Class Persistence
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private LoadObjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveObjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteObjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurgeObjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only after the constructor turned on default credentials for a local URL. Any
        ''' assignment to UseDefaultCredentials, even False, sets it to True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from application settings. A localhost endpoint on port 1024 or
        ''' higher starts with default credentials, marked as not explicit so a later switch to a
        ''' remote URL can undo it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.InsurancePro.My.MySettings.Default.InsurancePro_IPServicesPersistence_Persistence
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Checks the URL before it is replaced, so this must stay ahead of the assignment
                ' below. Default credentials are turned off only when the old URL was local, the
                ' caller never set them, and the new URL is not local. A caller's explicit choice
                ' survives any URL change.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the explicit flag stays false; going through the
                    ' shadowed property would mark it as the caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Setting the value through this property, rather than MyBase, is what stops the
                ' Url setter from overriding it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event LoadObjectCompleted As LoadObjectCompletedEventHandler
        
        Public Event SaveObjectCompleted As SaveObjectCompletedEventHandler
        
        Public Event DeleteObjectCompleted As DeleteObjectCompletedEventHandler
        
        Public Event PurgeObjectCompleted As PurgeObjectCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.services.example/IPServices/LoadObject", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadObject(ByVal authKey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal recordID As Integer) As String
            ' Argument order must match the wrapped request element. A SOAP fault from the server
            ' surfaces here as an exception instead of a return value.
            Dim results() As Object = Me.Invoke("LoadObject", New Object() {authKey, configXML, objectType, recordID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadObjectAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal recordID As Integer)
            Me.LoadObjectAsync(authKey, configXML, objectType, recordID, Nothing)
        End Sub
        
        Public Overloads Sub LoadObjectAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal recordID As Integer, ByVal userState As Object)
            ' The callback delegate is created once and reused by every later asynchronous
            ' LoadObject call on this instance.
            If (Me.LoadObjectOperationCompleted Is Nothing) Then
                Me.LoadObjectOperationCompleted = AddressOf Me.OnLoadObjectOperationCompleted
            End If
            ' Returns at once; the outcome arrives only through LoadObjectCompleted, with
            ' userState handed back unchanged.
            Me.InvokeAsync("LoadObject", New Object() {authKey, configXML, objectType, recordID}, Me.LoadObjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadObjectOperationCompleted(ByVal arg As Object)
            ' With no handler attached the outcome is dropped, errors included, so attach handlers
            ' before starting the call.
            If (Not (Me.LoadObjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadObjectCompleted(Me, New LoadObjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.services.example/IPServices/SaveObject", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveObject(ByVal authKey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String) As Integer
            Dim results() As Object = Me.Invoke("SaveObject", New Object() {authKey, configXML, objectType, objectXML})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SaveObjectAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String)
            Me.SaveObjectAsync(authKey, configXML, objectType, objectXML, Nothing)
        End Sub
        
        Public Overloads Sub SaveObjectAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String, ByVal userState As Object)
            If (Me.SaveObjectOperationCompleted Is Nothing) Then
                Me.SaveObjectOperationCompleted = AddressOf Me.OnSaveObjectOperationCompleted
            End If
            Me.InvokeAsync("SaveObject", New Object() {authKey, configXML, objectType, objectXML}, Me.SaveObjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveObjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveObjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveObjectCompleted(Me, New SaveObjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.services.example/IPServices/DeleteObject", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteObject(ByVal authkey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String) As Integer
            Dim results() As Object = Me.Invoke("DeleteObject", New Object() {authkey, configXML, objectType, objectXML})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub DeleteObjectAsync(ByVal authkey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String)
            Me.DeleteObjectAsync(authkey, configXML, objectType, objectXML, Nothing)
        End Sub
        
        Public Overloads Sub DeleteObjectAsync(ByVal authkey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String, ByVal userState As Object)
            If (Me.DeleteObjectOperationCompleted Is Nothing) Then
                Me.DeleteObjectOperationCompleted = AddressOf Me.OnDeleteObjectOperationCompleted
            End If
            Me.InvokeAsync("DeleteObject", New Object() {authkey, configXML, objectType, objectXML}, Me.DeleteObjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteObjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteObjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteObjectCompleted(Me, New DeleteObjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.services.example/IPServices/PurgeObject", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurgeObject(ByVal authkey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String) As Integer
            Dim results() As Object = Me.Invoke("PurgeObject", New Object() {authkey, configXML, objectType, objectXML})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub PurgeObjectAsync(ByVal authkey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String)
            Me.PurgeObjectAsync(authkey, configXML, objectType, objectXML, Nothing)
        End Sub
        
        Public Overloads Sub PurgeObjectAsync(ByVal authkey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String, ByVal userState As Object)
            If (Me.PurgeObjectOperationCompleted Is Nothing) Then
                Me.PurgeObjectOperationCompleted = AddressOf Me.OnPurgeObjectOperationCompleted
            End If
            Me.InvokeAsync("PurgeObject", New Object() {authkey, configXML, objectType, objectXML}, Me.PurgeObjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurgeObjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurgeObjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurgeObjectCompleted(Me, New PurgeObjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call that was started with this same userState object. Calls made
        ''' through the overloads without userState carry Nothing as their state.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes System.Uri throw UriFormatException here, and that
            ' reaches the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Completion data for LoadObjectAsync; Result is usable only when Error is Nothing and
    ''' Cancelled is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoadObjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A failed call makes this throw TargetInvocationException wrapping the error, and
                ' a cancelled call throws InvalidOperationException. Check Error and Cancelled
                ' first to avoid the throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveObjectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Unboxes the server's integer; a value of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
End Namespace
