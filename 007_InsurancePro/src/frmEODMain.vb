''' <summary>
''' Lists the end-of-day reports for one chosen day in rgvReports and lets the user open any of them
''' for reconciliation. Loadgrid is the one path that queries tblEODReports and fills the grid; the
''' load, focus, date, status, search, refresh and post-dialog handlers all call it. The login title
''' picks the query: "Accounting" sees every agency and may filter by status, while other titles are
''' limited to the agency IDs from GetLocationList. Formloading is true only while Load runs, so
''' GotFocus does not reload during startup. The double-click handler reads row cells by position,
''' so it depends on the column order of the SELECT in Loadgrid.
''' </summary>
Public Class frmEODMain

    Public Formloading As Boolean = False


    ''' <summary>
    ''' Reloads the grid each time the form gets focus, except while frmEODMain_Load is still
    ''' running.
    ''' </summary>
    Private Sub frmEODMain_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.GotFocus

        If Formloading Then
            Return
        End If

        Loadgrid(DateTimePicker1.Value)

    End Sub

    Private Sub frmEODMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Formloading = True

        ' LoadTitle refreshes the agent cache when the cached agent has no title; the role check
        ' below still reads currentLogin.Title.
        If (currentLogin.Title Is Nothing) Then
            LoadTitle()
        End If

        If currentLogin.Title = "Accounting" Then
            lblStatus.Visible = True
            cboStatus.Visible = True
            ' Index 0 means no status filter, because Loadgrid adds the status condition only when
            ' SelectedIndex is above 0.
            cboStatus.SelectedIndex = 0

        Else
            lblStatus.Visible = False
            cboStatus.Visible = False
        End If

        Loadgrid(DateTimePicker1.Value)

        Formloading = False

    End Sub

    ''' <summary>
    ''' Clears the grid, builds a role-specific query for one calendar day, and loads the rows into
    ''' the grid template; a failure leaves the grid empty.
    ''' </summary>
    Public Sub Loadgrid(ByVal reportdate As DateTime)
        rgvReports.Rows.Clear()

        Dim ctx As Object = Nothing

        ' The context is created before Try so the Finally block can destroy it on every path.
        ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)

        Try

            Dim value As String = String.Empty
            Dim sql As String = String.Empty

            Dim sbAdminSql As New System.Text.StringBuilder()
            Dim sbLocSql As New System.Text.StringBuilder()

            Dim params As New List(Of System.Data.SqlClient.SqlParameter)

            Dim reportdate2 As DateTime

            ' For a day D at 14:30, @reportdate becomes D 00:00:00 and @reportdate2 becomes
            ' (D+1).Date minus one second, D 23:59:59, so BETWEEN covers exactly that day.
            reportdate2 = reportdate.AddDays(1)

            If currentLogin.Title = "Accounting" Then

                ' Both branches must keep this column order: the double-click handler reads cell 0
                ' reportid, 1 AgencyName, 2 reportdate, 7 reportstatus, 8 reloadflag and 11
                ' agencyid.
                sbAdminSql.Append("Select reportid,(Select top 1 AgencyName from Agencyinfo as a where a.agencyID = c.agencyid) as AgencyName,Convert(varchar(10),reportdate,101)as reportdate,(Select top 1  AgentName from agentInfo as b where b.agentid = c.agentid) as AgentName, ")
                sbAdminSql.Append("TotalIn,totalOut,shortOver , reportstatus,reloadflag,(Select top 1 COALESCE(b.agentName,'Not Verified') from agentInfo as b where b.agentid = c.ZMVeridfiedid) as ZoneMgr,(Select top 1 COALESCE(b.agentName,'Not Verified') from agentInfo as b where b.agentid = c.VerifierID) as VerifiedBy," _
                 & "c.agencyid, ")

                ' Timestamps at or before 1900-01-01 are returned as NULL instead of as a
                ' placeholder date.
                sbAdminSql.Append(" VerifiedDateTime = CASE WHEN VerifiedDateTime <= '1900-01-01' THEN NULL ELSE VerifiedDateTime END," _
                    & "ZMVerifiedDateTime = CASE WHEN ZMVerifiedDateTime <= '1900-01-01' THEN NULL ELSE ZMVerifiedDateTime END " _
                    & " from tblEODReports as c where reportdate between @reportdate and @reportdate2 and deleted = 0")

                params.Clear()
                params.Add(New System.Data.SqlClient.SqlParameter("reportdate", reportdate.Date))
                params.Add(New System.Data.SqlClient.SqlParameter("reportdate2", reportdate2.Date.AddSeconds(-1)))


                ' The selected status text is trimmed and compared exactly with reportstatus.
                If cboStatus.SelectedIndex > 0 Then
                    sbAdminSql.Append(" and reportstatus = @reportstatus")
                    params.Add(New System.Data.SqlClient.SqlParameter("reportstatus", cboStatus.SelectedItem.Trim))
                End If

                sql = sbAdminSql.ToString()

            Else
                ' Non-accounting users get the same columns, limited to the comma-separated agency
                ' IDs placed in the IN list, and have no status filter.
                Dim locValue As String = GetLocationList()

                sbLocSql.Append("Select reportid,(Select top 1 AgencyName from Agencyinfo as a where a.agencyID = c.agencyid) as AgencyName,Convert(varchar(10),reportdate,101)as reportdate,(Select top 1  AgentName from agentInfo as b where b.agentid = c.agentid) as AgentName, ")
                sbLocSql.Append("TotalIn,totalOut,shortOver , reportstatus,reloadflag,(Select top 1 COALESCE(b.agentName,'Not Verified') from agentInfo as b where b.agentid = c.ZMVeridfiedid) as ZoneMgr,(Select top 1 COALESCE(b.agentName,'Not Verified') from agentInfo as b where b.agentid = c.VerifierID) as VerifiedBy, c.agencyid, ")

                sbLocSql.Append("VerifiedDateTime = CASE WHEN VerifiedDateTime <= '1900-01-01' THEN NULL ELSE VerifiedDateTime END,ZMVerifiedDateTime = CASE WHEN ZMVerifiedDateTime <= '1900-01-01' THEN NULL ELSE ZMVerifiedDateTime END from tblEODReports as c where reportdate between @reportdate and @reportdate2 and deleted = 0")

                sbLocSql.Append(" AND agencyID in(" & locValue & ")")

                params.Clear()
                params.Add(New System.Data.SqlClient.SqlParameter("reportdate", reportdate.Date))
                params.Add(New System.Data.SqlClient.SqlParameter("reportdate2", reportdate2.Date.AddSeconds(-1)))

                sql = sbLocSql.ToString()

            End If

            Using reader As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sql, params.ToArray)
                ' With no rows LoadFrom is skipped, so the grid stays as cleared at the start.
                If reader.HasRows Then
                    rgvReports.MasterGridViewTemplate.LoadFrom(reader)
                End If
            End Using

        Catch ex As Exception

        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the current login's agent in the cache; if that agent has no title, it refreshes
    ''' the cache and looks it up again.
    ''' </summary>
    Private Sub LoadTitle()

        Dim c_agent As New Agent()

        c_agent = gCache.Agents.GetAgentByID(CurrentLogin.RecordID)

        If (c_agent.Title Is Nothing) Then
            gCache.RefreshAgentsCache()
        End If

        c_agent = gCache.Agents.GetAgentByID(CurrentLogin.RecordID)

    End Sub

    Private Function GetLocationList() As String

        Dim LocationList As New System.Text.StringBuilder()
        Dim l_location As AgencyLocation = Nothing

        ' A Zone Manager gets every assigned agencyId except entries whose id is 999; for kept
        ' agencyIds 4 and 7 the result is "4,7". Any other title gets only
        ' currentAgencyLocation.RecordID.
        If currentLogin.Title = "Zone Manager" Then

            For Each x As AssignedLocations In currentLogin.locationids

                If Not x.id = 999 Then
                    LocationList.Append(x.agencyId & ",")
                End If

            Next

            ' Drops the trailing comma, assuming at least one location was appended.
            LocationList.Remove(LocationList.Length - 1, 1)

        Else
            LocationList.Append(currentAgencyLocation.RecordID)

        End If

        Return LocationList.ToString()

    End Function

    Private Sub llDateBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llDateBack.LinkClicked

        ' Changing the picker value below raises ValueChanged, which reloads the grid for the new
        ' day.
        rgvReports.Rows.Clear()

        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)

    End Sub

    Private Sub llDateForward_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llDateForward.LinkClicked

        rgvReports.Rows.Clear()

        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(1)

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' Round-tripping through the short date string drops the time of day.
        Loadgrid(CDate(DateTimePicker1.Value.ToShortDateString))


    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Opens the default reconciliation form modeless, with no report ID, for a new report.
        frmEODReconciliation.Show()
        frmEODReconciliation.BringToFront()

    End Sub

    Private Sub rgvReports_CellDoubleClick(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles rgvReports.CellDoubleClick
        Dim ll_ReportID As Integer
        Dim ls_VerifiedStatus As String
        Dim loadflag As Boolean
        Dim ll_AgencyID As Integer
        Dim ld_ReportDate As Date

        ' Cell indexes follow the SELECT column order in Loadgrid.
        ll_ReportID = CInt(Me.rgvReports.CurrentRow.Cells(0).Value)
        ls_VerifiedStatus = CStr(Me.rgvReports.CurrentRow.Cells(7).Value)
        loadflag = CBool(Me.rgvReports.CurrentRow.Cells(8).Value)
        ll_AgencyID = CInt(Me.rgvReports.CurrentRow.Cells(11).Value)
        ld_ReportDate = CDate(Me.rgvReports.CurrentRow.Cells(2).Value)

        Dim frmeodRecon As New frmEODReconciliation(ll_ReportID, loadflag, ll_AgencyID, ld_ReportDate)

        frmeodRecon._VerifiedStatus = ls_VerifiedStatus

        With frmeodRecon
            .Text += " for " & rgvReports.CurrentRow.Cells(1).Value & " on " & rgvReports.CurrentRow.Cells(2).Value
        End With
        ' ShowDialog blocks until the reconciliation form closes, so the reload below shows any
        ' changes made there.
        frmeodRecon.ShowDialog()
        frmeodRecon.BringToFront()

        Loadgrid(DateTimePicker1.Value)

    End Sub

    ''' <summary>
    ''' Builds the agency ID list by title: Office Manager gets the current location, Zone Manager
    ''' every assigned agencyId with the trailing comma removed only when something was added,
    ''' Agent/CSR the current location only with EOD access, and Accounting or any other title an
    ''' empty string.
    ''' </summary>
    Private Function GetAssignedLocationList() As String

        Dim l_AgencyLocations As New System.Text.StringBuilder()
        Dim l_title As String = currentLogin.Title

        Select Case l_title

            Case "Office Manager"

                l_AgencyLocations.Append(currentAgencyLocation.RecordID.ToString())

            Case "Zone Manager"

                For Each l_loc As AssignedLocations In currentLogin.locationids
                    l_AgencyLocations.Append(l_loc.agencyId.ToString & ",")
                Next
                If l_AgencyLocations.Length > 0 Then
                    l_AgencyLocations.Remove(l_AgencyLocations.Length - 1, 1)
                End If

            Case "Accounting"

                Return String.Empty

            Case "Agent/CSR"
                If currentLogin.HasAccessToEODReport Then

                    l_AgencyLocations.Append(currentAgencyLocation.RecordID.ToString())

                End If

        End Select

        Return l_AgencyLocations.ToString()

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim ls_searchdate As String = String.Empty
        Dim ld_date As Date

        ' Only non-blank text that IsDate accepts is loaded; other input is ignored, and the date
        ' picker keeps its value.
        ls_searchdate = txtSearchDate.Text.Trim

        If Not ls_searchdate = String.Empty Then

            If IsDate(ls_searchdate) Then

                ld_date = CDate(ls_searchdate)

                Loadgrid(ld_date)

            End If

        End If

    End Sub

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged

        ' Reloads the picker's day with the newly chosen status filter.
        Loadgrid(CDate(DateTimePicker1.Value.ToShortDateString))


    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Reloads the picker's day on request.
        Loadgrid(CDate(DateTimePicker1.Value.ToShortDateString))
    End Sub
End Class
