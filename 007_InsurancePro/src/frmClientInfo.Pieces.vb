Imports System.Data.SqlClient
Imports System.IO
Imports Telerik.WinControls.UI

''' <summary>
''' The policy screen's navigation (tree and category list), its panels, previews and the
''' openers of favorites, general, legacy and saved forms and letters.
''' </summary>
Partial Class frmClientInfo

    ''' <summary>
    ''' The legacy ACORD and quote forms that open filled with the policy (the types
    ''' MultiPageFormClassFactory makes).
    ''' </summary>
    Private Shared ReadOnly LegacyFormNames As String() = {
        "ACORD Dwelling Application", "ACORD Personal Auto Application (TX)", "ACORD Insurance Binder", "ACORD Additional Interest",
        "ACORD Agent of Record Change", "ACORD Commercial Application", "ACORD Commercial General Liability", "ACORD Commercial Property",
        "ACORD Certificate of Liability", "ACORD Certificate of Property", "ACORD Evidence of Property Insurance", "Auto ID Card",
        "ACORD Insurance ID Card", "ACORD TX Auto ID Card", "ACORD SR-22", "ACORD Workers Compensation", "ACORD Homeowners",
        "ACORD Cancellation Request", "ACORD Garage and Dealers Section", "ACORD Property Loss Notice", "ACORD General Liability Loss",
        "ACORD Umbrella Section", "ACORD Auto Loss Notice", "Quote - Personal Auto", "Quote - Home Owners", "Quote - Commercial",
        "Quote - Mobile Home", "Quote - Commercial Auto or Cargo", "Endorsement Request for Adding Driver",
        "Endorsement Request for Removing Driver", "Endorsement Request for Adding Vehicle", "Endorsement Request for Removing Vehicle",
        "Request to Add Additional Insured/Lienholder", "Simple Endorsement Request", "Fax Cover Sheet", "Invoice for Payment Due",
        "IN State Form SR-50", "Standard Exclusion Form", "Texas Exclusion Form 515A", "Reinstatement Request", "VA State Form FR44"}

    ''' <summary>
    ''' The folder of the general (non-ACORD) forms, opened in the form viewer.
    ''' </summary>
    Private ReadOnly Property GeneralFormsFolder As String
        Get
            Return Path.Combine(My.Application.Info.DirectoryPath, "Forms")
        End Get
    End Property

#Region " Panels and grids "

    ''' <summary>
    ''' Hides every content panel; the navigation then shows the one asked for.
    ''' </summary>
    Private Sub HideFrames()
        For Each p As Control In New Control() {pnlSummary, pnlPaymentHistory, pnlFormsLetters, pnlScannedImages, pnlNotes, pnlEmails,
                                                pnlEndorsements, pnlCertHolders, pnlOtherPolicies, pnlAttach, pnlStatus, pnlRem, pnlAdd,
                                                pnlNewCert, pnlCancel, pnlNewEnd}
            If p IsNot Nothing Then p.Hide()
        Next
    End Sub

    ''' <summary>
    ''' The grids are for reading: no new-row line, no deleting or reordering by hand.
    ''' </summary>
    Private Sub ConfigureGrids()
        For Each g As RadGridView In New RadGridView() {rgvNotes, rgvPayments, rgvWithdrawals, rgvForms, rgvACORDForms}
            If g Is Nothing Then Continue For
            With g.MasterGridViewTemplate
                .AllowAddNewRow = False
                .AllowDeleteRow = False
                .AllowColumnReorder = False
                .AllowRowResize = False
            End With
            g.ShowGroupPanel = False
        Next
        For Each g As RadGridView In New RadGridView() {rgvPayments, rgvWithdrawals, rgvForms, rgvACORDForms}
            If g IsNot Nothing Then g.MasterGridViewTemplate.AllowEditRow = False
        Next
    End Sub

    ''' <summary>
    ''' The other policies of the same insured (same InsuredLinkID), newest first.
    ''' </summary>
    Private Sub FillPoliciesListView()
        lvPolicies.Items.Clear()
        If PolicyHolder Is Nothing Then Exit Sub
        Dim link As Integer = PolicyHolder.Policy.InsuredLinkID
        If link < 1 Then link = PolicyHolder.RecordID
        Using rdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text,
            "SELECT clientID, policyNum, policyType, quoteStatus, policyEffDate, policyExpDate FROM clientInfo WITH (NOLOCK) " &
            "WHERE (Deleted = 0 OR Deleted IS NULL) AND clientID <> @clientID AND (Assoc = @link OR clientID = @link) ORDER BY policyEffDate DESC",
            New SqlParameter("clientID", PolicyHolder.RecordID), New SqlParameter("link", link))
            While rdr.Read
                Dim item As New ListViewItem(DataConvert.ToString(rdr("policyType"), String.Empty))
                item.SubItems.Add(DataConvert.ToString(rdr("policyNum"), String.Empty))
                item.SubItems.Add(DataConvert.ToString(rdr("quoteStatus"), String.Empty))
                item.SubItems.Add(ToDisplayDate(rdr("policyEffDate"), "d"))
                item.SubItems.Add(ToDisplayDate(rdr("policyExpDate"), "d"))
                item.Tag = DataConvert.ToInt32(rdr("clientID"), -1)
                lvPolicies.Items.Add(item)
            End While
        End Using
    End Sub

    ''' <summary>
    ''' Drops the shown picture; the preview label keeps the message the caller put there.
    ''' </summary>
    Private Sub ClearPreview()
        Dim old As Image = imgPreview.Image
        imgPreview.Image = Nothing
        imgPreview.Hide()
        If old IsNot Nothing Then old.Dispose()
        lblPreview.Show()
    End Sub

    Private Sub ClearListSavedForms()
        rgvForms.DataSource = Nothing
        lstItems.DataSource = Nothing
        lstItems.Items.Clear()
    End Sub

    ''' <summary>
    ''' Flips the pop-up flag of the reminder clicked in the notes grid and saves it.
    ''' </summary>
    Private Sub togglePopup()
        Dim cell As GridCellElement = rgvNotes.CurrentCell
        If cell Is Nothing Then Exit Sub
        Dim newValue As Boolean = Not DataConvert.ToBoolean(cell.Value, False)
        cell.Value = newValue
        Dim cells = cell.RowInfo.Cells
        Dim idCell = If(rgvNotes.Columns.Contains("reminderID"), cells("reminderID"), cells(0))
        Dim id As Integer = DataConvert.ToInt32(idCell.Value, -1)
        If id < 1 Then Exit Sub
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                  "UPDATE Reminders SET popup = @popup WHERE reminderID = @id",
                                  New SqlParameter("popup", If(newValue, 1, 0)), New SqlParameter("id", id))
    End Sub

#End Region

#Region " Navigation "

    ''' <summary>
    ''' Shows the panel of the clicked navigation node (pnl + the node's name, e.g. Payments ->
    ''' pnlPaymentHistory, FormsLetters -> pnlFormsLetters) and fills it.
    ''' </summary>
    Private Sub tvNavigate_NodeMouseClick(ByVal sender As Object, ByVal e As TreeNodeMouseClickEventArgs) Handles tvNavigate.NodeMouseClick
        If e Is Nothing OrElse e.Node Is Nothing OrElse e.Button <> MouseButtons.Left Then Exit Sub
        Dim node As TreeNode = e.Node
        If node.Nodes.Count > 0 AndAlso node.Parent Is Nothing AndAlso node.Name <> "Summary" AndAlso node.Name <> "Payments" Then Exit Sub
        HideFrames()
        Select Case node.Name
            Case "Summary"
                pnlSummary.Show()
            Case "Payments", "Balance"
                pnlPaymentHistory.Show()
                FillPaymentListView()
                FillCheckListView()
            Case "WriteCheck"
                pnlSummary.Show()
                Dim f As New frmWriteCheck(PolicyHolder)
                f.Show()
            Case "FormsLetters"
                pnlFormsLetters.Show()
                lstCat_SelectedIndexChanged(lstCat, EventArgs.Empty)
            Case "OtherPolicies"
                pnlOtherPolicies.Show()
                FillPoliciesListView()
            Case Else
                Dim target As Control = Me.Controls.Find("pnl" & node.Name, True).FirstOrDefault
                If target Is Nothing Then target = pnlSummary
                target.Show()
        End Select
        tvNavigate.SelectedNode = node
    End Sub

    ''' <summary>
    ''' Fills the item list for the chosen category of forms and letters.
    ''' </summary>
    Private Sub lstCat_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstCat.SelectedIndexChanged
        ClearListSavedForms()
        lstItems.Visible = True
        rgvForms.Visible = False
        Select Case lstCat.Text
            Case "Favorites"
                Dim t As New Threading.Thread(AddressOf LoadFavoritesAsync) With {.IsBackground = True}
                t.Start()
            Case "General Forms"
                If Directory.Exists(GeneralFormsFolder) Then
                    For Each f As String In Directory.GetFiles(GeneralFormsFolder).OrderBy(Function(x) x)
                        Dim ext As String = Path.GetExtension(f).ToLower
                        If ext = ".pdf" OrElse ext = ".xfdl" Then lstItems.Items.Add(Path.GetFileNameWithoutExtension(f))
                    Next
                End If
            Case "Legacy Forms"
                lstItems.Items.AddRange(LegacyFormNames)
            Case "Letters"
                LoadObjectList(lstItems, BusinessObjects.Supplemental.ObjectTypes.Letter)
            Case "Downloads"
                LoadObjectList(lstItems, BusinessObjects.Supplemental.ObjectTypes.DownloadSummary)
            Case "Saved Forms"
                lstItems.Visible = False
                rgvForms.Visible = True
                LoadObjectList(rgvForms, BusinessObjects.Supplemental.ObjectTypes.Form)
            Case "Saved Letters"
                lstItems.Visible = False
                rgvForms.Visible = True
                LoadObjectList(rgvForms, BusinessObjects.Supplemental.ObjectTypes.Letter)
        End Select
    End Sub

    ''' <summary>
    ''' Ends the background detail load started for a list.
    ''' </summary>
    Private Sub LoadObjectDetailsAsyncCompleted(ByVal result As IAsyncResult)
        Try
            CType(CType(result, System.Runtime.Remoting.Messaging.AsyncResult).AsyncDelegate, LoadObjectDetailsAsyncDelegate).EndInvoke(result)
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
    End Sub

#End Region

#Region " Opening forms and files "

    ''' <summary>
    ''' A favorite is a legacy form (by its name) or a form file (the tag holds
    ''' "description|file name").
    ''' </summary>
    Private Sub OpenFavorite(ByVal favorite As ItemWithTag)
        If LegacyFormNames.Contains(favorite.Value) Then
            OpenLegacyPrefilledForm(favorite.Value)
            Exit Sub
        End If
        Dim parts As String() = Convert.ToString(favorite.Tag).Split("|"c)
        Dim fileName As String = If(parts.Length > 1, parts(1), String.Empty).Trim
        If fileName.Length = 0 Then fileName = favorite.Value
        OpenFormFile(fileName)
    End Sub

    Private Sub OpenGeneralForm(ByVal formName As String)
        If String.IsNullOrEmpty(formName) Then Exit Sub
        Dim match As String = Nothing
        If Directory.Exists(GeneralFormsFolder) Then
            match = Directory.GetFiles(GeneralFormsFolder).FirstOrDefault(Function(f) String.Equals(Path.GetFileNameWithoutExtension(f), formName, StringComparison.OrdinalIgnoreCase))
        End If
        OpenFormFile(If(match, formName))
    End Sub

    Private Sub OpenFormFile(ByVal fileName As String)
        Dim full As String = If(Path.IsPathRooted(fileName), fileName, Path.Combine(GeneralFormsFolder, fileName))
        If Not File.Exists(full) Then
            MessageBox.Show(String.Format("The form file '{0}' was not found.", fileName), "Open Form", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim viewer As New frmXFDLViewer(full, PolicyHolder)
        viewer.Show()
    End Sub

    ''' <summary>
    ''' Opens a legacy form filled from this policy.
    ''' </summary>
    Private Sub OpenLegacyPrefilledForm(ByVal formName As String)
        If String.IsNullOrEmpty(formName) Then Exit Sub
        Try
            Dim mpf As MultiPageForm = MultiPageFormClassFactory.CreateMultiPageForm(formName, -1, RecordID, True)
            mpf.ShowSpecificPage(1)
        Catch ex As MultiPageFormClassFactory.InvalidFormType
            MessageBox.Show(String.Format("'{0}' is not a form InsurancePro can open.", formName), "Open Form", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a saved letter of this policy in the letter editor.
    ''' </summary>
    Private Sub OpenLetter(ByVal letter As BusinessObjects.Supplemental)
        Dim editor As New frmLetterEditor
        editor.ClientID = RecordID
        editor.FormID = letter.RecordID
        editor.SourceLetterDescription = letter.ObjectName
        editor.Show()
    End Sub

    ''' <summary>
    ''' Called when a stored file is in the local cache: ACORD forms open in the form viewer,
    ''' other files with the system's handler.
    ''' </summary>
    Public Sub OpenSupplementalFileCallback(ByVal file As CloudStorage.CSFile)
        If InvokeRequired Then
            Me.Invoke(OpenSupplementalFileTarget, New Object() {file})
            Exit Sub
        End If
        Dim localFile As String = CloudStorage.CSManager.GetLocalFilePath(file.DataObject)
        If String.IsNullOrEmpty(localFile) OrElse Not IO.File.Exists(localFile) Then
            Dim reason As String = If(file.Error IsNot Nothing, file.Error.ErrorMessage, "The file is not available.")
            MessageBox.Show(String.Format("Unable to open {0}. {1}", file.DataObject.FileName, reason), "Open File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Select Case Path.GetExtension(localFile).ToLower
            Case ".xfdl"
                Dim viewer As New frmXFDLViewer(localFile, PolicyHolder, file.DataObject)
                viewer.Show()
            Case Else
                OpenLocalFile(localFile, String.Empty, ProcessWindowStyle.Normal)
        End Select
    End Sub

#End Region

End Class
