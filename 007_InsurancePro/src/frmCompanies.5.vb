' Lets the user pick which AgencyBuzz company ID applies, from a list fetched asynchronously, and
' keeps the shared company cache current. The fetch-completion handler fills the grid and
' preselects the stored ABCompanyID. Save copies the selected row's ID into ABCompanyID, and
' Cancel restores m_holdABCompanyID; both then hide the panel.
Option Explicit On



Partial Friend Class frmCompanies
    Inherits System.Windows.Forms.Form

    Private Delegate Sub LoadImageDetailsAsyncDelegate(ByVal listCtrl As Object, ByVal param As Object)
    Private Delegate Sub UpdateImageListUIDelegate(ByVal listCtrl As Object, ByVal index As Integer)

#Region "Agency Buzz Location ID Config"
    Private Sub AgencyBuzzCompanySettingsAcquired(ByVal sender As Object, ByVal abCompanies As AgencyBuzzBridge.fn_GetCompaniesCompletedEventArgs)
        ' The result can arrive after the user has closed the panel, so a late result is dropped
        ' rather than repopulating a hidden grid.
        If pnlAgencyBuzzLocID.Visible = False Then Exit Sub ' If the panel isn't displayed, don't bother processing this request!

        Dim abLocList As New List(Of AgencyBuzz.AgencyBuzzCompanyID)
        Dim abNoLocID As New AgencyBuzz.AgencyBuzzCompanyID
        Dim errorMessage As String
        ' errored out, so capture the message
        If abCompanies.Error IsNot Nothing Then
            errorMessage = String.Format("Error acquiring AgencyBuzz Company IDs. Error: {0}  Stack: {1}", _
                            abCompanies.Error.Message, abCompanies.Error.StackTrace)
            SendErrorReportEmail(errorMessage, "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
            Logging.Log(errorMessage)
            ' On failure the grid shows a single placeholder row, and Save is disabled so that
            ' row's ID cannot be stored.
            abNoLocID.Company_name = "An Error Occurred"
            abNoLocID.Company_street_1 = "An Error Occurred"
            abLocList.Add(abNoLocID)
            btnABCompSave.Enabled = False
        Else ' no errors, so add the list of locations to the grid
            For Each abLID As DataRow In abCompanies.Result.Rows
                abLocList.Add(New AgencyBuzz.AgencyBuzzCompanyID(abLID))
            Next
            btnABCompSave.Enabled = True
        End If

        ' The DataSource is detached before Rows.Clear, because a bound DataGridView refuses to
        ' clear its rows. AutoGenerateColumns is off so only the designer's columns show.
        Me.dgvAgencyBuzzCompID.DataSource = Nothing
        Me.dgvAgencyBuzzCompID.Rows.Clear()
        Me.dgvAgencyBuzzCompID.AutoGenerateColumns = False

        Me.dgvAgencyBuzzCompID.DataSource = abLocList
        If abCompanies.Result.Rows.Count > 0 Then
            For Each row As DataGridViewRow In Me.dgvAgencyBuzzCompID.Rows
                ' The stored ID is matched as text against the first column. For example,
                ' ABCompanyID 42 matches a cell holding "42".
                If row.Cells(0).Value.ToString = ABCompanyID.ToString Then
                    Me.dgvAgencyBuzzCompID.CurrentCell = row.Cells(1)
                    Me.dgvAgencyBuzzCompID.Rows(row.Index).Selected = True
                    Exit For
                End If
            Next
            ' When no row matches the stored ID, the first row is selected as the default.
            If Me.dgvAgencyBuzzCompID.SelectedRows.Count < 1 Then
                Me.dgvAgencyBuzzCompID.CurrentCell = Me.dgvAgencyBuzzCompID.Rows(0).Cells("Company_name")
                Me.dgvAgencyBuzzCompID.Rows(0).Selected = True
            End If
        Else
            MsgBox("No Companies selected up in AgencyBuzz." & Environment.NewLine & _
                    "Please select the carriers in AgencyBuzz first.", MsgBoxStyle.Information, "No Companies in AgencyBuzz")
        End If
    End Sub

    Private Sub btnABCompSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnABCompSave.Click
        If Me.dgvAgencyBuzzCompID.SelectedRows.Count > 0 Then
            ' With no selected row, ABCompanyID keeps its current value.
            ABCompanyID = CInt(Me.dgvAgencyBuzzCompID.SelectedRows(0).Cells("ABCompID").Value)
        End If
        Me.HideAgencyBuzzIDConfig()
    End Sub

    Private Sub btnABCompCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnABCompCancel.Click
        ABCompanyID = m_holdABCompanyID
        Me.dgvAgencyBuzzCompID.DataSource = Nothing
        Me.dgvAgencyBuzzCompID.Rows.Clear()
        Me.HideAgencyBuzzIDConfig()
    End Sub
#End Region

    Private Sub LoadCompanyCache()
        ' The lock serializes cache refreshes with other code that locks companyLock.
        SyncLock companyLock
            modGlobal.gCache.RefreshCompaniesCache(True)
        End SyncLock
    End Sub

End Class
