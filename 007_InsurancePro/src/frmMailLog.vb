' Keeps a log of mail records in the mailLog table, listing entries for a date range and letting
' the user add, view, postmark as received, delete and re-memo them. Load fills the location and
' agent combo boxes and the list view, and lblSearch rebuilds the list from optional filters.
' Every handler shares datLoad, re-pointing its RecordSource at whatever query it needs.
' Single-row edits save the current RecordSource, query one row by the focused list item's Tag
' (its mailID), then restore and refresh it. fraMail is both the new-entry form and the read-only
' detail view, and the text on lblDel ("Save" or "Done") tells lblDel_Click which mode is active.
Imports System.Collections.Generic

Friend Class frmMailLog
	Inherits System.Windows.Forms.Form
	
    Dim sel As Short 'Selected Chk from list
	
    Dim cInList As Boolean 'Client in list
    ''' <summary>
    ''' Second data control kept apart from datLoad for client and company lookups, so those lookups
    ''' never replace the query behind the list; its connection string is set in Load.
    ''' </summary>
    Dim datClient As New IPDataControls.IPDataSet 'DataEnviroment1.Recordset
	
    ''' <summary>
    ''' Deletes the database row for the focused list item after a Yes/No confirmation, then drops
    ''' that item from the list instead of reloading everything.
    ''' </summary>
    Private Sub cmdDel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDel.Click
        'Check if a check is selected (list is not empty
        If lvChecks.Items.Count <= 0 Then Exit Sub
        ' MsgBox returns a MsgBoxResult, held here as a Short and compared against No.
        Dim msg As Short = MsgBox("Are you sure you want to delete the selected entry from list?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm Delete")
        If msg = MsgBoxResult.No Then Exit Sub 'if not sure return
        ' The Tag holds the mailID that Load and lblSearch store on each list item.
        ExecuteQry("Delete from mailLog where mailID = " & lvChecks.FocusedItem.Tag)
        ' Removing the item by the focused index keeps the list in step with the table without
        ' requerying.
        lvChecks.Items.RemoveAt(lvChecks.FocusedItem.Index)
        MsgBox("Entry deleted successfully.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Done")
    End Sub

    ''' <summary>
    ''' Copies the visible memo into txtMem in the memo frame; Label32 writes txtMem back to the row
    ''' and to txtMemo.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEdit.Click
        txtMem.Text = txtMemo.Text
        fraMemo.Visible = True
        fraMemo.BringToFront()
    End Sub

    ''' <summary>
    ''' Switches fraMail into new-entry mode; setting lblDel to "Save" is what makes lblDel_Click
    ''' insert a row instead of unlocking the panel.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNew.Click
        lblHead.Text = "New Mail Entry"
        lblDtRec.Visible = False
        dtRec.Visible = False
        lblRec.Visible = False
        fraMail.Visible = True
        fraMail.BringToFront()
        lblDel.Text = "Save"
        lblCancel.Visible = True
        'only enabled controls for new entry
        cmdEdit.Visible = False

        'set default values
        dtSent.Value = LocalTime.Date

        cboType.Text = String.Empty
        cboAgent.SelectedIndex = 0
        cboLoc.SelectedIndex = 0 'default loc (first in the list)
        cboLocTo.Text = String.Empty
        ' cboClientG is read-only, so a client can only be chosen through cmdSelClient.
        cboClientG.Text = "Select a Client" 'default value
        cboClientG.ReadOnly = True
        txtPol.Text = String.Empty
        txtCo.Text = String.Empty
        txtMemo.Text = String.Empty
        txtAmount.Text = String.Empty
        txtCheck.Text = String.Empty
        cmdSelClient.Enabled = True
        ' A selClientID of 0 is saved as clientID 0, which the double-click view treats as "not
        ' associated with a Client".
        selClientID = 0 'no client selected
    End Sub

    ''' <summary>
    ''' Marks the focused entry as received: it re-reads that row, refuses if it was already
    ''' received, and stamps recDate with today and recBy with the login name, or "Administrator"
    ''' when the name is empty.
    ''' </summary>
    Private Sub cmdRec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRec.Click
        'check if any check is selected
        If lvChecks.Items.Count <= 0 Then Exit Sub
        If lvChecks.FocusedItem.Selected = False Then
            MsgBox("Please select an Entry from the list first", MsgBoxStyle.Exclamation, "No record selected")
            Exit Sub
        End If
        ' Saves the list's query so datLoad can be pointed back at it once the single-row update
        ' is done.
        Dim x As String = datLoad.RecordSource
        'check if already Received
        datLoad.RecordSource = "select * from mailLog WITH (nolock) where mailID = " & lvChecks.FocusedItem.Tag
        datLoad.Refresh2()
        With datLoad.RecordSet
            ' "Not Postmarked" is the value lblDel_Click writes for new entries; any other recBy
            ' value means the mail was already received.
            If !recBy <> "Not Postmarked" Then
                MsgBox("This mail is already marked as received!", MsgBoxStyle.Exclamation, "Cannot Receive Mail")
                Exit Sub
            End If
            !recDate = LocalTime.Date
            If currentLogin.Name <> String.Empty Then
                !recBy = currentLogin.Name
            Else
                !recBy = "Administrator"
            End If
            .Update()
            'add item to list
            If lvChecks.FocusedItem.SubItems.Count > 4 Then
                lvChecks.FocusedItem.SubItems(4).Text = currentLogin.Name & ". " & LocalTime.Date
            Else
                lvChecks.FocusedItem.SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, currentLogin.Name & ". " & LocalTime.Date))
            End If
        End With
        datLoad.RecordSource = x
        datLoad.Refresh2()
    End Sub

    ''' <summary>
    ''' Opens frmChooseClient modally; that dialog leaves its choice in selClientID and
    ''' chosenClient.
    ''' </summary>
    Private Sub cmdSelClient_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelClient.Click
        'show a form to choose a client
        frmChooseClient.ShowDialog()
        ' When a client was chosen, its company name and policy number are fetched. The RIGHT JOIN
        ' returns the client row even when it has no company.
        If selClientID > 0 Then 'a client is selected
            cboClientG.Text = chosenClient 'display 
            'get additional data
            datClient.RecordSource = "Select applicantName, coName, policyNum FROM companyInfo WITH (nolock) " & _
                              "RIGHT JOIN clientInfo WITH (nolock) ON companyInfo.companyID=clientInfo.companyID " & _
                              "WHERE (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and clientInfo.clientID = " & selClientID
            datClient.Refresh2()
            ' A null coName or policyNum leaves the text box with whatever it held before.
            If Not IsDBNull(datClient.RecordSet("coName")) Then
                txtCo.Text = datClient.RecordSet("coName")
            End If
            If Not IsDBNull(datClient.RecordSet("policyNum")) Then
                txtPol.Text = datClient.RecordSet("policyNum")
            End If
        Else 'return default
            cboClientG.Text = "Not Selected"
        End If
        cboClientG.Focus()
    End Sub

    ''' <summary>
    ''' Pressing Enter runs the same search as clicking lblSearch.
    ''' </summary>
    Private Sub frmLog_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            lblSearch_Click(lblSearch, New System.EventArgs)
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the form position and connection strings, defaults the date range to the last 30 days,
    ''' fills the combos, and loads the list. The buttons shown depend on the login's role.
    ''' lblDel_Click calls it again after an insert to refresh the whole form.
    ''' </summary>
    Private Sub frmLog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        topForm = -1

        Me.Top = TwipsToPixelsY(200)
        Me.Left = TwipsToPixelsX(700)

        lblMsg.Text = String.Empty

        datClient.ConnectionString = Setup.ServerConfig.ConnectionString
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString

        frmLoading.Show()
        Application.DoEvents()
        txtEndDate.Value = LocalTime.Date
        ' Subtracts 30 from the OLE date number, so a today of 45000 gives a start of 44970, 30
        ' days earlier.
        txtStartDate.Value = Date.FromOADate(LocalTime.Date.ToOADate - 30)
        dtSent.Value = LocalTime.Date
        dtRec.Value = LocalTime.Date

        fraMemo.Visible = False 'display memo data

        'Retrieve locations with mail record (sender location)
        With datLoad
            .RecordSource = "select agencyAddressLine1 from agencyInfo WITH (nolock) WHERE Deleted = 0"
            .Refresh2()
            cboLoc.Items.Clear()
            Do While Not .RecordSet.EOF
                cboLoc.Items.Add(.RecordSet("agencyAddressLine1"))
                .RecordSet.MoveNext()
            Loop
            ' Needs at least one non-deleted agencyInfo row; with an empty combo, setting index 0
            ' raises an exception.
            cboLoc.SelectedIndex = 0

            'retrieve agents associated with a record
            cboAgent.Items.Clear()
            ' Admins get every active agent, plus the delete and receive buttons. Other logins get
            ' only their own name and their agency's address as the location.
            If currentLogin.IsAdmin Then
                .RecordSource = EncryptionPreQuery() & "select " & DecryptedTableSelection("agentInfo", "*", "") & " from agentInfo WITH (nolock) where agentActive <> 0;" & EncryptionPostQuery()
                .Refresh2()
                Do While Not .RecordSet.EOF
                    cboAgent.Items.Add(.RecordSet("agentName"))
                    .RecordSet.MoveNext()
                Loop
                cmdDel.Visible = True
                cmdRec.Visible = True
            Else
                cboAgent.Items.Add(currentLogin.Name)
                cboLoc.Text = currentAgencyLocation.AddressLine1
            End If
            'Don't allow to postmark mail for viewer
            If currentLogin.agentRate = 0 Then
                cmdDel.Visible = False
                cmdRec.Visible = False
            End If
        End With


        cboClientG.Text = "Not selected"
        cboClientG.ReadOnly = True


        'retrieve every data (display all
        datLoad.RecordSource = "SELECT MailLog.*, agentInfo.agentName, clientInfo.applicantName FROM (MailLog WITH (nolock) LEFT JOIN agentInfo WITH (nolock) ON MailLog.agentID = agentInfo.agentID) " & _
                                "LEFT JOIN clientInfo WITH (nolock) ON MailLog.clientID = clientInfo.clientID WHERE sentDate BETWEEN '" & txtStartDate.Value & "' AND '" & txtEndDate.Value & "' ORDER BY sentDate"
        datLoad.Refresh2()
        lvChecks.Items.Clear()
        With datLoad.RecordSet
            Do While Not .EOF
                Dim item As New ListViewItem
                item.Tag = !mailID
                item.Text = !sentDate
                item.SubItems.Add(!mailType)
                item.SubItems.Add(!agentName)
                item.SubItems.Add(!applicantName)
                ' Received column: recBy, plus ". " and recDate only when recBy is neither "Not
                ' Postmarked" nor empty. For example, "Administrator" shows as "Administrator. "
                ' followed by the date, while "Not Postmarked" shows alone. IIf evaluates both
                ' branches.
                item.SubItems.Add(!recBy & IIf(!recBy.ToString <> "Not Postmarked" And !recBy.ToString <> String.Empty, ". " & !recDate, ""))
                ' mailID is repeated as the last column in addition to being kept in the Tag.
                item.SubItems.Add(!mailID)
                lvChecks.Items.Add(item)
                .MoveNext()
            Loop
        End With
        ' Hiding fraMail here also closes the panel after a save, because lblDel_Click calls this
        ' method.
        fraMail.Visible = False
        frmLoading.Close()
    End Sub

    ''' <summary>
    ''' Moving over the form background removes the hover underline from the link-style labels; each
    ''' label's own MouseMove handler adds it back.
    ''' </summary>
    Private Sub frmLog_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        lblSearch.Font = FontChangeUnderline(lblSearch.Font, False)
        lblSelect.Font = FontChangeUnderline(lblSelect.Font, False)
        lblCancel.Font = FontChangeUnderline(lblCancel.Font, False)
        lblDel.Font = FontChangeUnderline(lblDel.Font, False)
    End Sub

    Private Sub frmLog_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
        ' Skipped while minimized or maximized. Otherwise the form is sized to Frame plus a
        ' 100-twip width margin and a 150-twip height margin, converted from pixels to twips and
        ' back.
        If WindowState = System.Windows.Forms.FormWindowState.Minimized Or WindowState = System.Windows.Forms.FormWindowState.Maximized Then Exit Sub
        SetBounds(Left, Top, TwipsToPixelsX(PixelsToTwipsX(Frame.Width) + 100), TwipsToPixelsY(PixelsToTwipsY(Frame.Height) + 150))
    End Sub

    Private Sub fraMail_MouseMove(ByRef Button As Short, ByRef Shift As Short, ByRef X As Single, ByRef Y As Single)
        lblCancel.Font = FontChangeUnderline(lblCancel.Font, False)
        lblDel.Font = FontChangeUnderline(lblDel.Font, False)
    End Sub

    ''' <summary>
    ''' Closes the memo frame without saving.
    ''' </summary>
    Private Sub Label31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label31.Click
        fraMemo.Visible = False
    End Sub

    ''' <summary>
    ''' Writes txtMem to the Memo field of the focused entry, mirrors it in txtMemo, then restores
    ''' datLoad to the list's query.
    ''' </summary>
    Private Sub Label32_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label32.Click
        'Save memo
        Dim x As String = datLoad.RecordSource
        datLoad.RecordSource = "select * from mailLog WITH (nolock) where mailID = " & lvChecks.FocusedItem.Tag
        datLoad.Refresh2()
        datLoad.RecordSet("Memo") = txtMem.Text
        datLoad.RecordSet.Update()
        txtMemo.Text = txtMem.Text
        fraMemo.Visible = False
        datLoad.RecordSource = x
        datLoad.Refresh2()
    End Sub

    ''' <summary>
    ''' Hides the panel without saving; this label is only visible in new-entry mode.
    ''' </summary>
    Private Sub lblCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCancel.Click
        fraMail.Visible = False
    End Sub

    Private Sub lblCancel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblCancel.MouseMove
        lblCancel.Font = FontChangeUnderline(lblCancel.Font, True)
    End Sub

    ''' <summary>
    ''' In "Save" mode it checks that type, agent, from-location and to-location are all non-blank,
    ''' then inserts the entry. In "Done" mode it undoes the lock the double-click applied, so the
    ''' panel is editable the next time it is used for a new entry.
    ''' </summary>
    Private Sub lblDel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblDel.Click
        If lblDel.Text = "Save" Then 'new entry to be made
            If Trim(cboType.Text) = String.Empty Then
                MsgBox("Please enter or choose the type of mail", MsgBoxStyle.Exclamation, "Cannot Save")
                cboType.Focus()
                Exit Sub
            End If
            If Trim(cboAgent.Text) = String.Empty Then
                MsgBox("Please choose the Agent", MsgBoxStyle.Exclamation, "Cannot Save")
                cboAgent.Focus()
                Exit Sub
            End If
            If Trim(cboLoc.Text) = String.Empty Then
                MsgBox("Please choose the Location where mail is being sent from", MsgBoxStyle.Exclamation, "Cannot Save")
                cboLoc.Focus()
                Exit Sub
            End If
            If Trim(cboLocTo.Text) = String.Empty Then
                MsgBox("Please enter the Location where mail is being sent to", MsgBoxStyle.Exclamation, "Cannot Save")
                cboLocTo.Focus()
                Exit Sub
            End If

            'add a new entry
            datLoad.RecordSource = "select agentID from agentInfo WITH (nolock) where agentName = '" & fixApostrophe(cboAgent.Text) & "'"
            datLoad.Refresh2()
            Dim agId As Short = datLoad.RecordSet("agentID")
            ' "WHERE 0 = 1" returns an empty recordset that still has mailLog's columns, giving
            ' AddNew a target without loading any rows.
            datLoad.RecordSource = "SELECT * FROM mailLog WITH (nolock) WHERE 0 = 1"
            datLoad.Refresh2()
            With datLoad.RecordSet
                .AddNew()
                !sentDate = dtSent.Value
                !mailType = cboType.Text
                !agentID = agId
                !sentFromLoc = cboLoc.Text
                !sentTo = cboLocTo.Text
                !clientID = selClientID
                !recBy = "Not Postmarked"
                !Memo = txtMemo.Text
                !checkNum = txtCheck.Text
                !amount = valueFromString(txtAmount.Text)
                .Update()
            End With
            'refresh data entries
            frmLog_Load(Me, New EventArgs)
        Else
            fraEnable.Enabled = True
            txtMemo.ReadOnly = False
        End If
        fraMail.Visible = False
    End Sub

    Private Sub lblDel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblDel.MouseMove
        lblDel.Font = FontChangeUnderline(lblDel.Font, True)
    End Sub

    ''' <summary>
    ''' Builds a query from up to three optional filters. pr records whether the WHERE clause has
    ''' started: the first filter opens it, together with the deleted-client condition, and later
    ''' filters add " and ". With a name of "abc" and dates checked, the result is where
    ''' (deleted...) and applicantName like '%abc%' and sentDate between the two dates.
    ''' </summary>
    Private Sub lblSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblSearch.Click

        'get existing Data options (selection) **************************************************

        Dim strSql As String
        Dim strCm As String
        Dim pr As Boolean = False

        ' The INNER JOIN on agentInfo means search results leave out entries whose agent row is
        ' missing, unlike Load's list.
        strSql = "SELECT MailLog.*, agentInfo.agentName, clientInfo.applicantName FROM (MailLog WITH (nolock) INNER JOIN agentInfo WITH (nolock) ON MailLog.agentID = agentInfo.agentID) " & _
                  "LEFT JOIN clientInfo WITH (nolock) ON MailLog.clientID = clientInfo.clientID "
        strCm = String.Empty


        'applicant name
        If txtFName.Text <> String.Empty Then
            ' Rows with no client get a null Deleted value from the LEFT JOIN, so the "is Null"
            ' test keeps entries that have no client.
            If Not pr Then strCm = " where  (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and "
            strCm = strCm & " clientInfo.applicantName like '%" & fixApostrophe(txtFName.Text) & "%' "
            pr = True
        End If
        'policy number
        If txtPolicy.Text <> String.Empty Then
            If Not pr Then
                strCm = " where  (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and "
            Else
                strCm = strCm & " and "
            End If
            ' The policy text box is matched against the memo text, not against a policy column.
            strCm = strCm & " mailLog.memo like '%" & fixApostrophe(txtPolicy.Text) & "%' "
            pr = True
        End If

        'see datecheck option (do we retrieve by date option)
        If chkDates.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            If Not pr Then
                strCm = " where  (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and"
            Else
                strCm = strCm & " and "
            End If
            'format day properly
            strCm = strCm & " sentDate >= " & d & txtStartDate.Value & d & _
                    "  AND sentDate <= " & d & txtEndDate.Value & d & " "
            pr = True
        End If

        'retrieve data and display ****************************************************************

        datLoad.RecordSource = strSql & strCm & " order by sentDate"
        datLoad.RecordSet.NeedRecordCount = False
        datLoad.Refresh2()
        ' From here on, a failing statement is skipped and execution carries on with the next one,
        ' so an error on one field does not stop the list from filling.
        On Error Resume Next
        Dim item As ListViewItem
        With datLoad.RecordSet
            lvChecks.Items.Clear()
            If .EOF Then
                MsgBox("No database records found matching your options!", MsgBoxStyle.OkOnly, "No Data Found")
                lblMsg.Text = "No records found!"
                Exit Sub
            End If
            Do While Not .EOF
                item = New ListViewItem
                item.Tag = !mailID
                item.Text = !sentDate
                item.SubItems.Add(!mailType)
                item.SubItems.Add(!agentName)
                item.SubItems.Add(!applicantName)
                ' Unlike Load, this shows recBy without the received date.
                item.SubItems.Add(!recBy)
                'hide id
                item.SubItems.Add(!mailID)
                lvChecks.Items.Add(item)
                .MoveNext()
            Loop
        End With
        lblMsg.Text = lvChecks.Items.Count & " record(s) found."
    End Sub

    Private Sub lblSearch_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblSearch.MouseMove
        lblSearch.Font = FontChangeUnderline(lblSearch.Font, True)
    End Sub

    Private Sub lblSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblSelect.Click
        Me.Close()
        frmMainMenu.Show()
    End Sub

    Private Sub lblSelect_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblSelect.MouseMove
        lblSelect.Font = FontChangeUnderline(lblSelect.Font, True)
    End Sub

    ''' <summary>
    ''' Sorts the list by whichever column header was clicked.
    ''' </summary>
    Private Sub lvChecks_ColumnClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ColumnClickEventArgs) Handles lvChecks.ColumnClick
        Dim ColumnHeader As System.Windows.Forms.ColumnHeader = lvChecks.Columns(eventArgs.Column)
        SortListView(lvChecks, ColumnHeader)
    End Sub

    ''' <summary>
    ''' Loads the focused entry into fraMail as a read-only detail view. On Error Resume Next lets
    ''' any field that fails to read leave its control at the blank value set below.
    ''' </summary>
    Private Sub lvChecks_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lvChecks.DoubleClick
        On Error Resume Next
        If lvChecks.Items.Count <= 0 Then Exit Sub

        lblHead.Text = "Mail Entry Description"

        'initialise values
        cboType.Text = String.Empty
        cboLocTo.Text = String.Empty
        txtPol.Text = String.Empty
        txtCo.Text = String.Empty
        txtMemo.Text = String.Empty
        txtAmount.Text = String.Empty
        txtCheck.Text = String.Empty


        datLoad.RecordSource = "Select * from mailLog WITH (nolock) where mailID = " & lvChecks.FocusedItem.Tag
        datLoad.Refresh()
        With datLoad.RecordSet
            ' An entry that is not yet received hides the received-date controls and shows "Not
            ' Postmarked" as the status text.
            If !recBy = "Not Postmarked" Then
                lblDtRec.Visible = False
                dtRec.Visible = False
                lblRec.Text = !recBy
            Else
                lblDtRec.Visible = True
                dtRec.Visible = True
                lblRec.Text = "PM by: " & !recBy
            End If
            lblRec.Visible = True
            dtSent.Value = !sentDate
            cboType.Text = !mailType
            cboAgent.Text = !agentName
            cboLoc.Text = !sentFromLoc
            cboLocTo.Text = !sentTo
            'get client data from recordSet (lvChecks.selectedItems(1).Tag = ID in database)
            If !clientID > 0 Then
                datClient.RecordSource = "Select applicantName, coName, policyNum FROM companyInfo WITH (nolock) " & _
                                  "RIGHT JOIN clientInfo WITH (nolock) ON companyInfo.companyID=clientInfo.companyID " & _
                                  "WHERE (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and clientInfo.clientID = " & !clientID
                datClient.Refresh2()
                cboClientG.Text = datClient.RecordSet("applicantName")
                If Not IsDBNull(datClient.RecordSet("coName")) Then
                    txtCo.Text = datClient.RecordSet("coName")
                End If
                If Not IsDBNull(datClient.RecordSet("policyNum")) Then
                    txtPol.Text = datClient.RecordSet("policyNum")
                End If
            Else
                cboClientG.Text = "Mail not associated with a Client"
            End If
            txtMemo.Text = !Memo
            txtCheck.Text = !checkNum
            ' Shows the amount as currency, so 1234.5 becomes "$1,234.50".
            txtAmount.Text = Vb6Format(!amount, "$###,##0.00")
            lblCancel.Visible = False
            lblDel.Text = "Done"
            ' Locks the panel for viewing; clicking lblDel ("Done") unlocks it again.
            fraEnable.Enabled = False
            txtMemo.ReadOnly = True
            cmdSelClient.Enabled = False
            fraMail.Visible = True
            fraMail.BringToFront()
            'allow edit if allowed (admin agents only)
            If currentLogin.agentRate <> 0 Then
                cmdEdit.Visible = True
            Else
                cmdEdit.Visible = False
            End If
        End With 'datLoad.RecordSet

    End Sub
    ''' <summary>
    ''' Same action as lblSelect: close this form and return to the main menu.
    ''' </summary>
    Public Sub mnuMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Me.Close()
        frmMainMenu.Show()
    End Sub

    Private Sub txtAmount_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAmount.Leave
        ' Reformats the typed amount in the same currency pattern used by the detail view.
        txtAmount.Text = Vb6Format(txtAmount.Text, "$###,##0.00")
    End Sub

    ''' <summary>
    ''' Case-insensitive check of whether txt matches any item in the combo box. It returns True
    ''' when no item matches, including when the box is empty. The Short counter limits the scan to
    ''' 32767 items.
    ''' </summary>
    Public Function txtNotInList(ByRef box As System.Windows.Forms.ComboBox, ByRef txt As String) As Boolean
        Dim i As Short
        For i = 0 To box.Items.Count - 1
            If box.Items.Item(i).ToString.ToUpper = txt.ToUpper Then
                Return False
            End If
        Next i
        Return True
    End Function

    ''' <summary>
    ''' Forwards to the form's handler, so moving over Frame also clears the label underlines.
    ''' </summary>
    Private Sub Frame_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Frame.MouseMove
        frmLog_MouseMove(eventSender, eventArgs)
    End Sub

End Class
