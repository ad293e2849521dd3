' A SOAP client proxy for a remote vehicle lookup service. Each remote operation is exposed three
' ways. A blocking function calls Invoke with the arguments in a fixed order and casts the first
' returned value. A pair of Async overloads reuses a lazily created callback and starts
' InvokeAsync. A private completion handler repackages the base-class result into a typed event
' argument and raises the matching event. The shadowed Url and UseDefaultCredentials properties
' share the useDefaultCredentialsSetExplicitly flag, so a localhost endpoint gets default
' credentials until the caller sets them or points the proxy at a non-local address.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.zenlatro.www
    
    ''' <summary>
    ''' The binding name and namespace here, together with each method's SoapDocumentMethod
    ''' attribute, fix the XML element names and SOAPAction values on the wire. XmlInclude registers
    ''' ACVData with the serializer so instances of that type can be read or written where only a
    ''' base or object type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="VINHelperSoap", [Namespace]:="http://www.zenlatro.com/webservices/VINHelper/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ACVData))>  _
    Public Class VINHelper
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached SendOrPostCallback per operation. Each is Nothing until the first Async call
        ''' for that operation creates it, and then that same delegate is reused for every later
        ''' call.
        ''' </summary>
        Private GetYearModelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMakersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetModelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVINsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVehicleDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateVINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllVehicleDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetACVDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the credential setting was chosen automatically for a localhost
        ''' endpoint. The Url setter reads this to decide whether it may switch credentials back
        ''' off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The constructor reads the endpoint from application settings. For a localhost address on
        ''' port 1024 or above it turns default credentials on. Otherwise it marks credentials as
        ''' caller-owned so later Url changes leave them alone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter below, not straight to the base
            ' property.
            Me.Url = My.MySettings.Default.InsurancePro_com_zenlatro_www_VINHelper
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property sets the flag to True as a side effect.
                ' That is why the next line must run after this one to put it back to False.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set to True immediately. The Url setter's
                ' reset branch can then never fire, whatever the current credential value is.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can undo the automatic localhost
        ''' credential choice made in the constructor.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold. The current address is localhost on a high port,
                ' the caller has not set credentials, and the new address is not localhost on a
                ' high port. For example, moving from localhost port 8080 to a remote host clears
                ' default credentials, while moving from localhost 8080 to localhost 9090 leaves
                ' them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' The base property is written directly here, so the flag stays False.
                    ' Repeated Url changes therefore keep being evaluated by the same rule.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any caller assignment, True or False, records that
        ''' credentials are now explicitly owned and stops the Url setter from overriding them.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised once per completed Async call of its operation, carrying the
        ''' result, any error, the cancel state and the caller's userState.
        ''' </summary>
        Public Event GetYearModelsCompleted As GetYearModelsCompletedEventHandler
        
        Public Event GetMakersCompleted As GetMakersCompletedEventHandler
        
        Public Event GetModelsCompleted As GetModelsCompletedEventHandler
        
        Public Event GetVINsCompleted As GetVINsCompletedEventHandler
        
        Public Event GetVehicleDataCompleted As GetVehicleDataCompletedEventHandler
        
        Public Event ValidateVINCompleted As ValidateVINCompletedEventHandler
        
        Public Event GetAllVehicleDataCompleted As GetAllVehicleDataCompletedEventHandler
        
        Public Event GetACVDataCompleted As GetACVDataCompletedEventHandler
        
        ''' <summary>
        ''' The request is document/literal wrapped. The method and parameter names become XML
        ''' element names in that namespace, so renaming a parameter here changes the message the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.zenlatro.com/webservices/VINHelper/GetYearModels", RequestNamespace:="http://www.zenlatro.com/webservices/VINHelper/", ResponseNamespace:="http://www.zenlatro.com/webservices/VINHelper/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetYearModels(ByVal AccountNumber As String) As String
            ' Invoke serializes the array in order as the request body and blocks until the
            ' response arrives. SOAP faults and transport failures surface as exceptions from this
            ' call. Element 0 of the returned array is the operation's return value.
            Dim results() As Object = Me.Invoke("GetYearModels", New Object() {AccountNumber})
            ' The response value comes back as a String. A missing or nil element arrives as
            ' Nothing and is returned as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Calls started through it cannot be told apart
        ''' from one another in the completed event, and they cannot be targeted individually by
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub GetYearModelsAsync(ByVal AccountNumber As String)
            Me.GetYearModelsAsync(AccountNumber, Nothing)
        End Sub
        
        Public Overloads Sub GetYearModelsAsync(ByVal AccountNumber As String, ByVal userState As Object)
            ' The callback is built on first use only, so every GetYearModels call shares one
            ' delegate instance.
            If (Me.GetYearModelsOperationCompleted Is Nothing) Then
                Me.GetYearModelsOperationCompleted = AddressOf Me.OnGetYearModelsOperationCompleted
            End If
            ' Returns without waiting. The base class later calls the cached callback with an
            ' InvokeCompletedEventArgs, posted through the asynchronous operation created for this
            ' call.
            Me.InvokeAsync("GetYearModels", New Object() {AccountNumber}, Me.GetYearModelsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetYearModelsOperationCompleted(ByVal arg As Object)
            ' GetYearModelsCompletedEvent is the hidden backing field that Visual Basic creates
            ' for the event. When nobody has subscribed, the result, including any error, is
            ' dropped without notice.
            If (Not (Me.GetYearModelsCompletedEvent) Is Nothing) Then
                ' The base class always hands this callback an InvokeCompletedEventArgs, so the
                ' cast matches what InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array that the blocking call reads element 0 from.
                ' The typed event args receive it along with Error, Cancelled and UserState
                ' unchanged.
                RaiseEvent GetYearModelsCompleted(Me, New GetYearModelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.zenlatro.com/webservices/VINHelper/GetMakers", RequestNamespace:="http://www.zenlatro.com/webservices/VINHelper/", ResponseNamespace:="http://www.zenlatro.com/webservices/VINHelper/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMakers(ByVal AccountNumber As String, ByVal YearModel As Integer) As String
            ' YearModel is sent as an Integer, so the caller must already have a numeric year, for
            ' example one taken from the GetYearModels reply.
            Dim results() As Object = Me.Invoke("GetMakers", New Object() {AccountNumber, YearModel})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetMakersAsync(ByVal AccountNumber As String, ByVal YearModel As Integer)
            Me.GetMakersAsync(AccountNumber, YearModel, Nothing)
        End Sub
        
        Public Overloads Sub GetMakersAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal userState As Object)
            If (Me.GetMakersOperationCompleted Is Nothing) Then
                Me.GetMakersOperationCompleted = AddressOf Me.OnGetMakersOperationCompleted
            End If
            ' The argument array order must match the GetMakers signature above, because the base
            ' class pairs values with parameters by position.
            Me.InvokeAsync("GetMakers", New Object() {AccountNumber, YearModel}, Me.GetMakersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMakersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMakersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMakersCompleted(Me, New GetMakersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.zenlatro.com/webservices/VINHelper/GetModels", RequestNamespace:="http://www.zenlatro.com/webservices/VINHelper/", ResponseNamespace:="http://www.zenlatro.com/webservices/VINHelper/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetModels(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String) As String
            ' Each lookup adds one more filter to the previous one's parameters: account, then
            ' year, then maker, then model.
            Dim results() As Object = Me.Invoke("GetModels", New Object() {AccountNumber, YearModel, Maker})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetModelsAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String)
            Me.GetModelsAsync(AccountNumber, YearModel, Maker, Nothing)
        End Sub
        
        Public Overloads Sub GetModelsAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal userState As Object)
            If (Me.GetModelsOperationCompleted Is Nothing) Then
                Me.GetModelsOperationCompleted = AddressOf Me.OnGetModelsOperationCompleted
            End If
            ' Uses its own cached callback, so GetModels results never reach the handlers of
            ' another operation's event.
            Me.InvokeAsync("GetModels", New Object() {AccountNumber, YearModel, Maker}, Me.GetModelsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetModelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetModelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetModelsCompleted(Me, New GetModelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.zenlatro.com/webservices/VINHelper/GetVINs", RequestNamespace:="http://www.zenlatro.com/webservices/VINHelper/", ResponseNamespace:="http://www.zenlatro.com/webservices/VINHelper/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVINs(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String) As String
            ' Takes the same four values as GetAllVehicleData but returns only a String instead of
            ' a structured response.
            Dim results() As Object = Me.Invoke("GetVINs", New Object() {AccountNumber, YearModel, Maker, Model})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetVINsAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String)
            Me.GetVINsAsync(AccountNumber, YearModel, Maker, Model, Nothing)
        End Sub
        
        Public Overloads Sub GetVINsAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String, ByVal userState As Object)
            If (Me.GetVINsOperationCompleted Is Nothing) Then
                Me.GetVINsOperationCompleted = AddressOf Me.OnGetVINsOperationCompleted
            End If
            Me.InvokeAsync("GetVINs", New Object() {AccountNumber, YearModel, Maker, Model}, Me.GetVINsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVINsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVINsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVINsCompleted(Me, New GetVINsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.zenlatro.com/webservices/VINHelper/GetVehicleData", RequestNamespace:="http://www.zenlatro.com/webservices/VINHelper/", ResponseNamespace:="http://www.zenlatro.com/webservices/VINHelper/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVehicleData(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String, ByVal VIN As String) As VehicleData
            ' The response element is deserialized into a VehicleData object. A nil or missing
            ' element yields Nothing, which callers should check for before using it.
            Dim results() As Object = Me.Invoke("GetVehicleData", New Object() {AccountNumber, YearModel, Maker, Model, VIN})
            Return CType(results(0),VehicleData)
        End Function
        
        Public Overloads Sub GetVehicleDataAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String, ByVal VIN As String)
            Me.GetVehicleDataAsync(AccountNumber, YearModel, Maker, Model, VIN, Nothing)
        End Sub
        
        Public Overloads Sub GetVehicleDataAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String, ByVal VIN As String, ByVal userState As Object)
            If (Me.GetVehicleDataOperationCompleted Is Nothing) Then
                Me.GetVehicleDataOperationCompleted = AddressOf Me.OnGetVehicleDataOperationCompleted
            End If
            ' The VIN is sent alongside the year, maker and model filters, in the same positional
            ' order as the blocking call.
            Me.InvokeAsync("GetVehicleData", New Object() {AccountNumber, YearModel, Maker, Model, VIN}, Me.GetVehicleDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVehicleDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVehicleDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVehicleDataCompleted(Me, New GetVehicleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.zenlatro.com/webservices/VINHelper/ValidateVIN", RequestNamespace:="http://www.zenlatro.com/webservices/VINHelper/", ResponseNamespace:="http://www.zenlatro.com/webservices/VINHelper/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateVIN(ByVal AccountNumber As String, ByVal VIN As String) As VehicleData
            ' Needs only the account and the VIN, and answers with a VehicleData object rather
            ' than a Boolean. Callers therefore get the decoded record, or Nothing, instead of a
            ' yes or no.
            Dim results() As Object = Me.Invoke("ValidateVIN", New Object() {AccountNumber, VIN})
            Return CType(results(0),VehicleData)
        End Function
        
        Public Overloads Sub ValidateVINAsync(ByVal AccountNumber As String, ByVal VIN As String)
            Me.ValidateVINAsync(AccountNumber, VIN, Nothing)
        End Sub
        
        Public Overloads Sub ValidateVINAsync(ByVal AccountNumber As String, ByVal VIN As String, ByVal userState As Object)
            If (Me.ValidateVINOperationCompleted Is Nothing) Then
                Me.ValidateVINOperationCompleted = AddressOf Me.OnValidateVINOperationCompleted
            End If
            ' The array order here must match the ValidateVIN signature, as with every other
            ' InvokeAsync call.
            Me.InvokeAsync("ValidateVIN", New Object() {AccountNumber, VIN}, Me.ValidateVINOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateVINOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateVINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidateVINCompleted(Me, New ValidateVINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.zenlatro.com/webservices/VINHelper/GetAllVehicleData", RequestNamespace:="http://www.zenlatro.com/webservices/VINHelper/", ResponseNamespace:="http://www.zenlatro.com/webservices/VINHelper/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllVehicleData(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String) As VehicleDataResponse
            ' Same filters as GetVINs, but the reply is deserialized into a VehicleDataResponse
            ' object instead of plain text.
            Dim results() As Object = Me.Invoke("GetAllVehicleData", New Object() {AccountNumber, YearModel, Maker, Model})
            Return CType(results(0),VehicleDataResponse)
        End Function
        
        Public Overloads Sub GetAllVehicleDataAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String)
            Me.GetAllVehicleDataAsync(AccountNumber, YearModel, Maker, Model, Nothing)
        End Sub
        
        Public Overloads Sub GetAllVehicleDataAsync(ByVal AccountNumber As String, ByVal YearModel As Integer, ByVal Maker As String, ByVal Model As String, ByVal userState As Object)
            If (Me.GetAllVehicleDataOperationCompleted Is Nothing) Then
                Me.GetAllVehicleDataOperationCompleted = AddressOf Me.OnGetAllVehicleDataOperationCompleted
            End If
            ' Both the blocking and asynchronous paths use the operation name GetAllVehicleData,
            ' and that name must match the method's SOAP mapping.
            Me.InvokeAsync("GetAllVehicleData", New Object() {AccountNumber, YearModel, Maker, Model}, Me.GetAllVehicleDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllVehicleDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllVehicleDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllVehicleDataCompleted(Me, New GetAllVehicleDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.zenlatro.com/webservices/VINHelper/GetACVData", RequestNamespace:="http://www.zenlatro.com/webservices/VINHelper/", ResponseNamespace:="http://www.zenlatro.com/webservices/VINHelper/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetACVData(ByVal AccountNumber As String, ByVal VIN As String) As ACVResponse
            ' The reply is an ACVResponse. Any ACVData values inside it can be deserialized
            ' because of the XmlInclude on the class.
            Dim results() As Object = Me.Invoke("GetACVData", New Object() {AccountNumber, VIN})
            Return CType(results(0),ACVResponse)
        End Function
        
        Public Overloads Sub GetACVDataAsync(ByVal AccountNumber As String, ByVal VIN As String)
            Me.GetACVDataAsync(AccountNumber, VIN, Nothing)
        End Sub
        
        Public Overloads Sub GetACVDataAsync(ByVal AccountNumber As String, ByVal VIN As String, ByVal userState As Object)
            If (Me.GetACVDataOperationCompleted Is Nothing) Then
                Me.GetACVDataOperationCompleted = AddressOf Me.OnGetACVDataOperationCompleted
            End If
            ' Each InvokeAsync call tracks its own userState. Passing the same non-Nothing
            ' userState to two calls that are running at the same time makes the base class reject
            ' the second call.
            Me.InvokeAsync("GetACVData", New Object() {AccountNumber, VIN}, Me.GetACVDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetACVDataOperationCompleted(ByVal arg As Object)
            ' As with the other handlers, the event is raised only when at least one handler is
            ' attached.
            If (Not (Me.GetACVDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetACVDataCompleted(Me, New GetACVDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This only forwards to the base method. Pass the same userState object given to an Async
        ''' overload to cancel that pending call, which then completes with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address points at localhost on a port of 1024 or above. Both the
        ''' constructor and the Url setter rely on this to apply or undo the default-credentials
        ''' choice.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' An unset or empty address counts as not local and is never parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for relative or malformed text, so an invalid non-empty
            ' Url makes the constructor or the Url setter throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
