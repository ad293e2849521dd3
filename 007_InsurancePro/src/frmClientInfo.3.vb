' Runs part of the client information window: it keeps focus sensible on mouse activation, exposes
' the current policy holder with its agent, company and location, and shows or hides reminder
' controls from the reminder combo. It also formats the email grid, links the holder to a chosen
' client record, and refreshes visible panels on activation. Linking goes from the stored chosen
' record ID, through a SQL update of association values, to a reload of the policies list, and
' then swaps the selection controls for labels. RecordID reads and writes through PolicyHolder, so
' PolicyHolder must be set before RecordID is used.
Imports System.ComponentModel
Imports InsurancePro.AgencyZoom
Imports InsurancePro.BusinessObjects
Imports InsurancePro.BusinessObjects.Supplemental
Imports InsurancePro.Repositories
Imports InsurancePro.Setup
Imports InsurancePro.Repositories.PersistenceHandler
Imports Newtonsoft.Json
Imports Telerik.WinControls.UI

Partial Friend Class frmClientInfo
    Inherits System.Windows.Forms.Form
    Implements ICSQueueSubscriber

    Public WithEvents lblLanguage As Label


    <DebuggerStepThrough()>
    Protected Overrides Sub WndProc(ByRef m As Message)
        ' When a click activates the window, focus goes to the memo box if the add panel is
        ' showing, else to the form; errors are only logged, and the base WndProc runs in Finally
        ' so every message still gets default handling.
        Try
            If m.Msg = WM_MOUSEACTIVATE Then
                If pnlAdd.Visible = True Then
                    txtMemo.Focus()
                Else
                    Focus()
                End If
            End If
        Catch ex As System.Exception
            Logging.Log(ex.ToString())
        Finally
            MyBase.WndProc(m)
        End Try
    End Sub

    ''' <summary>
    ''' This passes straight through to PolicyHolder, so using it while PolicyHolder is Nothing
    ''' raises NullReferenceException.
    ''' </summary>
    Property RecordID() As Int32
        <DebuggerStepThrough()> Get
            Return PolicyHolder.RecordID
        End Get
        Set(value As Int32)
            PolicyHolder.RecordID = value
        End Set
    End Property
    Property PolicyHolder As PolicyHolder
        Get
            Return m_Policy
        End Get
        Set(value As PolicyHolder)
            m_Policy = value
        End Set
    End Property
    Property PrimaryAgent As Agent
        Get
            Return _PrimaryAgent
        End Get
        Set(value As Agent)
            _PrimaryAgent = value
        End Set
    End Property

    Property Company As Company
        Get
            Return _Company
        End Get
        Set(value As Company)
            _Company = value
        End Set
    End Property

    Property LocationOfPolicy As AgencyLocation
        Get
            Return _LocationOfPolicy
        End Get
        Set(value As AgencyLocation)
            _LocationOfPolicy = value
        End Set
    End Property

    Private Sub cboRem_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles cboRem.TextChanged
        ' The match is exact and case-sensitive, so only "Yes" shows the reminder controls; the
        ' popup box is hidden and also unchecked so a hidden popup flag is not left set.
        If cboRem.Text = "Yes" Then
            pnlRem.Show()
            txtDate.Show()
            box.Show()
            chkCritical.Show()
            chkPop.Hide()
            chkPop.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            pnlRem.Hide()
            txtDate.Hide()
            box.Hide()
            chkCritical.Hide()
            chkPop.Show()
        End If
    End Sub

    ''' <summary>
    ''' The same rule is applied again when focus leaves the combo.
    ''' </summary>
    Private Sub cboRem_Leave(eventSender As Object, eventArgs As EventArgs) Handles cboRem.Leave
        If cboRem.Text = "Yes" Then
            pnlRem.Show()
            txtDate.Show()
            box.Show()
            chkCritical.Show()
            chkPop.Hide()
            chkPop.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            pnlRem.Hide()
            txtDate.Hide()
            box.Hide()
            chkCritical.Hide()
            chkPop.Show()
        End If
    End Sub

    Private Sub dgvEmails_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvEmails.CellFormatting

        ' While a row's recipient reads "LOADING..." in any case, only the recipient cell keeps
        ' its text and every other cell in that row shows blank.
        If dgvEmails.Rows(e.RowIndex).Cells("COLEMAILRECIPIENT").Value.ToString.ToUpper = "LOADING..." Then
            If dgvEmails.Columns(e.ColumnIndex).Name.ToUpper = "COLEMAILRECIPIENT" Then
                'do nothing
            Else
                e.Value = String.Empty
            End If
        Else
            Select Case dgvEmails.Columns(e.ColumnIndex).Name.ToUpper
                Case "COLEMAILDATE"
                    e.Value = ToDisplayDate(e.Value, "g")
                Case "COLEMAILRECIPIENT" 'list appears after client became user so pull only the first email listed in the field
                    If e.Value.ToString.Length > 0 Then
                        ' The recipient field can hold several pipe-separated addresses; "a@x|b@x"
                        ' displays and tooltips as "a@x".
                        Dim myValues() As String = e.Value.ToString.Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries)
                        If myValues.Count > 0 Then
                            Dim tmpVal = myValues(0)
                            dgvEmails.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = tmpVal
                            e.Value = tmpVal
                        End If
                    End If
                Case "COLEMAILSUBJECT" 'subjects are stored as insuredname | subjectline
                    If e.Value.ToString.Length > 0 Then
                        Dim myValues() As String = e.Value.ToString.Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries)
                        If myValues.Count > 0 Then
                            ' This removes the first segment and its pipe wherever it appears, so
                            ' "Smith|Renewal" shows as "Renewal".
                            Dim tmpVal = e.Value.ToString.Replace(myValues(0) & "|", String.Empty)
                            dgvEmails.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = tmpVal
                            e.Value = tmpVal
                        End If
                    End If
                Case "COLEMAILFOLDER"
                    ' The stored folder value is cast to the enum, and its name is shown with
                    ' underscores turned into spaces.
                    dgvEmails.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = CType(e.Value, Supplemental.EmailFolders).ToString.Replace("_", " ")
                    e.Value = CType(e.Value, Supplemental.EmailFolders).ToString.Replace("_", " ")
            End Select
        End If

    End Sub

    Private Sub cmdLien_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdLien.Click
        lienForm = Me
        Dim fLien As New frmLien
        ' Show opens the lien window modeless, so this form stays usable while it is open.
        fLien.Show()
    End Sub

    Private Sub cmdOK_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdOk.Click
        ' Index 0 performs the link and any other index only closes the selection controls; with
        ' On Error Resume Next a failing statement is skipped, so the controls are hidden even if
        ' the update fails.
        Dim Index As Short = cmdOk.GetIndex(eventSender)
        On Error Resume Next
        If Index = 0 Then

            If _ChosenRecordID > 0 Then

                ' assoc0 is the holder's link ID if positive, else its own record ID. Every client
                ' matching either value by Assoc or clientID gets Assoc = assoc0, merging both
                ' groups; for holder 10 with no link and chosen 25, rows with clientID or Assoc of
                ' 10 or 25 all get Assoc 10.
                SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, "UPDATE clientInfo SET Assoc = @assoc0 WHERE clientID IN (SELECT clientID FROM clientInfo WITH (NOLOCK) WHERE Assoc = @assoc0 OR clientID = @assoc0 OR Assoc = @assoc1 OR clientID = @assoc1)",
        {New Data.SqlClient.SqlParameter("assoc0", If(PolicyHolder.Policy.InsuredLinkID > 0, PolicyHolder.Policy.InsuredLinkID, PolicyHolder.RecordID)),
         New Data.SqlClient.SqlParameter("assoc1", _ChosenRecordID)})

                ' This keeps the in-memory link in step with the value just written, so the
                ' policies list reloads with the merged group.
                If PolicyHolder.Policy.InsuredLinkID < 1 Then PolicyHolder.Policy.InsuredLinkID = PolicyHolder.RecordID

                FillPoliciesListView()

                cboClientG.Hide()

                cmdSelClient.Hide()

                cmdOk(0).Hide()

                cmdOk(1).Hide()

                lblOtherO(0).Show()

                lblOtherO(1).Show()

                lblOtherO(2).Show()
            Else

                ' The selection controls stay visible so the user can still pick a record.
                MsgBox("Please choose a policy first", MsgBoxStyle.Critical, "No Policy Selected")
            End If
        Else

            cboClientG.Hide()

            cmdSelClient.Hide()

            cmdOk(0).Hide()

            cmdOk(1).Hide()

            lblOtherO(0).Show()

            lblOtherO(1).Show()

            lblOtherO(2).Show()
        End If
    End Sub

    <System.STAThreadAttribute()>
    Private Sub frmClientInfo_Activated(eventSender As Object, eventArgs As EventArgs) Handles Me.Activated
        topForm = 4
        lblToActive.Font = FontChangeUnderline(lblToActive.Font, 0)
        ' The forms and payments panels are refreshed only when showing, by calling their handlers
        ' with synthetic arguments, the payments one as a left click on the "Payments" node.
        If pnlFormsLetters.Visible = True Then lstCat_SelectedIndexChanged(lstCat, New EventArgs())
        If pnlPaymentHistory.Visible Then
            rgvPayments.Refresh()
            tvNavigate_NodeMouseClick(eventSender, New TreeNodeMouseClickEventArgs(tvNavigate.Nodes("Payments"), Windows.Forms.MouseButtons.Left, 1, 0, 0))
        End If

        ' The saved window size is reapplied on every activation.
        Me.Size = My.Settings.ClientSummary_Size
    End Sub

End Class
