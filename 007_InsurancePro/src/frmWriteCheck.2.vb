' Partial form class for writing one check against a bank account, and for editing or deleting a
' saved one. Every constructor sets loading to True, so the change handlers ignore events until
' Load has filled the screen. Load then sets loading to False as its last step. Load checks
' access, picks the bank account, fills the payee, account and print-position fields, and assigns
' a check number before LoadScreenFields runs. Activated copies a saved check into the fields and
' sets editMode. The TextChanged handlers set edited, which cboBank_SelectedValueChanged reads
' before it clears the entry. WritingPaymentCheck locks most inputs and blocks closing through the
' window.
Imports InsurancePro.Setup

Partial Friend Class frmWriteCheck
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	Public Sub New(ByVal recordID As Integer)
		MyBase.New()
		loading = True
		InitializeComponent()
		Me.MdiParent = frmMain
		' Loads the check by record ID, and loads its policyholder only when the check has a
		' client ID above zero.
		Check = New check(recordID)
		If Check.ClientID > 0 Then
			Client = modGlobal.LoadPolicyHolder(Check.ClientID)
		End If
		_NewCheck = False
	End Sub

	''' <summary>
	''' Opens the frmWriteCheck
	''' </summary>
	''' <param name="Chk">A check object representing the check to be loaded</param>
	''' <remarks></remarks>
	Public Sub New(ByVal Chk As check)
		MyBase.New()
		loading = True
		InitializeComponent()
		Me.MdiParent = frmMain
		Check = Chk
		' When Chk is Nothing, Check stays Nothing and _NewCheck keeps its default of False.
		If Check IsNot Nothing Then
			Client = modGlobal.LoadPolicyHolder(Check.ClientID)
			_NewCheck = False
		End If
	End Sub

	''' <summary>
	''' Opens the frmWriteCheck for a new check.
	''' </summary>
	''' <remarks></remarks>
	Public Sub New()
		MyBase.New()
		loading = True
		InitializeComponent()
		Me.MdiParent = frmMain
		_NewCheck = True
		Check = New check
		Client = Nothing
		' The handler returns at once here because loading was just set to True, so this call
		' changes nothing on screen.
		cboBank_SelectedValueChanged(Nothing, Nothing)
	End Sub

	''' <summary>
	''' Opens the frmWriteCheck for a payment check.
	''' </summary>
	''' <param name="PayingPolicy">Policyholder for payment</param>
	''' <remarks></remarks>
	Public Sub New(ByVal PayingPolicy As PolicyHolder)
		MyBase.New()
		loading = True
		InitializeComponent()
		' PayingPolicy must not be Nothing, because its Policy.RecordID becomes the new check's
		' ClientID. Unlike the other constructors, this one does not set MdiParent.
		Client = PayingPolicy
		Check = New check
		Check.ClientID = Client.Policy.RecordID
		_NewCheck = True
	End Sub

	Public WithEvents btnPrintSettings As System.Windows.Forms.Button
#End Region

#Region "Variables"

#Region "Private"
    ''' <summary>
    ''' Stays True from construction until the end of Load, so events raised while Load fills the
    ''' controls are not counted as user edits.
    ''' </summary>
    Private loading As Boolean = True
    ''' <summary>
    ''' Set just before the form closes itself (denied access, after a delete), so FormClosing skips
    ''' its confirmation and the payment-check block.
    ''' </summary>
    Private CloseForm As Boolean = False
    Private _NewCheck As Boolean = False
#End Region

#Region "Public"
    ''' <summary>
    ''' When True, Load skips the access check and disables most inputs, and FormClosing refuses to
    ''' close unless CloseForm is set.
    ''' </summary>
    Public Property WritingPaymentCheck() As Boolean
        Get
            Return _WritingPaymentCheck
        End Get
        Set(ByVal value As Boolean)
            _WritingPaymentCheck = value
        End Set
    End Property
    Public Property Client() As PolicyHolder
        Get
            Return _Client
        End Get
        Set(ByVal value As PolicyHolder)
            _Client = value
        End Set
    End Property
    Public Property Check() As check
        Get
            Return _Check
        End Get
        Set(ByVal value As check)
            _Check = value
        End Set
    End Property
#End Region

#End Region

#Region "Control Events"

    ''' <summary>
    ''' In edit mode, a Yes keeps the entered fields, marks them edited and assigns the next number
    ''' for the new account. A No, or a change outside edit mode, offers to save pending edits and
    ''' then starts a blank check for the new account. If the save sets fail, the handler returns
    ''' before clearing, so the entry stays on screen.
    ''' </summary>
    Private Sub cboBank_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBank.SelectedValueChanged
        If loading Then
            Exit Sub
        End If

        Dim acct As Integer = -1
        If editMode = True Then
            If MsgBox("You are changing the bank account." & vbCrLf & "This will change the check number on this yes." & vbCrLf & "Would you like to proceed?", MsgBoxStyle.YesNo, "Change Bank Account") = MsgBoxResult.Yes Then
                edited = True
                ' SelectedItem is read late-bound, so the selected item must expose RecordID.
                acct = cboBank.SelectedItem.RecordID
                txtChkNum.Text = GetNextCheckNum(acct).ToString.Trim
                Exit Sub
            End If
        End If
        If edited = True Then
            If MsgBox("Do you want to save the changes you made?", MsgBoxStyle.YesNo, "Save Changes") = MsgBoxResult.Yes Then
                SaveCheck()
                If fail = True Then Exit Sub
                edited = False
            End If
        End If

        ' ClearEntry replaces Check with a new object, so the on-screen check is no longer linked
        ' to the saved record.
        ClearEntry()
        acct = cboBank.SelectedItem.RecordID
        txtChkNum.Text = GetNextCheckNum(acct).ToString.Trim
        edited = False
    End Sub

    Private Sub cboBank_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboBank.TextChanged
        If loading Then
            Exit Sub
        End If

        edited = True
    End Sub

    ''' <summary>
    ''' Resets the entry fields and Check. The payee combo and txtChkNum are left as they are, and
    ''' callers set the number afterward.
    ''' </summary>
    Private Sub ClearEntry()
        txtChkN.Text = ""
        txtStartDate.Value = LocalTime.Date
        txtAmount.Text = ""
        lblAmount.Text = ""
        txtMemo.Text = ""
        cboPayType.SelectedIndex = -1
        txtCo.Text = ""
        txtPolicy.Text = ""
        Check = New check
        edited = False
        lblMsg.Text = ""
    End Sub

    Private Sub cboPayto_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboPayto.TextChanged
        If loading Then
            Exit Sub
        End If

        edited = True
    End Sub

    Private Sub cboPayType_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboPayType.TextChanged
        If loading Then
            Exit Sub
        End If

        edited = True
    End Sub

    ''' <summary>
    ''' Runs only when the typed account is not in the list and is not empty. Administrators may add
    ''' it as a new AccountCategory. Other users are told to pick from the list, and focus returns
    ''' to the combo.
    ''' </summary>
    Private Sub cboPayType_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboPayType.Leave
        Dim Resp As Short
        If CboNotInList(Me.cboPayType) And Not cboPayType.Text = vbNullString Then
            If currentLogin.IsAdmin = True Then
                Resp = MsgBox("Do you want to add this Account?", MsgBoxStyle.YesNo, "Item not in list")
                If Resp = MsgBoxResult.Yes Then
                    Dim ac As New AccountCategory()
                    ac.Account = cboPayType.Text
                    ac.Save()
                    Dim n As New Note()
                    Dim a As Agent = Nothing
                    If currentLogin.RecordID > 0 Then
                        n.AgentLinkID = currentLogin.RecordID
                        a = currentLogin
                        n.Text = String.Format("New account named {0} created by {1} from the check writing screen.", ac.Account, a.Name)
                    Else
                        n.Text = String.Format("New account named {0} created from check writing screen.", ac.Account)
                    End If
                    ' The cache is refreshed first so the combo can be refilled with the new
                    ' account preselected by name.
                    gCache.RefreshAccountCategoriesCache()
                    gCache.Accounts.FillComboBox(cboPayType, gCache.Accounts(cboPayType.Text))
                End If
            Else
                MsgBox("Please Choose an Account from list", MsgBoxStyle.Critical, "Choose from List")
                cboPayType.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The signature feature needs enforced login, because the signature is loaded for the current
    ''' login's RecordID.
    ''' </summary>
    Private Sub chkSign_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSign.CheckStateChanged
        If chkSign.Checked = True Then
            If UserOptions.RequireLogin = False Then
                ' Clearing the box raises this handler again. That call does nothing, because
                ' Checked is now False.
                chkSign.Checked = False
                If MsgBox("Sorry, you must have the login enforced for this feature to work." & vbCrLf & vbCrLf & "Would you like to turn the enforce login feature on now?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Cannot print signature") = MsgBoxResult.Yes Then
                    frmAgency.Show()
                End If
            Else
                LoadSignature(picSign, currentLogin.RecordID)
            End If
        End If
    End Sub

    Private Sub cmdSelClient_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelClient.Click
        ' Resets the chooser's filter flag before the dialog opens, so the chooser reads this
        ' value when it starts.
        chooseClientsAll = False
        frmChooseClient.ShowDialog()
        If frmChooseClient.ClientID > 0 Then
            Client = LoadPolicyHolder(frmChooseClient.ClientID)
            FillClientInfo()
        Else
            cboClientG.Text = "Not Selected"
            txtCo.Text = String.Empty
            txtPolicy.Text = String.Empty

        End If
    End Sub

    Private Sub btnPrintMultipleChecks_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrintMultipleChecks.Click
        ' Close runs FormClosing, which may ask for confirmation or cancel in payment mode, but
        ' the multi-check form is shown either way.
        Me.Close()
        frmWriteMCheck.Show()
    End Sub

    ''' <summary>
    ''' Runs on every activation, not only the first. Users without write-check access and outside
    ''' payment mode leave before the panels are hidden or any fields are filled.
    ''' </summary>
    Private Sub frmWriteCheck_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated


        Me.Top = 20
        Me.Left = 20
        If WritingPaymentCheck = False Then
            If currentLogin.HasAccessToWriteCheck = False Then
                Exit Sub
            End If
            cboPayto.Focus()
        End If
        fraPrintCheck.Visible = False
        fraPrintSet.Visible = False
        ' For a saved check, the fields are rewritten from Check each time the form is activated.
        ' Edits not yet copied into Check are replaced. Load leaves editMode False, and this sets
        ' it True.
        If Check IsNot Nothing AndAlso Check.Id > 0 Then
            txtStartDate.Text = Check.CheckDate
            txtChkNum.Text = Check.CheckNumber
            cboPayto.Text = String.Empty
            ' The text is cleared first so that SelectedText inserts the payee into an empty box
            ' instead of adding to existing text.
            cboPayto.SelectedText = Check.PayTo
            cboPayType.Text = Check.Account
            ' C2 formats as currency with two decimals in the current culture, e.g. 1234.5 becomes
            ' $1,234.50 under en-US.
            txtAmount.Text = Check.Amount.ToString("C2")
            txtMemo.Text = Check.Memo
            If Check.ClientID > 0 Then
                If Client Is Nothing Then
                    Client = LoadPolicyHolder(Check.ClientID)
                End If
            End If
            editMode = True
        End If
    End Sub

    ''' <summary>
    ''' Only Frame1 and its direct child controls are colored; controls nested deeper keep their
    ''' colors.
    ''' </summary>
    Private Sub GrayOut()
        Dim c As System.Drawing.Color
        c = System.Drawing.Color.Gainsboro
        Frame1.BackColor = c
        For Each ctrl As Control In Frame1.Controls
            ctrl.BackColor = c
        Next
    End Sub

    Private Sub frmWriteCheck_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        If WritingPaymentCheck = False Then
            If currentLogin.HasAccessToWriteCheck = False Then
                MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
                frmMainMenu.Show()
                CloseForm = True
                ' Close is queued with BeginInvoke so it runs after Load returns. CloseForm makes
                ' FormClosing allow it without a prompt. loading stays True on this path.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Exit Sub
            End If
        End If
        frmLoading.Show()
        ' Lets the loading window paint before the slow queries below.
        Application.DoEvents()
        lblMoreInfo.Visible = False
        optFeed(1).Checked = True
        cmdSelClient.Visible = True
        Me.cboClientG.ReadOnly = True
        datLoad.ConnectionString = ServerConfig.ConnectionString
        Dim currentAgent As Agent = gCache.GetCurrentAgent()
        ' With no cached agent, a placeholder with RecordID -1 and no default bank is used, so the
        ' default-bank lookup still receives an agent.
        If currentAgent Is Nothing Then
            currentAgent = New Agent()
            currentAgent.Name = "Admin"
            currentAgent.RecordID = -1
            currentAgent.DefaultBankAccountID = -1
        End If
        Dim curLoc As AgencyLocation = gCache.GetCurrentLocation
        _BankAccounts = New BankAccounts()
        _BankAccounts.FillComboBox(cboBank, False, -1)
        ' A saved bank ID is matched against the loaded accounts. If none matches, the selection
        ' is left as FillComboBox set it. If the lookup throws, the agent or location default is
        ' used.
        If Check.BankId > 0 Then
            Try
                Dim Results = From x In _BankAccounts Where x.RecordID = Check.BankId
                If Results.Count > 0 Then
                    cboBank.SelectedItem = Results(0)
                End If
            Catch ex As Exception
                Dim cBank = _BankAccounts.GetDefaultBankAccountID(currentAgent, curLoc)
                If cBank IsNot Nothing Then
                    cboBank.SelectedItem = cBank
                Else
                    ' Selecting index 0 needs at least one bank account in the list; the RecordID
                    ' read below also needs a selected bank.
                    cboBank.SelectedIndex = 0
                End If
            End Try

        Else
            Dim cBank = _BankAccounts.GetDefaultBankAccountID(currentAgent, curLoc)
            If cBank IsNot Nothing Then
                cboBank.SelectedItem = cBank
            Else
                cboBank.SelectedIndex = 0
            End If
        End If
        lblMsg.Text = ""

        'fill in the labels with the company information
        lblAgency(0).Text = currentAgencyLocation.Name
        lblAgency(1).Text = currentAgencyLocation.AddressLine1
        lblAgency(2).Text = currentAgencyLocation.AddressLine2
        lblAgency(3).Text = currentAgencyLocation.City
        lblAgency(4).Text = currentAgencyLocation.State
        lblAgency(5).Text = currentAgencyLocation.Zip
        ' Preselecting the first company and then setting index -1 leaves the payee list filled
        ' but blank. This requires at least one cached company.
        gCache.Companies.FillComboBox(cboPayto, gCache.Companies.Items(0))
        cboPayto.SelectedIndex = -1

        ' Account names are loaded in alphabetical order. Items are added without clearing the
        ' list first.
        Using rs As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM Accounts WITH (nolock) order by Account")
            If rs.HasRows Then
                Do While rs.Read()
                    cboPayType.Items.Add(rs("Account").ToString)
                Loop
            End If
        End Using
        ' Only the first row of checkSettings is read into the ten print-position fields.
        Using rst As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "Select * from checkSettings with (nolock)")
            If rst.HasRows Then
                rst.Read()
                txtSetDateTop.Text = rst("dateTop")
                txtSetDateLeft.Text = rst("dateLeft")
                txtSetPayeeTop.Text = rst("payeeTop")
                txtSetPayeeLeft.Text = rst("payeeLeft")
                txtSetNumericAmountTop.Text = rst("namountTop")
                txtSetNumericAmountLeft.Text = rst("namountLeft")
                txtSetWordAmountTop.Text = rst("wamountTop")
                txtSetWordAmountLeft.Text = rst("wamountLeft")
                txtSetMemoTop.Text = rst("memoTop")
                txtSetMemoLeft.Text = rst("memoLeft")
            End If
        End Using

        ' loading is still True, so this call returns at once; the check number is set by the
        ' lines that follow.
        cboBank_SelectedValueChanged(Nothing, Nothing)
        Dim acct As Integer = cboBank.SelectedItem.RecordID
        ' A check with no number gets the next number for the selected account, and that number is
        ' stored on Check. A saved number is shown unchanged.
        If String.IsNullOrEmpty(Check.CheckNumber) Then
            txtChkNum.Text = GetNextCheckNum(acct).ToString.Trim
            Check.CheckNumber = txtChkNum.Text
        Else
            txtChkNum.Text = Check.CheckNumber
        End If
        Dim aName As String = String.Empty
        cboClientG.Text = "Not selected"
        cboClientG.ReadOnly = True
        If Check.Id > 0 Then
            txtStartDate.Value = Check.CheckDate
        Else
            txtStartDate.Text = LocalTime.Date
        End If
        editMode = False
        edited = False

        ' A check without a saved ID takes today's date and the selected bank before
        ' LoadScreenFields copies it to the screen.
        If Check.Id < 1 Then
            Check.CheckDate = LocalTime.Date
            Check.BankId = cboBank.SelectedItem.RecordID
        End If
        LoadScreenFields(Check)
        CheckForMultiple()
        lblNextCheck.Visible = False
        lblPrevious.Visible = False
        frmLoading.Close()
        ' Payment checks keep only the fields that are still enabled; the frames and the account,
        ' client and bank selectors are locked and grayed.
        If WritingPaymentCheck = True Then
            Frame1.Enabled = False
            Frame2.Enabled = False
            GrayOut()
            cboPayType.Enabled = False
            cboClientG.Enabled = False
            cboBank.Enabled = False
        End If
        ' Cleared last, so change events raised by the fills above are ignored and only later user
        ' changes set edited.
        loading = False
    End Sub


    ''' <summary>
    ''' Removes the hover underline from every link label when the pointer is over the form itself;
    ''' each label's MouseMove underlines it again.
    ''' </summary>
    Private Sub frmWriteCheck_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        lblCancel.Font = FontChangeUnderline(lblCancel.Font, False)
        lblNext.Font = FontChangeUnderline(lblNext.Font, False)
        lblNew.Font = FontChangeUnderline(lblNew.Font, False)
        lblNextCheck.Font = FontChangeUnderline(lblNextCheck.Font, False)
        lblPrevious.Font = FontChangeUnderline(lblPrevious.Font, False)
        lblGo.Font = FontChangeUnderline(lblGo.Font, False)
        lblVoid.Font = FontChangeUnderline(lblVoid.Font, False)
        lblDel.Font = FontChangeUnderline(lblDel.Font, False)
        lblPrintCheck.Font = FontChangeUnderline(lblPrintCheck.Font, False)
    End Sub

    Private Sub frmWriteCheck_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If CloseForm = True Then
            Exit Sub
        End If
        ' In payment mode the window cannot be closed this way; only code that sets CloseForm
        ' first can close it.
        If WritingPaymentCheck = True Then
            MsgBox("Please click on Save and Exit", MsgBoxStyle.Information, "Denied")
            eventArgs.Cancel = True
            Exit Sub
        End If
        Select Case MsgBox("Are you sure you want to cancel and return to Main Menu?", MsgBoxStyle.YesNo, "Confirm Cancel")

            Case MsgBoxResult.Yes
                ' On confirm, prnCheck chooses the multi-check form as the next screen. Otherwise
                ' the main menu opens, unless viewingCustomer is set.
                If prnCheck = True Then
                    Dim fMulChk As frmWriteMCheck = New frmWriteMCheck
                    fMulChk.Show()
                Else
                    If viewingCustomer = False Then
                        frmMainMenu.Show()
                    End If
                End If
                WritingPaymentCheck = False
            Case MsgBoxResult.No
                eventArgs.Cancel = True
        End Select
    End Sub

    Private Sub lblCanc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCanc.Click
        fraPrintCheck.Visible = False
    End Sub


    Private Sub lblCanc_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblCanc.MouseMove
        lblCanc.Font = FontChangeUnderline(lblCanc.Font, True)
    End Sub


    Private Sub lblCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCancel.Click
        Me.Close()
    End Sub


    Private Sub lblCancel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblCancel.MouseMove
        lblCancel.Font = FontChangeUnderline(lblCancel.Font, True)
    End Sub


    Private Sub lblCloseA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCloseA.Click
        Dim db As PRISATRO.Utilities.Database.PRISATRODatabase = New PRISATRO.Utilities.Database.PRISATRODatabase(ServerConfig.ConnectionString)
        Dim SQLCmd As SqlClient.SqlCommand = Nothing
        ' The UPDATE has no WHERE clause, so every row of checkSettings takes these values; Load
        ' reads back the first row.
        Dim SQLstr As String = "UPDATE checkSettings" & " SET dateTop=@dateTop,dateLeft=@dateLeft,payeeTop=@payeeTop,payeeLeft=@payeeLeft,namountTop=@namountTop" & ",namountLeft=@namountLeft,wamountTop=@wamountTop,wamountLeft=@wamountLeft,memoTop=@memoTop,memoLeft=@memoLeft"
        Try
            SQLCmd = New SqlClient.SqlCommand(SQLstr, db.Connection)
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@dateTop", txtSetDateTop.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@dateLeft", txtSetDateLeft.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@payeeTop", txtSetPayeeTop.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@payeeLeft", txtSetPayeeLeft.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@namountTop", txtSetNumericAmountTop.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@namountLeft", txtSetNumericAmountLeft.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@wamountTop", txtSetWordAmountTop.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@wamountLeft", txtSetWordAmountLeft.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@memoTop", txtSetMemoTop.Text))
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@memoLeft", txtSetMemoLeft.Text))
            db.Connection.Open()
            ' The update runs in a transaction. On an exception the error is logged and the
            ' transaction rolled back, and Finally closes the connection.
            SQLCmd.Transaction = db.Connection.BeginTransaction()
            SQLCmd.ExecuteNonQuery()
            SQLCmd.Transaction.Commit()
        Catch ex As Exception
            Logging.Log(ex.ToString())
            SQLCmd.Transaction.Rollback()
        Finally
            db.CloseConnection()
        End Try

        ' The settings panel closes and the print panel comes to the front whether or not the save
        ' succeeded.
        fraPrintSet.Visible = False
        fraPrintCheck.BringToFront()
    End Sub


    Private Sub lblCloseA_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblCloseA.MouseMove
        lblCloseA.Font = FontChangeUnderline(lblCloseA.Font, True)
    End Sub


    ''' <summary>
    ''' Deleting is allowed only for a saved check shown in edit mode, and never while writing a
    ''' payment check.
    ''' </summary>
    Private Sub lblDel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblDel.Click
        If WritingPaymentCheck = True Then
            Exit Sub
        End If
        If editMode = False Then
            Exit Sub
        End If
        Dim r As Short
        ' Any non-zero RecConfirm counts as reconciled. A reconciled check can be deleted only
        ' when the admin option allows it and the user confirms a second warning.
        If CShort(Check.RecConfirm) Then
            If UserOptions.AdminCanModifyReconciledTransactions = False Then
                MsgBox("This check cannot be modified as it has been reconciled!", MsgBoxStyle.Critical, "Cannot Modify")
                Exit Sub
            End If
            r = MsgBox("Check has been RECONCILED already!" & vbCrLf & "Are you sure you still want to Delete?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Delete Transaction")
            If r = MsgBoxResult.No Then

                Exit Sub
            End If
        End If
        ' When payments are listed on the screen, the prompt warns that deleting removes this
        ' withdrawal's link to them.
        If dgvPayments.RowCount > 0 Then
            r = MsgBox("Deleting this withdrawal will remove the association this withdrawal has with the payments seen on this screen." & vbCrLf & "Are you sure you want to delete this check?", MsgBoxStyle.YesNo, "Confirm Delete")
        Else
            r = MsgBox("Are you sure you want to delete this check?", MsgBoxStyle.YesNo, "Confirm Delete")
        End If

        If r = MsgBoxResult.Yes Then
            ' The balance is updated from the check's amount and bank before Delete runs, while
            ' Check still holds those values.
            UpdateBalance(Check.Amount, True, Check.BankId)
            Check.Delete(currentLogin.RecordID)
            edited = False
            ' A blank check form replaces this one. CloseForm lets it close without the cancel
            ' prompt.
            Dim frm As New frmWriteCheck
            frm.Show()
            CloseForm = True
            Me.Close()
        Else
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Underlines the delete link and clears the underline on the void and print links beside it.
    ''' </summary>
    Private Sub lblDel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblDel.MouseMove
        lblDel.Font = FontChangeUnderline(lblDel.Font, True)
        lblVoid.Font = FontChangeUnderline(lblVoid.Font, False)
        lblPrintCheck.Font = FontChangeUnderline(lblPrintCheck.Font, False)
    End Sub


#End Region

End Class
