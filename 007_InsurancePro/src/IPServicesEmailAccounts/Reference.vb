' Web reference to 009's EmailAccounts.asmx (class EmailAccounts): the proxy, its completion events and the data types it
' carries, in the form wsdl.exe generates them. The address comes from My.Settings.

Namespace IPServicesEmailAccounts
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EmailAccountsSoap", [Namespace]:="http://email.ipservices.example/")>  _
    Partial Public Class EmailAccounts
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private GetAllEmailAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveEmailAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = Global.InsurancePro.My.MySettings.Default.InsurancePro_IPServicesEmailAccounts_EmailAccounts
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
        Public Event GetAllEmailAccountsCompleted As GetAllEmailAccountsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveEmailAccountCompleted As SaveEmailAccountCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://email.ipservices.example/GetAllEmailAccounts", RequestNamespace:="http://email.ipservices.example/", ResponseNamespace:="http://email.ipservices.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllEmailAccounts(ByVal authstr As String, ByVal agencyID As String, ByVal uniqueID As String) As EmailAccount()
            Dim results() As Object = Me.Invoke("GetAllEmailAccounts", New Object() {authstr, agencyID, uniqueID})
            Return CType(results(0),EmailAccount())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllEmailAccountsAsync(ByVal authstr As String, ByVal agencyID As String, ByVal uniqueID As String)
            Me.GetAllEmailAccountsAsync(authstr, agencyID, uniqueID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllEmailAccountsAsync(ByVal authstr As String, ByVal agencyID As String, ByVal uniqueID As String, ByVal userState As Object)
            If (Me.GetAllEmailAccountsOperationCompleted Is Nothing) Then
                Me.GetAllEmailAccountsOperationCompleted = AddressOf Me.OnGetAllEmailAccountsOperationCompleted
            End If
            Me.InvokeAsync("GetAllEmailAccounts", New Object() {authstr, agencyID, uniqueID}, Me.GetAllEmailAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllEmailAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllEmailAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllEmailAccountsCompleted(Me, New GetAllEmailAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://email.ipservices.example/SaveEmailAccount", RequestNamespace:="http://email.ipservices.example/", ResponseNamespace:="http://email.ipservices.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveEmailAccount(ByVal authstr As String, ByVal agencyID As String, ByVal uniqueID As String, ByVal account As EmailAccount) As EmailAccount
            Dim results() As Object = Me.Invoke("SaveEmailAccount", New Object() {authstr, agencyID, uniqueID, account})
            Return CType(results(0),EmailAccount)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveEmailAccountAsync(ByVal authstr As String, ByVal agencyID As String, ByVal uniqueID As String, ByVal account As EmailAccount)
            Me.SaveEmailAccountAsync(authstr, agencyID, uniqueID, account, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveEmailAccountAsync(ByVal authstr As String, ByVal agencyID As String, ByVal uniqueID As String, ByVal account As EmailAccount, ByVal userState As Object)
            If (Me.SaveEmailAccountOperationCompleted Is Nothing) Then
                Me.SaveEmailAccountOperationCompleted = AddressOf Me.OnSaveEmailAccountOperationCompleted
            End If
            Me.InvokeAsync("SaveEmailAccount", New Object() {authstr, agencyID, uniqueID, account}, Me.SaveEmailAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveEmailAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveEmailAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveEmailAccountCompleted(Me, New SaveEmailAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.ipservices.example/")>  _
    Partial Public Class EmailAccount
        
        Private accountNameField As String
                Private shouldDeleteEmailsFromServerField As Boolean
                Private emailField As String
                Private recordIDField As Integer
                Private emailCountField As String
                Private passwordField As String
                Private pOPField As String
                Private pOPEncryptionTypeField As String
                Private pOPPortField As Integer
                Private pOPUseEncryptionField As Boolean
                Private sMTPField As String
                Private sMTPAuthPasswordField As String
                Private sMTPAuthUserIDField As String
                Private sMTPEncryptionTypeField As String
                Private sMTPPortField As Integer
                Private sMTPUseEncryptionField As Boolean
                Private sMTPUsesAuthenticationField As Boolean
                Private userIDField As String
                Private useSMTPAuthLogonUsingField As Boolean
                Private useSMTPAuthSameAsPOPField As Boolean
                '''<remarks/>
        Public Property AccountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property
                '''<remarks/>
        Public Property ShouldDeleteEmailsFromServer() As Boolean
            Get
                Return Me.shouldDeleteEmailsFromServerField
            End Get
            Set
                Me.shouldDeleteEmailsFromServerField = value
            End Set
        End Property
                '''<remarks/>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
                '''<remarks/>
        Public Property RecordID() As Integer
            Get
                Return Me.recordIDField
            End Get
            Set
                Me.recordIDField = value
            End Set
        End Property
                '''<remarks/>
        Public Property EmailCount() As String
            Get
                Return Me.emailCountField
            End Get
            Set
                Me.emailCountField = value
            End Set
        End Property
                '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
                '''<remarks/>
        Public Property POP() As String
            Get
                Return Me.pOPField
            End Get
            Set
                Me.pOPField = value
            End Set
        End Property
                '''<remarks/>
        Public Property POPEncryptionType() As String
            Get
                Return Me.pOPEncryptionTypeField
            End Get
            Set
                Me.pOPEncryptionTypeField = value
            End Set
        End Property
                '''<remarks/>
        Public Property POPPort() As Integer
            Get
                Return Me.pOPPortField
            End Get
            Set
                Me.pOPPortField = value
            End Set
        End Property
                '''<remarks/>
        Public Property POPUseEncryption() As Boolean
            Get
                Return Me.pOPUseEncryptionField
            End Get
            Set
                Me.pOPUseEncryptionField = value
            End Set
        End Property
                '''<remarks/>
        Public Property SMTP() As String
            Get
                Return Me.sMTPField
            End Get
            Set
                Me.sMTPField = value
            End Set
        End Property
                '''<remarks/>
        Public Property SMTPAuthPassword() As String
            Get
                Return Me.sMTPAuthPasswordField
            End Get
            Set
                Me.sMTPAuthPasswordField = value
            End Set
        End Property
                '''<remarks/>
        Public Property SMTPAuthUserID() As String
            Get
                Return Me.sMTPAuthUserIDField
            End Get
            Set
                Me.sMTPAuthUserIDField = value
            End Set
        End Property
                '''<remarks/>
        Public Property SMTPEncryptionType() As String
            Get
                Return Me.sMTPEncryptionTypeField
            End Get
            Set
                Me.sMTPEncryptionTypeField = value
            End Set
        End Property
                '''<remarks/>
        Public Property SMTPPort() As Integer
            Get
                Return Me.sMTPPortField
            End Get
            Set
                Me.sMTPPortField = value
            End Set
        End Property
                '''<remarks/>
        Public Property SMTPUseEncryption() As Boolean
            Get
                Return Me.sMTPUseEncryptionField
            End Get
            Set
                Me.sMTPUseEncryptionField = value
            End Set
        End Property
                '''<remarks/>
        Public Property SMTPUsesAuthentication() As Boolean
            Get
                Return Me.sMTPUsesAuthenticationField
            End Get
            Set
                Me.sMTPUsesAuthenticationField = value
            End Set
        End Property
                '''<remarks/>
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
            End Set
        End Property
                '''<remarks/>
        Public Property UseSMTPAuthLogonUsing() As Boolean
            Get
                Return Me.useSMTPAuthLogonUsingField
            End Get
            Set
                Me.useSMTPAuthLogonUsingField = value
            End Set
        End Property
                '''<remarks/>
        Public Property UseSMTPAuthSameAsPOP() As Boolean
            Get
                Return Me.useSMTPAuthSameAsPOPField
            End Get
            Set
                Me.useSMTPAuthSameAsPOPField = value
            End Set
        End Property
            End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetAllEmailAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllEmailAccountsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAllEmailAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EmailAccount()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EmailAccount())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub SaveEmailAccountCompletedEventHandler(ByVal sender As Object, ByVal e As SaveEmailAccountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveEmailAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EmailAccount
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),EmailAccount)
            End Get
        End Property
    End Class
    
End Namespace
