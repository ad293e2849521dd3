' Hosts an embedded form viewer (Avc1) that loads an .xfdl form file, pages through it, and lets
' the user save it, save copies, export it to PDF, print it, email it, or fill lienholder fields.
' Every action that leaves or renders the current page first calls Avc1.SavePage so on-screen
' edits reach the page model. The constructors record a hash of the file, and EditExit compares it
' with a fresh hash after saving to decide between uploading and discarding. Uploads run on a
' BackgroundWorker that receives a Supplemental record and hands the finished transfer to the
' cloud storage manager. Closing asks to save unless a save-style action has set formSaved.
Imports System.ComponentModel
Imports InsurancePro.BusinessObjects
Imports iFormControls
Imports InsurancePro.CloudStorage
Imports System.Collections.ObjectModel
Imports System.Threading.Tasks
Imports InsurancePro.IPServicesData
Imports PRISATRO.IP.Service.Common

Public Class frmXFDLViewer

    Public currpage As Integer ' currpage is index of page sorted by pagenumdisplayed, ex pg 1 will be index 1, pg 1a will be index 2
    Public prevPage As Integer
    Public NextPage As Integer
    ''' <summary>
    ''' Set from Avc1._Pages.Count on load; the Next button stays visible only while Avc1.CurPage is
    ''' below this count.
    ''' </summary>
    Public TotalPages As Integer
    Public filename As String
    Public sigBox As New PictureBox
    Public sigtextbox As New TextBox
    ''' <summary>
    ''' Whitelist used by txtCurPage_TextChanged; any character not in it is stripped from the page
    ''' box.
    ''' </summary>
    Private charactersAllowed As String = "1234567890"
    ''' <summary>
    ''' Set by Save, Save As, Save as PDF and Email; while it is False, closing the form offers to
    ''' run the save path.
    ''' </summary>
    Private formSaved As Boolean = False
    Private carsdictionary As New Dictionary(Of String, AUCar)
    ''' <summary>
    ''' Declared WithEvents so the DoWork and RunWorkerCompleted handlers below bind to it. A
    ''' BackgroundWorker runs one job at a time, and RunWorkerAsync raises InvalidOperationException
    ''' if it is called while the worker is busy.
    ''' </summary>
    Private WithEvents Backgroundworker1 As New BackgroundWorker

    Private tasks As New ObservableCollection(Of Task(Of CloudStorage.CSFile))
    ''' <summary>
    ''' Filled in every constructor from CSManager.GetMd5Hash(filename); EditExit recomputes the
    ''' same hash after SaveForm and uploads only when the two differ.
    ''' </summary>
    Private _FileHash As String = String.Empty
    ''' <summary>
    ''' Stays -1 unless a PolicyHolder is passed in or the property is set; Load disables Save
    ''' unless this equals DataObject.OwnerID.
    ''' </summary>
    Private _RecordID As Integer = -1

    ''' <summary>
    ''' LoadPrefillObjects reads Client.RecordID during Load, and Save As reads _Client.RecordID, so
    ''' a client must be supplied before either runs.
    ''' </summary>
    Private _Client As PolicyHolder = Nothing
    ''' <summary>
    ''' Describes the form file being edited. A RecordID below 1 makes EditExit delete an unchanged
    ''' file, and its FileName is the stored path that Save as PDF derives from.
    ''' </summary>
    Private _DataObject As New BusinessObjects.Supplemental

    Public Property RecordID() As Integer
        Get
            Return _RecordID
        End Get
        Set(value As Integer)
            _RecordID = value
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
    Public Property DataObject() As BusinessObjects.Supplemental
        Get
            Return _DataObject
        End Get
        Set(ByVal value As BusinessObjects.Supplemental)
            _DataObject = value
        End Set
    End Property
    ''' <summary>
    ''' Looks up the key "PAGE" &amp; NextPage in Avc1._Pages. If the key is missing, NextPage is
    ''' incremented and the handler calls itself until a key exists, so page numbers with gaps are
    ''' skipped. Example: with PAGE1, PAGE2 and PAGE4 loaded, a NextPage of 3 becomes 4 and page 4
    ''' is shown.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click


        'save page on screen and go to the next page with the matching page number
        'if the next page number doesn't have a page object then increment next page and check again

        Avc1.SavePage(Avc1.CurPage)
        'now see if the next page number has a page object if it does then create that otherwise increment through the pages until one is found and then stop
        If Avc1._Pages.ContainsKey("PAGE" & Avc1.NextPage.ToString) Then
            ' Computed from CurPage before ShowPage runs, so it reflects the page being left plus
            ' one.
            txtCurPage.Text = (Avc1.CurPage + 1).ToString
            Avc1.ShowPage(Avc1.NextPage)
        Else
            'didn't find a page with the current next page number so...
            Avc1.NextPage += 1
            ' Each recursive pass repeats SavePage and, when it unwinds, the visibility updates
            ' below, so the outermost call has the final say on the buttons.
            btnNext_Click(Nothing, Nothing)
        End If

        ShowLienHolderButton(Avc1.NextPage)

        ' VB's And evaluates both sides; Previous is shown only when CurPage is at least 1 and a
        ' previous page number above 0 exists.
        If Avc1.CurPage >= 1 And Avc1.PrevPage > 0 Then
            btnPrevious.Visible = True
        Else
            btnPrevious.Visible = False
        End If

        ' Hides Next once CurPage reaches TotalPages.
        If Avc1.CurPage >= 1 And Avc1.CurPage < TotalPages Then
            btnNext.Visible = True
        Else
            btnNext.Visible = False
        End If


    End Sub
    ''' <summary>
    ''' Unlike Next, this handler shows PrevPage directly without searching for a missing page key.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click

        Avc1.SavePage(Avc1.CurPage)
        txtCurPage.Text = Avc1.PrevPage.ToString
        Avc1.ShowPage(Avc1.PrevPage)

        ShowLienHolderButton(Avc1.PrevPage)


        If Avc1.CurPage >= 1 And Avc1.PrevPage > 0 Then
            btnPrevious.Visible = True
        Else
            btnPrevious.Visible = False
        End If

        If Avc1.CurPage >= 1 And Avc1.CurPage < TotalPages Then
            btnNext.Visible = True
        Else
            btnNext.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' The PDF path is the form path with every ".xfdl" replaced by ".pdf". If FileInUse reports
    ''' that file as open, only a message is shown and no PDF is created.
    ''' </summary>
    Private Sub btnPdf_Click(sender As System.Object, e As System.EventArgs) Handles btnPdf.Click
        Avc1.SavePage(Avc1.CurPage)

        If FileInUse(Avc1.Filename.Replace(".xfdl", ".pdf")) = False Then
            Avc1.CreatePdf()
        Else
            MsgBox("This pdf is currently opened")
        End If

    End Sub

    ''' <summary>
    ''' Each constructor calls InitializeComponent first and hashes the incoming file. They differ
    ''' only in whether Client, RecordID and DataObject are filled.
    ''' </summary>
    Public Sub New(ByVal inFilename As String)
        InitializeComponent()
        filename = inFilename
        _FileHash = CloudStorage.CSManager.GetMd5Hash(inFilename)
    End Sub

    Public Sub New(ByVal inFilename As String, inRecordID As Integer)
        InitializeComponent()
        filename = inFilename
        _FileHash = CloudStorage.CSManager.GetMd5Hash(inFilename)
    End Sub

    ''' <summary>
    ''' RecordID is copied from PH, so PH must not be Nothing here or in the next constructor.
    ''' </summary>
    Public Sub New(ByVal inFilename As String, PH As PolicyHolder)
        InitializeComponent()
        filename = inFilename
        _Client = PH
        _RecordID = PH.RecordID
        _FileHash = CloudStorage.CSManager.GetMd5Hash(inFilename)
    End Sub

    Public Sub New(ByVal inFilename As String, PH As PolicyHolder, DataObj As BusinessObjects.Supplemental)
        InitializeComponent()
        filename = inFilename
        _Client = PH
        _RecordID = PH.RecordID
        _DataObject = DataObj
        _FileHash = CloudStorage.CSManager.GetMd5Hash(inFilename)
    End Sub

    Public Sub New(ByVal inFilename As String, DataObj As BusinessObjects.Supplemental)
        InitializeComponent()
        filename = inFilename
        _DataObject = DataObj
        _FileHash = CloudStorage.CSManager.GetMd5Hash(inFilename)
    End Sub

    ''' <summary>
    ''' Answering Yes runs the full Save path, including the description prompt and the upload
    ''' start. The close is not cancelled in either case.
    ''' </summary>
    Private Sub frmXFDLViewer_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If formSaved = False Then
            If MessageBox.Show("Would you like to save your changes?", "Confirm Save Changes", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                btnSave_Click(Me, New EventArgs)
            End If
        End If

    End Sub

    Private Sub frmXFDLViewer_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Dim ToolTip1 As New ToolTip()
        ToolTip1.IsBalloon = False
        ToolTip1.SetToolTip(btnSave, "Save Form")
        ToolTip1.SetToolTip(btnPdf, "Print Preview ")
        ToolTip1.SetToolTip(btnSaveasXFDL, "Save Form as")
        ToolTip1.SetToolTip(btnSaveasPdf, "Save and view pdf")
        ToolTip1.SetToolTip(btnEmail, "Email form as pdf")

        'PH.RecordID is the id of the person creating the form copied from.  DataObj.OwnerID is the ID of the customer.  If these are the same then allow saving
        If (_RecordID <> _DataObject.OwnerID) Then btnSave.Enabled = False


        Me.Avc1.Controls.Clear() 'added to fix problem of not clearing panels out between loadings. Earlier whole window had to be closed after a button click event, 
        Me.Avc1._Pages.Clear()

        ' LoadForm fills Avc1._Pages, and the count read right after becomes TotalPages.
        Avc1.LoadForm(filename)

        currpage = 1

        TotalPages = Avc1._Pages.Count
        txtCurPage.Text = currpage.ToString
        lblTotPages.Text = Avc1._Pages.Count.ToString

        ShowLienHolderButton(currpage)

        ' On load, Previous depends only on CurPage being above 1, a different test from the one
        ' the navigation handlers use.
        If Avc1.CurPage > 1 Then
            btnPrevious.Visible = True
        Else
            btnPrevious.Visible = False
        End If

        If Avc1.CurPage >= 1 And Avc1.CurPage < TotalPages Then
            btnNext.Visible = True
        Else
            btnNext.Visible = False
        End If

        ' Runs last because it calls a web service and appends to Avc1.PreFillObjects after the
        ' pages exist.
        LoadPrefillObjects()

    End Sub
    ''' <summary>
    ''' Acts only on Enter. Val yields 0 for an empty or non-numeric box, so such input is ignored.
    ''' The text is passed to integer parameters by implicit conversion, e.g. "3" shows page 3.
    ''' ShowLienHolderButton leaves the button as it is when the number has no page key.
    ''' </summary>
    Private Sub txtCurPage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCurPage.KeyPress

        If e.KeyChar = ChrW(Keys.Return) Then ' enter key was pressed

            If Val(txtCurPage.Text) <> 0 Then ' there is a value in the textbox
                Avc1.SavePage(Avc1.CurPage)
                ShowLienHolderButton(txtCurPage.Text)
                Avc1.ShowPage(txtCurPage.Text)
                If Avc1.CurPage >= 1 And Avc1.PrevPage > 0 Then
                    btnPrevious.Visible = True
                Else
                    btnPrevious.Visible = False
                End If

                If Avc1.CurPage >= 1 And Avc1.CurPage < TotalPages Then
                    btnNext.Visible = True
                Else
                    btnNext.Visible = False
                End If


            End If
        End If

    End Sub
    'txtCurPage
    Private Sub txtCurPage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCurPage.TextChanged

        ' Removes every non-digit character and moves the caret one place left if anything was
        ' removed. Example: "1a2" with the caret after "a" (position 2) becomes "12" with the
        ' caret at 1. Replace drops every copy of an offending character, but the caret shift is
        ' at most 1. Setting Text raises this event again, and that pass finds only digits.
        Dim currentText As String = txtCurPage.Text

        Dim nextCharacter As String
        Dim currentPosition As Integer = txtCurPage.SelectionStart
        Dim positionModifier As Integer

        For i As Integer = 0 To txtCurPage.Text.Length - 1 Step 1

            nextCharacter = txtCurPage.Text.Substring(i, 1) 'is the character at the substring location empty or a letter

            If Not charactersAllowed.Contains(nextCharacter) Then
                'Yes it is a letter, + 'momentially' remove it from the string, 
                currentText = currentText.Replace(nextCharacter, String.Empty)
                positionModifier = 1
            End If

        Next

        txtCurPage.Text = currentText
        txtCurPage.Select(currentPosition - positionModifier, 0)
    End Sub


    ''' <summary>
    ''' The order matters. SavePage commits the visible page, SaveForm writes the original file, and
    ''' only then can EditExit's hash comparison see the changes.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Avc1.SavePage(Avc1.CurPage)

        Avc1.SaveForm(filename)

        EditExit(Me, New System.EventArgs)

        btnSaveasXFDL.Enabled = True

        formSaved = True
    End Sub
    ''' <summary>
    ''' Builds the PDF, then derives its path by trimming the extension. "xfdl" drops 4 characters
    ''' and "xfd" drops 3, so "C:\f\abc.xfdl" becomes "C:\f\abc.pdf".
    ''' </summary>
    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        Avc1.SavePage(Avc1.CurPage)

        Avc1.CreatePdf("1")
        Dim pdfFile As String = filename
        If pdfFile.EndsWith("xfdl") Then
            pdfFile = pdfFile.Remove(pdfFile.Length - 4, 4)
            pdfFile &= "pdf"
        ElseIf pdfFile.EndsWith("xfd") Then

            pdfFile = pdfFile.Remove(pdfFile.Length - 3, 3)
            pdfFile &= "pdf"
        End If
        Dim strDescription As String = String.Empty
        Dim strPrompt = "Please enter subject line of email:"
        Dim strTitle = "Enter Form Description"
        Dim intLength = 100
        Dim frmInput As New frmInput(strPrompt, strTitle, intLength)
        ' Repeats until a non-blank subject is entered. Cancel leaves the handler before formSaved
        ' is set or any email window opens.
        Do While strDescription = String.Empty
            frmInput.ShowDialog()
            If frmInput.ClickedCancel = True Then
                Exit Sub
            End If
            If frmInput.txtEntry.Text.Trim = String.Empty Then
                MsgBox("Please enter a description")
            Else
                strDescription = frmInput.txtEntry.Text
                frmInput.Close()
            End If
        Loop
        formSaved = True
        Dim newEmailForm As New frmEmail
        newEmailForm.Show()
        newEmailForm.RecordID = RecordID

        ' Opens the compose view first, then clears any attachments it added so the PDF is the
        ' only attachment.
        newEmailForm.lnkComposeEmail_Click(sender, e)


        newEmailForm.lstAttachmentsCompose.Items.Clear()
        newEmailForm.txtSubjectCompose.Text = strDescription
        newEmailForm.Show()

        newEmailForm.lstAttachmentsCompose.Items.Add(pdfFile)

    End Sub

    ''' <summary>
    ''' A changed hash means the saved file differs from the one loaded, so it is uploaded.
    ''' Otherwise an optional notice is shown, and the file is deleted when DataObject has no stored
    ''' record (RecordID below 1).
    ''' </summary>
    Private Sub EditExit(ByVal sender As Object, ByVal e As System.EventArgs)

        If _FileHash <> CSManager.GetMd5Hash(filename) Then
            'Upload to Cloud Storage
            SaveWorkingFile()
        Else
            Dim frmFtrInfo As frmFeatureInfo = Nothing
            Try

                If My.Settings.Show_AcordFeatureDidntSave Then
                    frmFtrInfo = New frmFeatureInfo("InsurancePro has detected that there were no changes made to the form you were working on and has discarded the form." & vbCrLf & vbCrLf &
                           "Would you like to view more information about the ACORD forms feature and how to use it?",
                           New Uri("http://www.support-portal.example/support/IP6FAQ/?f=139"),
                           "Show_AcordFeatureDidntSave")
                    frmFtrInfo.Height = 175
                    frmFtrInfo.UseDefaultBrowser = False
                    frmFtrInfo.ShowDialog()
                End If

                If DataObject.RecordID < 1 Then
                    System.IO.File.Delete(filename)
                End If
            Finally
                ' Runs even if ShowDialog throws, so the notice form is always disposed.
                If Not frmFtrInfo Is Nothing Then frmFtrInfo.Dispose()
                frmFtrInfo = Nothing
            End Try


        End If


    End Sub
    ''' <summary>
    ''' Stamps workstation, agent and IP address onto DataObject, then asks for a description
    ''' prefilled with the current one. If the user cancels, the description comes back empty and no
    ''' upload starts, but the stamped fields and the cleared description stay on DataObject. On
    ''' success, DataObject itself is passed to the worker.
    ''' </summary>
    Sub SaveWorkingFile()

        'This will save the working file with it's current GUID extension to the cloud storage services

        Dim strPrompt = "Please enter a description for the form:"
        Dim strTitle = "Enter Form Description"
        Dim intLength = 100

        DataObject.Workstation = System.Windows.Forms.SystemInformation.ComputerName.ToString
        DataObject.Agentid = currentLogin.RecordID
        DataObject.IPAddress = GetIPAddress()
        Dim indesc As String = DataObject.Description
        DataObject.Description = GetDescription(strPrompt, strTitle, intLength, indesc)
        If DataObject.Description = String.Empty Then Exit Sub


        DataObject.DateModified = Date.Now
        Backgroundworker1.RunWorkerAsync(DataObject)

    End Sub
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

        Avc1.CreatePdf("1")


        ' Forward slashes become backslashes before the extension swap, so the path handed to
        ' PrintPDF uses Windows separators.
        Dim pdfFile As String = filename.Replace("/", "\")
        If pdfFile.EndsWith("xfdl") Then
            pdfFile = pdfFile.Remove(pdfFile.Length - 4, 4)
            pdfFile &= "pdf"
        ElseIf pdfFile.EndsWith("xfd") Then

            pdfFile = pdfFile.Remove(pdfFile.Length - 3, 3)
            pdfFile &= "pdf"
        End If
        Avc1.PrintPDF(pdfFile)
    End Sub

    Private Sub btnSaveasXFDL_Click_1(sender As System.Object, e As System.EventArgs) Handles btnSaveasXFDL.Click
        Avc1.SavePage(Avc1.CurPage)

        ' A fresh GUID names the copy. The full path is where SaveForm writes, and the
        ' month-relative path is what the new record stores.
        Dim theGuid As Guid = Guid.NewGuid
        Dim NewfileFullpath As String = CloudStorage.CSManager.GetMonthFullPath & theGuid.ToString & ".xfdl"
        Dim NewfilePath As String = CloudStorage.CSManager.GetMonthPath & theGuid.ToString & ".xfdl"
        Avc1.SaveForm(NewfileFullpath)

        Dim dataObj As New BusinessObjects.Supplemental
        dataObj.DateCreated = Today
        ' Both branches produce _Client.RecordID, because the Else branch runs only when it equals
        ' OwnerID. The copy is therefore always owned by the current client.
        If _Client.RecordID <> _DataObject.OwnerID Then
            dataObj.OwnerID = _Client.RecordID
        Else
            dataObj.OwnerID = _DataObject.OwnerID
        End If
        dataObj.ObjectName = DataObject.ObjectName
        dataObj.DateModified = Today
        dataObj.OwnerType = BusinessObjects.Supplemental.OwnerTypes.PolicyHolder
        dataObj.FileName = NewfilePath
        dataObj.ObjectType = BusinessObjects.Supplemental.ObjectTypes.XFDLImage

        Dim strPrompt = "Please enter a description for the form:"
        Dim strTitle = "Enter Form Description"
        Dim intLength = 100
        dataObj.Description = GetDescription(strPrompt, strTitle, intLength, "")
        ' A cancelled description deletes the copy just written, so no unrecorded file remains.
        ' formSaved is still set afterward.
        If dataObj.Description = String.Empty Then
            System.IO.File.Delete(NewfileFullpath)
        Else
            Backgroundworker1.RunWorkerAsync(dataObj)
        End If
        formSaved = True
    End Sub
    ''' <summary>
    ''' Reseeds the entry box with inDescription on every pass and reshows it modally. Blank or
    ''' whitespace input is rejected, but accepted text is returned untrimmed. Cancel returns an
    ''' empty string, which every caller treats as an abort.
    ''' </summary>
    Private Function GetDescription(strPrompt As String, strTitle As String, intLength As Integer, inDescription As String) As String
        Dim strDescription As String = String.Empty
        'Was getting repeat calls even if the user backed out of the last one, this sould break that cycle
        Dim frmInput As New frmInput(strPrompt, strTitle, intLength)
        Do While strDescription = String.Empty
            frmInput.txtEntry.Text = inDescription.Trim()
            frmInput.ShowDialog()
            If frmInput.ClickedCancel = True Then
                Exit Do
            Else
                If frmInput.txtEntry.Text.Trim = String.Empty Then
                    MsgBox("Please enter a description")
                Else
                    strDescription = frmInput.txtEntry.Text
                    frmInput.Close()
                End If
            End If

        Loop
        Return strDescription
    End Function
    Private Sub btnSaveasPdf_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveasPdf.Click
        'this will save the pdf and leave the xfdl intact, this will be a copy of the form
        Avc1.SavePage(Avc1.CurPage)
        Avc1.CreatePdf("1")
        ' The record's name comes from the stored DataObject.FileName, while the file opened below
        ' comes from the local filename. Example: "Month\abc.xfdl" is recorded as "Month\abc.pdf".
        Dim pdfFile As String = DataObject.FileName
        If pdfFile.EndsWith("xfdl") Then
            pdfFile = pdfFile.Remove(pdfFile.Length - 4, 4)
            pdfFile &= "pdf"
        ElseIf pdfFile.EndsWith("xfd") Then

            pdfFile = pdfFile.Remove(pdfFile.Length - 3, 3)
            pdfFile &= "pdf"
        End If

        Dim dataObj As New BusinessObjects.Supplemental
        dataObj.DateCreated = LocalTime()
        dataObj.OwnerID = _DataObject.OwnerID
        dataObj.ObjectName = pdfFile
        dataObj.DateModified = LocalTime()
        dataObj.OwnerType = BusinessObjects.Supplemental.OwnerTypes.PolicyHolder
        dataObj.FileName = pdfFile
        dataObj.ObjectType = BusinessObjects.Supplemental.ObjectTypes.PDF

        Dim strPrompt = "This will save to Scans and Documents" & vbNewLine &
        "Please enter a description for the form:"
        Dim strTitle = "Enter Form Description"
        Dim intLength = 100
        dataObj.Description = GetDescription(strPrompt, strTitle, intLength, "")
        If dataObj.Description <> String.Empty Then
            ' The upload starts asynchronously, and the local PDF is opened through the shell's
            ' default handler at the same time.
            Backgroundworker1.RunWorkerAsync(dataObj)
            Dim strSource As String = Me.filename
            Dim pdfdest As String = strSource
            If pdfdest.EndsWith("xfdl") Then
                pdfdest = pdfdest.Remove(pdfdest.Length - 4, 4)
                pdfdest &= "pdf"
            ElseIf pdfdest.EndsWith("xfd") Then

                pdfdest = pdfdest.Remove(pdfdest.Length - 3, 3)
                pdfdest &= "pdf"
            End If
            Process.Start(pdfdest)
        End If
        formSaved = True

    End Sub
    ''' <summary>
    ''' A page offers the lienholder button when it has an AdditionalInterest or CertificateHolder
    ''' name field. A page number with no "PAGE" key leaves the button as it was.
    ''' </summary>
    Private Sub ShowLienHolderButton(ByVal lpageNo As Integer)
        Dim Fields As New Dictionary(Of String, AcordViewerControl.FieldElement)
        If Avc1._Pages.ContainsKey("PAGE" & lpageNo.ToString) Then
            Dim tempPage As AcordViewerControl.Page = Avc1._Pages("PAGE" & lpageNo.ToString)
            Fields = tempPage._Fields
            If Fields.ContainsKey("AdditionalInterest_FullName_A") Then
                btnLienHolders.Visible = True
            ElseIf Fields.ContainsKey("CertificateHolder_FullName_A") Then
                btnLienHolders.Visible = True
            Else
                btnLienHolders.Visible = False
            End If
        End If

    End Sub
    Private Sub btnLienHolders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLienHolders.Click
        ' Sets lienForm to this viewer before opening frmLien non-modally. gotLienInfo is public
        ' so the chosen lienholder can be delivered back.
        lienForm = Me
        Dim lienholders As New frmLien
        lienholders.Show()
    End Sub
    ''' <summary>
    ''' Ignores Nothing and parses the address only when it is non-empty. It acts only if the
    ''' current page key exists. Both the AdditionalInterest and CertificateHolder sets are filled,
    ''' whichever the page holds. When an addressee is parsed, it takes line one and Line1 moves to
    ''' line two, so Line2 is not written. When no address is parsed, the raw string goes into line
    ''' one.
    ''' </summary>
    Public Sub gotLienInfo(lh As LienHolder)
        If lh Is Nothing Then Exit Sub

        Dim lhAddress As Address = Nothing
        If lh.Address <> String.Empty Then
            lhAddress = parseAddress(lh.Address)
        End If
        If Avc1._Pages.ContainsKey("PAGE" & Avc1.CurPage) Then

            Dim tempPage As AcordViewerControl.Page = Avc1._Pages("PAGE" & Avc1.CurPage)

            ' Clears all twelve fields first so values from an earlier lienholder, such as a
            ' second address line, do not linger.
            ResetLienholderFields()

            Avc1.SetFriendlyFieldValue("AdditionalInterest_FullName_A", lh.LienName)
            If Not lhAddress Is Nothing Then
                If Not String.IsNullOrEmpty(lhAddress.Addressee) Then
                    Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_LineOne_A", lhAddress.Addressee)
                    Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_LineTwo_A", lhAddress.Line1)
                Else
                    Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_LineOne_A", lhAddress.Line1)
                    Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_LineTwo_A", lhAddress.Line2)
                End If

                Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_CityName_A", lhAddress.City)
                Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_StateOrProvinceCode_A", lhAddress.State)
                Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_PostalCode_A", lhAddress.Zip)
            Else
                Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_LineOne_A", lh.Address)
            End If
            Avc1.SetFriendlyFieldValue("CertificateHolder_FullName_A", lh.LienName)
            If Not lhAddress Is Nothing Then
                If Not String.IsNullOrEmpty(lhAddress.Addressee) Then
                    Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_LineOne_A", lhAddress.Addressee)
                    Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_LineTwo_A", lhAddress.Line1)
                Else
                    Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_LineOne_A", lhAddress.Line1)
                    Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_LineTwo_A", lhAddress.Line2)
                End If

                Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_CityName_A", lhAddress.City)
                Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_StateOrProvinceCode_A", lhAddress.State)
                Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_PostalCode_A", lhAddress.Zip)
            Else
                Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_LineOne_A", lh.Address)
            End If

        End If

    End Sub
    Private Sub ResetLienholderFields()
        Avc1.SetFriendlyFieldValue("AdditionalInterest_FullName_A", String.Empty)
        Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_LineOne_A", String.Empty)
        Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_LineTwo_A", String.Empty)
        Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_CityName_A", String.Empty)
        Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_StateOrProvinceCode_A", String.Empty)
        Avc1.SetFriendlyFieldValue("AdditionalInterest_MailingAddress_PostalCode_A", String.Empty)
        Avc1.SetFriendlyFieldValue("CertificateHolder_FullName_A", String.Empty)
        Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_LineOne_A", String.Empty)
        Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_LineTwo_A", String.Empty)
        Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_CityName_A", String.Empty)
        Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_StateOrProvinceCode_A", String.Empty)
        Avc1.SetFriendlyFieldValue("CertificateHolder_MailingAddress_PostalCode_A", String.Empty)
    End Sub

    ''' <summary>
    ''' Sends the auth value, the server config XML and Client.RecordID to the data service. Each
    ''' returned wsPrefillObject becomes a PrefillObject whose tags come from CreateTagsfromList. A
    ''' Nothing result adds nothing, and existing entries are not cleared.
    ''' </summary>
    Private Sub LoadPrefillObjects()

        Dim ws As IPServicesData.Data = WebReferenceHelper.GetIPDataAPI(IsTestOrDeveloperMachine)
        ' Call web service to get the wsPrefillObjects
        Dim o() As Object

        Dim d As New Dictionary(Of String, String)
        Dim pfo As AcordViewerControl.PrefillObject = Nothing
        o = ws.GetPrefillobjects(IPSERVICES_AUTH, Setup.ServerConfig.ToXML, Client.RecordID)
        Dim ipfObjects As New List(Of wsPrefillObject)
        If Not o Is Nothing Then
            For Each so As wsPrefillObject In o
                pfo = New AcordViewerControl.PrefillObject
                pfo.ID = so.ID
                pfo.Name = so.Name
                pfo.AcordTags = CreateTagsfromList(so.Acordtaglist.ToArray)
                Avc1.PreFillObjects.Add(pfo)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Each entry is split on commas into key and value. Entries without a comma are skipped, and
    ''' parts after the second are dropped, so "A,B,C" maps A to B. A repeated key makes
    ''' Dictionary.Add throw.
    ''' </summary>
    Private Function CreateTagsfromList(ByVal tagList() As String) As Dictionary(Of String, String)


        Dim returnDictionary As New Dictionary(Of String, String)
        Dim tempList() As String = Nothing
        For Each sAT As String In tagList
            tempList = sAT.Split(",")
            If tempList.Length > 1 Then
                returnDictionary.Add(tempList(0), tempList(1))
            End If

        Next
        Return returnDictionary
    End Function
    ''' <summary>
    ''' Copies each readable and writable property to the destination property with the same name,
    ''' skipping names the destination lacks. The first exception, such as a type mismatch in
    ''' SetValue, stops the copy and is swallowed, leaving the remaining properties uncopied.
    ''' </summary>
    Public Sub ConvertWebReferenceLikeTypes(source As Object, destination As Object)
        Dim sourceProperties() As System.Reflection.PropertyInfo = source.GetType().GetProperties()
        Try
            For Each sourceProperty As System.Reflection.PropertyInfo In sourceProperties
                If sourceProperty.CanRead AndAlso sourceProperty.CanWrite Then
                    Dim destinationProperty As System.Reflection.PropertyInfo = destination.GetType().GetProperty(sourceProperty.Name)
                    If Not destinationProperty Is Nothing Then destinationProperty.SetValue(destination, sourceProperty.GetValue(source, Nothing), Nothing)
                End If
            Next
        Catch ex As Exception
            Dim err As String = ex.Message
        End Try

    End Sub

#Region " BackgroundWorker Event Handlers "

    ''' <summary>
    ''' Runs on a worker thread. e.Argument is the Supplemental record passed to RunWorkerAsync,
    ''' wrapped as an upload CSFile, and the upload result becomes e.Result for the completed
    ''' handler. UI controls must not be touched here.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal Sender As Object,
                                         ByVal e As System.ComponentModel.DoWorkEventArgs) _
        Handles Backgroundworker1.DoWork

        Dim bw As BackgroundWorker = CType(Sender, BackgroundWorker)
        Dim returnFile As CloudStorage.CSFile
        returnFile = New CloudStorage.CSFile(e.Argument, CloudStorage.CSTransferMode.Upload, Nothing)
        e.Result = CloudStorage.CSManager.ExecuteCloudFileUpload2(returnFile)

    End Sub

    ''' <summary>
    ''' Runs back on the UI thread. An incomplete transfer is added to frmUploadIssues, keyed by the
    ''' record's ObjectName, and that form is shown. Both branches then call
    ''' ExecuteTransferCompleted.
    ''' </summary>
    Private Sub Backgroundworker1_RunWorkerCompleted(ByVal sender As Object,
    ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
        Handles Backgroundworker1.RunWorkerCompleted

        Dim returnFile As CloudStorage.CSFile
        returnFile = CType(e.Result, CloudStorage.CSFile)
        If returnFile.IsCompleted = False Then
            frmUploadIssues.dicCSFiles.Add(returnFile.DataObject.ObjectName, returnFile)
            frmUploadIssues.Show()
            CloudStorage.CSManager.ExecuteTransferCompleted(returnFile)
        Else
            CloudStorage.CSManager.ExecuteTransferCompleted(returnFile)
            'The back ground worker has been completed, transfer back the results. frmmain will raise an event when complete
        End If

    End Sub

#End Region

End Class
