' Shares process-wide settings and helpers: service endpoint fields, a choice of service URI and
' WCF binding, connection-string construction from a server name, and two flag checks. The URI and
' binding functions both test Debugger.IsAttached, so they switch together between the test and
' production settings. CreateDBConnectionStringIP consults LocalSqlServer first and maps the
' server name only when that returns empty. CreateDBConnectionString is its shortcut for an
' IPSystem.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports PRISATROUtils.Configuration
Imports PRISATROUtils.SQLUtils

Public Module Globals


    Public _IPSERVICES_AUTH_ As Guid


    Public _IPSERVICES_URL_DEV_ As String
    Public _IPSERVICES_URL_TEST_ As String
    Public _IPSERVICES_URL_PROD_ As String

    '# Stage: standard URL by config.
    Public _IPSERVICES_CONFIG_FILE_ As String



    ''' <summary>
    ''' Declared without initializers, so each is Nothing until assigned elsewhere, and
    ''' GetIPServicesConfigURI returns its pick as is.
    ''' </summary>
    Public _IPSERVICES_CONFIG_URI_DEV_ As Uri
    Public _IPSERVICES_CONFIG_URI_TEST_ As Uri
    Public _IPSERVICES_CONFIG_URI_PROD_ As Uri


    ''' <summary>
    ''' With a debugger attached the test URI is used; otherwise the production URI is used.
    ''' </summary>
    Public Function GetIPServicesConfigURI() As Uri
        If (Debugger.IsAttached) Then
            Return _IPSERVICES_CONFIG_URI_TEST_
        Else
            Return _IPSERVICES_CONFIG_URI_PROD_
        End If
    End Function

    ''' <summary>
    ''' Must agree with GetIPServicesConfigURI: the debugging binding has no security and so expects
    ''' an http address, while Transport security requires an https address and rejects http.
    ''' </summary>
    Public Function GetIPServicesConfigBinding() As System.ServiceModel.Channels.Binding
        If (Debugger.IsAttached) Then
            Dim bind As BasicHttpBinding = New BasicHttpBinding(BasicHttpSecurityMode.None)

            Return bind
        Else
            Return New BasicHttpBinding(BasicHttpSecurityMode.Transport)
        End If

    End Function

    Public Function CreateDBConnectionStringIP(ByVal strServer As String, Optional ByVal strDBName As String = "") As String

        ' Any LocalSqlServer value overrides every server name, with master as the catalog when
        ' none is given. For example, "Data Source=h;" with "Billing" yields "Data
        ' Source=h;Initial Catalog='Billing';".
        If LocalSqlServer().Length > 0 Then Return LocalSqlServer() & "Initial Catalog='" & If(String.IsNullOrEmpty(strDBName), "master", strDBName) & "';"
        ' Upper-casing makes the matching case-insensitive. Each test is a substring match, and
        ' the first branch that matches wins.
        Dim lc As String = strServer.ToUpper()

        If (lc.Contains("IPA1") OrElse lc.Contains("IPSTORAGE.")) Then
            ' The mapped hosts all use Windows authentication over the TCP/IP network library,
            ' defaulting to the master catalog when no database name is given.
            Return "Data Source='dbhost-a.example,1855';" &
                   "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                   "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf (lc.Contains("IPA3") OrElse lc.Contains("IPSTORAGE3.")) Then
            Return "Data Source='dbhost-c.example,1855';" &
                   "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                   "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf (lc.Contains("IPA4") OrElse lc.Contains("IPSTORAGE4.")) Then
            Return "Data Source='dbhost-d.example,1855';" &
                   "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                   "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf lc.Contains("IPTDB05") Then
            Return "Data Source='dbhost-e.example,1855';" &
                  "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                  "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf lc.Contains("IPTDB08") Then
            Return "Data Source='dbhost-f.example,1855';" &
                  "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                  "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf lc.Contains("TCIPS1") Then
            Return "Data Source='dbhost-q.example';" &
                   "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                   "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf lc.Contains("S-V-IP-Q01") Then
            Return "Data Source='dbhost-r.example';" &
                   "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                   "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf lc.Contains("IPS1") Then
            Return "Data Source='dbhost-b.example,1855';" &
                   "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                   "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf lc.Contains("IPS2") Then
            Return "Data Source='dbhost-a.example,1855';" &
                   "Initial Catalog='" & If(strDBName.Length > 0, strDBName, "master") & "';" &
                   "Network Library=DBMSSOCN;Integrated Security=SSPI;"
        Else
            ' An unrecognised name is used directly as the data source. With no database name,
            ' Initial Catalog is left out, e.g. "SQL01" gives "Data Source=SQL01;;Integrated
            ' Security=SSPI;".
            Return "Data Source=" & strServer & ";" &
                  IIf(String.IsNullOrEmpty(strDBName), String.Empty, "Initial Catalog=" & strDBName) &
                  ";Integrated Security=SSPI;"
        End If

    End Function

    ''' <summary>
    ''' The server and SQL login that stand in for every Windows-authenticated server named in
    ''' CreateDBConnectionStringIP, e.g. "Data Source=127.0.0.1,14330;User ID=ip;Password=pw;": the
    ''' appSetting "IPSqlServer", else the environment variable IP_SQLSERVER, else empty (no change).
    ''' </summary>
    Public Function LocalSqlServer() As String
        Dim server As String = System.Configuration.ConfigurationManager.AppSettings("IPSqlServer")
        If String.IsNullOrEmpty(server) Then server = Environment.GetEnvironmentVariable("IP_SQLSERVER")
        If String.IsNullOrEmpty(server) Then Return String.Empty
        ' Trims trailing spaces and guarantees a closing semicolon, so "Initial Catalog=..." can
        ' be appended directly.
        Return If(server.TrimEnd().EndsWith(";"), server.TrimEnd(), server.TrimEnd() & ";")
    End Function

    ''' <summary>
    ''' The master catalog of the account's storage server; the SQL switches to DatabaseName with USE.
    ''' </summary>
    Public Function CreateDBConnectionString(ByVal ServerConfiguration As IPSystem) As String
        ' The empty database name selects master in the override and mapped branches, but the
        ' fallback branch omits Initial Catalog entirely.
        Return CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
    End Function

    Public Const g_iMAX_DRIVERS As Integer = 6
    Public Const g_iMAX_CARS As Integer = 6
    ''' <summary>
    ''' Declared without an initializer, so it holds Date's default value, midnight on 1 January of
    ''' year 1, until assigned.
    ''' </summary>
    Public _INVALID_DATE_ As Date
    Public lstBridgedNotes As List(Of BridgedNote)

    Public Function IsTestingMode(Flags As String) As Boolean
        ' Plain substring test, so the flag can sit anywhere in the string. For example,
        ' "admin=1;testing=1" is true here and in IsAdminMode.
        Return Flags.Contains("testing=1")
    End Function

    Public Function IsAdminMode(Flags As String) As Boolean
        ' Same substring rule as IsTestingMode, looking for "admin=1".
        Return Flags.Contains("admin=1")
    End Function

End Module
