' Checks that each supplemental file on record has both a local cached copy and a cloud copy. It
' uploads or copies files where one side is missing and logs each result in txtResult. btnSync
' starts a background thread that queries the records, optionally filtered by creation date, and
' walks them one by one. The thread writes to the form through AppendText and SetText, which move
' the call onto the UI thread. StopThread and the shared flags end the loop, and btnCancel uses
' the button caption to tell a finished run from a running one. Separate FTP helpers upload a file
' through objFTP, creating remote folders first and showing progress in lblProgress.
Imports InsurancePro.BusinessObjects
Imports InsurancePro.CloudStorage
Imports InsurancePro.Setup

Public Class frmFTPCheck
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its TransferProgress event drives the progress label while the upload helpers run.
    ''' </summary>
    Public WithEvents objFTP As New FTP.FTPclient
    ''' <summary>
    ''' The CopyFrom methods set these just before UploadFile reads them, so UploadFile depends on
    ''' them being set first.
    ''' </summary>
    Private ftpFileLocal As String
    Private ftpFileRemote As String
    ''' <summary>
    ''' Size of the file being uploaded, kept so the progress handler can show the total.
    ''' </summary>
    Private fileSize As Integer
    ''' <summary>
    ''' Guards endThread and keepRunning between StopThread on the UI thread and the worker loop.
    ''' </summary>
    Private accessLock As New Object
    Private endThread As Boolean = False
    ''' <summary>
    ''' Created once per form instance, so the check can be started only once; a second Start on the
    ''' same thread object throws, and btnSync is disabled after starting.
    ''' </summary>
    Private thrd As New Threading.Thread(AddressOf CheckFormsAndImages)
    Private keepRunning As Boolean = False

    ''' <summary>
    ''' Adds a line and moves the caret to the end so the newest text stays in view.
    ''' </summary>
    Private Sub output(ByVal str As String)
        Me.txtResult.Text &= str & vbCrLf
        ' scroll to bottom
        Me.txtResult.SelectionStart = Me.txtResult.Text.Length
        Me.txtResult.SelectionLength = 0
        Me.txtResult.ScrollToCaret()
    End Sub
    Private Sub frmFTPCheck_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Shows the form as a child of the main MDI window.
        MdiParent = frmMain
    End Sub

    Public Delegate Sub AppendTextDlgt(ByVal ctrl As Control, ByVal Text As String)
    Public Delegate Sub SetTextDlgt(ByVal ctrl As Control, ByVal Text As String)

    Public Sub AppendText(ByVal ctrl As Control, ByVal Text As String)

        ' On the worker thread, the call is sent through Invoke to the control's own thread. There
        ' this same method runs again and takes the Else branch.
        If ctrl.InvokeRequired Then
            Dim d As New AppendTextDlgt(AddressOf AppendText)
            ctrl.Invoke(d, New Object() {ctrl, Text})
        Else
            ctrl.Text = ctrl.Text & Text
            ' Uses an exact type match, so only a plain multiline TextBox is scrolled to its end.
            If ctrl.GetType Is GetType(TextBox) Then
                Dim tb As TextBox = CType(ctrl, TextBox)
                If (tb.Multiline) Then
                    tb.SelectionStart = tb.Text.Length
                    tb.SelectionLength = 0
                    tb.ScrollToCaret()
                End If
            End If
        End If
    End Sub

    Public Sub SetText(ByVal ctrl As Control, ByVal Text As String)

        ' Moves to the UI thread the same way as AppendText but replaces the text; the worker uses
        ' it to relabel the cancel button when it finishes.
        If ctrl.InvokeRequired Then
            Dim d As New SetTextDlgt(AddressOf SetText)
            ctrl.Invoke(d, New Object() {ctrl, Text})
        Else
            ctrl.Text = Text
        End If
    End Sub

    Private Sub CheckFormsAndImages()
        keepRunning = True
        Dim onLocal As Boolean = False
        Dim onCloud As Boolean = False
        Dim af As Supplemental = Nothing
        Dim idSql As New System.Text.StringBuilder
        Dim idParams As New List(Of SqlClient.SqlParameter)
        Dim id As Integer

        ' Only supplementals that are not deleted and have a nonzero object type are checked.
        idSql.Append("SELECT [id] FROM tblSupplementals WHERE [Deleted] = 0 and objecttype <> 0")
        If chkUseDates.Checked Then
            idSql.Append(" and DateCreated >= @DateFrom")
            idParams.Add(New SqlClient.SqlParameter("@DateFrom", SqlDbType.DateTime) With {.Value = dtSyncFrom.Value.Date})
            idSql.Append(" and DateCreated <= @DateTo")
            ' The end bound is pushed to 23:59:59 of the chosen day so records created at any time
            ' that day are included. The start bound is midnight of its day.
            idParams.Add(New SqlClient.SqlParameter("@DateTo", SqlDbType.DateTime) With {.Value = dtSyncTo.Value.Date.Add(New TimeSpan(23, 59, 59))})
        End If

        Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, idSql.ToString, idParams.ToArray())
            If dr.HasRows Then
                ' The row loop runs once inside this loop; after all rows are read, both flags are
                ' cleared, which ends it.
                While keepRunning = True
                    While dr.Read()
                        id = DataConvert.ToInt32(dr.Item("id"), -1)
                        af = New Supplemental(id)
                        DataManager.LoadObject(af)
                        AppendText(txtResult, String.Format("File {0}:", (af.FileName)))
                        onLocal = CSManager.FileExistsInLocalCache(af)
                        ' When the local cache lacks the file, the Forms folder is tried first and
                        ' then Images. A found copy goes into the cache, with any subfolders that
                        ' the file name needs created first.
                        If onLocal = False Then
                            'check orig location:
                            If System.IO.File.Exists(IO.Path.Combine(IO.Path.Combine(My.Application.Info.DirectoryPath, "Forms"), af.FileName)) Then
                                Dim sSource As String = IO.Path.Combine(IO.Path.Combine(My.Application.Info.DirectoryPath, "Forms"), af.FileName)
                                Dim sTarget As String = IO.Path.Combine(CSManager.LocalCacheFullPath, af.FileName)
                                Call IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(sTarget))
                                IO.File.Copy(sSource, sTarget)
                                onLocal = True
                            ElseIf System.IO.File.Exists(IO.Path.Combine(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images"), af.FileName)) Then
                                Dim sSource As String = IO.Path.Combine(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images"), af.FileName)
                                Dim sTarget As String = IO.Path.Combine(CSManager.LocalCacheFullPath, af.FileName)
                                Call IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(sTarget))
                                IO.File.Copy(sSource, sTarget)
                                onLocal = True
                            Else
                                onLocal = False
                            End If
                        End If
                        ' Cloud presence is checked for every row, whether or not a local copy was
                        ' found.
                        onCloud = CSManager.CheckCloudFile(New CSFile(af, CSTransferMode.Download, Nothing))
                        ' Once a stop has been requested, no action is taken for the row.
                        If keepRunning = True Then
                            ' Select Case True runs the first case whose condition holds. With
                            ' both copies present, the file is still uploaded unless the record
                            ' has a private key and is marked upload complete.
                            Select Case True
                                Case onLocal = True And onCloud = True
                                    If af.PrivateKey IsNot Nothing AndAlso af.UpLoadComplete Then
                                        'All good
                                        AppendText(txtResult, "Local and cloud exists." & vbCrLf)
                                    Else
                                        'local file exists, needs uploading
                                        AppendText(txtResult, "Local exists only, uploading." & vbCrLf)
                                        CSManager.UploadFile(af, Nothing)
                                    End If
                                Case onLocal = True And onCloud = False
                                    'local file exists, needs uploading
                                    AppendText(txtResult, "Local exists only, uploading." & vbCrLf)
                                    CSManager.UploadFile(af, Nothing)
                                Case onLocal = False And onCloud = True
                                    AppendText(txtResult, "File exists on cloud." & vbCrLf)
                                Case onLocal = False And onCloud = False
                                    AppendText(txtResult, "No file found locally or on cloud." & vbCrLf)
                            End Select
                        End If
                        ' A stop set by StopThread becomes keepRunning False under the same lock.
                        SyncLock (accessLock)
                            If endThread = True Then
                                keepRunning = False
                            End If
                        End SyncLock
                    End While
                    endThread = True
                    keepRunning = False
                End While
            End If
        End Using
        ' The &Close caption tells btnCancel_Click to close without asking.
        AppendText(txtResult, "Done.")
        SetText(btnCancel, "&Close")
    End Sub

    Public Sub StopThread()
        ' Aborts the worker and clears both flags under the lock, so the loop also ends if it is
        ' still checking them.
        SyncLock (accessLock)
            thrd.Abort()
            endThread = True
            keepRunning = False
        End SyncLock
    End Sub

    Private Function GetProperPath(ByVal str As String) As String
        Return str
    End Function

    ''' <summary>
    ''' Any positive remote size counts as present; a zero size or any exception from the client
    ''' counts as absent.
    ''' </summary>
    Private Function IsOnFtp(ByVal fname As String) As Boolean
        Try
            If objFTP.GetFileSize(fname) > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function FormIsOnLocal(ByVal fname As String) As Boolean
        Return System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Forms\" & fname)
    End Function

    Private Sub CopyFromLocalFormToFtp(ByVal fname As String)
        ' The remote name is the bare file name, so the file goes into the current FTP directory.
        ftpFileLocal = My.Application.Info.DirectoryPath & "\Forms\" & fname
        ftpFileRemote = fname
        Call UploadFile()
    End Sub

    Private Function ImageIsOnLocal(ByVal fname As String) As Boolean
        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Images\" & fname) Then
            Return True
        Else
            Return False

        End If
    End Function

    Private Sub CopyFromLocalImageToFtp(ByVal fname As String)
        Dim sFilePath As String = String.Empty
        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Images\" & fname) Then
            sFilePath = My.Application.Info.DirectoryPath & "\Images\" & fname
        End If
        ftpFileLocal = sFilePath
        ftpFileRemote = fname
        Call UploadFile()
    End Sub

    ''' <summary>
    ''' Splits on backslashes, and every part but the last is a directory. For example, a\b\x.pdf
    ''' resets to the root, then enters or creates a and then b, leaving the session in b for the
    ''' upload. A name with no backslash changes nothing. A failed create or change shows a message
    ''' box and returns False.
    ''' </summary>
    Public Function CheckRemotePath(ByVal ftpFileRemote As String) As Boolean

        Dim i As Integer
        Dim arrDirectories() As String
        arrDirectories = Split(ftpFileRemote, "\")
        If UBound(arrDirectories) <> 0 Then
            'we have directories that need to be created
            objFTP.FtpChangeDirectory("/") 'reset
            For i = 0 To UBound(arrDirectories) - 1
                If objFTP.FtpChangeDirectory(arrDirectories(i)) = False Then
                    'directory not there
                    If objFTP.FtpCreateDirectory(arrDirectories(i)) = False Then
                        MsgBox("Saving file to ftp site failed!" & vbCrLf & vbCrLf & objFTP.LastError, MsgBoxStyle.Critical, "Error saving to ftp site")
                        Return False
                    Else
                        If objFTP.FtpChangeDirectory(arrDirectories(i)) = False Then
                            MsgBox("Saving file to ftp site failed!" & vbCrLf & vbCrLf & objFTP.LastError, MsgBoxStyle.Critical, "Error saving to ftp site")
                            Return False
                        End If
                    End If
                End If
            Next
        End If
        Return True
    End Function

    Private Function UploadFile() As Boolean
        Dim i, j As Integer
        Dim arrImg() As String
        ' A zero-length file is rejected and the form is closed. fileSize is also the total shown
        ' by the progress handler.
        fileSize = FileLen(ftpFileLocal)
        If fileSize = 0 Then
            output("File '" & ftpFileLocal & "' does not appear to be a valid file. Please try uploading a different file.")
            Close()
            Return False
        End If
        If Not CheckRemotePath(ftpFileRemote) Then
            Return False
        End If
        ' CheckRemotePath has already moved into the target folder, so only the last path part is
        ' kept as the upload name; a\b\x.pdf becomes x.pdf.
        arrImg = Split(ftpFileRemote, "\")
        ftpFileRemote = arrImg(UBound(arrImg))

        If Not objFTP.Upload(ftpFileLocal, ftpFileRemote) Then
            output("Saving file to ftp site failed!" & vbCrLf & vbCrLf & ErrDesc(objFTP.LastError))
            Return False
        End If
        Return True
    End Function

    Private Sub objFTP_OnTransferEnd()
        lblProgress.Text = ""
    End Sub

    Private Sub objFTP_OnTransferProgress(ByVal nBytesTransferred As Integer) Handles objFTP.TransferProgress
        ' display the progress
        My.Application.DoEvents()
        ' CInt rounds halves to even, so 1536 bytes shows as 2 KB and 2560 bytes also shows as 2
        ' KB.
        lblProgress.Text = CInt(nBytesTransferred / 1024) & " KB of " & CInt(fileSize / 1024) & " KB done."
        Me.Show()
    End Sub

     
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The worker sets this caption when it finishes. Any other caption means it may still be
        ' running, so the user is asked first, and choosing No leaves it running.
        If Me.btnCancel.Text = "&Close" Then
            'all done, close
            StopThread()
            Me.Close()
        Else
            'stop and close
            Select Case MsgBox("Are you sure you would like to cancel this process and exit?", MsgBoxStyle.YesNo, "Cancel FTP Check")
                Case MsgBoxResult.Yes
                    StopThread()
                    Me.btnSync.Enabled = True
                    Me.Close()
            End Select
        End If
    End Sub

    Private Sub frmFTPCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 opens help for this screen, looked up by the form's name.
        If e.KeyCode = Keys.F1 Then
            e.Handled = True
            Call OpenHelpByScreenContext(Me.Name)
        End If
    End Sub

    Private Sub btnSync_Click(sender As Object, e As EventArgs) Handles btnSync.Click
        ' The log is cleared and headed with the configured FTP user name before the worker
        ' starts.
        txtResult.Text = "Checking files for " & ServerConfig.FTPUsername & vbCrLf
        lblProgress.Text = String.Empty

        thrd.Start()
        btnSync.Enabled = False
    End Sub

    Private Sub chkUseDates_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseDates.CheckedChanged
        ' The date pickers can be used only while date filtering is on, which is the same check
        ' box the worker reads.
        If chkUseDates.Checked Then
            dtSyncFrom.Enabled = True
            dtSyncTo.Enabled = True
        Else
            dtSyncFrom.Enabled = False
            dtSyncTo.Enabled = False
        End If
    End Sub
End Class
