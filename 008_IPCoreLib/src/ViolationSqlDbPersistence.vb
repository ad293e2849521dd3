' Reads, writes and deletes violation rows in the accidentInfo table through SqlHelper. Each
' loader opens a context on the configured server, prefixes its query with USE of the configured
' database, and maps each row through LoadFromIDataReader. The reader and context are released in
' Finally. Save picks UPDATE or INSERT by RecordID and writes the returned key back onto the
' object. Bridged rows are looked up by driverFname, the column Save fills from BridgeId, and
' ConvertBridgedViolationToLive moves rows from one clientID value to another.
Imports PELDAVIK

Public Class ViolationSqlDbPersistence
    ''' <summary>
    ''' If no row matches, an empty new Violation is returned. If several rows match, the last one
    ''' read wins.
    ''' </summary>
    Public Shared Function Load(ByVal SystemConfig As IPSystem, ByVal ViolationID As Integer) As Violation
        Dim vio As New Violation
        Dim cc As Object = Nothing
        ' The connection string names no database, which is why every query selects one with a
        ' leading USE.
        cc = SqlHelper.CreateContext(CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim sdr As SqlClient.SqlDataReader = Nothing

        Try
            ' WITH (NOLOCK) reads without taking shared locks, so uncommitted rows can be
            ' returned.
            Dim sSQL As String = "USE " & SystemConfig.DatabaseName & "; SELECT * FROM accidentInfo WITH (NOLOCK) WHERE accID = @id"
            Dim parms As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("id", ViolationID)}
            sdr = SqlHelper.ExecuteReader(cc, CommandType.Text, sSQL, parms)
            While sdr.Read
                vio = LoadFromIDataReader(sdr)
            End While
        Finally
            ' The reader is disposed before its context is destroyed. Both checks are needed
            ' because ExecuteReader may fail before sdr is assigned.
            If sdr IsNot Nothing Then sdr.Dispose()
            If cc IsNot Nothing Then SqlHelper.DestroyContext(cc)
        End Try

        Return vio
    End Function

    ''' <summary>
    ''' Matches rows by clientID and drivernum together; no match gives an empty array, not Nothing.
    ''' </summary>
    Public Shared Function LoadForDriver(ByVal SystemConfig As IPSystem, ByVal PolicyID As Integer, ByVal DriverID As Integer) As Violation()
        Dim vios As New List(Of Violation)
        Dim cc As Object = Nothing
        cc = SqlHelper.CreateContext(CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim sdr As SqlClient.SqlDataReader = Nothing

        Try
            Dim sSQL As String = "USE " & SystemConfig.DatabaseName & "; SELECT * FROM accidentInfo WITH (NOLOCK) WHERE clientID = @id AND drivernum = @did"
            Dim parms As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("id", PolicyID), New SqlClient.SqlParameter("did", DriverID)}
            sdr = SqlHelper.ExecuteReader(cc, CommandType.Text, sSQL, parms)
            While sdr.Read
                vios.Add(LoadFromIDataReader(sdr))
            End While
        Finally
            If sdr IsNot Nothing Then sdr.Dispose()
            If cc IsNot Nothing Then SqlHelper.DestroyContext(cc)
        End Try

        Return vios.ToArray
    End Function

    ''' <summary>
    ''' Returns every violation whose clientID equals PolicyID, for all drivers.
    ''' </summary>
    Public Shared Function LoadForPolicy(ByVal SystemConfig As IPSystem, ByVal PolicyID As Integer) As Violation()
        Dim vios As New List(Of Violation)
        Dim cc As Object = Nothing
        cc = SqlHelper.CreateContext(CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim sdr As SqlClient.SqlDataReader = Nothing

        Try
            Dim sSQL As String = "USE " & SystemConfig.DatabaseName & "; SELECT * FROM accidentInfo WITH (NOLOCK) WHERE clientID = @id"
            Dim parms As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("id", PolicyID)}
            sdr = SqlHelper.ExecuteReader(cc, CommandType.Text, sSQL, parms)
            While sdr.Read
                vios.Add(LoadFromIDataReader(sdr))
            End While
        Finally
            If sdr IsNot Nothing Then sdr.Dispose()
            If cc IsNot Nothing Then SqlHelper.DestroyContext(cc)
        End Try

        Return vios.ToArray
    End Function

    ''' <summary>
    ''' The PolicyID argument is compared with driverFname, the column Save fills from vio.BridgeId,
    ''' so this returns rows by their bridge value.
    ''' </summary>
    Public Shared Function LoadForBridgedPolicy(ByVal SystemConfig As IPSystem, ByVal PolicyID As Integer) As Violation()
        Dim vios As New List(Of Violation)
        Dim cc As Object = Nothing
        cc = SqlHelper.CreateContext(CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim sdr As SqlClient.SqlDataReader = Nothing

        Try
            Dim sSQL As String = "USE " & SystemConfig.DatabaseName & "; SELECT * FROM accidentInfo WITH (NOLOCK) WHERE driverFname = @id"
            Dim parms As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("id", PolicyID)}
            sdr = SqlHelper.ExecuteReader(cc, CommandType.Text, sSQL, parms)
            While sdr.Read
                vios.Add(LoadFromIDataReader(sdr))
            End While
        Finally
            If sdr IsNot Nothing Then sdr.Dispose()
            If cc IsNot Nothing Then SqlHelper.DestroyContext(cc)
        End Try

        Return vios.ToArray
    End Function

    ''' <summary>
    ''' Like LoadForBridgedPolicy, but also narrowed to one drivernum.
    ''' </summary>
    Public Shared Function LoadForBridgedPolicyDriver(ByVal SystemConfig As IPSystem, ByVal PolicyID As Integer, ByVal DriverID As Integer) As Violation()
        Dim vios As New List(Of Violation)
        Dim cc As Object = Nothing
        cc = SqlHelper.CreateContext(CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""))
        Dim sdr As SqlClient.SqlDataReader = Nothing

        Try
            Dim sSQL As String = "USE " & SystemConfig.DatabaseName & "; SELECT * FROM accidentInfo WITH (NOLOCK) WHERE driverFname = @id AND drivernum = @did"
            Dim parms As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("id", PolicyID), New SqlClient.SqlParameter("did", DriverID)}
            sdr = SqlHelper.ExecuteReader(cc, CommandType.Text, sSQL, parms)
            While sdr.Read
                vios.Add(LoadFromIDataReader(sdr))
            End While
        Finally
            If sdr IsNot Nothing Then sdr.Dispose()
            If cc IsNot Nothing Then SqlHelper.DestroyContext(cc)
        End Try

        Return vios.ToArray
    End Function

    ''' <summary>
    ''' Integer columns fall back to -1 and the date falls back to IPTime.InvalidDate. Text columns
    ''' go through ToString, so DBNull becomes an empty string. BridgeId is not read back from
    ''' driverFname.
    ''' </summary>
    Public Shared Function LoadFromIDataReader(ByVal dr As IDataReader) As Violation
        Dim vio As New Violation
        With vio
            .RecordID = DataConvert.ToInt32(dr.Item("accID"), -1)
            .Attribute1 = dr.Item("attr1").ToString
            .Attribute2 = dr.Item("attr2").ToString
            .DriverLinkID = DataConvert.ToInt32(dr.Item("driverNum"), -1)
            .Name = dr.Item("violation").ToString
            .Notes = dr.Item("accNotes").ToString
            .PolicyLinkID = DataConvert.ToInt32(dr.Item("clientID"), -1)
            .ViolationDate = DataConvert.ToDateTime(dr.Item("accDate"), IPTime.InvalidDate)
        End With
        Return vio
    End Function

    ''' <summary>
    ''' A RecordID above 0 updates that row. Zero or a negative value inserts a new row. In both
    ''' cases the scalar result becomes vio.RecordID, and the same object is returned.
    ''' </summary>
    Public Shared Function Save(ByVal SystemConfig As IPSystem, ByVal vio As Violation) As Violation
        Dim parms As New List(Of SqlClient.SqlParameter)
        parms.Add(New SqlClient.SqlParameter("accDate", vio.ViolationDate))
        ' Only Notes goes through DataConvert.ToString with an empty fallback; the other values
        ' are passed as they are.
        parms.Add(New SqlClient.SqlParameter("accNotes", DataConvert.ToString(vio.Notes, String.Empty)))
        parms.Add(New SqlClient.SqlParameter("attr1", vio.Attribute1))
        parms.Add(New SqlClient.SqlParameter("attr2", vio.Attribute2))
        parms.Add(New SqlClient.SqlParameter("clientID", vio.PolicyLinkID))
        parms.Add(New SqlClient.SqlParameter("drivernum", vio.DriverLinkID))
        parms.Add(New SqlClient.SqlParameter("violation", vio.Name))
        parms.Add(New SqlClient.SqlParameter("driverFName", vio.BridgeId))

        Dim sSQL As String = String.Empty
        If vio.RecordID > 0 Then
            sSQL = "USE " & SystemConfig.DatabaseName & "; UPDATE accidentInfo SET accDate = @accDate, accNotes = @accNotes, attr1 = @attr1, attr2 = @attr2, clientID = @clientID, drivernum = @drivernum, violation = @violation, driverFName = @driverFName WHERE accID = @id; SELECT @id;"
            ' The id parameter is added only here because the INSERT statement does not reference
            ' it.
            parms.Add(New SqlClient.SqlParameter("id", vio.RecordID))
        Else
            ' SELECT @@IDENTITY returns the identity value generated for the new row, which
            ' becomes the record's RecordID.
            sSQL = "USE " & SystemConfig.DatabaseName & "; INSERT INTO accidentInfo (accDate, accNotes, attr1, attr2, clientID, drivernum, violation, driverFName) VALUES " & _
            " (@accDate, @accNotes, @attr1, @attr2, @clientID, @drivernum, @violation, @driverFName); SELECT @@IDENTITY;"
        End If

        ' This call passes a connection string, not a context, so no explicit cleanup follows.
        ' CInt throws if the scalar comes back empty.
        vio.RecordID = CInt(SqlHelper.ExecuteScalar(CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""), CommandType.Text, sSQL, parms.ToArray))
        Return vio
    End Function

    Public Shared Sub Delete(ByVal SystemConfig As IPSystem, ByVal ViolationId As Integer)
        Dim sConn As String = CreateDBConnectionStringIP(SystemConfig.DatabaseServer, "")
        ' This statement has no USE prefix, so accidentInfo is resolved in the connection's
        ' default database.
        Dim sSQL As String = "DELETE FROM accidentInfo WHERE accID = @id"
        Dim parms As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("id", ViolationId)}
        SqlHelper.ExecuteNonQuery(sConn, CommandType.Text, sSQL, parms)
    End Sub

    Public Shared Sub ConvertBridgedViolationToLive(ByVal ServerConfiguration As IPSystem, ByVal BridgeID As Integer, ByVal PolicyID As Integer)
        Dim sConn As String = CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        ' Reassigns every row whose clientID equals BridgeID to PolicyID in one statement. Zero
        ' matching rows is not an error.
        Dim sSQL As String = "USE " & ServerConfiguration.DatabaseName & ";UPDATE accidentInfo SET clientID = @pid WHERE clientid = @bid"
        Dim parms As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("pid", PolicyID), New SqlClient.SqlParameter("bid", BridgeID)}
        SqlHelper.ExecuteNonQuery(sConn, CommandType.Text, sSQL, parms)
    End Sub
End Class
