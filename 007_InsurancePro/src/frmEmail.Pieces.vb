Imports System.Collections.Specialized

Partial Friend Class frmEmail

    ''' <summary>
    ''' Loads this account's POP settings into the shared mailman and signs in and out once. On
    ''' failure it logs the reason and returns False without showing any form.
    ''' </summary>
    Public Function ValidatePOPEmailLogin(emailAccountToCheck As IPServicesEmailAccounts.EmailAccount, ByVal mailman As Chilkat.MailMan) As Boolean
        mailman.MailHost = emailAccountToCheck.POP
        mailman.MailPort = emailAccountToCheck.POPPort
        mailman.PopUsername = emailAccountToCheck.UserID
        mailman.PopPassword = emailAccountToCheck.Password
        mailman.PopSsl = emailAccountToCheck.POPUseEncryption
        If Not mailman.Pop3BeginSession() Then
            Logging.Log("POP email verification failed for " & emailAccountToCheck.AccountName & " using login " & mailman.PopUsername & "." & vbCrLf &
                        "POP Log is:" & vbCrLf & mailman.Pop3SessionLog & vbCrLf & "Chilkat error: " & mailman.LastErrorText)
            Return False
        End If
        mailman.Pop3EndSession()
        Return True
    End Function

    ''' <summary>
    ''' A task added to the upload list starts the worker when it is not already running.
    ''' </summary>
    Private Sub tasks_CollectionChanged(ByVal sender As Object, ByVal e As NotifyCollectionChangedEventArgs)
        If e.Action = NotifyCollectionChangedAction.Add AndAlso Not task_worker.IsBusy Then task_worker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs the queued upload tasks one after another on the worker thread.
    ''' </summary>
    Private Sub task_worker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles task_worker.DoWork
        While tasks.Count > 0
            Dim t As Task(Of CloudStorage.CSFile) = tasks(0)
            tasks.RemoveAt(0)
            t.RunSynchronously()
            e.Result = t.Result
            CloudStorage.CSManager.ExecuteTransferCompleted(t.Result)
        End While
    End Sub

    ''' <summary>
    ''' Called when a stored file is in the local cache: it is opened with the system's handler.
    ''' </summary>
    Public Sub OpenSupplementalFileCallback(ByVal file As CloudStorage.CSFile)
        If InvokeRequired Then
            Me.Invoke(OpenSupplementalFileTarget, New Object() {file})
            Exit Sub
        End If
        OpenCachedFile(file)
    End Sub

    ''' <summary>
    ''' Opens a new, empty message (other screens then fill in the recipient, subject or
    ''' attachments).
    ''' </summary>
    Public Sub lnkComposeEmail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lnkComposeEmail.Click
        pnlEmails.Hide()
        pnlAccountSetup.Hide()
        pnlContactList.Hide()
        pnlAttachmentList.Hide()
        txtToCompose.Text = String.Empty
        txtSubjectCompose.Text = String.Empty
        txtBody.Text = String.Empty
        lstAttachmentsCompose.Items.Clear()
        pnlComposeEmail.Enabled = True
        pnlComposeEmail.BringToFront()
        pnlComposeEmail.Show()
        btnShowContactList.Show()
        LoadEmailAccountsCombo(cboFromEmailAccount)
        txtToCompose.Focus()
    End Sub

    ''' <summary>
    ''' Shows the email account setup, with the accounts listed and no account being added.
    ''' </summary>
    Private Sub lnkSetupAccounts_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lnkSetupAccounts.Click
        pnlEmails.Hide()
        pnlComposeEmail.Hide()
        pnlContactList.Hide()
        pnlAttachmentList.Hide()
        addingNewEmailAccount = False
        LoadEmailAccountsCombo(cboAccounts)
        pnlAccountSetup.Enabled = True
        pnlAccountSetup.BringToFront()
        pnlAccountSetup.Show()
    End Sub

    ''' <summary>
    ''' Binds the message list's columns to the stored email records: the sender or recipients
    ''' (Description, "Loading..." until the record is read), the subject (ObjectName) and the date.
    ''' </summary>
    Private Sub ConfigureGrid()
        dgvEmails.AutoGenerateColumns = False
        colEmailRecipient.DataPropertyName = "Description"
        colEmailSubject.DataPropertyName = "ObjectName"
        colEmailDate.DataPropertyName = "DateCreated"
    End Sub

    ''' <summary>
    ''' Reads each listed email's record in the background and refreshes its row.
    ''' </summary>
    Private Sub LoadEmailListDetailsAsync(ByVal listCtrl As Object, ByVal param As Object)
        Dim supps As List(Of BusinessObjects.Supplemental) = TryCast(param, List(Of BusinessObjects.Supplemental))
        If supps Is Nothing Then Exit Sub
        For i As Integer = 0 To supps.Count - 1
            If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
            If supps(i).RecordID <= 0 Then Continue For
            Try
                DataManager.LoadObject(supps(i))
                Dim index As Integer = i
                Dim refresh As Action = Sub()
                                            Dim grid As DataGridView = TryCast(listCtrl, DataGridView)
                                            Dim bl = If(grid Is Nothing, Nothing, TryCast(grid.DataSource, System.ComponentModel.BindingList(Of BusinessObjects.Supplemental)))
                                            If bl IsNot Nothing AndAlso index < bl.Count Then bl.ResetItem(index)
                                        End Sub
                If Me.InvokeRequired Then Me.Invoke(refresh) Else refresh()
            Catch ex As ObjectDisposedException
                Exit Sub
            Catch ex As Exception
                Logging.Log(ex.ToString)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Ends the background detail load of the message list.
    ''' </summary>
    Private Sub LoadEmailDetailsAsyncCompleted(ByVal result As IAsyncResult)
        Try
            CType(CType(result, System.Runtime.Remoting.Messaging.AsyncResult).AsyncDelegate, LoadEmailDetailsAsyncDelegate).EndInvoke(result)
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
    End Sub

End Class
