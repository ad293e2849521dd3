' Reads and writes rows of the Commissions table as Commission objects through the SqlHelper
' static methods. The two loaders each open a helper context, run a parameterized SELECT in the
' database named by the IPSystem, and pass the reader to LoadFromIDataReader or
' LoadFromIDataReaderRecord, which turn each row into one Commission. Save chooses INSERT or
' UPDATE from the object's ID and writes the key returned by the statement back into the caller's
' object. Every statement begins with a USE of the configured database name, with any closing
' bracket in the name doubled.
Imports System.Data.SqlClient

Public Class CommissionSqlDbPersistence

    Public Shared Function LoadForPolicy(ByVal ServerConfiguration As IPSystem, ByVal PolicyID As Integer) As Commission()

        ' Doubling each ']' keeps the name inside its bracket delimiter, so a name a]b becomes USE
        ' [a]]b]. NOLOCK reads without waiting on shared locks, so rows from uncommitted
        ' transactions can appear. Rows are matched on clientID, which is filled from the PolicyID
        ' argument.
        Dim sSQL As String = String.Format("USE [{0}];SELECT * FROM Commissions WITH (NOLOCK) WHERE clientID = @id", _
                                           ServerConfiguration.DatabaseName.Replace("]", "]]"))

        Dim requestConnection As String = Globals.CreateDBConnectionStringIP("IPA1", _
                                                                               "IPAdmin")
        ' The Using block closes the reader first. The Finally block then releases the context,
        ' even when the query or the row mapping throws.
        Dim context As Object = SqlHelper.CreateContext(requestConnection)

        Try
            Using rdr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, _
                                                                                       CommandType.Text, _
                                                                                       sSQL, _
                                                                                       New System.Data.SqlClient.SqlParameter("id", PolicyID))

                ' When no commission row matches the policy, the result is an empty array.
                Return CommissionSqlDbPersistence.LoadFromIDataReader(rdr)
            End Using
        Finally
            If Not context Is Nothing Then SqlHelper.DestroyContext(context)
        End Try
    End Function


    ''' <summary>
    ''' Reads to the end of the reader and maps each row in order. The caller keeps ownership of the
    ''' reader, and this method does not close it.
    ''' </summary>
    Public Shared Function LoadFromIDataReader(ByVal rdr As IDataReader) As Commission()
        Dim commissions As New List(Of Commission)
        While rdr.Read
            commissions.Add(LoadFromIDataReaderRecord(rdr))
        End While
        Return commissions.ToArray()
    End Function

    Public Shared Function Load(ByVal ServerConfiguration As IPSystem, ByVal id As Integer) As Commission

        Dim retval As Commission = Nothing
        Dim sSQL As String = String.Format("USE [{0}];SELECT * FROM Commissions WITH (NOLOCK) WHERE comID = @id", _
                                           ServerConfiguration.DatabaseName.Replace("]", "]]"))

        Dim requestConnection As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, _
                                                                               "")
        Dim context As Object = SqlHelper.CreateContext(requestConnection)

        Try
            Using rdr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, _
                                                                                       CommandType.Text, _
                                                                                       sSQL, _
                                                                                       New System.Data.SqlClient.SqlParameter("id", id))

                ' Only the first returned row is mapped into retval.
                rdr.Read()
                retval = CommissionSqlDbPersistence.LoadFromIDataReaderRecord(rdr)
            End Using
        Finally
            If Not context Is Nothing Then SqlHelper.DestroyContext(context)
        End Try

        Return retval
    End Function

  ''' <summary>
  ''' Maps the reader's current row into a new Commission without moving the reader. Columns
  ''' converted with CInt, CDate or CBool must be non-null. The DataConvert calls supply fallbacks:
  ''' an empty string for the check number and notes, -1 for endID and agentID, and 0.0 for
  ''' pdAmount.
  ''' </summary>
  Public Shared Function LoadFromIDataReaderRecord(ByVal r As IDataReader) As Commission

        Dim retval As New Commission

        retval.ID = CInt(r("comID"))
        retval.CommissionDate = CDate(r("date"))
        retval.PolicyID = CInt(r("clientID"))
        retval.CompanyID = CInt(r("companyID"))
        retval.Transaction = CStr(r("Transaction"))
        retval.Premium = CDbl(r("premium"))
        retval.Commission = CDbl(r("commission"))
        retval.CommissionPaid = CBool(r("paid"))
        retval.CommissionReconciled = CBool(r("rec"))
        retval.CommissionPaidDate = CDate(r("pdDate"))
        retval.CommissionPaidCheckNumber = DataConvert.ToString(r("pdCheckNum"), String.Empty)
        retval.Notes = DataConvert.ToString(r("Notes"), String.Empty)
        retval.EndorsementID = DataConvert.ToInt32(r("endID"), -1)
        retval.AgentID = DataConvert.ToInt32(r("agentID"), -1)
        retval.AmountPaid = DataConvert.ToDouble(r("pdAmount"), 0.0)
        ' A null initialCommission counts as False. Any other value is compared with zero, so 1
        ' gives True and 0 gives False.
        If IsDBNull(r("initialCommission")) Then
            retval.IsInitialCommission = False
        Else
            retval.IsInitialCommission = (0 <> r("initialCommission"))
        End If

        Return retval

    End Function

    Public Shared Sub Save(ByVal ServerConfiguration As IPSystem, ByRef commission As Commission)

        Dim sSQL As String = String.Empty

        Dim params As New List(Of System.Data.SqlClient.SqlParameter)

        ' An ID below 1, such as 0 for a new object, selects INSERT. That batch ends with SELECT
        ' @@IDENTITY, so ExecuteScalar returns the new key (for example 57), which is then stored
        ' in commission.ID. Otherwise the UPDATE echoes @comID back and the ID stays the same.
        If (1 > commission.ID) Then

            sSQL = "USE [" & ServerConfiguration.DatabaseName.Replace("]", "]]") & _
            "];INSERT INTO [Commissions] " & _
            "([date],[clientID],[companyID],[Transaction],[premium],[commission],[paid],[rec],[pdDate],[pdCheckNum],[Notes],[endID],[agentID],[pdAmount],[initialCommission])" & _
            " VALUES " & _
            "(@date,@clientID,@companyID,@tran,@premium,@commission,@paid,@rec,@pdDate,@pdCheckNum,@Notes,@endID,@agentID,@pdAmount,@initialCommission);" & _
            "SELECT @@IDENTITY;"

        Else

            sSQL = "USE [" & ServerConfiguration.DatabaseName.Replace("]", "]]") & _
                "];UPDATE [Commissions] " & _
                "SET [date] = @date,[clientID] = @clientID,[companyID] = @companyID,[Transaction] = @tran,[premium] = @premium," & _
                "[commission] = @commission,[paid] = @paid,[rec] = @rec,[pdDate] = @pdDate,[pdCheckNum] = @pdCheckNum,[Notes] = @Notes," & _
                "[endID] = @endID,[agentID] = @agentID,[pdAmount]=@pdAmount, initialCommission = @initialCommission WHERE comID = @comID;SELECT @comID;"

            ' comID is added only on the UPDATE path, because only that statement refers to it.
            params.Add(New System.Data.SqlClient.SqlParameter("comID", commission.ID))
        End If

        ' The remaining parameters are shared by both statements. Their names match the @
        ' placeholders without the prefix, and tran feeds the Transaction column.
        params.Add(New System.Data.SqlClient.SqlParameter("date", commission.CommissionDate))
        params.Add(New System.Data.SqlClient.SqlParameter("clientID", commission.PolicyID))
        params.Add(New System.Data.SqlClient.SqlParameter("companyID", commission.CompanyID))
        params.Add(New System.Data.SqlClient.SqlParameter("tran", commission.Transaction))
        params.Add(New System.Data.SqlClient.SqlParameter("premium", commission.Premium))
        params.Add(New System.Data.SqlClient.SqlParameter("commission", commission.Commission))
        params.Add(New System.Data.SqlClient.SqlParameter("paid", commission.CommissionPaid))
        params.Add(New System.Data.SqlClient.SqlParameter("rec", commission.CommissionReconciled))
        params.Add(New System.Data.SqlClient.SqlParameter("pdDate", commission.CommissionPaidDate))
        params.Add(New System.Data.SqlClient.SqlParameter("pdCheckNum", commission.CommissionPaidCheckNumber))
        params.Add(New System.Data.SqlClient.SqlParameter("Notes", commission.Notes))
        params.Add(New System.Data.SqlClient.SqlParameter("endID", commission.EndorsementID))
        params.Add(New System.Data.SqlClient.SqlParameter("agentID", commission.AgentID))
        params.Add(New System.Data.SqlClient.SqlParameter("pdAmount", commission.AmountPaid))
        params.Add(New System.Data.SqlClient.SqlParameter("initialCommission", commission.IsInitialCommission))

        ' @@IDENTITY comes back as a decimal, so CInt converts it. The same conversion turns the
        ' echoed @comID back into an Integer.
        commission.ID = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), _
                                          CommandType.Text, _
                                          sSQL, _
                                          params.ToArray()))
    End Sub


End Class
