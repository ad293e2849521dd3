''' <summary>
''' Builds and runs SQL against the tblSupplementals table for Supplemental records: filtered reads,
''' single-record reads, and insert-or-update writes. The filter methods turn each enabled switch on
''' a SupplementalDbFilter into an " AND ..." fragment, usually with a matching SqlParameter. They
''' then drop the leading "AND" to form the WHERE clause. LoadSupplementalSql returns that text,
''' while LoadSupplementals executes it and maps each row through LoadFromIDataReader, which
''' LoadFromId also uses. Save and SaveOnly bind one parameter per column and choose UPDATE or
''' INSERT from RecordID. Every statement starts with a USE of the configured database name, and
''' reader contexts from SqlHelper are created per call and destroyed in Finally blocks.
''' </summary>
Public Class SupplementalSqlDbPersistence

#Region " Declarations "
#End Region
#Region " Construction "
#End Region
#Region " Save "

    Private Shared Function CreateWhereClauseLikeWithWildcard(ByVal fieldName As String, _
                                                              ByVal parmName As String, _
                                                              ByVal value As String, _
                                                              ByVal wildcard As String) As String

        Dim sb As New System.Text.StringBuilder
        ' Every fragment must begin with exactly " AND" because the callers later cut the first
        ' four characters off the joined clause to place it after WHERE.
        sb.Append(" AND " & fieldName & " LIKE ")

        ' Only the first character position is tested, so a leading wildcard becomes a single '%'
        ' concatenated in SQL, not part of the parameter.
        Dim bIsFirstChar As Boolean = value.StartsWith(wildcard)
        If (bIsFirstChar = True) Then
            sb.Append("'%' + ")
        End If
        ' The '@' is added only when missing, so both "filename" and "@filename" produce the same
        ' placeholder "@filename".
        sb.Append(If(parmName.StartsWith("@") = False, "@", String.Empty) & parmName)
        Dim bIsLastChar As Boolean = value.EndsWith(wildcard)
        If (bIsLastChar = True) Then
            sb.Append(" + '%'")
        End If
        Return sb.ToString

    End Function

    Public Shared Function LoadSupplementalSql(ByVal ServerConfiguration As IPSystem, _
                                               ByVal Filters As SupplementalDbFilter) _
                                               As String

        Dim results As New System.Collections.Generic.List(Of Supplemental)
        Dim params As New System.Collections.Generic.List(Of System.Data.SqlClient.SqlParameter)

        Dim wc As New System.Text.StringBuilder
        ' Holds each owner type after it is parsed, so the IN list is built from numbers rather
        ' than from the raw strings.
        Dim ownerTypeValue As Integer

        ' BETWEEN includes both ends, so records created exactly at BeginCreatedDateRange or
        ' EndCreatedDateRange match.
        If (Filters.ShouldUseCreatedDateRange = True) Then
            wc.Append(" AND DateCreated BETWEEN @bcd AND @ecd ")
            params.Add(New System.Data.SqlClient.SqlParameter("bcd", Filters.BeginCreatedDateRange))
            params.Add(New System.Data.SqlClient.SqlParameter("ecd", Filters.EndCreatedDateRange))
        End If

        If (Filters.UseFileType = True) Then
            Dim sbFileTypes As New System.Text.StringBuilder
            ' Enum values are written as their integers behind a comma, and the leading comma is
            ' cut by Substring(1). For example, two types with values 2 and 5 give ",2,5" and then
            ' "IN (2,5)". An empty FileType collection makes Substring(1) throw
            ' ArgumentOutOfRangeException.
            For Each ot As Supplemental.ObjectTypes In Filters.FileType
                sbFileTypes.Append("," & CType(ot, Integer))
            Next
            wc.Append(" AND ObjectType IN (" & sbFileTypes.ToString.Substring(1) & ")")
        End If

        If (Filters.UseFilename = True) Then
            wc.Append(CreateWhereClauseLikeWithWildcard("FileName", "@filename", Filters.Filename, Filters.Wildcard))
            ' The wildcard characters are removed from the bound value because
            ' CreateWhereClauseLikeWithWildcard already supplies '%' in SQL. For example,
            ' "*report" with wildcard "*" binds "report" against "LIKE '%' + @filename".
            params.Add(New System.Data.SqlClient.SqlParameter("filename", Filters.Filename.Replace(Filters.Wildcard, String.Empty)))
        End If

        If (Filters.UseOwnerId = True) Then
            wc.Append(" AND OwnerId = @ownerid ")
            params.Add(New System.Data.SqlClient.SqlParameter("ownerid", Filters.OwnerId))
        End If

        If (Filters.UseDeletedDateRange = True) Then
            wc.Append(" AND DateDeleted BETWEEN @bdd AND @edd ")
            params.Add(New System.Data.SqlClient.SqlParameter("bdd", Filters.BeginDeletedDateRange))
            params.Add(New System.Data.SqlClient.SqlParameter("edd", Filters.EndDeletedDateRange))
        End If

        If (Filters.UseDescription = True) Then
            wc.Append(CreateWhereClauseLikeWithWildcard("Description", "@description", Filters.Description, Filters.Wildcard))
            ' Unlike the file name, the description is bound exactly as given, without removing
            ' Wildcard characters.
            params.Add(New System.Data.SqlClient.SqlParameter("description", Filters.Description))
        End If

        If (Filters.UseObjectName = True) Then
            wc.Append(CreateWhereClauseLikeWithWildcard("ObjectName", "@objectname", Filters.ObjectName, Filters.Wildcard))
            params.Add(New System.Data.SqlClient.SqlParameter("objectname", Filters.ObjectName))
        End If

        If (Filters.UseOwnerType = True) Then
            Dim sbOwnerTypes As New System.Text.StringBuilder
            For Each rv As String In Filters.OwnerType
                ' Parsing with the invariant culture and Integer style lets only signed whole
                ' numbers through. A non-numeric entry throws FormatException before any SQL is
                ' built, and an empty OwnerType list makes the later Substring(1) throw.
                ownerTypeValue = Integer.Parse(rv, System.Globalization.NumberStyles.Integer, _
                                               System.Globalization.CultureInfo.InvariantCulture)
                sbOwnerTypes.Append("," & ownerTypeValue.ToString(System.Globalization.CultureInfo.InvariantCulture))
            Next
            wc.Append(" AND OwnerType IN (" & sbOwnerTypes.ToString.Substring(1) & ")")
        End If

        If (Filters.UseRecordID = True) Then
            wc.Append(" AND (id = @RecordID) ")
            params.Add(New System.Data.SqlClient.SqlParameter("RecordID", Filters.RecordID))
        End If

        If (Filters.UseIsDeleted = True) Then
            ' The value of IsDeleted selects between "<> 0" and "= 0", so either deleted or live
            ' rows are returned. When UseIsDeleted is off, both are returned.
            wc.Append(" AND Deleted " & If(Filters.IsDeleted = True, " <> 0 ", " = 0 "))
        End If

        Dim limitOps As String = String.Empty
        If (Filters.UseLimitRestriction = True) Then
            ' LimitRestriction is concatenated into the text as TOP n, so it sits before the
            ' column list rather than being bound as a parameter.
            limitOps = " TOP " & Filters.LimitRestriction & " "
        End If

        ' Substring(4) removes " AND" from the first fragment and keeps its following space. For
        ' example, wc " AND OwnerId = @ownerid " gives "... WHERE  OwnerId = @ownerid ". With no
        ' enabled filters, wc is empty and no WHERE is added.
        Dim sql As String = "USE " & ServerConfiguration.DatabaseName & ";" & _
                            "SELECT " & limitOps & " * FROM tblSupplementals WITH (NOLOCK)" & _
                            (If(wc.Length > 0, " WHERE " & wc.ToString.Substring(4), String.Empty))

        If Filters.UseRecordID Then
            ' The record id placeholder is replaced by the integer's text, so this filter works
            ' without a parameter collection.
            sql = sql.Replace("@RecordID", Filters.RecordID.ToString)
        End If

        Return sql

    End Function

    ''' <summary>
    ''' Runs the filtered SELECT and returns every row mapped through LoadFromIDataReader. The
    ''' result is an empty list when nothing matches. The clause building matches
    ''' LoadSupplementalSql except for owner types, which are bound as parameters here instead of
    ''' being parsed into literals.
    ''' </summary>
    Public Shared Function LoadSupplementals(ByVal ServerConfiguration As IPSystem, _
                                             ByVal Filters As SupplementalDbFilter) _
                                             As System.Collections.Generic.List(Of Supplemental)

        Dim results As New System.Collections.Generic.List(Of Supplemental)
        Dim params As New System.Collections.Generic.List(Of System.Data.SqlClient.SqlParameter)
        ' Holds the SqlHelper context; it is typed Object because it is only passed back into
        ' SqlHelper.
        Dim co As Object = Nothing

        Dim wc As New System.Text.StringBuilder
        ' Numbers the owner type parameters so that each list entry gets its own distinct
        ' placeholder name.
        Dim ownerTypeIndex As Integer = 0

        If (Filters.ShouldUseCreatedDateRange = True) Then
            wc.Append(" AND DateCreated BETWEEN @bcd AND @ecd ")
            params.Add(New System.Data.SqlClient.SqlParameter("bcd", Filters.BeginCreatedDateRange))
            params.Add(New System.Data.SqlClient.SqlParameter("ecd", Filters.EndCreatedDateRange))
        End If

        If (Filters.UseFileType = True) Then
            Dim sbFileTypes As New System.Text.StringBuilder
            For Each ot As Supplemental.ObjectTypes In Filters.FileType
                sbFileTypes.Append("," & CType(ot, Integer))
            Next
            wc.Append(" AND ObjectType IN (" & sbFileTypes.ToString.Substring(1) & ")")
        End If

        If (Filters.UseFilename = True) Then
            wc.Append(CreateWhereClauseLikeWithWildcard("FileName", "@filename", Filters.Filename, Filters.Wildcard))
            params.Add(New System.Data.SqlClient.SqlParameter("filename", Filters.Filename.Replace(Filters.Wildcard, String.Empty)))
        End If

        If (Filters.UseOwnerId = True) Then
            wc.Append(" AND OwnerId = @ownerid ")
            params.Add(New System.Data.SqlClient.SqlParameter("ownerid", Filters.OwnerId))
        End If

        If (Filters.UseDeletedDateRange = True) Then
            wc.Append(" AND DateDeleted BETWEEN @bdd AND @edd ")
            params.Add(New System.Data.SqlClient.SqlParameter("bdd", Filters.BeginDeletedDateRange))
            params.Add(New System.Data.SqlClient.SqlParameter("edd", Filters.EndDeletedDateRange))
        End If

        If (Filters.UseDescription = True) Then
            wc.Append(CreateWhereClauseLikeWithWildcard("Description", "@description", Filters.Description, Filters.Wildcard))
            params.Add(New System.Data.SqlClient.SqlParameter("description", Filters.Description))
        End If

        If (Filters.UseObjectName = True) Then
            wc.Append(CreateWhereClauseLikeWithWildcard("ObjectName", "@objectname", Filters.ObjectName, Filters.Wildcard))
            params.Add(New System.Data.SqlClient.SqlParameter("objectname", Filters.ObjectName))
        End If

        If (Filters.UseOwnerType = True) Then
            Dim sbOwnerTypes As New System.Text.StringBuilder
            For Each rv As String In Filters.OwnerType
                ' For example, OwnerType {"3","7"} yields "IN (@ownertype0,@ownertype1)" with
                ' parameters bound to the strings "3" and "7".
                Dim ownerTypeParm As String = "ownertype" & ownerTypeIndex.ToString(System.Globalization.CultureInfo.InvariantCulture)
                sbOwnerTypes.Append(",@" & ownerTypeParm)
                params.Add(New System.Data.SqlClient.SqlParameter(ownerTypeParm, rv))
                ownerTypeIndex += 1
            Next
            wc.Append(" AND OwnerType IN (" & sbOwnerTypes.ToString.Substring(1) & ")")
        End If

        If (Filters.UseRecordID = True) Then
            wc.Append(" AND (id = @RecordID) ")
            params.Add(New System.Data.SqlClient.SqlParameter("RecordID", Filters.RecordID))
        End If

        If (Filters.UseIsDeleted = True) Then
            wc.Append(" AND Deleted " & If(Filters.IsDeleted = True, " <> 0 ", " = 0 "))
        End If

        Dim limitOps As String = String.Empty
        If (Filters.UseLimitRestriction = True) Then
            limitOps = " TOP " & Filters.LimitRestriction & " "
        End If

        ' The statement is the same as in LoadSupplementalSql, but the record id placeholder stays
        ' a bound parameter here.
        Dim sql As String = "USE " & ServerConfiguration.DatabaseName & ";" & _
                            "SELECT " & limitOps & " * FROM tblSupplementals WITH (NOLOCK)" & _
                            (If(wc.Length > 0, " WHERE " & wc.ToString.Substring(4), String.Empty))

        co = Nothing
        ' The connection string is built from the configured server alone. The database is chosen
        ' by the USE at the start of the statement.
        Dim connectionString As String = CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        co = SqlHelper.CreateContext(connectionString)
        ' Finally releases the context even when executing or reading throws. The Using block
        ' closes the reader before the context is destroyed.
        Try
            Using dR As System.Data.SqlClient.SqlDataReader = _
                SqlHelper.ExecuteReader(co, System.Data.CommandType.Text, sql, params.ToArray)
                ' Each Read advances one row; LoadFromIDataReader reads the current row's columns
                ' by name.
                Do While dR.Read = True
                    results.Add(LoadFromIDataReader(dR))
                Loop
            End Using
            Return results
        Finally
            If (co IsNot Nothing) Then
                SqlHelper.DestroyContext(co)
                co = Nothing
            End If
        End Try

    End Function

    ''' <summary>
    ''' Accepts only positive ids. Zero or a negative id throws InvalidOperationException with the
    ''' value in its message, before any connection is opened.
    ''' </summary>
    Public Shared Overloads Function Load(ByVal ServerConfiguration As IPSystem, _
                                          ByVal id As Integer) As Supplemental

        If id > 0 Then
            Return LoadFromId(ServerConfiguration, id)
        Else
            Throw New InvalidOperationException( _
            "Invalid supplemental object id provided to load supplemental object by id. Id value: " & id)
        End If

    End Function

    Private Shared Overloads Function LoadFromId(ByVal ServerConfiguration As IPSystem, _
                                                 ByVal id As Integer) As Supplemental

        Dim sGetAPISession As String = CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        Dim s As Supplemental = Nothing
        Dim omn As String = "USE " & ServerConfiguration.DatabaseName & ";SELECT * FROM tblSupplementals WITH (NOLOCK) WHERE id = @id"
        Dim co As Object = Nothing
        co = SqlHelper.CreateContext(sGetAPISession)

        Try
            Using dr As System.Data.SqlClient.SqlDataReader = _
                SqlHelper.ExecuteReader(co, System.Data.CommandType.Text, omn, _
                                        New System.Data.SqlClient.SqlParameter("id", id))
                ' The Boolean from Read is not checked, so an id with no matching row leaves the
                ' reader without a current row. The column reads in LoadFromIDataReader then throw
                ' instead of returning Nothing.
                dr.Read()
                s = LoadFromIDataReader(dr)
            End Using
        Finally
            ' The context is released whether the read succeeded or threw.
            If Not co Is Nothing Then
                SqlHelper.DestroyContext(co)
            End If
        End Try

        Return s

    End Function

    ''' <summary>
    ''' Maps the reader's current row to a new Supplemental by column name, so the reader must
    ''' already be positioned on a row. NULLs become defaults: dates become 1 January 1900,
    ''' DeletedBy, EmailFolder and AgentID become -1, other integers become 0, strings become empty,
    ''' and Booleans become False. The Md5 column fills Md5Hash.
    ''' </summary>
    Public Overloads Shared Function LoadFromIDataReader(ByVal rdr As System.Data.IDataReader) As Supplemental

        Dim s As New Supplemental
        s.DateCreated = DataConvert.ToDateTime(rdr("DateCreated"), New DateTime(1900, 1, 1))
        s.DateModified = DataConvert.ToDateTime(rdr("DateModified"), New DateTime(1900, 1, 1))
        s.Deleted = DataConvert.ToBoolean(rdr("Deleted"), False)
        s.DeletedBy = DataConvert.ToInt32(rdr("DeletedBy"), -1)
        s.Description = DataConvert.ToString(rdr("Description"), String.Empty)
        s.EmailFolder = DataConvert.ToInt32(rdr("EmailFolder"), -1)
        s.EmailUIDL = DataConvert.ToString(rdr("EmailUIDL"), String.Empty)
        s.FileName = DataConvert.ToString(rdr("FileName"), String.Empty)
        s.Md5Hash = DataConvert.ToString(rdr("Md5"), String.Empty)
        s.ObjectName = DataConvert.ToString(rdr("ObjectName"), String.Empty)
        s.ObjectType = DataConvert.ToInt32(rdr("ObjectType"), 0)
        s.OwnerID = DataConvert.ToInt32(rdr("OwnerID"), 0)
        s.OwnerType = DataConvert.ToInt32(rdr("OwnerType"), 0)
        ' A NULL binary key stays Nothing. Save writes NULL for both Nothing and an empty array,
        ' so an empty key comes back as Nothing.
        If Not IsDBNull(rdr("PrivateKey")) Then
            s.PrivateKey = CType(rdr("PrivateKey"), Byte())
        Else
            s.PrivateKey = Nothing
        End If
        s.RecordID = DataConvert.ToInt32(rdr("id"), 0)
        s.Workstation = DataConvert.ToString(rdr("Workstation"), String.Empty)
        s.Agentid = DataConvert.ToInt32(rdr("AgentID"), -1)
        s.IPAddress = DataConvert.ToString(rdr("ipaddress"), String.Empty)
        ' This flag keeps the difference between a NULL column and a stored false, since
        ' UpLoadComplete reads False for both.
        If IsDBNull(rdr("uploadcompleted")) Then
            s.UploadCompleteNull = True
        End If
        s.UpLoadComplete = DataConvert.ToBoolean(rdr("uploadcompleted"), False)
        ' RecordID is assigned a second time here, and this later assignment is the one kept, so a
        ' NULL id yields -1 rather than 0.
        s.RecordID = DataConvert.ToInt32(rdr("id"), -1)
        Return s

    End Function

    ''' <summary>
    ''' Writes obj to tblSupplementals and returns its record id. A positive RecordID updates that
    ''' row, and the update sets DateModified to the server's GETDATE(). If the update touches no
    ''' rows, the row is inserted with the same id under IDENTITY_INSERT. Otherwise a plain insert
    ''' runs, and the new identity is stored back into obj.RecordID. Each statement opens its own
    ''' connection from the connection string.
    ''' </summary>
    Public Overloads Shared Function Save(ByVal config As IPSystem, _
                                           ByVal obj As Supplemental) As Integer

        'Retrieve the list of parameters for the 
        'save / update / insert operation.
        Dim params As New List(Of System.Data.SqlClient.SqlParameter)
        params.Add(New System.Data.SqlClient.SqlParameter("@OwnerID", obj.OwnerID))
        params.Add(New System.Data.SqlClient.SqlParameter("@OwnerType", obj.OwnerType))
        params.Add(New System.Data.SqlClient.SqlParameter("@ObjectType", obj.ObjectType))
        params.Add(New System.Data.SqlClient.SqlParameter("@ObjectName", obj.ObjectName))
        params.Add(New System.Data.SqlClient.SqlParameter("@FileName", obj.FileName))
        params.Add(New System.Data.SqlClient.SqlParameter("@Description", obj.Description))
        params.Add(New System.Data.SqlClient.SqlParameter("@EmailFolder", obj.EmailFolder))
        params.Add(New System.Data.SqlClient.SqlParameter("@EmailUIDL", obj.EmailUIDL))
        ' The parameter is typed VarBinary up front so that DBNull binds as a binary NULL. Null
        ' and zero-length keys are both stored as NULL.
        Dim privateKeyParam As New System.Data.SqlClient.SqlParameter("@PrivateKey", System.Data.SqlDbType.VarBinary)
        If obj.PrivateKey IsNot Nothing AndAlso _
           obj.PrivateKey.Length > 0 Then
            privateKeyParam.Value = obj.PrivateKey
        Else
            privateKeyParam.Value = System.DBNull.Value
        End If
        params.Add(privateKeyParam)
        params.Add(New System.Data.SqlClient.SqlParameter("@Md5", obj.Md5Hash))
        params.Add(New System.Data.SqlClient.SqlParameter("@DateCreated", obj.DateCreated))
        params.Add(New System.Data.SqlClient.SqlParameter("@DateModified", obj.DateModified))
        params.Add(New System.Data.SqlClient.SqlParameter("@DeletedBy", obj.DeletedBy))
        params.Add(New System.Data.SqlClient.SqlParameter("@Deleted", obj.Deleted))
        params.Add(New System.Data.SqlClient.SqlParameter("@Workstation", obj.Workstation))
        params.Add(New System.Data.SqlClient.SqlParameter("@Agentid", obj.Agentid))
        params.Add(New System.Data.SqlClient.SqlParameter("@ipaddress", obj.IPAddress))
        params.Add(New System.Data.SqlClient.SqlParameter("@uploadcompleted", obj.UpLoadComplete))
        If obj.RecordID > 0 Then 'this is an update operation
            'specify the record id parameter for the update.
            params.Add(New System.Data.SqlClient.SqlParameter("@RecordID", obj.RecordID))
            'Perform the actual update.
            Dim err_code As Integer = SqlHelper.ExecuteNonQuery(CreateDBConnectionStringIP(config.DatabaseServer, ""), _
                            System.Data.CommandType.Text, _
                            "USE " & config.DatabaseName & "; " & _
                            "UPDATE tblSupplementals " & _
                            "SET " & _
                            "[OwnerID]=@OwnerID, " & _
                            "[OwnerType]=@OwnerType, " & _
                            "[ObjectType]=@ObjectType, " & _
                            "[ObjectName]=@ObjectName, " & _
                            "[FileName]=@FileName, " & _
                            "[Description]=@Description, " & _
                            "[EmailFolder]=@EmailFolder, " & _
                            "[EmailUIDL]=@EmailUIDL, " & _
                            "[PrivateKey]=@PrivateKey, " & _
                            "[Md5]=@Md5, " & _
                            "[DateCreated]=@DateCreated, " & _
                            "[DateModified]=GETDATE(), " & _
                            "[DeletedBy]=@DeletedBy, " & _
                            "[Deleted]=@Deleted," & _
                            "[Workstation]=@Workstation," & _
                            "[Agentid]=@Agentid," & _
                            "[ipaddress]=@ipaddress," & _
                            "[uploadcompleted]=@uploadcompleted " & _
                            "WHERE [id]=@RecordID;", params.ToArray)
            'Determine if any rows were updated.  
            If err_code < 1 Then
                'No rows were affected:  are we to assume the record no longer exists.  
                'Therefore insert the new record.
                SqlHelper.ExecuteScalar( _
                        CreateDBConnectionStringIP(config.DatabaseServer, ""), _
                            System.Data.CommandType.Text, _
                            "USE " & config.DatabaseName & "; " & _
                            "SET IDENTITY_INSERT tblSupplementals ON;" & _
                            "INSERT INTO tblSupplementals " & _
                            "([id], [OwnerID], [OwnerType], [ObjectType], [ObjectName], [FileName], [Description], [EmailFolder], [EmailUIDL], " & _
                            "[PrivateKey], [Md5], [DateCreated], [DateModified], [DeletedBy], [Deleted],[Workstation],[Agentid],[ipaddress],[uploadcompleted]) " & _
                            "VALUES (@RecordID, @OwnerID, @OwnerType, @ObjectType, @ObjectName, @FileName, @Description, @EmailFolder, @EmailUIDL, " & _
                            "@PrivateKey, @Md5, @DateCreated, @DateModified, @DeletedBy, @Deleted,@Workstation,@Agentid,@ipaddress,@uploadcompleted);" & _
                            "SET IDENTITY_INSERT tblSupplementals OFF;", params.ToArray)
            End If
        Else 'this is an insert operation
            ' The SELECT @@IDENTITY scalar is converted to Integer on assignment. The caller's
            ' Supplemental therefore carries the new id after Save returns.
            obj.RecordID = SqlHelper.ExecuteScalar( _
                            CreateDBConnectionStringIP(config.DatabaseServer, ""), _
                            System.Data.CommandType.Text, _
                            "USE " & config.DatabaseName & "; " & _
                            "INSERT INTO tblSupplementals " & _
                            "([OwnerID], [OwnerType], [ObjectType], [ObjectName], [FileName], [Description], [EmailFolder], [EmailUIDL], " & _
                            "[PrivateKey], [Md5], [DateCreated], [DateModified], [DeletedBy], [Deleted],[Workstation],[Agentid],[ipaddress],[uploadcompleted]) " & _
                            "VALUES (@OwnerID, @OwnerType, @ObjectType, @ObjectName, @FileName, @Description, @EmailFolder, @EmailUIDL, " & _
                            "@PrivateKey, @Md5, @DateCreated, @DateModified, @DeletedBy, @Deleted,@Workstation,@Agentid,@ipaddress,@uploadcompleted); " & _
                            "SELECT @@IDENTITY;", params.ToArray)
        End If
        ' For the update and fallback-insert paths this is the id the caller passed in. For a new
        ' row it is the identity just read back.
        Return obj.RecordID

    End Function

    ''' <summary>
    ''' Sends the same parameters and the same update, fallback identity insert, and plain insert
    ''' sequence as Save, returning the id the same way. Any change to the column list or SQL has to
    ''' be made in both methods to keep them in step.
    ''' </summary>
    Public Overloads Shared Function SaveOnly(ByVal config As IPSystem, _
                                           ByVal obj As Supplemental) As Integer

        'Retrieve the list of parameters for the 
        'save / update / insert operation.
        Dim params As New List(Of System.Data.SqlClient.SqlParameter)
        params.Add(New System.Data.SqlClient.SqlParameter("@OwnerID", obj.OwnerID))
        params.Add(New System.Data.SqlClient.SqlParameter("@OwnerType", obj.OwnerType))
        params.Add(New System.Data.SqlClient.SqlParameter("@ObjectType", obj.ObjectType))
        params.Add(New System.Data.SqlClient.SqlParameter("@ObjectName", obj.ObjectName))
        params.Add(New System.Data.SqlClient.SqlParameter("@FileName", obj.FileName))
        params.Add(New System.Data.SqlClient.SqlParameter("@Description", obj.Description))
        params.Add(New System.Data.SqlClient.SqlParameter("@EmailFolder", obj.EmailFolder))
        params.Add(New System.Data.SqlClient.SqlParameter("@EmailUIDL", obj.EmailUIDL))
        ' As in Save, the key is typed VarBinary, and a null or empty array is stored as NULL.
        Dim privateKeyParam As New System.Data.SqlClient.SqlParameter("@PrivateKey", System.Data.SqlDbType.VarBinary)
        If obj.PrivateKey IsNot Nothing AndAlso _
           obj.PrivateKey.Length > 0 Then
            privateKeyParam.Value = obj.PrivateKey
        Else
            privateKeyParam.Value = System.DBNull.Value
        End If
        params.Add(privateKeyParam)
        params.Add(New System.Data.SqlClient.SqlParameter("@Md5", obj.Md5Hash))
        params.Add(New System.Data.SqlClient.SqlParameter("@DateCreated", obj.DateCreated))
        params.Add(New System.Data.SqlClient.SqlParameter("@DateModified", obj.DateModified))
        params.Add(New System.Data.SqlClient.SqlParameter("@DeletedBy", obj.DeletedBy))
        params.Add(New System.Data.SqlClient.SqlParameter("@Deleted", obj.Deleted))
        params.Add(New System.Data.SqlClient.SqlParameter("@Workstation", obj.Workstation))
        params.Add(New System.Data.SqlClient.SqlParameter("@Agentid", obj.Agentid))
        params.Add(New System.Data.SqlClient.SqlParameter("@ipaddress", obj.IPAddress))
        params.Add(New System.Data.SqlClient.SqlParameter("@uploadcompleted", obj.UpLoadComplete))
        ' Only ids above zero take the update path; zero or a negative id always inserts a new
        ' row.
        If obj.RecordID > 0 Then 'this is an update operation
            'specify the record id parameter for the update.
            params.Add(New System.Data.SqlClient.SqlParameter("@RecordID", obj.RecordID))
            'Perform the actual update.
            Dim err_code As Integer = SqlHelper.ExecuteNonQuery(CreateDBConnectionStringIP(config.DatabaseServer, ""), _
                            System.Data.CommandType.Text, _
                            "USE " & config.DatabaseName & "; " & _
                            "UPDATE tblSupplementals " & _
                            "SET " & _
                            "[OwnerID]=@OwnerID, " & _
                            "[OwnerType]=@OwnerType, " & _
                            "[ObjectType]=@ObjectType, " & _
                            "[ObjectName]=@ObjectName, " & _
                            "[FileName]=@FileName, " & _
                            "[Description]=@Description, " & _
                            "[EmailFolder]=@EmailFolder, " & _
                            "[EmailUIDL]=@EmailUIDL, " & _
                            "[PrivateKey]=@PrivateKey, " & _
                            "[Md5]=@Md5, " & _
                            "[DateCreated]=@DateCreated, " & _
                            "[DateModified]=GETDATE(), " & _
                            "[DeletedBy]=@DeletedBy, " & _
                            "[Deleted]=@Deleted," & _
                            "[Workstation]=@Workstation," & _
                            "[Agentid]=@Agentid," & _
                            "[ipaddress]=@ipaddress," & _
                            "[uploadcompleted]=@uploadcompleted " & _
                            "WHERE [id]=@RecordID;", params.ToArray)
            'Determine if any rows were updated.  
            If err_code < 1 Then
                'No rows were affected:  are we to assume the record no longer exists.  
                'Therefore insert the new record.
                SqlHelper.ExecuteScalar( _
                        CreateDBConnectionStringIP(config.DatabaseServer, ""), _
                            System.Data.CommandType.Text, _
                            "USE " & config.DatabaseName & "; " & _
                            "SET IDENTITY_INSERT tblSupplementals ON;" & _
                            "INSERT INTO tblSupplementals " & _
                            "([id], [OwnerID], [OwnerType], [ObjectType], [ObjectName], [FileName], [Description], [EmailFolder], [EmailUIDL], " & _
                            "[PrivateKey], [Md5], [DateCreated], [DateModified], [DeletedBy], [Deleted],[Workstation],[Agentid],[ipaddress],[uploadcompleted]) " & _
                            "VALUES (@RecordID, @OwnerID, @OwnerType, @ObjectType, @ObjectName, @FileName, @Description, @EmailFolder, @EmailUIDL, " & _
                            "@PrivateKey, @Md5, @DateCreated, @DateModified, @DeletedBy, @Deleted,@Workstation,@Agentid,@ipaddress,@uploadcompleted);" & _
                            "SET IDENTITY_INSERT tblSupplementals OFF;", params.ToArray)
            End If
        Else 'this is an insert operation
            ' The new identity is written back into obj, so later calls on the same instance take
            ' the update path.
            obj.RecordID = SqlHelper.ExecuteScalar( _
                            CreateDBConnectionStringIP(config.DatabaseServer, ""), _
                            System.Data.CommandType.Text, _
                            "USE " & config.DatabaseName & "; " & _
                            "INSERT INTO tblSupplementals " & _
                            "([OwnerID], [OwnerType], [ObjectType], [ObjectName], [FileName], [Description], [EmailFolder], [EmailUIDL], " & _
                            "[PrivateKey], [Md5], [DateCreated], [DateModified], [DeletedBy], [Deleted],[Workstation],[Agentid],[ipaddress],[uploadcompleted]) " & _
                            "VALUES (@OwnerID, @OwnerType, @ObjectType, @ObjectName, @FileName, @Description, @EmailFolder, @EmailUIDL, " & _
                            "@PrivateKey, @Md5, @DateCreated, @DateModified, @DeletedBy, @Deleted,@Workstation,@Agentid,@ipaddress,@uploadcompleted); " & _
                            "SELECT @@IDENTITY;", params.ToArray)


        End If
        ' Returns the existing id after an update, or the newly assigned identity after an insert.
        Return obj.RecordID

    End Function


    ''' <summary>
    ''' Calls the stored procedure sp_AddPendingSyncRecord with the account, the unique id as text,
    ''' the supplemental's record id and its Deleted flag as the delete action. The connection
    ''' string comes from fixed arguments rather than config.DatabaseServer. s.RecordID must already
    ''' hold the saved id, so for new records this belongs after Save has returned.
    ''' </summary>
    Private Shared Sub UpdateSyncTable(ByVal config As IPSystem, ByVal s As Supplemental)
        Dim p As String = CreateDBConnectionStringIP("IPA1", "IPAdmin")
        Dim cmdType As System.Data.CommandType = CommandType.StoredProcedure
        Dim commandText As String = "sp_AddPendingSyncRecord"

        ' In Visual Basic the bound 3 declares four elements, indexes 0 through 3, one for each
        ' parameter below.
        Dim params(3) As System.Data.SqlClient.SqlParameter
        params(0) = New System.Data.SqlClient.SqlParameter("@accountId", config.AccountID)
        params(1) = New System.Data.SqlClient.SqlParameter("@uniqueId", config.UniqueID.ToString)
        params(2) = New System.Data.SqlClient.SqlParameter("@supplementalId", s.RecordID)
        params(3) = New System.Data.SqlClient.SqlParameter("@actionDelete", s.Deleted)

        ' The procedure's return value and affected-row count are not examined; errors surface
        ' only as exceptions from SqlHelper.
        SqlHelper.ExecuteNonQuery(p, cmdType, commandText, params)

    End Sub

#End Region

#Region " Delete "


#End Region

End Class
