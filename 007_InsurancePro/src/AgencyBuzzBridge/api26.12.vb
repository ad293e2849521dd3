' Gives callers typed methods for three SOAP operations on a remote web service, with
' SoapHttpClientProtocol doing the wire work. Each operation has a blocking function that packs
' its arguments into an object array for Invoke and casts the first result back. Each also has a
' pair of Async subs that call InvokeAsync and later raise a matching Completed event through a
' private callback. The callback delegates are created on the first async call and reused after
' that, and CancelAsync passes a userState through so a pending call started with that same state
' can be stopped.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AgencyBuzzBridge
    
    Partial Public Class api26
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_UpdateProductStatusForContact", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_UpdateProductStatusForContact(ByVal accountId As System.Guid, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal abContactId As System.Nullable(Of System.Guid), ByVal runTriggers As Boolean) As String
            ' The array order must match the parameter order of the service operation. Because
            ' abContactId is marked IsNullable, a Nothing value is sent as an explicit nil element
            ' rather than left out of the request.
            Dim results() As Object = Me.Invoke("fn_UpdateProductStatusForContact", New Object() {accountId, abContactId, runTriggers})
            ' The reply's return value arrives as the first element. An empty reply element casts
            ' to Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_UpdateProductStatusForContactAsync(ByVal accountId As System.Guid, ByVal abContactId As System.Nullable(Of System.Guid), ByVal runTriggers As Boolean)
            ' This overload passes Nothing as userState, so the later Completed event carries no
            ' state to tell concurrent calls apart.
            Me.fn_UpdateProductStatusForContactAsync(accountId, abContactId, runTriggers, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_UpdateProductStatusForContactAsync(ByVal accountId As System.Guid, ByVal abContactId As System.Nullable(Of System.Guid), ByVal runTriggers As Boolean, ByVal userState As Object)
            ' The delegate is built only once and then shared by every async call of this
            ' operation, so repeated calls do not allocate new delegates.
            If (Me.fn_UpdateProductStatusForContactOperationCompleted Is Nothing) Then
                Me.fn_UpdateProductStatusForContactOperationCompleted = AddressOf Me.Onfn_UpdateProductStatusForContactOperationCompleted
            End If
            ' This returns right away; the result reaches the caller only through the Completed
            ' event, which is raised from the callback below.
            Me.InvokeAsync("fn_UpdateProductStatusForContact", New Object() {accountId, abContactId, runTriggers}, Me.fn_UpdateProductStatusForContactOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_UpdateProductStatusForContactOperationCompleted(ByVal arg As Object)
            ' In VB the hidden backing field of an event ends in "Event" and is Nothing while no
            ' handler is attached, so the result is dropped when nobody listens.
            If (Not (Me.fn_UpdateProductStatusForContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are. A handler must
                ' check Error and Cancelled before it reads the result.
                RaiseEvent fn_UpdateProductStatusForContactCompleted(Me, New fn_UpdateProductStatusForContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetPrintMailings", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetPrintMailings(ByVal userName As String, ByVal password As String) As String
            ' The user name and password go as plain SOAP arguments in each request; this class
            ' keeps no session.
            Dim results() As Object = Me.Invoke("fn_GetPrintMailings", New Object() {userName, password})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_GetPrintMailingsAsync(ByVal userName As String, ByVal password As String)
            Me.fn_GetPrintMailingsAsync(userName, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_GetPrintMailingsAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            If (Me.fn_GetPrintMailingsOperationCompleted Is Nothing) Then
                Me.fn_GetPrintMailingsOperationCompleted = AddressOf Me.Onfn_GetPrintMailingsOperationCompleted
            End If
            Me.InvokeAsync("fn_GetPrintMailings", New Object() {userName, password}, Me.fn_GetPrintMailingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetPrintMailingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetPrintMailingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetPrintMailingsCompleted(Me, New fn_GetPrintMailingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetReferralSources", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetReferralSources(ByVal userName As String, ByVal password As String) As String()
            ' Uses the same Invoke pattern as the other operations, but the first result is a
            ' string array.
            Dim results() As Object = Me.Invoke("fn_GetReferralSources", New Object() {userName, password})
            ' If the reply holds no array, the cast yields Nothing rather than an empty array, so
            ' callers should check for both.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_GetReferralSourcesAsync(ByVal userName As String, ByVal password As String)
            Me.fn_GetReferralSourcesAsync(userName, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_GetReferralSourcesAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            If (Me.fn_GetReferralSourcesOperationCompleted Is Nothing) Then
                Me.fn_GetReferralSourcesOperationCompleted = AddressOf Me.Onfn_GetReferralSourcesOperationCompleted
            End If
            Me.InvokeAsync("fn_GetReferralSources", New Object() {userName, password}, Me.fn_GetReferralSourcesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetReferralSourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetReferralSourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetReferralSourcesCompleted(Me, New fn_GetReferralSourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows hides the base method under the same name. A call with a userState that
            ' matches no pending call has no effect.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' The first test catches a missing URL, and the second catches the String.Empty
            ' instance, before Uri parsing can throw.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw UriFormatException,
            ' which is not caught here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
        
    End Class
    
End Namespace
