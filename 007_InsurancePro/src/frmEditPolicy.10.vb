' Sets up and validates the policy editing form for whichever kind of policy is being edited.
' ShowHideTabsAndFields runs a Select on the policy's runtime type name, removes the tab pages
' that do not apply and binds the lists and detail tabs that do. The address link handler swaps
' the address fields between the insured's physical and mailing address. ValidatePolicy and
' CheckRequiredFields each return False and move focus to the first field that fails.
' ValidatePolicy also drops untouched placeholder drivers, cars or persons from new policies.
' ValidateVIN asks a web service about the entered VIN and, if it is valid, fills in year, make
' and model.
Imports System.Collections.Specialized
Imports PRISATRO.Library.Common
Imports PRISATRO.Library.Classes.PRISATROEnumerations

Partial Public Class frmEditPolicy
    Inherits System.Windows.Forms.Form

#Region "Methods"

    ''' <summary>
    ''' Matches on GetType.Name rather than TypeOf, so a policy object counts only if its exact
    ''' class name matches a Case. A subclass of one of these types falls through every Case and
    ''' only gets the commercial adjustment at the end.
    ''' </summary>
    Private Sub ShowHideTabsAndFields()

        Select Case Me.PolicyHolder.Policy.GetType.Name

            ' All three types are cast to AUPolicy below, so a policy of any of these classes must
            ' also be an AUPolicy instance or DirectCast throws InvalidCastException.
            Case GetType(AUPolicy).Name, GetType(MotorcyclePolicy).Name, GetType(SUPolicy).Name

                Me.BottomTabs.TabPages.Remove(Me.tabCODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabCGLDetails)
                Me.BottomTabs.TabPages.Remove(Me.tabHODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabMHDetails)
                Me.BottomTabs.TabPages.Remove(Me.tabOwners)
                Me.BottomTabs.TabPages.Remove(Me.tabHousehold)
                Me.BottomTabs.TabPages.Remove(Me.tabContactInfo)

                Me.pnlViolations.Dock = DockStyle.Bottom
                Me.pnlViolations.Height = 25

                Me.btnDrvAdd.Enabled = CanAddDrivers
                Me.btnDrvRemove.Enabled = CanRemoveDrivers

                ' The flag is raised before the DataSource is set, because assigning a DataSource
                ' to a ListBox can raise SelectedIndexChanged while the list is still being
                ' filled.
                Me.ChangingDrivers = True
                Me.lstDrivers.DataSource = DirectCast(Me.PolicyHolder.Policy, AUPolicy).DriverNames

                Me.btnVehAdd.Enabled = CanAddVehicles
                Me.btnVehRemove.Enabled = CanRemoveVehicles

                Me.ChangingVehicles = True
                Me.lstVehicles.DataSource = DirectCast(Me.PolicyHolder.Policy, AUPolicy).VehicleNames

                Me.BindAutoCoverageData()
                Me.LoadVehicleMakes()

                ' The driver and vehicle editing panels stay disabled until the policy has at
                ' least one driver or car, so an empty policy shows lists with nothing editable
                ' below them.
                Me.pnlDriver.Enabled = (DirectCast(Me.PolicyHolder.Policy, AUPolicy).NumOfDrivers > 0)
                Me.pnlVehicle.Enabled = (DirectCast(Me.PolicyHolder.Policy, AUPolicy).NumOfCars > 0)

                Me.pnlViolations.Dock = DockStyle.Bottom
                Me.pnlViolations.Height = 25

            Case GetType(HOPolicy).Name

                Me.tabHODetails.Text = "Details"

                Me.BottomTabs.TabPages.Remove(Me.tabCODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabCGLDetails)
                Me.BottomTabs.TabPages.Remove(Me.tabMHDetails)
                Me.BottomTabs.TabPages.Remove(Me.tabDrivers)
                Me.BottomTabs.TabPages.Remove(Me.tabHousehold)
                Me.BottomTabs.TabPages.Remove(Me.tabCoverage)
                Me.BottomTabs.TabPages.Remove(Me.tabVehicles)
                Me.BottomTabs.TabPages.Remove(Me.tabContactInfo)

                BindHODetailsTabData()

                Me.ChangingOwners = True

                Dim PrimaryInsured As New Person
                Dim SecondaryInsured As New Person

                ' Owner entries are numbered by their role, not by their position in the list. If
                ' the primary insured is marked deleted but a secondary name exists, the list
                ' holds only "2. " followed by that name.
                Dim arrOwners As New StringCollection

                If DirectCast(Me.PolicyHolder.Policy, HOPolicy).Insured.Deleted = False Then
                    PrimaryInsured = DirectCast(Me.PolicyHolder.Policy, HOPolicy).Insured
                    arrOwners.Add(1 & ". " & PrimaryInsured.FullName.Trim)
                End If

                SecondaryInsured = DirectCast(Me.PolicyHolder.Policy, HOPolicy).OtherInsured
                ' A secondary insured is listed only when its trimmed full name is not empty, so a
                ' name made only of spaces is treated as absent.
                If SecondaryInsured.FullName.Trim <> String.Empty Then
                    arrOwners.Add(2 & ". " & SecondaryInsured.FullName.Trim)
                End If

                Me.lstOwners.DataSource = arrOwners
                Me.lstOwners.SelectedIndex = 0

                ' Runs after the owners list has its data source and selection, so the owner
                ' bindings follow the entry selected at index 0.
                Me.ChangeOwnerBindings()

            Case GetType(COPolicy).Name

                Me.tabCODetails.Text = "Details"

                Me.BottomTabs.TabPages.Remove(Me.tabCGLDetails)
                Me.BottomTabs.TabPages.Remove(Me.tabHODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabMHDetails)

                Me.BottomTabs.TabPages.Remove(Me.tabDrivers)
                Me.BottomTabs.TabPages.Remove(Me.tabOwners)
                Me.BottomTabs.TabPages.Remove(Me.tabHousehold)
                Me.BottomTabs.TabPages.Remove(Me.tabCoverage)
                Me.BottomTabs.TabPages.Remove(Me.tabVehicles)

                'On a Commercial Policy this column is duplicated in the general, I don't want to remove the tab altogether
                'so I'll just change the text at the top of the column here.
                lblApplicantName.Text = "Business Name"
                ' Commercial policies have no home-ownership question, so the checkbox is hidden
                ' instead of being bound.
                Me.chkOwnsHome.Visible = False

                Me.BindCODetailsTabData()
                Me.BindContactInformationTabData()

            Case GetType(CGLPolicy).Name
                Me.tabCGLDetails.Text = "Details"

                Me.BottomTabs.TabPages.Remove(Me.tabCODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabHODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabMHDetails)

                Me.BottomTabs.TabPages.Remove(Me.tabDrivers)
                Me.BottomTabs.TabPages.Remove(Me.tabOwners)
                Me.BottomTabs.TabPages.Remove(Me.tabHousehold)
                Me.BottomTabs.TabPages.Remove(Me.tabCoverage)
                Me.BottomTabs.TabPages.Remove(Me.tabVehicles)

                'On a Commercial Policy this column is duplicated in the general, I don't want to remove the tab altogether
                'so I'll just change the text at the top of the column here.
                lblApplicantName.Text = "Business Name"
                Me.chkOwnsHome.Visible = False

                Me.BindCGLDetailsTabData()
                Me.BindContactInformationTabData()

            Case GetType(MHPolicy).Name

                Me.tabMHDetails.Text = "Details"

                Me.BottomTabs.TabPages.Remove(Me.tabCODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabHODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabCGLDetails)

                Me.BottomTabs.TabPages.Remove(Me.tabDrivers)
                Me.BottomTabs.TabPages.Remove(Me.tabHousehold)
                Me.BottomTabs.TabPages.Remove(Me.tabCoverage)
                Me.BottomTabs.TabPages.Remove(Me.tabVehicles)
                Me.BottomTabs.TabPages.Remove(Me.tabContactInfo)

                Me.ChangingOwners = True

                ' Builds the same numbered owner list as the homeowner case. Here the MH details
                ' tab is bound after the owners list rather than before it.
                Dim PrimaryInsured As New Person
                Dim SecondaryInsured As New Person
                Dim arrOwners As New StringCollection
                If DirectCast(Me.PolicyHolder.Policy, MHPolicy).Insured.Deleted = False Then
                    PrimaryInsured = DirectCast(Me.PolicyHolder.Policy, MHPolicy).Insured
                    arrOwners.Add(1 & ". " & PrimaryInsured.FullName.Trim)
                End If

                SecondaryInsured = DirectCast(Me.PolicyHolder.Policy, MHPolicy).OtherInsured
                If SecondaryInsured.FullName.Trim <> String.Empty Then
                    arrOwners.Add(2 & ". " & SecondaryInsured.FullName.Trim)
                End If

                Me.lstOwners.DataSource = arrOwners
                Me.lstOwners.SelectedIndex = 0

                BindMHDetailsTabData()

            Case GetType(HEALTHPolicy).Name

                Me.BottomTabs.TabPages.Remove(Me.tabCODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabCGLDetails)
                Me.BottomTabs.TabPages.Remove(Me.tabHODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabMHDetails)

                Me.BottomTabs.TabPages.Remove(Me.tabDrivers)
                Me.BottomTabs.TabPages.Remove(Me.tabOwners)
                Me.BottomTabs.TabPages.Remove(Me.tabCoverage)
                Me.BottomTabs.TabPages.Remove(Me.tabVehicles)
                Me.BottomTabs.TabPages.Remove(Me.tabContactInfo)

                ' Health and life policies share the Household tab. The add and remove buttons
                ' follow the CanAddPersons and CanRemovePersons permission values.
                Me.btnHHAdd.Enabled = CanAddPersons
                Me.btnHHRemove.Enabled = CanRemovePersons

                Me.ChangingPersons = True
                Me.lstPersons.DataSource = DirectCast(Me.PolicyHolder.Policy, HEALTHPolicy).PersonNames

                Me.pnlPerson.Enabled = (DirectCast(Me.PolicyHolder.Policy, HEALTHPolicy).Persons.Count > 0)

                ' The first person is selected only when the list has items, so an empty household
                ' leaves no selection and pnlPerson stays disabled.
                If Me.lstPersons.Items.Count > 0 Then
                    Me.lstPersons.SelectedIndex = 0
                End If

            Case GetType(LIFEPolicy).Name

                Me.BottomTabs.TabPages.Remove(Me.tabCODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabCGLDetails)
                Me.BottomTabs.TabPages.Remove(Me.tabHODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabMHDetails)

                Me.BottomTabs.TabPages.Remove(Me.tabDrivers)
                Me.BottomTabs.TabPages.Remove(Me.tabOwners)
                Me.BottomTabs.TabPages.Remove(Me.tabCoverage)
                Me.BottomTabs.TabPages.Remove(Me.tabVehicles)
                Me.BottomTabs.TabPages.Remove(Me.tabContactInfo)

                Me.btnHHAdd.Enabled = CanAddPersons
                Me.btnHHRemove.Enabled = CanRemovePersons

                Me.ChangingPersons = True
                Me.lstPersons.DataSource = DirectCast(Me.PolicyHolder.Policy, LIFEPolicy).PersonNames

                Me.pnlPerson.Enabled = (DirectCast(Me.PolicyHolder.Policy, LIFEPolicy).Persons.Count > 0)

                If Me.lstPersons.Items.Count > 0 Then
                    Me.lstPersons.SelectedIndex = 0
                End If

            ' Matches only an object whose class is exactly InsPolicy. That case keeps the contact
            ' information tab and binds it.
            Case GetType(InsPolicy).Name

                Me.BottomTabs.TabPages.Remove(Me.tabCGLDetails)
                Me.BottomTabs.TabPages.Remove(Me.tabHODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabCODetails)
                Me.BottomTabs.TabPages.Remove(Me.tabMHDetails)

                Me.BottomTabs.TabPages.Remove(Me.tabDrivers)
                Me.BottomTabs.TabPages.Remove(Me.tabOwners)
                Me.BottomTabs.TabPages.Remove(Me.tabHousehold)
                Me.BottomTabs.TabPages.Remove(Me.tabCoverage)
                Me.BottomTabs.TabPages.Remove(Me.tabVehicles)
                Me.BindContactInformationTabData()

        End Select
        ' Runs after the Select for every type and is keyed on PolicyType, not on the object's
        ' class. Any commercial policy type gets the corporate panel and the "Business Name"
        ' caption, whichever Case matched.
        If IsCommercialPolicyType(Me.PolicyHolder.PolicyType) Then
            Me.pnlInsured.Top = 35
            Me.pnlCorp.Show()
            'On a Commercial Policy this column is duplicated in the general, I don't want to remove the tab altogether
            'so I'll just change the text at the top of the column here.
            lblApplicantName.Text = "Business Name"

        End If

    End Sub

    ''' <summary>
    ''' Reads lnkAddress.Text before SwapAddressLabels changes it. The link names the address the
    ''' user is asking to see, so clicking "Mailing Address" binds the fields to the Mailing
    ''' properties.
    ''' </summary>
    Private Sub SwapAddressDataBindings()

        'Clear the dataBindings.
        Me.txtAddress.DataBindings.Clear()
        ' All four controls are cleared first, because adding a second binding to the same control
        ' property raises an error. If the link text matches neither Case, the fields are left
        ' with no binding at all.
        Me.txtCity.DataBindings.Clear()
        Me.cboState.DataBindings.Clear()
        Me.txtZipCode.DataBindings.Clear()

        Select Case Me.lnkAddress.Text

            Case "Mailing" & vbCrLf & "Address"

                ' OnValidation writes the edited text back to Insured only when the control
                ' validates. A change typed just before a swap is pushed when focus leaves the
                ' field.
                Me.txtAddress.DataBindings.Add(New Binding("Text", Me.Insured, "MailingAddress1", False, DataSourceUpdateMode.OnValidation))
                Me.txtCity.DataBindings.Add(New Binding("Text", Me.Insured, "MailingCity", False, DataSourceUpdateMode.OnValidation))
                ' The state combo binds SelectedValue rather than Text, so the stored state must
                ' match one of the combo's value members.
                Me.cboState.DataBindings.Add(New Binding("SelectedValue", Me.Insured, "MailingState", False, DataSourceUpdateMode.OnValidation))
                Me.txtZipCode.DataBindings.Add(New Binding("Text", Me.Insured, "MailingZipCode", False, DataSourceUpdateMode.OnValidation))

            Case "Physical" & vbCrLf & "Address"

                Me.txtAddress.DataBindings.Add(New Binding("Text", Me.Insured, "Address1", False, DataSourceUpdateMode.OnValidation))
                Me.txtCity.DataBindings.Add(New Binding("Text", Me.Insured, "City", False, DataSourceUpdateMode.OnValidation))
                Me.cboState.DataBindings.Add(New Binding("SelectedValue", Me.Insured, "State", False, DataSourceUpdateMode.OnValidation))
                Me.txtZipCode.DataBindings.Add(New Binding("Text", Me.Insured, "ZipCode", False, DataSourceUpdateMode.OnValidation))

        End Select

    End Sub

    ''' <summary>
    ''' Toggles the link and the label between the two captions. After a click, lblAddress names the
    ''' address now shown and the link offers the other one, with a matching tooltip.
    ''' </summary>
    Private Sub SwapAddressLabels()

        Select Case Me.lnkAddress.Text

            Case "Mailing" & vbCrLf & "Address"

                Me.lnkAddress.Text = "Physical" & vbCrLf & "Address"
                Me.lblAddress.Text = "Mailing" & vbCrLf & "Address"
                Me.MainToolTip.SetToolTip(Me.lnkAddress, "Click here to enter/view the Physical Address.")

            Case "Physical" & vbCrLf & "Address"

                Me.lnkAddress.Text = "Mailing" & vbCrLf & "Address"
                Me.lblAddress.Text = "Physical" & vbCrLf & "Address"
                Me.MainToolTip.SetToolTip(Me.lnkAddress, "Click here to enter/view the Mailing Address.")

        End Select

    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and focuses the
    ''' field. Removing placeholder rows happens only after both checks pass, and only for new
    ''' policies.
    ''' </summary>
    Private Function ValidatePolicy() As Boolean


        ' String.IsNullOrEmpty does not trim, so a name made only of spaces passes this check.
        If String.IsNullOrEmpty(Me.txtApplicantName.Text) Then
            MessageBox.Show(Me, "You must enter an Applicant Name before saving this Policy.", "Policy Validation")
            Me.txtApplicantName.Focus()
            Return False
        End If

        If Me.dtpExpirationDate.Value < Me.dtpEffectiveDate.Value Then
            ' Reassigns the current term to itself and then compares the dates again. The second
            ' comparison can only succeed if that assignment moves the picker values.
            Me.PolicyHolder.Policy.PolicyTerm = Me.PolicyHolder.Policy.PolicyTerm
            If Me.dtpExpirationDate.Value < Me.dtpEffectiveDate.Value Then
                MessageBox.Show(Me, "The Policy's Expiration Date must come after the Effective Date.", "Policy Validation")
                Me.BottomTabs.SelectedTab = Me.tabPolicy
                ' The expiration picker is enabled before it gets focus, since Focus has no effect
                ' on a disabled control.
                Me.dtpExpirationDate.Enabled = True
                Me.dtpExpirationDate.Focus()
                Return False
            End If
        End If


        If IsNewPolicy = True Then

            If TypeOf Me.PolicyHolder.Policy Is AUPolicy Then

                ' A driver is dropped only when every listed field still holds its new-row value:
                ' empty names, SSN, license number, license state and period, an invalid DOB, and
                ' the "M", "S" and "I" codes.
                Dim arrDriversToDelete As New List(Of Integer)()
                For i As Integer = 0 To DirectCast(Me.PolicyHolder.Policy, AUPolicy).NumOfDrivers - 1
                    Dim oCurDriver As AUDriver = DirectCast(Me.PolicyHolder.Policy, AUPolicy).Drivers(i)
                    If String.IsNullOrEmpty(oCurDriver.FirstName) _
                      AndAlso String.IsNullOrEmpty(oCurDriver.LastName) _
                      AndAlso String.IsNullOrEmpty(oCurDriver.SSN) _
                      AndAlso oCurDriver.DOB = PRISATRO.Utilities.PRISATROConstants.InvalidDate _
                      AndAlso oCurDriver.Sex = "M" _
                      AndAlso oCurDriver.Marital = "S" _
                      AndAlso oCurDriver.Relation = "I" _
                      AndAlso String.IsNullOrEmpty(oCurDriver.DrvLicenseNumber) _
                      AndAlso String.IsNullOrEmpty(oCurDriver.StateLicensed) _
                      AndAlso String.IsNullOrEmpty(oCurDriver.LicensePeriod) Then
                        arrDriversToDelete.Add(i)
                    End If
                    oCurDriver = Nothing
                Next
                ' Indices are collected in ascending order and removed in reverse. For rows 1 and
                ' 3, removing 3 first keeps index 1 pointing at the right driver. Removing 1 first
                ' would shift the old row 3 down to index 2.
                arrDriversToDelete.Reverse()
                For Each idel As Integer In arrDriversToDelete
                    DirectCast(Me.PolicyHolder.Policy, AUPolicy).Drivers.RemoveAt(idel)
                Next

                Dim arrCarsToDelete As New List(Of Integer)
                For i As Integer = 0 To DirectCast(Me.PolicyHolder.Policy, AUPolicy).NumOfCars - 1
                    Dim oCurCar As AUCar = DirectCast(Me.PolicyHolder.Policy, AUPolicy).Cars(i)
                    ' A car counts as untouched when its VIN, make, model, deductibles and limits
                    ' are empty, its custom equipment value is 0, and its year is 2005 or two
                    ' years before the current local year.
                    If String.IsNullOrEmpty(oCurCar.VIN) _
                    AndAlso (oCurCar.Year = 2005 OrElse oCurCar.Year = LocalTime().Date.Year - 2) _
                    AndAlso String.IsNullOrEmpty(oCurCar.Make) _
                    AndAlso String.IsNullOrEmpty(oCurCar.Model) _
                    AndAlso String.IsNullOrEmpty(oCurCar.CompDed) _
                    AndAlso String.IsNullOrEmpty(oCurCar.CollDed) _
                    AndAlso String.IsNullOrEmpty(oCurCar.RentalLimit) _
                    AndAlso String.IsNullOrEmpty(oCurCar.TowingLimit) _
                    AndAlso oCurCar.CustomEquipValue = 0 Then
                        arrCarsToDelete.Add(i)
                    End If
                    oCurCar = Nothing
                Next
                arrCarsToDelete.Reverse()
                For Each idel As Integer In arrCarsToDelete
                    DirectCast(Me.PolicyHolder.Policy, AUPolicy).Cars.RemoveAt(idel)
                Next

            ElseIf TypeOf Me.PolicyHolder.Policy Is HEALTHPolicy Then

                Dim arrPersonsToDelete As New List(Of Integer)()
                For i As Integer = 0 To DirectCast(Me.PolicyHolder.Policy, HEALTHPolicy).Persons.Count - 1
                    Dim oCurPerson As Person = DirectCast(Me.PolicyHolder.Policy, HEALTHPolicy).Persons(i)
                    ' Spaces and underscores are stripped from the SSN before comparing, so a mask
                    ' left blank, such as "___-__-____", reduces to "--" and counts as empty.
                    If String.IsNullOrEmpty(oCurPerson.FirstName) _
                      AndAlso String.IsNullOrEmpty(oCurPerson.LastName) _
                      AndAlso oCurPerson.SSN.Replace(" ", "").Replace("_", "") = "--" _
                      AndAlso oCurPerson.DOB = LocalTime().Date.AddYears(-30) _
                      AndAlso String.IsNullOrEmpty(oCurPerson.Sex) _
                      AndAlso String.IsNullOrEmpty(oCurPerson.DrvLicenseNumber) Then
                        arrPersonsToDelete.Add(i)
                    End If
                    oCurPerson = Nothing
                Next
                ' Reverse-order removal keeps the remaining collected indices valid, as with
                ' drivers and cars.
                arrPersonsToDelete.Reverse()
                For Each idel As Integer In arrPersonsToDelete
                    DirectCast(Me.PolicyHolder.Policy, HEALTHPolicy).Persons.RemoveAt(idel)
                Next

            ElseIf TypeOf Me.PolicyHolder.Policy Is LIFEPolicy Then

                Dim arrPersonsToDelete As New List(Of Integer)()
                For i As Integer = 0 To DirectCast(Me.PolicyHolder.Policy, LIFEPolicy).Persons.Count - 1
                    Dim oCurPerson As Person = DirectCast(Me.PolicyHolder.Policy, LIFEPolicy).Persons(i)
                    ' Uses the same placeholder test as the health branch, applied to the life
                    ' policy's persons.
                    If String.IsNullOrEmpty(oCurPerson.FirstName) _
                      AndAlso String.IsNullOrEmpty(oCurPerson.LastName) _
                      AndAlso oCurPerson.SSN.Replace(" ", "").Replace("_", "") = "--" _
                      AndAlso oCurPerson.DOB = LocalTime().Date.AddYears(-30) _
                      AndAlso String.IsNullOrEmpty(oCurPerson.Sex) _
                      AndAlso String.IsNullOrEmpty(oCurPerson.DrvLicenseNumber) Then
                        arrPersonsToDelete.Add(i)
                    End If
                    oCurPerson = Nothing
                Next
                arrPersonsToDelete.Reverse()
                For Each idel As Integer In arrPersonsToDelete
                    DirectCast(Me.PolicyHolder.Policy, LIFEPolicy).Persons.RemoveAt(idel)
                Next

            End If

        End If

        ' Returning True means the applicant name and date checks passed. Placeholder rows may
        ' have been removed from a new policy by this point.
        Return True

    End Function

    ''' <summary>
    ''' Does nothing for an empty VIN. Otherwise it shows the intermediate symbol and calls DoEvents
    ''' so the label repaints before the blocking web call.
    ''' </summary>
    Private Sub ValidateVIN()

        If Me.txtVIN.Text = String.Empty Then
            Exit Sub
        End If

        Logging.Log("Beginning VIN Validation")

        Me.lblVehVINValidationResult.ForeColor = g_clrIntermediateColor
        Me.lblVehVINValidationResult.Text = g_cIntermediateSymbol

        Me.MainToolTip.SetToolTip(txtVIN, "Validating VIN.")
        Application.DoEvents()
        Logging.Log("Creating VIN Validator instance")
        Dim vinHelper As New com.zenlatro.www.VINHelper
        Dim vehData As com.zenlatro.www.VehicleData = Nothing
        ' Turns off the Expect: 100-continue handshake for ServicePointManager, which affects
        ' every later HTTP request in the process.
        System.Net.ServicePointManager.Expect100Continue = False
        Dim bValidationSuccessful As Boolean = False
        ' Retries until the call succeeds or the user picks Cancel. Only WebException is caught,
        ' so any other exception leaves this method.
        While bValidationSuccessful = False
            Try
                Logging.Log("Begin VIN Validator Service Request")
                ' Single quotes in the VIN are doubled before it is sent.
                vehData = vinHelper.ValidateVIN("YOUR-VIN-SERVICE-ACCOUNT-ID", Me.txtVIN.Text.Replace("'", "''"))
                bValidationSuccessful = True
            Catch ex As System.Net.WebException
                ' Each failed attempt sends an error report before asking the user, so repeated
                ' retries send repeated reports.
                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error - VINHelper Issues", ex, Nothing, Nothing)
                If MessageBox.Show("The following error occurred while attempting to validate this VIN and obtain more vehicle information:" & vbCrLf & vbCrLf & ex.Message, "VIN Helper Web Service - VIN Validation", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
            End Try
        End While

        Logging.Log("Validating VIN Validator Response")
        ' vehData is only read after a successful call, because Cancel exits before this point.
        If vehData.VINValid = True Then
            Me.lblVehVINValidationResult.ForeColor = g_clrSuccessColor
            Me.lblVehVINValidationResult.Text = g_cSuccessSymbol

            Me.MainToolTip.SetToolTip(lblVehVINValidationResult, "The VIN entered is valid. Click here to validate again.")

            ' A valid response overwrites any year, make and model the user had already typed with
            ' the service's values.
            Me.txtYear.Text = vehData.YearModel
            Me.cboMake.Text = vehData.Maker
            Me.cboModel.Text = vehData.Model
        Else
            Me.lblVehVINValidationResult.ForeColor = g_clrFailureColor
            Me.lblVehVINValidationResult.Text = g_cFailureSymbol

            Me.MainToolTip.SetToolTip(lblVehVINValidationResult, "The VIN entered is not valid. Click here to validate again.")
        End If

        ' The "Validating VIN." tooltip is cleared on both the valid and invalid paths.
        Me.MainToolTip.SetToolTip(txtVIN, "")

    End Sub

    ''' <summary>
    ''' Bindings must be swapped before the labels, because SwapAddressDataBindings chooses its
    ''' target from the link text that SwapAddressLabels then changes.
    ''' </summary>
    Private Sub lnkAddress_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddress.LinkClicked

        Me.SwapAddressDataBindings()
        Me.SwapAddressLabels()
        Me.txtAddress.Focus()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every check applies only when UserOptions.MakeClientFieldsRequired is set. VB's And
    ''' evaluates both operands, so each field's condition is still evaluated when the option is
    ''' off.
    ''' </summary>
    Private Function CheckRequiredFields() As Boolean

        ' The cell phone must be exactly 13 characters long. Unlike the later checks, this one
        ' does not switch tabs before focusing.
        If UserOptions.MakeClientFieldsRequired And txtCellPhone.Text.Length <> 13 Then
            SetErrorText(txtCellPhone, "Cellphone Number is a required Field", MessageType.Error)
            txtCellPhone.Focus()
            Return False
        End If

        ' Status, policy number and company switch to the first tab page before focusing their
        ' control, so the error is shown on a visible field.
        If UserOptions.MakeClientFieldsRequired And (cboPolicyStatus.SelectedIndex <= -1 OrElse cboPolicyStatus.SelectedItem Is Nothing) Then
            SetErrorText(cboPolicyStatus, "Status is a required Field", MessageType.Error)
            BottomTabs.SelectTab(0)
            cboPolicyStatus.Focus()
            Return False
        End If

        If UserOptions.MakeClientFieldsRequired And txtPolicyNumber.Text.Length <= 0 Then
            SetErrorText(txtPolicyNumber, "Policy Number is a required Field", MessageType.Error)
            BottomTabs.SelectTab(0)
            txtPolicyNumber.Focus()
            Return False
        End If

        ' The placeholder entries "No Company Selected" and "* deleted *" count as no company
        ' chosen.
        If UserOptions.MakeClientFieldsRequired And (cboCompany.SelectedIndex <= -1 OrElse cboCompany.SelectedItem = "No Company Selected" OrElse cboCompany.SelectedItem = "* deleted *" OrElse cboCompany.SelectedItem Is Nothing) Then
            SetErrorText(cboCompany, "Company is a required Field", MessageType.Error)
            BottomTabs.SelectTab(0)
            cboCompany.Focus()
            Return False
        End If

        Return True

    End Function

#End Region

End Class
