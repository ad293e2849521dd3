' Holds the SQL Server and FTP settings for one account and derives connection strings and a
' database name from them. Settings come in from a semicolon-delimited string through FromString
' or from XML through FromXML, and go out again as XML through ToXML. Only the seven stored
' strings reach the XML; each derived property is recomputed on every read. SQLPort and
' SQLUsername start as Nothing and are read directly by the derived properties, so they must be
' set, even if only to an empty string, before those properties are used.
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System

Namespace BusinessObjects
Public Class ServerConfig

#Region "Private members"

    Protected _FTPServer As String
    Protected _FTPUsername As String
    Protected _FTPPassword As String
    Protected _SQLServer As String
    Protected _SQLPort As String
    Protected _SQLUsername As String
    Protected _SQLPassword As String

#End Region

#Region "Public properties"

    <XmlIgnore()> _
    Public ReadOnly Property ConnectionString() As String
        Get
            ' With server db1, port 5000 and user u, the result begins "Data Source=db1,5000;User
            ' Id='u'". Values are inserted as they are, between single quotes, and the application
            ' version goes into the Application Name.
            Return String.Format("Data Source={0};User Id='{1}';Password='{2}';Application Name='IP {3}';", SQLServerAndPort, _SQLUsername, _SQLPassword, My.Application.Info.Version.ToString())
        End Get
    End Property

    <XmlIgnore()> _
    Public ReadOnly Property ConnectionStringWithProvider() As String
        Get
            Return "Provider=SQLOLEDB;" & ConnectionString
        End Get
    End Property

    <XmlIgnore()> _
    Public ReadOnly Property ConnectionStringForMaster() As String
        Get
            ' Ignores the stored SQL login and uses Windows integrated security against master
            ' instead. It also appends a fixed ",1855" after whatever SQLServerAndPort returns.
            Return String.Format("Data Source={0},1855;Initial Catalog=master;Network Library=DBMSSOCN;Integrated Security=SSPI;", SQLServerAndPort)
        End Get
    End Property

    <XmlIgnore()> _
    Public ReadOnly Property DatabaseName() As String
        Get
            ' The comparison is case-insensitive: user "iptestuser" gives "IPTest", while user
            ' "acme" gives "IP_acme".
            If _SQLUsername.ToUpper() = "IPTESTUSER" Then Return "IPTest"
            Return "IP_" & _SQLUsername
        End Get
    End Property

    Public Property FTPServer() As String
        Get
            Return _FTPServer
        End Get
        Set(ByVal value As String)
            _FTPServer = value
        End Set
    End Property

    Public Property FTPUsername() As String
        Get
            Return _FTPUsername
        End Get
        Set(ByVal value As String)
            _FTPUsername = value
        End Set
    End Property

    Public Property FTPPassword() As String
        Get
            Return _FTPPassword
        End Get
        Set(ByVal value As String)
            _FTPPassword = value
        End Set
    End Property

    <XmlIgnore()> _
    Public ReadOnly Property SQLServerAndPort() As String
        Get
            ' The comma and port are added only when the port is non-empty: db1 with port "5000"
            ' gives "db1,5000", and with port "" just "db1".
            Return _SQLServer & If(_SQLPort.Length > 0, "," & _SQLPort, String.Empty)
        End Get
    End Property

    Public Property SQLServer() As String
        Get
            Return _SQLServer
        End Get
        Set(ByVal value As String)
            _SQLServer = value
        End Set
    End Property

    Public Property SQLPort() As String
        Get
            Return _SQLPort
        End Get
        Set(ByVal value As String)
            _SQLPort = value
        End Set
    End Property

    Public Property SQLUsername() As String
        Get
            Return _SQLUsername
        End Get
        Set(ByVal value As String)
            _SQLUsername = value
        End Set
    End Property

    Public Property SQLPassword() As String
        Get
            Return _SQLPassword
        End Get
        Set(ByVal value As String)
            _SQLPassword = value
        End Set
    End Property

#End Region

#Region "Public methods"

    ''' <summary>
    ''' Expects the fields server,port;sqlUser;sqlPassword;ftpServer;ftpUser;ftpPassword, for
    ''' example "db1,5000;u;p;ftp1;fu;fp". Empty input returns a ServerConfig whose fields are all
    ''' Nothing.
    ''' </summary>
    Public Shared Function FromString(ByVal IPConfigWebServiceResult As String) As ServerConfig

        'Return an empty ServerConfig object
        'if the configuration does not exist
        Dim returnValue As New ServerConfig()
        If IPConfigWebServiceResult.Length = 0 Then
            Return returnValue
        End If

        Dim config As String() = IPConfigWebServiceResult.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
        ' The split drops empty fields, so a blank field such as a missing password leaves five
        ' entries and the empty config is returned.
        If config.Length <> 6 Then Return returnValue
        With returnValue
            ' The first field must hold a comma and a port: "db1" alone has no element at index 1,
            ' so the next line throws.
            .SQLServer = config(0).Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)(0)
            .SQLPort = config(0).Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)(1)
            .SQLUsername = config(1)
            .SQLPassword = config(2)
            .FTPServer = config(3)
            .FTPUsername = config(4)
            .FTPPassword = config(5)
        End With
        Return returnValue
    End Function

    Public Shared Function FromXML(ByVal xml As String) As ServerConfig
        ' DTDs are rejected and no resolver is set; the XmlIgnore properties are skipped, so only
        ' the seven stored values are read back.
        Dim reader As New StringReader(xml)
        Dim settings As New XmlReaderSettings()
        settings.DtdProcessing = DtdProcessing.Prohibit
        settings.XmlResolver = Nothing
        Dim x As New XmlSerializer(GetType(ServerConfig))
        Return CType(x.Deserialize(XmlReader.Create(reader, settings)), ServerConfig)
    End Function

    Public Overrides Function ToString() As String
        Return SQLServerAndPort
    End Function

    Public Function ToXML() As String
        ' Copying makes the serialized object exactly ServerConfig even when Me is a derived type,
        ' which a serializer built for ServerConfig would otherwise reject.
        Dim tempServerConfig As New ServerConfig()
        With tempServerConfig
            .FTPServer = _FTPServer
            .FTPUsername = _FTPUsername
            .FTPPassword = _FTPPassword
            .SQLServer = _SQLServer
            .SQLPort = _SQLPort
            .SQLUsername = _SQLUsername
            .SQLPassword = _SQLPassword
        End With
        Dim writer As New StringWriter()
        Dim x As New XmlSerializer(GetType(ServerConfig))
        x.Serialize(writer, tempServerConfig)
        Return writer.ToString()
    End Function

#End Region

End Class
End Namespace
