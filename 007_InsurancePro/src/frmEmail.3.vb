' Runs the email center form: loading email accounts from the InsurancePro web service, listing
' and deleting saved emails, viewing and opening attachments, managing account records, and
' picking recipients from a contact list. Several panels share the form, and each link handler
' shows one panel and disables the one underneath while an overlay such as the contact or
' attachment list is open. Shared form state includes the firstClick cache flag, the
' addingNewEmailAccount and editingEmailAccount flags, and the emailMessage field. The attachment
' and print handlers read emailMessage, which must already hold the currently selected message.
' Database access goes through SqlHelper, and stored email files are removed through CSManager
' together with their DataManager records.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports Chilkat
Imports PRISATRO.IP.Service.BL.Common
Imports InsurancePro.BusinessObjects
Imports InsurancePro.CloudStorage

Partial Class frmEmail
    Inherits System.Windows.Forms.Form

#Region "Async Task Members"
#End Region

    ''' <summary>
    ''' Declared WithEvents so its events can be handled with Handles clauses; it starts hidden when
    ''' the form loads.
    ''' </summary>
    Public WithEvents IE As System.Windows.Forms.WebBrowser

    ''' <summary>
    ''' Fills the recipient list only on the first click, then toggles the contact panel on every
    ''' click, disabling the compose panel while the list is open.
    ''' </summary>
    Private Sub btnShowContactList_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles btnShowContactList.Click

        ' One reader variable serves both queries; each query's Finally closes it before the next
        ' query starts.
        Dim sqlReader As SqlClient.SqlDataReader = Nothing
        If firstClick Then
            ' The list is cleared only while firstClick is True, so later clicks reuse the cached
            ' items.
            lvTo.Items.Clear()
            Try

                ' Only company rows not flagged Deleted are read; the contacts query below has no
                ' such filter.
                sqlReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                    "SELECT coName, coEmail1 FROM companyInfo WITH (nolock) WHERE companyInfo.Deleted = 0")
                If sqlReader.HasRows Then
                    Do While sqlReader.Read
                        ' Rows with a blank email after trimming are skipped, so every listed item
                        ' has an address.
                        If sqlReader("coEmail1").ToString.Trim.Length > 0 Then
                            Dim o As ListViewItem = lvTo.Items.Add(sqlReader("coName").ToString.Trim)
                            ' The item's Name holds the email so the contacts pass can use
                            ' ContainsKey to skip a contact whose address matches a company's.
                            o.Name = sqlReader("coEmail1").ToString.Trim
                            ' An item created by Items.Add(text) has one subitem (its own text),
                            ' so Count is 1 and the Else branch inserts the email as column 1.
                            If o.SubItems.Count > 1 Then
                                o.SubItems(1).Text = sqlReader("coEmail1").ToString.Trim
                            Else
                                o.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, sqlReader("coEmail1").ToString.Trim))
                            End If
                        End If
                    Loop
                End If
            Catch ex As SqlClient.SqlException
                Logging.Log(ex.ToString)

                ' On Yes, the handler calls itself with firstClick still True, so the inner call
                ' reloads both lists and toggles the panel; the error report below is still sent
                ' after that call returns.
                If ex.Number = -2 Then ' Timeout problem
                    If (MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes) Then
                        btnShowContactList_Click(sender, e)
                    End If
                End If

                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
                ' Returning here skips the contacts query and leaves firstClick True, so the next
                ' click queries again.
                Return
            Finally
                If sqlReader IsNot Nothing Then sqlReader.Close()
            End Try

            ' Reset so the Finally below cannot close the first, already closed reader if
            ' ExecuteReader throws.
            sqlReader = Nothing
            Try
                sqlReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                        "SELECT contactName, contactEmail1 FROM contacts WITH (nolock)")
                If sqlReader.HasRows Then
                    Do While sqlReader.Read
                        If sqlReader("contactEmail1").ToString.Trim.Length > 0 Then
                            ' The item is built detached and joins lvTo only if its email is not
                            ' already a key.
                            Dim lvItem As New ListViewItem(sqlReader("contactName").ToString.Trim)
                            lvItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, sqlReader("contactEmail1").ToString.Trim))
                            ' Only company items carry a Name, so this check matches contacts
                            ' against company addresses; contact items added here have no key of
                            ' their own.
                            If Not lvTo.Items.ContainsKey(sqlReader("contactEmail1").ToString.Trim) Then
                                ' After the Insert above the item has two subitems, so this branch
                                ' adds it and rewrites column 1 with the same trimmed email.
                                If lvItem.SubItems.Count > 1 Then
                                    lvTo.Items.Add(lvItem)
                                    lvItem.SubItems(1).Text = sqlReader("contactEmail1").ToString.Trim
                                Else
                                    lvItem.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, sqlReader("contactEmail1").ToString.Trim))
                                End If
                            End If
                        End If
                    Loop
                End If
            Catch ex As SqlClient.SqlException
                Logging.Log(ex.ToString)

                If ex.Number = -2 Then ' Timeout problem
                    If (MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes) Then
                        btnShowContactList_Click(sender, e)
                    End If
                End If

                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
                Return
            Finally
                If sqlReader IsNot Nothing Then sqlReader.Close()
            End Try
            ' Shown only when neither query produced an item with an email.
            txtNoMail.Visible = (lvTo.Items.Count <= 0)
            ' Clearing the flag after both queries succeed stops later clicks from querying again.
            firstClick = False
        End If
        ' Works as a toggle: an open list closes and re-enables composing; a closed one is brought
        ' to the front over the compose panel.
        If pnlContactList.Visible Then
            pnlContactList.Hide()
            pnlComposeEmail.Enabled = True
        Else
            pnlContactList.BringToFront()
            pnlContactList.Show()
            pnlComposeEmail.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Positions and sizes the form, wires the attachment task handler, then puts every panel and
    ''' option into its starting state before a link chooses a view.
    ''' </summary>
    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = TwipsToPixelsY(200)
        Me.Left = TwipsToPixelsX(1400)

        ' Async Tasks to handle attachment loading
        AddHandler tasks.CollectionChanged, AddressOf tasks_CollectionChanged

        ' Lets the background worker be stopped with CancelAsync.
        task_worker.WorkerSupportsCancellation = True

        ' Restores the size saved in the user settings.
        Me.Size = My.Settings.frmEmail_Size

        Call ConfigureGrid()

        btnSelectClientE.Show()
        btnSelectClientCompose.Show()

        IE.Hide()
        lblStatus.Text = "Ready"
        fBusy = False
        ' Leaving messages on the server is the default retrieval option.
        rbRemoveMessagesFromServer.Checked = False
        rbLeaveMessagesOnServer.Checked = True

        ' All panels start hidden; each menu link shows the one it needs.
        pnlEmails.Hide()
        pnlComposeEmail.Hide()
        pnlAccountSetup.Hide()
        pnlContactList.Hide()
        pnlAttachmentList.Hide()
        btnShowContactList.Hide()

        pnlSMTPAuth.Enabled = False
        ' Index 0 is the default entry for both encryption combos, which start hidden.
        cboPopEncType.SelectedIndex = 0
        cboPopEncType.Hide()
        cboSmtpEncType.SelectedIndex = 0
        cboSmtpEncType.Hide()
        rbSMTPAuthSameAsPOP.Checked = True

        ' Neither account mode is active until a create or edit action sets one.
        addingNewEmailAccount = False

        editingEmailAccount = False

        Dim ids(0) As Integer

        ' Any text already in the compose client box is kept; only an empty box gets the
        ' not-selected placeholder.
        If txtSelectedClientCompose.Text.Length = 0 Then txtSelectedClientCompose.Text = STR_NOT_SELECTED
        txtSelectedClientCompose.ReadOnly = True

        txtSelectedClientE.Text = STR_NOT_SELECTED
        txtSelectedClientE.ReadOnly = True
    End Sub

    ''' <summary>
    ''' The same welcome help text is shown when the pointer moves over the form or over splitMenu.
    ''' </summary>
    Private Sub frmEmail_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, splitMenu.MouseMove
        lblHelpMessage.Text = _
            "Welcome to InsurancePro's Email Center.  Here you will be able to " & _
            "send and receive emails from your Insurance Agency's email account.  " & _
            "You can set a reference for an email to the client which the email is " & _
            "related.  You must set up  your email account properly to utilize this " & _
            "feature.  Please contact InsurancePro if you need assistance."

    End Sub

    Private Sub btnAddAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAttachment.Click
        ' Display the file open dialog.
        dlgFileOpenOpen.FileName = String.Empty
        ' FileName was cleared first, so a cancelled dialog leaves it empty and nothing is added;
        ' the ShowDialog result is not checked.
        dlgFileOpenOpen.ShowDialog()

        If dlgFileOpenOpen.FileName.Length > 0 Then
            lstAttachmentsCompose.Items.Add(dlgFileOpenOpen.FileName)
            ' The newly appended path is the last entry, so it is selected.
            lstAttachmentsCompose.SetSelected(lstAttachmentsCompose.Items.Count - 1, True)
        End If
    End Sub

    ''' <summary>
    ''' Clears the account fields, puts a placeholder in the account name combo, and sets the
    ''' add-new-account flag.
    ''' </summary>
    Private Sub lnkCreateAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkCreateAccount.Click
        ' Clear Previous Fields
        txtSMTPServer.Text = String.Empty
        txtPOPServer.Text = String.Empty
        txtEmailAddress.Text = String.Empty
        txtPOPUserID.Text = String.Empty
        txtPOPPassword.Text = String.Empty
        chkSavePassword.Checked = False

        cboAccounts.Text = STR_ENTER_AN_ACCOUNT_NAME
        cboAccounts.Focus()
        lnkSaveChanges.Show()

        addingNewEmailAccount = True
        Exit Sub

    End Sub

    ''' <summary>
    ''' Lists the attachment names of the message held in emailMessage and opens the attachment
    ''' overlay, or reports that the message has none.
    ''' </summary>
    Private Sub lnkViewAttachments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkViewAttachments.Click
        If dgvEmails.RowCount <= 0 Then Exit Sub
        If dgvEmails.SelectedRows.Count <= 0 Then Exit Sub

        ' Clear Previous Attachments
        lstAttach.Items.Clear()

        If emailMessage.NumAttachments = 0 Then
            MessageBox.Show("Email has no Attachments.", "No Attachments", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim i As Integer

        ' Attachments with an empty filename are skipped, so a list index matches the attachment
        ' index only when every attachment has a name; the open handler uses the list index as the
        ' attachment index.
        For i = 0 To emailMessage.NumAttachments - 1
            If emailMessage.GetAttachmentFilename(i).Length > 0 Then lstAttach.Items.Add(emailMessage.GetAttachmentFilename(i))
        Next
        ' The email panel stays disabled until lnkCancelAttachmentDialog re-enables it.
        pnlEmails.Enabled = False
        pnlAttachmentList.BringToFront()
        pnlAttachmentList.Show()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Closes the contact overlay without adding recipients.
    ''' </summary>
    Private Sub lnkCancelToListDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkCancelToListDialog2.Click
        pnlContactList.Hide()
        pnlComposeEmail.Enabled = True
        Exit Sub

    End Sub

    ''' <summary>
    ''' Closes the attachment overlay and re-enables the email list beneath it.
    ''' </summary>
    Private Sub lnkCancelAttachmentDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkCancelAttachmentDialog.Click
        pnlEmails.Enabled = True
        pnlAttachmentList.Hide()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Shows the email panel in check mode; the button text STR_CHECK tells this mode apart from
    ''' the inbox view, which sets STR_VIEW on the same button.
    ''' </summary>
    Private Sub lnkCheckForEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkCheckForEmail.Click
        pnlEmails.Enabled = True
        pnlEmails.BringToFront()
        pnlEmails.Show()
        btnShowContactList.Hide()

        Call LoadEmailAccountsCombo(cboEmailAccount)

        ' Clear Previous Data
        dgvEmails.DataSource = Nothing
        txtEmailBody.Text = String.Empty
        pnlEmails.Text = "Checking New Email Messages"
        btnSendAndReceive.Text = STR_CHECK
        colEmailRecipient.HeaderText = "From"
        Exit Sub

    End Sub


    ''' <summary>
    ''' Binds the combo to the account list returned by the web service, sorted by AccountName. On a
    ''' failure it asks the user and retries by calling itself. It warns when there are no accounts
    ''' and otherwise selects the first one.
    ''' </summary>
    Private Sub LoadEmailAccountsCombo(ByVal ctrl As ComboBox)
        '### Procedure Action: This procedure will fill a combo box with the
        '###                   existing email accounts.
        '### Passed Values:   ctrl is a combo box.
        '##########################################################################

        ctrl.DataSource = Nothing

        ' This always sets txtSelectedClientE, whichever combo is passed in.
        txtSelectedClientE.Text = STR_SELECT_A_CLIENT

        Try
            Dim accounts As New List(Of IPServicesEmailAccounts.EmailAccount)
            ' The Using block disposes the service proxy once the list has been copied out.
            Using emailAccountsApi As IPServicesEmailAccounts.EmailAccounts = WebReferenceHelper.GetEmailAccountsApi(IsTestOrDeveloperMachine)
                accounts.AddRange(emailAccountsApi.GetAllEmailAccounts(IPSERVICES_AUTH.ToString, Setup.AccountInfo.AccountID, Setup.AccountInfo.UniqueID.ToString))
            End Using
            ' Sorting before binding puts accounts in name order; for example, "Work" and "Home"
            ' are listed as "Home", then "Work".
            ctrl.DataSource = (accounts.OrderBy(Function(x) x.AccountName)).ToList
            ctrl.DisplayMember = "AccountName"

        Catch ex As Net.WebException
            Logging.Log(ex.ToString)

            ' Connect failures and timeouts get a Yes/No reconnect prompt; DNS and other network
            ' errors get OK/Cancel, where OK retries.
            Select Case ex.Status
                Case Net.WebExceptionStatus.ConnectFailure, Net.WebExceptionStatus.Timeout
                    If (MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes) Then
                        LoadEmailAccountsCombo(ctrl)
                    End If
                Case Net.WebExceptionStatus.NameResolutionFailure
                    If (MessageBox.Show("Unable to resolve the InsurancePro server information. Please try again.", _
                                        "DNS Failure", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK) Then
                        LoadEmailAccountsCombo(ctrl)
                    End If
                Case Else
                    If (MessageBox.Show("There was an unexpected network related error requesting for the " & _
                                        "email account information.  You man try again if you wish.", _
                       "Unexpected Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK) Then
                        LoadEmailAccountsCombo(ctrl)
                    End If

            End Select
            ' Exit skips the count check below; a retry that succeeds does that check itself.
            Exit Sub
        Catch ex As Exception
            Logging.Log(ex.ToString)

            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            If (MessageBox.Show("There was an unexpected error requesting for the email accounts. You may try again if you wish.", _
                                "Unexpected error", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK) Then
                LoadEmailAccountsCombo(ctrl)
            End If
            Exit Sub
        End Try

        ' An empty list leaves nothing selected and only shows a warning.
        If ctrl.Items.Count <= 0 Then
            MessageBox.Show(STR_WARNING_NO_EMAIL_ACCOUNTS, STR_WARNING, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ctrl.SelectedIndex = 0
        Exit Sub

    End Sub

    Private Sub lnkCheckForEmail_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnkCheckForEmail.MouseMove
        lblHelpMessage.Text = "Click here to check for new email messages sent on " & _
            "any of your email accounts."
        Exit Sub

    End Sub

    ''' <summary>
    ''' With one selected row it confirms once and deletes that email. With several it confirms once
    ''' for all, then deletes each row inside its own Try, so one failure does not stop the rest.
    ''' Each email's database record is removed, then its stored file, then its row in the grid.
    ''' </summary>
    Private Sub lnkDeleteEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkDeleteEmail.Click
        If dgvEmails.SelectedRows.Count <= 0 Then Exit Sub
        If dgvEmails.SelectedRows.Count = 1 Then
            ' Rows not bound to a Supplemental are ignored.
            Dim note As Supplemental = TryCast(dgvEmails.SelectedRows(0).DataBoundItem, Supplemental)
            If note Is Nothing Then Exit Sub

            Try

                If MessageBox.Show("Are you sure you want to delete this email?", _
                                   "Delete email", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then Exit Sub
                ' The record is deleted before the stored file; if the file delete throws, the
                ' record is already gone and the grid row stays until reload.
                DataManager.DeleteObject(note)
                CSManager.DeleteFile(note, Nothing)

                ' Delete the data bound object from the UI list
                CType(dgvEmails.DataSource, BindingList(Of Supplemental)).RemoveAt(dgvEmails.SelectedRows(0).Index)

                rbPlainTextView.Checked = True
                txtEmailBody.Text = String.Empty
                lblHelpMessage.Text = "Email Deleted."
            Catch ex As Exception
                Logging.Log(ex.ToString)
                MessageBox.Show("Could not delete email." & vbNewLine & ex.Message, "Error deleting Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            ' The selected rows are read before the confirmation, and the loop works through this
            ' collection.
            Dim selectedRows As DataGridViewSelectedRowCollection = dgvEmails.SelectedRows
            If MessageBox.Show("Are you sure you want to delete these emails?", _
                               "Delete email", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then Exit Sub
            For Each row As DataGridViewRow In selectedRows
                Dim note As Supplemental = TryCast(row.DataBoundItem, Supplemental)
                If note Is Nothing Then Continue For
                Try
                    DataManager.DeleteObject(note)

                    CSManager.DeleteFile(note, Nothing)

                    ' Delete the data bound object from the UI list
                    CType(dgvEmails.DataSource, BindingList(Of Supplemental)).RemoveAt(dgvEmails.SelectedRows(0).Index)

                    ' The body view is reset after each deletion so no deleted message stays on
                    ' screen.
                    rbPlainTextView.Checked = True
                    txtEmailBody.Text = String.Empty
                    lblHelpMessage.Text = "Email Deleted."
                Catch ex As Exception
                    Logging.Log(ex.ToString)
                    MessageBox.Show("Could not delete email." & vbNewLine & ex.Message, "Error deleting Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected email account after two confirmations, optionally deleting first the
    ''' emails whose ObjectName equals the account's displayed name, then reopens the account setup
    ''' view.
    ''' </summary>
    Private Sub lnkDeleteAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkDeleteAccount.Click
        If cboAccounts.SelectedItem Is Nothing Then
            MessageBox.Show("Please select an account first.", "Cannot Delete", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        '### Procedure Action: This procedure will delete the specified account
        '###                   from the email account database table.
        '### Passed Values:   None.
        '##########################################################################
        If (MessageBox.Show("Are you sure you would like to Delete this email account?", "Delete Account", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No) Then Exit Sub

        'delete the emails attached to this account.

        Dim sqlReader As SqlClient.SqlDataReader = Nothing
        Try

            ' Yes deletes the linked emails and then the account; No deletes only the account;
            ' Cancel returns before any delete, but the Finally still refreshes the account view.
            Select Case MessageBox.Show("Would you like to delete all emails associated with this account?", "Warning! Delete emails?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    ' Obtain the list of objects (Supplemental) that were attached to the current email account
                    sqlReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                        "SELECT id FROM dbo.tblSupplementals WITH (nolock) WHERE ObjectName = @ObjectName", _
                        New SqlClient.SqlParameter("@ObjectName", cboAccounts.Text))
                    If sqlReader.HasRows Then
                        Dim note As Supplemental
                        While sqlReader.Read
                            ' Each email is loaded in full before its record and stored file are
                            ' deleted.
                            note = New Supplemental(CType(sqlReader("id"), Integer))
                            DataManager.LoadObject(note)

                            DataManager.DeleteObject(note)

                            CSManager.DeleteFile(note, Nothing)
                        End While
                    End If
                Case DialogResult.No
                    ' Do nothing. Keep the objects
                Case DialogResult.Cancel
                    Return
            End Select

            ' Delete the account from the database
            SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                "DELETE FROM dbo.emailAccounts WHERE id = @RecordID", _
                New SqlClient.SqlParameter("@RecordID", cboAccounts.SelectedItem.tag))

            ' Reached only after the account row, keyed on the selected item's tag, has been
            ' deleted.
            MessageBox.Show("Email Account deleted successfully.", "Account Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Logging.Log(ex.ToString)

            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            MessageBox.Show("Error occurred while deleting Email account!" & vbNewLine & Err.Description, "Error deleting account", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success, error and Cancel: it closes any open reader, clears edit mode and
            ' reloads the account setup view.
            If sqlReader IsNot Nothing Then sqlReader.Close()
            editingEmailAccount = False
            lnkSetupAccounts_Click(sender, e)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the email column of each selected contact to the To field, separated by "; ".
    ''' </summary>
    Private Sub lnkDoneToListDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkDoneToListDialog2.Click
        '### Procedure Action: This procedure will append the email addresses of the
        '###                   selected contacts to the To field of the email.
        '### Passed Values:   None.
        '##########################################################################

        ' Hide the data entry screen and show the proper status screen
        pnlContactList.Hide()
        pnlComposeEmail.Enabled = True

        For Each o As ListViewItem In lvTo.SelectedItems
            txtToCompose.Text &= If(txtToCompose.Text.Length = 0, String.Empty, "; ") & o.SubItems(1).Text
        Next

        Exit Sub

    End Sub

    ''' <summary>
    ''' The main menu is shown again only when the form was not opened from a customer view.
    ''' </summary>
    Private Sub lnkExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkExit.Click
        Me.Close()
        If Not viewingCustomer Then frmMainMenu.Show()
        Exit Sub

    End Sub

    Private Sub lnkExit_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnkExit.MouseMove
        lblHelpMessage.Text = "Click here to exit Email Center and return to the Main Menu."
        Exit Sub

    End Sub

    ''' <summary>
    ''' Same setup as checking for email, but STR_VIEW on the button selects the saved-message view.
    ''' </summary>
    Private Sub lnkViewInbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkViewInbox.Click
        pnlEmails.Enabled = True
        pnlEmails.BringToFront()
        pnlEmails.Show()
        btnShowContactList.Hide()

        Call LoadEmailAccountsCombo(cboEmailAccount)

        ' Clear Previous Data
        dgvEmails.DataSource = Nothing
        txtEmailBody.Text = String.Empty
        pnlEmails.Text = "View Received Messages (Inbox)"
        btnSendAndReceive.Text = STR_VIEW
        colEmailRecipient.HeaderText = "From"
        Exit Sub

    End Sub

    Private Sub lnkViewInbox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnkViewInbox.MouseMove
        lblHelpMessage.Text = "Choose this option to view previous messages " & _
            "received that are saved in your email account."
        Exit Sub

    End Sub

    ''' <summary>
    ''' Writes the selected attachment of emailMessage to a Temp folder under the application
    ''' directory and opens it with the shell.
    ''' </summary>
    Private Sub lnkOpenAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkOpenAttachment.Click
        If lstAttach.SelectedIndex < 0 Then Exit Sub

        ' GetFileName drops any folder part of the attachment name, so "docs\quote.pdf" is written
        ' as Temp\quote.pdf.
        Dim tempAttachmentFilePath As String = Path.Combine(Path.Combine(My.Application.Info.DirectoryPath, "Temp"), Path.GetFileName(emailMessage.GetAttachmentFilename(lstAttach.SelectedIndex)))
        ' A file left from an earlier open is deleted so the new bytes replace it.
        If File.Exists(tempAttachmentFilePath) Then File.Delete(tempAttachmentFilePath)

        ' Expects a selected grid row; the stored email file for that row must exist on disk
        ' before anything is written.
        Dim note As Supplemental = TryCast(dgvEmails.SelectedRows(0).DataBoundItem, Supplemental)
        If note IsNot Nothing Then
            Dim sourceFile As String = CSManager.GetLocalFilePath(note)
            If Not File.Exists(sourceFile) Then
                MessageBox.Show("Error! Cannot find saved email file: " & sourceFile, "Error opening attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' The Temp folder is created on first use.
            If Not Directory.Exists(Path.GetDirectoryName(tempAttachmentFilePath)) Then Directory.CreateDirectory(Path.GetDirectoryName(tempAttachmentFilePath))

            Dim err As Exception
            Try
                File.WriteAllBytes(tempAttachmentFilePath, emailMessage.GetAttachmentData(lstAttach.SelectedIndex))
            Catch ex As Exception
                err = ex
                Dim errorMessage As String = String.Format("InsurancePro was unable to save the attachment to a temporary file on disk. Error: {0}", err.Message)
                MessageBox.Show(errorMessage)
                Logging.Log(String.Format("{0}{1}{1}Filename: {2}", errorMessage, vbNewLine, tempAttachmentFilePath))
            End Try

            RunShellExecute("open", tempAttachmentFilePath, 0, 0, AppWinStyle.NormalFocus)
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Needs a selected row bound to a Supplemental, but prints the message held in emailMessage.
    ''' </summary>
    Private Sub lnkPrintEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkPrintEmail.Click
        If dgvEmails.RowCount <= 0 Then Exit Sub
        If dgvEmails.SelectedRows.Count <= 0 Then Exit Sub

        Dim note As Supplemental = TryCast(dgvEmails.SelectedRows(0).DataBoundItem, Supplemental)
        If note IsNot Nothing Then
            EmailUtility.OpenEmailForPrintingInBrowser(Me.emailMessage)
        End If
    End Sub

    Private Sub btnRemoveAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAttachment.Click
        ' SelectedIndex is -1 when nothing is selected, which leaves the list unchanged.
        If lstAttachmentsCompose.SelectedIndex = -1 Then Exit Sub
        lstAttachmentsCompose.Items.RemoveAt(lstAttachmentsCompose.SelectedIndex)
    End Sub

End Class
