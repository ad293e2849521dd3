' Reads and writes agent rows in the agentInfo table of the database named by the IPSystem
' configuration. Each read method opens a SqlHelper context from the configuration's connection
' string and runs a query. It maps the current reader row through LoadFrom and destroys the
' context in a Finally block, so the context is released even when reading throws. Load chooses
' between LoadById and the shared 'No Agent Selected' row. Save builds its INSERT or UPDATE column
' list by reflection over properties carrying DBFieldMappingAttribute, then writes the id returned
' by the database back into the caller's agent.
Imports System.Data.SqlClient
Public Class AgentSqlDbPersistence
    Public Shared Function LoadAll(ByVal ServerConfiguration As IPSystem) As List(Of Agent)
        Dim result As New List(Of Agent)
        ' The database is selected by a USE prefix in the same batch as the SELECT, so the same
        ' statement shape works for whichever database the configuration names.
        Dim strSQL As String = String.Format("USE {0};SELECT * FROM agentInfo WITH (NOLOCK);", ServerConfiguration.DatabaseName)
        Dim currentcontext As Object = Nothing
        Dim strCN As String = Globals.CreateDBConnectionString(ServerConfiguration)
        currentcontext = SqlHelper.CreateContext(strCN)
        Try
            Using dr As SqlDataReader = SqlHelper.ExecuteReader(currentcontext, CommandType.Text, strSQL)
                Do While dr.Read()
                    ' One Agent is added per row, so an empty table yields an empty list rather
                    ' than Nothing.
                    result.Add(AgentSqlDbPersistence.LoadFrom(dr))
                Loop
            End Using
            Return result
        Finally
            If currentcontext IsNot Nothing Then SqlHelper.DestroyContext(currentcontext)
        End Try
    End Function

    ''' <summary>
    ''' Ids of zero or below go straight to the placeholder row. Any exception from LoadById, such
    ''' as reading a field when no agent has that id, also falls back to the placeholder. So
    ''' Load(cfg, 0) and Load(cfg, unknownId) both return the 'No Agent Selected' agent, while an
    ''' exception from LoadNoAgentSelected itself still propagates.
    ''' </summary>
    Public Shared Function Load(ByVal ServerConfiguration As IPSystem, ByVal id As Integer) As Agent
        Dim result As Agent = Nothing
        If id > 0 Then
            Try
                result = LoadById(ServerConfiguration, id)
            Catch ex As Exception
                result = LoadNoAgentSelected(ServerConfiguration)
            End Try
        Else
            result = LoadNoAgentSelected(ServerConfiguration)
        End If
        Return result
    End Function

    Public Shared Function LoadNoAgentSelected(ByVal ServerConfiguration As IPSystem) As Agent
        Dim result As Agent = Nothing
        Dim strSQL As String = String.Format("USE {0};SELECT * FROM agentInfo WITH (NOLOCK) WHERE agentName = 'No Agent Selected'", ServerConfiguration.DatabaseName)
        Dim currentcontext As Object = Nothing
        Dim strCN As String = Globals.CreateDBConnectionString(ServerConfiguration)
        currentcontext = SqlHelper.CreateContext(strCN)
        Try
            Using dr As SqlDataReader = SqlHelper.ExecuteReader(currentcontext, CommandType.Text, strSQL)
                ' LoadFrom is applied to the first row the name filter returns; the query relies
                ' on that name matching a row.
                dr.Read()
                result = AgentSqlDbPersistence.LoadFrom(dr)
            End Using
            Return result
        Finally
            If currentcontext IsNot Nothing Then SqlHelper.DestroyContext(currentcontext)
        End Try
    End Function

    Public Shared Function LoadById(ByVal ServerConfiguration As IPSystem, ByVal id As Integer) As Agent
        Dim result As Agent = Nothing
        Dim strSQL As String = String.Format("USE {0};SELECT * FROM agentInfo WITH (NOLOCK) WHERE agentID = @id", ServerConfiguration.DatabaseName)
        Dim currentcontext As Object = Nothing
        Dim strCN As String = Globals.CreateDBConnectionString(ServerConfiguration)
        currentcontext = SqlHelper.CreateContext(strCN)
        Try
            ' The id travels as a SqlParameter named "id", matching @id in the text, rather than
            ' being concatenated into the SQL.
            Using dr As SqlDataReader = SqlHelper.ExecuteReader(currentcontext, CommandType.Text, strSQL, New SqlParameter() {New SqlParameter("id", id)})
                dr.Read()
                result = AgentSqlDbPersistence.LoadFrom(dr)
            End Using
            Return result
        Finally
            If currentcontext IsNot Nothing Then SqlHelper.DestroyContext(currentcontext)
        End Try
    End Function

    ''' <summary>
    ''' LoadFrom copies the reader's current row into a new Agent. agentID goes through CInt, so a
    ''' DBNull there raises. Every other column goes through DataConvert with a per-column second
    ''' argument: an empty string, 0, the current local time for DateCreated, Globals._INVALID_DATE_
    ''' for DateDeleted, and -1 for AgencyBuzzID.
    ''' </summary>
    Public Shared Function LoadFrom(ByVal dr As IDataReader) As Agent
        Dim result As New Agent()
        result.RecordID = CInt(dr.Item("agentID"))
        result.Name = DataConvert.ToString(dr.Item("agentName"), String.Empty)
        result.FlatFee = DataConvert.ToDouble(dr.Item("agentFlatFee"), 0.0R)
        result.CommissionPercent = DataConvert.ToDouble(dr.Item("agentCommPercent"), 0.0R)
        result.AddressLine1 = DataConvert.ToString(dr.Item("agentAddressLine1"), String.Empty)
        result.agentAddressLine2 = DataConvert.ToString(dr.Item("agentAddressLine2"), String.Empty)
        result.agentAddressCity = DataConvert.ToString(dr.Item("agentAddressCity"), String.Empty)
        result.agentAddressState = DataConvert.ToString(dr.Item("agentAddressState"), String.Empty)
        result.agentAddressZip = DataConvert.ToString(dr.Item("agentAddressZip"), String.Empty)
        result.agentPhone1 = DataConvert.ToString(dr.Item("agentPhone1"), String.Empty)
        result.agentPhone2 = DataConvert.ToString(dr.Item("agentPhone2"), String.Empty)
        result.agentNotes = DataConvert.ToString(dr.Item("agentNotes"), String.Empty)
        result.agentPayType = DataConvert.ToString(dr.Item("agentPayType"), String.Empty)
        result.agentRate = DataConvert.ToInt32(dr.Item("agentRate"), 0)
        result.agentActive = DataConvert.ToInt32(dr.Item("agentActive"), 0)
        result.userID = DataConvert.ToString(dr.Item("userID"), String.Empty)
        result.password = DataConvert.ToString(dr.Item("password"), String.Empty)
        result.adminAccess = DataConvert.ToInt32(dr.Item("adminAccess"), 0)
        result.accessReport = DataConvert.ToInt32(dr.Item("accessReport"), 0)
        result.accessDeletePay = DataConvert.ToInt32(dr.Item("accessDeletePay"), 0)
        result.accessDaily = DataConvert.ToInt32(dr.Item("accessDaily"), 0)
        result.accessSetupAgency = DataConvert.ToInt32(dr.Item("accessSetupAgency"), 0)
        result.accessReconcile = DataConvert.ToInt32(dr.Item("accessReconcile"), 0)
        result.accessWriteCheck = DataConvert.ToInt32(dr.Item("accessWriteCheck"), 0)
        result.aaAgentID = DataConvert.ToInt32(dr.Item("aaAgentID"), 0)
        result.agencyID = DataConvert.ToInt32(dr.Item("agencyID"), 0)
        result.accessPost = DataConvert.ToInt32(dr.Item("accessPost"), 0)
        result.logged = DataConvert.ToInt32(dr.Item("logged"), 0)
        result.prefill = DataConvert.ToInt32(dr.Item("prefill"), 0)
        result.bLocked = DataConvert.ToInt32(dr.Item("bLocked"), 0)
        result.DateCreated = DataConvert.ToDateTime(dr.Item("DateCreated"), IPTime.LocalTime)
        result.DateModified = DataConvert.ToDateTime(dr.Item("DateCreated"), IPTime.LocalTime)
        result.DateDeleted = DataConvert.ToDateTime(dr.Item("DateDeleted"), Globals._INVALID_DATE_)
        result.DeletedBy = DataConvert.ToInt32(dr.Item("DeletedBy"), 0)
        result.AgencyBuzzID = DataConvert.ToInt32(dr.Item("AgencyBuzzID"), -1)
        result.EZLynxID = DataConvert.ToString(dr.Item("EZLynxID"), String.Empty)
        result.VelsaRioID = DataConvert.ToString(dr.Item("VelsaRioID"), String.Empty)
        ' Signature is never read from the row, and Save skips it as well, so it does not
        ' round-trip through this class.
        result.Signature = Nothing
        result.DefaultBankAccountID = DataConvert.ToInt32(dr.Item("DefaultBankAccountID"), 0)
        Return result
    End Function

    ''' <summary>
    ''' A RecordID below 1 means a new row and produces an INSERT; any other value updates the row
    ''' whose agentID equals it. The agent is passed ByRef and its RecordID is overwritten with the
    ''' scalar the batch returns.
    ''' </summary>
    Public Shared Sub Save(ByVal ServerConfiguration As IPSystem, ByRef agent As Agent)
        Dim lstParams As New List(Of SqlParameter)
        Dim strSQL As String
        Dim sbFields As New System.Text.StringBuilder(1024)
        strSQL = String.Empty
        Dim sbValues As System.Text.StringBuilder
        If agent.RecordID < 1 Then
            sbValues = New System.Text.StringBuilder(512)

            ' Only properties carrying DBFieldMappingAttribute contribute. Signature and RecordID
            ' are skipped by a case-insensitive name test, and the attribute's Field names both
            ' the column and the parameter. For example, a property mapped to agentName appends
            ' "[agentName]," to the field list and "@agentName," to the value list.
            For Each propInfo As System.Reflection.PropertyInfo In agent.GetType.GetProperties()
                If propInfo.Name.ToUpper = "SIGNATURE" OrElse propInfo.Name.ToUpper = "RECORDID" Then Continue For
                Dim arrmaps() As DBFieldMappingAttribute = CType(propInfo.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
                If arrmaps.Count > 0 Then
                    sbFields.Append("[" & arrmaps(0).Field & "],")
                    sbValues.Append("@" & arrmaps(0).Field & ",")
                    lstParams.Add(New SqlParameter(arrmaps(0).Field, propInfo.GetValue(agent, Nothing)))
                End If
            Next
            ' Substring drops the trailing comma from both lists. If no property were mapped,
            ' Length - 1 would be -1 and Substring would throw ArgumentOutOfRangeException.
            strSQL = String.Format( _
"USE {0};INSERT INTO dbo.agentInfo ({1}) VALUES ({2});SELECT @@IDENTITY;", _
ServerConfiguration.DatabaseName, sbFields.ToString.Substring(0, sbFields.Length - 1), _
sbValues.ToString.Substring(0, sbValues.Length - 1))
        Else
            For Each propInfo As System.Reflection.PropertyInfo In agent.GetType.GetProperties()
                If propInfo.Name.ToUpper = "SIGNATURE" OrElse propInfo.Name.ToUpper = "RECORDID" Then Continue For
                Dim arrmaps() As DBFieldMappingAttribute = CType(propInfo.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
                If arrmaps.Count > 0 Then
                    ' DateModified is set server-side by GETDATE(), so the property's own value is
                    ' not sent and no parameter is added for it.
                    If propInfo.Name.ToUpper = "DATEMODIFIED" Then
                        sbFields.Append("[DateModified] = GETDATE(),")
                    Else
                        sbFields.Append("[" & arrmaps(0).Field & "]=@" & arrmaps(0).Field & ",")
                        lstParams.Add(New SqlParameter(arrmaps(0).Field, propInfo.GetValue(agent, Nothing)))
                    End If

                End If
            Next
            ' The trailing SELECT @id makes the update batch return the existing id, so both
            ' branches feed ExecuteScalar the same way.
            strSQL = String.Format("USE {0};UPDATE dbo.agentInfo SET {1} WHERE agentID = @id;SELECT @id;", ServerConfiguration.DatabaseName, sbFields.ToString.Substring(0, sbFields.Length - 1))
            lstParams.Add(New SqlParameter("id", agent.RecordID))
        End If

        ' The connection string is built from the server with an empty second argument; the
        ' database comes from the USE prefix in strSQL. For an insert, the scalar is the new
        ' identity value, cast to Integer.
        agent.RecordID = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, strSQL, lstParams.ToArray()))
    End Sub

End Class
