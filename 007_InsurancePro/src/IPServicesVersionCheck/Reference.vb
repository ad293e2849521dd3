' Web reference to 009's VersionCheck.asmx (class VersionCheck): the proxy, its completion events and the data types it
' carries, in the form wsdl.exe generates them. The address comes from My.Settings.

Namespace IPServicesVersionCheck
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="VersionCheckSoap", [Namespace]:="http://versioncheck.org/")>  _
    Partial Public Class VersionCheck
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private CheckForUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = Global.InsurancePro.My.MySettings.Default.InsurancePro_IPServicesVersionCheck_VersionCheck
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
        Public Event CheckForUpdatesCompleted As CheckForUpdatesCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://versioncheck.org/CheckForUpdates", RequestNamespace:="http://versioncheck.org/", ResponseNamespace:="http://versioncheck.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckForUpdates(ByVal authKey As System.Guid, ByVal Account As AccountInfo, ByVal Config As String, ByVal RunningVersion As String, ByVal TestingMode As Boolean, ByVal UserName As String, ByVal ComputerName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CheckForUpdates", New Object() {authKey, Account, Config, RunningVersion, TestingMode, UserName, ComputerName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckForUpdatesAsync(ByVal authKey As System.Guid, ByVal Account As AccountInfo, ByVal Config As String, ByVal RunningVersion As String, ByVal TestingMode As Boolean, ByVal UserName As String, ByVal ComputerName As String)
            Me.CheckForUpdatesAsync(authKey, Account, Config, RunningVersion, TestingMode, UserName, ComputerName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckForUpdatesAsync(ByVal authKey As System.Guid, ByVal Account As AccountInfo, ByVal Config As String, ByVal RunningVersion As String, ByVal TestingMode As Boolean, ByVal UserName As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.CheckForUpdatesOperationCompleted Is Nothing) Then
                Me.CheckForUpdatesOperationCompleted = AddressOf Me.OnCheckForUpdatesOperationCompleted
            End If
            Me.InvokeAsync("CheckForUpdates", New Object() {authKey, Account, Config, RunningVersion, TestingMode, UserName, ComputerName}, Me.CheckForUpdatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckForUpdatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckForUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckForUpdatesCompleted(Me, New CheckForUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://versioncheck.org/")>  _
    Partial Public Class AccountInfo
        
        Private accountIDField As String
                Private uniqueIDField As System.Guid
                '''<remarks/>
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
                '''<remarks/>
        Public Property UniqueID() As System.Guid
            Get
                Return Me.uniqueIDField
            End Get
            Set
                Me.uniqueIDField = value
            End Set
        End Property
            End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub CheckForUpdatesCompletedEventHandler(ByVal sender As Object, ByVal e As CheckForUpdatesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckForUpdatesCompletedEventArgs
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
