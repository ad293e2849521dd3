' Drives a client policy summary form: the load handler loads the policy holder, fills the summary
' labels, pickers and menus, and raises alerts, and the closing handler may stop the close to ask
' for a missing down payment. Loading subscribes to the task collection and the CSManager queue,
' loads the policy holder by RecordID when none was supplied or the supplied one has no saved id,
' then shows NSF or reminder banners and pop-up reminder memos. Closing queries paymentInfo and
' clientInfo through datAdo, and after a bridge it can demote the policy to Quote and sync it to
' AgencyBuzz. The flags viewingCustomer, justBridged, viewingDetails, deletingMe and bFormLoading
' link these handlers to the rest of the form. The notes grid click handler stops a completed task
' from being unmarked and forwards clicks on column 8 to togglePopup.
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports System.Deployment.Internal.CodeSigning
Imports System.IO
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Threading.Tasks
Imports InsurancePro.CloudStorage
Imports System.Collections.ObjectModel

Imports System.ComponentModel
Imports System.Threading.Tasks.Task

Imports System.Net.Mail
Imports ADODB
Imports Scanning
Imports System.Drawing
Imports System.Web
Imports System.Linq
Imports Newtonsoft.Json
Imports InsurancePro.Data
Imports InsurancePro.Billing
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports InsurancePro.Accounting

Imports SHDocVw

Imports PRISATRO.IP.Service.Common
Imports PRISATRO.IP.Service.Common.Enums
Imports PRISATRO.IP.Service.BL.Common
Imports PRISATRO.IP.Service.Common.Exceptions


Imports Telerik.Windows

Partial Friend Class frmClientInfo
    Inherits System.Windows.Forms.Form







    ''' <summary>
    ''' Load handler: bFormLoading stays True from just after the subscriptions until the end, and
    ''' each failure path resets it before leaving, so other handlers can tell that control values
    ''' are being set by the load rather than by the user.
    ''' </summary>
    <STAThread()>
    Private Sub frmClientInfo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' Subscribes before any data is loaded, so tasks_CollectionChanged runs for every change
        ' to the tasks collection while the form is open.
        AddHandler tasks.CollectionChanged, AddressOf tasks_CollectionChanged


        ' Lets task_worker be stopped with CancelAsync; on a BackgroundWorker, CancelAsync throws
        ' when this property is False.
        task_worker.WorkerSupportsCancellation = True

        ' Registers this form instance with the CSManager queue so it is notified as a subscriber.
        CSManager.AddQueueSubscriber(Me)


        bFormLoading = True
        ' Restores the size saved in My.Settings, then pins the form at 40,40 whatever position it
        ' last had.
        Me.Size = My.Settings.ClientSummary_Size

        deletingMe = False
        descDblClicked = False
        viewingDetails = False

        Me.Top = 40
        Me.Left = 40


        ' Hour picker gets "01" through "12" from Vb6Format with "00", so 7 is listed as "07"; it
        ' defaults to 12.
        Me.cboTime(0).Items.Clear()

        Dim i As Integer
        For i = 1 To 12
            Me.cboTime(0).Items.Add(Vb6Format(CStr(i), "00"))
        Next

        Me.cboTime(0).Text = "12"

        cboTime(1).Items.Clear()

        ' Minute picker gets "00" through "59" and defaults to "00"; the AM/PM picker only has its
        ' text set here, to PM.
        For i = 0 To 59
            cboTime(1).Items.Add(Vb6Format(CStr(i), "00"))
        Next

        cboTime(1).Text = "00"

        cboTime(2).Text = "PM"

        frmLoading.Show()

        ' All four data controls share the server connection string and must have it before any
        ' RecordSource is refreshed, here or in FormClosing.
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString
        datRen.ConnectionString = Setup.ServerConfig.ConnectionString
        datOther.ConnectionString = Setup.ServerConfig.ConnectionString
        datAdo.ConnectionString = Setup.ServerConfig.ConnectionString

        lblToActive.Hide()

        tookPayment = False

        viewingCustomer = True 'okay to add activity now... this customer is loaded

        cancelling = False
        pnlCancel.Hide()
        lblFormDelete.Hide()
        pnlAttach.Hide()

        ' lienID 0 means no lien is selected; ConfigureGrids sets up the grid controls before any
        ' rows are loaded into them.
        lienID = 0
        ConfigureGrids()

        box.Hide()

        chkCritical.Hide()

        chkPop.Show()
        chkPop.CheckState = CheckState.Unchecked

        cboAgent.Items.Clear()


        cboFor.Items.Clear()

        ' Starts on the Summary node; the command-line block further down may select a different
        ' node.
        tvNavigate.ExpandAll()
        tvNavigate.SelectedNode = tvNavigate.Nodes("Summary")

        'fill the agent list and find out who is logged in and if they are an admin
        If Not currentLogin.IsAdmin Then
            ' Non-admins can assign only to themselves, so the list holds just the current login;
            ' admins get every active agent.
            Me.cboAgent.Items.Clear()
            Me.cboAgent.Items.Add(currentLogin)
            Me.cboAgent.SelectedIndex = 0
        Else
            gCache.Agents.FillComboBox(cboAgent, Nothing, False, True, Agents.ShowSet.ActiveOnly)
        End If
        ' Selects the current login in either branch; for admins this works only if the filled
        ' list holds an item that matches currentLogin.
        Me.cboAgent.SelectedItem = currentLogin

        ' After the two fixed entries are inserted, index 0 is "None", index 1 is "No Agent
        ' Selected", and the agents start at index 2.
        gCache.Agents.FillComboBox(cboFor, Nothing, False, False, Agents.ShowSet.ActiveOnly)

        cboFor.Items.Insert(0, "None")
        cboFor.Items.Insert(1, "No Agent Selected")
        cboFor.SelectedIndex = 0


        ' The policy holder is read from the database when none was passed in, or when the one
        ' passed in has a RecordID below 1.
        If PolicyHolder Is Nothing Then
            Try
                Me.PolicyHolder = LoadPolicyHolder(Me.RecordID)
            Catch ex As Exception
                MessageBox.Show("Error reading customer's record.  This customer could not be found in the database.", "Read error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                frmLoading.Close()
                bFormLoading = False
                ' Close is posted with BeginInvoke so it runs after this handler has returned;
                ' Exit Sub then skips the rest of the load, which needs a PolicyHolder.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Exit Sub
            End Try

        Else
            If Me.PolicyHolder.RecordID < 1 Then

                Try
                    Me.PolicyHolder = LoadPolicyHolder(Me.RecordID)
                Catch ex As Exception
                    MessageBox.Show("Error reading customer's record.  This customer could not be found in the database.", "Read error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    frmLoading.Close()
                    bFormLoading = False
                    Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                    Exit Sub
                End Try

            End If

        End If


        ' Only the exact term text "1 Month" counts as monthly; any other term, including blank,
        ' leaves isMonthly False.
        If Me.PolicyHolder.Policy.PolicyTerm = "1 Month" Then
            isMonthly = True
        Else
            isMonthly = False
        End If


        ' Example: type Auto and number A123 give "Policy Summary - Auto Policy for <applicant>
        ' [A123]"; with a blank number the bracket part is left out.
        Me.Text = String.Format("Policy Summary - {0} Policy for {1}{2}", Me.PolicyHolder.PolicyType, Me.PolicyHolder.ApplicantName, IIf(String.IsNullOrEmpty(Me.PolicyHolder.PolicyNumber), String.Empty, String.Format(" [{0}]", Me.PolicyHolder.PolicyNumber)))
        lblName.Text = StrConv(Me.PolicyHolder.ApplicantName.Trim, VbStrConv.ProperCase)

        lblAdd(0).Text = Me.PolicyHolder.Insured.Address1
        lblAdd(1).Text = Me.PolicyHolder.Insured.City & " " & Me.PolicyHolder.Insured.State & " " & Me.PolicyHolder.Insured.ZipCode

        ' The mailing lines start hidden and are filled only when a mailing address exists; in
        ' that case the first block is relabelled Physical Address and lnkAddress appears as Show
        ' Mailing.
        lblAdd(2).Hide()
        lblAdd(3).Hide()

        If Me.PolicyHolder.Insured.MailingAddress1 <> String.Empty Then

            lblAdd(2).Text = Me.PolicyHolder.Insured.MailingAddress1
            lblAdd(3).Text = Me.PolicyHolder.Insured.MailingCity & " " & Me.PolicyHolder.Insured.MailingState & " " & Me.PolicyHolder.Insured.MailingZipCode
            _lblInfoFld_1.Text = "Physical Address:"
            lnkAddress.Text = "Show Mailing"
            lnkAddress.Show()

        Else
            lnkAddress.Hide()

        End If

        lblPhone1.Text = FormatPhoneField(Me.PolicyHolder.Insured.Phone)
        lblPhone2.Text = FormatPhoneField(Me.PolicyHolder.Insured.WorkPhone)
        lblCell.Text = FormatPhoneField(Me.PolicyHolder.Insured.CellPhone)

        lblEmail.Text = Me.PolicyHolder.Insured.EmailAddress

        ' The red error colours and the "Cancelled on <short date>" text are used only when the
        ' cancel date produces display text; a cancelled policy with no date shows plain status
        ' text.
        If Me.PolicyHolder.Policy.QuoteStatus = "Cancelled" AndAlso Not String.IsNullOrEmpty(ToDisplayDate(Me.PolicyHolder.Policy.DateCancelled, "G")) Then
            lblStatus.ForeColor = g_clrErrorTextForeColor
            lblStatus.BackColor = g_clrErrorTextBackColor
            lblStatus.Text = Me.PolicyHolder.Policy.QuoteStatus _
                & " on " & ToDisplayDate(Me.PolicyHolder.Policy.DateCancelled, "d")
        Else
            lblStatus.ForeColor = Color.Black
            lblStatus.BackColor = Color.White
            lblStatus.Text = Me.PolicyHolder.Policy.QuoteStatus
        End If

        ' The Quote/Prospect link sits 5 pixels right of the status label, so it must be placed
        ' after lblStatus.Text has set the label's width.
        If Me.PolicyHolder.Policy.QuoteStatus = "Quote" OrElse Me.PolicyHolder.Policy.QuoteStatus = "Prospect" Then
            lblToActive.Show()
            lblToActive.Left = lblStatus.Left + lblStatus.Width + 5
        End If

        lblType.Text = Me.PolicyHolder.PolicyType


        'Sets Bridge to VelsaRio for the listed PT's, In other cases allows standard bridging

        Dim addMI As ToolStripMenuItem

        ' Re-enables every bridge menu item first, so the policy-type rules below always start
        ' from a fully enabled menu.
        For Each addMI In ContextMenuBridge.Items
            addMI.Enabled = True
        Next


        ' The type is compared with spaces removed and in upper case, so "Personal Auto" becomes
        ' PERSONALAUTO and keeps every item; home types lose two items; any other type loses them
        ' all.
        Select Case Me.PolicyHolder.PolicyType.ToString.Replace(" ", String.Empty).ToUpper()
            Case "AU", "AUTO", "PAUTO", "PERSONALAUTO"
                'Do Nothing
            Case "HO", "HOME", "HOMEOWNER", "HOMEOWNERS"
                mnuBridgeVelsaRio.Enabled = False
                TT2ToolStripMenuItem.Enabled = False
            Case Else
                For Each addMI In ContextMenuBridge.Items
                    addMI.Enabled = False
                Next
        End Select

        lblCov.Text = Me.PolicyHolder.Coverage

        Dim ag As Agent
        ' Looks up the agent by AgentLinkID; if no agent is found, the label reads "No Agent
        ' Selected".
        ag = gCache.Agents.GetAgentByID(Me.PolicyHolder.AgentLinkID)
        If Not ag Is Nothing Then
            Me.lblAgent.Text = ag.Name
        Else
            lblAgent.Text = "No Agent Selected"

        End If


        lblPolicy.Text = Me.PolicyHolder.PolicyNumber
        ' The clip image is placed 30 pixels right of the policy number and hidden when the number
        ' is blank after trimming.
        imgClip.Left = lblPolicy.Left + lblPolicy.Width + 30
        If Trim(lblPolicy.Text) = String.Empty Then
            imgClip.Visible = False
        End If

        lblFile.Text = Me.PolicyHolder.FileNumber


        lblEff.Text = ToDisplayDate(Me.PolicyHolder.Policy.EffectiveDate, "d")
        lblExp.Text = ToDisplayDate(Me.PolicyHolder.Policy.ExpirationDate, "d")

        ' Example: record 512 gives "Record #: 512"; a value that will not convert shows -1.
        ' Created and modified times are added only when their "G" display text is non-empty, and
        ' they are shown in "g" format.
        _lblInfoFld_15.Text = "Record #: " & DataConvert.ToInt32(Me.PolicyHolder.RecordID, -1)
        If Not String.IsNullOrEmpty(ToDisplayDate(Me.PolicyHolder.DateCreated, "G")) Then
            _lblInfoFld_15.Text &= "     File Created: " & ToDisplayDate(Me.PolicyHolder.DateCreated, "g")
        End If
        If Not String.IsNullOrEmpty(ToDisplayDate(Me.PolicyHolder.DateModified, "G")) Then
            _lblInfoFld_15.Text &= "     Last Modified: " & ToDisplayDate(Me.PolicyHolder.DateModified, "g")
        End If
        datLoad.RecordSource = String.Empty

        ' When the company is not found, a placeholder with companyID 0 is used so that
        ' curCompanyID, lblCo and the website check below always have an object to read.
        Company = gCache.Companies.GetCompany(Me.PolicyHolder.CompanyLinkID)

        If Company Is Nothing Then
            Company = New Company
            Company.companyID = 0
            Company.coName = "No Company Selected"
        End If

        curCompanyID = Company.companyID

        ' When the agency location is not found, a placeholder with RecordID 0 and an empty first
        ' address line is used, so lblLoc is blank.
        LocationOfPolicy = gCache.AgencyLocations(Me.PolicyHolder.AgencyLinkID)
        If LocationOfPolicy Is Nothing Then
            LocationOfPolicy = New AgencyLocation
            LocationOfPolicy.RecordID = 0
            LocationOfPolicy.AddressLine1 = String.Empty
        End If
        lblLoc.Text = LocationOfPolicy.AddressLine1

        lblCo.Text = Company.coName


        ' A company website makes lblCo look like a link (blue, underlined, hand cursor) and
        ' stores the address in webSite; without one webSite is cleared.
        If Company.coWeb.Length > 0 Then
            webSite = Company.coWeb
            lblCo.ForeColor = Color.CornflowerBlue
            lblCo.Font = New Font("Arial", 8, FontStyle.Underline)
            lblCo.Cursor = Cursors.Hand
        Else
            webSite = String.Empty
        End If

        ' The cancellation date picker defaults to today's date from LocalTime, with no time part.
        Me.txtCancel.Value = LocalTime().Date

        ' Removes these action and accounting nodes from the navigation tree each time the form
        ' loads.
        Me.tvNavigate.Nodes("Actions").Nodes("Delete").Remove()

        Me.tvNavigate.Nodes("Accounting").Nodes("WriteCheck").Remove()
        Me.tvNavigate.Nodes("Accounting").Nodes("Balance").Remove()

        If Not String.IsNullOrEmpty(Me.PolicyHolder.NativeLanguage) Then
            Me.lblLanguage.Text = Me.PolicyHolder.NativeLanguage.Trim
        End If


        ' Hides every content panel, so that only the panel chosen next is visible.
        Me.HideFrames()

        '*******************************************************************************************************************************************************
        'This handles starting InsurancePro with the PolicyBrodge2 or VelsaRio2 Command Line
        'it lets the program know which To Folder/Page the user wants to view.
        '*******************************************************************************************************************************************************

        If intCITreeNode > -1 Then

            ' Each case resets intCITreeNode to -1, so the requested page opens once and a later
            ' load falls back to the default; Vehicles and Drivers are chosen by child index 4 and
            ' 5 under Services, not by key.
            Select Case intCITreeNode

                Case 1 'Personal Info Page
                    intCITreeNode = -1
                    tvNavigate.SelectedNode = tvNavigate.Nodes("Services").Nodes("FormsLetters")
                Case 2 'Vehicles Page
                    intCITreeNode = -1
                    tvNavigate.SelectedNode = tvNavigate.Nodes("Services").Nodes(4)
                Case 3 'Drivers Page
                    intCITreeNode = -1
                    tvNavigate.SelectedNode = tvNavigate.Nodes("Services").Nodes(5)
                Case Else '0 value just opens the program
                    intCITreeNode = -1
                    tvNavigate.SelectedNode = tvNavigate.Nodes("Summary")

            End Select

            ' Sends a synthetic left click on the chosen node to tvNavigate_NodeMouseClick, so the
            ' page opens through the same path as a user click; the sender passed is Nothing.
            Dim args As New TreeNodeMouseClickEventArgs(tvNavigate.SelectedNode, MouseButtons.Left, 1, 0, 0)
            tvNavigate_NodeMouseClick(Nothing, args)

        Else
            ' With no command-line page requested, the summary panel is shown directly.
            Me.pnlSummary.Show()

        End If
        '*******************************************************************************************************************************************************

        sendingFax = False

        ' Selects the first reminder option and resets noteID to 0.
        cboRem.SelectedIndex = 0
        noteID = 0

        Me.txtDate.Value = LocalTime().Date


        lblNSF.Hide()

        ' Both @cid and @lid are always passed, but @lid is in the IN list only when InsuredLinkID
        ' > 0; for example, with InsuredLinkID 0 the filter is clientID IN (@cid).
        Dim FilerID As String = String.Empty
        If Me.PolicyHolder.Policy.InsuredLinkID > 0 Then
            FilerID = "@cid, @lid"
        Else
            FilerID = "@cid"
        End If

        Using reader As SqlClient.SqlDataReader = Global.SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT payDate, paymentID FROM paymentInfo WITH (NOLOCK) WHERE bDeleted = 0 AND (clientID IN (" & FilerID & ")) AND nsf <> 0",
                                                                          New SqlClient.SqlParameter("cid", Me.PolicyHolder.RecordID),
                                                                          New SqlClient.SqlParameter("lid", Me.PolicyHolder.Policy.InsuredLinkID))

            ' Only the first NSF row is read and shown. The NSF banner takes priority, and pending
            ' reminders (remind set and Done not 1) are counted only when there are no NSF rows.
            If reader.HasRows Then
                reader.Read()
                Me.lblNSF.BackColor = Color.Red
                Me.lblNSF.Colors(0).Color = Color.Red
                Me.lblNSF.CaptionText = "This client had a BAD/NSF check on " & ToDisplayDate(reader("payDate"), "d") & "! IP Receipt #" & reader("paymentID")
                Me.lblNSF.Show()
            Else
                Dim Reminders As Integer = Global.SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT COUNT(1) FROM Reminders WHERE clientID = @cid AND remind <> 0 AND Done <> 1", New SqlClient.SqlParameter("cid", Me.PolicyHolder.RecordID))
                If Reminders > 0 Then
                    Me.lblNSF.CaptionText = "This client has pending Reminders. Click here to view..."
                    Me.lblNSF.Show()
                End If
            End If
        End Using

        ' dontShowPopupAgain skips the pop-up reminders for a single load and then resets itself.
        If dontShowPopupAgain = True Then
            dontShowPopupAgain = False

        Else

            Using reader As SqlClient.SqlDataReader = Global.SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                                                          "SELECT Memo FROM Reminders WITH (NOLOCK) WHERE clientID = @cid AND popup <> 0",
                                                                          New SqlClient.SqlParameter("cid", Me.PolicyHolder.RecordID))
                ' Each pop-up memo is shown modally, one after another; the form is shown and
                ' brought to the front first so each box appears over it.
                Do While reader.Read()
                    MyBase.Show()
                    Me.BringToFront()
                    MessageBox.Show(reader("Memo"), "Pop-up Reminder Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Loop

            End Using
        End If

        ' Each load starts with a new, empty endorsements list.
        Me.NewEndorsements = New List(Of Endorsement)

        bFormLoading = False

        'restrict certain tasks to IT Users
        Select Case currentLogin.Title
            ' Only these login titles can use the delete-endorsement and delete-certificate
            ' labels; every other title gets them disabled.
            Case "IT", "Operations", "ROM", "Zone Manager"
                Me.lblDelEnd.Enabled = True
                Me.lblDelCert.Enabled = True
            Case Else
                Me.lblDelEnd.Enabled = False
                Me.lblDelCert.Enabled = False

        End Select

    End Sub


    'FormWillClose (This event occurs when the form calls hide or close)
    Private Sub frmClientInfo_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' A record with no saved id (RecordID 0 or less) returns at once, so the data controls are
        ' not closed and viewingCustomer and justBridged are not reset on this path.
        If Not Me.RecordID > 0 Then Exit Sub

        ' The payment check runs only when the user option is on and the form is not closing for a
        ' details view or a delete.
        If UserOptions.AskForDownPayment Then

            If Not viewingDetails AndAlso Not deletingMe Then

                '07.05.2010
                '1. the !RenewalPolicy condition was suppose to fix the bug
                '   posted in release notes version 5.1.0
                '   but "when rewriting a policy"
                '2. but we shouldn't pop up this windows when bridging and the policy status is not active,old 
                '   new business or renewal and the policy is rewrite
                If (UCase(Trim(Me.lblStatus.Text)) <> UCase("Active") _
                        AndAlso UCase(Trim(Me.lblStatus.Text)) <> UCase("New Business") _
                        AndAlso UCase(Trim(Me.lblStatus.Text)) <> UCase("Renewal") _
                        AndAlso UCase(Trim(Me.lblStatus.Text)) <> UCase("Reinstate")) _
                        OrElse UCase(Trim(Me.lblStatus.Text)) = UCase("Rewrite") Then


                    'Allowing Accounting to mark a policy paid in full and have it saved in Payments.
                    'a payment was entered in Accounting and we want to bypass this check.
                    'If the coverage expires soon then we dont need to even look in the paynments_table.
                    datAdo.ConnectionString = Setup.ServerConfig.ConnectionString
                    ' Looks for any non-deleted payment of type Down Payment or full amount for
                    ' this client; EOF means neither exists. The client id is put into the SQL
                    ' text as a number.
                    datAdo.RecordSource = "SELECT paymentID FROM paymentInfo WITH (nolock) WHERE bDeleted = 0 AND (payType = " & Chr(39) & "Down Payment" & Chr(39) & " or payType =" & Chr(39) & "full amount" & Chr(39) & ") AND clientID = " & Me.RecordID
                    datAdo.Refresh2()

                    If datAdo.RecordSet.EOF Then    'no down payment entry in payment table

                        ' Reads the client row; if it is gone, the handler cleans up and returns
                        ' without prompting.
                        datAdo.RecordSource = "SELECT dlyear4Index FROM clientInfo WITH (nolock) WHERE clientID = " & Me.RecordID
                        datAdo.Refresh2()

                        If datAdo.RecordSet.EOF Then


                            viewingCustomer = False 'Prevents cPolAutoLi class from adding activity after client is closed
                            justBridged = False     'Always ensure that justBridged is returned to false when client is closed.

                            datAdo.Close()
                            datOther.Close()
                            datRen.Close()

                            Exit Sub                'leave sub if client is not found... we can't write to database.

                        Else

                            'Notes
                            'There are two sets range of values for this logic:

                            '1- if the policy is at least 3 months old or is more than three months old.
                            '2- Policy is less than 3 months old.
                            'first range after  adding down payment, we should always ask the user if he wants 
                            'to add the down payment, there is no way to bypass.
                            'If it is the second range, then we first bypass writing to the payment table and we check if 
                            'Accounting has entered account and amount to the payments_table. If Accounting has not entered payment, 
                            'then bypass the prompt, otherwise show the pop up.

                            'Checking the mbyPaidInFull Flag for PIF policies


                            Dim strDownPayment As String = String.Empty
                            Dim strPopupQuestion As String = String.Empty
                            Dim QuestionPrompt As String = String.Empty


                            ' Paid-in-full policies are asked about "the payment"; every other
                            ' payment option is asked about the down payment.
                            If Me.PolicyHolder.PaymentOption = PaymentOptions.PaidInFull Then


                                strDownPayment = "The payment has not been received on this policy. "
                                strPopupQuestion = "Do you want to enter the payment information in Payments now?"
                                QuestionPrompt = "Enter payment"

                            Else

                                strDownPayment = "Down payment has not been received on this policy. "
                                strPopupQuestion = "Do you want to enter Downpayment Information in Payments now?"
                                QuestionPrompt = "Enter down payment"
                            End If

                            'Start data entry for down payment, after that question is asked


                            If Not IsDBNull(datAdo.RecordSet("dlyear4Index")) Then
                                'If user selects yes, retrieve client information and process the downpayment

                                If DataConvert.ToInt32(datAdo.RecordSet("dlyear4Index"), 0) = 0 Then
                                    ' The prompt is reached only when dlyear4Index is not null and
                                    ' converts to 0. Yes opens frmPayment modelessly and cancels
                                    ' the close so this form stays open; viewingCustomer is still
                                    ' cleared.
                                    Me.BringToFront()
                                    If MsgBox(strDownPayment & vbNewLine & vbNewLine & strPopupQuestion, MsgBoxStyle.YesNo, QuestionPrompt) = vbYes Then

                                        ' These flags record that payment entry was started from
                                        ' this prompt as a down payment.
                                        clickedOnReceivePayment = True
                                        enterDown = True
                                        WriteAlfAudit("frmclientinfo", "form closing ", "add Payments ok")

                                        Dim fPayment As New frmPayment(Me.PolicyHolder)

                                        fPayment.Show()

                                        eventArgs.Cancel = True
                                        viewingCustomer = False

                                        datAdo.Close()
                                        datOther.Close()
                                        datRen.Close()

                                        ' After a bridge, a policy eligible for AgencyBuzz that
                                        ' lacks either AgencyBuzz id is saved there before
                                        ' returning.
                                        If justBridged Then
                                            If AgencyBuzz.AgencyBuzz.IsPolicyAgencyBuzzEligible(Me.PolicyHolder) Then
                                                If Me.PolicyHolder.AgencyBuzzID = Guid.Empty OrElse Me.PolicyHolder.Policy.AgencyBuzzPolicyID < 1 Then
                                                    AgencyBuzz.AgencyBuzz.SaveToAgencyBuzz(Me.PolicyHolder)
                                                End If
                                            End If
                                        End If

                                        Exit Sub

                                    Else
                                        ' On No after a bridge, with one of these statuses, any
                                        ' payment of any type for the client is checked for. If
                                        ' none exists, the user confirms demoting the policy or
                                        ' cancels the close.
                                        If justBridged Then
                                            If UCase(Trim(Me.lblStatus.Text)) = UCase("Active") Or _
                                                UCase(Trim(Me.lblStatus.Text)) = UCase("New Business") Or _
                                                UCase(Trim(Me.lblStatus.Text)) = UCase("Renewal") Or _
                                                UCase(Trim(Me.lblStatus.Text)) = UCase("Reinstate") Or _
                                                UCase(Trim(Me.lblStatus.Text)) = UCase("Rewrite") Then
                                                datAdo.ConnectionString = Setup.ServerConfig.ConnectionString
                                                datAdo.RecordSource = "SELECT paymentID FROM paymentInfo WITH (nolock) WHERE bDeleted = 0 AND clientID = " & Me.RecordID
                                                datAdo.Refresh2()

                                                If datAdo.RecordSet.EOF Then

                                                    If MsgBox("Payment was not received for this client after bridging. If you continue, the policy status will be changed to Quote. Do you want to continue?", MsgBoxStyle.Information Or MsgBoxStyle.YesNo, "Payment not received") = vbYes Then
                                                        ' Yes writes Quote to the database and removes every
                                                        ' commission for the policy; the AgencyBuzz copy is
                                                        ' given Prospect in memory before it is saved.
                                                        ExecuteQry("UPDATE clientInfo SET quoteStatus = " & "'Quote'" & " WHERE clientID = " & Me.RecordID)
                                                        DeleteAllCommissionsForPolicy(Me.RecordID, True, "Changed active policy to quote or prospect.")

                                                        '6295 - Sync to AgencyBuzz
                                                        'This was a New Business policy that was changed to Prospect, sync to AgencyBuzz
                                                        If AgencyBuzz.AgencyBuzz.IsPolicyAgencyBuzzEligible(Me.PolicyHolder) Then
                                                            If Me.PolicyHolder.AgencyBuzzID = Guid.Empty OrElse Me.PolicyHolder.Policy.AgencyBuzzPolicyID < 1 Then
                                                                Me.PolicyHolder.Policy.QuoteStatus = "Prospect"
                                                                AgencyBuzz.AgencyBuzz.SaveToAgencyBuzz(Me.PolicyHolder)
                                                            End If
                                                        End If

                                                    Else
                                                        ' Declining keeps the form open; the data controls
                                                        ' are closed, but viewingCustomer and justBridged
                                                        ' keep their current values.
                                                        eventArgs.Cancel = True
                                                        datAdo.Close()
                                                        datOther.Close()
                                                        datRen.Close()

                                                        Exit Sub
                                                    End If

                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If


                        End If

                    End If

                End If

            End If

        End If

        ' Normal closing path: the flags are reset, the data controls are closed and the form is
        ' hidden, and the close goes ahead because Cancel was left False.
        viewingCustomer = False 'Prevents cPolAutoLi class from adding activity after client is closed
        justBridged = False     'Always ensure that justBridged is returned to false when client is closed.

        datAdo.Close()
        datOther.Close()
        datRen.Close()

        Me.Hide()

    End Sub


    ''' <summary>
    ''' When the notes panel gets focus, focus is passed straight to the memo box so the user can
    ''' start typing.
    ''' </summary>
    Private Sub fraNote_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlNotes.GotFocus
        Me.txtMemo.Focus()
    End Sub


    ''' <summary>
    ''' Handles both single and double clicks on note cells; nothing happens when there is no
    ''' current cell.
    ''' </summary>
    Private Sub rgvNotes_CellClick(ByVal sender As Object, ByVal e As GridViewCellEventArgs) Handles rgvNotes.CellClick, rgvNotes.CellDoubleClick
        If rgvNotes.CurrentCell Is Nothing Then Exit Sub

        Dim row As Integer = rgvNotes.CurrentCell.RowIndex

        If TypeOf (rgvNotes.ActiveEditor) Is RadCheckBoxEditor Then
            Dim editor As RadCheckBoxEditor = DirectCast(rgvNotes.ActiveEditor, RadCheckBoxEditor)
        End If


        ' Column 2 is the completed checkbox. A value that is already True is set back to True
        ' with a warning, and Exit Sub keeps the popup toggle below from running.
        If (TypeOf (rgvNotes.CurrentCell) Is GridCheckBoxCellElement) AndAlso (e.ColumnIndex = 2) Then
            If rgvNotes.CurrentCell.Value = True Then
                MessageBox.Show("Sorry. Cannot Unmark a task when already completed!", "Undo Complete Task", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                rgvNotes.CurrentCell.Value = True
                Exit Sub
            End If
        End If


        'toggle the popup reminder column
        If ((TypeOf (rgvNotes.CurrentCell) Is GridCheckBoxCellElement) AndAlso (e.ColumnIndex = 8)) Then

            ' Column 8 is the pop-up reminder checkbox; togglePopup handles the change.
            togglePopup()

        End If


    End Sub


End Class
