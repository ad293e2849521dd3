' Runs the commands of the check-entry form: finding a check by number, stepping to the next or
' previous check in the same bank, saving, voiding, printing and reporting. Each lookup reads a
' writeCheck row to get an id, builds a Check from it and passes it to LoadScreenFields.
' LoadScreenFields fills the controls while loading is set, so the TextChanged handlers do not
' mark the form edited. Typing sets edited, and the navigation and print handlers then offer to
' save. SaveCheck validates the form, adjusts bank balances, saves and logs notes, and leaves fail
' False only when it reaches its end, so callers test fail right after calling it. The
' WritingPaymentCheck flag blocks several commands while a payment check is being written.
Partial Friend Class frmWriteCheck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Print-settings panel; btnPrintSettings_Click shows it and brings it to the front.
    ''' </summary>
    Public WithEvents fraPrintSet As System.Windows.Forms.GroupBox
    Public WithEvents lblNext As System.Windows.Forms.Label
    Public WithEvents lblCancel As System.Windows.Forms.Label
    Public WithEvents lblNew As System.Windows.Forms.Label
    Public WithEvents lblNextCheck As System.Windows.Forms.Label
    Public WithEvents lblPrevious As System.Windows.Forms.Label
    Public WithEvents lblGo As System.Windows.Forms.Label
    Public WithEvents lblDel As System.Windows.Forms.Label
    Public WithEvents lblVoid As System.Windows.Forms.Label
    Public WithEvents lblPrintCheck As System.Windows.Forms.Label
    ''' <summary>
    ''' Status line that LoadScreenFields sets from the check's reconciled and printed flags; it is
    ''' blank when neither flag is set.
    ''' </summary>
    Public WithEvents lblMsg As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio group whose index 0, 1 or 2 chooses which of Box1, Box2 and Box3 is visible;
    ''' lblPrintCheck_Click resets it to index 0.
    ''' </summary>
    Public WithEvents optStyle As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray

    ''' <summary>
    ''' Finds a check by the number typed in txtFind, after the user agrees to drop any unsaved
    ''' edits.
    ''' </summary>
    Private Sub lblGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblGo.Click

        If WritingPaymentCheck Then Return

        If edited Then
            Dim v = MessageBox.Show("Cancel current changes?", "Cancel changes", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If v = Windows.Forms.DialogResult.No Then Return
        End If

        If txtFind.Text.Length = 0 Then
            MessageBox.Show("You must first enter a check number.", "Check Number Required", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtFind.Focus()
            Return
        End If

        Dim cID = Check.Id

        ' Check numbers can repeat, so TOP 1 with ORDER BY checkID DESC picks the most recently
        ' created row with that number.
        Using dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT TOP 1 checkid FROM writeCheck  WITH (nolock) WHERE checkNum = @checkNum ORDER BY checkID DESC", New SqlClient.SqlParameter("checknum", txtFind.Text))
            If dr.Read() Then
                Dim m_check As New Check(CInt(dr("checkid")))
                ' The policy holder is reloaded only when the check has a client id above zero;
                ' otherwise Client keeps whatever it held before.
                If m_check.ClientId > 0 Then Client = modGlobal.LoadPolicyHolder(m_check.ClientId)
                LoadScreenFields(m_check)
            Else
                MessageBox.Show("No matching check found!", "Not found", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If

        End Using
        ' These flags are reset even when no check was found, so the form then counts as showing
        ' an existing, unchanged check.
        edited = False
        editMode = True
    End Sub

    ''' <summary>
    ''' Underlines the label while the mouse is over it; the other MouseMove handlers follow the
    ''' same pattern.
    ''' </summary>
    Private Sub lblGo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblGo.MouseMove

        lblGo.Font = modGlobal.FontChangeUnderline(lblGo.Font, True)

    End Sub

    ''' <summary>
    ''' Hands the report query, title and preview choice to frmRptDisplay through modGlobal fields,
    ''' which must all be set before that form is shown.
    ''' </summary>
    Private Sub lblMoreInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblMoreInfo.Click

        ' Single quotes in the check number are doubled so the value stays inside its quoted
        ' literal; every writeCheck row with that number is selected.
        modGlobal.rptQuery = "SELECT * FROM writeCheck WITH (nolock) WHERE checkNum = '" & txtChkNum.Text.Replace("'", "''") & "' ORDER BY checkNum "
        modGlobal.rptType = "Check report for Check# " & txtChkNum.Text & " paid to " & cboPayto.Text & String.Empty
        Dim s = MsgBox("Would you like to preview the report first?", MsgBoxStyle.YesNo, "Generate Preview")
        If s = MsgBoxResult.Yes Then modGlobal.showPreview = True Else modGlobal.showPreview = False
        Dim rRdisp As New frmRptDisplay
        rRdisp.Show()

    End Sub




    ''' <summary>
    ''' Saves the current check and, on success, opens a fresh frmWriteCheck and closes this one so
    ''' another check can be entered.
    ''' </summary>
    Private Sub lblNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblNew.Click

        If WritingPaymentCheck Then
            MsgBox("Please click on Save and Exit", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Denied")
            Return
        End If

        SaveCheck()

        If fail Then Return
        MsgBox("Check entered successfully!", MsgBoxStyle.OkOnly, "Done")
        Dim frmCheckEntrI As New frmWriteCheck
        frmCheckEntrI.Show()
        ' CloseForm is set before Close, as lblNext_Click also does.
        CloseForm = True
        Me.Close()

    End Sub

    Private Sub lblNew_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblNew.MouseMove

        lblNew.Font = modGlobal.FontChangeUnderline(lblNew.Font, True)

    End Sub

    ''' <summary>
    ''' Saves, then closes the form. It hands off to frmWriteMCheck when prnCheck is set; otherwise
    ''' it returns to the main menu unless a customer is being viewed.
    ''' </summary>
    Public Sub lblNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblNext.Click


        SaveCheck()
        If fail Then Return
        ' The confirmation is skipped during simulated testing so a simulated run does not halt on
        ' a modal dialog.
        If Not modGlobal.simTesting Then
            MsgBox("Check entered successfully!", MsgBoxStyle.OkOnly, "Done")
        End If

        CloseForm = True
        Me.Close()

        ' With prnCheck set, frmWriteMCheck is shown and its Command2_Click handler is called
        ' directly, as if its button had been clicked.
        If (modGlobal.prnCheck = True) Then
            frmWriteMCheck.Show()
            frmWriteMCheck.Command2_Click(Nothing, New System.EventArgs())
            Return
        Else
            If (modGlobal.viewingCustomer = False) Then
                frmMainMenu.Show()
            End If
        End If
        Return

    End Sub

    Private Sub lblNext_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblNext.MouseMove

        lblNext.Font = modGlobal.FontChangeUnderline(lblNext.Font, True)

    End Sub

    ''' <summary>
    ''' Moves to the check with the next higher id in the bank selected in cboBank, offering to save
    ''' pending edits first.
    ''' </summary>
    Private Sub lblNextCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblNextCheck.Click

        If WritingPaymentCheck Then Return
        
		Dim answer As Object
        Dim curCheckId As Integer = 0
		If edited = True Then
			answer = MsgBox("Do you want to save the changes you made?", MsgBoxStyle.YesNo, "Save Changes")
			If answer = MsgBoxResult.Yes Then
				curCheckId = Check.Id
				SaveCheck()
				edited = False
            End If
		End If
        ' The search starts from the current check's id. Example: current id 40, with ids 38, 41
        ' and 45 in the same bank, returns 41.
        curCheckId = Check.Id

        Dim myParams As New List(Of SqlClient.SqlParameter)
        myParams.Add(New SqlClient.SqlParameter("curCheckId", curCheckId))
        myParams.Add(New SqlClient.SqlParameter("BankId", cboBank.SelectedItem.RecordID))


        Using dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT TOP 1 * FROM writeCheck WITH (nolock) WHERE checkID > @curCheckId AND bankID = @bankid  ORDER BY checkID", myParams.ToArray)
            ' When no higher id exists the screen stays as it is, but editMode and edited are
            ' still reset below.
            If dr.Read() Then
				Dim n_check As New Check(CInt(dr("checkid")))
				LoadScreenFields(n_check)
			End If

		End Using
		
		editMode = True
		edited = False

    End Sub

    Private Sub lblNextCheck_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblNextCheck.MouseMove

        lblNextCheck.Font = modGlobal.FontChangeUnderline(lblNextCheck.Font, True)

    End Sub

    ''' <summary>
    ''' Steps to the next lower id in the same bank, mirroring lblNextCheck_Click; a failed save
    ''' stops the move so the unsaved edits stay on screen.
    ''' </summary>
    Private Sub lblPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPrevious.Click

        If WritingPaymentCheck Then Return
		
		Dim answer As Object = Nothing
        Dim curCheckId As Integer = 0
		If edited = True Then
			If MsgBox("Do you want to save the changes you made?", MsgBoxStyle.YesNo, "Save Changes") = MsgBoxResult.Yes Then
				curCheckId = Check.Id
				SaveCheck()
                If fail Then Return
                edited = False
			End If
		End If
        curCheckId = Check.Id

        Dim myParams As New List(Of SqlClient.SqlParameter)
        myParams.Add(New SqlClient.SqlParameter("curCheckId", curCheckId))
        myParams.Add(New SqlClient.SqlParameter("BankId", cboBank.SelectedItem.RecordID))


        ' checkID below the current id, with DESC and TOP 1, picks the nearest lower id. Example:
        ' current 41, with 38 and 40 in the bank, gives 40.
        Using dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT TOP 1 * FROM writeCheck WITH (nolock) WHERE checkID < @curCheckId AND bankID = @bankid  ORDER BY checkID DESC", myParams.ToArray)
            If dr.Read() Then
                Dim m_check As New Check(CInt(dr("checkid")))
				
                LoadScreenFields(m_check)
			End If
			
		End Using

		editMode = True
		edited = False

    End Sub
    
    
    
	
    ''' <summary>
    ''' Copies a Check into the controls and makes it the form's current Check.
    ''' </summary>
    Private Sub LoadScreenFields(ByVal m_Check As Check)


        ' loading stops the TextChanged handlers from setting edited while the controls are
        ' filled; it is cleared again on the last line.
        loading = True


        txtStartDate.Text = m_Check.CheckDate
        txtChkNum.Text = m_Check.CheckNumber
        cboPayType.Text = m_Check.Account
        ' The amount is shown as currency text, e.g. 1234.5 becomes $1,234.50 under a US culture.
        txtAmount.Text = m_Check.Amount.ToString("C2")
        txtMemo.Text = m_Check.Memo

        Try
            ' Selects the bank account whose RecordID matches the check; ElementAtOrDefault(0)
            ' gives Nothing when none match, and if anything throws, the first bank is selected.
            cboBank.SelectedItem = (From c In _BankAccounts Where c.RecordID = m_Check.BankId).ElementAtOrDefault(0)
        Catch ex As Exception
            cboBank.SelectedIndex = 0
        End Try

        ' Client details are refilled only for a check with a client, and FillClientInfo reads the
        ' form's Client, not the check passed in here.
        If m_Check.ClientId > 0 Then
            FillClientInfo()
        Else
            cboClientG.Text = "Not Selected"
            txtPolicy.Text = String.Empty
            txtCo.Text = String.Empty
        End If
        ' Assigning the check's PayTo here overrides any payee FillClientInfo chose from the
        ' client's company, so the stored payee text is what appears.
        cboPayto.Text = String.Empty
        cboPayto.Text = m_Check.PayTo
		' Both flags are tested together first so a check that is reconciled and printed gets the
		' combined message.
		If m_Check.RecConfirm = True AndAlso m_Check.Printed = True Then
			lblMsg.Text = "This Check has been reconciled and printed"
        ElseIf m_Check.RecConfirm = True Then
            lblMsg.Text = "This Check has been reconciled"
        ElseIf m_Check.Printed = True Then
            lblMsg.Text = "This Check has been printed"
        Else
            lblMsg.Text = String.Empty
        End If
		
		' The amount in words is set here because txtAmount_TextChanged, which normally keeps it
		' current, is suppressed while loading.
		lblAmount.Text = modGlobal.FigureToWord(modGlobal.valueFromString(m_Check.Amount))

        ' Check is assigned before the two follow-up calls, while loading is still True.
        Me.Check = m_Check
        CheckForMultiple()
        LoadAssociatedPayments()
        loading = False
    End Sub

    Private Sub lblPrevious_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblPrevious.MouseMove

        lblPrevious.Font = modGlobal.FontChangeUnderline(lblPrevious.Font, True)

    End Sub

    ''' <summary>
    ''' Opens the print panel for the current check. A check not yet saved (editMode False) is saved
    ''' first, once the user agrees.
    ''' </summary>
    Private Sub lblPrintCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPrintCheck.Click

        If WritingPaymentCheck Then Return
        If txtAmount.Text = String.Empty Then
			MsgBox("No amount entered!", MsgBoxStyle.Critical, "No Amount")
		Else
			
			If editMode = False Then
                Dim v = MsgBox("Check will be saved automatically before printing. Would you like to continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Save/Print Check")
                If v = MsgBoxResult.No Then Return
                SaveCheck()
                editMode = True
                If fail Then Return
            End If
            ' The panel opens on layout index 0 (Box1) with Check3 checked, and copies the check
            ' number into txtChkN, whose Leave handler asks for confirmation if it is later
            ' changed.
            fraPrintCheck.BringToFront()
			fraPrintCheck.Visible = True
            optStyle(0).Checked = True
            Box1.Visible = True
			Box2.Visible = False
			Box3.Visible = False
            Check3.CheckState = System.Windows.Forms.CheckState.Checked
            txtChkN.Text = txtChkNum.Text
		End If
	End Sub

	''' <summary>
	''' Underlines this label and removes the underline from lblDel and lblVoid.
	''' </summary>
	Private Sub lblPrintCheck_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblPrintCheck.MouseMove

        lblDel.Font = modGlobal.FontChangeUnderline(lblDel.Font, False)
        lblVoid.Font = modGlobal.FontChangeUnderline(lblVoid.Font, False)
        lblPrintCheck.Font = modGlobal.FontChangeUnderline(lblPrintCheck.Font, True)

    End Sub

    Private Sub btnPrintSettings_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrintSettings.Click

        fraPrintSet.Visible = True
        fraPrintSet.BringToFront()

    End Sub

    ''' <summary>
    ''' Prints the check. Pending edits must be saved first, so declining the save, or a failed
    ''' save, prints nothing.
    ''' </summary>
    Private Sub lblPrn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPrn.Click

        If edited Then
            If MessageBox.Show("Your changes must be saved before printing. Would you like to save your changes and print?", "Pending Changes", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                SaveCheck()
                If fail Then Return
                PrintCheck()
            End If
            Return
        End If

        PrintCheck()

    End Sub

    Private Sub lblPrn_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblPrn.MouseMove

        lblPrn.Font = modGlobal.FontChangeUnderline(lblPrn.Font, True)

    End Sub

    ''' <summary>
    ''' Voids on screen only: prefixes the memo with the VOID marker and sets the amount to 0.00.
    ''' Nothing is stored until a save, and both changes mark the form edited through their
    ''' TextChanged handlers. A second click adds the prefix again.
    ''' </summary>
    Private Sub lblVoid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblVoid.Click

        If WritingPaymentCheck Then Return
        txtMemo.Text = "*** VOID *** " & txtMemo.Text
        txtAmount.Text = "0.00"

    End Sub

    Private Sub lblVoid_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblVoid.MouseMove

        lblVoid.Font = modGlobal.FontChangeUnderline(lblVoid.Font, True)
        lblDel.Font = modGlobal.FontChangeUnderline(lblDel.Font, False)
        lblPrintCheck.Font = modGlobal.FontChangeUnderline(lblPrintCheck.Font, False)

    End Sub

    ''' <summary>
    ''' Treats the menu item as a click on lblCancel.
    ''' </summary>
    Public Sub mnuMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMain.Click
        lblCancel_Click(lblCancel, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Only the radio being checked acts; the one being unchecked also raises CheckedChanged and is
    ''' ignored. Index 0, 1 and 2 show Box1, Box2 and Box3.
    ''' </summary>
    Private Sub optStyle_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle.CheckedChanged

        If eventSender.Checked Then
            Select Case optStyle.GetIndex(eventSender)
                Case 0
                    Box1.Visible = True
                    Box2.Visible = False
                    Box3.Visible = False
                Case 1
                    Box1.Visible = False
                    Box2.Visible = True
                    Box3.Visible = False
                Case 2
                    Box1.Visible = False
                    Box2.Visible = False
                    Box3.Visible = True

            End Select
        End If
    End Sub


    ''' <summary>
    ''' Keeps the amount-in-words label in step with typing and marks the form edited, except while
    ''' LoadScreenFields is filling the box.
    ''' </summary>
    Private Sub txtAmount_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAmount.TextChanged
        If (loading) Then Return

        lblAmount.Text = modGlobal.FigureToWord(modGlobal.valueFromString(txtAmount.Text))
        edited = True
    End Sub

    ''' <summary>
    ''' Non-numeric text is cleared and focus returns to the box. Numeric text is reformatted, e.g.
    ''' 1234.5 becomes $1,234.50, and when that changes the text, TextChanged marks the form edited.
    ''' </summary>
    Private Sub txtAmount_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAmount.Leave
        If Not IsNumeric(txtAmount.Text) Then
            MsgBox("Please enter a valid number!", MsgBoxStyle.Critical, "Enter a number")
            txtAmount.Text = String.Empty
            txtAmount.Focus()
            Return
        End If

        txtAmount.Text = modGlobal.Vb6Format(txtAmount.Text, "$###,##0.00")

    End Sub

    ''' <summary>
    ''' Guards the check number in the print panel: if it differs from txtChkNum the user must
    ''' confirm, and answering No restores the form's number.
    ''' </summary>
    Private Sub txtChkN_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtChkN.Leave

        If (txtChkN.Text <> txtChkNum.Text) Then

            Const m = "You have changed the Check Number!" & vbCrLf & _
                      "Are you sure you want to make this change?"
            Dim response As Short = CShort(MsgBox(m, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Change Check #"))
            If response = vbNo Then
                txtChkN.Text = txtChkNum.Text
            End If

        End If

    End Sub

    ''' <summary>
    ''' Typing outside loading marks the check edited, which the navigation and print handlers use
    ''' to prompt for a save.
    ''' </summary>
    Private Sub txtChkNum_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtChkNum.TextChanged

        If (loading) Then Return
        edited = True

    End Sub

    Private Sub txtMemo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMemo.TextChanged

        If (loading) Then Return
        edited = True

    End Sub



    ''' <summary>
    ''' Validates the form, updates bank balances, writes the check and logs notes. fail is set True
    ''' on entry and cleared only on the last line, so every early Return, from a missing field or a
    ''' declined prompt, reports failure to the caller.
    ''' </summary>
    Private Sub SaveCheck()

        fail = True

        ' A payee is required except while writing a payment check.
        If cboPayto.Text = String.Empty And Not WritingPaymentCheck Then
            MsgBox("Please choose a payee", MsgBoxStyle.OkOnly, "Invalid Selection")
            Return
        End If

        If cboPayType.Text = String.Empty Then
            MsgBox("Please choose an Account", MsgBoxStyle.OkOnly, "Invalid Selection")
            Return
        End If
			
			

		Dim Response As Short

		' For a new check with a numeric number, a number already used in the bank can be replaced
		' by the next free one from GetNextCheckNum; declining abandons the save.
		If IsNumeric(txtChkNum.Text) AndAlso _NewCheck = True Then

			If modGlobal.ValidateCheckNum(CInt(txtChkNum.Text), Check.BankId, Check.Id) = False Then
				Dim m As String = "The check number on the check has already been used. Get the next available number? "
				Response = CShort(MsgBox(m, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, _
                         "Change Check Number"))
				If Response = vbYes Then
					Me.Check.CheckNumber = modGlobal.GetNextCheckNum(Me.Check.BankId).ToString.Trim
					txtChkNum.Text = Me.Check.CheckNumber
				Else
					Return
				End If
			End If
		End If
			
			
        Dim orig_check As New Check
        ' Editing a reconciled check is refused unless the admin option allows it, and even then
        ' the user must confirm.
        If editMode = True Then
            If Me.Check.RecConfirm Then
                If modGlobal.UserOptions.AdminCanModifyReconciledTransactions = False Then
                    MsgBox("This check cannot be modified as it has been reconciled!", MsgBoxStyle.Critical, "Cannot Modify")
                    Return
                End If
                Const m As String = "Check has been RECONCILED already!" & vbCrLf & _
                               "Are you sure you still want to edit?"
                Response = CShort(MsgBox(m, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Edit Transaction"))
                If Response = vbNo Then Return

            End If
        End If

        
        ' Snapshot of the stored values before the form's values are copied in; it drives the
        ' balance adjustment and the change log. For a new check, Id 0 marks it as having no prior
        ' state.
        If editMode = True Then
            orig_check.Id = Check.Id
            orig_check.ClientId = Check.ClientId
            orig_check.CheckNumber = Check.CheckNumber
            orig_check.Amount = Check.Amount
            orig_check.CheckDate = Check.CheckDate
            orig_check.BankId = Check.BankId
            orig_check.Account = Check.Account
            orig_check.AccountName = Check.AccountName
            orig_check.PayTo = Check.PayTo
            orig_check.Memo = Check.Memo
        Else
            orig_check.Id = 0
        End If

        Check.CheckDate = txtStartDate.Value
        Check.CheckNumber = txtChkNum.Text
        Check.PayTo = cboPayto.Text
        Check.Account = cboPayType.Text
        Check.Amount = modGlobal.valueFromString((txtAmount.Text))
        Check.Memo = txtMemo.Text
        Check.BankId = cboBank.SelectedItem.RecordID

        If Client IsNot Nothing Then
            Check.ClientId = Client.RecordID
        Else
            ' Without a loaded policy holder, the check stores InvalidNum as its client id.
            Check.ClientId = PRISATRO.Utilities.PRISATROConstants.InvalidNum

        End If

        ' When an edit moves the check to another bank, the old amount is passed with True for the
        ' old bank and the new amount with False for the new bank; otherwise only the difference
        ' is passed. Example: editing 100 to 150 in the same bank passes 50 with False.
        If editMode And orig_check.BankId <> Check.BankId Then

            Call modGlobal.UpdateBalance(orig_check.Amount, True, orig_check.BankId)
            Call modGlobal.UpdateBalance(Check.Amount, False, Check.BankId)
        Else
            Call modGlobal.UpdateBalance(Check.Amount - orig_check.Amount, False, Check.BankId)
        End If

        ' A second duplicate-number test runs for any numeric number, new or edited, now against
        ' the bank chosen on the form; DEBIT entries skip it.
        If txtChkNum.Text.ToUpper() <> "DEBIT" And IsNumeric(txtChkNum.Text) Then
            If modGlobal.ValidateCheckNum(CInt(txtChkNum.Text), Check.BankId, Check.Id) = False Then
                Dim m As String = ( _
                    "The check number on the check has already been used. Get the next available number? ")
                Response = CShort(MsgBox(m, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Change Check Number"))
                If Response = vbYes Then
                    Me.Check.CheckNumber = modGlobal.GetNextCheckNum(Me.Check.BankId).ToString.Trim
                    txtChkNum.Text = Me.Check.CheckNumber
                Else
                    Return
                End If
            End If
        End If

		' The change notes below are logged only after this save.
		Check.Save()

        ' The company id for the notes comes from the company name in txtCo, or stays -1 when the
        ' cache has no company by that name.
        Dim myCoId As Integer = -1
        Dim myco As Company = modGlobal.gCache.Companies(txtCo.Text)
        If myco IsNot Nothing Then
            myCoId = myco.companyID
        End If

        ' A snapshot with Id below 1 means a new check, which is logged with no prior state; an
        ' edit passes the snapshot.
        If orig_check.Id < 1 Then
            Check.LogNotesOnSave(Nothing, myCoId, _BankAccounts)
        Else
            Check.LogNotesOnSave(orig_check, myCoId, _BankAccounts)
        End If
        

        ' A numeric check number is written into the accStartbal column of the bank selected in
        ' cboBank.
        If IsNumeric(Check.CheckNumber) Then
            SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, "UPDATE bankAccounts SET accStartbal = @startbal WHERE bankID = @bankid", New SqlClient.SqlParameter("startbal", Check.CheckNumber), New SqlClient.SqlParameter("bankid", cboBank.SelectedItem.RecordID))
        End If

        fail = False
    End Sub


    ''' <summary>
    ''' Shows the form's Client in the client, policy and company fields and sets myPayName, or
    ''' clears them all when there is no Client. When the client links to a cached company, that
    ''' company is also selected as payee.
    ''' </summary>
    Public Sub FillClientInfo()

        If Client Is Nothing Then
            cboClientG.Text = "No Client Selected"

            myPayName = String.Empty
            txtPolicy.Text = String.Empty
            txtCo.Text = String.Empty
            Return
        End If

        cboClientG.Text = Client.ApplicantName
        myPayName = Client.ApplicantName
        txtPolicy.Text = Client.PolicyNumber
        If Client.CompanyLinkID > 0 Then

            Dim co As Company = gCache.Companies.GetCompany(Client.CompanyLinkID)

            If co IsNot Nothing Then
                txtCo.Text = co.coName
                cboPayto.SelectedItem = co
            End If
        End If

    End Sub
End Class
