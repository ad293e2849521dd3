' Shows company log memos in a grid, lets the user filter them by date range, company name and
' deleted state, soft-deletes a selected memo, and prints the filtered memos as an HTML report.
' The Load handler opens the one database connection kept in m_dbconn, which every query on the
' form reuses, and FormClosed closes it, so every query method here needs Load to have run first.
' GetSQLDataReader builds the single filtered query that both the grid refresh and the printed
' report read from, so both follow the same checkbox filters. Readers are closed after use because
' a SqlConnection allows only one open reader at a time.
Imports BusinessObjects.Common
Imports Telerik.WinControls.UI
Imports System.Text

Friend Class frmCoLog

    ''' <summary>
    ''' Created and opened in frmCoLog_Load and closed in frmCoLog_FormClosed; every command on this
    ''' form runs on this one connection.
    ''' </summary>
    Private m_dbconn As PRISATRO.Utilities.Database.PRISATRODatabase

    ''' <summary>
    ''' These texts are both the items of the memo-state combo and the values matched in
    ''' GetSQLDataReader's Select Case, so changing a constant keeps the two in step.
    ''' </summary>
    Const strShowAllMemos = "All Memo(s)"
    Const strShowActiveMemos = "Active Memo(s)"
    Const strShowDeletedMemos = "Deleted Memo(s)"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Makes this form a child of the main MDI window and makes sure that parent is shown.
        MdiParent = frmMain
        frmMain.Show()
    End Sub
    Public Sub LoadMethod()
        cmbSpecifics.Items.Clear()
        cmbSpecifics.Items.Add(strShowAllMemos)
        cmbSpecifics.Items.Add(strShowActiveMemos)
        cmbSpecifics.Items.Add(strShowDeletedMemos)
        ' All Memo(s) is the default; it is also index 0, which chkActivity_CheckedChanged
        ' restores when the state filter is turned off.
        cmbSpecifics.Text = strShowAllMemos

        Dim myReader As SqlClient.SqlDataReader = Nothing
        ' Distinct names of non-deleted companies; the company filter later compares the chosen
        ' name against CI.CoName.
        Dim myCmd As New SqlClient.SqlCommand("SELECT DISTINCT coName AS CompanyName FROM CompanyInfo WITH(NOLOCK) WHERE  companyInfo.Deleted = 0;", m_dbconn.Connection)
        myReader = myCmd.ExecuteReader
        While myReader.Read
            cmbCompany.Items.Add(myReader("CompanyName"))
        End While
        ' Closed before RefreshView runs its own query on the same connection.
        myReader.Close()

        RefreshView()
    End Sub
    Private Sub frmCoLog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The connection must be open before LoadMethod, which queries straight away.
        m_dbconn = New PRISATRO.Utilities.Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        m_dbconn.Connection.Open()

        rgvCompanyLog.GridElement.TableHeaderHeight = 18

        LoadMethod()

        'Set page size and location the same as the MDI form
        Me.Location = RPT_FORM_LOC
        Me.Size = GetReportFormSize(Me.Location)

    End Sub
    Private Sub RefreshView()
        ' Rows are cleared first, so a failed query leaves an empty grid rather than stale rows.
        Me.rgvCompanyLog.Rows.Clear()
        Try

            Dim rdr As SqlClient.SqlDataReader
            rdr = GetSQLDataReader()

            ' With AutoGenerateColumns off, LoadFrom fills the grid's existing columns instead of
            ' creating one for each result column.
            Me.rgvCompanyLog.MasterGridViewTemplate.AutoGenerateColumns = False
            Me.rgvCompanyLog.MasterGridViewTemplate.LoadFrom(rdr)

            rdr.Close()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show("Error encountered while refreshing contents of table. Error: " & ex.Message)
        End Try
    End Sub
    Public Function GetSQLDataReader() As SqlClient.SqlDataReader

        ' Records whether WHERE has been written yet, so each later filter knows whether to start
        ' with WHERE or join with AND.
        Dim bWhereCriteria As Boolean = False

        ' Clearing the preview here means both a refresh and a print reset the memo box.
        rtxtMemo.Text = ""

        ' The LEFT JOIN keeps log rows whose CompanyID has no CompanyInfo row; they get a null
        ' company name and are dropped when the company filter is on.
        Dim strSQL As New StringBuilder("Select CL.LogID, " & vbCrLf & _
               "CI.CoName as COMPANYNAME," & Chr(9) & vbCrLf & _
               "CL.CreateDate AS CREATEDATE, " & vbCrLf & _
               "(SELECT AGENTNAME FROM AGENTINFO WITH(NOLOCK) WHERE AGENTID = CL.CREATEUSER) AS CREATEUSERNAME," & Chr(9) & vbCrLf & _
               "CL.DELETEBIT AS IsDeleted, CL.CompanyMemo AS COMPANYMEMO " & vbCrLf & _
               "from CompanyLog AS CL WITH(NOLOCK) LEFT JOIN CompanyInfo AS CI WITH(NOLOCK) ON CL.CompanyID = CI.CompanyID")

        ' Example: with date and company both checked the text ends in WHERE CL.CreateDate >=
        ' @StartDate AND CL.CreateDate <= @EndDate AND CI.CoName = @CompanyName.
        If chkDate.Checked Then
            strSQL.Append(" WHERE CL.CreateDate >= @StartDate AND CL.CreateDate <= @EndDate")
            bWhereCriteria = True
        End If
        If chkCompany.Checked Then
            If bWhereCriteria Then
                strSQL.Append(" AND CI.CoName = @CompanyName")
            Else
                strSQL.Append(" WHERE CI.CoName = @CompanyName")
                bWhereCriteria = True
            End If
        End If
        If chkActivity.Checked Then
            If bWhereCriteria Then
                strSQL.Append(" AND ")
            Else
                strSQL.Append(" WHERE ")
                bWhereCriteria = True
            End If
            ' SelectedItem is one of the three constants added in LoadMethod; All Memo(s) still
            ' appends a condition so the WHERE or AND just written is never left without one.
            Select Case cmbSpecifics.SelectedItem.ToString()
                Case strShowActiveMemos
                    strSQL.Append("CL.DELETEBIT = 0")
                Case strShowAllMemos
                    strSQL.Append("(CL.DELETEBIT = 1 OR CL.DELETEBIT = 0)")
                Case strShowDeletedMemos
                    strSQL.Append("CL.DELETEBIT = 1")
            End Select
        End If

        'add values to params
        Dim myParam As SqlClient.SqlParameter
        Dim rdr As SqlClient.SqlDataReader = Nothing
        ' Parameters are added under the same checkbox tests that wrote their placeholders, so
        ' each placeholder in the text gets a value.
        Dim cmd As New SqlClient.SqlCommand(strSQL.ToString, m_dbconn.Connection)
        If chkDate.Checked Then
            ' The pickers are sent as short-date text (format d), so only the day part of each
            ' picker reaches the query.
            myParam = New SqlClient.SqlParameter("@StartDate", dtpckrFrom.Value.ToString("d"))
            cmd.Parameters.Add(myParam)
            myParam = New SqlClient.SqlParameter("@EndDate", dtpckrTo.Value.ToString("d"))
            cmd.Parameters.Add(myParam)
        End If
        If chkCompany.Checked Then
            myParam = New SqlClient.SqlParameter("@CompanyName", cmbCompany.SelectedItem.ToString())
            cmd.Parameters.Add(myParam)
        End If

        ' The caller owns the returned reader and must close it before another command runs on
        ' m_dbconn.
        rdr = cmd.ExecuteReader()
        Return rdr
    End Function
    ' Resets Filter to default values
    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        ' For each box that was checked, unchecking it fires its CheckedChanged handler, which
        ' disables the matching controls and, for company and state, resets the combo to index 0.
        chkCompany.Checked = False
        chkActivity.Checked = False
        chkDate.Checked = False
        dtpckrFrom.Value = LocalTime()
        dtpckrTo.Value = LocalTime()

        RefreshView()
    End Sub
    Private Sub chkDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDate.CheckedChanged
        EnableDateFilterControls(chkDate.Checked)
    End Sub
    Private Sub EnableDateFilterControls(ByVal bEnabled As Boolean)
        lblTo.Enabled = bEnabled
        dtpckrFrom.Enabled = bEnabled
        dtpckrTo.Enabled = bEnabled
    End Sub
    ''' <summary>
    ''' With the filter off, the combo is disabled and reset to its first company.
    ''' </summary>
    Private Sub chkCompany_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCompany.CheckedChanged
        cmbCompany.Enabled = chkCompany.Checked

        If chkCompany.Checked = False Then
            cmbCompany.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Writes the currently filtered memos to tempReport.html in the application folder and opens
    ''' it; the page's script calls window.print() when it loads.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor

        Dim rdr As SqlClient.SqlDataReader
        rdr = GetSQLDataReader()
        ' HasRows is tested before any file work, so an empty result only shows a message.
        If rdr.HasRows Then
            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\tempReport.html") Then
                System.IO.File.Delete(My.Application.Info.DirectoryPath & "\tempReport.html")
            End If
            Dim SW As System.IO.TextWriter = System.IO.File.CreateText(My.Application.Info.DirectoryPath & "\tempReport.html")
            Try
                SW.WriteLine("<HTML><HEAD>")
                SW.WriteLine("<TITLE>Company Logs and Underwriting Memos</TITLE>")
                SW.WriteLine("<STYLE>" & vbCrLf & _
                    "body {font-family:        Arial;}" & vbCrLf & _
                    "tr   {text-align:         left;" & vbCrLf & _
                    "      font-family:        Arial;" & vbCrLf & _
                    "      border-left:        solid 1px black;" & vbCrLf & _
                    "      border-right:       solid 1px black;}" & vbCrLf & _
                    "td.top{border-top:        solid 1px black;}" & vbCrLf & _
                    "td.btm{border-bottom:     solid 1px black;}" & vbCrLf & _
                    "td.left{border-left:     solid 1px black;}" & vbCrLf & _
                    "td.right{border-right:     solid 1px black;}" & vbCrLf & _
                    "</STYLE>")
                SW.WriteLine("</HEAD><BODY>")
                SW.WriteLine("<H1>Company Logs and Underwriting Memos</H1>")
                SW.WriteLine("<BR />")
                SW.WriteLine("<TABLE CELLPADDING=""4px"" CELLSPACING=""0"" WIDTH=""6.5in"">")
                Dim nCount As Integer = 0
                While rdr.Read()
                    ' A blank spacer row separates memos; nCount keeps it from appearing before
                    ' the first one.
                    If nCount > 0 Then
                        SW.WriteLine("<TR><TD COLSPAN=""2"">&nbsp;<BR />&nbsp;</TD></TR>")
                    End If
                    ' Each database value is HTML-encoded, so text such as a less-than sign in a
                    ' memo shows literally instead of being read as markup.
                    SW.WriteLine("<TR><TD WIDTH=""15%"" CLASS=""top left""><B>Posted Date:</B></TD><TD CLASS=""top right""><B>&nbsp;" & System.Net.WebUtility.HtmlEncode(rdr("CREATEDATE").ToString) & "</B></TD></TR>")
                    SW.WriteLine("<TR><TD CLASS=""left""><B>Posted By:</B></TD><TD CLASS=""right""><B>&nbsp;" & System.Net.WebUtility.HtmlEncode(rdr("CREATEUSERNAME").ToString) & "</B></TD></TR>")
                    SW.WriteLine("<TR><TD CLASS=""left""><B>Company:</B></TD><TD CLASS=""right""><B>&nbsp;" & System.Net.WebUtility.HtmlEncode(rdr("COMPANYNAME").ToString) & "</B></TD></TR>")
                    SW.WriteLine("<TR><TD CLASS=""btm left""><B>Memo:</B></TD><TD CLASS=""btm right""><B>&nbsp;</B></TD></TR>")
                    ' PRE keeps the memo's line breaks and spacing.
                    SW.WriteLine("<TR><TD CLASS=""btm left right"" COLSPAN=""2""><PRE>" & System.Net.WebUtility.HtmlEncode(rdr("COMPANYMEMO").ToString) & "</PRE></TD></TR>")
                    nCount += 1
                End While
                SW.WriteLine("</TABLE>")

                SW.Write("</BODY><SCRIPT LANGUAGE=""Javascript"">window.print();</SCRIPT></HTML>")
                SW.Flush()

            Catch ex As Exception
                Logging.Log(ex.ToString)
            Finally
                ' Closed in Finally so the file is released before it is opened below, even after
                ' a write error.
                SW.Close()
            End Try

            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\tempReport.html") Then
                OpenLocalFile("tempReport.html", "", ProcessWindowStyle.Normal)
            End If
        Else
            MessageBox.Show("No records.", "No records found.")
        End If
        ' Closed in both branches, since the reader was opened before the HasRows test.
        rdr.Close()
        Cursor = Cursors.Default
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' At least one row must be selected; only the first selected row is deleted.
        If (rgvCompanyLog.SelectedRows.Count < 1) Then
            MessageBox.Show("Please select an entry on the list to the right")
            Exit Sub
        End If
        If MessageBox.Show("Are you sure you want to delete this row?", "WARNING", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            Return
        End If
        Cursor = Cursors.WaitCursor

        ' A soft delete: the row stays in CompanyLog with DeleteBit set, so it still shows with no
        ' state filter and under Deleted Memo(s).
        Dim strSQL As String = "UPDATE companyLog SET DeleteBit = 1 WHERE LogID = @id;"
        Try
            Dim myCmd As New SqlClient.SqlCommand(strSQL, m_dbconn.Connection)
            ' The first cell of the selected row supplies the LogID.
            Dim myParam As New SqlClient.SqlParameter("@id", Me.rgvCompanyLog.SelectedRows(0).Cells(0).Value)
            myCmd.Parameters.Add(myParam)
            myCmd.ExecuteNonQuery()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show("Unable to delete the selected row.")
        End Try
        ' The grid is reloaded whether or not the update succeeded, so it shows what the database
        ' now holds.
        RefreshView()
        Cursor = Cursors.Default
    End Sub
    Private Sub chkActivity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkActivity.CheckedChanged
        cmbSpecifics.Enabled = chkActivity.Checked

        If chkActivity.Checked = False Then
            cmbSpecifics.SelectedIndex = 0
        End If
    End Sub
    Private Sub rgvCompanyLog_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgvCompanyLog.SelectionChanged

        ' With no selection there is nothing to preview, and SelectedRows(0) would fail.
        If (rgvCompanyLog.SelectedRows.Count = 0) Then
            Exit Sub
        End If

        Me.rtxtMemo.Text = Me.rgvCompanyLog.SelectedRows(0).Cells(4).Value.ToString()
    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' refresh view with the filters
        RefreshView()
    End Sub
    Private Sub frmCoLog_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Closes the connection opened in Load; errors are logged and reported instead of
            ' escaping the close handler.
            m_dbconn.CloseConnection()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show("Error encountered closing data connection for Company Logs. Please restart InsurancePro.")
        End Try
    End Sub
End Class
