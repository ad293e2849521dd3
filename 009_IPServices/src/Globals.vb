' Holds shared helpers for the web services: caller-key checks, mapping short server aliases to
' host-and-port names, picking a connection string for a server, formatting the
' semicolon-separated configuration string, and building an IPSystem from a ServerConfig.
' ConvertServerName feeds both CreateDBConnectionStringIP and CreateConfigurationString, so
' changing an alias affects both. Account-table lookups use the IPA1 connection string chosen
' here.
Imports System.Security.Cryptography
Imports PelvoDor.BusinessObjects
Imports IPCoreLib

Friend Module Globals
    Private gAuthenticate As Guid
    Public Const gstrErrorReportServer As String = "errorreports.example"

    Public Const InstallDBUser As String = "ipservices"
    Public Const InstallDBPass As String = "<install-db-password>"

#Region " Authenticate caller "
    Public ReadOnly Property AuthenticationGUID() As Guid
        Get
            Return gAuthenticate
        End Get
    End Property
#End Region

#Region " IPServices logging "
    Private gIPServicesLoggingID As Guid
    ''' <summary>
    ''' The value is returned boxed as Object rather than as Guid.
    ''' </summary>
    Public ReadOnly Property IPServicesLoggingGUID() As Object
        Get
            Return gIPServicesLoggingID
        End Get
    End Property
#End Region

#Region " Public functions used in the agency application "
    ''' <summary>
    ''' Matching ignores case, and unknown names pass through unchanged. For example, "IPA3" gives
    ''' "ipstorage3.example,1855" and "sql01" stays "sql01". The IPA1 target comes from the
    ''' IPA1ServerName app setting and falls back to the literal when that setting is absent.
    ''' </summary>
    Public Function ConvertServerName(ByVal strServer As String) As String
        'Used to convert server name to include port number for cluster server.
        Dim strConvert As String = String.Empty

        Select Case strServer.ToLower()
            Case "ipa1"
                strConvert = If(System.Configuration.ConfigurationManager.AppSettings("IPA1ServerName"), "ipstorage.example,1855")
            Case "ipa3"
                strConvert = "ipstorage3.example,1855"
            Case "ipa4"
                strConvert = "ipstorage4.example,1855"
            Case "iptdb05"
                strConvert = "iptdb05.example,1855"
            Case "iptdb08"
                strConvert = "iptdb08.example,1855"
            Case Else
                strConvert = strServer
        End Select

        Return strConvert

    End Function

    ''' <summary>
    ''' A key is accepted when it equals either the configured AuthKey setting or
    ''' AuthenticationGUID. Only a key that matches neither throws.
    ''' </summary>
    Public Sub AuthenticateWebCaller(ByVal AuthKey As Guid)
        If AuthKey <> My.Settings.AuthKey And _
            AuthKey <> Globals.AuthenticationGUID Then
            Throw New System.Net.WebException("AuthKey not valid.")
        End If
    End Sub

    ''' <summary>
    ''' Text that cannot be parsed as a GUID, including Nothing, gets the same WebException as a
    ''' wrong key, so callers cannot tell the two cases apart.
    ''' </summary>
    Public Sub AuthenticateWebCaller(ByVal AuthKey As String)
        Dim g As Guid = Guid.Empty
        Try
            g = New Guid(AuthKey)
        Catch ex As Exception
            Throw New System.Net.WebException("AuthKey not valid.")
        End Try

        AuthenticateWebCaller(g)
    End Sub

    ''' <summary>
    ''' Branches are tested in order, by substring, on the upper-cased name. The IPA1 branch also
    ''' matches the host part of ConvertServerName("IPA1"), so an overridden IPA1ServerName still
    ''' resolves. For example, "ipstorage3.example,1855" contains "IPSTORAGE3." and yields the IPA3
    ''' setting.
    ''' </summary>
    Public Function CreateDBConnectionStringIP(ByVal strServer As String, Optional ByVal strDBName As String = "") As String
        ' Only this upper-cased copy is matched, while the fallback uses the original text. For
        ' example, ("srv1","Db") gives "Data Source=srv1;Initial Catalog=Db;Integrated
        ' Security=SSPI;", and an empty database name leaves an empty segment instead.
        Dim str As String = strServer.ToUpper()

        If (str.Contains("IPA1") OrElse str.Contains("IPSTORAGE.") OrElse str.StartsWith(ConvertServerName("IPA1").Split(","c)(0).ToUpper())) Then
            Return My.Settings.IPA1ConnectionString
        ElseIf (str.Contains("IPA3") OrElse str.Contains("IPSTORAGE3.")) Then
            Return My.Settings.IPA3ConnectionString
        ElseIf (str.Contains("IPA4") OrElse str.Contains("IPSTORAGE4.")) Then
            Return My.Settings.IPA4ConnectionString
        ElseIf (str.Contains("IPTDB05")) Then
            Return My.Settings.IPTDB05ConnectionString
        ElseIf (str.Contains("IPTDB08")) Then
            Return My.Settings.IPTDB08ConnectionString

        End If

        ' Legacy
        Return (("Data Source=" + strServer) + ";") _
                    & IIf(String.IsNullOrEmpty(strDBName), String.Empty, ("Initial Catalog=" + strDBName)) _
                    & ";Integrated Security=SSPI;"


    End Function

    ''' <summary>
    ''' The server is passed through ConvertServerName and the six values are joined, each followed
    ''' by a semicolon. For example, ("ipa4","u","p","ipftp.example","fu","fp") gives
    ''' "ipstorage4.example,1855;u;p;ipftp.example;fu;fp;".
    ''' </summary>
    Public Function CreateConfigurationString(ByVal strServer As String, ByVal strDBUser As String, ByVal strDBPassword As String, _
                                                ByVal strFTPServer As String, ByVal strFTPUser As String, ByVal strFTPPassword As String) As String
        strServer = Globals.ConvertServerName(strServer)
        Dim strConfig As String = "{0};{1};{2};{3};{4};{5};"
        Return String.Format(strConfig, strServer, strDBUser, strDBPassword, strFTPServer, strFTPUser, strFTPPassword)
    End Function

    Public Function CreateIIPSystemFromServerConfig(ByVal sc As ServerConfig) As IPSystem
        Dim sys As IPSystem = Nothing

        'Exceptions are not handled here; they go up the stack
        'and get handled in the Configuration web service.
        Dim dtIP As New DataTable
        ' Login, password and database name must all match on the IPA1 server. Only the first
        ' matching row is used. When nothing matches, Rows(0) throws and the exception reaches the
        ' caller.
        Using spReader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader( _
            Globals.CreateDBConnectionStringIP("IPA1"), CommandType.Text, _
            "USE IPAdmin; SELECT * FROM tblIPAccounts WITH (NOLOCK) WHERE SQLUserID = @userid " & _
            "AND SQLPassword = @pw AND sqlDatabaseName = @dbn", _
            New SqlClient.SqlParameter("userid", sc.SQLUsername), _
            New SqlClient.SqlParameter("pw", sc.SQLPassword), _
            New SqlClient.SqlParameter("dbn", sc.DatabaseName))
            dtIP.Load(spReader)
        End Using
        sys = IPSystemBuilders.CreateIIPSystemFromDataRow(dtIP.Rows(0))

        Return sys
    End Function
#End Region

End Module
