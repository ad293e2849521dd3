' Binds the policy form's detail editors to whichever driver, owner, household person or vehicle
' is selected in the matching list, and checks that a file number is not already used by another
' record. Each Change…Bindings method is a three-way routine driven by a pair of form flags. While
' its Changing flag is set, it clears every control's bindings and rebinds them to the selected
' object. While its Loading flag is set, it only clears that flag. Otherwise it rebuilds the list
' from the policy, sets Changing, and either calls itself or restores the old selection. Driver
' rebinding also refreshes the violations grid, and CheckFileNumber reports its outcome through a
' colored symbol label and tooltips.
Imports System.ComponentModel
Imports System.Collections.Specialized
Imports PRISATRO.IP.Service.Common.Contracts
Imports PRISATRO.IP.Service.BL.Common.Extensions
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database

Partial Public Class frmEditPolicy
    Inherits Form

#Region " data population methods "

    ''' <summary>
    ''' Works only on an AUPolicy; the DirectCast throws InvalidCastException for any other policy
    ''' type. The list position is used as the index into Drivers, so list entries must appear in
    ''' the same order as the drivers.
    ''' </summary>
    Private Sub ChangeDriverBindings()
        MainToolTip.SetToolTip(lstDrivers, lstDrivers.SelectedItem)
        ' Driver fields stay editable only while the policy reports at least one driver.
        pnlDriver.Enabled = DirectCast(PolicyHolder.Policy, AUPolicy).NumOfDrivers > 0
        If ChangingDrivers Then
            'unbind previous data source 
            txtDrvFirstName.DataBindings.Clear()
            txtDrvLastName.DataBindings.Clear()
            txtDrvSSN.DataBindings.Clear()
            dtpDrvDateOfBirth.DataBindings.Clear()

            txtDrvAge.DataBindings.Clear()
            cboDrvGender.DataBindings.Clear()
            'set gender to null to clear previous selection
            cboDrvGender.SelectedItem = Nothing
            cboDrvMarital.DataBindings.Clear()
            'set marital to null to clear previous selection
            cboDrvMarital.SelectedItem = Nothing
            cboDrvRelation.DataBindings.Clear()
            'set Relation to null to clear previous selection
            cboDrvRelation.SelectedItem = Nothing
            txtDrvDriverLicense.DataBindings.Clear()
            cboDrvStateLicensed.DataBindings.Clear()
            'set state licensed to null to clear previous selection
            cboDrvStateLicensed.SelectedItem = Nothing
            cboDrvYearsLicensed.DataBindings.Clear()
            'set years licensed to null to clear previous selection
            cboDrvYearsLicensed.SelectedItem = Nothing
            chkDrvExcluded.DataBindings.Clear()
            chkDrvSR22.DataBindings.Clear()
            txtDrvSR22CaseNumber.DataBindings.Clear()
            dtpDrvSR22Date.DataBindings.Clear()
            cboDrvSR22Reason.DataBindings.Clear()
            'set SR22 Reason to null to clear previous selection
            cboDrvSR22Reason.SelectedItem = Nothing
            cboDrvSR22State.DataBindings.Clear()
            'set SR22 state to null to clear previous selection
            cboDrvSR22State.SelectedItem = Nothing
            txtDrvCellPhone.DataBindings.Clear()
            txtDrvOccup.DataBindings.Clear()
            txtDrvOccIndustry.DataBindings.Clear()
            cboDrvEdLevel.DataBindings.Clear()
            'set ed level to null to clear previous selection
            cboDrvEdLevel.SelectedItem = Nothing

            ' The selected list position picks the driver object that all following bindings write
            ' into.
            Dim mdrv As AUDriver = DirectCast(PolicyHolder.Policy, AUPolicy).Drivers.Item(lstDrivers.SelectedIndex)
            'databind control to datasource
            txtDrvFirstName.DataBindings.Add(New Binding("Text", mdrv, "FirstName", False, DataSourceUpdateMode.OnPropertyChanged))
            txtDrvLastName.DataBindings.Add(New Binding("Text", mdrv, "LastName", False, DataSourceUpdateMode.OnPropertyChanged))
            txtDrvSSN.DataBindings.Add(New Binding("Text", mdrv, "SSN", False, DataSourceUpdateMode.OnValidation))
            ' With formatting enabled, a null DOB is shown as PRISATROConstants.InvalidDate. That
            ' value is what the check below looks for.
            dtpDrvDateOfBirth.DataBindings.Add(New Binding("Value", mdrv, "DOB", True, DataSourceUpdateMode.OnPropertyChanged, PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
            txtDrvAge.DataBindings.Add(New Binding("Text", mdrv, "Age", False, DataSourceUpdateMode.OnValidation))
            cboDrvGender.DataBindings.Add(New Binding("SelectedItem", mdrv, "Sex", False, DataSourceUpdateMode.OnValidation))
            cboDrvMarital.DataBindings.Add(New Binding("SelectedItem", mdrv, "Marital", False, DataSourceUpdateMode.OnValidation))
            cboDrvRelation.DataBindings.Add(New Binding("SelectedItem", mdrv, "Relation", False, DataSourceUpdateMode.OnValidation))
            txtDrvDriverLicense.DataBindings.Add(New Binding("Text", mdrv, "DrvLicenseNumber", False, DataSourceUpdateMode.OnValidation))
            cboDrvStateLicensed.DataBindings.Add(New Binding("SelectedValue", mdrv, "StateLicensed", False, DataSourceUpdateMode.OnPropertyChanged))
            cboDrvYearsLicensed.DataBindings.Add(New Binding("SelectedItem", mdrv, "LicensePeriod", False, DataSourceUpdateMode.OnValidation))
            ' A null Excluded or SR22 value shows as an unchecked box.
            chkDrvExcluded.DataBindings.Add(New Binding("Checked", mdrv, "Excluded", False, DataSourceUpdateMode.OnValidation, False))
            chkDrvSR22.DataBindings.Add(New Binding("Checked", mdrv, "SR22", False, DataSourceUpdateMode.OnValidation, False))
            txtDrvSR22CaseNumber.DataBindings.Add(New Binding("Text", mdrv, "SR22CaseNumber", False, DataSourceUpdateMode.OnValidation))
            dtpDrvSR22Date.DataBindings.Add(New Binding("Value", mdrv, "SR22Date", True, DataSourceUpdateMode.OnPropertyChanged, PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
            cboDrvSR22Reason.DataBindings.Add(New Binding("SelectedItem", mdrv, "SR22Reason", False, DataSourceUpdateMode.OnValidation))
            cboDrvSR22State.DataBindings.Add(New Binding("SelectedValue", mdrv, "SR22State", False, DataSourceUpdateMode.OnPropertyChanged))
            txtDrvCellPhone.DataBindings.Add(New Binding("Text", mdrv, "OtherCellPhone", False, DataSourceUpdateMode.OnValidation))
            txtDrvOccup.DataBindings.Add(New Binding("Text", mdrv, "Occup", False, DataSourceUpdateMode.OnValidation))
            txtDrvOccIndustry.DataBindings.Add(New Binding("Text", mdrv, "OccIndustry", False, DataSourceUpdateMode.OnValidation))
            cboDrvEdLevel.DataBindings.Add(New Binding("SelectedValue", mdrv, "EdLevel", False, DataSourceUpdateMode.OnPropertyChanged))

            ' A driver with no birth date gets a default of exactly 30 years before today's local
            ' date, so a date of day D in year Y becomes day D in year Y-30. Because this binding
            ' writes back on property change, the default is pushed into the driver's DOB.
            If dtpDrvDateOfBirth.Value = PRISATROConstants.InvalidDate Then
                dtpDrvDateOfBirth.Value = LocalTime.Date.AddYears(-30)
            End If

            ' The violations grid reads lstDrivers.SelectedIndex, so it must be refreshed here,
            ' after the selection it should follow is in place.
            ChangeViolationBindings()

            ' Resetting the flag sends the next call without flags into the refresh path instead
            ' of another rebind.
            ChangingDrivers = False
        ElseIf LoadingDrivers Then
            ' A call made while Loading is still set does no rebinding. It only consumes the flag
            ' set when the list was reloaded.
            LoadingDrivers = False
        Else
            ' Refresh path: remember the selected position, reload the names, then return to the
            ' same position. For example, with i = 2, if the reloaded list still selects 2 the
            ' method recurses and rebinds; otherwise it assigns 2 back to the list.
            Dim i As Integer = lstDrivers.SelectedIndex
            ' Setting Loading before replacing DataSource makes the pass that may follow the
            ' reload a no-op.
            LoadingDrivers = True
            lstDrivers.DataSource = DirectCast(PolicyHolder.Policy, AUPolicy).DriverNames()
            ChangingDrivers = True
            ' When the index has not moved, assigning it would change nothing, so the rebind is
            ' started directly.
            If i = lstDrivers.SelectedIndex Then
                ChangeDriverBindings()
            Else
                lstDrivers.SelectedIndex = i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owner entry 0 is always treated as Insured and entry 1 as the policy's OtherInsured. Any
    ''' policy that is not an HOPolicy is cast to MHPolicy, so other types throw
    ''' InvalidCastException.
    ''' </summary>
    Private Sub ChangeOwnerBindings()
        MainToolTip.SetToolTip(lstOwners, lstOwners.SelectedItem)
        If ChangingOwners Then
            'unbind previous data source 
            txtOwnFirstName.DataBindings.Clear()
            txtOwnLastName.DataBindings.Clear()
            txtOwnSSN.DataBindings.Clear()
            dtpOwnDateOfBirth.DataBindings.Clear()
            txtOwnAge.DataBindings.Clear()
            cboOwnGender.DataBindings.Clear()
            txtOwnDriverLicense.DataBindings.Clear()
            txtOwnCellPhone.DataBindings.Clear()
            txtOwnOccup.DataBindings.Clear()
            txtOwnOccIndustry.DataBindings.Clear()
            cboOwnEdLevel.DataBindings.Clear()
            'set ed level to null to clear previous selection
            cboOwnEdLevel.SelectedItem = Nothing

            ' The person chosen here is what every following owner binding edits.
            Dim mper As Person = Nothing
            If (lstOwners.SelectedIndex = 0) Then
                mper = Insured
                ' The cell phone caption depends on which owner is shown: "Secondary Cell Phone"
                ' for the insured, "Cell Phone" for the other insured.
                lblOtherCell.Text = "Secondary Cell Phone"
            Else
                lblOtherCell.Text = "Cell Phone"
                If TypeOf PolicyHolder.Policy Is HOPolicy Then
                    mper = DirectCast(PolicyHolder.Policy, HOPolicy).OtherInsured
                Else
                    mper = DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured
                End If
            End If

            'databind control to datasource
            txtOwnFirstName.DataBindings.Add(New Binding("Text", mper, "FirstName", False, DataSourceUpdateMode.OnPropertyChanged))
            txtOwnLastName.DataBindings.Add(New Binding("Text", mper, "LastName", False, DataSourceUpdateMode.OnPropertyChanged))
            txtOwnSSN.DataBindings.Add(New Binding("Text", mper, "SSN", False, DataSourceUpdateMode.OnValidation))
            dtpOwnDateOfBirth.DataBindings.Add(New Binding("Value", mper, "DOB", True, DataSourceUpdateMode.OnPropertyChanged,
                                                           PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
            txtOwnAge.DataBindings.Add(New Binding("Text", mper, "Age", False, DataSourceUpdateMode.OnValidation))
            cboOwnGender.DataBindings.Add(New Binding("Text", mper, "Sex", False, DataSourceUpdateMode.OnValidation))
            txtOwnDriverLicense.DataBindings.Add(New Binding("Text", mper, "DrvLicenseNumber", False, DataSourceUpdateMode.OnValidation))
            txtOwnCellPhone.DataBindings.Add(New Binding("Text", mper, "OtherCellPhone", False, DataSourceUpdateMode.OnValidation))
            txtOwnOccup.DataBindings.Add(New Binding("Text", mper, "Occup", False, DataSourceUpdateMode.OnValidation))
            txtOwnOccIndustry.DataBindings.Add(New Binding("Text", mper, "OccIndustry", False, DataSourceUpdateMode.OnValidation))
            cboOwnEdLevel.DataBindings.Add(New Binding("SelectedValue", mper, "EdLevel", False, DataSourceUpdateMode.OnPropertyChanged))

            ' Same 30-years-before-today default as the driver and person editors, written back
            ' through the OnPropertyChanged DOB binding.
            If dtpOwnDateOfBirth.Value = PRISATROConstants.InvalidDate Then
                dtpOwnDateOfBirth.Value = LocalTime.Date.AddYears(-30)
            End If

            ChangingOwners = False
        ElseIf LoadingOwners Then
            ' Builds entries of the form "1. " plus the insured's full name and "2. " plus the
            ' other insured's full name. The list's data source and selection are replaced only
            ' when a second owner qualifies; otherwise the list is left as it was and only the
            ' flag is cleared.
            Dim strCollection As New StringCollection
            If TypeOf PolicyHolder.Policy Is HOPolicy Then
                If Not DirectCast(PolicyHolder.Policy, HOPolicy).Insured.Deleted Then

                    strCollection.Add((1).ToString & ". " & DirectCast(PolicyHolder.Policy, HOPolicy).Insured.FullName)
                End If
                ' The other insured is listed only when not deleted and when their full name is
                ' not blank after trimming.
                If Not DirectCast(PolicyHolder.Policy, HOPolicy).OtherInsured.Deleted AndAlso
                        Not DirectCast(PolicyHolder.Policy, HOPolicy).OtherInsured.FullName.Trim = String.Empty Then
                    strCollection.Add(CStr((2).ToString & ". " & DirectCast(PolicyHolder.Policy, HOPolicy).OtherInsured.FullName))
                    lstOwners.DataSource = strCollection
                    lstOwners.SelectedIndex = 1
                End If

                LoadingOwners = False
            Else
                If Not DirectCast(PolicyHolder.Policy, MHPolicy).Insured.Deleted Then

                    strCollection.Add((1).ToString & ". " & DirectCast(PolicyHolder.Policy, MHPolicy).Insured.FullName)
                End If
                If Not DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured.Deleted AndAlso
                        Not DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured.FullName.Trim = String.Empty Then
                    strCollection.Add(CStr((2).ToString & ". " & DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured.FullName))
                    lstOwners.DataSource = strCollection
                    lstOwners.SelectedIndex = 1
                End If
                LoadingOwners = False
            End If
        Else
            ' Refresh path for owners, rebuilt from the current policy names.
            Dim i As Integer = lstOwners.SelectedIndex
            Dim strCollection As New StringCollection
            If TypeOf PolicyHolder.Policy Is HOPolicy Then

                ' These new Person objects are placeholders that the policy's own Insured and
                ' OtherInsured replace.
                Dim mOwner As New Person, mOtherOwner As New Person

                If Not DirectCast(PolicyHolder.Policy, HOPolicy).Insured.Deleted Then
                    mOwner = DirectCast(PolicyHolder.Policy, HOPolicy).Insured
                    strCollection.Add(1 & ". " & mOwner.FullName.Trim)
                End If

                mOtherOwner = DirectCast(PolicyHolder.Policy, HOPolicy).OtherInsured

                ' The second entry is also added when position 1 was selected, even if that name
                ' is still blank. This keeps index 1 present so the selection can be restored;
                ' with a blank name the entry reads "2. ".
                If mOtherOwner.FullName.Trim <> String.Empty Or i = 1 Then
                    strCollection.Add(2 & ". " & mOtherOwner.FullName.Trim)
                End If

                lstOwners.DataSource = strCollection
                lstOwners.SelectedIndex = i
            Else
                ' For MHPolicy, the list is rebuilt with both owners when the second was selected.
                ' Otherwise it holds only the insured and selects position 0.
                If lstOwners.SelectedIndex = 1 Then
                    If Not DirectCast(PolicyHolder.Policy, MHPolicy).Insured.Deleted Then
                        strCollection.Add((1).ToString & ". " & DirectCast(PolicyHolder.Policy, MHPolicy).Insured.FullName)
                    End If
                    If Not DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured.Deleted AndAlso
                                    Not DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured.FullName.Trim = String.Empty Then
                        strCollection.Add(CStr((2).ToString & ". " & DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured.FullName))
                        lstOwners.DataSource = strCollection
                        lstOwners.SelectedIndex = 1
                    End If
                Else
                    If Not DirectCast(PolicyHolder.Policy, MHPolicy).Insured.Deleted Then
                        strCollection.Add((1).ToString & ". " & DirectCast(PolicyHolder.Policy, MHPolicy).Insured.FullName)
                        lstOwners.DataSource = strCollection
                        lstOwners.SelectedIndex = 0
                    End If
                End If

            End If

            ' As in the other editors, either rebind now or restore the earlier position.
            ChangingOwners = True
            If i = lstOwners.SelectedIndex Then
                ChangeOwnerBindings()
            Else
                lstOwners.SelectedIndex = i
            End If
        End If

        ' The list only ever holds the insured and the other insured, so adding an owner is
        ' offered only while fewer than two entries are listed.
        If lstOwners.Items.Count > 1 Then
            btnOwnAdd.Enabled = False
        Else
            btnOwnAdd.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' After the owner's birth date is validated, the owner list and bindings are refreshed. This
    ''' is skipped during form load and while a rebind is already running, so the refresh does not
    ''' start inside those passes.
    ''' </summary>
    Private Sub dtpOwnDateOfBirth_Validating(sender As Object, e As CancelEventArgs) Handles dtpOwnDateOfBirth.Validating
        If FormLoading Then Return
        If ChangingOwners Then Return
        ChangeOwnerBindings()
    End Sub

    ''' <summary>
    ''' Handles household persons for LIFEPolicy and HEALTHPolicy. For any other policy type, the
    ''' panel state is left alone and mPer stays Nothing.
    ''' </summary>
    Private Sub ChangePersonBindings()
        MainToolTip.SetToolTip(lstPersons, lstPersons.SelectedItem)
        If TypeOf PolicyHolder.Policy Is LIFEPolicy Then
            pnlPerson.Enabled = DirectCast(PolicyHolder.Policy, LIFEPolicy).Persons.Count > 0
        ElseIf TypeOf PolicyHolder.Policy Is HEALTHPolicy Then
            pnlPerson.Enabled = DirectCast(PolicyHolder.Policy, HEALTHPolicy).Persons.Count > 0
        End If
        ' Bindings are cleared before rebinding, for the same duplicate-binding reason as the
        ' driver editor.
        If ChangingPersons Then
            txtHHFirstName.DataBindings.Clear()
            txtHHLastName.DataBindings.Clear()
            txtHHSSN.DataBindings.Clear()
            dtpHHDateOfBirth.DataBindings.Clear()

            txtHHAge.DataBindings.Clear()
            cboHHGender.DataBindings.Clear()
            txtHHDriverLicense.DataBindings.Clear()
            txtHHCellPhone.DataBindings.Clear()

            txtHHOccup.DataBindings.Clear()
            txtHHOccIndustry.DataBindings.Clear()
            cboHHEdLevel.DataBindings.Clear()
            'set ed level to null to clear previous selection
            cboHHEdLevel.SelectedItem = Nothing

            Dim mPer As Person = Nothing
            If TypeOf PolicyHolder.Policy Is LIFEPolicy Then
                ' The list position indexes the policy's Persons collection, so list order must
                ' match collection order.
                mPer = DirectCast(PolicyHolder.Policy, LIFEPolicy).Persons.Item(lstPersons.SelectedIndex)
            ElseIf TypeOf PolicyHolder.Policy Is HEALTHPolicy Then
                mPer = DirectCast(PolicyHolder.Policy, HEALTHPolicy).Persons.Item(lstPersons.SelectedIndex)
            End If
            'databind control to datasource
            txtHHFirstName.DataBindings.Add(New Binding("Text", mPer, "FirstName", False, DataSourceUpdateMode.OnPropertyChanged))
            txtHHLastName.DataBindings.Add(New Binding("Text", mPer, "LastName", False, DataSourceUpdateMode.OnPropertyChanged))
            txtHHSSN.DataBindings.Add(New Binding("Text", mPer, "SSN", False, DataSourceUpdateMode.OnValidation))

            dtpHHDateOfBirth.DataBindings.Add(New Binding("Value", mPer, "DOB", True, DataSourceUpdateMode.OnPropertyChanged,
                                                          PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
            txtHHAge.DataBindings.Add(New Binding("Text", mPer, "Age", False, DataSourceUpdateMode.OnValidation))
            cboHHGender.DataBindings.Add(New Binding("Text", mPer, "Sex", False, DataSourceUpdateMode.OnValidation))
            txtHHDriverLicense.DataBindings.Add(New Binding("Text", mPer, "DrvLicenseNumber", False, DataSourceUpdateMode.OnValidation))
            txtHHCellPhone.DataBindings.Add(New Binding("Text", mPer, "OtherCellPhone", False, DataSourceUpdateMode.OnValidation))

            txtHHOccup.DataBindings.Add(New Binding("Text", mPer, "Occup", False, DataSourceUpdateMode.OnValidation))
            txtHHOccIndustry.DataBindings.Add(New Binding("Text", mPer, "OccIndustry", False, DataSourceUpdateMode.OnValidation))
            cboHHEdLevel.DataBindings.Add(New Binding("SelectedValue", mPer, "EdLevel", False, DataSourceUpdateMode.OnPropertyChanged))

            ' Same 30-years-before-today birth date default as the other editors.
            If dtpHHDateOfBirth.Value = PRISATROConstants.InvalidDate Then
                dtpHHDateOfBirth.Value = LocalTime.Date.AddYears(-30)
            End If
            ChangingPersons = False
        ElseIf LoadingPersons Then
            LoadingPersons = False
        Else
            ' Refresh path: reload person names with Loading set, then rebind directly or restore
            ' the old position.
            Dim i As Integer = lstPersons.SelectedIndex
            LoadingPersons = True
            If TypeOf PolicyHolder.Policy Is LIFEPolicy Then
                lstPersons.DataSource = DirectCast(PolicyHolder.Policy, LIFEPolicy).PersonNames()
            ElseIf TypeOf PolicyHolder.Policy Is HEALTHPolicy Then
                lstPersons.DataSource = DirectCast(PolicyHolder.Policy, HEALTHPolicy).PersonNames()

            End If
            ChangingPersons = True
            If i = lstPersons.SelectedIndex Then
                ChangePersonBindings()
            Else
                lstPersons.SelectedIndex = i
            End If
        End If
    End Sub


    ''' <summary>
    ''' Works only on an AUPolicy. The list position indexes Cars, and the panel is enabled only
    ''' while the policy reports at least one car.
    ''' </summary>
    Private Sub ChangeVehicleBindings()
        MainToolTip.SetToolTip(lstVehicles, lstVehicles.SelectedItem)
        pnlVehicle.Enabled = DirectCast(PolicyHolder.Policy, AUPolicy).NumOfCars > 0
        If ChangingVehicles Then
            'unbind previous data source 
            txtVIN.DataBindings.Clear()
            txtYear.DataBindings.Clear()
            cboMake.DataBindings.Clear()
            cboModel.DataBindings.Clear()
            cboComp.DataBindings.Clear()
            cboCollision.DataBindings.Clear()
            cboRental.DataBindings.Clear()
            cboTowing.DataBindings.Clear()
            txtCustomEquip.DataBindings.Clear()

            Dim mcar As AUCar = DirectCast(PolicyHolder.Policy, AUPolicy).Cars.Item(lstVehicles.SelectedIndex)

            'databind control to datasource

            txtVIN.DataBindings.Add(New Binding("Text", mcar, "VIN", False, DataSourceUpdateMode.OnPropertyChanged, CStr(String.Empty)))
            ' A null Year displays as the current local year minus 2, formatted with "D", so year
            ' Y shows as Y-2.
            txtYear.DataBindings.Add(New Binding("Text", mcar, "Year", True, DataSourceUpdateMode.OnPropertyChanged, LocalTime.Date.Year - 2, "D"))
            cboMake.DataBindings.Add(New Binding("Text", mcar, "Make", False, DataSourceUpdateMode.OnPropertyChanged))
            cboModel.DataBindings.Add(New Binding("Text", mcar, "Model", False, DataSourceUpdateMode.OnPropertyChanged))
            cboComp.DataBindings.Add(New Binding("Text", mcar, "CompDed", False, DataSourceUpdateMode.OnValidation))
            cboCollision.DataBindings.Add(New Binding("Text", mcar, "CollDed", False, DataSourceUpdateMode.OnValidation))
            cboRental.DataBindings.Add(New Binding("Text", mcar, "RentalLimit", False, DataSourceUpdateMode.OnValidation))
            cboTowing.DataBindings.Add(New Binding("Text", mcar, "TowingLimit", False, DataSourceUpdateMode.OnValidation))
            ' The custom equipment value is shown with two decimals ("F2"), so 1500 appears as
            ' "1500.00"; null shows as 0.
            txtCustomEquip.DataBindings.Add(New Binding("Text", mcar, "CustomEquipValue", True, DataSourceUpdateMode.OnValidation, 0, "F2"))

            ChangingVehicles = False
        ElseIf LoadingVehicles Then
            LoadingVehicles = False
        Else
            Dim i As Integer = lstVehicles.SelectedIndex
            LoadingVehicles = True
            lstVehicles.DataSource = DirectCast(PolicyHolder.Policy, AUPolicy).VehicleNames()
            ChangingVehicles = True
            If i = lstVehicles.SelectedIndex Then
                ChangeVehicleBindings()
            Else
                lstVehicles.SelectedIndex = i
            End If
        End If
    End Sub


    ''' <summary>
    ''' The grid uses only its predefined columns and gets a fresh list holding the selected
    ''' driver's violations that are not marked deleted. Deleted ones stay in the driver's
    ''' collection but are hidden. Because the list is new, rows added in the grid go into it, not
    ''' into the driver's Violations.
    ''' </summary>
    Private Sub ChangeViolationBindings()
        rgvViolations.MasterGridViewTemplate.AutoGenerateColumns = False
        ' The old source is detached and leftover rows are cleared before the new list is
        ' assigned.
        rgvViolations.DataSource = Nothing
        rgvViolations.Rows.Clear()

        Dim lstViolations As New BindingList(Of Violation)
        For Each v As Violation In DirectCast(PolicyHolder.Policy, AUPolicy).Drivers(lstDrivers.SelectedIndex).Violations()
            If Not (v.Deleted) Then
                lstViolations.Add(v)
            End If
        Next
        rgvViolations.DataSource = lstViolations

    End Sub

#End Region

#Region " validation methods "

    ''' <summary>
    ''' A blank file number leads to an offer to generate one. A filled-in number is looked up
    ''' against other client records, and the result is shown as a success or failure symbol with an
    ''' explanatory tooltip.
    ''' </summary>
    Private Sub CheckFileNumber()
        If String.IsNullOrEmpty(txtFileNumber.Text) Then
            If MessageBox.Show("Would you like InsurancePro to generate a new File Number for you?", "No File Number Entered", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' Removing spaces first means a name made only of spaces counts as missing, so no
                ' number is generated from it.
                If String.IsNullOrEmpty(txtApplicantName.Text.Replace(" ", String.Empty)) Then
                    txtApplicantName.Focus()
                    SetErrorText(txtApplicantName, "An Applicant Name must be entered before a File Number can be generated.", MessageType.Error)
                Else
                    ' The intermediate symbol stays visible while GetFileNumber runs, then
                    ' switches to success once the text box holds the new number.
                    lblFileNumberCheckResult.ForeColor = g_clrIntermediateColor
                    lblFileNumberCheckResult.Text = g_cIntermediateSymbol
                    Dim mFileNumber As String = GetFileNumber(txtApplicantName.Text, False)
                    txtFileNumber.Text = mFileNumber
                    lblFileNumberCheckResult.ForeColor = g_clrSuccessColor
                    lblFileNumberCheckResult.Text = g_cSuccessSymbol
                End If
            End If
        Else
            lblFileNumberCheckResult.ForeColor = g_clrIntermediateColor
            lblFileNumberCheckResult.Text = g_cIntermediateSymbol
            MainToolTip.SetToolTip(txtFileNumber, "Checking File#..")
            ' DoEvents lets the label and tooltip repaint before the database query blocks the UI
            ' thread.
            Application.DoEvents()
            Dim db As New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
            Dim rs As System.Data.SqlClient.SqlDataReader = Nothing
            Try
                ' Finds any other record (clientID differs from this one) whose fileNum matches
                ' the entry. Single quotes are doubled to fit inside the SQL literal, so AB'1
                ' becomes AB''1. Under LIKE, % and _ in the entry act as wildcards. WITH (nolock)
                ' reads without taking shared locks.
                rs = db.ExecSqlStatement(String.Format("SELECT clientID, applicantName, policyNum FROM clientInfo WITH (nolock) WHERE clientID <> {0} AND fileNum LIKE '{1}'", PolicyHolder.RecordID, txtFileNumber.Text.Replace("'", "''")))
                If rs.HasRows Then
                    ' Only the first matching record is read and reported.
                    rs.Read()
                    lblFileNumberCheckResult.ForeColor = g_clrFailureColor
                    lblFileNumberCheckResult.Text = g_cFailureSymbol
                    ' The record number is padded to six digits, so clientID 42 shows as 000042. A
                    ' value that cannot be converted falls back to PRISATROConstants.InvalidNum
                    ' before padding.
                    MainToolTip.SetToolTip(lblFileNumberCheckResult, String.Format("The File Number entered is in use by: {0}, {1} (Record#:{2}). Click here to  check again.", rs("applicantName").ToString, rs("policyNum").ToString, DataConvert.ToInt32(rs("clientID"), PRISATROConstants.InvalidNum).ToString.PadLeft(6, CChar("0"))))
                    ' Passing vbCrLf as {3} twice puts a blank line between the conflict details
                    ' and the question.
                    If MessageBox.Show(String.Format("The File Number entered is in use by: {0}, {1} (Record#:{2}).{3}{3}Would you like InsurancePro to generate a new File Number for you?", rs("applicantName").ToString, rs("policyNum").ToString, DataConvert.ToInt32(rs("clientID"), PRISATROConstants.InvalidNum).ToString.PadLeft(6, CChar("0")), vbCrLf), "File Number in use", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                        If String.IsNullOrEmpty(txtApplicantName.Text.Replace(" ", String.Empty)) Then
                            txtApplicantName.Focus()
                            SetErrorText(txtApplicantName, "An Applicant Name must be entered before a File Number can be generated.", MessageType.Error)
                        Else
                            ' The generated number replaces the entry and is marked as successful
                            ' without running the lookup again.
                            Dim mFileNumber As String = GetFileNumber(txtApplicantName.Text, False)
                            txtFileNumber.Text = mFileNumber
                            lblFileNumberCheckResult.ForeColor = g_clrSuccessColor
                            lblFileNumberCheckResult.Text = g_cSuccessSymbol
                        End If
                    End If
                Else
                    lblFileNumberCheckResult.ForeColor = g_clrSuccessColor
                    lblFileNumberCheckResult.Text = g_cSuccessSymbol
                    MainToolTip.SetToolTip(lblFileNumberCheckResult, "The File# entered is available for use. Click here to check again.")
                End If
                ' The reader is closed here on the normal path and in the Catch on failure. An
                ' exception is only logged, and the label keeps the intermediate symbol.
                rs.Close()
            Catch ex As Exception
                Logging.Log(ex.ToString)
                If rs IsNot Nothing Then
                    rs.Close()
                End If
            Finally
                ' The connection is closed whether the lookup succeeded or threw.
                db.CloseConnection()
            End Try
            ' Removes the "Checking File#.." tooltip once the check has finished.
            MainToolTip.SetToolTip(txtFileNumber, String.Empty)
        End If
    End Sub

#End Region

End Class
