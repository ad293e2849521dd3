''' <summary>
''' Builds database connection strings: a locally configured server takes precedence, otherwise the
''' server name is mapped to a fixed SQL Server endpoint by substring, and two further functions
''' return fixed strings for other databases.
''' </summary>
Module Globals
    Public Function CreateDBConnectionStringIP(strServer As String, Optional strDBName As String = "") As String
        ' A non-empty local server string is used as it is, with the catalog appended; an empty
        ' database name selects master.
        If IPCoreLib.Globals.LocalSqlServer().Length > 0 Then Return IPCoreLib.Globals.LocalSqlServer() & "Initial Catalog='" & If(String.IsNullOrEmpty(strDBName), "master", strDBName) & "';"
        Dim tmpServerName As String

        tmpServerName = strServer.ToUpper


        ' Matching is on the upper-cased name and the first match wins, e.g. "ipa1-web" hits this
        ' branch, while "IPSTORAGE3.X" does not contain "IPSTORAGE." and reaches the next one.
        If tmpServerName.Contains("IPA1") OrElse tmpServerName.Contains("IPSTORAGE.") Then
            Return "Data Source='dbstorage1.example,1855';Initial Catalog='" & IIf(strDBName.Length > 0, strDBName, "master") & "';Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf tmpServerName.Contains("IPA3") OrElse tmpServerName.Contains("IPSTORAGE3.") Then
            Return "Data Source='dbstorage3.example,1855';Initial Catalog='" & IIf(strDBName.Length > 0, strDBName, "master") & "';Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf tmpServerName.Contains("IPA4") OrElse tmpServerName.Contains("IPSTORAGE4.") Then
            Return "Data Source='dbstorage4.example,1855';Initial Catalog='" & IIf(strDBName.Length > 0, strDBName, "master") & "';Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf tmpServerName.Contains("IPTDB05") Then
            Return "Data Source='dbtest05.example,1855';Initial Catalog='" & IIf(strDBName.Length > 0, strDBName, "master") & "';Network Library=DBMSSOCN;Integrated Security=SSPI;"
        ElseIf tmpServerName.Contains("IPTDB08") Then
            Return "Data Source='dbtest08.example,1855';Initial Catalog='" & IIf(strDBName.Length > 0, strDBName, "master") & "';Network Library=DBMSSOCN;Integrated Security=SSPI;"
        Else
            ' Unmapped servers are used verbatim; an empty database name leaves Initial Catalog
            ' out entirely instead of defaulting to master.
            Return "Data Source=" & strServer & ";" & CStr(IIf(String.IsNullOrEmpty(strDBName), String.Empty, ("Initial Catalog=" & strDBName))) & ";Integrated Security=SSPI;"
        End If
    End Function
    Public Function CreateDBC1DBConnectionString() As String

        Return "Server=DBC1;Database=master;User ID=ipservices;Password=YOUR_PASSWORD;"

    End Function

    ''' <summary>
    ''' initialDatabase is inserted unquoted and defaults to master.
    ''' </summary>
    Public Function CreateTIPSDBConnectionString(Optional initialDatabase As String = "master") As String
        Return "Data Source=UDD3;Initial Catalog=" & initialDatabase & ";User Id=searchuser;Password=YOUR_PASSWORD;"
    End Function
End Module
