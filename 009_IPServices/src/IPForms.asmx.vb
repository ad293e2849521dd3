' Exposes SOAP web methods over the IPForms database: listing forms, reporting the newest
' modification date, and adding, updating and deleting rows in tblForms, plus looking up, adding
' and updating rows in tblApplications. Every web method first passes its sec argument to
' AuthenticateWebCaller, then opens its own SqlConnection from CreateDBConnectionStringIP("IPA1",
' ""). No connection is shared between calls. The two query methods turn IPFormsCriteria pairs
' into a parameterized WHERE clause that fills the {0} slot of a stored query template.
' SaveNewForm, UpdateForm and DeleteForm also write or delete the form's file and mapping file on
' disk, keeping those steps ordered around the database work.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO
Imports System.Data.Common
Imports System.Security

<WebService(Namespace:="http://www.forms-service.example/ipforms")> _
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class IPForms
    Inherits System.Web.Services.WebService

    ''' <summary>
    ''' {0} receives either an empty string or a WHERE clause of ANDed parameterized conditions.
    ''' WITH (NOLOCK) reads without taking shared locks, so rows from uncommitted writes can appear
    ''' in results.
    ''' </summary>
    Dim strBaseQuery As String = "USE IPForms;SELECT id, FormName, FormFilename, CreationDate, ApplicationID, Mapped, LastModifiedDate, FormDescription, FormType, Active, Misc1, Misc2, Misc3, FormURL FROM tblForms WITH (NOLOCK) {0}"
    ''' <summary>
    ''' Uses the same {0} slot as strBaseQuery. TOP 1 combined with descending order on
    ''' LastModifiedDate yields only the newest modification date among matching rows.
    ''' </summary>
    Dim strLatestUpdateQuery As String = "USE IPForms;SELECT TOP 1 LastModifiedDate FROM tblForms WITH (NOLOCK) {0} ORDER BY LastModifiedDate DESC"
    ''' <summary>
    ''' Prefix for FormURL when SaveNewForm receives an empty one. The form's relative path is
    ''' appended with its backslashes turned into forward slashes.
    ''' </summary>
    Dim strBaseFormURL As String = "http://www.downloads.example/downloads/forms/"

#Region " IP 3.3 "

    ''' <summary>
    ''' Returns matching forms as an array, or Nothing if connecting, building or executing the
    ''' query throws. Rows become IPForm objects in CreateFormsList after the Try, so an error while
    ''' reading rows is not caught here.
    ''' </summary>
    <WebMethod()> _
    Public Function GetFormsList(sec As Guid, criteria As IPFormsCriteria()) As IPForm()

        AuthenticateWebCaller(sec)

        ' The clause starts as "WHERE " (6 characters), and each recognised key appends "condition
        ' AND ". The trailing text is trimmed once the loop ends.
        Dim strCriteriaClause As New StringBuilder("WHERE ", 500)
        Dim cn As SqlConnection = Nothing
        Dim cmd As SqlCommand = Nothing
        Dim dbrdr As SqlDataReader = Nothing
        Dim c As IPFormsCriteria

        Try


            cn = New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            cn.Open()
            cmd = cn.CreateCommand

            ' Keys are matched case-insensitively through ToUpper. Unrecognised keys are skipped
            ' silently, so criteria made only of unknown keys behave like no criteria. Each value
            ' goes in as a SqlParameter and is never spliced into the SQL text.
            For Each c In criteria
                Select Case c.Key.ToUpper()
                    Case "APPLICATIONID"
                        strCriteriaClause.Append("ApplicationID = @appid AND ")
                        cmd.Parameters.Add(New SqlParameter("appid", c.Value))
                    Case "FORMID"
                        strCriteriaClause.Append("id = @frmid AND ")
                        cmd.Parameters.Add(New SqlParameter("frmid", c.Value))
                    Case "FORMNAME"
                        strCriteriaClause.Append("FormName = @frmname AND ")
                        cmd.Parameters.Add(New SqlParameter("frmname", c.Value))
                    Case "MAPPED"
                        strCriteriaClause.Append("Mapped = @mpd AND ")
                        cmd.Parameters.Add(New SqlParameter("mpd", c.Value))
                    Case "FORMTYPE"
                        strCriteriaClause.Append("FormType = @frmtype AND ")
                        cmd.Parameters.Add(New SqlParameter("frmtype", c.Value))
                    Case "FORMACTIVE"
                        strCriteriaClause.Append("Active = @actv AND ")
                        cmd.Parameters.Add(New SqlParameter("actv", c.Value))
                    Case "MISC1"
                        strCriteriaClause.Append("Misc1 = @m1 AND ")
                        cmd.Parameters.Add(New SqlParameter("m1", c.Value))
                    Case "MISC2"
                        strCriteriaClause.Append("Misc2 = @m2 AND ")
                        cmd.Parameters.Add(New SqlParameter("m2", c.Value))
                    Case "MISC3"
                        strCriteriaClause.Append("Misc3 = @m3 AND ")
                        cmd.Parameters.Add(New SqlParameter("m3", c.Value))
                End Select
            Next

            ' Example: one ApplicationID criterion gives "WHERE ApplicationID = @appid AND ",
            ' which ends in "D ", so dropping 5 characters removes " AND ". With no criteria the
            ' clause is just "WHERE ", and dropping all 6 leaves an empty string, so every row in
            ' tblForms is returned.
            If strCriteriaClause.ToString().EndsWith("D ") Then
                cmd.CommandText = String.Format(strBaseQuery, strCriteriaClause.ToString().Substring(0, strCriteriaClause.Length - 5))
            Else
                cmd.CommandText = String.Format(strBaseQuery, strCriteriaClause.ToString().Substring(0, strCriteriaClause.Length - 6))
            End If

            ' The reader stays open past the Try so CreateFormsList can consume it. Reader and
            ' connection are closed only after the list is built.
            dbrdr = cmd.ExecuteReader()
        Catch ex As Exception
            If Not dbrdr Is Nothing Then
                dbrdr.Close()
            End If
            If Not cn Is Nothing AndAlso Not cn.State = ConnectionState.Closed Then
                cn.Close()
            End If
            Return Nothing
        End Try

        Dim lstForms As List(Of IPForm) = CreateFormsList(dbrdr)

        If Not dbrdr Is Nothing Then
            dbrdr.Close()
        End If

        If Not cn Is Nothing AndAlso Not cn.State = ConnectionState.Closed Then
            cn.Close()
        End If

        Return lstForms.ToArray()
    End Function

    ''' <summary>
    ''' Returns the newest LastModifiedDate among forms matching the same criteria keys that
    ''' GetFormsList accepts. Any exception yields Date.MinValue, so that value also stands for
    ''' failure.
    ''' </summary>
    <WebMethod()> _
    Public Function GetLastDateTimeUpdated(sec As Guid, criteria As IPFormsCriteria()) As Date

        AuthenticateWebCaller(sec)

        Dim strCriteriaClause As New StringBuilder("WHERE ", 500)
        Dim cn As SqlConnection = Nothing
        Dim cmd As SqlCommand = Nothing
        Dim newDate As Date = Nothing
        Dim c As IPFormsCriteria

        Try


            cn = New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            cn.Open()
            cmd = cn.CreateCommand

            For Each c In criteria
                Select Case c.Key.ToUpper()
                    Case "APPLICATIONID"
                        strCriteriaClause.Append("ApplicationID = @appid AND ")
                        cmd.Parameters.Add(New SqlParameter("appid", c.Value))
                    Case "FORMID"
                        strCriteriaClause.Append("id = @frmid AND ")
                        cmd.Parameters.Add(New SqlParameter("frmid", c.Value))
                    Case "FORMNAME"
                        strCriteriaClause.Append("FormName = @frmname AND ")
                        cmd.Parameters.Add(New SqlParameter("frmname", c.Value))
                    Case "MAPPED"
                        strCriteriaClause.Append("Mapped = @mpd AND ")
                        cmd.Parameters.Add(New SqlParameter("mpd", c.Value))
                    Case "FORMTYPE"
                        strCriteriaClause.Append("FormType = @frmtype AND ")
                        cmd.Parameters.Add(New SqlParameter("frmtype", c.Value))
                    Case "FORMACTIVE"
                        strCriteriaClause.Append("Active = @actv AND ")
                        cmd.Parameters.Add(New SqlParameter("actv", c.Value))
                    Case "MISC1"
                        strCriteriaClause.Append("Misc1 = @m1 AND ")
                        cmd.Parameters.Add(New SqlParameter("m1", c.Value))
                    Case "MISC2"
                        strCriteriaClause.Append("Misc2 = @m2 AND ")
                        cmd.Parameters.Add(New SqlParameter("m2", c.Value))
                    Case "MISC3"
                        strCriteriaClause.Append("Misc3 = @m3 AND ")
                        cmd.Parameters.Add(New SqlParameter("m3", c.Value))
                End Select
            Next

            ' Same trimming as GetFormsList: removing 5 characters drops a trailing " AND ", and
            ' removing 6 drops a bare "WHERE ".
            If strCriteriaClause.ToString().EndsWith("D ") Then
                cmd.CommandText = String.Format(strLatestUpdateQuery, strCriteriaClause.ToString().Substring(0, strCriteriaClause.Length - 5))
            Else
                cmd.CommandText = String.Format(strLatestUpdateQuery, strCriteriaClause.ToString().Substring(0, strCriteriaClause.Length - 6))
            End If

            ' ExecuteScalar returns the first column of the single TOP 1 row. A value that cannot
            ' convert to Date throws, and the Catch turns that into Date.MinValue.
            newDate = CType(cmd.ExecuteScalar(), Date)

            Return newDate
        Catch ex As Exception
            Return Date.MinValue
        Finally
            ' Runs after the Return in the Try and after the one in the Catch, so the connection
            ' is closed on every path that opened it.
            If Not cn Is Nothing AndAlso Not cn.State = ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Reads forward to the end of the reader, building one IPForm per row through IPForm's reader
    ''' constructor, and leaves the reader open for the caller to close. An empty result gives an
    ''' empty list, not Nothing.
    ''' </summary>
    Private Function CreateFormsList(ByRef dbrdr As SqlDataReader) As List(Of IPForm)
        Dim lstForms As New List(Of IPForm)

        Do While dbrdr.Read()
            lstForms.Add(New IPForm(dbrdr))
        Loop

        Return lstForms

    End Function

    ''' <summary>
    ''' Returns the IPA1ConnectionString application setting. The web methods in this class obtain
    ''' their connection strings from CreateDBConnectionStringIP.
    ''' </summary>
    Private Function BuildConnectionString() As String
        Return My.Settings.IPA1ConnectionString
    End Function

    ''' <summary>
    ''' Validates the input, writes the form file and an optional mapping file, fills a default
    ''' FormURL, then inserts the tblForms row in a transaction. Returns frm carrying its new id.
    ''' Every failure reaches the caller as a thrown Exception.
    ''' </summary>
    <WebMethod()> _
        Public Function SaveNewForm(sec As Guid, frm As IPForm, binData() As Byte, strTransform As String) As IPForm

        AuthenticateWebCaller(sec)

        ' Application id, name and non-empty file bytes are checked before anything is written, so
        ' a rejected call leaves no files or rows behind.
        If frm.ApplicationID = Guid.Empty Then
            Throw New Exception("Application ID cannot be blank")
        End If

        If String.IsNullOrEmpty(frm.Name) Then
            Throw New Exception("Form name cannot be empty or null")
        End If

        If binData Is Nothing OrElse binData.Length <= 0 Then
            Throw New Exception("Form data provided is blank or null")
        End If


        Dim cn As SqlConnection = Nothing
        Dim cmd As SqlCommand = Nothing
        Dim tran As SqlTransaction = Nothing

        Dim filetype As String = frm.Type
        ' Gives the stored file a fresh GUID-based name with the form's Type as its extension, so
        ' Type "pdf" yields a name ending in ".pdf". The UNC paths used below are read after this
        ' assignment.
        frm.Filename = Guid.NewGuid.ToString & "." & filetype

        Try
            ' Create Directory

            IO.Directory.CreateDirectory(Path.GetDirectoryName(frm.UNCFilename))

            ' WriteAllBytes overwrites any existing file at that path. Any I/O failure is rethrown
            ' with the target path appended to the message.
            IO.File.WriteAllBytes(frm.UNCFilename, binData)
        Catch ex As Exception
            Throw New Exception(ex.Message & " Trying to save file " & frm.UNCFilename)
        End Try

        ' The mapping file is written only for mapped forms. If that write fails, the form file
        ' just written is deleted so no lone form file remains.
        If frm.Mapped Then
            Try
                IO.File.WriteAllText(frm.UNCMapping, strTransform)
            Catch ex As Exception
                IO.File.Delete(frm.UNCFilename)
                Throw New Exception(ex.Message & " Trying to save file " & frm.UNCMapping)
            End Try
        End If

        ' Example: an empty FormURL with a relative filename of "app\f.pdf" becomes strBaseFormURL
        ' followed by "app/f.pdf".
        If frm.FormURL.Length < 1 Then
            frm.FormURL = strBaseFormURL + frm.RelativeFilename.Replace("\", "/")
        End If

        Try

            cn = New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            cn.Open()

            ' SELECT @@IDENTITY in the same batch returns the identity value generated by this
            ' insert, which ExecuteScalar then reads as the new form id.
            cmd = New SqlCommand("USE IPForms;INSERT INTO tblForms (FormName,FormFilename,FormType,Mapped,ApplicationID,FormDescription, Misc1, Misc2, Misc3, FormURL) " & _
                                 "VALUES (@frmname, @flname, @frmtype, @mpd, @appid, @desc, @m1, @m2, @m3, @formurl); SELECT @@IDENTITY")
            cmd.Connection = cn

            ' The command must carry the transaction, because SqlClient rejects commands run on a
            ' connection that has a pending local transaction unless they are enlisted in it.
            tran = cn.BeginTransaction()
            cmd.Transaction = tran

            cmd.Parameters.Add(New SqlParameter("frmname", frm.Name))
            cmd.Parameters.Add(New SqlParameter("flname", frm.RelativeFilename))
            cmd.Parameters.Add(New SqlParameter("frmtype", frm.Type))
            cmd.Parameters.Add(New SqlParameter("mpd", frm.Mapped))
            cmd.Parameters.Add(New SqlParameter("appid", frm.ApplicationID))
            cmd.Parameters.Add(New SqlParameter("desc", frm.Description))
            cmd.Parameters.Add(New SqlParameter("m1", frm.Misc1))
            cmd.Parameters.Add(New SqlParameter("m2", frm.Misc2))
            cmd.Parameters.Add(New SqlParameter("m3", frm.Misc3))

            cmd.Parameters.Add(New SqlParameter("formurl", frm.FormURL))

            ' The id is set on frm before Commit. If Commit throws, the Catch still deletes the
            ' files and rolls back.
            frm.id = CType(cmd.ExecuteScalar(), Integer)
            'return form to caller 

            tran.Commit()

        Catch ex As Exception
            ' dispose of file 

            IO.File.Delete(frm.UNCFilename)
            ' The mapping file is deleted only when a transform string was supplied.
            If Not String.IsNullOrEmpty(strTransform) Then
                IO.File.Delete(frm.UNCMapping)
            End If
            ' Rolling back undoes the insert, so the table does not list files that were just
            ' deleted.
            If Not tran Is Nothing Then
                tran.Rollback()
                tran.Dispose()
            End If
            If Not cn Is Nothing Then
                cn.Close()
            End If
            ' The original exception is kept as the inner exception beneath a message naming the
            ' form.
            Throw New Exception("Trying to save " & frm.Name, ex)
        End Try

        ' Reached only after a successful commit. The Catch closes the connection itself before
        ' rethrowing, so cleanup here covers only the success path.
        cmd.Dispose()
        cn.Close()
        cn.Dispose()

        Return frm
    End Function

    ''' <summary>
    ''' Overwrites a form's editable columns by id and stamps LastModifiedDate with the server's
    ''' GetDate(), the value GetLastDateTimeUpdated reports. FormFilename is not changed.
    ''' </summary>
    <WebMethod()> _
        Public Sub UpdateForm(sec As Guid, frm As IPForm, strTransform As String)

        AuthenticateWebCaller(sec)

        Dim cn As SqlConnection = Nothing
        Dim cmd As SqlCommand = Nothing
        Dim tran As SqlTransaction = Nothing

        ' Every parameter value comes from this copy, made through IPForm's copy constructor,
        ' while the file paths are still read from frm.
        Dim f As New IPForm(frm) ' Copy Form Object. 

        ' The mapping file is written before the database update and stays written if the update
        ' fails. An empty or null transform leaves any existing mapping file untouched.
        If Not String.IsNullOrEmpty(strTransform) Then
            Try
                IO.File.WriteAllText(frm.UNCMapping, strTransform)
            Catch ex As Exception
                Throw New Exception("Failed trying to save file " & frm.UNCMapping, ex)
            End Try
        End If

        Try
            cn = New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            cn.Open()

            cmd = New SqlCommand()
            cmd.Connection = cn
            cmd.CommandText = "USE IPForms; UPDATE tblForms SET Active = @status, " & _
                                                                "FormName = @frmname, " & _
                                                                "ApplicationID = @appid," & _
                                                                "FormType = @frmtype, " & _
                                                                "FormDescription = @desc, " & _
                                                                "Mapped = @mpd, " & _
                                                                "Misc1=@m1," & _
                                                                "Misc2=@m2," & _
                                                                "Misc3=@m3, FormURL=@formurl, " & _
                                                                "LastModifiedDate = GetDate() " & _
                              "WHERE id = @frm"
            cmd.Parameters.Add(New SqlParameter("status", f.Active))
            cmd.Parameters.Add(New SqlParameter("frmname", f.Name))
            cmd.Parameters.Add(New SqlParameter("appid", f.ApplicationID))
            cmd.Parameters.Add(New SqlParameter("frmtype", f.Type))
            cmd.Parameters.Add(New SqlParameter("desc", f.Description))
            cmd.Parameters.Add(New SqlParameter("mpd", f.Mapped))
            cmd.Parameters.Add(New SqlParameter("m1", f.Misc1))
            cmd.Parameters.Add(New SqlParameter("m2", f.Misc2))
            cmd.Parameters.Add(New SqlParameter("m3", f.Misc3))
            cmd.Parameters.Add(New SqlParameter("frm", f.id))
            cmd.Parameters.Add(New SqlParameter("formurl", f.FormURL))


            ' An id with no matching row is not an error here; ExecuteNonQuery simply affects zero
            ' rows.
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            cn.Close()
            cn.Dispose()
        Catch ex As Exception
            ' Command and connection are released before rethrowing, so the caller sees one
            ' wrapped Exception whichever step failed.
            If Not cmd Is Nothing Then cmd.Dispose()
            If Not cn Is Nothing Then
                cn.Close()
                cn.Dispose()
            End If
            Throw New Exception("Failed trying to update database", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the tblApplications id for an application name. The first column of the first
    ''' matching row is cast to Guid, and any failure is rethrown wrapped.
    ''' </summary>
    <WebMethod()> _
        Public Function GetAppIDFromAppName(sec As Guid, strApplication As String) As Guid
        AuthenticateWebCaller(sec)

        Dim appGuid As Guid = Guid.Empty

        Try

            ' The Using blocks dispose the command and connection even when ExecuteScalar or the
            ' cast throws. The explicit Dispose and Close calls inside repeat that work.
            Using cn As New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
                cn.Open()
                Using oCmd As New SqlCommand("USE IPForms; SELECT id FROM tblApplications WITH (NOLOCK) WHERE ApplicationName = @appname")
                    oCmd.Connection = cn
                    oCmd.Parameters.Add(New SqlParameter("appname", strApplication))
                    Dim o As Object = oCmd.ExecuteScalar()
                    appGuid = CType(o, Guid)
                    oCmd.Dispose()
                End Using
                cn.Close()
                cn.Dispose()
            End Using
        Catch ex As Exception
            Throw New Exception("Failed to acquire form name", ex)
        End Try


        Return appGuid

    End Function

    ''' <summary>
    ''' Reverse of GetAppIDFromAppName. When no row matches, ExecuteScalar returns Nothing, so the
    ''' function returns Nothing rather than String.Empty.
    ''' </summary>
    Private Function GetAppNameFromAppID(ByVal guidAppID As Guid) As String
        Dim strAppName As String = String.Empty

        Try

            Using cn As New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
                cn.Open()
                Using oCmd As New SqlCommand("USE IPForms; SELECT ApplicationName FROM tblApplications WITH (NOLOCK) WHERE id = @appid")
                    oCmd.Connection = cn
                    oCmd.Parameters.Add(New SqlParameter("appid", guidAppID))
                    strAppName = CType(oCmd.ExecuteScalar(), String)
                    oCmd.Dispose()
                End Using
                cn.Close()
                cn.Dispose()
            End Using
        Catch ex As Exception
            Throw New Exception("Failed to acquire application name", ex)
        End Try

        Return strAppName
    End Function

    ''' <summary>
    ''' Renames an application and sets its Active flag by id, rejecting Guid.Empty before
    ''' connecting. Exceptions pass through unwrapped, but the Using blocks still close the
    ''' connection.
    ''' </summary>
    <WebMethod()>
    Public Sub UpdateApplication(sec As Guid, guidAppID As Guid, Name As String, Active As Boolean)
        AuthenticateWebCaller(sec)

        If guidAppID = Guid.Empty Then
            Throw New Exception("Must provide form id")
        End If

        Using cn As New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            cn.Open()
            Using cmd As New SqlCommand("USE IPForms; UPDATE tblApplications SET Active = @actv, ApplicationName = @appname WHERE id = @appid")
                cmd.Connection = cn
                cmd.Parameters.Add(New SqlParameter("appname", Name))
                cmd.Parameters.Add(New SqlParameter("actv", Active))
                cmd.Parameters.Add(New SqlParameter("appid", guidAppID))

                cmd.ExecuteNonQuery()
                cmd.Dispose()

            End Using
            cn.Close()
            cn.Dispose()
        End Using

    End Sub

    <WebMethod()> _
        Public Function AddApplication(sec As Guid, strApplicationName As String) As Guid
        AuthenticateWebCaller(sec)
        If String.IsNullOrEmpty(strApplicationName) Then
            Throw New Exception("Must provide an application name")
        End If

        Dim cn As SqlConnection = Nothing
        Dim cmd As SqlCommand = Nothing

        cn = New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
        cn.Open()

        cmd = New SqlCommand("USE IPForms; INSERT INTO tblApplications (ApplicationName, Active) VALUES (@appname, 1);SELECT @@IDENTITY;")
        cmd.Connection = cn
        cmd.Parameters.Add(New SqlParameter("appname", strApplicationName))

        Dim guidAppID As Guid = CType(cmd.ExecuteScalar(), Guid)

        cmd.Dispose()
        cn.Close()
        cn.Dispose()

        Return guidAppID
    End Function


    ''' <summary>
    ''' Deletes the tblForms row for frm's id first. Then, only when strTransform has text, it
    ''' deletes the form file, so a failure on the file step comes after the row is already gone.
    ''' </summary>
    <WebMethod()> _
    Public Sub DeleteForm(sec As Guid, frm As IPForm, strTransform As String)
        AuthenticateWebCaller(sec)

        Dim cn As SqlConnection = Nothing
        Dim cmd As SqlCommand = Nothing
        Dim tran As SqlTransaction = Nothing

        Dim f As New IPForm(frm) ' Copy Form Object. 

        Try
            cn = New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            cn.Open()

            cmd = New SqlCommand()
            cmd.Connection = cn
            cmd.CommandText = "USE IPForms; Delete tblForms WHERE id = @frm"

            cmd.Parameters.Add(New SqlParameter("frm", f.id))
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            cn.Close()
            cn.Dispose()
        Catch ex As Exception
            If Not cmd Is Nothing Then cmd.Dispose()
            If Not cn Is Nothing Then
                cn.Close()
                cn.Dispose()
            End If
            Throw New Exception("Failed trying to update database", ex)
        End Try

        If Not String.IsNullOrEmpty(strTransform) Then

            Try
                ' The Exists check turns an already missing file into a no-op instead of an error.
                If IO.File.Exists(frm.UNCFilename) Then
                    IO.File.Delete(frm.UNCFilename)
                End If
            Catch ex As Exception
                Throw New Exception("Failed trying to delete file " & frm.UNCMapping, ex)
            End Try
        End If

    End Sub

#End Region

End Class
