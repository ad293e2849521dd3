' Lists unprocessed payments for a date range, bank account and company in a Telerik grid, lets
' the user tick rows and enter adjustments, and posts the ticked rows as checks or sweeps into the
' writeCheck table. RefreshGrid builds the query, copies the rows into a DataTable and loads the
' grid, whose first cell is the tick box that the posting and totalling routines read. The four
' post links all go through Post. Individual posts are written at once by CreateIndividulPosts.
' Combined posts first open an options panel and are written only when btnCombinedGo calls
' CreateCombinedPost. Both writers run their inserts and PaymentInfo updates in one SqlHelper
' transaction and give each payment a WithdrawalID, so a refresh drops posted payments from the
' list.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Globalization
Imports Telerik.WinControls.Data
Imports System.Text
Imports PRISATRO.IP.Service.Common
Imports InsurancePro.Setup

Public Class frmProcessPayments
    'used to storage the amounts being posted for the selected items to process when posting combined.
    Private Structure ProcessedPayment
        ''' <summary>
        ''' Adjustment in dollars entered in the grid for this payment; it is written back to
        ''' PaymentInfo.Adjustment and added to the combined withdrawal total.
        ''' </summary>
        Public Adjustement As Double
        Public ClientID As Integer
        Public PaymentID As Integer
        ''' <summary>
        ''' Captures one ticked row's adjustment, client and payment so the PaymentInfo updates can
        ''' run after the combined withdrawal has been inserted and its ID is known.
        ''' </summary>
        Public Sub New(AdjustmentAmount As Double, AdjustingClientID As Integer, AdjustedPaymentID As Integer)
            Me.Adjustement = AdjustmentAmount
            Me.ClientID = AdjustingClientID
            Me.PaymentID = AdjustedPaymentID
        End Sub
    End Structure
    ''' <summary>
    ''' Bank accounts used to fill both bank combos, and searched by RecordID to turn a BankID into
    ''' a name in RefreshGrid and ShowCombinedWithdrawalPanel.
    ''' </summary>
    Private _BankAccounts As New BankAccounts
    ''' <summary>
    ''' Bold font for cells of ticked rows and regular font for unticked rows; one instance of each
    ''' is shared by every cell and disposed when the form closes.
    ''' </summary>
    Private _SelectedFont As New Font("Sans Serif", 9, FontStyle.Bold)
    Private _NonSelectedFont As New Font("Sans Serif", 10, FontStyle.Regular)
    Private _ToolTip As New ToolTip

    ''' <summary>
    ''' When shown, the combined options panel is moved to the origin and docked to fill; when
    ''' hidden, it is undocked and parked at the far-off hidden point.
    ''' </summary>
    Private _VisibleLocation As New Point(0, 0)
    Private _HiddenLocation As New Point(5000, 5000)

    ''' <summary>
    ''' Releases the shared tooltip and fonts; any exception from disposal is swallowed so closing
    ''' the form cannot fail here.
    ''' </summary>
    Private Sub frmProcessPayments_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            _ToolTip.Dispose()
            _SelectedFont.Dispose()
            _NonSelectedFont.Dispose()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmProcessPayments_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Without logins the split container is disabled and the configuration screen opens on the
        ' General group; none of the combos, dates or labels below are set up in that case.
        If UserOptions.RequireLogin = False Then
            'This screen just doesn't work well without logins enabled so halt the loading.
            MessageBox.Show("InsurancePro requires logins to be enabled to use this screen. Configure your logins and passwords before requiring logins.")
            SplitContainer1.Enabled = False
            OpenConfigurationScreen(frmConfiguration.SettingsGroup.General)

        Else

            ' RefreshGrid adds a bank filter only when the selected bank item's RecordID is above
            ' 0.
            _BankAccounts.FillComboBox(cmbBankAccount, True, 0)
            gCache.Companies.FillComboBox(cmbCompany, Nothing)
            ' A placeholder company with ID -1 is inserted at the top and selected, so
            ' RefreshGrid's companyID > 0 test applies no company filter by default.
            Dim allComp As New Company
            allComp.coName = "All"
            allComp.companyID = -1
            cmbCompany.Items.Insert(0, allComp)
            cmbCompany.SelectedIndex = 0

            ' Default range is the first day of the current month through now; RefreshGrid widens
            ' it to 00:00 of the start day and 23:59 of the end day.
            dtpFromDate.Value = New Date(Today.Year, Today.Month, 1)
            dtpToDate.Value = LocalTime()

            ' Tooltips tell which links write one withdrawal or check per ticked payment and which
            ' write a single one combining all ticked payments.
            _ToolTip.SetToolTip(lnkPostSweep, "Creates one withdrawal per selected payment above with a check number of ""Debit"".")
            _ToolTip.SetToolTip(lnkPostChecks, "Creates one check per selected payment above with an automatically selected, unused check number.")
            _ToolTip.SetToolTip(lnkPostCombinedChecks, "Creates a single check, combining the amounts of ALL selected payments above with an automatically selected, unused check number.")
            _ToolTip.SetToolTip(lnkPostCombinedSweep, "Creates a single withdrawal, combining the amounts of ALL selected payments above with a check number of ""Debit"".")
            _ToolTip.SetToolTip(lblAdjustments, "Total selected adjustments.")
            _ToolTip.SetToolTip(lblSelectedAmount, "Total dollar amount of selected payments including adjustments.")
            _ToolTip.SetToolTip(lblSelectedCount, "Total number of payments selected.")
            _ToolTip.SetToolTip(picCheck, "Selected item counts.")

            ' Totals start at zero; rgvPayments_ValueChanged recomputes them as rows are ticked or
            ' adjusted.
            lblSelectedAmount.Text = "$0.00"
            lblSelectedCount.Text = "0"
            lblAdjustments.Text = "$0.00"

            ' The combined panel starts hidden so only the grid and the post links show.
            HideCombinedWithdrawalPanel()
        End If

    End Sub

    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        ' Load does not call RefreshGrid, so the grid stays empty until this button is clicked.
        RefreshGrid()
    End Sub

    Private Sub rgvPayments_CellFormatting(sender As Object, e As CellFormattingEventArgs) Handles rgvPayments.CellFormatting
        ' Cells(0) is the Processed tick box; ticked rows are drawn bold.
        Dim RowInfo = e.CellElement.RowInfo

        If RowInfo.Cells(0).Value = True Then
            e.CellElement.Font = _SelectedFont
        Else
            e.CellElement.Font = _NonSelectedFont
        End If

        ' The adjustment cell may be empty, so it is converted to text with 0 as the fallback
        ' before the currency parse; negative adjustments shade the cell Honeydew and positive
        ' ones LightSkyBlue.
        Dim Adjustment As Double = Double.Parse(DataConvert.ToString(RowInfo.Cells("Adjustment").Value, 0), NumberStyles.Currency)

        If Adjustment = 0 Then
            ' Telerik reuses cell elements while scrolling, so a zero adjustment must reset the
            ' back colour or the colour of a row shown earlier would stay.
            e.CellElement.ResetValue(VisualElement.BackColorProperty)
        ElseIf Adjustment < 0 Then
            e.CellElement.BackColor = Color.Honeydew
        ElseIf Adjustment > 0 Then
            e.CellElement.BackColor = Color.LightSkyBlue
        End If

    End Sub

    Private Sub rgvPayments_ViewCellFormatting(sender As Object, e As CellFormattingEventArgs) Handles rgvPayments.ViewCellFormatting

        ' Header and filter cells are recognised by their element type name and skipped, so only
        ' data cells get the selection font and adjustment shading.
        If Not e.CellElement.ToString.Contains("Header") AndAlso Not e.CellElement.ToString.Contains("Filter") Then

            Dim RowInfo = e.CellElement.RowInfo

            If RowInfo.Cells(0).Value = True Then
                e.CellElement.Font = _SelectedFont
            Else
                e.CellElement.Font = _NonSelectedFont
            End If

            ' This handler checks the adjustment for Nothing and DBNull itself and falls back to
            ' the default back colour when it is missing.
            If RowInfo.Cells("Adjustment").Value IsNot Nothing AndAlso Not IsDBNull(RowInfo.Cells("Adjustment").Value) Then

                Dim Adjustment As Double = Double.Parse(RowInfo.Cells("Adjustment").Value, NumberStyles.Currency)

                If Adjustment = 0 Then
                    e.CellElement.ResetValue(VisualElement.BackColorProperty)
                ElseIf Adjustment < 0 Then
                    e.CellElement.BackColor = Color.Honeydew
                ElseIf Adjustment > 0 Then
                    e.CellElement.BackColor = Color.LightSkyBlue
                End If
            Else
                e.CellElement.ResetValue(VisualElement.BackColorProperty)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Recomputes the three total labels whenever an editor value changes. The row being edited is
    ''' read from the active editor, because its new value is not yet committed to the cell; every
    ''' other row is read from its cells. Example: row A ticked with amount 100 and no adjustment,
    ''' and row B being ticked with amount 50 and adjustment -5, gives count 2, amount $145.00 and
    ''' adjustments -$5.00.
    ''' </summary>
    Private Sub rgvPayments_ValueChanged(sender As Object, e As EventArgs) Handles rgvPayments.ValueChanged

        Dim SelectedCount As Integer = 0
        Dim SelectedAmount As Double = 0
        Dim Adjustments As Double = 0
        ' With no active editor, the first selected row counts when its tick box is set, taking
        ' its stored amount and adjustment.
        If rgvPayments.ActiveEditor Is Nothing Then
            If rgvPayments.SelectedRows.Count > 0 Then
                Dim row As GridViewRowInfo = rgvPayments.SelectedRows(0)
                If CBool(row.Cells(0).Value) Then
                    SelectedCount = 1
                    SelectedAmount = CDbl(row.Cells("Amount").Value)
                    Adjustments = DataConvert.ToDouble(rgvPayments.CurrentCell.RowInfo.Cells("Adjustment").Value, 0)
                End If

            End If

        Else

            ' For a tick-box editor on a data cell, the editor's Value is the new ticked state,
            ' and the whole row is re-fonted at once instead of waiting for the next formatting
            ' pass.
            If TypeOf rgvPayments.ActiveEditor Is RadCheckBoxEditor AndAlso Not rgvPayments.CurrentCell.GetType Is GetType(GridFilterCellElement) Then
                Dim CheckEditor As RadCheckBoxEditor = rgvPayments.ActiveEditor

                If CheckEditor IsNot Nothing Then

                    'Process only if not filter cell
                    If CBool(CheckEditor.Value) Then

                        For Each Cell As GridViewCellInfo In rgvPayments.CurrentCell.RowInfo.Cells
                            If Cell.CellElement IsNot Nothing Then
                                Cell.CellElement.Font = _SelectedFont
                            End If
                        Next

                        SelectedCount = 1
                        ' Amount and adjustment are parsed with NumberStyles.Currency so
                        ' currency-formatted text is accepted; the row's selected amount includes
                        ' its adjustment.
                        SelectedAmount = Double.Parse(rgvPayments.CurrentCell.RowInfo.Cells("Amount").Value, NumberStyles.Currency) + Double.Parse(DataConvert.ToDouble(rgvPayments.CurrentCell.RowInfo.Cells("Adjustment").Value, 0), NumberStyles.Currency)
                        Adjustments = Double.Parse(DataConvert.ToDouble(rgvPayments.CurrentCell.RowInfo.Cells("Adjustment").Value, 0), NumberStyles.Currency)
                    Else
                        For Each Cell As GridViewCellInfo In rgvPayments.CurrentCell.RowInfo.Cells
                            If Cell.CellElement IsNot Nothing Then
                                Cell.CellElement.Font = _NonSelectedFont
                            End If
                        Next

                        SelectedCount = 0
                    End If
                Else
                    ' When the editor cast yields Nothing, the sender is read as a cell instead; a
                    ' failed cast is ignored and the row stays uncounted.
                    Try
                        Dim CheckSender As GridViewCellInfo = CType(sender, GridViewCellInfo)

                        If CBool(CheckSender.Value) Then
                            SelectedCount = 1

                        Else
                            SelectedCount = 0

                        End If

                    Catch ex As Exception


                    End Try
                End If

            ElseIf TypeOf rgvPayments.ActiveEditor Is GridSpinEditor Then


                ' For the adjustment spin editor, the uncommitted spin value stands in for the
                ' row's stored adjustment, and the row counts only if it is already ticked.
                Dim row As GridViewRowInfo = rgvPayments.SelectedRows(0)

                If CBool(row.Cells(0).Value) Then
                    Dim spinEditor As GridSpinEditor = CType(rgvPayments.ActiveEditor, GridSpinEditor)
                    Adjustments = spinEditor.Value

                    SelectedAmount = Double.Parse(row.Cells("Amount").Value, NumberStyles.Currency) + spinEditor.Value
                    SelectedCount = 1
                End If

            End If
        End If

        Dim TotalCount As Integer = 0
        Dim TotalAmount As Double = 0
        Dim TotalAdjustments As Double = 0

        For Each item As GridViewDataRowInfo In rgvPayments.Rows
            ' Rows whose column-1 value equals the current row's are skipped here, because the
            ' current row's share was already worked out above from the live editor.
            If item.Cells(1).Value <> rgvPayments.CurrentRow.Cells(1).Value Then

                If CBool(item.Cells(0).Value) Then
                    TotalCount += 1
                    ' An empty adjustment becomes the text "0" so the currency parse does not
                    ' fail.
                    TotalAmount += Double.Parse(item.Cells("Amount").Value, NumberStyles.Currency) + Double.Parse(DataConvert.ToString(item.Cells("Adjustment").Value, "0"), NumberStyles.Currency)
                    TotalAdjustments += Double.Parse(DataConvert.ToString(item.Cells("Adjustment").Value, "0"), NumberStyles.Currency)

                End If
            End If

        Next

        TotalCount += SelectedCount
        TotalAmount += SelectedAmount
        TotalAdjustments += Adjustments

        lblSelectedCount.Text = String.Format("{0}", TotalCount)
        lblSelectedAmount.Text = String.Format("{0:C}", TotalAmount)
        lblAdjustments.Text = String.Format("{0:C}", TotalAdjustments)

    End Sub

    Private Sub rgvPayments_ContextMenuOpening(sender As Object, e As ContextMenuOpeningEventArgs) Handles rgvPayments.ContextMenuOpening
        ' A new menu is built on every opening and replaces the grid's default menu; its handlers
        ' take no arguments and act on the current cell or on all rows.
        Dim dropDownMenu As RadDropDownMenu = New RadDropDownMenu()

        Dim MenuItem As New RadMenuItem("Open Payment")
        AddHandler MenuItem.Click, AddressOf OpenPayment
        dropDownMenu.Items.Add(MenuItem)

        MenuItem = New RadMenuItem("Select All")
        AddHandler MenuItem.Click, AddressOf SelectAll
        dropDownMenu.Items.Add(MenuItem)

        MenuItem = New RadMenuItem("Unselect All")
        AddHandler MenuItem.Click, AddressOf UnselectAll
        dropDownMenu.Items.Add(MenuItem)

        MenuItem = New RadMenuItem("Open Policy")
        AddHandler MenuItem.Click, AddressOf OpenPolicyFromPayment

        dropDownMenu.Items.Add(MenuItem)

        e.ContextMenu = dropDownMenu

    End Sub

    Private Sub rgvPayments_ToolTipTextNeeded(sender As Object, e As ToolTipTextNeededEventArgs) Handles rgvPayments.ToolTipTextNeeded

        ' Header and data cells are told apart by comparing type names; only the Amount header and
        ' the C/S header and data cells get tooltips.
        If sender.GetType.ToString = GetType(GridHeaderCellElement).ToString Then
            Dim Cell As GridHeaderCellElement = sender
            Select Case Cell.ColumnInfo.HeaderText.ToUpper
                Case "AMOUNT"
                    e.ToolTipText = "The premium amount due (no fees)"
                Case "C/S"

                    e.ToolTipText = "C = Company Wants Checks" & vbCrLf & "S = Company Sweeps"

            End Select
        ElseIf sender.GetType.ToString = GetType(GridDataCellElement).ToString Then
            Dim Cell As GridDataCellElement = sender
            Select Case Cell.ColumnInfo.HeaderText.ToUpper
                Case "C/S"

                    e.ToolTipText = "C = Company Wants Checks" & vbCrLf & "S = Company Sweeps"

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Shades whole rows by adjustment with colours at alpha 50 of 255: rows without an adjustment
    ''' alternate between two colours by IsOdd, negative adjustments use LightGreen and positive
    ''' ones LightSalmon. DrawFill and a solid gradient are switched on so the back colour paints as
    ''' a flat fill.
    ''' </summary>
    Private Sub rgvPayments_RowFormatting(sender As Object, e As RowFormattingEventArgs)

        If Not e.RowElement.ToString.Contains("Header") AndAlso Not e.RowElement.ToString.Contains("Filter") Then


            Dim Adjustment As Double = Double.Parse(DataConvert.ToString(e.RowElement.RowInfo.Cells("Adjustment").Value, 0), NumberStyles.Currency)

            If Adjustment = 0 Then
                If e.RowElement.IsOdd Then
                    TryCast(e.RowElement, LightVisualElement).DrawFill = True
                    TryCast(e.RowElement, LightVisualElement).GradientStyle = GradientStyles.Solid
                    e.RowElement.BackColor = Color.FromArgb(50, 43, 96, 255)
                Else
                    TryCast(e.RowElement, LightVisualElement).DrawFill = True
                    TryCast(e.RowElement, LightVisualElement).GradientStyle = GradientStyles.Solid
                    e.RowElement.BackColor = Color.FromArgb(50, 124, 157, 255)
                End If


            ElseIf Adjustment < 0 Then
                TryCast(e.RowElement, LightVisualElement).DrawFill = True
                TryCast(e.RowElement, LightVisualElement).GradientStyle = GradientStyles.Solid

                e.RowElement.BackColor = Color.FromArgb(50, Color.LightGreen.R, Color.LightGreen.G, Color.LightGreen.B)

            ElseIf Adjustment > 0 Then
                TryCast(e.RowElement, LightVisualElement).DrawFill = True
                TryCast(e.RowElement, LightVisualElement).GradientStyle = GradientStyles.Solid

                e.RowElement.BackColor = Color.FromArgb(50, Color.LightSalmon.R, Color.LightSalmon.G, Color.LightSalmon.B)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Each post link passes one Sweep/Combine pair to Post: sweeps use the check number DEBIT,
    ''' checks take the bank account's next number, and combined posts open the options panel first.
    ''' </summary>
    Private Sub lnkPostSweep_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPostSweep.LinkClicked
        Post(Sweep:=True, Combine:=False)
    End Sub

    Private Sub lnkPostCombinedSweep_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPostCombinedSweep.LinkClicked
        Post(Sweep:=True, Combine:=True)
    End Sub

    Private Sub lnkPostChecks_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPostChecks.LinkClicked
        Post(Sweep:=False, Combine:=False)
    End Sub

    Private Sub lnkPostCombinedChecks_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPostCombinedChecks.LinkClicked
        Post(Sweep:=False, Combine:=True)
    End Sub


    ''' <summary>
    ''' Hanlder for clicking the Sweep or Create Check buttons in the interface responsible for creating the the combined post.
    ''' </summary>
    Private Sub btnCombinedGo_Click(sender As System.Object, e As System.EventArgs) Handles btnCombinedGo.Click
        ' Post sets the button text to Create Sweep or Create Check, so its wording decides which
        ' kind of combined post is written.
        Dim IsSweep As Boolean = btnCombinedGo.Text.Contains("Sweep")
        Dim WritingAgent As Agent = currentLogin
        ' Support logins do not post under their own name; the cached agent named No Agent
        ' Specified is used instead, and the post is abandoned if that agent is missing.
        If currentLogin.IsSupport Then
            WritingAgent = gCache.Agents.GetAgentByName("No Agent Specified")
            If WritingAgent Is Nothing Then
                MessageBox.Show("Unable to find the agent ""No Agent Specified"".  Try logging with login other than HelpDeskAdmin. Please contact support.")
                Return
            End If
        End If
        CreateCombinedPost(IsSweep, WritingAgent)
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        HideCombinedWithdrawalPanel()
    End Sub

#Region "Grid Context Menu Item Handlers"
    Private Sub OpenPayment()
        Try

            Dim RowInfo = rgvPayments.CurrentCell.RowInfo
            If RowInfo IsNot Nothing Then

                ' Each opening of a payment's details is recorded in the audit trail.
                WriteAlfAudit("frmProcessPaymnets", "rgvPayments click", "view payment details")

                frmPayHistory.Show()
                ' The history form gets the receipt number and a window of one day either side of
                ' the payment date, then its search runs directly; a missing date falls back to 1
                ' January 1900.
                frmPayHistory.txtReciept.Text = RowInfo.Cells("PaymentID").Value
                frmPayHistory.txtStartDate.Text = DataConvert.ToDateTime(RowInfo.Cells("Date").Value, New Date(1900, 1, 1)).AddDays(-1).ToShortDateString
                frmPayHistory.txtEndDate.Text = DataConvert.ToDateTime(RowInfo.Cells("Date").Value, New Date(1900, 1, 1)).AddDays(1).ToShortDateString
                frmPayHistory.btnFind_Click(Me, New System.EventArgs)
                frmPayHistory.Show()
                frmPayHistory.BringToFront()

            End If

        Catch ex As Exception
            MessageBox.Show(String.Format("Error trying to open the payment. Error: {0}", ex.Message))

        End Try

    End Sub

    ''' <summary>
    ''' Ticks every loaded row by writing the tick-box cell values directly.
    ''' </summary>
    Private Sub SelectAll()

        For Each row As GridViewDataRowInfo In rgvPayments.Rows
            row.Cells(0).Value = True

        Next

    End Sub

    Private Sub UnselectAll()

        For Each row As GridViewDataRowInfo In rgvPayments.Rows
            row.Cells(0).Value = False

        Next
        ' Any open editor is ended after the cells are cleared, and the total labels are zeroed
        ' directly here.
        If rgvPayments.ActiveEditor IsNot Nothing Then
            DirectCast(rgvPayments.ActiveEditor, IValueEditor).EndEdit()

        End If

        lblSelectedCount.Text = String.Format("{0}", 0)
        lblSelectedAmount.Text = String.Format("{0:C}", 0)
        lblAdjustments.Text = String.Format("{0:C}", 0)

    End Sub

    Private Sub OpenPolicyFromPayment()

        Try
            Dim RowInfo = rgvPayments.CurrentCell.RowInfo
            If RowInfo IsNot Nothing Then
                ' RefreshGrid stores -1 when a payment has no client, so only positive IDs open
                ' the policy screen.
                Dim ClientID As Integer = RowInfo.Cells("ClientID").Value

                If ClientID > 0 Then
                    OpenPolicyScreen(False, ClientID, Nothing)
                Else
                    MessageBox.Show("No client is associated with this payment.")
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Unable to open the associated policy. Error: {0}", ex.Message))
        End Try


    End Sub
#End Region

    ''' <summary>
    ''' Shared entry for the four post links. The loading form is closed in Finally, so it also
    ''' closes on the early return for a missing support agent. With Combine set, nothing is written
    ''' yet: the options panel is filled and shown, and btnCombinedGo later calls
    ''' CreateCombinedPost. Otherwise each ticked row is posted at once and the grid is reloaded.
    ''' </summary>
    Private Sub Post(ByVal Sweep As Boolean, ByVal Combine As Boolean)

        Try
            frmLoading.Show()

            Dim WritingAgent As Agent = currentLogin
            If currentLogin.IsSupport Then
                WritingAgent = gCache.Agents.GetAgentByName("No Agent Specified")
                If WritingAgent Is Nothing Then
                    MessageBox.Show("Unable to find the agent ""No Agent Specified"".  Try logging with login other than HelpDeskAdmin. Please contact support.")
                    Return
                End If
            End If

            If Combine Then
                'Setup Combine Withdrawal Panel
                SetErrorText(cmbCombinedPaymentType, String.Empty, MessageType.Error)
                ' Errors left from an earlier combined attempt are cleared and the Go button
                ' re-enabled before the panel is rebuilt.
                SetErrorText(btnCombinedGo, String.Empty, MessageType.Error)

                btnCombinedGo.Enabled = True

                'Get dictionary of companies and load up the auto complete source for the payee field.
                Dim ComapnyNameSource As New AutoCompleteStringCollection
                ' Payee suggestions come from cached companies that are not deleted; the payee box
                ' still accepts any text.
                For Each company As Company In gCache.Companies.Where(Function(x) x.Deleted = False)
                    ComapnyNameSource.Add(company.coName)
                Next

                txtCombinedPayee.AutoCompleteCustomSource = ComapnyNameSource
                txtCombinedPayee.AutoCompleteMode = AutoCompleteMode.SuggestAppend

                'Get a list of check account
                cmbCombinedPaymentType.Items.Clear()
                'Fill the check account combo box
                Using reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT DISTINCT [Account] FROM [Accounts]")
                    'Populate type box
                    While reader.Read
                        ' Each distinct account name in the Accounts table becomes a choice; with
                        ' none, an error is shown and the Go button stays disabled.
                        cmbCombinedPaymentType.Items.Add(DataConvert.ToString(reader("Account"), String.Empty))
                    End While
                End Using

                If cmbCombinedPaymentType.Items.Count > 0 Then
                    cmbCombinedPaymentType.SelectedIndex = 0
                Else
                    SetErrorText(cmbCombinedPaymentType, "No InsurancePro accounts have been created. You must configure the accounts before continuing.", MessageType.Error)
                    btnCombinedGo.Enabled = False
                End If

                'setup bank acocunts
                _BankAccounts.FillComboBox(cmbCombinedBankAccount, False, 0)
                ' A specific bank chosen as the grid filter is preselected for the combined post;
                ' ShowCombinedWithdrawalPanel then replaces it with the bank of the first ticked
                ' row when that bank is found.
                If cmbBankAccount.SelectedItem.Name <> "All" Then
                    cmbCombinedBankAccount.SelectedItem = cmbBankAccount.SelectedItem
                Else
                    cmbBankAccount.SelectedIndex = 0
                End If

                'Show withdrawal panel
                ShowCombinedWithdrawalPanel()

                If Sweep Then
                    btnCombinedGo.Text = "Create Sweep"
                Else
                    btnCombinedGo.Text = "Create Check"
                End If


                ' The default memo lists the policy of every ticked row; an empty or N/A policy is
                ' listed as No Policy Number.
                Dim strBuilder As New StringBuilder
                For Each row As GridViewRowInfo In rgvPayments.Rows
                    If row.Cells(0).Value Then
                        Dim policyNum As String = DataConvert.ToString(row.Cells("Policy").Value, String.Empty)
                        Select Case policyNum
                            Case String.Empty, "N/A"
                                strBuilder.Append("No Policy Number, ")
                            Case Else
                                strBuilder.AppendFormat("Policy #{0}, ", DataConvert.ToString(row.Cells("Policy").Value, "N/A"))
                        End Select


                    End If

                Next

                If strBuilder.Length > 0 Then
                    ' Each entry ends in a comma and a space, so the last two characters are cut:
                    ' policies A1 and B2 give "Policy #A1, Policy #B2". With no ticked rows a
                    ' placeholder memo is used.
                    txtCombinedMemo.Text = strBuilder.ToString.Substring(0, strBuilder.ToString.Length - 2)
                Else
                    txtCombinedMemo.Text = "Place memo here."
                End If

            Else
                'If not combining, process each sweep after making a sanity check and update the grid.
                CreateIndividulPosts(Sweep, WritingAgent)

                RefreshGrid()
            End If

        Finally
            frmLoading.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Writes one writeCheck row for all ticked payments and links each payment to it, inside one
    ''' transaction on a SqlHelper context. Totals and notes are gathered first. The withdrawal is
    ''' then inserted, the bank balance and next check number updated, and each PaymentInfo row
    ''' given its adjustment, processor, time and new withdrawal ID, with the notes saved before the
    ''' commit. On any exception the transaction is rolled back and the error shown on the Go
    ''' button; Finally always destroys the context.
    ''' </summary>
    Private Sub CreateCombinedPost(ByVal Sweep As Boolean, ByVal ThisAgent As Agent)
        Dim context As Object = Nothing
        Dim strMemo As New Text.StringBuilder
        Dim PaymentsToProcess As New List(Of ProcessedPayment)
        Try
            frmLoading.Show()

            'Insert withdrawal
            context = SqlHelper.CreateContext(ServerConfig.ConnectionString)
            SqlHelper.BeginTransaction(context, IsolationLevel.ReadCommitted)

            Dim WithdrawalNotes As New List(Of Note)

            ' Amounts and adjustments are summed apart and added only when written: payments of
            ' 100 and 50 with adjustments 10 and -5 give a withdrawal of 150 + 5 = 155.
            Dim WithdrawalAmount As Double = 0
            Dim WithdrawalAdjustment As Double = 0
            'Get a list of the information of all selected payments.

            For Each row As GridViewDataRowInfo In rgvPayments.Rows
                ' Each ticked row adds to both totals and is queued as a ProcessedPayment for the
                ' PaymentInfo updates that follow the insert.
                If row.Cells(0).Value = True Then
                    WithdrawalAdjustment += Double.Parse(row.Cells("Adjustment").Value, NumberStyles.Currency)
                    WithdrawalAmount += Double.Parse(row.Cells("Amount").Value, NumberStyles.Currency)

                    PaymentsToProcess.Add(
                        New ProcessedPayment(
                            Double.Parse(row.Cells("Adjustment").Value, NumberStyles.Currency),
                            row.Cells("ClientID").Value,
                            row.Cells("PaymentID").Value))

                    Dim RowAdjustment As Double = PaymentsToProcess(PaymentsToProcess.Count - 1).Adjustement
                    ' A positive adjustment gets an adjustment note; a zero or negative one gets
                    ' the plain combined-withdrawal note.
                    If RowAdjustment > 0 Then
                        WithdrawalNotes.Add(
                            New Note(row.Cells("ClientID").Value, ThisAgent.RecordID,
                                     String.Format("{0} created adjustment to payment {1} of {2:C}.", ThisAgent.Name, row.Cells("PaymentID").Value, RowAdjustment)))
                    Else
                        WithdrawalNotes.Add(
                            New Note(row.Cells("ClientID").Value, ThisAgent.RecordID,
                                     String.Format("{0} created a new combined withdrawal for payment {1}.", ThisAgent.Name, row.Cells("PaymentID").Value)))
                    End If

                End If
            Next

            ' The insert returns SCOPE_IDENTITY, the new writeCheck ID, which every queued payment
            ' is then linked to. The withdrawal is written with ClientID 0, while each payment's
            ' client is recorded on its own note; payee, account, memo and bank come from the
            ' panel fields.
            Dim iWithdrawalID As Integer = 0
            Dim Checknum As String = String.Empty

            If Sweep Then
                ' Sweeps use the literal DEBIT; checks take the next number for the bank chosen in
                ' the panel.
                Checknum = "DEBIT"
            Else
                'create a check number for the cehck.
                Checknum = GetNextCheckNum(cmbCombinedBankAccount.SelectedItem.RecordID).ToString
            End If

            'Insert check into writecheck
            iWithdrawalID = SqlHelper.ExecuteScalar(context, CommandType.Text, "INSERT INTO [writeCheck] " &
                                         "([CheckDate],[CheckNum],[payTo],[account],[Amount],[memo],[recCheck],[recConfirm],[ClientID],[printed],[printNoShow],[qbExport],[bankID]) " &
                                         "VALUES (@CheckDate,@CheckNum,@payTo,@account,@Amount,@memo,@recCheck,@recConfirm,@ClientID,@printed,@printNoShow,@qbExport,@bankID);SELECT SCOPE_IDENTITY();",
                     New SqlClient.SqlParameter("CheckDate", LocalTime),
                     New SqlClient.SqlParameter("checkNum", Checknum),
                     New SqlClient.SqlParameter("payTo", txtCombinedPayee.Text),
                     New SqlClient.SqlParameter("account", cmbCombinedPaymentType.Text),
                     New SqlClient.SqlParameter("Amount", WithdrawalAmount + WithdrawalAdjustment),
                     New SqlClient.SqlParameter("memo", txtCombinedMemo.Text),
                     New SqlClient.SqlParameter("recCheck", 0),
                     New SqlClient.SqlParameter("recConfirm", 0),
                     New SqlClient.SqlParameter("ClientID", 0),
                     New SqlClient.SqlParameter("printed", 0),
                     New SqlClient.SqlParameter("printNoShow", 0),
                     New SqlClient.SqlParameter("qbExport", 0),
                     New SqlClient.SqlParameter("bankID", cmbCombinedBankAccount.SelectedItem.RecordID))
            'Deduct the withdrawal amount + adjustment from the bank account balance.
            UpdateBalance(WithdrawalAmount + WithdrawalAdjustment, False, cmbCombinedBankAccount.SelectedItem.RecordID)
            'Set the new next check num
            SetNextCheckNum(cmbCombinedBankAccount.SelectedItem.RecordID, Checknum)


            'Update the selected payment checks.
            For Each ProcessedCheck As ProcessedPayment In PaymentsToProcess
                'update paymentInfo
                SqlHelper.ExecuteNonQuery(context, CommandType.Text, "UPDATE PaymentInfo SET Adjustment = @adjustment, Processor = @agentid, ProcessedDate = @time, WithdrawalID = @wid WHERE PaymentID = @pid",
                          New SqlClient.SqlParameter("adjustment", ProcessedCheck.Adjustement),
                          New SqlClient.SqlParameter("agentid", ThisAgent.RecordID),
                          New SqlClient.SqlParameter("time", LocalTime),
                          New SqlClient.SqlParameter("wid", iWithdrawalID),
                          New SqlClient.SqlParameter("pid", ProcessedCheck.PaymentID)
                         )
            Next

            'Save notes
            For Each note As Note In WithdrawalNotes
                ' Notes are saved only after every PaymentInfo update has run, just before the
                ' commit.
                note.Save()
            Next

            ' The grid is reloaded and the panel hidden only after a successful commit.
            SqlHelper.CommitTransaction(context)
            'Update the grid to relfect the change.
            RefreshGrid()
            'Hide the withdrawal combination panel
            HideCombinedWithdrawalPanel()

        Catch ex As Exception
            If context IsNot Nothing Then
                ' On failure nothing done in the transaction is kept, and the panel stays open so
                ' the fields can be corrected and Go pressed again.
                SqlHelper.RollbackTransaction(context, "")
            End If
            SetErrorText(btnCombinedGo, String.Format("InsurancePro encountered an error saving these changes. Error: {0}.", ex.Message), MessageType.Error)

        Finally
            If context IsNot Nothing Then
                SqlHelper.DestroyContext(context)
                context = Nothing
            End If

            frmLoading.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Writes one writeCheck row per ticked payment in a single transaction, so one failure rolls
    ''' back all of them. Each row uses its own company as payee, its payment type as account and
    ''' its own bank, with a memo built from type, insured, policy and receipt. The bank balance and
    ''' next check number are updated right after each row's insert, before the next row asks for a
    ''' check number. Notes are saved after the loop, before the commit.
    ''' </summary>
    Private Sub CreateIndividulPosts(ByVal Sweep As Boolean, ByVal ThisAgent As Agent)
        Dim context As Object = Nothing
        Try

            context = SqlHelper.CreateContext(ServerConfig.ConnectionString)
            SqlHelper.BeginTransaction(context, IsolationLevel.ReadCommitted)

            Dim WithdrawalNotes As New List(Of Note)

            For Each row As GridViewDataRowInfo In rgvPayments.Rows
                If row.Cells(0).Value = True Then

                    Dim Adjustment As Double = Double.Parse(row.Cells("Adjustment").Value, NumberStyles.Currency)
                    ' Example: amount 200 with adjustment -15 writes a check of 185 and passes 185
                    ' to UpdateBalance.
                    Dim CheckAmount As Double = Double.Parse(row.Cells("Amount").Value, NumberStyles.Currency)

                    Dim iWithdrawal As Integer = 0
                    Dim CheckNum As String = String.Empty

                    ' Check numbers are requested per row from that row's own bank account; sweeps
                    ' use DEBIT.
                    If Sweep Then
                        CheckNum = "DEBIT"
                    Else
                        'create a check number for the cehck.
                        CheckNum = GetNextCheckNum(row.Cells("BankID").Value).ToString
                    End If

                    ' SELECT @@IDENTITY returns the new writeCheck ID, which becomes the payment's
                    ' WithdrawalID so RefreshGrid stops listing it.
                    iWithdrawal = SqlHelper.ExecuteScalar(context, CommandType.Text, "INSERT INTO [writeCheck] " &
                                                          "([CheckDate],[CheckNum],[payTo],[account],[Amount],[memo],[recCheck],[recConfirm],[ClientID],[printed],[printNoShow],[qbExport],[bankID]) " &
                                                          "VALUES (@CheckDate,@CheckNum,@payTo,@account,@Amount,@memo,@recCheck,@recConfirm,@ClientID,@printed,@printNoShow,@qbExport,@bankID);SELECT @@IDENTITY;",
                         New SqlClient.SqlParameter("CheckDate", LocalTime),
                         New SqlClient.SqlParameter("checkNum", CheckNum),
                         New SqlClient.SqlParameter("payTo", row.Cells("Company").Value),
                         New SqlClient.SqlParameter("account", row.Cells("PaymentType").Value),
                         New SqlClient.SqlParameter("Amount", CheckAmount + Adjustment),
                         New SqlClient.SqlParameter("memo", String.Format("{0} for {1}. Policy #{2}. Payment Receipt#{3}", row.Cells("PaymentType").Value, row.Cells("Insured").Value, row.Cells("Policy").Value, row.Cells("PaymentID").Value)),
                         New SqlClient.SqlParameter("recCheck", 0),
                         New SqlClient.SqlParameter("recConfirm", 0),
                         New SqlClient.SqlParameter("ClientID", row.Cells("ClientID").Value),
                         New SqlClient.SqlParameter("printed", 0),
                         New SqlClient.SqlParameter("printNoShow", 0),
                         New SqlClient.SqlParameter("qbExport", 0),
                         New SqlClient.SqlParameter("bankID", row.Cells("BankID").Value))

                    ' Only adjusted payments record the adjustment and processing agent on
                    ' PaymentInfo; unadjusted ones get just the withdrawal ID and processed date.
                    If Adjustment <> 0 Then
                        'create payment adjustment
                        'update paymentInfo
                        SqlHelper.ExecuteNonQuery(context, CommandType.Text, "UPDATE PaymentInfo SET Adjustment = @adjustment, Processor = @agentid, ProcessedDate = @time, WithdrawalID = @wid WHERE PaymentID = @pid",
                                          New SqlClient.SqlParameter("adjustment", Adjustment),
                                          New SqlClient.SqlParameter("agentid", ThisAgent.RecordID),
                                          New SqlClient.SqlParameter("time", LocalTime),
                                          New SqlClient.SqlParameter("wid", iWithdrawal),
                                          New SqlClient.SqlParameter("pid", row.Cells("PaymentID").Value)
                                         )

                        WithdrawalNotes.Add(New Note(row.Cells("ClientID").Value, ThisAgent.RecordID,
                                     String.Format("{0} processed payment {1} with an adjustment of {2:C} generating a withdrawal for {3:C} with an id of {4}",
                                                   ThisAgent.Name, row.Cells("PaymentID").Value, Adjustment, CheckAmount + Adjustment, iWithdrawal)))
                    Else
                        SqlHelper.ExecuteNonQuery(context, CommandType.Text, "UPDATE PaymentInfo SET WithdrawalID = @wid, ProcessedDate = @time WHERE PaymentID = @pid",
                                          New SqlClient.SqlParameter("wid", iWithdrawal),
                                          New SqlClient.SqlParameter("time", LocalTime),
                                          New SqlClient.SqlParameter("pid", row.Cells("PaymentID").Value)
                                         )

                        WithdrawalNotes.Add(New Note(row.Cells("ClientID").Value, ThisAgent.RecordID,
                                     String.Format("{0} processed payment {1} generating a withdrawal for {2:C} with an id of {3}",
                                                   ThisAgent.Name, row.Cells("PaymentID").Value, CheckAmount + Adjustment, iWithdrawal)))
                    End If

                    ' Balance and check number are updated per row against that row's bank.
                    UpdateBalance(CheckAmount + Adjustment, False, row.Cells("BankID").Value)
                    SetNextCheckNum(row.Cells("BankID").Value, CheckNum)

                End If
            Next

            For Each note As Note In WithdrawalNotes
                note.Save()
            Next

            SqlHelper.CommitTransaction(context)

            SqlHelper.DestroyContext(context)
            context = Nothing

        Catch ex As Exception
            ' Everything in this transaction is rolled back; the error is logged, sent as an error
            ' report and shown, and the grid is reloaded.
            If context IsNot Nothing Then
                SqlHelper.RollbackTransaction(context, "")
            End If
            Dim ProcessingErrorMessage As String = String.Format("InsurancePro encountered an error when processing the payments. Error: {0}", ex.Message)
            Logging.Log(ProcessingErrorMessage)
            SendErrorReportEmail(ProcessingErrorMessage, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            MessageBox.Show(ProcessingErrorMessage)
            RefreshGrid()
        End Try
    End Sub


    ''' <summary>
    ''' Reloads all of the unprocessed payments according to the filtered parameters into the data grid.
    ''' </summary>
    Private Sub RefreshGrid()

        ' Lists only payments that are not deleted, have WithdrawalID below 1 and have sentCo = 0,
        ' so a successful post removes them on the next refresh.
        Dim Parameters As New List(Of SqlClient.SqlParameter)
        Dim strQuery As New Text.StringBuilder("SELECT paymentInfo.paymentID,paymentInfo.ClientID,clientInfo.ClientID,clientInfo.CompanyID,paymentInfo.payDate,paymentInfo.payType,clientInfo.applicantName,clientInfo.policyNum,paymentInfo.BankID,paymentInfo.payAmount,paymentInfo.payNotes " &
                                  "FROM paymentInfo WITH (NOLOCK) LEFT JOIN clientInfo WITH (NOLOCK) ON paymentInfo.ClientID = clientInfo.clientID " &
                                  "WHERE paymentInfo.bDeleted = 0 " &
                                  "AND WithdrawalID < 1 AND sentCo = 0 ")

        ' Logins not allowed all locations see only payments of the current agency location.
        If currentLogin.AllowAllLocations = False Then
            strQuery.Append("AND paymentInfo.agencyID = @agencyid ")
            Parameters.Add(New SqlClient.SqlParameter("agencyid", currentAgencyLocation.RecordID))
        End If

        If Me.cmbBankAccount.SelectedItem.RecordID > 0 Then
            strQuery.Append("AND bankID = @bankid ")
            Parameters.Add(New SqlClient.SqlParameter("bankid", Me.cmbBankAccount.SelectedItem.RecordID))
        End If

        If Me.cmbCompany.SelectedItem.companyID > 0 Then 'Just use the company id as an identifier because may not be unique.
            strQuery.Append("AND PaymentInfo.clientID IN (SELECT clientID FROM clientInfo WITH (NOLOCK) WHERE clientInfo.companyID = @companyID) ")
            Parameters.Add(New SqlClient.SqlParameter("companyid", Me.cmbCompany.SelectedItem.companyID))
        End If

        ' The range runs from 00:00 on the From date to 23:59:00 on the To date, ignoring the
        ' pickers' times; BETWEEN includes both ends.
        strQuery.Append("AND paymentInfo.payDate BETWEEN @beginDate AND @endDate ")
        Parameters.Add(New SqlClient.SqlParameter("beginDate", New Date(dtpFromDate.Value.Year, dtpFromDate.Value.Month, dtpFromDate.Value.Day, 0, 0, 0)))
        Parameters.Add(New SqlClient.SqlParameter("endDate", New Date(dtpToDate.Value.Year, dtpToDate.Value.Month, dtpToDate.Value.Day, 23, 59, 0)))

        strQuery.Append("ORDER BY paymentInfo.payDate")

        ' The rest of the form reads grid cells by these column names; Processed is the first
        ' column, the tick box that Cells(0) refers to.
        Dim tbl As New DataTable("ProcessingPayments")

        tbl.Columns.Add(New DataColumn("Processed", GetType(Boolean)))
        tbl.Columns.Add(New DataColumn("Date", GetType(Date)))
        tbl.Columns.Add(New DataColumn("PaymentID", GetType(Integer)))
        tbl.Columns.Add(New DataColumn("Company", GetType(String)))
        tbl.Columns.Add(New DataColumn("Insured", GetType(String)))
        tbl.Columns.Add(New DataColumn("Policy", GetType(String)))
        tbl.Columns.Add(New DataColumn("PaymentType", GetType(String)))
        tbl.Columns.Add(New DataColumn("Bank", GetType(String)))
        tbl.Columns.Add(New DataColumn("Amount", GetType(Double)))
        tbl.Columns.Add(New DataColumn("Adjustment", GetType(Double)))
        tbl.Columns.Add(New DataColumn("ClientID", GetType(Integer)))
        tbl.Columns.Add(New DataColumn("BankID", GetType(Integer)))
        tbl.Columns.Add(New DataColumn("PaymentMemo", GetType(String)))
        tbl.Columns.Add(New DataColumn("CheckSweep", GetType(String)))

        Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, strQuery.ToString, Parameters.ToArray)

            Dim newRow As DataRow = Nothing
            Dim newRowCompany As Company = Nothing
            If dr.HasRows Then
                While dr.Read
                    newRow = tbl.NewRow

                    ' Every row starts unticked with a zero adjustment; adjustments are entered in
                    ' the grid.
                    newRow("Processed") = False
                    newRow("Date") = DataConvert.ToDateTime(dr("payDate"), New Date(1900, 1, 1))
                    newRow("PaymentID") = DataConvert.ToInt32(dr("paymentID"), 0)

                    ' Company name and C/S flag come from the cached company; an unknown company
                    ' shows N/A and leaves CheckSweep empty.
                    newRowCompany = gCache.Companies.GetCompany(DataConvert.ToInt32(dr("CompanyID"), 0))
                    If newRowCompany Is Nothing Then
                        newRow("Company") = "N/A"
                    Else
                        newRow("Company") = newRowCompany.coName
                        If newRowCompany.PaymentMethodIsCheck Then
                            newRow("CheckSweep") = "C"
                        Else
                            newRow("CheckSweep") = "S"
                        End If
                    End If

                    newRow("Insured") = DataConvert.ToString(dr("applicantName"), "N/A")
                    newRow("Policy") = DataConvert.ToString(dr("policyNum"), "N/A")
                    newRow("PaymentType") = DataConvert.ToString(dr("payType"), "N/A")

                    ' The bank name is found by matching BankID in the loaded bank accounts; an
                    ' unknown bank leaves the Bank cell empty.
                    Dim Bank = From a As BankAccount In _BankAccounts
                               Where a.RecordID = DataConvert.ToInt32(dr("BankID"), 0)

                    If Bank.Count > 0 Then
                        newRow("Bank") = Bank.ElementAtOrDefault(0).Name
                    End If

                    newRow("Amount") = DataConvert.ToDouble(dr("payAmount"), 0)
                    newRow("Adjustment") = 0
                    ' A payment without a client gets -1, which OpenPolicyFromPayment rejects.
                    newRow("ClientID") = DataConvert.ToDouble(dr("clientID"), -1)
                    newRow("BankID") = DataConvert.ToDouble(dr("BankID"), 0)
                    newRow("PaymentMemo") = DataConvert.ToString(dr("payNotes"), String.Empty)

                    tbl.Rows.Add(newRow)
                End While
            End If

        End Using
        'Clear the rows; binding them as well was loading the grid twice and slowing it down.
        rgvPayments.Rows.Clear()
        'Load the new payments 
        rgvPayments.MasterGridViewTemplate.LoadFrom(tbl.CreateDataReader)
        'Show the grid
        rgvPayments.Visible = True
        'We need to make sure that everything is unselected by default.  RadGrid automatically caches
        'the last selection, even if the data has changes.  Therefor we simply unselect everything on
        'each refresh
        UnselectAll()
        'Enable the options panel since we have the grid loaded
        SplitContainer1.Panel2.Enabled = True

    End Sub

    ''' <summary>
    ''' Displays the withdrawal panel and fills the necessary boxes.
    ''' </summary>
    Private Sub ShowCombinedWithdrawalPanel()

        ' Moves the panel back on screen and fills its fields from the ticked rows before Go is
        ' pressed.
        pnlCombineWithdrawalOptions.Visible = True
        pnlCombineWithdrawalOptions.Location = _VisibleLocation
        pnlCombineWithdrawalOptions.Dock = DockStyle.Fill

        SetErrorText(cmbCombinedBankAccount, String.Empty, MessageType.Warning)
        SetErrorText(cmbCombinedPaymentType, String.Empty, MessageType.Warning)
        SetErrorText(txtCombinedPayee, String.Empty, MessageType.Warning)

        ' The first ticked row's bank is preselected; a later ticked row from another bank adds a
        ' warning and stops the scan. Warnings do not disable Go, so a mixed selection can still
        ' be posted to the chosen bank.
        Dim ForcedBankID As Integer = -1

        For Each row As GridViewDataRowInfo In rgvPayments.Rows
            If CBool(row.Cells("Processed").Value) Then
                If row.Cells("BankID").Value <> ForcedBankID Then
                    If ForcedBankID < 0 Then

                        ForcedBankID = row.Cells("BankID").Value
                        Dim Bank = From a As BankAccount In _BankAccounts
                                   Where a.RecordID = ForcedBankID
                        If Bank.Count > 0 Then
                            cmbCombinedBankAccount.SelectedItem = Bank.ElementAtOrDefault(0)

                        End If
                    Else
                        If ForcedBankID <> row.Cells("BankID").Value Then
                            SetErrorText(cmbCombinedBankAccount, "You have selected multiple payments deposited in different bank accounts.", MessageType.Warning)
                            Exit For
                        End If
                    End If
                End If
            End If
        Next

        ' Payment type follows the same rule as the bank: the first non-empty value fills the box
        ' and a differing later value only warns. Example: ticked types A, A, B leave A in the box
        ' and warn at B.
        Dim strType As String = String.Empty

        For Each row As GridViewDataRowInfo In rgvPayments.Rows
            If CBool(row.Cells("Processed").Value) Then
                If DataConvert.ToString(row.Cells("PaymentType").Value, String.Empty).Length > 0 Then
                    If strType.Length > 0 Then
                        If strType <> row.Cells("PaymentType").Value Then
                            SetErrorText(cmbCombinedPaymentType, "You have selected multiple payments with different accounts.", MessageType.Warning)
                            Exit For
                        End If
                    End If

                    strType = row.Cells("PaymentType").Value
                    cmbCombinedPaymentType.Text = strType
                End If

            End If
        Next

        ' The payee is set the same way from the ticked rows' company names, warning when they
        ' differ.
        Dim strCompany As String = String.Empty

        For Each row As GridViewDataRowInfo In rgvPayments.Rows
            If CBool(row.Cells("Processed").Value) Then
                If DataConvert.ToString(row.Cells("Company").Value, String.Empty).Length > 0 Then
                    If strCompany.Length > 0 Then
                        If strCompany <> row.Cells("Company").Value Then
                            SetErrorText(txtCombinedPayee, "You have selected multiple payments with different companies.", MessageType.Warning)
                            Exit For
                        End If
                    End If

                    strCompany = row.Cells("Company").Value
                    txtCombinedPayee.Text = strCompany

                End If

            End If
        Next

        ' While the panel is open the individual post links are disabled;
        ' HideCombinedWithdrawalPanel enables them again.
        lnkPostChecks.Enabled = False
        lnkPostSweep.Enabled = False


    End Sub

    ''' <summary>
    ''' Parks the panel off screen, clears only the bank warning along with the memo and payee, and
    ''' re-enables the individual post links; the other warnings are cleared the next time the panel
    ''' is shown.
    ''' </summary>
    Private Sub HideCombinedWithdrawalPanel()
        pnlCombineWithdrawalOptions.Dock = DockStyle.None
        pnlCombineWithdrawalOptions.Location = _HiddenLocation
        pnlCombineWithdrawalOptions.Visible = False
        SetErrorText(cmbCombinedBankAccount, String.Empty, MessageType.Warning)

        lnkPostChecks.Enabled = True
        lnkPostSweep.Enabled = True
        txtCombinedMemo.Text = String.Empty
        txtCombinedPayee.Text = String.Empty
    End Sub

End Class
