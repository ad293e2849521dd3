' Web reference to 009's UserCheck.asmx (class UserCheck): the proxy, its completion events and the data types it
' carries, in the form wsdl.exe generates them. The address comes from My.Settings.

Namespace IPServicesUserCheck
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="UserCheckSoap", [Namespace]:="http://services.example/IPServices")>  _
    Partial Public Class UserCheck
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private HasActiveAccountRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMaxUserCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServerTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetSupportFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupportFlagIsSetAccountUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupportFlagIsSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentUserListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginPingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentLoginsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KillLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentLoginsAndLocationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = Global.InsurancePro.My.MySettings.Default.InsurancePro_IPServicesUserCheck_UserCheck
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
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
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
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event HasActiveAccountRecordCompleted As HasActiveAccountRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMaxUserCountCompleted As GetMaxUserCountCompletedEventHandler
        
        '''<remarks/>
        Public Event GetServerTimeCompleted As GetServerTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event SetSupportFlagCompleted As SetSupportFlagCompletedEventHandler
        
        '''<remarks/>
        Public Event SupportFlagIsSetAccountUIDCompleted As SupportFlagIsSetAccountUIDCompletedEventHandler
        
        '''<remarks/>
        Public Event SupportFlagIsSetCompleted As SupportFlagIsSetCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentUserListCompleted As GetCurrentUserListCompletedEventHandler
        
        '''<remarks/>
        Public Event LoginPingCompleted As LoginPingCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentLoginsCompleted As GetCurrentLoginsCompletedEventHandler
        
        '''<remarks/>
        Public Event KillLoginCompleted As KillLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentLoginsAndLocationsCompleted As GetCurrentLoginsAndLocationsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/HasActiveAccountRecord", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HasActiveAccountRecord(ByVal authKey As System.Guid, ByVal configXML As String) As Boolean
            Dim results() As Object = Me.Invoke("HasActiveAccountRecord", New Object() {authKey, configXML})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HasActiveAccountRecordAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            Me.HasActiveAccountRecordAsync(authKey, configXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HasActiveAccountRecordAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            If (Me.HasActiveAccountRecordOperationCompleted Is Nothing) Then
                Me.HasActiveAccountRecordOperationCompleted = AddressOf Me.OnHasActiveAccountRecordOperationCompleted
            End If
            Me.InvokeAsync("HasActiveAccountRecord", New Object() {authKey, configXML}, Me.HasActiveAccountRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnHasActiveAccountRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.HasActiveAccountRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HasActiveAccountRecordCompleted(Me, New HasActiveAccountRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetMaxUserCount", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMaxUserCount(ByVal authKey As System.Guid, ByVal configXML As String) As Integer
            Dim results() As Object = Me.Invoke("GetMaxUserCount", New Object() {authKey, configXML})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMaxUserCountAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            Me.GetMaxUserCountAsync(authKey, configXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMaxUserCountAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            If (Me.GetMaxUserCountOperationCompleted Is Nothing) Then
                Me.GetMaxUserCountOperationCompleted = AddressOf Me.OnGetMaxUserCountOperationCompleted
            End If
            Me.InvokeAsync("GetMaxUserCount", New Object() {authKey, configXML}, Me.GetMaxUserCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMaxUserCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMaxUserCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMaxUserCountCompleted(Me, New GetMaxUserCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetServerTime", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServerTime(ByVal authKey As System.Guid) As Date
            Dim results() As Object = Me.Invoke("GetServerTime", New Object() {authKey})
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetServerTimeAsync(ByVal authKey As System.Guid)
            Me.GetServerTimeAsync(authKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetServerTimeAsync(ByVal authKey As System.Guid, ByVal userState As Object)
            If (Me.GetServerTimeOperationCompleted Is Nothing) Then
                Me.GetServerTimeOperationCompleted = AddressOf Me.OnGetServerTimeOperationCompleted
            End If
            Me.InvokeAsync("GetServerTime", New Object() {authKey}, Me.GetServerTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetServerTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServerTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServerTimeCompleted(Me, New GetServerTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/SetSupportFlag", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetSupportFlag(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal TurnOnSupport As Boolean)
            Me.Invoke("SetSupportFlag", New Object() {authKey, AccountID, UniqueID, TurnOnSupport})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetSupportFlagAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal TurnOnSupport As Boolean)
            Me.SetSupportFlagAsync(authKey, AccountID, UniqueID, TurnOnSupport, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetSupportFlagAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal TurnOnSupport As Boolean, ByVal userState As Object)
            If (Me.SetSupportFlagOperationCompleted Is Nothing) Then
                Me.SetSupportFlagOperationCompleted = AddressOf Me.OnSetSupportFlagOperationCompleted
            End If
            Me.InvokeAsync("SetSupportFlag", New Object() {authKey, AccountID, UniqueID, TurnOnSupport}, Me.SetSupportFlagOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSupportFlagOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetSupportFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSupportFlagCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/SupportFlagIsSetAccountUID", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupportFlagIsSetAccountUID(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid) As Boolean
            Dim results() As Object = Me.Invoke("SupportFlagIsSetAccountUID", New Object() {authKey, AccountID, UniqueID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupportFlagIsSetAccountUIDAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid)
            Me.SupportFlagIsSetAccountUIDAsync(authKey, AccountID, UniqueID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupportFlagIsSetAccountUIDAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal userState As Object)
            If (Me.SupportFlagIsSetAccountUIDOperationCompleted Is Nothing) Then
                Me.SupportFlagIsSetAccountUIDOperationCompleted = AddressOf Me.OnSupportFlagIsSetAccountUIDOperationCompleted
            End If
            Me.InvokeAsync("SupportFlagIsSetAccountUID", New Object() {authKey, AccountID, UniqueID}, Me.SupportFlagIsSetAccountUIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupportFlagIsSetAccountUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupportFlagIsSetAccountUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupportFlagIsSetAccountUIDCompleted(Me, New SupportFlagIsSetAccountUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/SupportFlagIsSet", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupportFlagIsSet(ByVal authKey As System.Guid, ByVal configXML As String) As Boolean
            Dim results() As Object = Me.Invoke("SupportFlagIsSet", New Object() {authKey, configXML})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupportFlagIsSetAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            Me.SupportFlagIsSetAsync(authKey, configXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupportFlagIsSetAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            If (Me.SupportFlagIsSetOperationCompleted Is Nothing) Then
                Me.SupportFlagIsSetOperationCompleted = AddressOf Me.OnSupportFlagIsSetOperationCompleted
            End If
            Me.InvokeAsync("SupportFlagIsSet", New Object() {authKey, configXML}, Me.SupportFlagIsSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupportFlagIsSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupportFlagIsSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupportFlagIsSetCompleted(Me, New SupportFlagIsSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetCurrentUserList", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentUserList(ByVal authKey As System.Guid, ByVal configXML As String) As String()
            Dim results() As Object = Me.Invoke("GetCurrentUserList", New Object() {authKey, configXML})
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentUserListAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            Me.GetCurrentUserListAsync(authKey, configXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentUserListAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            If (Me.GetCurrentUserListOperationCompleted Is Nothing) Then
                Me.GetCurrentUserListOperationCompleted = AddressOf Me.OnGetCurrentUserListOperationCompleted
            End If
            Me.InvokeAsync("GetCurrentUserList", New Object() {authKey, configXML}, Me.GetCurrentUserListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentUserListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrentUserListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentUserListCompleted(Me, New GetCurrentUserListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/LoginPing", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginPing(ByVal authKey As System.Guid, ByVal LoginData As System.Data.DataTable) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("LoginPing", New Object() {authKey, LoginData})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoginPingAsync(ByVal authKey As System.Guid, ByVal LoginData As System.Data.DataTable)
            Me.LoginPingAsync(authKey, LoginData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoginPingAsync(ByVal authKey As System.Guid, ByVal LoginData As System.Data.DataTable, ByVal userState As Object)
            If (Me.LoginPingOperationCompleted Is Nothing) Then
                Me.LoginPingOperationCompleted = AddressOf Me.OnLoginPingOperationCompleted
            End If
            Me.InvokeAsync("LoginPing", New Object() {authKey, LoginData}, Me.LoginPingOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginPingOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginPingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginPingCompleted(Me, New LoginPingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetCurrentLogins", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentLogins(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCurrentLogins", New Object() {authKey, AccountID, UniqueID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentLoginsAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid)
            Me.GetCurrentLoginsAsync(authKey, AccountID, UniqueID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentLoginsAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal userState As Object)
            If (Me.GetCurrentLoginsOperationCompleted Is Nothing) Then
                Me.GetCurrentLoginsOperationCompleted = AddressOf Me.OnGetCurrentLoginsOperationCompleted
            End If
            Me.InvokeAsync("GetCurrentLogins", New Object() {authKey, AccountID, UniqueID}, Me.GetCurrentLoginsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentLoginsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrentLoginsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentLoginsCompleted(Me, New GetCurrentLoginsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/KillLogin", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KillLogin(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal ComputerName As String, ByVal OSLogin As String, ByVal IPLogin As String, ByVal ID As Integer, ByVal Killer As String) As Integer
            Dim results() As Object = Me.Invoke("KillLogin", New Object() {authKey, AccountID, UniqueID, ComputerName, OSLogin, IPLogin, ID, Killer})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KillLoginAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal ComputerName As String, ByVal OSLogin As String, ByVal IPLogin As String, ByVal ID As Integer, ByVal Killer As String)
            Me.KillLoginAsync(authKey, AccountID, UniqueID, ComputerName, OSLogin, IPLogin, ID, Killer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KillLoginAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal ComputerName As String, ByVal OSLogin As String, ByVal IPLogin As String, ByVal ID As Integer, ByVal Killer As String, ByVal userState As Object)
            If (Me.KillLoginOperationCompleted Is Nothing) Then
                Me.KillLoginOperationCompleted = AddressOf Me.OnKillLoginOperationCompleted
            End If
            Me.InvokeAsync("KillLogin", New Object() {authKey, AccountID, UniqueID, ComputerName, OSLogin, IPLogin, ID, Killer}, Me.KillLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnKillLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.KillLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KillLoginCompleted(Me, New KillLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetCurrentLoginsAndLocations", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentLoginsAndLocations(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCurrentLoginsAndLocations", New Object() {authKey, AccountID, UniqueID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentLoginsAndLocationsAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid)
            Me.GetCurrentLoginsAndLocationsAsync(authKey, AccountID, UniqueID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentLoginsAndLocationsAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal userState As Object)
            If (Me.GetCurrentLoginsAndLocationsOperationCompleted Is Nothing) Then
                Me.GetCurrentLoginsAndLocationsOperationCompleted = AddressOf Me.OnGetCurrentLoginsAndLocationsOperationCompleted
            End If
            Me.InvokeAsync("GetCurrentLoginsAndLocations", New Object() {authKey, AccountID, UniqueID}, Me.GetCurrentLoginsAndLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentLoginsAndLocationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrentLoginsAndLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentLoginsAndLocationsCompleted(Me, New GetCurrentLoginsAndLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub HasActiveAccountRecordCompletedEventHandler(ByVal sender As Object, ByVal e As HasActiveAccountRecordCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class HasActiveAccountRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetMaxUserCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetMaxUserCountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMaxUserCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetServerTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetServerTimeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetServerTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Date
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub SetSupportFlagCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub SupportFlagIsSetAccountUIDCompletedEventHandler(ByVal sender As Object, ByVal e As SupportFlagIsSetAccountUIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SupportFlagIsSetAccountUIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub SupportFlagIsSetCompletedEventHandler(ByVal sender As Object, ByVal e As SupportFlagIsSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SupportFlagIsSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetCurrentUserListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentUserListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCurrentUserListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub LoginPingCompletedEventHandler(ByVal sender As Object, ByVal e As LoginPingCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LoginPingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetCurrentLoginsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentLoginsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCurrentLoginsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub KillLoginCompletedEventHandler(ByVal sender As Object, ByVal e As KillLoginCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class KillLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetCurrentLoginsAndLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentLoginsAndLocationsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCurrentLoginsAndLocationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
