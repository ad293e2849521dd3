' Maps rows of the certInfo table to LienHolder objects by reflection. Every property carrying a
' DBFieldMappingAttribute is bound to the column that attribute names. Loading reads those columns
' through typed conversions with fixed fallbacks, and Save builds its INSERT or UPDATE column list
' from the same attributes, so a newly mapped LienHolder property takes part in both directions.
' Rows belong to a policy through clientID, and ConvertBridgedCertificatesToLive points rows with
' a given bridgeID at a policy.
Imports SqlHelper
Imports System.Data.SqlClient
Imports System.Text
Imports System.Reflection
Public Class LienholderSqlDbPersistence

    Public Shared Function LoadForPolicy(ServerConfiguration As IPSystem, PolicyID As Integer) As LienHolder()
        Dim rval As New List(Of LienHolder)
        Dim connectionContext As Object = Nothing
        Dim cs As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        connectionContext = SqlHelper.CreateContext(cs)
        Using rdr = SqlHelper.ExecuteReader(connectionContext, CommandType.Text, "USE " & ServerConfiguration.DatabaseName & ";SELECT * FROM certInfo WITH (NOLOCK) WHERE clientID = @id", New SqlClient.SqlParameter("id", PolicyID))
            ' HasRows only guards the call; LoadFromIDataReader runs its own Read loop.
            If rdr.HasRows Then
                rval.AddRange(LoadFromIDataReader(rdr))
            End If
        End Using
        If Not connectionContext Is Nothing Then SqlHelper.DestroyContext(connectionContext)
        Return rval.ToArray
    End Function
    Public Shared Function LoadFromIDataReader(ByVal rdr As System.Data.IDataReader) As LienHolder()
        Dim rval As New List(Of LienHolder)
        While rdr.Read
            rval.Add(LoadFromIDataReaderRecord(rdr))
        End While
        Return rval.ToArray
    End Function
    ''' <summary>
    ''' Looks a row up by lienID and returns Nothing when no row matches.
    ''' </summary>
    Public Shared Function Load(ServerConfiguration As IPSystem, id As Integer) As LienHolder
        Dim rval As LienHolder = Nothing
        Dim connectionContext As Object = Nothing
        Dim cs As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        connectionContext = SqlHelper.CreateContext(cs)
        Using rdr = SqlHelper.ExecuteReader(connectionContext, CommandType.Text, "USE " & ServerConfiguration.DatabaseName & ";SELECT * FROM certInfo WITH (NOLOCK) WHERE lienID = @lid", New SqlClient.SqlParameter("lid", id))
            If rdr.HasRows Then
                rdr.Read()
                rval = LoadFromIDataReaderRecord(rdr)
            End If
        End Using
        If Not connectionContext Is Nothing Then SqlHelper.DestroyContext(connectionContext)
        Return rval
    End Function
    Public Shared Function LoadFromIDataReaderRecord(ByVal dbrdr As System.Data.IDataReader) As LienHolder
        ' Only properties that carry the attribute are overwritten; all others keep the values set
        ' by the LienHolder(-1) constructor.
        Dim li As LienHolder = New LienHolder(-1)
        For Each prop As PropertyInfo In li.GetType.GetProperties
            Dim attrs() As DBFieldMappingAttribute = CType(prop.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
            If attrs.Count > 0 Then
                ' Types are compared by their uppercased full names, such as SYSTEM.INT32.
                Dim t As String = prop.PropertyType.ToString.ToUpper
                If t = GetType(String).ToString.ToUpper Then
                    prop.SetValue(li, DataConvert.ToString(dbrdr(attrs(0).Field), String.Empty), Nothing)
                ElseIf t = GetType(Integer).ToString.ToUpper OrElse t = GetType(Int32).ToString.ToUpper Then
                    prop.SetValue(li, DataConvert.ToInt32(dbrdr(attrs(0).Field), 0), Nothing)
                ElseIf t = GetType(Double).ToString.ToUpper Then
                    prop.SetValue(li, DataConvert.ToDouble(dbrdr(attrs(0).Field), 0.0), Nothing)
                ElseIf t = GetType(DateTime).ToString.ToUpper OrElse t = GetType(Date).ToString.ToUpper Then
                    ' A null date becomes 1 January 1900; Save's UPDATE treats that date as unset
                    ' and leaves the column unchanged.
                    prop.SetValue(li, DataConvert.ToDateTime(dbrdr(attrs(0).Field), New DateTime(1900, 1, 1)), Nothing)
                ElseIf t = GetType(Boolean).ToString.ToUpper Then
                    ' A null Boolean column reads as True, not False.
                    prop.SetValue(li, DataConvert.ToBoolean(dbrdr(attrs(0).Field), True), Nothing)
                Else
                    ' Any other property type receives the raw reader value, so the property must
                    ' accept the column's type as it comes.
                    prop.SetValue(li, dbrdr(attrs(0).Field), Nothing)
                End If
            End If
        Next
        Return li
    End Function
    ''' <summary>
    ''' Moves every certInfo row carrying BridgeID onto the policy by rewriting its clientID,
    ''' whatever policy it was on before.
    ''' </summary>
    Public Shared Sub ConvertBridgedCertificatesToLive(ServerConfiguration As IPSystem, BridgeID As Integer, PolicyID As Integer)
        SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, "USE " & ServerConfiguration.DatabaseName & ";UPDATE CertInfo SET clientID = @pid WHERE bridgeID = @bid", New SqlParameter("pid", PolicyID), New SqlParameter("bid", BridgeID))
    End Sub
    Public Shared Sub Save(ServerConfiguration As IPSystem, ByRef lh As LienHolder)
        Dim updateSqlParams(-1) As SqlClient.SqlParameter
        Dim updateSqlString As String = String.Empty
        ' Lien type N, in any case, means nothing is stored: the method returns before validation
        ' and RecordID stays unchanged.
        If lh.LienType.ToUpper = "N" Then Return
        lh.ValidateLienholderForSave()
        ' A RecordID below 1 inserts. RecordID itself is left out of both column lists and is
        ' matched by name regardless of case.
        If lh.RecordID < 1 Then
            'insert
            Dim insIField As New StringBuilder
            Dim insIValue As New StringBuilder
            For Each prop As PropertyInfo In lh.GetType.GetProperties()
                Dim attrs() As DBFieldMappingAttribute = CType(prop.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
                If attrs.Count > 0 Then
                    If prop.Name.ToUpper <> "RECORDID" Then
                        insIField.Append(String.Format("[{0}],", attrs(0).Field))
                        insIValue.Append(String.Format("@{0},", attrs(0).Field))
                        ' ReDim Preserve grows the parameter array by one slot per column, which
                        ' keeps the parameters in the same order as the column list.
                        ReDim Preserve updateSqlParams(updateSqlParams.Length)
                        updateSqlParams(updateSqlParams.Length - 1) = New SqlParameter(attrs(0).Field, prop.GetValue(lh, Nothing))
                    End If
                End If
            Next
            ' Substring strips the trailing comma from each list, so [a],[b], becomes [a],[b].
            updateSqlString = String.Format("USE {0};INSERT INTO dbo.certInfo ({1}) VALUES ({2});SELECT @@IDENTITY;", ServerConfiguration.DatabaseName, insIField.ToString.Substring(0, insIField.Length - 1), insIValue.ToString.Substring(0, insIValue.Length - 1))
        Else
            'update
            Dim updField As New StringBuilder
            For Each prop As PropertyInfo In lh.GetType.GetProperties()
                Dim attrs() As DBFieldMappingAttribute = CType(prop.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
                If attrs.Count > 0 AndAlso prop.Name.ToUpper <> "RECORDID" Then
                    ' Only DateTime properties get special handling here, and the comparison uses
                    ' exact type names rather than the uppercased ones used when loading.
                    If prop.PropertyType.ToString = GetType(DateTime).ToString Then
                        If prop.Name.ToUpper = "DATEMODIFIED" Then
                            ' DateModified is set from the server clock and takes no parameter,
                            ' whatever value the object holds.
                            updField.Append("[DateModified]=GETDATE(),")
                        Else
                            Dim propValue As DateTime = prop.GetValue(lh, Nothing)
                            ' The 1900-01-01 fallback from loading counts as no value, so such a
                            ' date leaves the stored column as it is instead of writing 1900.
                            If Not (propValue.Year = 1900 AndAlso propValue.Month = 1 AndAlso propValue.Day = 1) Then
                                updField.Append(String.Format("[{0}]=@{0},", attrs(0).Field))
                                ReDim Preserve updateSqlParams(updateSqlParams.Length)
                                updateSqlParams(updateSqlParams.Length - 1) = New SqlParameter(attrs(0).Field, propValue)
                            End If
                        End If
                    Else
                        updField.Append(String.Format("[{0}]=@{0},", attrs(0).Field))
                        ReDim Preserve updateSqlParams(updateSqlParams.Length)
                        updateSqlParams(updateSqlParams.Length - 1) = New SqlParameter(attrs(0).Field, prop.GetValue(lh, Nothing))
                    End If
                End If
            Next

            updateSqlString = String.Format("USE {0};UPDATE dbo.certInfo SET {1} WHERE lienID = @id;SELECT @id;", ServerConfiguration.DatabaseName, updField.ToString.Substring(0, updField.Length - 1))
            ' The id parameter is appended after the SET parameters, and the UPDATE echoes it so
            ' that both branches return a key.
            ReDim Preserve updateSqlParams(updateSqlParams.Length)
            updateSqlParams(updateSqlParams.Length - 1) = New SqlParameter("id", lh.RecordID)
        End If
        ' The insert returns @@IDENTITY and the update returns its own id; either way the result
        ' is converted into RecordID.
        lh.RecordID = SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, updateSqlString, updateSqlParams)

    End Sub
End Class
