' Loads report definitions and their filter parameters from the IPAdmin tables tblReports and
' tblReportParameters into IPReport objects, and saves them back. Both read paths, LoadReport and
' GetAllAvailableReports, load report rows into a DataTable and pass each row to FillReportFields.
' That method copies the columns and then runs a second query for the report's non-deleted
' parameters. Saving starts in InsertOrUpdateReport, which builds UPDATE or INSERT SQL by
' reflecting over properties marked with ColumnAttribute, then stamps the report id on each
' parameter and saves the parameters. The Flags string controls which rows the listing and date
' methods see: admin mode sees everything, testing mode hides deleted rows, and the default also
' hides in-testing rows, limited to rows whose AgencyGUID is null, Guid.Empty or the account's
' UniqueID.
Option Infer On

Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports System.Reflection

Public Class ReportPersistence

    ''' <summary>
    ''' Reads one tblReports row by id and builds the report from the first returned row. With no
    ''' matching row, Rows(0) throws, and the exception propagates after the Finally block destroys
    ''' the context.
    ''' </summary>
    Public Shared Function LoadReport(ID As Integer) As IPReport
        Dim LocalDT As New DataTable()
        Dim LocalRdr As SqlDataReader = Nothing
        Dim Context As Object = Nothing
        Dim ConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1", "")
        Dim QueryText As String = "USE IPAdmin;SELECT * FROM tblReports WITH (NOLOCK) WHERE id = @id"

        ' The context is created before the Try so the Finally block can release it on every exit
        ' path, including the early Return.
        Context = SqlHelper.CreateContext(ConnectionString)
        Try
            LocalRdr = SqlHelper.ExecuteReader(Context, CommandType.Text,
                                               QueryText, _
                                               New SqlParameter("id", ID))
            ' The DataTable copies every row before the reader is disposed, so the table stays
            ' usable after the Using block.
            Using LocalRdr
                LocalDT.Load(LocalRdr)
            End Using

            ' create report from first datarow
            Dim Report As New IPReport
            ' FillReportFields opens its own separate context for the parameter query, so two
            ' contexts are open at this point.
            FillReportFields(LocalDT.Rows(0), Report)
            Return Report
        Finally
            If Context IsNot Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try

    End Function

    ''' <summary>
    '''  Generate an IPReport object from a single datarow
    ''' </summary>
    ''' <param name="FilledDataRow">Datarow, expects a row from the tblReports table</param>
    ''' <returns>Unique instance of IPReport()</returns>
    Public Shared Function GenerateReportFromDataRow(FilledDataRow As DataRow) As IPReport
        Dim Report As New IPReport
        FillReportFields(FilledDataRow, Report)
        Return Report
    End Function

    ''' <summary>
    ''' Copies the row's columns into report, then loads the report's parameters. Any exception in
    ''' either step is caught: a missing column, a failed conversion or a query error all lead to
    ''' the same result. In that case Name is set to "NOT AVAILABLE" and no exception reaches the
    ''' caller. Fields assigned before the failure keep their new values, and later fields keep
    ''' whatever they held.
    ''' </summary>
    Public Shared Sub FillReportFields(FilledDataRow As DataRow, ByRef report As IPReport)
        Dim Context As Object = Nothing
        Dim ConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1", "")

        Context = SqlHelper.CreateContext(ConnectionString)
        Try

            ' ID is assigned first because the parameter query below binds report.ID.
            report.ID = CInt(FilledDataRow("ID"))
            report.Name = FilledDataRow("Name")
            report.SubType = FilledDataRow("SubType")
            report.Type = FilledDataRow("Type")
            report.SumText = FilledDataRow("SumText")
            report.Query = FilledDataRow("Query")
            report.XAxisField = FilledDataRow("XAxisField")
            report.XAxisType = FilledDataRow("XAxisType")
            report.YAxisField = FilledDataRow("YAxisField")
            report.YAxisType = FilledDataRow("YAxisType")
            report.XAxisFieldFriendlyName = FilledDataRow("XAxisFieldFriendlyName")
            report.YAxisFieldFriendlyName = FilledDataRow("YAxisFieldFriendlyName")
            report.ResultType = FilledDataRow("ReportResultType")
            report.HTMLReportTemplateURL = FilledDataRow("ReportTemplateURL")
            report.HTMLReportRowTemplateURL = FilledDataRow("ReportRowTemplateURL")
            report.ReportTitle = FilledDataRow("ReportTitle")
            report.SumFieldName = FilledDataRow("SumFieldName")
            report.ToolTipText = FilledDataRow("ToolTipText")
            report.Deleted = CBool(FilledDataRow("Deleted"))
            ' AgencyGUID is the only column read through DataConvert with a fallback value; every
            ' other column is assigned directly.
            report.AgencyUniqueID = DataConvert.ToString(FilledDataRow("AgencyGUID"), Guid.Empty.ToString)
            report.DateModified = FilledDataRow("DateModified")
            report.InTesting = FilledDataRow("InTesting")
            report.LocationClause = FilledDataRow("LocationClause")

            ' load parameters
            Dim tmpParams As New List(Of IPReportParameter)
            ' Only parameters with Deleted = 0 are loaded. A parameter saved with an empty
            ' WhereClause is marked deleted, so it disappears on the next load.
            Using RDR As SqlDataReader = SqlHelper.ExecuteReader(Context,
                                                       CommandType.Text,
                                                       "USE IPAdmin; SELECT * FROM tblReportParameters WITH (NOLOCK)" & _
                                                       " WHERE ReportID = @id AND Deleted = 0", _
                                                       New SqlParameter("id", report.ID))
                While RDR.Read
                    Dim tmp As New IPReportParameter
                    tmp.FieldName = RDR("FieldName")
                    tmp.ReportID = report.ID
                    tmp.ID = RDR("id")
                    tmp.TableName = RDR("TableName")
                    tmp.WhereClause = RDR("WhereClause")
                    tmpParams.Add(tmp)
                End While
            End Using
            ' Parameters is replaced with a new array, which is empty rather than Nothing when the
            ' report has no parameters.
            report.Parameters = tmpParams.ToArray

        Catch ex As Exception
            report.Name = "NOT AVAILABLE"
        Finally
            If Context IsNot Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Returns the newest DateModified among the reports the flags make visible. The filters match
    ''' GetAllAvailableReports, except that the ADMIN=0 override is not applied here.
    ''' </summary>
    Public Shared Function GetLastModifiedReportDate(Account As AccountInfo.c, Flags As String) As DateTime
        Dim QueryText As String
        Dim DateToCache As DateTime = Date.Now
        Dim ConnectionString As String
        QueryText = String.Empty

        ' get query base on the current flags
        If Globals.IsAdminMode(Flags) Then
            QueryText = "USE IPAdmin; SELECT TOP 1 DateModified FROM tblReports WITH (NOLOCK) ORDER BY DateModified DESC"
        ElseIf Globals.IsTestingMode(Flags) Then
            QueryText = "USE IPAdmin; SELECT TOP 1 DateModified FROM tblReports WITH (NOLOCK) WHERE Deleted = 0 AND (AgencyGUID IS NULL OR AgencyGUID = '00000000-0000-0000-0000-000000000000' OR AgencyGUID = @id) ORDER BY DateModified DESC"
        Else
            QueryText = "USE IPAdmin; SELECT TOP 1 DateModified FROM tblReports WITH (NOLOCK) WHERE Deleted = 0 AND InTesting = 0 AND (AgencyGUID IS NULL OR AgencyGUID = '00000000-0000-0000-0000-000000000000' OR AgencyGUID = @id) ORDER BY DateModified DESC"
        End If

        ConnectionString = Globals.CreateDBConnectionStringIP("IPA1", "")
        ' Account.UniqueID is bound to @id in every branch, even though the admin query never
        ' references it.
        DateToCache = CDate(SqlHelper.ExecuteScalar(ConnectionString, CommandType.Text, QueryText, New SqlParameter("id", Account.UniqueID)))
        Return DateToCache
    End Function

    ''' <summary>
    ''' Returns every report visible under the flags, in ascending id order, each with its
    ''' parameters loaded.
    ''' </summary>
    Public Shared Function GetAllAvailableReports(Account As AccountInfo.c, Flags As String) As IPReport()
        Dim Reports As New List(Of IPReport)
        Dim LocalDT As New DataTable
        Dim FilterText As String = String.Empty

        Dim Context As Object = Nothing
        Dim ConnectionString As String
        If Globals.IsAdminMode(Flags) Then
            FilterText = "USE IPAdmin; SELECT * FROM tblReports WITH (NOLOCK)"
        Else
            If Globals.IsTestingMode(Flags) Then
                FilterText = "USE IPAdmin; SELECT * FROM tblReports WITH (NOLOCK) WHERE Deleted = 0 AND (AgencyGUID IS NULL OR AgencyGUID = '00000000-0000-0000-0000-000000000000' OR AgencyGUID = @id)"
            Else
                FilterText = "USE IPAdmin; SELECT * FROM tblReports WITH (NOLOCK) WHERE Deleted = 0 AND InTesting = 0 AND (AgencyGUID IS NULL OR AgencyGUID = '00000000-0000-0000-0000-000000000000' OR AgencyGUID = @id)"
            End If
            ' A flag string equal to ADMIN=0, in any letter case, replaces the query chosen above
            ' with a fixed column list. That query always excludes in-testing rows, even in
            ' testing mode.
            If Flags.ToUpper = "ADMIN=0" Then
                FilterText = "USE IPAdmin; SELECT id, Type, SubType, Name, SumText, SumFieldName, Query, LocationClause, XAxisField, YAxisField, XAxisType, YAxisType, XAxisFieldFriendlyName, YAxisFieldFriendlyName, ReportResultType, ReportTemplateURL, ReportRowTemplateURL, ReportTitle, ToolTipText, AgencyGUID FROM tblReports WITH (NOLOCK) WHERE (Deleted = 0 AND InTesting = 0) AND (AgencyGUID IS NULL OR AgencyGUID = '00000000-0000-0000-0000-000000000000' OR AgencyGUID = @id)"
            End If
        End If
        ' The ORDER BY is appended after whichever query was chosen, so all variants sort the same
        ' way.
        FilterText &= " ORDER BY id"

        ConnectionString = Globals.CreateDBConnectionStringIP("IPA1", "")
        Context = SqlHelper.CreateContext(ConnectionString)
        Try
            Using LocalRDR As SqlDataReader = SqlHelper.ExecuteReader(Context, CommandType.Text, FilterText, New SqlParameter("id", Account.UniqueID))
                LocalDT.Load(LocalRDR)
            End Using

            For Each Row As DataRow In LocalDT.Rows
                ' Each row triggers its own parameter query and context, so listing 10 reports
                ' costs 11 database round trips.
                Reports.Add(GenerateReportFromDataRow(Row))
            Next
            Return Reports.ToArray
        Finally
            If Context IsNot Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function

    ''' <summary>
    ''' A positive ID means the existing row is updated; zero or a negative ID means a new row is
    ''' inserted. The columns written are the public properties carrying ColumnAttribute, excluding
    ''' ID. Attrib(0).Field serves as both the column name and the SQL parameter name.
    ''' </summary>
    Public Shared Function InsertOrUpdateReport(report As IPReport) As IPReport

        If report.ID > 0 Then
            ' write out update SQL
            Dim SqlText As New StringBuilder
            Dim Params As New List(Of SqlParameter)

            For Each PropertyInfo As PropertyInfo In report.GetType().GetProperties
                If PropertyInfo.Name <> "ID" Then
                    Dim Attrib() As ColumnAttribute = PropertyInfo.GetCustomAttributes(GetType(ColumnAttribute), False)
                    If Attrib.Count > 0 Then
                        ' Every assignment starts with a comma, and Substring(1) strips the first
                        ' one. For example, the properties Name and Query build ",Name =
                        ' @Name,Query = @Query", which becomes "Name = @Name,Query = @Query". If
                        ' no property carries the attribute, the builder is empty and Substring(1)
                        ' throws.
                        SqlText.AppendFormat(",{0} = @{0}", Attrib(0).Field)
                        Params.Add(New SqlParameter(Attrib(0).Field, PropertyInfo.GetValue(report, Nothing)))
                    End If
                End If
            Next
            Params.Add(New SqlParameter("id", report.ID))

            ' Run Update Query
            Try
                SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP("IPA1", ""),
                                          CommandType.Text,
                                          "USE IPAdmin;UPDATE tblReports SET " & SqlText.ToString.Substring(1) & " WHERE id = @id", _
                                          Params.ToArray)
            Catch ex As Exception
                Throw ex
            End Try

            ' update tblReportParameters
            For Each Parameter In report.Parameters
                ' Re-stamps each parameter with this report's id before saving, so parameters are
                ' always saved under this report.
                Parameter.ReportID = report.ID
            Next

        Else ' should this be an insert?
            Dim SqlText As New StringBuilder
            Dim ColumnText As New StringBuilder
            Dim Params As New List(Of SqlParameter)

            For Each PropertyInfo As PropertyInfo In report.GetType().GetProperties
                If PropertyInfo.Name <> "ID" Then
                    Dim Attrib() As ColumnAttribute = PropertyInfo.GetCustomAttributes(GetType(ColumnAttribute), False)
                    If Attrib.Count > 0 Then
                        SqlText.AppendFormat(",@{0}", Attrib(0).Field)
                        ColumnText.AppendFormat(",{0}", Attrib(0).Field)
                        Params.Add(New SqlParameter(Attrib(0).Field, PropertyInfo.GetValue(report, Nothing))) ' create parameter
                    End If
                End If
            Next
            ' The INSERT and SELECT @@IDENTITY run in one batch, so the scalar returned is the
            ' identity just generated. CInt converts it, and the result becomes the report's ID.
            report.ID = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP("IPA1", ""), _
                                                     CommandType.Text,
                                                     "USE IPAdmin;INSERT INTO tblReports (" &
                                                     ColumnText.ToString.Substring(1) & _
                                                     ") VALUES (" & SqlText.ToString.Substring(1) & _
                                                     ");SELECT @@IDENTITY;", Params.ToArray)) ' place inserted record id into report.id

            For Each Parameter In report.Parameters
                Parameter.ReportID = report.ID
                ' Setting ID to -1 forces every parameter to be inserted as a new row for the new
                ' report, even one that still carried an existing row's id.
                Parameter.ID = -1
            Next
        End If

        ' insert/update report params
        InsertOrUpdateReportParameters(report.Parameters)

        ' Returns the same instance it received, now carrying the generated or existing ID.
        Return report
    End Function

    ''' <summary>
    ''' Decides which parameters reach the database. Existing parameters are always saved, so
    ''' blanking a WhereClause can mark one deleted. New parameters are saved only when TableName is
    ''' non-blank and the trimmed FieldName and WhereClause each have at least two characters. For
    ''' example, a new parameter with FieldName "A" is skipped.
    ''' </summary>
    Private Shared Sub InsertOrUpdateReportParameters(Parameters As IPReportParameter())
        For Each Param In Parameters
            If Param.ID > 0 OrElse (Param.ID < 1 AndAlso Param.TableName.Trim.Length > 0 AndAlso Param.FieldName.Trim.Length > 1 AndAlso Param.WhereClause.Trim.Length > 1) Then
                InsertOrUpdateReportParameter(Param)
            End If
        Next
    End Sub

    Private Shared Sub InsertOrUpdateReportParameter(ByRef Parameter As IPReportParameter)
        Dim params As New List(Of SqlClient.SqlParameter)
        params.Add(New SqlParameter("ReportID", Parameter.ReportID)) ' always set this reportid
        params.Add(New SqlParameter("TableName", Parameter.TableName))
        params.Add(New SqlParameter("FieldName", Parameter.FieldName))
        params.Add(New SqlParameter("WhereClause", Parameter.WhereClause))
        ' Deleted is true only when WhereClause is empty. The check is not trimmed, so a clause of
        ' "  " stays active.
        params.Add(New SqlParameter("Deleted", Parameter.WhereClause.Length < 1))

        If Parameter.ID > 0 Then
            ' The ID parameter is added only for updates, because the INSERT statement does not
            ' reference @ID.
            params.Add(New SqlParameter("ID", Parameter.ID)) ' only here and above line is used on updates
            SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP("IPA1", ""), _
                                      CommandType.Text, "USE IPAdmin;UPDATE tblReportParameters SET ReportID = @ReportID, TableName = @TableName, FieldName = @FieldName, WhereClause = @WhereClause, Deleted = @Deleted WHERE ID = @ID", _
                                       params.ToArray)
        Else
            ' update the id by lookin it up
            Parameter.ID = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP("IPA1", ""), CommandType.Text, _
                                                        "USE IPAdmin;INSERT INTO tblReportParameters (ReportID, TableName, FieldName, WhereClause, Deleted) VALUES (@ReportID, @TableName, @FieldName, @WhereClause, @Deleted); SELECT @@IDENTITY;", _
                                                        params.ToArray))
        End If
    End Sub

    ''' <summary>
    ''' Returns the newest DateModified across all rows, including deleted and in-testing ones,
    ''' which matches the admin-mode branch of the other overload. The scalar result is converted to
    ''' DateTime implicitly.
    ''' </summary>
    Public Shared Function GetLastModifiedReportDate() As DateTime
        Return SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP("IPA1", ""), CommandType.Text, _
                                       "USE IPAdmin; SELECT TOP 1 DateModified FROM tblReports WITH (NOLOCK) ORDER BY DateModified DESC", _
                                       New SqlParameter() {})
    End Function
End Class
