''' <summary>
''' Shows agency-fee commissions and their payments for a date range in a two-level Telerik grid,
''' either for all agents or for one chosen agent. On load the agent list is filled and the shared
''' DataSet _dsP is built with two tables. PopulatePaymentsTable then fills both tables from two SQL
''' queries, and RefreshViewAgentCommissions copies their rows into the master grid template and the
''' first child template. Changing the agent or pressing Refresh clears both tables and repeats this
''' fill-then-display sequence, so the tables must be filled before the grid is reloaded. Clicking a
''' Client id cell opens the policy screen, and clicking a Payment ID cell runs a one-day search in
''' the payment history form.
''' </summary>
Class frmAgencyFeeCommissions

    Private allChecked As Boolean
    Dim totComm, totPrem, totPaid, paidByCompany As Double
    Dim paidByCompanyID As Integer
    Dim dontSelectAll As Boolean
    ''' <summary>
    ''' Holds the PaymentInfo and AFeeCommission tables shared by the fill and display methods. It
    ''' stays Nothing until CreateEmptyDataSetPayments runs, and every method that indexes its
    ''' tables relies on that call having happened first.
    ''' </summary>
    Public _dsP As DataSet = Nothing

    Private Sub frmAgencyFeeCommissions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim bankType As Boolean = False

        ' Loading agents sets the combo box index, which can raise SelectedIndexChanged and run a
        ' full fill before the lines below. The explicit calls here then fill and display again.
        LoadAgents()

        ' load commissions
        CreateEmptyDataSetPayments()
        PopulatePaymentsTable()
        RefreshViewAgentCommissions()

    End Sub


    Private Sub LoadAgents()
        Dim activeAgents = From x In gCache.Agents Order By x.Name
        ' When the deleted-agents box is checked, every cached agent is listed. Otherwise only
        ' agents whose agentActive is nonzero are listed. Both queries sort by name.
        If chkDelAgents.Checked = False Then
            activeAgents = From x In gCache.Agents Where x.agentActive <> 0 Order By x.Name
        End If
        cboAgents.Items.Clear()
        For Each a In activeAgents
            cboAgents.Items.Add(New ItemWithTag(a.Name, a.RecordID, -1))
        Next

        ' The placeholder at index 0 moves the agents to index 1 onward. PopulatePaymentsTable
        ' relies on this, treating index 0 as no agent filter.
        cboAgents.Items.Insert(0, "Select All Agents")
        cboAgents.SelectedIndex = 0
    End Sub


    Private Sub RefreshViewAgentCommissions()
        allChecked = False
        Dim filter As String = String.Empty
        Dim dtComm As DataTable = _dsP.Tables("AFeeCommission")
        Dim dtPay As DataTable = _dsP.Tables("PaymentInfo")
        loadcommissionsTemplate(dtComm)
        loadPaymentsTemplate(dtPay)
    End Sub

    Private Sub loadcommissionsTemplate(ByVal commissions As DataTable)

        rgvCommissions.MasterGridViewTemplate.Rows.Clear()

        For Each dataRow As DataRow In commissions.Rows
            ' Values are added by position, so this argument order must match the grid's column
            ' order. Lookups such as "Agentid" and "AfeeAmt" still find "AgentID" and "AFeeAmt"
            ' because DataTable column names match case-insensitively when no exact-case column
            ' exists.
            rgvCommissions.MasterGridViewTemplate.Rows.Add(dataRow.Item("id"),
                                                  dataRow.Item("CommDate"),
                                                  dataRow.Item("Agentid"),
                                                  dataRow.Item("AgentName"),
                                                  dataRow.Item("Agencyid"),
                                                  dataRow.Item("AgencyName"),
                                                  dataRow.Item("AfeeAmt"),
                                                  dataRow.Item("Commamt"),
                                                  dataRow.Item("PdAmount"),
                                                  dataRow.Item("Paid"),
                                                  dataRow.Item("rec"),
                                                  dataRow.Item("pdDate"),
                                                  dataRow.Item("Notes"))
        Next

    End Sub

    Private Sub loadPaymentsTemplate(ByVal payments As DataTable)

        rgvCommissions.MasterGridViewTemplate.ChildGridViewTemplates(0).Rows.Clear()

        For Each dataRow As DataRow In payments.Rows
            ' Each payment row goes into the first child template as CommissionID, PaymentID and
            ' PayDate, in that positional order.
            rgvCommissions.MasterGridViewTemplate.ChildGridViewTemplates(0).Rows.Add(dataRow.Item("CommissionID"),
                                                                                     dataRow.Item("PaymentID"),
                                                                                     dataRow.Item("PayDate"))
        Next


    End Sub
    Public Sub CreateEmptyDataSetPayments()
        ' For these tables, create their complete table structure, so the filling process can fit in the data.
        If _dsP Is Nothing Then
            ' The guard makes repeated calls harmless. The form load and every agent change call
            ' this method, but only the first call builds the tables, and later calls leave
            ' existing rows for the callers to clear.
            _dsP = New DataSet

            _dsP.Tables.Add(New DataTable("PaymentInfo"))
            _dsP.Tables("PaymentInfo").Columns.Add("CommissionID", GetType(Integer))
            _dsP.Tables("PaymentInfo").Columns.Add("PaymentID", GetType(Integer))
            _dsP.Tables("PaymentInfo").Columns.Add("PayDate", GetType(Date))

            _dsP.Tables.Add(New DataTable("AFeeCommission"))
            ' These column names are the ones PopulatePaymentsTable writes to and
            ' loadcommissionsTemplate reads from.
            _dsP.Tables("AFeeCommission").Columns.Add("id", GetType(Integer))
            _dsP.Tables("AFeeCommission").Columns.Add("CommDate", GetType(Date))
            _dsP.Tables("AFeeCommission").Columns.Add("Agentid", GetType(Integer))
            _dsP.Tables("AFeeCommission").Columns.Add("AgentName", GetType(String))
            _dsP.Tables("AFeeCommission").Columns.Add("AgencyID", GetType(Integer))
            _dsP.Tables("AFeeCommission").Columns.Add("AgencyName", GetType(String))
            _dsP.Tables("AFeeCommission").Columns.Add("AFeeAmt", GetType(Decimal))
            _dsP.Tables("AFeeCommission").Columns.Add("CommAmt", GetType(Decimal))
            _dsP.Tables("AFeeCommission").Columns.Add("PdAmount", GetType(Decimal))
            _dsP.Tables("AFeeCommission").Columns.Add("Paid", GetType(Boolean))
            _dsP.Tables("AFeeCommission").Columns.Add("rec", GetType(Boolean))
            _dsP.Tables("AFeeCommission").Columns.Add("pdDate", GetType(Date))
            _dsP.Tables("AFeeCommission").Columns.Add("Notes", GetType(String))
        End If
    End Sub
    Public Sub PopulatePaymentsTable()
        Dim selAgent As ItemWithTag = Nothing
        ' Index 0 is the plain-string placeholder, so only a higher index is cast to ItemWithTag.
        ' If selAgent stays Nothing, all agents are queried.
        If cboAgents.SelectedIndex > 0 Then
            selAgent = cboAgents.SelectedItem
        End If
        Dim cnnStr As String = InsurancePro.Setup.ServerConfig.ConnectionString
        Dim cntxt As Object = Nothing
        cntxt = SqlHelper.CreateContext(cnnStr)
        Dim lst As New Text.StringBuilder
        Dim startDate As Date = Me.dtStart.Value
        Dim endDate As Date = Me.dtEnd.Value

        Dim sqlParameters As New List(Of SqlClient.SqlParameter)
        lst.Append("select CommissionID, PaymentID, PayDate from tblCommissionPayments as CP with (nolock)")
        lst.Append("where CommissionDate between @date1 and @date2")
        ' .Date drops the time of day from the pickers, so a start of 3 March 14:30 becomes 3
        ' March 00:00. BETWEEN includes both ends.
        sqlParameters.Add(New SqlClient.SqlParameter("date1", startDate.Date))
        sqlParameters.Add(New SqlClient.SqlParameter("date2", endDate.Date))

        Try
            'Fill Table with Payment info if any
            Using dtrP As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(InsurancePro.Setup.ServerConfig.ConnectionString, CommandType.Text, lst.ToString, sqlParameters.ToArray)
                ' The table is cleared inside the Using, after the query has run, so a query that
                ' fails leaves the previous payment rows in place.
                _dsP.Tables("PaymentInfo").Rows.Clear()
                If dtrP.HasRows = True Then
                    While dtrP.Read
                        Dim rowP As DataRow = _dsP.Tables("PaymentInfo").NewRow
                        rowP("CommissionID") = dtrP("CommissionID")
                        rowP("PaymentID") = dtrP("PaymentID")
                        rowP("PayDate") = dtrP("paydate")
                        _dsP.Tables("PaymentInfo").Rows.Add(rowP)
                    End While
                End If
            End Using

            ' The builder and parameter list are reused for the second query, so both are emptied
            ' and the date parameters are added again below.
            lst.Clear()
            sqlParameters.Clear()
            ' Agent and agency names come from correlated subqueries, so a missing match yields
            ' NULL instead of dropping the commission row.
            lst.Append("Select ID,[CommDate],AgentID,(Select Agentname from Agentinfo as a where a.agentid = af.agentid) as Agentname,Agencyid,(Select AgencyName from Agencyinfo as b where b.Agencyid = af.Agencyid) AgencyName, ")
            lst.Append("[AFeeAmt],[CommAmt],[PdAmount],[Paid],[rec],[pdDate] as payDate,[Notes] from tblAFeesCommissions as af WITH (NOLOCK) where [CommDate] between @date1 and @date2 and Deleted = 0")
            If selAgent IsNot Nothing Then
                ' The agent filter is appended only when a single agent is chosen, and its value
                ' is the Tag of the selected item.
                lst.Append(" and agentid = @agentid")
                sqlParameters.Add(New SqlClient.SqlParameter("agentid", selAgent.Tag))
            End If
            sqlParameters.Add(New SqlClient.SqlParameter("date1", startDate.Date))
            sqlParameters.Add(New SqlClient.SqlParameter("date2", endDate.Date))
            Using sqlREader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(InsurancePro.Setup.ServerConfig.ConnectionString, CommandType.Text, lst.ToString, sqlParameters.ToArray)
                If sqlREader.HasRows = True Then
                    ' This table is cleared only when the query returned rows. The callers clear
                    ' it beforehand, so an empty result still ends in an empty grid.
                    _dsP.Tables("AFeeCommission").Rows.Clear()
                    While sqlREader.Read
                        Dim rowComm As DataRow = _dsP.Tables("AFeeCommission").NewRow
                        rowComm("id") = sqlREader("id")
                        rowComm("CommDate") = sqlREader("CommDate")
                        rowComm("Agentid") = sqlREader("agentid")
                        rowComm("AgentName") = sqlREader("AgentName")
                        rowComm("Agencyid") = sqlREader("agencyid")
                        rowComm("AgencyName") = sqlREader("AgencyName")
                        rowComm("AFeeAmt") = sqlREader("AFeeAmt")
                        rowComm("CommAmt") = sqlREader("CommAmt")
                        rowComm("PdAmount") = sqlREader("PdAmount")
                        rowComm("Paid") = sqlREader("Paid")
                        rowComm("rec") = sqlREader("rec")
                        ' The query aliases pdDate as payDate, so the reader value is read under
                        ' that alias.
                        rowComm("pdDate") = sqlREader("payDate")
                        rowComm("Notes") = sqlREader("Notes")
                        _dsP.Tables("AFeeCommission").Rows.Add(rowComm)
                    End While
                End If
            End Using

        Catch ex As Exception
            ' The rethrow keeps the original stack trace. The Finally block still runs, so the
            ' context is released on failure as well.
            Throw
        Finally
            If cntxt IsNot Nothing Then
                SqlHelper.DestroyContext(cntxt)
                cntxt = Nothing
            End If
        End Try
    End Sub
    Private Sub rgvCommissions_CellClick(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles rgvCommissions.CellClick
        Dim curView As Telerik.WinControls.UI.GridDataCellElement = Me.rgvCommissions.CurrentCell
        If curView IsNot Nothing Then
            ' Columns are identified by header text, so renaming a header in the grid removes its
            ' click action.
            If curView.ColumnInfo.HeaderText = "Client id" Then
                Dim iClientId As Object = CInt(curView.Value)
                modGlobal.OpenPolicyScreen(False, CInt(iClientId), Nothing)
            End If
            If curView.ColumnInfo.HeaderText = "Payment ID" Then
                Dim iPayId As Object = CInt(curView.Value)
                Dim rowView As Telerik.WinControls.UI.GridViewRowInfo = curView.RowInfo

                ' The form is shown before its fields are set. It is shown again after the search
                ' and brought to front so it ends up above this window.
                frmPayHistory.Show()
                WriteAlfAudit("frmAgencyFeeCommission", "rgvCommission click", "view payment details")
                frmPayHistory.txtReciept.Text = iPayId

                ' Start and end both take the payment's date, so the search covers that one day; a
                ' payment on 5 May searches 5 May to 5 May.
                frmPayHistory.txtStartDate.Value = rowView.Cells("paydate").Value
                frmPayHistory.txtEndDate.Value = rowView.Cells("paydate").Value
                ' Calling the button handler directly runs the same search as clicking Find, using
                ' the receipt and dates just set.
                frmPayHistory.btnFind_Click(Me, New EventArgs)
                frmPayHistory.Show()
                frmPayHistory.BringToFront()
            End If
        End If

    End Sub

    Private Sub rgvCommissions_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvCommissions.CellFormatting
        ' Styling uses the same header texts as CellClick, so the cells that respond to clicks are
        ' the ones drawn as underlined links.
        If (e.CellElement.ColumnInfo.HeaderText = "Client id") Then
            e.CellElement.ToolTipText = "Click in cell to open the corresponding policy"
            e.CellElement.DrawFill = True
            e.CellElement.ForeColor = Color.MediumSlateBlue
            e.CellElement.NumberOfColors = 1
            e.CellElement.BackColor = Color.LightBlue
            Dim font As Font = New Font(New FontFamily("Arial"), 12, FontStyle.Underline)
            e.CellElement.Font = font
        End If
        If (e.CellElement.ColumnInfo.HeaderText = "Payment ID") Then
            e.CellElement.ToolTipText = "Click in cell to open the corresponding payment"
            e.CellElement.DrawFill = True
            e.CellElement.ForeColor = Color.MediumSlateBlue
            e.CellElement.NumberOfColors = 1
            e.CellElement.BackColor = Color.LightBlue
            Dim font As Font = New Font(New FontFamily("Arial"), 12, FontStyle.Underline)
            e.CellElement.Font = font
        End If
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        ' Clean out the tables.
        _dsP.Tables("AFeeCommission").Rows.Clear()
        _dsP.Tables("PaymentInfo").Rows.Clear()

        ' The fill runs before the display because the grid is rebuilt from the tables, not from
        ' the database.
        PopulatePaymentsTable()
        RefreshViewAgentCommissions()
    End Sub

    Private Sub cboAgents_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboAgents.SelectedIndexChanged
        ' Clean out the tables.
        CreateEmptyDataSetPayments()

        ' The DataSet is built first because LoadAgents selects index 0 during form load. That
        ' raises this event before the Load handler has created _dsP.
        _dsP.Tables("AFeeCommission").Rows.Clear()
        _dsP.Tables("PaymentInfo").Rows.Clear()

        PopulatePaymentsTable()
        RefreshViewAgentCommissions()
    End Sub


    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

    End Sub


End Class
