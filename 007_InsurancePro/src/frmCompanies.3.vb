' Manages the companies screen. A list of non-deleted companies drives a detail panel, a
' commission-percentage grid and an NAIC-code grid, and the two grids are filtered by the selected
' item's tag, which holds the company ID. The editing flag and addOrEdit together set the mode:
' while editing, the list is disabled and most other actions refuse to start, and LockAllBoxes and
' UnlockAllBoxes switch the fields between viewing and editing. The grids are bound through
' binding sources to a shared dataset and are written back only when their Close buttons call the
' table adapters' Update. Lookups and deletes go straight to SQL through SqlHelper, and timeouts
' offer the user a retry.
Imports System.Math
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports InsurancePro.Setup
Imports Telerik.WinControls.UI
Imports System.Threading

Partial Class frmCompanies
    Inherits System.Windows.Forms.Form

    ' addOrEdit = 0 Adding Company Info, 1 = Editing Company Info

    Private Function CommissionTypeExistsFor(companyID As Integer, commType As String) As Boolean

        Dim sdr As SqlDataReader = Nothing

        Try
            ' The query takes the company ID from the selected list item and the type from
            ' cboComType rather than from the two arguments, so the list selection and combo text
            ' must match what the caller passes.
            sdr = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT comID FROM CommPer WITH (nolock) WHERE companyID = @RecordID AND [Type] = @commType", New SqlParameter("@RecordID", lstCompanies.SelectedItem.tag), New SqlParameter("@commType", cboComType.Text))

            If sdr.HasRows Then
                cboComType.SelectedIndex = -1
                Return True
            End If

        Catch SQLexc As SqlException
            Logging.Log(SQLexc.ToString)
            ' Error number -2 is the SqlClient timeout. A Yes reruns the whole check, but that
            ' result is not used: the report is still sent and the function returns its default
            ' False.
            If SQLexc.Number = -2 Then
                If MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                    CommissionTypeExistsFor(companyID, commType)
                End If
            End If
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", SQLexc)
            Exit Function
        Finally
            ' Closing in Finally releases the reader on every path, including the early Return
            ' True.
            If sdr IsNot Nothing Then sdr.Close()
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Guards deletion: any clientInfo row that is not soft-deleted and points at the selected
    ''' company counts as an associated policy.
    ''' </summary>
    Private Function CompanyHasPoliciesAssociatedWithIt(ByVal companyID As Integer) As Boolean

        Dim sdr As SqlDataReader = Nothing

        Try
            ' TOP 1 is enough because only the existence of a row matters. Like the commission
            ' check, this reads the ID from the list selection, not from companyID.
            sdr = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT TOP 1 clientID FROM clientInfo WITH (nolock) WHERE deleted = 0 and  companyID = @RecordID", New SqlParameter("@RecordID", lstCompanies.SelectedItem.tag))

            If sdr.HasRows Then
                Return True
            End If

        Catch SQLexc As SqlException
            Logging.Log(SQLexc.ToString)
            If SQLexc.Number = -2 Then
                If MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                    CompanyHasPoliciesAssociatedWithIt(companyID)
                End If
            End If
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", SQLexc)
            Exit Function
        Finally
            If Not sdr Is Nothing Then sdr.Close()
        End Try

        Return False

    End Function

    ''' <summary>
    ''' View mode: every data field is disabled, while the email and website buttons are enabled so
    ''' the stored address and site can be used. UnlockAllBoxes is the exact inverse.
    ''' </summary>
    Private Sub LockAllBoxes()

        txtName.Enabled = False
        txtAdd.Enabled = False
        txtAdd2.Enabled = False
        txtCity.Enabled = False
        cboState.Enabled = False
        txtZip.Enabled = False
        mtbFax.Enabled = False
        mtbPH1.Enabled = False
        txtWebsite.Enabled = False
        txtEmail.Enabled = False
        txtAcode.Enabled = False
        txtComm.Enabled = False
        cboColl.Enabled = False
        cboBase.Enabled = False
        cboPay.Enabled = False
        cboFeeOptions.Enabled = False
        btnSendEmail.Enabled = True
        btnGoWebsite.Enabled = True
        chkMGA.Enabled = False
        chkCommissionOnFees.Enabled = False
        pnlIntegration.Enabled = False

    End Sub

    ''' <summary>
    ''' Checks the whole NAICcodes table, not one company's codes, so a code held by any company
    ''' counts as existing.
    ''' </summary>
    Private Function NAICCodeAlreadyExists(NAICCode As String) As Boolean

        Dim sdr As SqlDataReader = Nothing

        Try
            sdr = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT TOP 1 id FROM NAICcodes WITH (nolock) WHERE naic = @NAIC", New SqlParameter("@NAIC", NAICCode))

            If sdr.HasRows Then
                Return True
            End If

        Catch SQLexc As SqlException
            Logging.Log(SQLexc.ToString)
            If SQLexc.Number = -2 Then
                If MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                    NAICCodeAlreadyExists(NAICCode)
                End If
            End If
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", SQLexc)
            Exit Function
        Finally
            If sdr IsNot Nothing Then sdr.Close()
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Setting the filter before Fill means the grid shows only the selected company. For example,
    ''' a tag of 12 gives the filter "companyID = 12". The Fill still loads every CommPer row into
    ''' the dataset.
    ''' </summary>
    Private Sub RefreshCommPerGrid()

        CommPerBindingSource.Filter = "companyID = " & lstCompanies.SelectedItem.tag
        CommPerTableAdapter.Fill(IpmainDataSet.CommPer)

    End Sub

    ''' <summary>
    ''' Rebuilds the company list from scratch. The placeholder company named 'No Company Selected'
    ''' and soft-deleted rows are left out, and names come back sorted.
    ''' </summary>
    Private Sub RefreshCompanyList()

        lstCompanies.Items.Clear()
        Dim sdr As SqlDataReader = Nothing

        Try
            sdr = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT companyID, coName FROM companyInfo WITH (nolock) WHERE coName <> 'No Company Selected' AND Deleted = 0 ORDER BY coName")

            If sdr.HasRows Then
                While sdr.Read
                    ' Each item keeps the display name and the companyID as its tag. The grids,
                    ' the deletes and the duplicate checks all read the ID from that tag.
                    lstCompanies.Items.Add(New ItemWithTag(CStr(sdr("coName")), sdr("companyID")))
                End While
            End If

        Catch SQLexc As SqlException
            Logging.Log(SQLexc.ToString)
            If SQLexc.Number = -2 Then
                If MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                    RefreshCompanyList()
                End If
            End If
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", SQLexc)
            Exit Sub
        Finally
            If sdr IsNot Nothing Then sdr.Close()
        End Try

        ' Leaves nothing selected after a reload. On a SQL error the method exits before this
        ' line, so the list stays empty or partly filled.
        lstCompanies.ClearSelected()
    End Sub

    ''' <summary>
    ''' Same filter-then-fill pattern as the commission grid, applied to the NAICcodes table.
    ''' </summary>
    Private Sub RefreshNAICGrid()

        NAICcodesBindingSource.Filter = "companyID = " & lstCompanies.SelectedItem.tag
        NAICcodesTableAdapter.Fill(IpmainDataSet.NAICcodes)

    End Sub

    ''' <summary>
    ''' Builds the commission-type choices: "Default" first, then each policy type in name order,
    ''' then "Other/Custom" last. The first entry is selected.
    ''' </summary>
    Private Sub RefreshPolicyTypeList()

        cboComType.Items.Clear()
        cboComType.Items.Add("Default")

        Dim sdr As SqlDataReader = Nothing

        Try
            sdr = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT policyType FROM policyTypes WITH (nolock) ORDER BY policyType")

            If sdr.HasRows Then
                While sdr.Read
                    cboComType.Items.Add(sdr("policyType"))
                End While
            End If

        Catch SQLexc As SqlException
            Logging.Log(SQLexc.ToString)
            If SQLexc.Number = -2 Then
                If MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                    RefreshPolicyTypeList()
                End If
            End If
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", SQLexc)
            ' Exiting here skips the "Other/Custom" entry and the default selection, so after a
            ' SQL error the combo holds only what was loaded before the failure.
            Exit Sub
        Finally
            If sdr IsNot Nothing Then sdr.Close()
        End Try

        cboComType.Items.Add("Other/Custom")
        cboComType.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Edit mode: the data fields are enabled and the email and website shortcuts are disabled
    ''' while the values may be changing.
    ''' </summary>
    Private Sub UnlockAllBoxes()

        txtName.Enabled = True
        txtAdd.Enabled = True
        txtAdd2.Enabled = True
        txtCity.Enabled = True
        cboState.Enabled = True
        txtZip.Enabled = True
        mtbFax.Enabled = True
        mtbPH1.Enabled = True
        txtWebsite.Enabled = True
        txtEmail.Enabled = True
        txtAcode.Enabled = True
        txtComm.Enabled = True
        cboColl.Enabled = True
        cboBase.Enabled = True
        cboPay.Enabled = True
        cboFeeOptions.Enabled = True
        btnSendEmail.Enabled = False
        btnGoWebsite.Enabled = False
        chkMGA.Enabled = True
        chkCommissionOnFees.Enabled = True
        pnlIntegration.Enabled = True
    End Sub

    ''' <summary>
    ''' Closing is refused while an add or edit is open, so unsaved company changes cannot be
    ''' dropped by closing the window.
    ''' </summary>
    Private Sub frmCompanies_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If editing Then
            MessageBox.Show("Please Save or Cancel current edit!", "Cannot Exit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
            Exit Sub
        End If

        ' Runs only on an allowed close. It starts Companythrd, then disposes ab and sets it to
        ' Nothing; Load attached a handler to ab's fn_GetCompaniesCompleted event.
        Companythrd.Start()
        ab.Dispose()
        ab = Nothing

    End Sub

    Private Sub frmCompanies_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load

        'Load form at the top of the window
        topForm = 5 ' 5 is Companies
        ' The position is given in twips and converted to pixels for the current screen.
        Me.Top = TwipsToPixelsY(200)
        Me.Left = TwipsToPixelsX(1400)

        ' Both grid panels start hidden and appear only through their own buttons.
        fraNAIC.Hide()
        fraCoPer.Hide()

        LoadStates(cboState)

        ' Save and Cancel appear only while adding or editing.
        btnSave.Hide()
        btnCancel.Hide()

        RefreshPolicyTypeList()

        RefreshCompanyList()

        ' Only admins see the commission field.
        txtComm.Visible = currentLogin.IsAdmin

        AddHandler ab.fn_GetCompaniesCompleted, AddressOf Me.AgencyBuzzCompanySettingsAcquired

        ' Only the IT and operations titles may manage NAIC codes. "IT" must match exactly, while
        ' "operations" is compared in lower case, so "it" would not match but "Operations" would.
        If currentLogin.Title = "IT" OrElse currentLogin.Title.ToLower() = "operations" Then
            lblNAIC.Visible = True
        Else
            lblNAIC.Visible = False
        End If

        ' The form opens in view mode with no company selected and every mode flag reset.
        LockAllBoxes()

        addOrEdit = 0
        editing = False
        grdLoading = False
        bFormLoading = False

    End Sub

    ''' <summary>
    ''' Adds a new commission row for the selected company in the dataset only. The row reaches the
    ''' database when btnCloseCommissions_Click runs Update.
    ''' </summary>
    Private Sub btnAddCommission_Click(eventSender As Object, eventArgs As EventArgs) Handles btnAddCommission.Click

        ' "Other/Custom" may be added any number of times; every other type is limited to one per
        ' company.
        If cboComType.Text <> "Other/Custom" Then
            If CommissionTypeExistsFor(lstCompanies.SelectedItem.tag, cboComType.Text) = True Then
                MessageBox.Show("This type of Commission already exists for " & lstCompanies.Text & "! Please choose a different commission type.", "Not Added", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        Dim newDR As DataRow = IpmainDataSet.CommPer.Rows.Add()
        newDR("companyID") = lstCompanies.SelectedItem.tag
        newDR("type") = cboComType.Text

        dgComm.Focus()

        ' NewRowIndex is the grid's blank "new row" placeholder, so one less is the last data row,
        ' which is taken to be the row just appended. For example, with three data rows
        ' NewRowIndex is 3 and RcdNo is 2.
        Dim RcdNo As Integer = dgComm.NewRowIndex - 1
        dgComm.CurrentCell = dgComm.Item(0, RcdNo)
        ' Switching briefly to EditProgrammatically lets BeginEdit open the first cell of the new
        ' row for typing. The normal keystroke/F2 mode is then restored.
        dgComm.EditMode = DataGridViewEditMode.EditProgrammatically
        dgComm.BeginEdit(True)
        dgComm.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2

    End Sub

    Private Sub btnCloseCommissions_Click(sender As Object, e As EventArgs) Handles btnCloseCommissions.Click

        Try
            ' EndEdit commits any pending edit to the dataset, and Update then writes added,
            ' changed and removed rows. The panel hides only if both succeed, so a failed save
            ' keeps the grid open with its changes.
            CommPerBindingSource.EndEdit()
            CommPerTableAdapter.Update(IpmainDataSet.CommPer)
            fraCoPer.Visible = False

            ' When a company edit is still open, the list stays disabled until that edit is saved
            ' or cancelled.
            If Not editing Then
                lstCompanies.Enabled = True
            End If
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show("Error saving changes!" & vbNewLine & "Details: " & ex.Message, "Error saving Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        txtComm.Focus()

    End Sub

    Private Sub btnCloseCommissions_Leave(eventSender As Object, eventArgs As EventArgs) Handles btnCloseCommissions.Leave

        ' If the grid is visible set focus to the commission name combobox
        If fraCoPer.Visible Then
            cboComType.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Opening commissions is refused only while a new company is being added. While an existing
    ''' company is being edited, its commissions can still be opened.
    ''' </summary>
    Private Sub btnAddCommPercent_Click(eventSender As Object, eventArgs As EventArgs) Handles btnAddCommPercent.Click

        If (addOrEdit = 0 AndAlso editing) Then
            MessageBox.Show("Please Save or Cancel current edit!", "Cannot setup Commissions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If lstCompanies.SelectedIndex < 0 Then
            MessageBox.Show("Please select a Company first!", "Cannot setup Commissions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        RefreshCommPerGrid()
        ' The list is disabled so the selection, and with it the grid filter, cannot change while
        ' the panel is open.
        lstCompanies.Enabled = False
        lblHeadComm.Text = " Setup Commissions for " & lstCompanies.Text
        fraCoPer.Visible = True
        fraCoPer.BringToFront()

    End Sub

    Private Sub btnDeleteCommission_Click(sender As Object, e As EventArgs) Handles btnDeleteCommission.Click

        ' A count of one means only the blank new-row placeholder is left.
        If dgComm.RowCount = 1 Then
            MessageBox.Show("There are no rows to delete", "Cannot Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If MessageBox.Show("Are you sure you would like to delete this Commission Percentage?", "Delete Commission", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            ' Removing the grid row removes the bound dataset row; the delete reaches the database
            ' on the next close of the commission panel.
            dgComm.Rows.Remove(dgComm.CurrentRow)
            dgComm.Refresh()
        End If


    End Sub

    Private Sub btnSendEmail_Click(sender As Object, e As EventArgs) Handles btnSendEmail.Click

        ' Nothing happens when the company has no email address.
        If String.IsNullOrEmpty(txtEmail.Text) Then
            Exit Sub
        Else
            WriteAlfAudit("frmCompanies", "btnSendEmail click", "Send Emails initiated from frmCompanies")
            ' frmEmail is shown before its fields are set, then RecordID is set to -1, the compose
            ' view opens, and the company address fills the To box.
            frmEmail.Show()
            frmEmail.RecordID = -1
            frmEmail.lnkComposeEmail_Click(sender, e)
            frmEmail.txtToCompose.Text = txtEmail.Text
            frmEmail.Show()
        End If
    End Sub

    Private Sub btnGoWebsite_Click(eventSender As Object, eventArgs As EventArgs) Handles btnGoWebsite.Click

        Call OpenWebPage(txtWebsite.Text)

    End Sub

    ''' <summary>
    ''' Admins only, and only when no other add or edit is open.
    ''' </summary>
    Private Sub lblAdd_Click(eventSender As Object, eventArgs As EventArgs) Handles lblAdd.Click

        If currentLogin.IsAdmin = False Then
            MessageBox.Show("Sorry. You do not have access to add Company Information!", "Cannot Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If editing = True Then
            MessageBox.Show("Please Save or Cancel current edit!", "Cannot Add", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        ' The commission button is hidden because commission setup keys on the selected list item,
        ' and a company being added has none.
        btnAddCommPercent.Hide()
        editing = True
        addOrEdit = 0
        lstCompanies.Enabled = False
        UnlockAllBoxes()
        ClearAllTextBoxes()

        ' Each option combo starts at its first entry, so a new company never begins with a blank
        ' option.
        cboColl.SelectedIndex = 0
        cboBase.SelectedIndex = 0
        cboPay.SelectedIndex = 0
        cboFeeOptions.SelectedIndex = 0

        btnSave.Show()
        btnCancel.Show()
        txtName.Focus()

    End Sub

    ''' <summary>
    ''' Only after confirmation, this drops the pending add or edit: the selection clears, the
    ''' fields empty and lock, and the commission button returns.
    ''' </summary>
    Private Sub btnCancel_Click(eventSender As Object, eventArgs As EventArgs) Handles btnCancel.Click

        If MessageBox.Show("Are you sure you want to cancel changes?", "Confirm Cancellation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            lstCompanies.Enabled = True
            lstCompanies.SelectedIndex = -1
            ClearAllTextBoxes()
            LockAllBoxes()
            addOrEdit = 0
            editing = False
            btnSave.Hide()
            btnCancel.Hide()
            btnAddCommPercent.Show()

            ' Clears any validation markers left on the email and website fields.
            SetErrorText(txtEmail, String.Empty, MessageType.Error)
            SetErrorText(txtWebsite, String.Empty, MessageType.Error)

        End If

    End Sub

    ''' <summary>
    ''' Restores the note from txtNotes.Tag, which holds the last saved text. The button text goes
    ''' back to "Edit"; lblDelCo_Click reads that text as the sign that no note edit is open.
    ''' </summary>
    Private Sub btnCancelMemo_Click(eventSender As Object, eventArgs As EventArgs) Handles btnCancelMemo.Click

        txtNotes.Text = CStr(txtNotes.Tag)
        btnSaveMemo.Text = "Edit"
        btnCancelMemo.Enabled = False
        txtNotes.ReadOnly = True

    End Sub

    Private Sub btnCloseNAIC_Click(eventSender As Object, eventArgs As EventArgs) Handles btnCloseNAIC.Click


        ' Focusing the button takes focus from the grid, so a cell still being typed in is
        ' committed before EndEdit.
        btnCloseNAIC.Focus()

        Try
            ' As with commissions, the panel hides and the list re-enables only after the save
            ' succeeds.
            NAICcodesBindingSource.EndEdit()
            NAICcodesTableAdapter.Update(IpmainDataSet.NAICcodes)
            fraNAIC.Hide()
            lstCompanies.Enabled = True
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show("Error saving changes!" & vbNewLine & "Details: " & ex.Message, "Error saving Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnDeleteNAIC_Click(eventSender As Object, eventArgs As EventArgs) Handles btnDeleteNAIC.Click

        ' A selected row must exist first, but the row removed is the grid's current row. The
        ' removal is saved when the panel closes.
        If dgNAIC.SelectedRows.Count <= 0 Then
            MessageBox.Show("Please select a row to delete first.", "Cannot Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If MessageBox.Show("Are you sure you would like to delete this NAIC Code?", "Delete NAIC Code", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            dgNAIC.Rows.Remove(dgNAIC.CurrentRow)
        End If

    End Sub

    ''' <summary>
    ''' Deletion requires a selection, an admin login, no open company edit, no open note edit, the
    ''' user's confirmation, and no live policies for the company.
    ''' </summary>
    Private Sub lblDelCo_Click(eventSender As Object, eventArgs As EventArgs) Handles lblDelCo.Click

        If lstCompanies.SelectedItem Is Nothing Then Exit Sub

        If currentLogin.IsAdmin = False Then
            MessageBox.Show("Sorry. You do not have access to delete Company Information!", "Cannot Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If editing = True Then
            MessageBox.Show("Please Save or Cancel current edit!", "Cannot Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If btnSaveMemo.Text = "Save" Then
            MessageBox.Show("Please finish editing Note!", "Cannot Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If MessageBox.Show("Are you sure you want to Delete this company?", "Delete Company", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then Exit Sub

        If CompanyHasPoliciesAssociatedWithIt(lstCompanies.SelectedItem.tag) = True Then
            MessageBox.Show("Company cannot be deleted because some policies are associated with it", "Delete Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' NAIC codes are deleted outright first, while the company row below is only soft-deleted
        ' with timestamps and the deleting user's RecordID. The two statements run as separate
        ' calls.
        SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, "DELETE FROM NAICCodes WHERE companyID = @RecordID", New SqlParameter("@RecordID", lstCompanies.SelectedItem.tag))

        SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, "UPDATE companyInfo SET Deleted = 1, DateModified = GETDATE(), DateDeleted = GETDATE(), DeletedBy = @DeletedBy WHERE companyID = @RecordID", New SqlParameter("@RecordID", lstCompanies.SelectedItem.tag), New SqlParameter("@DeletedBy", currentLogin.RecordID))

        MessageBox.Show("Company Deleted Successfully", "Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The reload drops the deleted company, because it now has Deleted = 1.
        RefreshCompanyList()

        Dim CompaniesThrd As Thread

        ' gCache.RefreshCompaniesCache runs on its own thread, so the form does not wait for it.
        CompaniesThrd = New Thread(AddressOf gCache.RefreshCompaniesCache)
        CompaniesThrd.Start()

        editing = False

        ' The fields are unlocked, emptied and locked again, leaving the form in view mode with no
        ' selection.
        UnlockAllBoxes()
        ClearAllTextBoxes()

        lstCompanies.Enabled = True
        lstCompanies.SelectedIndex = -1
        LockAllBoxes()

    End Sub

    ''' <summary>
    ''' Admins only; a company must be selected and no other edit may be open.
    ''' </summary>
    Private Sub lblEdit_Click(eventSender As Object, eventArgs As EventArgs) Handles lblEdit.Click

        If currentLogin.IsAdmin = False Then
            MessageBox.Show("Sorry. You do not have access to edit Company Information!", "Cannot Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If editing = True Then
            MessageBox.Show("Please Save or Cancel current edit!", "Cannot Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If lstCompanies.SelectedIndex < 0 Then
            MessageBox.Show("Please select a Company first!", "Cannot Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        editing = True
        lstCompanies.Enabled = False

        UnlockAllBoxes()
        btnSave.Show()
        btnCancel.Show()

        ' addOrEdit = 1 marks an edit of the selected company, as opposed to 0 for adding a new
        ' one.
        addOrEdit = 1
        txtName.Focus()

    End Sub

    ''' <summary>
    ''' Clicking a panel's header raises that panel above any control overlapping it.
    ''' </summary>
    Private Sub lblHead_Click(eventSender As Object, eventArgs As EventArgs) Handles lblHead.Click

        fraNAIC.BringToFront()

    End Sub

    Private Sub lblHeadComm_Click(eventSender As Object, eventArgs As EventArgs) Handles lblHeadComm.Click

        fraCoPer.BringToFront()

    End Sub

    ''' <summary>
    ''' Unlike commission setup, NAIC setup is refused during any open edit, whether adding or
    ''' editing.
    ''' </summary>
    Private Sub lblNAIC_Click(eventSender As Object, eventArgs As EventArgs) Handles lblNAIC.Click

        If editing Then
            MessageBox.Show("Please Save or Cancel current edit!", "Cannot setup NAIC Codes", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If lstCompanies.SelectedItem Is Nothing Then
            MessageBox.Show("Please select a Company first!", "Cannot setup NAIC Codes", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        RefreshNAICGrid()
        ' The header shows the selected item's value, which is the company name it was given.
        lblHead.Text = " Manage NAIC Codes for " & lstCompanies.SelectedItem.value
        fraNAIC.Show()
        fraNAIC.BringToFront()
        lstCompanies.Enabled = False

    End Sub

    Private Sub btnDone_Click(eventSender As Object, eventArgs As EventArgs)

        Me.Close()
        frmMainMenu.Show()

    End Sub


End Class
