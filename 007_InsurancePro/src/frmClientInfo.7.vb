' Fills the withdrawals grid with the client's check records and, for each check, shows the
' premium plus adjustment of the matching row in the payments grid. Double-clicks, tooltips and
' context menus for both grids are handled here too. Files picked in a dialog, or dragged onto
' lstDesc as files or folders, are copied to a local path and shown under an "Uploading..."
' placeholder. Each is then added to `tasks` as an unstarted upload task. tasks_CollectionChanged
' starts task_worker when it is idle; the worker runs the queued tasks, and its completion handler
' finishes each transfer, collects failures for frmUploadIssues and restarts itself while tasks
' remain, while BackgroundWorker1 is a separate one-file upload path that also hides the loading
' loop.
Imports System.ComponentModel
Imports System.Collections.Specialized
Imports Telerik.WinControls.UI
Imports InsurancePro.CloudStorage
Imports InsurancePro.Setup
Imports System.IO

Partial Class frmClientInfo
    Inherits System.Windows.Forms.Form

    Private Sub FillCheckListView()
        Dim sdrFees As SqlClient.SqlDataReader = Nothing

        Try
            ' Selects checks whose clientID is this record, plus any check whose ID appears as a
            ' WithdrawalID in this client's paymentInfo rows, newest first. Aliases match the
            ' DataTable column names below.
            sdrFees = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT CheckID as columnWithdrawalID, checkDate as columnDate, checkNum as columnCheckNumber, payTo as columnPayee, Account as columnAccount, amount as columnTransmittal, recConfirm as columnReconciled FROM writeCheck WITH (nolock) WHERE clientID = @RecordID OR CheckID IN (SELECT WithdrawalID FROM paymentInfo WITH (NOLOCK) WHERE paymentInfo.clientID = @RecordID) ORDER BY checkDate DESC",
                                  New SqlClient.SqlParameter("@RecordID", Me.RecordID))


            ' columnAmount has no source in the query; it is filled from the payments grid, so
            ' rgvPayments should already be loaded when this runs.
            Dim dtWithdrawals As DataTable = New DataTable
            dtWithdrawals.Columns.Add(New DataColumn("columnWithdrawalID", GetType(Int32)))
            dtWithdrawals.Columns.Add(New DataColumn("columnDate", GetType(Date)))
            dtWithdrawals.Columns.Add(New DataColumn("columnCheckNumber", GetType(String)))
            dtWithdrawals.Columns.Add(New DataColumn("columnPayee", GetType(String)))
            dtWithdrawals.Columns.Add(New DataColumn("columnAccount", GetType(String)))
            dtWithdrawals.Columns.Add(New DataColumn("columnTransmittal", GetType(Double)))
            dtWithdrawals.Columns.Add(New DataColumn("columnAmount", GetType(Double)))
            dtWithdrawals.Columns.Add(New DataColumn("columnReconciled", GetType(String)))

            Dim dAmount As Double = 0.0#
            Dim drWithdrawal As DataRow = Nothing

            Do While sdrFees.Read()
                ' Reset for every check so a check with no matching payment shows 0. The first
                ' payment row with the same withdrawal ID wins: for check 57 and payment rows with
                ' IDs 12 and 57 (premium plus adjustment 310.50), Amount is 310.50 while
                ' Transmittal keeps the check's full amount.
                dAmount = 0.0#
                For Each row As GridViewRowInfo In Me.rgvPayments.Rows
                    If row.Cells("columnWithdrawalID").Value = sdrFees("columnWithdrawalID") Then
                        dAmount = row.Cells("columnPremiumPlusAdjustment").Value
                        Exit For
                    End If
                Next
                drWithdrawal = dtWithdrawals.NewRow
                ' Null database values fall back to defaults: ID 0, date 1/1/1900, empty strings,
                ' Transmittal 0.0, and Reconciled "No".
                drWithdrawal.Item("columnWithdrawalID") = DataConvert.ToInt32(sdrFees("columnWithdrawalID"), 0)
                drWithdrawal.Item("columnDate") = DataConvert.ToDateTime(sdrFees("columnDate"), #1/1/1900#)
                drWithdrawal.Item("columnCheckNumber") = DataConvert.ToString(sdrFees("columnCheckNumber"), String.Empty)
                drWithdrawal.Item("columnPayee") = DataConvert.ToString(sdrFees("columnPayee"), String.Empty)
                drWithdrawal.Item("columnAccount") = DataConvert.ToString(sdrFees("columnAccount"), String.Empty)
                drWithdrawal.Item("columnTransmittal") = DataConvert.ToDouble(sdrFees("columnTransmittal"), 0.0#)
                drWithdrawal.Item("columnAmount") = dAmount
                drWithdrawal.Item("columnReconciled") = If(DataConvert.ToBoolean(sdrFees("columnReconciled"), False), "Yes", "No")
                dtWithdrawals.Rows.Add(drWithdrawal)
            Loop

            ' Rows are cleared before reloading so repeated calls do not stack. With
            ' AutoGenerateColumns off, only the grid's existing columns receive data.
            rgvWithdrawals.Rows.Clear()
            rgvWithdrawals.MasterGridViewTemplate.AutoGenerateColumns = False
            rgvWithdrawals.MasterGridViewTemplate.LoadFrom(dtWithdrawals.CreateDataReader)
        Catch sqlex As SqlClient.SqlException
            Logging.Log(sqlex.ToString)
            ' SqlException number -2 is a client timeout. Choosing Yes retries by calling this
            ' method again; when that call returns, the error report for the first failure is
            ' still sent.
            If sqlex.Number = -2 Then
                If MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?",
                                   "Connection Timeout",
                                   MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                    Call FillCheckListView()
                End If
            End If
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", sqlex, Nothing, Nothing)
            Exit Sub
        Catch ex As Exception
            Logging.Log(ex.ToString)
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            Exit Sub
        Finally
            ' Runs on every path, including the Exit Sub in each Catch and after a retry, so the
            ' reader is always closed once it was opened.
            If Not sdrFees Is Nothing Then sdrFees.Close()
        End Try
    End Sub

    Private Sub rgvPayments_CellDoubleClick(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles rgvPayments.CellDoubleClick
        If rgvPayments.RowCount <= 0 Then Exit Sub
        If Not IsNothing(rgvPayments.CurrentCell) Then
            Dim currentRow As GridViewRowInfo
            ' The row comes from the current cell rather than from the event arguments.
            currentRow = CType(rgvPayments.CurrentCell, GridCellElement).RowInfo

            ' frmPayHistory is shown before its fields are filled and again after the search. The
            ' receipt is taken from the payment ID, and start and end dates are both set to the
            ' payment's date, so the find runs over that single day.
            frmPayHistory.Show()
            WriteAlfAudit("frmClientinfo", "rgvPayments click", "view payment details")
            frmPayHistory.txtReciept.Text = currentRow.Cells("columnPaymentID").Value
            frmPayHistory.txtStartDate.Value = currentRow.Cells("columnDate").Value
            frmPayHistory.txtEndDate.Value = currentRow.Cells("columnDate").Value
            frmPayHistory.btnFind_Click(Me, New EventArgs)
            frmPayHistory.Show()
            frmPayHistory.BringToFront()
        End If
    End Sub

    Private Sub rgvWithdrawals_CellDoubleClick(sender As Object, e As GridViewCellEventArgs) Handles rgvWithdrawals.CellDoubleClick
        If rgvWithdrawals.RowCount <= 0 Then Exit Sub

        If Not IsNothing(rgvWithdrawals.CurrentCell) Then
            ' Only positive IDs open the check screen; 0 is what FillCheckListView stores when the
            ' check ID was null.
            If CType(rgvWithdrawals.CurrentCell, GridCellElement).RowInfo.Cells("columnWithdrawalID").Value > 0 Then
                OpenWriteCheckScreen(CType(rgvWithdrawals.CurrentCell, GridCellElement).RowInfo.Cells("columnWithdrawalID").Value)
            End If
        End If
    End Sub

    Private Sub rgvPayments_ToolTipTextNeeded(sender As Object, e As Telerik.WinControls.ToolTipTextNeededEventArgs) Handles rgvPayments.ToolTipTextNeeded
        Dim fieldName As String = String.Empty
        ' The sender's type name is compared in upper case to tell data cells from header cells;
        ' both yield the column's UniqueName. Any other sender leaves fieldName empty, no Case
        ' matches, and the tooltip stays unchanged.
        Dim t As String = sender.GetType().ToString().ToUpper()
        If (t = GetType(GridDataCellElement).ToString().ToUpper()) Then
            Dim cell As GridDataCellElement = DirectCast(sender, GridDataCellElement)
            Dim column As GridViewDataColumn = DirectCast(cell.ColumnInfo, GridViewDataColumn)
            fieldName = column.UniqueName
        ElseIf (t = GetType(GridHeaderCellElement).ToString().ToUpper()) Then
            Dim cell As GridHeaderCellElement = DirectCast(sender, GridHeaderCellElement)
            Dim column As GridViewDataColumn = DirectCast(cell.ColumnInfo, GridViewDataColumn)
            fieldName = column.UniqueName
        End If

        Select Case fieldName
            Case "columnDate"
                e.ToolTipText = "Date that payment was taken."
            Case "columnPaymentFor"
                e.ToolTipText = "Payment category."
            Case "columnTotal"
                e.ToolTipText = "Total amount requested from customer."
            Case "columnPaid"
                e.ToolTipText = "Total amount paid by customer."
            Case "columnBalance"
                e.ToolTipText = "Balance after payment was taken."
            Case "columnPremiumPlusAdjustment"
                e.ToolTipText = "The premium plus the adjustment (if one was made) of this payment."
            Case "columnVoid"
                e.ToolTipText = "Is the payment void?"
        End Select
    End Sub

    Private Sub rgvWithdrawals_ToolTipTextNeeded(sender As Object, e As Telerik.WinControls.ToolTipTextNeededEventArgs) Handles rgvWithdrawals.ToolTipTextNeeded
        Dim fieldName As String = String.Empty
        ' Same type test as the payments grid; the column names here follow the DataTable built in
        ' FillCheckListView.
        Dim t As String = sender.GetType().ToString().ToUpper()
        If (t = GetType(GridDataCellElement).ToString().ToUpper()) Then
            Dim cell As GridDataCellElement = DirectCast(sender, GridDataCellElement)
            Dim column As GridViewDataColumn = DirectCast(cell.ColumnInfo, GridViewDataColumn)
            fieldName = column.UniqueName
        ElseIf (t = GetType(GridHeaderCellElement).ToString().ToUpper()) Then
            Dim cell As GridHeaderCellElement = DirectCast(sender, GridHeaderCellElement)
            Dim column As GridViewDataColumn = DirectCast(cell.ColumnInfo, GridViewDataColumn)
            fieldName = column.UniqueName
        End If

        Select Case fieldName
            Case "columnDate"
                e.ToolTipText = "Date that withdrawal was created."
            Case "columnCheckNumber"
                e.ToolTipText = "Check number."
            Case "columnPayee"
                e.ToolTipText = "Payee of the withdrawal."
            Case "columnAccount"
                e.ToolTipText = "The account."
            Case "columnTransmittal"
                e.ToolTipText = "The full amount the withdrawal was made for. This may include values from other payments made for other policies."
            Case "columnAmount"
                e.ToolTipText = "The premium plus the adjustment (if one was made) of the payment that is associated with this withdrawal."
            Case "columnReconciled"
                e.ToolTipText = "Is the withdrawal reconciled?"
        End Select
    End Sub

    Private Sub rgvPayments_ContextMenuOpening(sender As Object, e As ContextMenuOpeningEventArgs) Handles rgvPayments.ContextMenuOpening
        ' Setting the menu to Nothing stops the grid's default context menu from opening.
        e.ContextMenu = Nothing
    End Sub

    Private Sub rgvWithdrawals_ContextMenuOpening(sender As Object, e As ContextMenuOpeningEventArgs) Handles rgvWithdrawals.ContextMenuOpening
        ' Same suppression for the withdrawals grid.
        e.ContextMenu = Nothing
    End Sub

    Private Sub chkShowRelatedScans_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowRelatedScans.CheckedChanged
        ' Reloads the scanned-document list whenever the related-scans box is toggled.
        LoadObjectList(lstDesc, BusinessObjects.Supplemental.ObjectTypes.ScannedDocuments)
    End Sub

    Private Sub lstDesc_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstDesc.DoubleClick
        If lstDesc.SelectedItem Is Nothing Then Exit Sub
        ' Only the special add-new entry starts an attachment; its text is compared in upper case.
        ' Cancelling the dialog reselects index 0.
        If lstDesc.Text.ToUpper = STR_ADDNEWIMAGEFILE Then

            cmdLogoOpen.Title = "Choose a File to attach"
            cmdLogoOpen.Filter = "All Files|*.*|Adobe Acrobat|*.pdf|Microsoft Word|*.doc|Bitmaps|*.bmp|GIF Picture Files|*.gif|Jpeg Pictures|*.jpg|Icons|*.ico"
            If cmdLogoOpen.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                lstDesc.SetSelected(0, True)
                Exit Sub
            End If

            ' The stored name is a newly generated relative name built from the picked file's
            ' short name. Copy errors are swallowed, so the steps below run whether or not the
            ' local copy succeeded.
            Dim Ns As New BusinessObjects.Supplemental(RecordID, BusinessObjects.Supplemental.OwnerTypes.Client, BusinessObjects.Supplemental.ObjectTypes.ScannedDocuments, CloudStorage.CSManager.GetNewFileNameWithRelativePath(cmdLogoOpen.SafeFileName), LocalTime)

            Try
                File.Copy(cmdLogoOpen.FileName, CSManager.GetLocalFilePath(Ns))
            Catch ex As Exception
            End Try

            Ns.Description = InputBox("Please Enter Description for the Image/File", "Attach New Image/File", "")
            ' A blank description ends the method after the file was already copied; no
            ' placeholder or upload task is created.
            If Ns.Description.Trim.Length = 0 Then
                Exit Sub
            End If

            Ns.Description = StripUnsafeValues(Ns.Description)
            ' ObjectName holds the full source path after StripUnsafeValues, not the generated
            ' relative name.
            Ns.ObjectName = StripUnsafeValues(cmdLogoOpen.FileName)
            Ns.Agentid = currentLogin.RecordID

            Dim lst As BindingList(Of BusinessObjects.Supplemental) = DirectCast(lstDesc.DataSource, BindingList(Of BusinessObjects.Supplemental))
            ' The placeholder is inserted at index 1, so it appears just after the first entry of
            ' the list.
            lst.Insert(1, New BusinessObjects.Supplemental(-1, "Uploading..."))

            ShowLoadingLoop("Uploading File")

            'lets create our a task to upload each file
            Dim uploadFile As CSFile = New CSFile(Ns, CSTransferMode.Upload, Nothing)
            ' The task is created unstarted. Adding it to tasks only queues it; the upload runs
            ' when task_worker executes it.
            Dim newTaskUploadFile As New Task(Of CSFile)(Function() CSManager.ExecuteCloudFileUpload2(uploadFile))
            tasks.Add(newTaskUploadFile)

            WriteAlfAudit("frmClientinfo", "lstDesc double click", "attachment added")
        End If


    End Sub

    ''' <summary>
    ''' e.Argument must be a Supplemental. The resulting CSFile is handed to
    ''' Backgroundworker1_RunWorkerCompleted through e.Result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(Sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim worker As BackgroundWorker = CType(Sender, BackgroundWorker)
        Dim cf As CSFile = New CSFile(CType(e.Argument, BusinessObjects.Supplemental), CSTransferMode.Upload, Nothing)
        e.Result = CSManager.ExecuteCloudFileUpload2(cf)
    End Sub

    Private Sub task_worker_DoWork(Sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles task_worker.DoWork
        Try

            ' Tasks run one after another on the worker thread. e.Result is overwritten each time,
            ' so the completion handler sees only the last task's CSFile.
            For Each uploadTask As Task(Of CSFile) In tasks

                uploadTask.RunSynchronously()

                e.Result = uploadTask.Result

                tasks.Remove(uploadTask)
            Next
        Catch
            ' An exception ends the loop and requests cancellation; e.Result keeps whatever value
            ' was set last.
            task_worker.CancelAsync()

        End Try


    End Sub

    Private Sub Backgroundworker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Dim cf As CSFile = CType(e.Result, CSFile)
        ' ExecuteTransferCompleted is called whether or not the transfer completed. Failures are
        ' first added to frmUploadIssues under their ObjectName, and that form is shown at once.
        If cf.IsCompleted Then
            CSManager.ExecuteTransferCompleted(cf)
        Else
            'add into failed dictionary and launch frmUploadIssues 
            frmUploadIssues.dicCSFiles.Add(cf.DataObject.ObjectName, cf)
            frmUploadIssues.Show()
            CSManager.ExecuteTransferCompleted(cf)
        End If

        'kill the loop
        HideLoadingLoop()

    End Sub

    Private Sub task_worker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles task_worker.RunWorkerCompleted
        Dim cf As CSFile = CType(e.Result, CSFile)
        ' Failed transfers are recorded the same way as for BackgroundWorker1, but frmUploadIssues
        ' is not shown yet.
        If cf.IsCompleted Then
            CSManager.ExecuteTransferCompleted(cf)

        Else
            'add into failed dictionary
            frmUploadIssues.dicCSFiles.Add(cf.DataObject.ObjectName, cf)
            CSManager.ExecuteTransferCompleted(cf)

        End If
        ' Once tasks is empty, collected failures are shown in one window. Otherwise the worker
        ' restarts to run what is still queued.
        If tasks.Count = 0 Then
            'show the failed uploads, if there are any
            If frmUploadIssues.dicCSFiles.Count > 0 Then
                frmUploadIssues.Show()
            End If

        Else
            task_worker.RunWorkerAsync()

        End If

    End Sub

    Private Sub tasks_CollectionChanged(ByVal sender As Object, ByVal e As NotifyCollectionChangedEventArgs)
        'now...if the state of tasks changed and the background loop is NOT running - start it again
        If task_worker.IsBusy <> True Then
            task_worker.RunWorkerAsync()

        End If


    End Sub

    Private Sub lstDesc_DragDrop(sender As Object, e As DragEventArgs) Handles lstDesc.DragDrop
        Dim ProcessFiles As Boolean = True

        ' Only the first dropped item decides the branch. If it is a folder, only that folder is
        ' processed and the other dropped items are ignored. If it is a file, every dropped entry
        ' goes to ProcessFile; dropping C:\a.pdf then C:\docs therefore passes both paths to
        ' ProcessFile.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim files() As String = e.Data.GetData(DataFormats.FileDrop)
            Dim item As Object
            item = files(0)
            If IO.Directory.Exists(item) Then
                ProcessDirectory(item)
            ElseIf IO.File.Exists(item) Then
                For fc As Int32 = 0 To (files.Length - 1)
                    ProcessFile(files(fc))
                    ' Each file is followed by a 500 ms blocking wait on the thread running the
                    ' drop handler.
                    delayProcess(500)
                Next
            End If

            WriteAlfAudit("frmClientinfo", "lstDesc dragdrop", "attachment added")

        End If

    End Sub

    ''' <summary>
    ''' Files in the folder are processed first, each followed by a 500 ms wait; subfolders are then
    ''' walked recursively, depth first.
    ''' </summary>
    Private Sub ProcessDirectory(ByVal SelectedDirectory As String)

        Dim pFileNames As String
        Dim DirectoryFiles() As String = IO.Directory.GetFiles(SelectedDirectory)
        For Each pFileNames In DirectoryFiles

            ProcessFile(pFileNames)

            delayProcess(500)


        Next

        Dim pSubDirectoryNames As String
        Dim DirectoryList() As String = IO.Directory.GetDirectories(SelectedDirectory)
        For Each pSubDirectoryNames In DirectoryList
            ProcessDirectory(pSubDirectoryNames)
        Next
    End Sub

    Private Sub delayProcess(ByVal Time As Integer)
        ' The event starts unsignaled and nothing sets it, so WaitOne returns only after Time
        ' milliseconds; this is a blocking pause.
        Using mre As New System.Threading.ManualResetEvent(False)
            mre.WaitOne(Time)
        End Using
    End Sub

    Private Sub ProcessFile(ByVal path As String)

        ' Follows the same steps as the dialog path, except that the description is taken from the
        ' file name instead of being typed in.
        Dim Ns As New BusinessObjects.Supplemental(RecordID, BusinessObjects.Supplemental.OwnerTypes.Client, BusinessObjects.Supplemental.ObjectTypes.ScannedDocuments, CloudStorage.CSManager.GetNewFileNameWithRelativePath(path.Trim), LocalTime)


        Try

            ' As in the dialog path, a failed copy is ignored and processing continues.
            File.Copy(path, CSManager.GetLocalFilePath(Ns))
        Catch ex As Exception
        End Try

        Dim filename() As String

        ' The description is the last backslash-separated segment: "C:\scans\policy.pdf" gives
        ' "policy.pdf". It is empty only when that segment is blank, for example in a path ending
        ' in a backslash.
        filename = Split(path, "\")
        Ns.Agentid = currentLogin.RecordID
        Ns.Description = filename(filename.Length - 1).Trim
        If Ns.Description.Trim.Length = 0 Then
            Exit Sub
        End If


        Ns.Description = StripUnsafeValues(Ns.Description)
        Ns.ObjectName = StripUnsafeValues(path)


        Dim lst As BindingList(Of BusinessObjects.Supplemental) = DirectCast(lstDesc.DataSource, BindingList(Of BusinessObjects.Supplemental))
        ' The placeholder goes in at index 1, and adding the task to tasks queues it for
        ' task_worker.
        lst.Insert(1, New BusinessObjects.Supplemental(-1, "Uploading..."))


        Dim uploadFile As CSFile = New CSFile(Ns, CSTransferMode.Upload, Nothing)
        Dim newTaskUploadFile As New Task(Of CSFile)(Function() CSManager.ExecuteCloudFileUpload2(uploadFile))
        tasks.Add(newTaskUploadFile)

    End Sub

    Private Sub lstDesc_DragEnter(sender As Object, e As DragEventArgs) Handles lstDesc.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Only file-drop data is accepted. For anything else Effect stays at its default of
            ' None, so the drop is refused.
            e.Effect = DragDropEffects.All
        End If
    End Sub

End Class
