' Loads, saves and soft-deletes agency location records held in the agencyInfo table. Reads go
' through a SqlHelper context that is destroyed in a Finally block. Each row is mapped by
' LoadFromIDataReader, which replaces nulls with defaults such as empty strings, zero and the date
' 1900-01-01. Save builds its INSERT or UPDATE by reflection over properties carrying
' DBFieldMappingAttribute and treats a 1900-01-01 date as unset, which matches the loading
' default. Delete refuses while agents point at the location or when fewer than two locations are
' active, and otherwise only flags the row.
Imports System.Data
Imports System.Data.SqlClient
Imports SqlHelper
Imports PRISATRO.Utilities.DataTypeUtils
Imports System.Reflection

Public Class AgencyLocationSqlDbPersistence
#Region "Loading"

    ''' <summary>
    ''' Loads the list of agencies from the database.
    ''' </summary>
    ''' <returns>List of Agency Locations loaded.</returns>
    Public Shared Function LoadAll(ByVal ServerConfiguration As IPSystem) As List(Of AgencyLocation)
        ' ctx is declared outside Try so that the Finally block can release it even if the query
        ' or the row mapping throws.
        Dim list As New List(Of AgencyLocation), ctx As Object = Nothing

        'Create the DB connection
        Dim dbConnectionString As String = CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        ctx = SqlHelper.CreateContext(dbConnectionString)

        Try
            ' The query has no filter on Deleted, so soft-deleted locations are returned along
            ' with active ones.
            Using rdr As SqlDataReader = SqlHelper.ExecuteReader(ctx, CommandType.Text, _
                                                                 "USE " & ServerConfiguration.DatabaseName & "; SELECT * " & _
                                                                 "FROM agencyInfo WITH (NOLOCK)")
                While rdr.Read
                    list.Add(LoadFromIDataReader(rdr))
                End While
            End Using
        Finally
            If (Not ctx Is Nothing) Then
                SqlHelper.DestroyContext(ctx)
            End If
        End Try

        Return list
    End Function

    ''' <summary>
    ''' Loads an agency location from the database with the given record ID.
    ''' </summary>
    ''' <param name="ServerConfiguration">Config data on the server to load from.</param>
    ''' <param name="id">Database record ID of the location to load.</param>
    ''' <returns>The location loaded from the database.</returns>
    Public Shared Function Load(ByVal ServerConfiguration As IPSystem, ByVal id As Integer) As AgencyLocation
        ' Ids below 1 are rejected before any connection is opened, matching Save, which treats a
        ' RecordID below 1 as a record not yet in the database.
        If (id < 1) Then Throw New InvalidOperationException("RecordID must be set to a value greater than 0 before calling Load()")

        Dim location As AgencyLocation, ctx As Object = Nothing

        'Create the DB connection
        Dim dbConnectionString As String = CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        ctx = SqlHelper.CreateContext(dbConnectionString)

        Try
            Using rdr = SqlHelper.ExecuteReader(ctx, CommandType.Text, _
                                                "USE " & ServerConfiguration.DatabaseName & "; SELECT * " & _
                                                "FROM agencyInfo WITH (NOLOCK) " & _
                                                "WHERE agencyID = @id", _
                                                    New SqlParameter("id", CObj(id)))

                ' Only the first row returned for the id is mapped.
                rdr.Read()
                location = LoadFromIDataReader(rdr)
            End Using
        Finally
            If (Not ctx Is Nothing) Then
                SqlHelper.DestroyContext(ctx)
            End If
        End Try

        Return location
    End Function

    ''' <summary>
    ''' Loads the agency location from the given record.
    ''' </summary>
    ''' <param name="row">Agency Location record.</param>
    ''' <returns>Loaded Agency Location.</returns>
    Public Shared Function LoadFromIDataReader(ByVal row As IDataReader) As AgencyLocation
        ' Each column tested with IsDBNull gets a fixed default on null: text columns become empty
        ' strings, counts and ids become 0, and dates become 1900-01-01. The trailing columns go
        ' through DataConvert with a fallback argument instead.
        Dim loc As New AgencyLocation
        loc.RecordID = If(IsDBNull(row("agencyID")), -1, row("agencyID"))
        loc.Name = If(IsDBNull(row("agencyName")), String.Empty, row("agencyName"))
        loc.AddressLine1 = If(IsDBNull(row("agencyAddressLine1")), String.Empty, row("agencyAddressLine1"))
        loc.AddressLine2 = If(IsDBNull(row("agencyAddressLine2")), String.Empty, row("agencyAddressLine2"))
        loc.City = If(IsDBNull(row("agencyAddressCity")), String.Empty, row("agencyAddressCity"))
        loc.State = If(IsDBNull(row("agencyAddressState")), String.Empty, row("agencyAddressState"))
        loc.Zip = If(IsDBNull(row("agencyAddressZip")), String.Empty, row("agencyAddressZip"))
        loc.Phone1 = If(IsDBNull(row("agencyPhone1")), String.Empty, row("agencyPhone1"))
        loc.Phone2 = If(IsDBNull(row("agencyPhone2")), String.Empty, row("agencyPhone2"))
        loc.Fax = If(IsDBNull(row("agencyFax")), String.Empty, row("agencyFax"))
        loc.CurrentCheckNumber = If(IsDBNull(row("currentCheckNum")), 0, row("currentCheckNum"))
        ' The null defaults for the flags differ: first and Registered become True, while
        ' LogonRequired and IsDemo become False.
        loc.First = If(IsDBNull(row("first")), True, row("first"))
        loc.StartingBalance = If(IsDBNull(row("startBalance")), String.Empty, row("startBalance"))
        loc.EndingBalance = If(IsDBNull(row("endBalance")), String.Empty, row("endBalance"))
        ' 1900-01-01 stands for no date, and Save skips DateTime properties that hold it, so a
        ' date loaded from null is not written back as a real value.
        loc.StartDate = If(IsDBNull(row("startDate")), New Date(1900, 1, 1), row("startDate"))
        loc.Count = If(IsDBNull(row("count")), 0, row("count"))
        loc.LogonRequired = If(IsDBNull(row("logonRequired")), False, row("logonRequired"))
        loc.ExpirationDate = If(IsDBNull(row("expDate")), New Date(1900, 1, 1), row("expDate"))
        loc.Registered = If(IsDBNull(row("Registered")), True, row("Registered"))
        loc.CodeName = If(IsDBNull(row("codeName")), String.Empty, row("codeName"))
        loc.AALocID = If(IsDBNull(row("aaLocID")), String.Empty, row("aaLocID"))
        loc.IsDemo = If(IsDBNull(row("Demo")), False, row("Demo"))
        ' DateCreated and DateModified are given IPTime.LocalTime as the DataConvert fallback,
        ' unlike DateDeleted, which is given 1/1/1900 and so stays "unset" for Save.
        loc.DateCreated = DataConvert.ToDateTime(row("DateCreated"), IPTime.LocalTime)
        loc.DateModified = DataConvert.ToDateTime(row("DateModified"), IPTime.LocalTime)
        loc.DateDeleted = DataConvert.ToDateTime(row("DateDeleted"), "1/1/1900")
        loc.DeletedBy = DataConvert.ToInt32(row("DeletedBy"), 0)
        loc.Deleted = DataConvert.ToBoolean(row("Deleted"), False)
        loc.DefaultBankAccountID = DataConvert.ToInt32(row("DefaultBankAccountID"), 0)
        ' CLng converts the column to Long, and a null becomes 0.
        loc.AgencyBuzzLocationID = If(IsDBNull(row("AgencyBuzzLocationID")), 0, CLng(row("AgencyBuzzLocationID")))

        Return loc
    End Function

#End Region

    ''' <summary>
    ''' Saves the given Agency Location to the database.
    ''' </summary>
    ''' <param name="agencyLocation">Agency Location to save.</param>
    Public Shared Sub Save(ByVal ServerConfiguration As IPSystem, ByRef agencyLocation As AgencyLocation)
        ' The statement is built by reflection, so a property of AgencyLocation that carries
        ' DBFieldMappingAttribute joins the INSERT or UPDATE without changes here. The attribute's
        ' Field serves as both column name and parameter name.
        Dim params As New List(Of SqlParameter), sql As String = String.Empty

        If (agencyLocation.RecordID < 1) Then
            Dim fields As New Text.StringBuilder, values As New Text.StringBuilder
            Dim attributes As DBFieldMappingAttribute()

            'Add all basic types to the list of params
            For Each prop In agencyLocation.GetType.GetProperties
                attributes = prop.GetCustomAttributes(GetType(DBFieldMappingAttribute), False)
                If (attributes.Count > 0) Then
                    ' Properties named ID or RecordID in any case are left out because agencyID is
                    ' the key, and every DateTime property is left out of inserts, so those
                    ' columns are not supplied.
                    If (prop.Name.ToUpper <> "ID" AndAlso prop.Name.ToUpper <> "RECORDID" AndAlso prop.PropertyType.ToString() <> GetType(DateTime).ToString) Then
                        ' For a property mapped to agencyName this appends '[agencyName],' to
                        ' fields and '@agencyName,' to values; the trailing comma is cut off by
                        ' Substring below, which throws if no property qualified.
                        fields.Append(String.Format("[{0}],", attributes(0).Field))
                        values.Append(String.Format("@{0},", attributes(0).Field))
                        params.Add(New SqlParameter(attributes(0).Field, prop.GetValue(agencyLocation, Nothing)))
                    End If
                End If
            Next

            'Determine and build the Sql Command.
            sql = String.Format("USE {0}; INSERT INTO dbo.agencyInfo " & _
                                "({1}) VALUES ({2});SELECT @@IDENTITY;", _
                                ServerConfiguration.DatabaseName, fields.ToString.Substring(0, fields.Length - 1), values.ToString.Substring(0, values.Length - 1))
        Else
            ' On update, DateTime properties are kept but handled separately from the other mapped
            ' properties.
            Dim update As New Text.StringBuilder
            Dim attributes As DBFieldMappingAttribute()
            Dim val As DateTime

            'Add all basic types to the list of params
            For Each prop In agencyLocation.GetType.GetProperties
                attributes = prop.GetCustomAttributes(GetType(DBFieldMappingAttribute), False)
                If (attributes.Count > 0 AndAlso prop.Name.ToUpper <> "ID" AndAlso prop.Name.ToUpper <> "RECORDID") Then
                    If (prop.PropertyType.ToString() = GetType(DateTime).ToString) Then
                        ' DateModified is always stamped by the server with GETDATE() instead of
                        ' taking the object's value.
                        If (prop.Name.ToUpper = "DATEMODIFIED") Then
                            update.Append("[DateModified]=GETDATE(),")
                        Else
                            val = prop.GetValue(agencyLocation, Nothing)
                            'Check for unset date which should be null.
                            If (val.Year <> 1900 OrElse val.Month <> 1 OrElse val.Day <> 1) Then
                                ' Only dates other than 1900-01-01 reach the SET list, so a
                                ' DateDeleted loaded from null leaves its column unchanged.
                                update.Append(String.Format("[{0}]=@{0},", attributes(0).Field))
                                params.Add(New SqlParameter(attributes(0).Field, CObj(val)))
                            End If
                        End If
                    Else
                        update.Append(String.Format("[{0}]=@{0},", attributes(0).Field))
                        params.Add(New SqlParameter(attributes(0).Field, prop.GetValue(agencyLocation, Nothing)))
                    End If
                End If
            Next
            'Determine and build the Sql Command.
            sql = String.Format("USE {0};UPDATE dbo.agencyInfo SET {1} WHERE agencyID = @id;SELECT @id;", ServerConfiguration.DatabaseName, update.ToString.Substring(0, update.Length - 1))
            ' The update matches on RecordID and then selects @id, so ExecuteScalar returns the
            ' same id and RecordID is unchanged after an update.
            params.Add(New SqlParameter("id", agencyLocation.RecordID))
        End If

        ' After an insert the @@IDENTITY value replaces RecordID, and ByRef makes the assignment
        ' reach the caller's variable.
        agencyLocation.RecordID = SqlHelper.ExecuteScalar(CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, sql, params.ToArray)
    End Sub

    ''' <summary>
    ''' Performs the actual delete, sets the location's deleted flag to True.
    ''' </summary>
    ''' <param name="ServerConfiguration">Config data on the server to delete from.</param>
    ''' <param name="agencyLocation">Agency Location that we are processing.</param>
    ''' <param name="ag">Agent doing the deleting.</param>
    Public Shared Sub Delete(ByVal ServerConfiguration As IPSystem, ByVal agencyLocation As AgencyLocation, ByVal ag As Agent)
        ' The soft delete is guarded by two count queries, each on its own connection, run before
        ' the update.
        Dim result As Integer = 0    'Result of the query.
        'Check if there are any agents assigned to this location.
        result = SqlHelper.ExecuteScalar(CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, _
                                         "USE " & ServerConfiguration.DatabaseName & "; SELECT COUNT(1) FROM dbo.agentInfo WITH (nolock) WHERE agencyID = @agid", _
                                         New SqlClient.SqlParameter("agid", agencyLocation.RecordID))
        ' Any agentInfo row carrying this agencyID blocks the delete, because the count has no
        ' Deleted filter.
        If result > 0 Then Throw New InvalidOperationException("Unable to delete the location because an agent is associated with the location.")

        'Check that there is at least one active location.
        result = SqlHelper.ExecuteScalar(CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, "USE " & ServerConfiguration.DatabaseName & "; SELECT COUNT(1) FROM dbo.agencyInfo WITH (nolock) WHERE Deleted = 0")
        ' The count of rows with Deleted = 0 includes this location when it is active: with 2
        ' active the result is 2, the delete proceeds and 1 remains; with 1 active it throws.
        If result <= 1 Then Throw New InvalidOperationException("Unable to delete the location because you must have at least one active location.")

        ' The row is kept and only flagged; DateDeleted and DateModified come from the server
        ' clock, and DeletedBy stores the deleting agent's RecordID.
        SqlHelper.ExecuteNonQuery(CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, "USE " & ServerConfiguration.DatabaseName & "; UPDATE dbo.agencyInfo SET Deleted = 1, DateDeleted = GETDATE(), DateModified = GETDATE(), DeletedBy = @agent WHERE agencyID = @id", _
                                  New SqlClient.SqlParameter("agent", ag.RecordID), _
                                  New SqlClient.SqlParameter("id", agencyLocation.RecordID))
    End Sub

End Class
