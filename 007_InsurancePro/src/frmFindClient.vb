' Implements a client search form: the user fills in filter fields, and a search runs a stored
' procedure and shows the matching policies in a grouped list view. A double-click, the Select
' button or Enter on a row opens the policy screen for that row's client ID. CreateSearchQuery
' turns the filter controls into SQL parameters, UpdateListViewPage runs the query and fills the
' list, and GetSearchFields builds a matching text for the audit log. The form's size, the
' grouping checkbox and the last name filter are saved in My.Settings. The loadingForm flag keeps
' the initial setup in Load from overwriting those saved values.
Imports System.Data.SqlClient
Imports SqlHelper
Imports System.Math

Friend Class frmFindClient
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Placeholder text shown in gray in the phone box while it is empty; the search and audit code
    ''' compare against it so the placeholder is never sent as a phone number.
    ''' </summary>
    Dim HomePhoneMessage As String = "Last 4 digits or entire number"
    ''' <summary>
    ''' Stays True until the end of Load, so change handlers that save settings ignore the values
    ''' that Load itself assigns.
    ''' </summary>
    Dim loadingForm As Boolean = True
    ''' <summary>
    ''' Filled by the Enter key handler when the formatted phone text is 13 characters long.
    ''' </summary>
    Dim altPhoneNum As String = String.Empty

#Region "Control Events"

    ''' <summary>
    ''' Applies the saved size each time the form is activated, not only on the first load.
    ''' </summary>
    Private Sub frmFindClient_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Size = My.Settings.FindClient_Size
    End Sub

    Private Sub frmFindClient_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Attached by SetKeyPressEventHandler to most input controls, so Enter anywhere on the form
    ''' runs a search. The list view is the exception: there Enter opens the selected row.
    ''' </summary>
    Private Sub frmFindClient_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 13
                ' Compares control types, so Enter in any control of the list view's type is
                ' treated as a row selection rather than a search.
                If eventSender.GetType Is lvFind.GetType Then
                    btnSelect_Click(eventSender, New System.EventArgs())
                    eventArgs.Handled = True
                Else
                    ' The phone box is reformatted before searching unless it still holds the
                    ' placeholder; a 13-character result gets a space inserted at index 5, making
                    ' it 14 characters.
                    If txtPhone.Text <> HomePhoneMessage Then
                        txtPhone.Text = FormatPhoneField(txtPhone.Text)
                        If txtPhone.Text.Length = 13 Then
                            altPhoneNum = txtPhone.Text.Insert(5, " ")
                        End If
                    End If
                    UpdateListViewPage()
                    eventArgs.Handled = True
                End If
                Exit Sub
            ' Key character zero is swallowed through the EventExitSub label; every other key
            ' passes through unhandled.
            Case 0
                GoTo EventExitSub
        End Select

        Exit Sub
EventExitSub:
        eventArgs.Handled = True

    End Sub

    ''' <summary>
    ''' Walks the control tree recursively. Labels, link labels and buttons are skipped together
    ''' with any children they have. Containers such as panels, group boxes and split containers are
    ''' searched but get no handler themselves. txtCompany is left out because txtCompany_KeyDown
    ''' already runs the search on Enter, so a KeyPress handler there would run it twice.
    ''' </summary>
    Private Sub SetKeyPressEventHandler(ByVal ctrl As System.Windows.Forms.Control) 'This sub assigns a KeyPress event to each control 
        For Each ctl As System.Windows.Forms.Control In ctrl.Controls 'on the current form. This eliminates the need to go into 
            If ctl.GetType Is GetType(System.Windows.Forms.Label) Then
            ElseIf ctl.GetType Is GetType(System.Windows.Forms.LinkLabel) Then 'every single text box on every form to add the event.
            ElseIf ctl.GetType Is GetType(Button) Then
            Else
                If ctl.Controls.Count > 0 Then SetKeyPressEventHandler(ctl)

                If ctl.GetType Is GetType(System.Windows.Forms.Panel) Then
                ElseIf ctl.GetType Is GetType(System.Windows.Forms.GroupBox) Then
                ElseIf ctl.GetType Is GetType(System.Windows.Forms.SplitterPanel) Then
                ElseIf ctl.GetType Is GetType(System.Windows.Forms.SplitContainer) Then
                ElseIf ctl.GetType Is GetType(iFormControls.iFormPanel) Then
                ElseIf ctl.GetType Is GetType(iFormControls.iFormLoadingLoop) Then
                ElseIf ctl.Equals(txtCompany) Then
                Else
                    AddHandler ctl.KeyPress, AddressOf frmFindClient_KeyPress
                End If

            End If
        Next ctl
    End Sub

    Private Sub frmFindClient_Load(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The loading animation stays hidden until a search starts.
        waitLoop.Hide()

        ' find form id
        topForm = frmEnum.FindClient
        ' The handlers are attached before any defaults are set, so they cover every input control
        ' from the first keystroke.
        Call SetKeyPressEventHandler(Me)

        Me.Size = My.Settings.FindClient_Size

        Me.Location = RPT_FORM_LOC

        chkGroup.Checked = My.Settings.FindGroup
        lblMsg.Text = String.Empty

        lvFind.Show()

        lvFind.LabelEdit = False

        ' All policy statuses start checked. This happens before the ItemCheck handler is attached
        ' at the end of Load, so the all-or-none cascade does not run here.
        For x As Integer = 0 To chklbPolicyStatus.Items.Count - 1
            chklbPolicyStatus.SetItemChecked(x, True)
        Next

        cboSort.SelectedIndex = 0
        txtEndDate.Value = LocalTime.Date
        ' Goes through OLE Automation dates, where one unit is one day, so the start date is 30
        ' days before today: with an end date of the 31st, the start date is the 1st of the same
        ' month.
        txtStartDate.Value = DateTime.FromOADate(LocalTime.Date.ToOADate - 30)

        ' Builds the policy type list from the distinct values in clientInfo, with "All" added
        ' first as the no-filter entry that CreateSearchQuery checks for.
        Using dtrdata As SqlDataReader = ExecuteReader(Setup.ServerConfig.ConnectionString, Data.CommandType.Text, "SELECT DISTINCT policyType FROM clientInfo WITH (nolock)")
            cboType.Items.Clear()
            cboType.Items.Add("All")
            Do While dtrdata.Read
                cboType.Items.Add(dtrdata.Item("policyType").ToString)
            Loop
        End Using

        'this needs to be set after cbotype loads;
        cboType.Text = "All"

        'common default. Change the name filter type to whatever was last set in settings
        If cboNameFilterType.Items.Contains(My.Settings.FindClientLastUsedNameFilter) Then
            ' Restores the last used name filter only when the combo still contains it; otherwise,
            ' or if the assignment fails, the first entry is used.
            Try
                cboNameFilterType.SelectedItem = My.Settings.FindClientLastUsedNameFilter
            Catch
                cboNameFilterType.SelectedIndex = 0
            End Try
        Else
            cboNameFilterType.SelectedIndex = 0
        End If

        cboAgencyLocation.Items.Clear()

        ' Any error while filling locations is ignored here; the empty-list check below then
        ' refreshes the agents cache and fills the list once more.
        Try
            gCache.FillLocationComboBox(UserOptions.RestrictAgentSingleLocation, currentLogin.RecordID, True, cboAgencyLocation)
        Catch ex As Exception

        End Try

        'forget initializing every time, this only needs to be done once
        'but we may decide to set this up as a user option
        If cboAgencyLocation.Items.Count < 1 Then
            gCache.RefreshAgentsCache()
            gCache.FillLocationComboBox(UserOptions.RestrictAgentSingleLocation, currentLogin.RecordID, True, cboAgencyLocation)
        End If

        'Create AutoComplete for Company Textbox
        txtCompany.AutoCompleteSource = AutoCompleteSource.CustomSource
        Dim myAutoCompleteList As New AutoCompleteStringCollection()
        ' Only companies not marked deleted are offered as autocomplete suggestions for the
        ' company box.
        For Each c As Company In gCache.Companies.Where(Function(ui) ui.Deleted = False)
            myAutoCompleteList.Add(c.coName)
        Next
        txtCompany.AutoCompleteCustomSource = myAutoCompleteList

        ' Puts the gray placeholder into the phone box before the user first sees it.
        SetTxtPhoneBlank()

        'set this so combobox's persist on change
        loadingForm = False
        ' The ItemCheck handler is attached only after the initial check states are set, and
        ' loadingForm is cleared just before it, so only user changes from here on are saved or
        ' cascaded.
        AddHandler chklbPolicyStatus.ItemCheck, AddressOf PolicyStatusCheckChanging
        txtClientName.Focus()
        ' Sets the default phone filter; CreateSearchQuery uses it to pick the cell, home or work
        ' phone parameter.
        cboPhoneFilter.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The main menu is shown again only when no customer is being viewed.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        If Not viewingCustomer Then
            frmMainMenu.Show()
        End If

    End Sub

    ''' <summary>
    ''' Writes an audit entry describing which filters were used, then runs the search; the list
    ''' stays hidden until UpdateListViewPage shows it again.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSearch.Click
        waitLoop.Hide()
        lvFind.Hide()
        lblMsg.Text = String.Empty
        WriteAlfAudit("FindClient", "FindClient Search button Click", GetSearchFields())
        UpdateListViewPage()
    End Sub

    Private Sub btnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSelect.Click

        ' Refuses to continue when the list is hidden (during a search) or has no selected row.
        If Not lvFind.Visible OrElse lvFind.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a client first!", "No Record Selected", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            WriteAlfAudit("FindClient", "Select Client button Search Click", "Client Selected")
            Dim newPolicy As Boolean = False
            ' The row's Tag holds the clientID column set in UpdateListViewPage; only the first
            ' selected row is used.
            Dim selectedID As Integer = CInt(lvFind.SelectedItems(0).Tag)
            OpenPolicyScreen(newPolicy, selectedID)
        End If


    End Sub

    ''' <summary>
    ''' A double-click takes the same path as the Select button.
    ''' </summary>
    Private Sub lvFind_DoubleClick(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles lvFind.DoubleClick
        btnSelect_Click(btnSelect, New System.EventArgs())
    End Sub


#End Region

#Region "Methods"

    ''' <summary>
    ''' Sorts with the current order, then flips the Ascending bit of the order: None becomes
    ''' Ascending and Ascending becomes None.
    ''' </summary>
    Public Sub SortListView(ByVal lvw As System.Windows.Forms.ListView, ByVal colHdr As System.Windows.Forms.ColumnHeader)

        lvw.Sort()
        lvw.Sorting = lvw.Sorting Xor System.Windows.Forms.SortOrder.Ascending


    End Sub

    ''' <summary>
    ''' Runs the search and rebuilds the list. Fixed column widths are set first, the list is hidden
    ''' and cleared, and then the stored procedure results are read one row at a time. When grouping
    ''' is on, a new group starts each time the sort key changes. Afterwards every column is
    ''' auto-sized, the record count is shown and the first row is selected.
    ''' </summary>
    Public Sub UpdateListViewPage()

        Dim SortName As String = String.Empty

        'create listview
        dim sortLvColumn as Short
        lvFind.Columns(0).Width = 70
        lvFind.Columns(1).Width = 70
        lvFind.Columns(2).Width = 120
        lvFind.Columns(3).Width = 80
        lvFind.Columns(4).Width = 90
        lvFind.Columns(5).Width = 80
        lvFind.Columns(6).Width = 80
        lvFind.Columns(7).Width = 70
        lvFind.Columns(8).Width = 55
        lvFind.Columns(9).Width = 100

        ' Lets pending window messages be handled before the loading form appears and the query
        ' blocks the UI thread.
        Application.DoEvents()

        frmLoading.Show()

        Dim lvItem As ListViewItem

        Dim sortBy As String = String.Empty
        Dim sortString As String = String.Empty
        ' Holds the current group so that every following row can join it until the sort key
        ' changes.
        Dim lvGroup As New ListViewGroup

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        waitLoop.Show()
        lvFind.Hide()
        lvFind.Items.Clear()
        lvFind.Groups.Clear()

        ' Only the parameter list is used; the call always runs the stored procedure
        ' stpSearchForPolicy.
        Dim SQL As SQLQueryAndParms = CreateSearchQuery()

        'REMINDER: If you change what's selected, then change it in the ListViewItem creation below

        Using dtrSearch As SqlDataReader = ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.StoredProcedure, "stpSearchForPolicy", SQL.SQLParms.ToArray)
            Do While dtrSearch.Read

                ' For the Last Name sort, the display key is taken from the first non-blank source
                ' in this order: fname1; then searchName, unless it is only a comma; then
                ' businessName; then applicantName. Every other sort uses applicantName.
                If cboSort.Text = "Last Name" Then
                    If Not IsDBNull(dtrSearch.Item("fname1")) AndAlso 
                        dtrSearch.Item("fname1").ToString.Trim <> String.Empty Then
                        SortName = DataConvert.ToString(dtrSearch.Item("fname1"))
                    ElseIf Not IsDBNull(dtrSearch.Item("searchName")) AndAlso
                        dtrSearch.Item("searchName").ToString.Trim <> String.Empty AndAlso
                        dtrSearch.Item("searchName").ToString.Trim <> "," Then
                        SortName = DataConvert.ToString(dtrSearch.Item("searchName"))
                    ElseIf Not IsDBNull(dtrSearch.Item("businessName")) And dtrSearch.Item("businessName").ToString.Trim <> String.Empty Then
                        SortName = DataConvert.ToString(dtrSearch.Item("businessName"))
                    Else
                        If Not IsDBNull(dtrSearch.Item("applicantName")) Then _
                            SortName = DataConvert.ToString(dtrSearch.Item("applicantName"))
                    End If
                Else
                    SortName = DataConvert.ToString(dtrSearch.Item("applicantName"))
                End If

                ' Grouping relies on the rows arriving already ordered by the chosen sort, which
                ' is passed to the procedure as SortOption. Rows with keys "Auto", "AUTO", "Home"
                ' give two groups, because the comparison ignores case. A key that comes back
                ' after a different one opens a second group with the same header.
                If chkGroup.Checked Then
                    Select Case cboSort.Text
                        Case "Client Name"
                            sortString = SortName.Trim
                            sortLvColumn = ListViewSubItem.ClientName
                        Case "Last Name"
                            sortString = SortName.Trim
                            sortLvColumn = ListViewSubItem.ClientName
                        Case "Effective Date"
                            ' Effective-date groups use a two-digit-year date so that each date
                            ' becomes its own group header.
                            sortString = ToDisplayDate(DataConvert.ToString(dtrSearch.Item("policyEffDate")), "MM/dd/yy")
                            sortLvColumn = ListViewSubItem.EffectiveDate
                        Case "Policy Type"
                            sortString = DataConvert.ToString(dtrSearch.Item("policyType")).Trim
                            sortLvColumn = ListViewSubItem.PolicyType
                        Case "File Number"
                            sortString = DataConvert.ToString(dtrSearch.Item("fileNum")).Trim
                            sortLvColumn = ListViewSubItem.FileNumber
                        Case "Company"
                            sortString = DataConvert.ToString(dtrSearch.Item("coName")).Trim
                            sortLvColumn = ListViewSubItem.Company
                    End Select

                    'add group header if necessary
                    If sortBy = String.Empty OrElse sortBy.ToUpper <> sortString.ToUpper Then
                        lvGroup = lvFind.Groups.Add(sortString, sortString)
                        sortBy = sortString
                    End If
                End If

                ' Column order: effective date, expiration date, applicant name in proper case,
                ' policy type, company, agent, policy number, quote status, file number, home
                ' phone. Changing the selected columns in the procedure means changing these lines
                ' as well.
                lvItem = New ListViewItem()

                lvItem.Text = ToDisplayDate(dtrSearch.Item("policyEffDate").ToString, "MM/dd/yyyy")
                lvItem.SubItems.Add(ToDisplayDate(dtrSearch.Item("policyExpDate").ToString, "MM/dd/yyyy"))
                lvItem.SubItems.Add(StrConv(DataConvert.ToString(dtrSearch.Item("applicantname")), vbProperCase))
                lvItem.SubItems.Add(DataConvert.ToString(dtrSearch.Item("policyType")))
                lvItem.SubItems.Add(DataConvert.ToString(dtrSearch.Item("coName")))
                lvItem.SubItems.Add(DataConvert.ToString(dtrSearch.Item("agentName")))
                lvItem.SubItems.Add(DataConvert.ToString(dtrSearch.Item("policyNum")))
                lvItem.SubItems.Add(DataConvert.ToString(dtrSearch.Item("quoteStatus")))
                lvItem.SubItems.Add(DataConvert.ToString(dtrSearch.Item("fileNum")))
                lvItem.SubItems.Add(DataConvert.ToString(dtrSearch.Item("homePhone")))
                ' btnSelect_Click reads this value back with CInt.
                lvItem.Tag = dtrSearch.Item("clientID")

                lvFind.Items.Add(lvItem)

                ' The group is assigned after the item is added to the list view.
                If chkGroup.Checked Then
                    lvItem.Group = lvGroup
                End If

            Loop
        End Using

        ' sortLvColumn holds the column chosen for the last row read.
        If chkGroup.Checked Then
            lvFind.Columns(sortLvColumn).Width = 0
        End If

        lblMsg.Text = String.Format("Total Records: {0}.", lvFind.Items.Count)

        'sizes the columns to widest item or to the column heading, whichever is wider.
        For Each c In lvFind.Columns
            ' A width of -2 sizes each column to the wider of its header and its longest item.
            c.Width = -2
        Next

        lvFind.Show()

        waitLoop.Hide()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        frmLoading.Close()

        'we want the first item to be selected, so hitting enter always selects the first item
        If lvFind.Items.Count > 0 Then
            lvFind.Items.Item(0).Selected = True
            lvFind.Focus()
        End If

    End Sub

    Private Sub chkGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGroup.CheckedChanged
        ' Skipped during Load so that restoring the saved value does not write it back.
        If loadingForm Then Exit Sub
        My.Settings.FindGroup = chkGroup.Checked
    End Sub

    Private Sub frmFindClient_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        ' Only a normal-state size is saved, so closing a maximized or minimized window does not
        ' store that size.
        Select Case Me.WindowState
            Case FormWindowState.Normal
                My.Settings.FindClient_Size = Me.Size
                My.Settings.Save()
            Case Else
        End Select
    End Sub

    Private Sub lnkHidShow_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHideShow.LinkClicked
        ' The link text itself records the current state; any other text leaves the panel
        ' unchanged.
        Select Case lnkHideShow.Text
            Case "Hide Search Parameters"
                splitTop.Panel1Collapsed = True
                lnkHideShow.Text = "Show Search Parameters"
            Case "Show Search Parameters"
                splitTop.Panel1Collapsed = False
                lnkHideShow.Text = "Hide Search Parameters"
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Item 0 acts as the "all" entry. Checking or unchecking it sets every item to the same state,
    ''' and unchecking any other item unchecks item 0. Checking the last remaining item does not
    ''' check item 0 again. The handler is detached while it works, because SetItemCheckState raises
    ''' ItemCheck again and would otherwise recurse.
    ''' </summary>
    Private Sub PolicyStatusCheckChanging(sender As Object, e As System.Windows.Forms.ItemCheckEventArgs)
        RemoveHandler chklbPolicyStatus.ItemCheck, AddressOf PolicyStatusCheckChanging
        If e.Index = 0 Then
            ' e.NewValue is the state item 0 is about to take; the loop sets item 0 as well, and
            ' the pending value is applied after the handler returns.
            If e.NewValue = CheckState.Checked Then
                For x As Integer = 0 To chklbPolicyStatus.Items.Count - 1
                    chklbPolicyStatus.SetItemCheckState(x, CheckState.Checked)
                Next
            Else
                For x As Integer = 0 To chklbPolicyStatus.Items.Count - 1
                    chklbPolicyStatus.SetItemCheckState(x, CheckState.Unchecked)
                Next
            End If
        Else
            If e.NewValue = CheckState.Unchecked Then
                chklbPolicyStatus.SetItemCheckState(0, CheckState.Unchecked)
            End If

        End If

        AddHandler chklbPolicyStatus.ItemCheck, AddressOf PolicyStatusCheckChanging
    End Sub

    ''' <summary>
    ''' Adds a parameter only for the filters in use, so blank text boxes, "All" combos and the
    ''' phone placeholder send nothing. AllStatus and SortOption are always added. The returned
    ''' object has only its parameter list filled in.
    ''' </summary>
    Private Function CreateSearchQuery() As SQLQueryAndParms

        Dim SQL As String = String.Empty
        Dim hasLocations As Boolean = False
        Dim SQLParms As New List(Of SqlParameter)

        If chkRestrictMaxResults.Checked Then
            ' Sent only while the restrict box is checked; chkRestrictMaxResults_CheckedChanged
            ' warns when it is unchecked.
            SQLParms.Add(New SqlParameter("MaxResults", nudMaxResults.Value))
        End If

        If cboNameFilterType.Text <> String.Empty Then
            ' The name match type is sent whenever the combo has text, even if no name was typed.
            SQLParms.Add(New SqlParameter("NameSearchType", cboNameFilterType.Text.Trim))
        End If

        If txtClientName.Text = String.Empty Then
        Else
            ' The name is sent untrimmed, unlike the other text filters.
            SQLParms.Add(New SqlParameter("Name", txtClientName.Text))
        End If

        If Not String.IsNullOrEmpty(txtPolicy.Text) Then
            SQLParms.Add(New SqlParameter("PolicyNumber", txtPolicy.Text.Trim))
        End If

        If String.IsNullOrEmpty(txtPhone.Text) OrElse txtPhone.Text = HomePhoneMessage Then
        Else
            ' The chosen phone type decides the parameter name; a selection other than Cell, Home
            ' or Work sends no phone filter.
            Select Case cboPhoneFilter.SelectedItem
                Case "Cell"
                    SQLParms.Add(New SqlParameter("Cellphone", txtPhone.Text.Trim))
                Case "Home"
                    SQLParms.Add(New SqlParameter("homephone", txtPhone.Text.Trim))
                Case "Work"
                    SQLParms.Add(New SqlParameter("workphone", txtPhone.Text.Trim))
            End Select

        End If

        If Not String.IsNullOrEmpty(txtDLNumber.Text) Then
            SQLParms.Add(New SqlParameter("DLNumber", txtDLNumber.Text.Trim))
        End If

        If Not String.IsNullOrEmpty(txtCompany.Text) Then
            SQLParms.Add(New SqlParameter("Company", txtCompany.Text.Trim))
        End If

        If Not String.IsNullOrEmpty(txtClientAddress.Text) Then
            SQLParms.Add(New SqlParameter("Address", txtClientAddress.Text.Trim))
        End If

        If Not String.IsNullOrEmpty(txtFNum.Text) Then
            SQLParms.Add(New SqlParameter("FileNumber", txtFNum.Text.Trim))
        End If

        If cboType.Text <> "All" Then
            SQLParms.Add(New SqlParameter("PolicyType", cboType.Text.Trim))
        End If

        ' Two "all" checks apply: the combo text "All", and a selected location whose RecordID
        ' equals Agent.AllLocations.
        If cboAgencyLocation.Text <> "All" Then
            Dim cbiAgencyLoc As AgencyLocation = CType(cboAgencyLocation.SelectedItem, AgencyLocation)
            If cbiAgencyLoc.RecordID <> Agent.AllLocations Then
                Dim strLocationID As String = String.Empty
                ' Record ID 999 stands for the user's own locations: the IDs of all non-deleted
                ' assigned locations are joined with commas. For example, IDs 3 and 7 give "3,7,"
                ' and then "3,7" once the last character is removed.
                If cbiAgencyLoc.RecordID = 999 Then
                    ' step through per locations and add to clsAgentLocations
                    With New Text.StringBuilder
                        For Each c As AssignedLocations In currentLogin.locationids
                            If Not c.deleted Then
                                .Append(c.agencyId.ToString & ",")

                            End If

                        Next

                        ' this removes the extra comma at the end of the list of agencyIDs from the stringBuilder so the SQL works.
                        strLocationID = .Remove(.Length - 1, 1).ToString

                    End With
                Else
                    strLocationID = cbiAgencyLoc.RecordID.ToString
                End If

                SQLParms.Add(New SqlParameter("Locations", strLocationID))
            End If
        End If

        If chkDates.Checked Then
            ' The dates are sent as text covering whole days, from 00:00 on the start date to
            ' 23:59 on the end date, in the machine's short date format.
            SQLParms.Add(New SqlParameter("StartDate", String.Format("{0} 00:00", txtStartDate.Value.ToShortDateString())))
            SQLParms.Add(New SqlParameter("enddate", String.Format("{0} 23:59", txtEndDate.Value.ToShortDateString())))
        End If

        ' Once item 0 is checked, at least one item is checked, so the count test is always true
        ' here. The individual status flags below are still added when AllStatus is 1.
        If chklbPolicyStatus.GetItemCheckState(0) = CheckState.Checked AndAlso chklbPolicyStatus.CheckedItems.Count <> 0 Then
            SQLParms.Add(New SqlParameter("AllStatus", 1))
        Else
            SQLParms.Add(New SqlParameter("AllStatus", 0))
        End If

        ' Items 1 to 5 are read by position as Active, Cancelled, Expired, Prospect and Quote, so
        ' the list's item order must match these lines.
        If chklbPolicyStatus.GetItemCheckState(1) = CheckState.Checked Then
            SQLParms.Add(New SqlParameter("Active", 1))
        End If

        If chklbPolicyStatus.GetItemCheckState(2) = CheckState.Checked Then
            SQLParms.Add(New SqlParameter("Cancelled", 1))
        End If

        If chklbPolicyStatus.GetItemCheckState(3) = CheckState.Checked Then
            SQLParms.Add(New SqlParameter("Expired", 1))
        End If

        If chklbPolicyStatus.GetItemCheckState(4) = CheckState.Checked Then
            SQLParms.Add(New SqlParameter("Prospect", 1))
        End If

        If chklbPolicyStatus.GetItemCheckState(5) = CheckState.Checked Then
            SQLParms.Add(New SqlParameter("Quote", 1))
        End If

        Dim SortOption As String = String.Empty
        ' Each sort text maps to the same string; any other text sends an empty SortOption.
        Select Case cboSort.Text
            Case "Client Name"
                SortOption = "Client Name"
            Case "Effective Date"
                SortOption = "Effective Date"
            Case "Policy Type"
                SortOption = "Policy Type"
            Case "File Number"
                SortOption = "File Number"
            Case "Company"
                SortOption = "Company"
            Case "Last Name"
                SortOption = "Last Name"
            Case Else
        End Select

        SQLParms.Add(New SqlParameter("SortOption", SortOption))

        Return New SQLQueryAndParms With {.SQLParms = SQLParms}

    End Function

    ''' <summary>
    ''' Builds a readable summary of the filters for the audit log. For the policy number, phone,
    ''' company, address and file number it records only that they were used, not their values;
    ''' filter types and the policy type are logged with their text.
    ''' </summary>
    Private Function GetSearchFields() As String
        Dim SearchString As New Text.StringBuilder
        If chkRestrictMaxResults.Checked Then
            SearchString.Append("restrict max result set to " + nudMaxResults.Value.ToString)
        End If

        ' The name match type is logged only when a name was actually typed.
        If cboNameFilterType.Text <> String.Empty AndAlso txtClientName.Text.Trim <> String.Empty Then
            SearchString.Append(" Name Search Type " + cboNameFilterType.Text.Trim)
        End If

        If Not String.IsNullOrEmpty(txtPolicy.Text) Then
            SearchString.Append(" PolicyNumber used in search")
        End If

        If String.IsNullOrEmpty(txtPhone.Text) OrElse txtPhone.Text = HomePhoneMessage Then
        Else
            Select Case cboPhoneFilter.SelectedItem
                Case "Cell"
                    SearchString.Append(" Cellphone search")
                Case "Home"
                    SearchString.Append(" home phone search")
                Case "Work"
                    SearchString.Append(" work phone search")
            End Select

        End If

        If Not String.IsNullOrEmpty(txtCompany.Text) Then
            SearchString.Append(" Company field search")
        End If

        If cboAddressFilterType.Text <> String.Empty Then
            SearchString.Append(" Address Search Type " + cboAddressFilterType.Text.Trim)
        End If

        If Not String.IsNullOrEmpty(txtClientAddress.Text) Then
            SearchString.Append(" Address search")
        End If

        If Not String.IsNullOrEmpty(txtFNum.Text) Then
            SearchString.Append(" FileNumber search")
        End If

        If cboType.Text <> "All" Then
            SearchString.Append(" PolicyType " + cboType.Text.Trim)
        End If

        If cboAgencyLocation.Text <> "All" Then
            SearchString.Append(" Specific location selected")
        End If

        If chkDates.Checked Then
            SearchString.Append(" Date Range used")
        End If

        ' Uses the same "all" test as CreateSearchQuery; individual statuses are listed only when
        ' "all" is not checked.
        If chklbPolicyStatus.GetItemCheckState(0) = CheckState.Checked AndAlso chklbPolicyStatus.CheckedItems.Count <> 0 Then
            SearchString.Append(" All statuses checked")
        Else
            If chklbPolicyStatus.GetItemCheckState(1) = CheckState.Checked Then
                SearchString.Append(" Active status selected")
            End If

            If chklbPolicyStatus.GetItemCheckState(2) = CheckState.Checked Then
                SearchString.Append(" Cancelled status selected")
            End If

            If chklbPolicyStatus.GetItemCheckState(3) = CheckState.Checked Then
                SearchString.Append(" Expired status selected")
            End If
            If chklbPolicyStatus.GetItemCheckState(4) = CheckState.Checked Then
                SearchString.Append(" Prospect status selected")
            End If

            If chklbPolicyStatus.GetItemCheckState(5) = CheckState.Checked Then
                SearchString.Append(" Quote status selected")
            End If
        End If

        Return SearchString.ToString
    End Function

    ''' <summary>
    ''' The max-results box stays editable only while the restriction is on; the warning text is set
    ''' when it is unchecked and cleared when it is checked.
    ''' </summary>
    Private Sub chkRestrictMaxResults_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkRestrictMaxResults.CheckedChanged
        Me.grpMaxResults.Enabled = chkRestrictMaxResults.Checked

        If Not chkRestrictMaxResults.Checked Then
            SetErrorText(chkRestrictMaxResults, "Unchecking this box may cause performance problems", MessageType.Warning)
        Else
            SetErrorText(chkRestrictMaxResults, String.Empty, MessageType.Warning)
        End If
    End Sub

    Private Sub chkDates_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDates.CheckedChanged
        Me.grpDates.Enabled = chkDates.Checked
    End Sub

    ''' <summary>
    ''' The company box is left out of the shared KeyPress wiring, so Enter is handled here instead;
    ''' e.Handled stops the key from reaching the autocomplete box.
    ''' </summary>
    Private Sub txtCompany_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCompany.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            UpdateListViewPage()
        End If
    End Sub

#End Region

    Private Sub cboNameFilterType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboNameFilterType.SelectedIndexChanged
        ' Saved immediately, but only for user changes after Load.
        If loadingForm Then Exit Sub
        My.Settings.FindClientLastUsedNameFilter = CStr(cboNameFilterType.SelectedItem)
        My.Settings.Save()
    End Sub

    Private Sub frmFindClient_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Focus is set again once the form is visible, after Load has finished.
        txtClientName.Focus()
    End Sub

    Private Sub txtPhone_Enter(sender As System.Object, e As System.EventArgs) Handles txtPhone.Enter
        ' Shows a tip explaining the last-digits phone search, then clears the placeholder so the
        ' user can type.
        SetErrorText(lblHomePhone, "Search the last part of the number by only typing in the last digits." + vbNewLine + "For example, type in 1234 to find all policies with home phone" + vbNewLine + "numbers that end with 1234.", MessageType.Tip)
        SetTxtPhoneEdit()
    End Sub

    Private Sub txtPhone_Leave(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtPhone.Leave
        SetErrorText(lblHomePhone, String.Empty, MessageType.Tip)
        ' A blank phone box gets the gray placeholder back; anything else is reformatted with
        ' FormatPhoneField.
        If txtPhone.Text.Trim = String.Empty Then
            SetTxtPhoneBlank()
        Else
            txtPhone.Text = FormatPhoneField(txtPhone.Text)
        End If
    End Sub

    Private Sub SetTxtPhoneBlank()
        txtPhone.Text = HomePhoneMessage
        txtPhone.ForeColor = Color.Gray
    End Sub

    Private Sub SetTxtPhoneEdit()
        ' Only the placeholder is cleared, so text the user typed earlier stays when the box is
        ' entered again.
        If txtPhone.Text = HomePhoneMessage Then
            txtPhone.Text = String.Empty
            txtPhone.ForeColor = Color.Black
        End If
    End Sub

End Class
