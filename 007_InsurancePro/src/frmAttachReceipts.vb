' Collects receipt image files into a list of Supplemental records, with a list box showing one
' line per record. Records come from three places: files dropped on the list box, a file picked in
' the open-file dialog, or an existing record loaded by ID in the constructor. Each add appends to
' both _lstAttachments and lstReceipts, so list-box item i matches record i. New files are copied
' to the local path CSManager derives for their record. The View button opens that local copy
' through the shell.
Imports InsurancePro.BusinessObjects
Imports InsurancePro.CloudStorage

Public Class frmAttachReceipts
    ''' <summary>
    ''' Public so code outside the form can fill or read it; Load lists whatever it already holds.
    ''' </summary>
    Public _lstAttachments As New List(Of Supplemental)
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Right after construction the list is empty, so a positive suppid always loads that record
    ''' and its file.
    ''' </summary>
    Public Sub New(suppid As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If _lstAttachments.Count < 1 Then
            Downloadfile(suppid)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.OpenFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Drops index 0 from both collections together to keep them aligned by index, whatever item is
    ''' selected, then enables the button only if items remain.
    ''' </summary>
    Private Sub btnRemoveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFile.Click
        'Here we want to remove the file from the list
        If lstReceipts.Items.Count > 0 Then
            lstReceipts.Items.RemoveAt(0)
            _lstAttachments.RemoveAt(0)
        End If
        If lstReceipts.Items.Count > 0 Then
            btnRemoveFile.Enabled = True
        Else
            btnRemoveFile.Enabled = False
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfinish.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Only the first dropped path picks the mode. If it is a folder, that folder's whole tree is
    ''' processed and the other dropped paths are ignored. If it is a file, every dropped path is
    ''' processed in order. For example, dropping folder A with file b.jpg processes only A's files.
    ''' </summary>
    Private Sub lstReceipts_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstReceipts.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim list As String() = e.Data.GetData(DataFormats.FileDrop)
            Dim filename = list(0)
            If IO.Directory.Exists(filename) Then
                Call ProcessDirectory(filename)
            ElseIf IO.File.Exists(filename) Then
                For i As Integer = 0 To list.Length - 1
                    ProcessFile(list(i))
                    delayProcess(500)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works depth-first: this folder's files come first, each followed by a 500 ms pause, then
    ''' each subfolder recursively.
    ''' </summary>
    Private Sub ProcessDirectory(ByVal SelectedDirectory As String)
        Dim Fileentries As String()

        Fileentries = IO.Directory.GetFiles(SelectedDirectory)
        For Each file As String In Fileentries
            ProcessFile(file)
            delayProcess(500)
        Next
        Dim SubDirectories = IO.Directory.GetDirectories(SelectedDirectory)
        For Each subdir As String In SubDirectories
            ProcessDirectory(subdir)
        Next
    End Sub
    ''' <summary>
    ''' The event is never signalled, so WaitOne always times out, blocking the calling UI thread
    ''' for Time milliseconds.
    ''' </summary>
    Private Sub delayProcess(ByVal Time As Integer)
        Using resetEvent As New System.Threading.ManualResetEvent(False)
            resetEvent.WaitOne(Time)
        End Using
    End Sub
    ''' <summary>
    ''' Builds a record for the current agency location using a generated relative file name, copies
    ''' the source file to the local path derived from that record, then fills in the agent, owner,
    ''' workstation and description fields.
    ''' </summary>
    Private Sub ProcessFile(path As String)
        Dim image As New Supplemental(modGlobal.currentAgencyLocation.RecordID,
                                      Supplemental.OwnerTypes.Location, Supplemental.ObjectTypes.Image_Scan,
                                      CSManager.GetNewFileNameWithRelativePath(path.Trim()), LocalTime())
        'Here there might be a chance to create a directory for the location in cloud storage
        Try
            ' A failed copy is swallowed, so the record is still listed even if no local copy
            ' exists.
            System.IO.File.Copy(path, CSManager.GetLocalFilePath(image))
        Catch ex As Exception

        End Try
        Dim s() As String = Split(path, "\", , CompareMethod.Binary)

        image.Agentid = modGlobal.currentLogin.RecordID
        image.OwnerID = modGlobal.currentAgencyLocation.RecordID
        image.OwnerType = Supplemental.OwnerTypes.Location
        image.ObjectType = Supplemental.ObjectTypes.Image_Scan
        image.Workstation = SystemInformation.ComputerName.ToString
        image.Description = "EOD Report for Agency: " + modGlobal.currentAgencyLocation.Name + " " + Today.ToShortDateString
        image.RecordID = -1

        If image.Description.Trim.Length = 0 Then
            Exit Sub
        End If
        ' The list box shows the full source path for these items, while Downloadfile and Load
        ' show Description.
        image.ObjectName = path
        _lstAttachments.Add(image)
        lstReceipts.Items.Add(path)
        'Make the View Button Visible here
        btnViewFile.Visible = True
        btnRemoveFile.Enabled = True
    End Sub

    Private Sub lstReceipts_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstReceipts.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ProcessFile(OpenFileDialog1.FileName)


    End Sub


    ''' <summary>
    ''' Does nothing for IDs of zero or below. Otherwise it loads the record through DataManager,
    ''' downloads its file, then lists its Description.
    ''' </summary>
    Private Sub Downloadfile(suppid As Integer)
        If suppid > 0 Then
            Dim supp As New Supplemental(suppid)
            DataManager.LoadObject(supp)
            'Here we want to download the file.
            CSManager.DownloadFile(supp)
            If supp IsNot Nothing Then
                lstReceipts.Items.Add(supp.Description)
                _lstAttachments.Add(supp)
                btnViewFile.Visible = True
                btnRemoveFile.Enabled = True

            Else
                lstReceipts.Items.Add("No receipts on file")
                btnRemoveFile.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the local copy with the shell's default "open" verb for its file type.
    ''' </summary>
    Private Sub OpenImage(image As Supplemental)
        If image Is Nothing Then
            Exit Sub
        End If
        RunShellExecute("open", CSManager.GetLocalFilePath(image), 0, 0, 1)
    End Sub

    ''' <summary>
    ''' Opens the first attachment, not the selected one. The list box selection is used only when
    ''' that first entry is Nothing. Any error shows a retry message and is logged.
    ''' </summary>
    Private Sub btnViewFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewFile.Click
        Try
            If _lstAttachments IsNot Nothing AndAlso _lstAttachments.Count > 0 Then
                Dim supp = _lstAttachments(0)
                If supp IsNot Nothing Then
                    OpenImage(supp)
                Else
                    Process.Start(lstReceipts.SelectedItem.ToString)
                End If
            Else
                MsgBox("There are no files to view")
            End If
        Catch ex As Exception
            MsgBox("Please try selecting the file again and click View File again")
            Logging.Log("Error thrown in View File Button on frmListAttachment: " & ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the Description of each record already in _lstAttachments when the form loads.
    ''' </summary>
    Private Sub frmAttachReceipts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Here we have the Attachlist 
        If _lstAttachments.Count > 0 Then
            For Each att In _lstAttachments
                lstReceipts.Items.Add(att.Description)
            Next
            btnViewFile.Visible = True
            btnRemoveFile.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A right-click selects the item under the pointer, when there is one, before the context menu
    ''' opens. IndexFromPoint returns -1 over empty space, which leaves the selection unchanged.
    ''' </summary>
    Private Sub lstReceipts_MouseDown(sender As Object, e As MouseEventArgs) Handles lstReceipts.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim index = lstReceipts.IndexFromPoint(New Drawing.Point(e.X, e.Y))
            If index >= 0 Then
                lstReceipts.SelectedItem = lstReceipts.Items(index)
            End If
            ContextMenuStrip1.Show(Me, e.Location)
        End If
    End Sub
End Class
