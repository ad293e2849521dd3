' A client-selection form that gathers clients into a checked list and then prints mailing labels
' for the checked ones. There are three ways to fill the list: an event date or birthday-month
' filter, a name/policy search, and a grid of custom query rows. In each list row, Tag holds the
' clientID, and m_HashListed is keyed by that same clientID so a client is listed only once,
' however many searches add it. Label printing reads its layout from the label text boxes and
' sizes frmLabels' array before the query runs, then fills one slot per returned client.
Imports System.Text
Imports Telerik.WinControls.UI

Partial Friend Class frmSelClients
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds labels for every checked client. It reads the layout, sizes frmLabels' array, queries
    ''' name and address data for the checked clientIDs, formats each row as label text, and works
    ''' out how many pages the layout needs.
    ''' </summary>
    Private Sub btnPrintPrintLabels_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrintPrintLabels.Click
        Dim stlabel As Double
        Dim stwidth As Double
        Dim ncols As Integer
        Dim nRows As Integer
        Dim COUNTER As Integer
        Dim Count1 As Integer
        Dim Counter2 As Integer

        ' Val reads the leading numeric part of each box, and the row and column counts are
        ' converted to Integer. The height is used twice: it is passed to ShowLabels as layout,
        ' and it decides below whether labels carry the full address.
        stlabel = Val(txtHeight.Text)
        stwidth = Val(txtWidth.Text)
        nRows = Val(txtnRow.Text)
        ncols = Val(txtnCol.Text)

        COUNTER = 0
        Count1 = 0
        Counter2 = 0
        ' load labels and get the values
        frmLabels.Show()

        ' count the checked clients
        For lngIndex As Integer = 0 To lvChecks.Items.Count - 1
            ' The array is sized from the checked count before any rows are read. The query skips
            ' deleted clients, so the number of slots actually filled (rno) can be lower than this
            ' count.
            If lvChecks.Items(lngIndex).Checked Then Counter2 = Counter2 + 1
        Next
        frmLabels.totalLabels = Counter2
        ' The array must be resized after totalLabels is set and before any AssignArray call
        ' below.
        frmLabels.ReDimLabelArray()
        ' Lets the newly shown labels window paint before the loading window appears and the query
        ' ties up the UI thread.
        Application.DoEvents()
        frmLoading.Show()

        Dim strSQL As StringBuilder
        ' The IN list is left open here; parameter names are appended to it, and it is closed
        ' after the loop.
        strSQL = New StringBuilder("SELECT businessName, applicantName, addressStreet, AddressCity, AddressState, AddressZip, quoteStatus, MAddLine1, MAddCity, MAddSt, MAddZip FROM clientInfo WITH (NOLOCK) WHERE (clientinfo.deleted = 0 or clientinfo.deleted is null) and clientID IN (")

        Dim params As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)()
        Dim item As ListViewItem

        ' Add names into SQL statment.
        For Each item In lvChecks.CheckedItems
            ' Each checked item adds a parameter named after its list index, so the names never
            ' collide. For example, checked items at indexes 0 and 3 add "@tag0,@tag3," with tag0
            ' and tag3 bound to the clientIDs in their Tags.
            strSQL.AppendFormat("@tag{0},", item.Index)
            params.Add(New SqlClient.SqlParameter($"tag{item.Index}", item.Tag))
        Next

        ' Order by applicant and business name.
        Dim qry As String
        Dim rno As Integer

        ' Drops the trailing comma left by the last AppendFormat before the IN list is closed and
        ' the sort order is added.
        qry = strSQL.ToString.Substring(0, strSQL.Length - 1)
        qry = qry & ") " & "ORDER BY applicantName ASC, businessName ASC"
        rno = 0

        ' The reader is disposed when the Using block ends, so rows must be consumed inside it.
        Using rdrLabelPrint As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, qry, params.ToArray())
            Dim clientName As String = String.Empty
            Dim clientAddress As String = String.Empty
            Dim clientCity As String = String.Empty
            Dim clientState As String = String.Empty
            Dim clientZip As String = String.Empty

            ' Rows arrive sorted by applicant and then business name, so label slots are filled in
            ' that order.
            While rdrLabelPrint.Read
                ' businessname
                If DataConvert.ToString(rdrLabelPrint("businessName"), "") = "" Then
                    clientName = DataConvert.ToString(rdrLabelPrint("applicantName"), "")
                Else
                    ' When a business name exists, the label name takes two lines: the business,
                    ' then "Attn:" followed by the applicant.
                    clientName = DataConvert.ToString(rdrLabelPrint("businessName"), "") & vbNewLine & "Attn: " & DataConvert.ToString(rdrLabelPrint("applicantName"), "")
                End If

                If DataConvert.ToString(rdrLabelPrint("MAddLine1"), "") = "" Then
                    clientAddress = DataConvert.ToString(rdrLabelPrint("addressStreet"), "") : clientCity = DataConvert.ToString(rdrLabelPrint("AddressCity"), "")
                    clientState = DataConvert.ToString(rdrLabelPrint("addressState"), "") : clientZip = DataConvert.ToString(rdrLabelPrint("addressZip"), "")
                Else
                    clientAddress = DataConvert.ToString(rdrLabelPrint("MAddLine1"), "") : clientCity = DataConvert.ToString(rdrLabelPrint("MAddCity"), "")
                    clientState = DataConvert.ToString(rdrLabelPrint("MAddSt"), "") : clientZip = DataConvert.ToString(rdrLabelPrint("MAddZip"), "")
                End If
                ' multiline labels
                If stlabel > 0.5 Then
                    frmLabels.AssignArray(rno, clientName & vbNewLine & clientAddress & vbNewLine & clientCity & "," & clientState & " " & clientZip)
                Else
                    frmLabels.AssignArray(rno, clientName)
                End If

                ' rno is both the next array slot and, after the loop, the number of labels
                ' filled.
                rno = rno + 1
            End While
        End Using

        Dim totallabels As Integer
        Dim pages As Double
        Dim md As Double

        ' The page count rounds up. For example, 65 labels on 3 columns by 10 rows gives 65/30 =
        ' 2.17, and the remainder of 5 makes it floor(2.17)+1 = 3 pages. For 60 labels the
        ' remainder is 0, so it stays at 2.
        totallabels = nRows * ncols
        pages = rno / totallabels
        md = rno Mod totallabels
        If md > 0 Then
            pages = System.Math.Floor(pages) + 1
        End If
        ' hide progress
        frmLoading.Close()

        ' The page total is shown in frmLabels' menu text item before the labels are drawn.
        frmLabels.MainMenu1.Items("txttotalpages").Text = pages.ToString

        frmLabels.ShowLabels(stlabel, stwidth, nRows, ncols)
    End Sub


    ''' <summary>
    ''' Appends clients that match the event or name/policy criteria to the list. Clients already
    ''' present are skipped, so pressing it again with other criteria adds to the list rather than
    ''' replacing it.
    ''' </summary>
    Private Sub btnAddToList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAddToList.Click
        Dim strCondition As String
        ' The WHERE clause ends in "and ", so each criteria branch below has to supply the
        ' condition that follows it.
        Dim strSQL As New StringBuilder("SELECT clientID, policyEffDate, applicantName, coName, policyNum, addressStreet, businessName, quoteStatus, clientemail,workPhone as work FROM companyInfo WITH (nolock) " & "RIGHT JOIN clientInfo WITH (nolock) ON companyInfo.companyID = clientInfo.companyID WHERE (clientinfo.deleted = 0 or clientinfo.deleted is null) and ")
        ' clientID
        ' policyEffDate
        ' applicantName
        ' coName
        ' policyNum
        ' clientinfo.addressStreet
        ' businessName
        ' quoteStatus
        ' FROM
        ' Right join
        ' WHERE
        strCondition = ""
        ' Index 0 of cboType means no policy-type filter. Otherwise the type condition is kept
        ' aside and appended after the date condition in each event branch.
        If cboType.SelectedIndex > 0 Then
            strCondition = " AND policyType = '" & fixApostrophe(cboType.Text) & "' "
        Else
            strCondition = ""
        End If
        If currentLogin.AllowAllLocations = False Then
            ' Users limited to one location are restricted to their agency. The fragment ends in "
            ' AND " so the criteria condition can follow it.
            strSQL.Append(" agencyID = " & currentAgencyLocation.RecordID & " AND ")
        End If
        Dim strText As String
        Dim rs As IPDataControls.RecordSetSQL
        Dim lngDisplayRows As Integer
        strText = cmbCriteria.Text
        ' Only the event and name/policy choices query from here. Any other choice, including the
        ' query-grid option that uses its own Select button, returns without changes.
        Select Case strText
            Case m_strEvent
                Dim strBegin As String
                Dim strEnd As String
                ' The range covers whole days: from midnight on the start date up to 23:59:00 on
                ' the end date.
                strBegin = txtStartDate.Value & " 00:00:00"
                strEnd = txtEndDate.Value & " 23:59:00"
                ' optDate indexes 0 to 4 pick the date column and status rules. The final Else is
                ' the birthday-month option (index 5 in optDate_CheckedChanged). Expiration also
                ' excludes cancelled policies, and cancellation matches only cancelled ones.
                If optDate.Item(0).Checked = True Then
                    'Effective Date
                    strSQL.Append(" policyEffDate >= '" & strBegin & "' AND policyEffDate <= '" & strEnd & "' AND quoteStatus <> 'Quote' AND quoteStatus <> 'Prospect' " & strCondition & " ORDER BY policyEffDate")
                ElseIf optDate.Item(1).Checked = True Then
                    'Expiration Date
                    strSQL.Append(" policyExpDate >= '" & strBegin & "' AND policyExpDate <= '" & strEnd & "' AND quoteStatus <> 'Quote' AND quoteStatus <> 'Prospect' AND quoteStatus <> 'Cancelled' " & strCondition & " ORDER BY policyEffDate")
                ElseIf optDate.Item(2).Checked = True Then
                    'Sell Date
                    strSQL.Append(" sellDate >= '" & strBegin & "' AND sellDate <= '" & strEnd & "' AND quoteStatus <> 'Quote' AND quoteStatus <> 'Prospect' " & strCondition & " ORDER BY sellDate")
                ElseIf optDate.Item(3).Checked = True Then
                    'Cancelation Date
                    strSQL.Append(" polCanDate >= '" & strBegin & "' AND polCanDate <= '" & strEnd & "' AND quoteStatus = 'Cancelled' " & strCondition & " ORDER BY polCanDate")
                ElseIf optDate.Item(4).Checked = True Then
                    'Quote Effective Date
                    strSQL.Append(" policyEffDate >= '" & strBegin & "' AND policyEffDate <= '" & strEnd & "' AND (quoteStatus = 'Quote' OR quoteStatus = 'Prospect') " & strCondition & " ORDER BY policyEffDate")
                Else
                    'Birthday Month
                    strSQL.Append("(dob1 <> '01/01/0001' and dob1 <> '' and dob1 is not null and  (CASE ISDATE(dob1) WHEN 1 THEN MONTH(dob1) ELSE -1 END = " & cboMonths.SelectedIndex + 1 & ") AND quoteStatus <> 'Quote' AND quoteStatus <> 'Prospect' )" & strCondition)
                End If
            ' Of the four If blocks, exactly one matches, according to which of the name and
            ' policy boxes are filled. The name text is matched anywhere in either the applicant
            ' or the business name.
            Case m_strNamePolicy
                If Not String.IsNullOrEmpty(txtFName.Text) And Not String.IsNullOrEmpty(txtPolicy.Text) Then
                    strSQL.Append(" (applicantName LIKE '%" & fixApostrophe(txtFName.Text) & "%' OR businessName LIKE '%" & fixApostrophe(txtFName.Text) & "%') AND policyNum LIKE '%" & fixApostrophe(txtPolicy.Text) & "%' ORDER BY policyEffDate")
                End If
                If Not String.IsNullOrEmpty(txtFName.Text) And String.IsNullOrEmpty(txtPolicy.Text) Then
                    strSQL.Append(" applicantName LIKE '%" & fixApostrophe(txtFName.Text) & "%' OR businessName LIKE '%" & fixApostrophe(txtFName.Text) & "%' ORDER BY policyEffDate")
                End If
                If String.IsNullOrEmpty(txtFName.Text) And Not String.IsNullOrEmpty(txtPolicy.Text) Then
                    strSQL.Append(" policyNum LIKE '%" & fixApostrophe(txtPolicy.Text) & "%' ORDER BY policyEffDate")
                End If
                If String.IsNullOrEmpty(txtFName.Text) And String.IsNullOrEmpty(txtPolicy.Text) Then
                    strSQL.Append(" ORDER BY policyEffDate")
                End If
            Case Else
                Exit Sub
        End Select

        lngDisplayRows = 0

        rs = datLoad.RecordSet
        ' A failure in the query is logged and reported to the user the same way as an empty
        ' result.
        Try
            datLoad.RecordSource = strSQL.ToString
            datLoad.Refresh2()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show("No database records found matching your options!", "No Data Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
            lblMsg.Text = "No records found!"
            Exit Sub
        End Try

        ' An empty result leaves the list and m_HashListed untouched.
        If (rs.EOF()) Then
            MessageBox.Show("No database records found matching your options!", "No Data Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
            lblMsg.Text = "No records found!"
            Exit Sub
        Else
            Try
                Do Until rs.EOF
                    'Check to see if these clients have already been added to the list.

                    If m_HashListed.Item(rs.Item("clientID")) Is Nothing Then
                        'Create listitem to add to the listview
                        lvChecks.Items.Add(CreateListItem(datLoad.RecordSet))
                        ' The clientID key is recorded with the row, so later searches skip this
                        ' client. The count covers only new rows: for example, 10 matches with 4
                        ' already listed reports "6 record(s) found."
                        m_HashListed.Add(rs.Item("clientID"), rs.Item("applicantName"))
                        lngDisplayRows = lngDisplayRows + 1
                    End If

                    rs.MoveNext()
                Loop
            Catch ex As Exception
                ' An error part-way through is logged and stops the loop; rows added before it
                ' stay in the list and hash.
                Logging.Log(ex.ToString)
            End Try

            lblMsg.Text = lngDisplayRows & " record(s) found."
            rs = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Builds one list row from the current record, in column order: effective date (or "N/A"),
    ''' business name falling back to applicant name, company, policy number, street and status. Tag
    ''' carries the clientID, which label printing and double-click rely on.
    ''' </summary>
    Private Function CreateListItem(ByRef dbrs As IPDataControls.RecordSetSQL) As ListViewItem

        Dim lvItem As ListViewItem 'new row to be displayed in listview
        lvItem = New ListViewItem

        ' New rows start checked, so they are included in label printing unless the user unchecks
        ' them.
        lvItem.Checked = True

        'Put each field in a seperate subitem

        If Not (IsDBNull(dbrs.Item("policyEffDate"))) AndAlso Not String.IsNullOrEmpty(dbrs.Item("policyEffDate")) Then
            lvItem.Text = FormatDateTime(dbrs.Item("policyEffDate"), DateFormat.ShortDate)
        Else
            lvItem.Text = "N/A"
        End If

        ' DBNull converts to an empty string, so the length test also sends a null business name
        ' to the applicant-name fallback.
        If dbrs.Item("businessName") Is Nothing OrElse dbrs.Item("businessName").ToString.Length = 0 Then
            lvItem.SubItems.Add(dbrs.Item("applicantName").ToString)
        Else
            lvItem.SubItems.Add(dbrs.Item("businessName").ToString)
        End If

        If Not (IsDBNull(dbrs.Item("coName"))) AndAlso Not String.IsNullOrEmpty(dbrs.Item("coName")) Then
            lvItem.SubItems.Add(dbrs.Item("coName").ToString)
        Else
            lvItem.SubItems.Add(String.Empty)
        End If

        If Not (IsDBNull(dbrs.Item("policyNum"))) AndAlso Not String.IsNullOrEmpty(dbrs.Item("policyNum")) Then
            lvItem.SubItems.Add(dbrs.Item("policyNum").ToString)
        Else
            lvItem.SubItems.Add(String.Empty)
        End If

        If Not (IsDBNull(dbrs.Item("addressStreet"))) AndAlso Not String.IsNullOrEmpty(dbrs.Item("addressStreet")) Then
            lvItem.SubItems.Add(dbrs.Item("addressStreet").ToString)
        Else
            lvItem.SubItems.Add(String.Empty)
        End If

        If Not (IsDBNull(dbrs.Item("quoteStatus"))) AndAlso Not String.IsNullOrEmpty(dbrs.Item("quoteStatus")) Then
            lvItem.SubItems.Add(dbrs.Item("quoteStatus").ToString)
        Else
            lvItem.SubItems.Add(String.Empty)
        End If

        ' Tag must hold the clientID; it is bound as the @tag parameter value when labels are
        ' printed.
        lvItem.Tag = dbrs.Item("clientID")

        Return lvItem

    End Function

    ''' <summary>
    ''' Replaces the list with clients matching the grid's query rows. The list and m_HashListed are
    ''' cleared first, so they are already empty even when the editing-grid check stops the search.
    ''' </summary>
    Private Sub btnMoreOptSelect_Click(sender As Object, e As EventArgs) Handles btnMoreOptSelect.Click

        'Clear Hash containing every client that has been added to the select list.
        m_HashListed.Clear()

        lvChecks.Items.Clear()
        Dim strSQL As StringBuilder
        strSQL = New StringBuilder

        If (editingGrid) Then
            MessageBox.Show("Please finish editing Grid before selecting.", "Editing Grid", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Create procedure to build Ages
        strSQL.Append("Declare @AgesTable1 Table ( clientid int, Age1 int, BrthDate1 datetime2); ")
        ' Each of the six tables holds, for one of the dob1 to dob6 columns, the clientID, the age
        ' in whole years and the birth date cast to datetime2. Rows are kept only where that
        ' column parses as a date.
        strSQL.Append("Declare @AgesTable2 Table ( clientid int, Age2 int, BrthDate2 datetime2); ")
        strSQL.Append("Declare @AgesTable3 Table ( clientid int, Age3 int, BrthDate3 datetime2); ")
        strSQL.Append("Declare @AgesTable4 Table ( clientid int, Age4 int, BrthDate4 datetime2); ")
        strSQL.Append("Declare @AgesTable5 Table ( clientid int, Age5 int, BrthDate5 datetime2); ")
        strSQL.Append("Declare @AgesTable6 Table ( clientid int, Age6 int, BrthDate6 datetime2); ")

        strSQL.Append("Insert into @AgesTable1 ")
        ' DateDiff(Year, ...) counts year boundaries crossed, so a birth date on the last day of a
        ' year yields 1 on the following day.
        strSQL.Append(" Select clientid,(Select DateDiff(Year, cast(dob1 as datetime2),Getdate()))as Age1,(Select cast(dob1 as datetime2))as BrthDate1 " & "from clientinfo where (clientinfo.deleted = 0 or clientinfo.deleted is null) and  isdate(dob1)> 0; ")
        strSQL.Append("Insert into @AgesTable2 ")
        strSQL.Append(" Select clientid,(Select DateDiff(Year,cast(dob2 as datetime2),Getdate()))as Age2,(Select cast(dob2 as datetime2))as BrthDate2 " & "from clientinfo where (clientinfo.deleted = 0 or clientinfo.deleted is null) and isdate(dob2)> 0; ")
        strSQL.Append("Insert into @AgesTable3 ")
        strSQL.Append(" Select clientid,(Select DateDiff(Year, cast(dob3 as datetime2),Getdate()))as Age3,(Select cast(dob3 as datetime2))as BrthDate3 " & "from clientinfo where (clientinfo.deleted = 0 or clientinfo.deleted is null) and isdate(dob3)> 0; ")
        strSQL.Append("Insert into @AgesTable4 ")
        strSQL.Append(" Select clientid,(Select DateDiff(Year, cast(dob4 as datetime2),Getdate()))as Age4,(Select cast(dob4 as datetime2))as BrthDate4 " & "from clientinfo where (clientinfo.deleted = 0 or clientinfo.deleted is null) and  isdate(dob4)> 0; ")
        strSQL.Append("Insert into @AgesTable5 ")
        strSQL.Append(" Select clientid,(Select DateDiff(Year, cast(dob5 as datetime2),Getdate()))as Age5,(Select cast(dob5 as datetime2))as BrthDate5 " & "from clientinfo where (clientinfo.deleted = 0 or clientinfo.deleted is null) and isdate(dob5)> 0; ")
        strSQL.Append("Insert into @AgesTable6 ")
        strSQL.Append(" Select clientid,(Select DateDiff(Year, cast(dob6 as datetime2),Getdate()))as Age6,(Select cast(dob6 as datetime2))as BrthDate6 " & "from clientinfo where (clientinfo.deleted = 0 or clientinfo.deleted is null) and isdate(dob6)> 0; ")

        ' Every statement goes in one batch separated by semicolons, and this final SELECT
        ' produces the result set read below.
        strSQL.Append(" SELECT clientID, policyEffDate, applicantName, coName, policyNum, addressStreet, businessName, quoteStatus ")
        strSQL.Append("FROM companyInfo WITH (nolock) RIGHT JOIN clientInfo WITH (nolock) ON companyInfo.companyID = clientInfo.companyID WHERE (clientinfo.deleted = 0 or clientinfo.deleted is null) and ")

        Dim contextInfo As Object = Nothing
        Dim sqlConnStr As String

        Try
            If currentLogin.AllowAllLocations = False Then
                strSQL.Append(" agencyID = " & currentAgencyLocation.RecordID & " AND ")
            End If

            'Loop through the DataGrid and look for a query formula
            For Each row As GridViewRowInfo In rgvQuery.Rows

                ' Each grid row's five cell values are passed to ProcessQuery, and the returned
                ' fragments are appended in grid order after the WHERE prefix. A cell with no
                ' value throws here and ends in the error message below.
                strSQL.Append(ProcessQuery(row.Cells(0).Value.ToString, row.Cells(1).Value.ToString, row.Cells(2).Value.ToString, row.Cells(3).Value.ToString, row.Cells(4).Value.ToString()))

            Next

            ' The list stays empty; the statement is sent exactly as built.
            Dim params As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)()
            Dim rno As Integer
            Dim item As ListViewItem

            sqlConnStr = datLoad.ConnectionString
            ' The context is opened from datLoad's connection string and released in Finally,
            ' which also runs on the Exit Sub inside the Try.
            contextInfo = SqlHelper.CreateContext(sqlConnStr)

            rno = 0
            item = Nothing

            'Change Access to Sql
            Using rdr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(contextInfo, CommandType.Text, strSQL.ToString, params.ToArray())

                ' With no rows, the user is told and the method exits; the options panel stays
                ' open so the grid can be changed.
                If rdr.HasRows Then
                    Do While rdr.Read
                        If m_HashListed.Item(rdr.Item("clientID")) Is Nothing Then
                            item = New ListViewItem

                            item.Checked = True

                            ' Null and empty effective dates both show "Effective Date Null"
                            ' rather than a date.
                            If Not IsDBNull(rdr.Item("policyEffDate")) And rdr.Item("policyEffDate").ToString <> String.Empty Then
                                item.Text = FormatDateTime(rdr.Item("policyEffDate"), DateFormat.ShortDate)
                            Else
                                item.Text = "Effective Date Null"
                            End If

                            ' Unlike CreateListItem, this column always holds the applicant name,
                            ' with no business-name fallback.
                            item.SubItems.Add(rdr.Item("applicantName").ToString)
                            item.SubItems.Add(rdr.Item("coName").ToString)
                            item.SubItems.Add(rdr.Item("policyNum").ToString)
                            item.SubItems.Add(rdr.Item("addressStreet").ToString)
                            item.SubItems.Add(rdr.Item("quoteStatus").ToString)
                            item.Tag = rdr.Item("clientID")

                            lvChecks.Items.Add(item)
                            ' The clientID is recorded so later searches from btnAddToList_Click
                            ' skip this client.
                            m_HashListed.Add(rdr.Item("clientID"), rdr.Item("applicantName"))
                            rno = rno + 1
                        End If
                    Loop
                Else
                    MessageBox.Show("No database records found matching your options!", "No Data Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    lblMsg.Text = "No records found!"
                    Exit Sub
                End If

                ' show record counter
                lblMsg.Text = rno & " record(s) found."
            End Using

            'Close PNL
            pnlMoreOptions.Hide()


        Catch ex As Exception

            'Log Event
            Logging.Log(ex.ToString)

            ' This covers any error while building, running or reading the query. The panel stays
            ' open and the list keeps whatever rows were added before the error.
            MessageBox.Show("Error in Query! Please Double check your Selections.", "Error creating Query", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            If Not contextInfo Is Nothing Then SqlHelper.DestroyContext(contextInfo)

        End Try
    End Sub

    Private Sub btnClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the policy screen for the first selected row, using the clientID kept in its Tag.
    ''' </summary>
    Private Sub lvChecks_DoubleClick(sender As Object, e As EventArgs) Handles lvChecks.DoubleClick

        If lvChecks.SelectedItems.Count <= 0 Then Exit Sub

        ' open applicant window
        OpenPolicyScreen(False, lvChecks.SelectedItems(0).Tag, Nothing)

    End Sub

    ''' <summary>
    ''' The menu action reuses the close button's handler.
    ''' </summary>
    Public Sub mnuMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        btnClose_Click(eventSender, eventArgs)
    End Sub

    Private Sub optDate_CheckedChanged(sender As Object, e As EventArgs) Handles optDate.CheckedChanged

        ' The event fires for the option being unchecked as well as the one being checked, so only
        ' the newly checked option changes the layout.
        If sender.Checked Then
            ' Index 5 (birthday month) swaps the date range for the month picker, matching the
            ' final Else branch in btnAddToList_Click.
            If optDate.GetIndex(CType(sender, System.Windows.Forms.RadioButton)) = 5 Then
                'this is birthday month
                txtStartDate.Visible = False
                txtEndDate.Visible = False
                lblAnd.Visible = False
                cboMonths.Visible = True
            Else
                txtStartDate.Visible = True
                txtEndDate.Visible = True
                lblAnd.Visible = True
                cboMonths.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the layout boxes from the chosen preset: 3 columns by 10 rows at height 1 gives 30
    ''' labels a page, and 3 by 20 at height 0.5 gives 60. The numbers are converted to text when
    ''' assigned.
    ''' </summary>
    Private Sub optLabel_CheckedChanged(sender As Object, e As EventArgs) Handles optLabel.CheckedChanged
        If sender.Checked Then
            Select Case optLabel.GetIndex(CType(sender, System.Windows.Forms.RadioButton))
                Case 0 '30 labels
                    txtnCol.Text = 3
                    txtnRow.Text = 10

                    txtHeight.Text = 1
                    txtWidth.Text = 2.63

                Case 1 '60 labels
                    txtnCol.Text = 3
                    txtnRow.Text = 20

                    txtHeight.Text = 0.5
                    txtWidth.Text = 2.63

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Each layout field's Enter handler shows its own illustration picture and hides the others.
    ''' </summary>
    Private Sub txtHeight_Enter(sender As Object, e As EventArgs) Handles txtHeight.Enter
        Picture1.Visible = False
        Picture2.Visible = False
        Picture3.Visible = False
        Picture4.Visible = True
        Picture3.BringToFront()
    End Sub

    Private Sub txtHeight_Leave(sender As Object, e As EventArgs) Handles txtHeight.Leave
        ' A non-numeric entry keeps the focus in the box until it is corrected; the other three
        ' layout boxes follow the same rule.
        If Not IsNumeric(txtHeight.Text) = True Then
            MessageBox.Show("Please enter a valid number", "Not a valid number", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtHeight.Focus()
        End If

    End Sub

    Private Sub txtnCol_Enter(sender As Object, e As EventArgs) Handles txtnCol.Enter
        Picture1.Visible = True
        Picture2.Visible = False
        Picture3.Visible = False
        Picture4.Visible = False
        Picture1.BringToFront()
    End Sub

    Private Sub txtnCol_Leave(sender As Object, e As EventArgs) Handles txtnCol.Leave
        If Not IsNumeric(txtnCol.Text) = True Then
            MessageBox.Show("Please enter a valid number", "Not a valid number", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtnCol.Focus()
        End If
    End Sub

    Private Sub txtnRow_Enter(sender As Object, e As EventArgs) Handles txtnRow.Enter
        Picture1.Visible = False
        Picture2.Visible = True
        Picture3.Visible = False
        Picture4.Visible = False
        Picture2.BringToFront()
    End Sub

    Private Sub txtnRow_Leave(sender As Object, e As EventArgs) Handles txtnRow.Leave
        If Not IsNumeric(txtnRow.Text) = True Then
            MessageBox.Show("Please enter a valid number", "Not a valid number", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtnRow.Focus()
        End If
    End Sub

    Private Sub txtWidth_Enter(sender As Object, e As EventArgs) Handles txtWidth.Enter
        Picture1.Visible = False
        Picture2.Visible = False
        Picture3.Visible = True
        Picture4.Visible = False
        Picture4.BringToFront()
    End Sub

    Private Sub txtWidth_Leave(sender As Object, e As EventArgs) Handles txtWidth.Leave
        If Not IsNumeric(txtWidth.Text) = True Then
            MessageBox.Show("Please enter a valid number", "Not a valid number", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtWidth.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shows a help message on how each query-grid row (field, format, comparison, value and the
    ''' leading And/Or) builds the client query.
    ''' </summary>
    Private Sub imgHelp_Click(sender As Object, e As EventArgs) Handles imgHelp.Click
        Dim msg As String = "Each line in this window represents a condition that you can build to match clients. " & ControlChars.CrLf & _
                             ControlChars.CrLf & "Query Based on - This describes which field you want to use to select clients. " & _
                             ControlChars.CrLf & ControlChars.CrLf & "Format - This specifies what type of data the field contains " & _
                             "(Number, Currency, Date or Text)." & ControlChars.CrLf & ControlChars.CrLf & "Type - This specifies how to " & _
                             "compare the field to the specified value. " & ControlChars.CrLf & ControlChars.CrLf & "Value - This " & _
                             "specifies what to match." & ControlChars.CrLf & ControlChars.CrLf & "And/Or - In the beginning of each " & _
                             "line (except for the first line), you must specify how this line relates in the query. " & ControlChars.CrLf & "If it " & _
                             "is 'And' then this condition must be matched to include clients. If it is 'Or', then any clients matching " & _
                             "this condition will also be included."

        MessageBox.Show(msg, "More Selection / Query Help", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Only hides the panel; the layout values stay as entered.
    ''' </summary>
    Private Sub btnCancelPrintLabels_Click(sender As Object, e As EventArgs) Handles btnCancelPrintLabels.Click
        pnlPrintLabels.Hide()
    End Sub

    ''' <summary>
    ''' Only hides the panel; the grid rows and the current list are kept.
    ''' </summary>
    Private Sub btnCancelOptions_Click(sender As Object, e As EventArgs) Handles btnCancelOptions.Click
        pnlMoreOptions.Hide()
    End Sub

    ''' <summary>
    ''' Shows the filter panel for the chosen criteria. The query option also loads the coverage
    ''' field choices and opens the options panel.
    ''' </summary>
    Private Sub cmbCriteria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCriteria.SelectedIndexChanged

        Select Case cmbCriteria.Text
            Case m_strEvent
                pnlEventFilter.Show()
                pnlNamePolicyFilter.Hide()

            Case m_strNamePolicy
                pnlEventFilter.Hide()
                pnlNamePolicyFilter.Show()

            Case m_strByQuery
                ShowMoreOptionsPanel()

            Case Else
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Adds each distinct non-null coverage name to cboField, then shows the options panel at a
    ''' fixed position in front of other controls and sets the grid's header height.
    ''' </summary>
    Private Sub ShowMoreOptionsPanel()

        'Get distinct Fields for When comboBox section in Grid
        datLoad.RecordSource = "SELECT DISTINCT Coverage FROM policyCov WITH (nolock)"
        datLoad.Refresh2()
        Do While datLoad.RecordSet.EOF <> True

            If Not IsDBNull(datLoad.RecordSet.Item("Coverage")) Then
                cboField.Items.Add(datLoad.RecordSet.Item("Coverage"))
            End If
            datLoad.RecordSet.MoveNext()

        Loop
        pnlMoreOptions.Show()

        pnlMoreOptions.Top = 42
        pnlMoreOptions.Left = 10
        pnlMoreOptions.BringToFront()

        Dim gtElement As GridTableElement
        gtElement = CType(rgvQuery.GridElement, GridTableElement)
        gtElement.TableHeaderHeight = 18

    End Sub

End Class
