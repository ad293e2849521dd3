' Reads and writes rows of the Endorsement table, where clientID links each endorsement to a
' policy and endid is its key. LoadForPolicy and Load run their query through a helper context.
' LoadFromIDataReader walks every row, while LoadFromIDataReaderRecord maps only the current one.
' Save chooses INSERT or UPDATE from the ID and stores the returned key back on the object.
Imports PRISATRO.Library.DatabaseHelper
Public Class EndorsementSqlDbPersistence
    Public Shared Function LoadForPolicy(ServerConfiguration As IPSystem, PolicyID As Integer) As Endorsement()
        Dim rval(-1) As Endorsement
        ' Endorsements are filtered by clientID, so PolicyID is matched against that column.
        Dim sqlQuery As String = String.Format("USE {0};SELECT * FROM Endorsement WITH (NOLOCK) WHERE clientID = @id", ServerConfiguration.DatabaseName)
        Dim connectionContext As Object = Nothing
        Dim cs As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        connectionContext = SqlHelper.CreateContext(cs)
        Using rdr = SqlHelper.ExecuteReader(connectionContext, CommandType.Text, sqlQuery, New SqlClient.SqlParameter("id", PolicyID))
            rval = LoadFromIDataReader(rdr)
        End Using
        If Not connectionContext Is Nothing Then SqlHelper.DestroyContext(connectionContext)
        Return rval.ToArray
    End Function
    ''' <summary>
    ''' Consumes the reader to its end; a reader with no rows left yields an empty array.
    ''' </summary>
    Public Shared Function LoadFromIDataReader(ByVal rdr As System.Data.IDataReader) As Endorsement()
        Dim e As New List(Of Endorsement)
        While rdr.Read
            e.Add(LoadFromIDataReaderRecord(rdr))
        End While
        Return e.ToArray
    End Function
    Public Shared Function Load(ServerConfiguration As IPSystem, id As Integer) As Endorsement
        Dim rval As Endorsement = Nothing
        Dim sqlQuery As String = String.Format("USE {0};SELECT * FROM Endorsement WITH (NOLOCK) WHERE endid = @id", ServerConfiguration.DatabaseName)
        Dim connectionContext As Object = Nothing
        Dim cs As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        connectionContext = SqlHelper.CreateContext(cs)
        Using rdr = SqlHelper.ExecuteReader(connectionContext, CommandType.Text, sqlQuery, New SqlClient.SqlParameter("id", id))
            ' Expects id to match a row, because the mapping below reads the current row without
            ' checking the result of Read.
            rdr.Read()
            rval = LoadFromIDataReaderRecord(rdr)
        End Using
        If Not connectionContext Is Nothing Then SqlHelper.DestroyContext(connectionContext)
        Return rval
    End Function
    Public Shared Function LoadFromIDataReaderRecord(ByVal rdr As System.Data.IDataReader) As Endorsement
        Dim e As New Endorsement
        ' These fields are assigned with no null fallback, so each column must hold a value
        ' convertible to its property's type.
        e.ID = rdr("endid")
        e.PolicyID = rdr("clientID")
        e.EndorsementDate = rdr("endDate")
        e.PremiumChange = rdr("premiumChange")
        ' A null memo gives an empty string. Line endings are normalised to CR LF: every CR is
        ' dropped first, then each LF becomes CR LF. So a CR LF b and a LF b both end as a CR LF
        ' b, and a lone CR disappears.
        e.Text = rdr("memo").ToString.Replace(Chr(13), String.Empty).Replace(Chr(10), Chr(13) & Chr(10))
        e.Type = rdr("endType").ToString
        Return e
    End Function
    Public Shared Sub Save(ServerConfiguration As IPSystem, ByRef endorsement As Endorsement)
        Dim sqlW As String = String.Empty
        Dim sqlP As New List(Of SqlClient.SqlParameter)
        ' An ID below 1 marks a new endorsement; only the UPDATE needs the id parameter.
        If endorsement.ID < 1 Then
            sqlW = String.Format("USE {0};INSERT INTO Endorsement (clientID,endDate,endType,premiumChange,Memo) VALUES (@cid,@enddate,@endType,@pc,@memo);SELECT @@IDENTITY;", ServerConfiguration.DatabaseName)
        Else
            sqlW = String.Format("USE {0};UPDATE Endorsement SET clientID = @cid, endDate = @enddate, endType = @endType, premiumChange = @pc, [Memo]=@memo WHERE endID = @id;SELECT @id;", ServerConfiguration.DatabaseName)
            sqlP.Add(New SqlClient.SqlParameter("id", endorsement.ID))
        End If
        sqlP.Add(New SqlClient.SqlParameter("cid", endorsement.PolicyID))
        sqlP.Add(New SqlClient.SqlParameter("enddate", endorsement.EndorsementDate))
        sqlP.Add(New SqlClient.SqlParameter("endType", endorsement.Type))
        sqlP.Add(New SqlClient.SqlParameter("pc", endorsement.PremiumChange))
        sqlP.Add(New SqlClient.SqlParameter("memo", endorsement.Text))
        ' ExecuteScalar yields the @@IDENTITY of the insert or the echoed @id of the update, which
        ' is converted and stored as the endorsement's ID.
        endorsement.ID = SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, sqlW, sqlP.ToArray)
    End Sub
End Class
