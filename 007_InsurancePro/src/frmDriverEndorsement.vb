' Lets a user add, soft-delete, recover and edit the drivers of an auto policy, and their
' violations, then turns the differences into text endorsement records. The holder-taking
' constructor stores the holder being edited and clones a baseline copy. Load fills the state
' lists and binds the first driver's fields. Selecting a driver, or validating a name field, runs
' ChangeDriverBindings, which either rebinds every control or refreshes the driver list. On OK,
' CreateEndorsement_DriverInfo runs once per driver index and compares edited and baseline drivers
' by position into Endorsements. The ChangingDrivers, LoadingDrivers and FormLoading flags decide
' which path ChangeDriverBindings takes and when validation may trigger it.
Imports System.ComponentModel
Imports PRISATRO.Utilities
Imports PRISATRO.Insurance.AU

Public Class frmDriverEndorsement

#Region "Attributes"

    ''' <summary>
    ''' When True, the next ChangeDriverBindings call clears and rebuilds every control binding for
    ''' the selected driver, then resets this flag; when False it only refreshes the driver list.
    ''' </summary>
    Private m_bChangingDrivers As Boolean = False
    ''' <summary>
    ''' Starts True so the name fields' Validating handler does nothing while Load runs; Load sets
    ''' it False as its last step.
    ''' </summary>
    Private m_bFormLoading As Boolean = True
    Private m_bIsRenewing As Boolean = False
    Private m_bIsRewriting As Boolean = False
    ''' <summary>
    ''' Set just before ChangeDriverBindings reassigns the list's data source, so that one nested
    ''' ChangeDriverBindings call raised by that reassignment is consumed without another refresh.
    ''' </summary>
    Private m_bLoadingDrivers As Boolean = False
    Private m_bUserClosedForm As Boolean = False
    ''' <summary>
    ''' Baseline snapshot cloned in the constructor; CreateEndorsement_DriverInfo compares the
    ''' edited PolicyHolder against it, driver by driver and index by index.
    ''' </summary>
    Private m_oOrigPolicyHolder As PolicyHolder = Nothing
    Private EndorsementSaved As Boolean = False
    Private m_oPolicyHolder As PolicyHolder = Nothing
    ''' <summary>
    ''' Filled only by CreateEndorsement_DriverInfo when OK is clicked; callers read it through
    ''' Endorsements after the form closes.
    ''' </summary>
    Private m_lstEndorsements As List(Of Endorsement)

#End Region ' Attributes

#Region "Public Constructors"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Load casts PolicyHolder.Policy to AUPolicy, so this constructor must be the one used, with
    ''' an auto policy on the holder.
    ''' </summary>
    Public Sub New(ByRef ph As PolicyHolder)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.PolicyHolder = ph
        Me.PolicyHolder.CompanyLinkID = ph.CompanyLinkID
        ' The clone is taken after PolicyHolder is assigned, so the baseline reflects the holder
        ' as it was passed in, before any edits on this form.
        m_oOrigPolicyHolder = Me.PolicyHolder.Clone

        ' Must exist before OK is clicked, because CreateEndorsement_DriverInfo adds to it without
        ' checking for Nothing.
        Endorsements = New List(Of Endorsement)
        ' Runs after InitializeComponent because it looks up the grid's designer-created columns
        ' by name.
        ConfigureViolationsGrid()
    End Sub

#End Region ' Public Constructors

#Region "Public Properties"

    Public Property PolicyHolder As PolicyHolder
        <DebuggerStepThrough()>
        Get
            Return m_oPolicyHolder
        End Get
        <DebuggerStepThrough()>
        Set(value As PolicyHolder)
            m_oPolicyHolder = value
        End Set
    End Property

    Public ReadOnly Property OrigPolicyHolder As PolicyHolder
        <DebuggerStepThrough()>
        Get
            Return m_oOrigPolicyHolder
        End Get
    End Property

    Public Property Endorsements As List(Of Endorsement)
        <DebuggerStepThrough()>
        Get
            Return m_lstEndorsements
        End Get
        <DebuggerStepThrough()>
        Set(value As List(Of Endorsement))
            m_lstEndorsements = value
        End Set
    End Property

    ''' <summary>
    ''' Upper-cases and trims the policy type, then appends the suffix: " auto " gives "AUTO
    ''' POLICY".
    ''' </summary>
    Public ReadOnly Property PolicyTypeTitle As String
        <DebuggerStepThrough()>
        Get
            Return (Me.PolicyHolder.PolicyType.ToUpper.Trim + " POLICY")
        End Get
    End Property

    Public Property FormLoading As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bFormLoading
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Boolean)
            m_bFormLoading = value
        End Set
    End Property

    ''' <summary>
    ''' Counts only drivers not flagged Deleted, since soft-deleted drivers stay in the list. For
    ''' example, seven listed drivers with two deleted count as 5, so adding is allowed; six active
    ''' drivers give False. Anything other than an AUPolicy also gives False.
    ''' </summary>
    Public ReadOnly Property CanAddDrivers As Boolean
        <DebuggerStepThrough()>
        Get
            Dim iDrv As Integer

            'can't add more than 6 drivers
            ' needs to have a policy
            If TypeOf Me.PolicyHolder.Policy Is AUPolicy Then
                iDrv = 0
                For Each oDrvr As AUDriver In CType(Me.PolicyHolder.Policy, AUPolicy).Drivers
                    If Not oDrvr.Deleted Then
                        iDrv += 1
                    End If
                Next
                Return (iDrv < 6)
            Else
                Return False
            End If


        End Get
    End Property

    ''' <summary>
    ''' True when at least one driver on an AUPolicy is not flagged Deleted; deleted drivers are
    ''' ignored, and a non-AUPolicy gives False.
    ''' </summary>
    Public ReadOnly Property CanRemoveDrivers As Boolean
        <DebuggerStepThrough()>
        Get
            Dim iDrv As Integer

            ' needs to have a policy with at least one driver
            If TypeOf Me.PolicyHolder.Policy Is AUPolicy Then
                iDrv = 0
                For Each oDrvr As AUDriver In CType(Me.PolicyHolder.Policy, AUPolicy).Drivers
                    If Not oDrvr.Deleted Then
                        iDrv += 1
                    End If
                Next
                Return (iDrv > 0)
            Else
                Return False
            End If

        End Get
    End Property

    Private Property ChangingDrivers As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bChangingDrivers
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Boolean)
            m_bChangingDrivers = value
        End Set
    End Property

    Private Property LoadingDrivers As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bLoadingDrivers
        End Get
        <DebuggerStepThrough()>
        Set(ByVal value As Boolean)
            m_bLoadingDrivers = value
        End Set
    End Property

#End Region ' Public Properties

#Region "Form Events"

    ''' <summary>
    ''' Button states are set first, from the driver counts, before any driver is bound.
    ''' </summary>
    Private Sub frmDriverEndorsement_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' first load Lists on the form.
        btnDrvAdd.Enabled = Me.CanAddDrivers
        btnDrvRemove.Enabled = Me.CanRemoveDrivers

        LoadStates(cboDrvStateLicensed)
        LoadStates(cboDrvSR22State)

        ' Then Load the Information
        lstDrivers.DataSource = CType(Me.PolicyHolder.Policy, AUPolicy).DriverNames
        If lstDrivers.Items.Count < 1 Then
            pnlDriverEndorsment.Enabled = False
            pnlViolations.Enabled = False
        Else
            ' Binding is forced explicitly, because selecting index 0 need not raise
            ' SelectedIndexChanged when that item is already selected.
            lstDrivers.SelectedIndex = 0
            Me.ChangingDrivers = True
            ChangeDriverBindings()
        End If
        ' From here on, leaving a name field may refresh the driver list.
        Me.FormLoading = False
    End Sub

#End Region ' Form Events

#Region "Button Events"

    ''' <summary>
    ''' The button's caption doubles as its state. ChrW(0) turns masking off, so the number shows;
    ''' "*" masks it again.
    ''' </summary>
    Private Sub btnDriverSSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDriverSSN.Click
        If btnDriverSSN.Text = "Show" Then
            txtDrvSSN.PasswordChar = ChrW(0)
            btnDriverSSN.Text = "Hide"
        Else
            txtDrvSSN.PasswordChar = "*"c
            btnDriverSSN.Text = "Show"
        End If
    End Sub

    ''' <summary>
    ''' Loops over every driver index, including soft-deleted drivers and drivers added on this
    ''' form, because each index is compared with the same index on the baseline policy. The form
    ''' then closes; nothing here writes to a database, and the caller reads Endorsements.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' First, loop through all the Drivers
        Dim iDrv As Integer

        ' get the # of Drivers from the policy
        For iDrv = 0 To CType(Me.PolicyHolder.Policy, AUPolicy).NumOfDrivers - 1
            CreateEndorsement_DriverInfo(iDrv)
        Next

        Me.Close()
    End Sub

    ''' <summary>
    ''' Same show/hide toggle as the SSN button, applied to the driver license field.
    ''' </summary>
    Private Sub btnDrLicense_Click(sender As Object, e As EventArgs) Handles btnDrLicense.Click
        If btnDrLicense.Text = "Show" Then
            txtDrvDriverLicense.PasswordChar = ChrW(0)
            btnDrLicense.Text = "Hide"
        Else
            txtDrvDriverLicense.PasswordChar = "*"c
            btnDrLicense.Text = "Show"
        End If
    End Sub

    ''' <summary>
    ''' The new driver is appended, so its index is past the baseline driver count, and
    ''' CreateEndorsement_DriverInfo reports it as an added driver.
    ''' </summary>
    Private Sub btnDrvAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDrvAdd.Click
        Dim oDriver As AUDriver
        If Not CanAddDrivers Then Exit Sub

        oDriver = New AUDriver
        ' The default birth date is 30 years before today's local date, the same default
        ' ChangeDriverBindings applies to an empty birth date.
        oDriver.DOB = LocalTime.Date.AddYears(-30)
        CType(Me.PolicyHolder.Policy, AUPolicy).Drivers.Add(oDriver)
        ' The data source is reassigned so the list picks up the new name. DoEvents lets the list
        ' handle that change before the last entry, the new driver, is selected.
        lstDrivers.DataSource = CType(Me.PolicyHolder.Policy, AUPolicy).DriverNames
        System.Windows.Forms.Application.DoEvents()
        lstDrivers.SelectedIndex = (lstDrivers.Items.Count - 1)
        ChangingDrivers = True
        If Not pnlDriverEndorsment.Enabled Then
            pnlDriverEndorsment.Enabled = True
            pnlViolations.Enabled = True
        End If
        ChangeDriverBindings()
        txtDrvFirstName.Focus()
        btnDrvAdd.Enabled = Me.CanAddDrivers
        ' Remove stays disabled until the selection changes; lstDrivers_SelectedIndexChanged then
        ' enables it again and sets its caption.
        btnDrvRemove.Enabled = False
    End Sub

    ''' <summary>
    ''' The caption toggles between Remove and Recover. Drivers are only flagged Deleted, never
    ''' taken out of the list, so indexes stay aligned with the baseline policy for the endorsement
    ''' comparison.
    ''' </summary>
    Private Sub btnDrvRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDrvRemove.Click
        Dim iIndex As Integer
        'exit if can't
        If Not CanRemoveDrivers AndAlso btnDrvRemove.Text = "Remove" Then Exit Sub

        If CType(Me.PolicyHolder.Policy, AUPolicy).Drivers.Item(lstDrivers.SelectedIndex).Deleted Then
            ' Recovering makes a driver active again, so it obeys the same six-driver cap as
            ' adding one.
            If Me.CanAddDrivers Then
                CType(Me.PolicyHolder.Policy, AUPolicy).Drivers.Item(lstDrivers.SelectedIndex).Deleted = False
            Else
                MessageBox.Show(Me, String.Format("Currently only {0} drivers can be present on an Auto Policy. Please delete a driver before attempting to recover this one.", 6), "Too Many Drivers")
            End If
        Else
            CType(Me.PolicyHolder.Policy, AUPolicy).Drivers.Item(lstDrivers.SelectedIndex).Delete()
        End If
        ' The selection is saved before the data source is reassigned, because reassigning can
        ' move it. Setting it back with ChangingDrivers True raises SelectedIndexChanged, which
        ' rebinds and updates the button caption.
        iIndex = lstDrivers.SelectedIndex
        Me.ChangingDrivers = True
        lstDrivers.DataSource = CType(Me.PolicyHolder.Policy, AUPolicy).DriverNames
        lstDrivers.SelectedIndex = iIndex

        ' Deleted drivers keep their list entries, so this is true only when the policy has no
        ' drivers at all.
        If (lstDrivers.Items.Count < 1) Then
            pnlDriverEndorsment.Enabled = False
            pnlViolations.Enabled = False
        End If
        btnDrvAdd.Enabled = Me.CanAddDrivers
    End Sub

#End Region ' Button Events

#Region "Control Events"

    ''' <summary>
    ''' Handles both name fields. After a name is edited, ChangeDriverBindings runs with
    ''' ChangingDrivers False, so it refreshes the driver list to show the new name. It is skipped
    ''' during Load and while a full rebind is under way.
    ''' </summary>
    Private Sub txtFirstLastName_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDrvFirstName.Validating, txtDrvLastName.Validating
        If Me.FormLoading Then Exit Sub
        If Me.ChangingDrivers Then Exit Sub
        ChangeDriverBindings()
    End Sub

#End Region ' Control Events

#Region "Bind Users"

    ''' <summary>
    ''' Has two modes, chosen by ChangingDrivers. In the True mode it rebinds every field to the
    ''' driver at the list's selected index. In the False mode it reloads the names list, then
    ''' either rebinds directly or restores the selection so SelectedIndexChanged does the
    ''' rebinding.
    ''' </summary>
    Private Sub ChangeDriverBindings()
        Dim oDriver As AUDriver
        Dim iDriver As Integer
        'set tooltip
        MainToolTip.SetToolTip(lstDrivers, CStr(lstDrivers.SelectedItem))

        ' The driver panel, and with it the violations panel, is enabled only while the policy has
        ' at least one driver.
        pnlDriverEndorsment.Enabled = (CType(Me.PolicyHolder.Policy, AUPolicy).NumOfDrivers > 0)

        If pnlDriverEndorsment.Enabled Then
            pnlViolations.Enabled = True
        Else
            pnlViolations.Enabled = False
        End If

        If Me.ChangingDrivers Then
            ' Every binding is cleared before new ones are added. WinForms rejects a second
            ' binding on the same control property, and the old bindings would otherwise keep
            ' writing into the previous driver.
            txtDrvFirstName.DataBindings.Clear()
            txtDrvLastName.DataBindings.Clear()
            txtDrvSSN.DataBindings.Clear()
            dtpDrvDateOfBirth.DataBindings.Clear()
            txtDrvAge.DataBindings.Clear()
            cboDrvGender.DataBindings.Clear()
            ' Combo selections are reset to Nothing so the previous driver's choice is not left
            ' showing when the new driver's value does not match an item.
            cboDrvGender.SelectedItem = Nothing
            cboDrvMarital.DataBindings.Clear()
            cboDrvMarital.SelectedItem = Nothing
            cboDrvRelation.DataBindings.Clear()
            cboDrvRelation.SelectedItem = Nothing
            txtDrvDriverLicense.DataBindings.Clear()
            cboDrvStateLicensed.DataBindings.Clear()
            cboDrvStateLicensed.SelectedItem = Nothing
            cboDrvYearsLicensed.DataBindings.Clear()
            cboDrvYearsLicensed.SelectedItem = Nothing
            chkDrvExcluded.DataBindings.Clear()
            chkDrvSR22.DataBindings.Clear()
            txtDrvSR22CaseNumber.DataBindings.Clear()
            dtpDrvSR22Date.DataBindings.Clear()
            cboDrvSR22Reason.DataBindings.Clear()
            cboDrvSR22Reason.SelectedItem = Nothing
            cboDrvSR22State.DataBindings.Clear()
            cboDrvSR22State.SelectedItem = Nothing

            ' The driver is taken by list position, which is valid because deleted drivers keep
            ' their list entries.
            oDriver = CType(Me.PolicyHolder.Policy, AUPolicy).Drivers.Item(lstDrivers.SelectedIndex)
            ' The name fields push each keystroke into the driver at once (OnPropertyChanged);
            ' most other fields write back only when the control validates.
            txtDrvFirstName.DataBindings.Add(New Binding("Text", oDriver, "FirstName", False, DataSourceUpdateMode.OnPropertyChanged))
            txtDrvLastName.DataBindings.Add(New Binding("Text", oDriver, "LastName", False, DataSourceUpdateMode.OnPropertyChanged))
            txtDrvSSN.DataBindings.Add(New Binding("Text", oDriver, "SSN", False, DataSourceUpdateMode.OnValidation))
            ' With formatting enabled, PRISATROConstants.InvalidDate stands for an empty date on the
            ' driver.
            dtpDrvDateOfBirth.DataBindings.Add(New Binding("Value", oDriver, "DOB",
                                                           True, DataSourceUpdateMode.OnPropertyChanged,
                                                           PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
            txtDrvAge.DataBindings.Add(New Binding("Text", oDriver, "Age", False, DataSourceUpdateMode.OnValidation))
            cboDrvGender.DataBindings.Add(New Binding("SelectedItem", oDriver, "Sex", False, DataSourceUpdateMode.OnValidation))
            cboDrvMarital.DataBindings.Add(New Binding("SelectedItem", oDriver, "Marital", False, DataSourceUpdateMode.OnValidation))
            cboDrvRelation.DataBindings.Add(New Binding("SelectedItem", oDriver, "Relation", False, DataSourceUpdateMode.OnValidation))
            txtDrvDriverLicense.DataBindings.Add(New Binding("Text", oDriver, "DrvLicenseNumber", False, DataSourceUpdateMode.OnValidation))
            ' The state combos bind SelectedValue rather than SelectedItem; they are the two
            ' combos filled by LoadStates in Load.
            cboDrvStateLicensed.DataBindings.Add(New Binding("SelectedValue", oDriver, "StateLicensed", False, DataSourceUpdateMode.OnPropertyChanged))
            cboDrvYearsLicensed.DataBindings.Add(New Binding("SelectedItem", oDriver, "LicensePeriod", False, DataSourceUpdateMode.OnValidation))
            chkDrvExcluded.DataBindings.Add(New Binding("Checked", oDriver, "Excluded", False, DataSourceUpdateMode.OnValidation, False))
            chkDrvSR22.DataBindings.Add(New Binding("Checked", oDriver, "SR22", False, DataSourceUpdateMode.OnValidation, False))
            txtDrvSR22CaseNumber.DataBindings.Add(New Binding("Text", oDriver, "SR22CaseNumber", False, DataSourceUpdateMode.OnValidation))
            dtpDrvSR22Date.DataBindings.Add(New Binding("Value", oDriver, "SR22Date",
                                                        True, DataSourceUpdateMode.OnPropertyChanged,
                                                        PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
            cboDrvSR22Reason.DataBindings.Add(New Binding("SelectedItem", oDriver, "SR22Reason", False, DataSourceUpdateMode.OnValidation))
            cboDrvSR22State.DataBindings.Add(New Binding("SelectedValue", oDriver, "SR22State", False, DataSourceUpdateMode.OnPropertyChanged))

            ' If the driver has no birth date, the picker is given the 30-years-ago default.
            ' Through the OnPropertyChanged binding, that default is also written onto the driver.
            If dtpDrvDateOfBirth.Value = PRISATROConstants.InvalidDate Then
                dtpDrvDateOfBirth.Value = LocalTime.Date.AddYears(-30)
            End If
            ' Reset here so later name validations take the refresh path rather than rebinding
            ' again.
            ChangingDrivers = False
        Else
            ' Consumes the nested call raised by reassigning the data source below, so that call
            ' does not start yet another refresh.
            If LoadingDrivers Then
                LoadingDrivers = False
            Else
                ' Example: after editing driver 2's name (index 1), reassigning the data source
                ' may move the selection to 0. Then 1 is restored, and SelectedIndexChanged
                ' rebinds. If the selection stayed at 1, no event fires, so the method rebinds by
                ' calling itself with ChangingDrivers True.
                iDriver = lstDrivers.SelectedIndex
                LoadingDrivers = True
                lstDrivers.DataSource = CType(Me.PolicyHolder.Policy, AUPolicy).DriverNames
                ChangingDrivers = True
                If iDriver = lstDrivers.SelectedIndex Then
                    ChangeDriverBindings()
                Else
                    lstDrivers.SelectedIndex = iDriver
                End If
            End If
        End If
    End Sub

#End Region ' Bind Users

#Region "--- Process Current Information for Endorsements ---"

    ''' <summary>
    ''' Compares the driver at index on the edited policy with the same index on the baseline. Below
    ''' the baseline count, a deleted driver yields a remove endorsement; otherwise it yields a
    ''' modify endorsement if any field differs, plus a violations endorsement if needed. At or past
    ''' the count, an active driver yields an add endorsement. For example, two baseline drivers
    ''' plus one added give indexes 0 and 1 compared and index 2 added.
    ''' </summary>
    Public Sub CreateEndorsement_DriverInfo(ByVal index As Integer)
        Dim oNewPolicy As AUPolicy = CType(Me.PolicyHolder.Policy, AUPolicy)
        Dim oOrigPolicy As AUPolicy = CType(Me.OrigPolicyHolder.Policy, AUPolicy)

        'Process the drivers
        If index < oOrigPolicy.NumOfDrivers Then
            Dim oNewDriver As AUDriver = oNewPolicy.Drivers(index)
            Dim oOrigDriver As AUDriver = oOrigPolicy.Drivers(index)

            'case 2. New Driver has been Deleted.
            If oNewDriver.Deleted Then
                'Deletes only add an record to the table, it doen't update or change the discount factores, hence no premium change.

                Dim oEndorsement As New Endorsement
                ' The driver number in the type is 1-based: index 0 gives "REMOVE DRIVER 1".
                oEndorsement.Type = "CHANGE REQUEST - REMOVE DRIVER " & (index + 1)
                ' Labels are padded to 20 characters so the values line up in one column under a
                ' 62-dash rule; the same layout is used for every driver and violation block.
                oEndorsement.Text = "ORIGINAL DRIVER INFO" & Environment.NewLine &
                                     "".PadRight(62, "-"c) & Environment.NewLine &
                                     "FIRST NAME".PadRight(20) & oOrigDriver.FirstName & Environment.NewLine &
                                     "LAST NAME".PadRight(20) & oOrigDriver.LastName & Environment.NewLine &
                                     "SOCIAL SECURITY #".PadRight(20) & oOrigDriver.SSN & Environment.NewLine &
                                     "DATE OF BIRTH".PadRight(20) & oOrigDriver.DOB & Environment.NewLine &
                                     "AGE".PadRight(20) & oOrigDriver.Age & Environment.NewLine &
                                     "GENDER".PadRight(20) & oOrigDriver.Sex & Environment.NewLine &
                                     "MARITAL STATUS".PadRight(20) & oOrigDriver.Marital & Environment.NewLine &
                                     "REL. TO INSURED".PadRight(20) & oOrigDriver.Relation & Environment.NewLine &
                                     "DRIVER LICENSE #".PadRight(20) & oOrigDriver.DrvLicenseNumber & Environment.NewLine &
                                     "STATE LICENSED".PadRight(20) & oOrigDriver.StateLicensed & Environment.NewLine &
                                     "YEARS LICENSED".PadRight(20) & oOrigDriver.LicensePeriod & Environment.NewLine &
                                     "EXCLUDED".PadRight(20) & PRISATROConstants.BoolToYesNo(oOrigDriver.Excluded) & Environment.NewLine &
                                     "SR-22".PadRight(20) & PRISATROConstants.BoolToYesNo(oOrigDriver.SR22) & Environment.NewLine &
                                     "SR-22 DATE".PadRight(20) & oOrigDriver.SR22Date & Environment.NewLine &
                                     "SR-22 STATE".PadRight(20) & oOrigDriver.SR22State & Environment.NewLine &
                                     "SR-22 CASE #".PadRight(20) & oOrigDriver.SR22CaseNumber & Environment.NewLine &
                                     "SR-22 REASON".PadRight(20) & oOrigDriver.SR22Reason

                'If old driver is deleted there is no premium change, just deleting the entries in the table
                oEndorsement.PremiumChange = 0
                ' A deleted baseline driver gets only this endorsement; edits or violation changes
                ' made before it was deleted are not reported.
                Me.Endorsements.Add(oEndorsement)

            Else 'case 3. Driver has been modified
                'Identify if any of the main driver info has been changed and update the Endorsement if there is a change.
                If (oNewDriver.FirstName <> oOrigDriver.FirstName) OrElse
                   (oNewDriver.LastName <> oOrigDriver.LastName) OrElse
                   (oNewDriver.SSN <> oOrigDriver.SSN) OrElse
                   (oNewDriver.DOB <> oOrigDriver.DOB) OrElse
                   (oNewDriver.Age <> oOrigDriver.Age) OrElse
                   (oNewDriver.Sex <> oOrigDriver.Sex) OrElse
                   (oNewDriver.Marital <> oOrigDriver.Marital) OrElse
                   (oNewDriver.Relation <> oOrigDriver.Relation) OrElse
                   (oNewDriver.DrvLicenseNumber <> oOrigDriver.DrvLicenseNumber) OrElse
                   (oNewDriver.StateLicensed <> oOrigDriver.StateLicensed) OrElse
                   (oNewDriver.LicensePeriod <> oOrigDriver.LicensePeriod) OrElse
                   (oNewDriver.Excluded <> oOrigDriver.Excluded) OrElse
                   (oNewDriver.SR22 <> oOrigDriver.SR22) OrElse
                   (oNewDriver.SR22Date <> oOrigDriver.SR22Date) OrElse
                   (oNewDriver.SR22State <> oOrigDriver.SR22State) OrElse
                   (oNewDriver.SR22CaseNumber <> oOrigDriver.SR22CaseNumber) OrElse
                   (oNewDriver.SR22Reason <> oOrigDriver.SR22Reason) Then

                    Dim oDriverEndorsement As New Endorsement
                    oDriverEndorsement.Type = "CHANGE REQUEST - MODIFY DRIVER " & (index + 1)
                    ' The updated block comes first, then two blank lines, then the original
                    ' block, using the same labels.
                    oDriverEndorsement.Text = "UPDATED DRIVER INFO" & Environment.NewLine &
                                            "".PadRight(62, "-"c) & Environment.NewLine &
                                            "FIRST NAME".PadRight(20) & oNewDriver.FirstName & Environment.NewLine &
                                            "LAST NAME".PadRight(20) & oNewDriver.LastName & Environment.NewLine &
                                            "SOCIAL SECURITY #".PadRight(20) & oNewDriver.SSN & Environment.NewLine &
                                            "DATE OF BIRTH".PadRight(20) & oNewDriver.DOB & Environment.NewLine &
                                            "AGE".PadRight(20) & oNewDriver.Age & Environment.NewLine &
                                            "GENDER".PadRight(20) & oNewDriver.Sex & Environment.NewLine &
                                            "MARITAL STATUS".PadRight(20) & oNewDriver.Marital & Environment.NewLine &
                                            "REL. TO INSURED".PadRight(20) & oNewDriver.Relation & Environment.NewLine &
                                            "DRIVER LICENSE #".PadRight(20) & oNewDriver.DrvLicenseNumber & Environment.NewLine &
                                            "STATE LICENSED".PadRight(20) & oNewDriver.StateLicensed & Environment.NewLine &
                                            "YEARS LICENSED".PadRight(20) & oNewDriver.LicensePeriod & Environment.NewLine &
                                            "EXCLUDED".PadRight(20) & PRISATROConstants.BoolToYesNo(oNewDriver.Excluded) & Environment.NewLine &
                                            "SR-22".PadRight(20) & PRISATROConstants.BoolToYesNo(oNewDriver.SR22) & Environment.NewLine &
                                            "SR-22 DATE".PadRight(20) & oNewDriver.SR22Date & Environment.NewLine &
                                            "SR-22 STATE".PadRight(20) & oNewDriver.SR22State & Environment.NewLine &
                                            "SR-22 CASE #".PadRight(20) & oNewDriver.SR22CaseNumber & Environment.NewLine &
                                            "SR-22 REASON".PadRight(20) & oNewDriver.SR22Reason & Environment.NewLine &
                                             Environment.NewLine &
                                             Environment.NewLine &
                                            "ORIGINAL DRIVER INFO" & Environment.NewLine &
                                            "".PadRight(62, "-"c) & Environment.NewLine &
                                            "FIRST NAME".PadRight(20) & oOrigDriver.FirstName & Environment.NewLine &
                                            "LAST NAME".PadRight(20) & oOrigDriver.LastName & Environment.NewLine &
                                            "SOCIAL SECURITY #".PadRight(20) & oOrigDriver.SSN & Environment.NewLine &
                                            "DATE OF BIRTH".PadRight(20) & oOrigDriver.DOB & Environment.NewLine &
                                            "AGE".PadRight(20) & oOrigDriver.Age & Environment.NewLine &
                                            "GENDER".PadRight(20) & oOrigDriver.Sex & Environment.NewLine &
                                            "MARITAL STATUS".PadRight(20) & oOrigDriver.Marital & Environment.NewLine &
                                            "REL. TO INSURED".PadRight(20) & oOrigDriver.Relation & Environment.NewLine &
                                            "DRIVER LICENSE #".PadRight(20) & oOrigDriver.DrvLicenseNumber & Environment.NewLine &
                                            "STATE LICENSED".PadRight(20) & oOrigDriver.StateLicensed & Environment.NewLine &
                                            "YEARS LICENSED".PadRight(20) & oOrigDriver.LicensePeriod & Environment.NewLine &
                                            "EXCLUDED".PadRight(20) & PRISATROConstants.BoolToYesNo(oOrigDriver.Excluded) & Environment.NewLine &
                                            "SR-22".PadRight(20) & PRISATROConstants.BoolToYesNo(oOrigDriver.SR22) & Environment.NewLine &
                                            "SR-22 DATE".PadRight(20) & oOrigDriver.SR22Date & Environment.NewLine &
                                            "SR-22 STATE".PadRight(20) & oOrigDriver.SR22State & Environment.NewLine &
                                            "SR-22 CASE #".PadRight(20) & oOrigDriver.SR22CaseNumber & Environment.NewLine &
                                            "SR-22 REASON".PadRight(20) & oOrigDriver.SR22Reason

                    ' Like the other driver endorsements in this method, this one carries a
                    ' premium change of 0.
                    oDriverEndorsement.PremiumChange = 0
                    Me.Endorsements.Add(oDriverEndorsement)
                End If

                'case 4. Driver violations section.
                Dim oViolationEndorsement As New Endorsement
                ' Built up across the loop and added only if at least one violation block was
                ' written, so a driver whose violations did not change gets no violations
                ' endorsement.
                oViolationEndorsement.Type = "CHANGE REQUEST - MODIFY DRIVER " & (index + 1) & " VIOLATIONS"

                'Comapre viloations entered before and after:
                For i As Integer = 0 To oNewDriver.Violations.Count - 1
                    'Condition is to avoid calling array with a higher or equal index for results that doesn't exist.
                    If i < oOrigDriver.Violations.Count Then
                        'If record is deleted
                        If oNewDriver.Violations(i).Deleted Then
                            ' The blank-line separator goes only between blocks, never before the
                            ' first one.
                            If Not String.IsNullOrEmpty(oViolationEndorsement.Text) Then oViolationEndorsement.Text += (Environment.NewLine & Environment.NewLine & Environment.NewLine & Environment.NewLine)
                            ' Violations are also matched by position. Below the baseline count,
                            ' only a deletion is reported; edits to existing violations are not.
                            ' Example: baseline 2, now 3 with index 0 deleted gives one REMOVED
                            ' block followed by one ADDED block.
                            oViolationEndorsement.Text += ("REMOVED VIOLATION" & Environment.NewLine & Environment.NewLine &
                                                            "ORIGINAL VIOLATION INFO" & Environment.NewLine &
                                                            "".PadRight(62, "-"c) & Environment.NewLine &
                                                            "VIOLATION DATE".PadRight(20) & oNewDriver.Violations(i).ViolationDate & Environment.NewLine &
                                                            "NAME".PadRight(20) & oNewDriver.Violations(i).Name & Environment.NewLine &
                                                            "ATTRIBUTE 1".PadRight(20) & oNewDriver.Violations(i).Attribute1 & Environment.NewLine &
                                                            "ATTRIBUTE 2".PadRight(20) & oNewDriver.Violations(i).Attribute2 & Environment.NewLine &
                                                            "NOTES".PadRight(20) & oNewDriver.Violations(i).Notes)
                        End If
                    Else
                        'means a violation is added
                        'If record is already deleted don't consider
                        If oNewDriver.Violations(i).Deleted Then
                            Continue For
                        End If
                        ' A violation added and then deleted on this form was skipped above, so it
                        ' never produces a block.
                        If Not String.IsNullOrEmpty(oViolationEndorsement.Text) Then oViolationEndorsement.Text += (Environment.NewLine & Environment.NewLine & Environment.NewLine & Environment.NewLine)
                        oViolationEndorsement.Text += ("ADDED VIOLATION" & Environment.NewLine & Environment.NewLine &
                                                            "VIOLATION INFO" & Environment.NewLine &
                                                            "".PadRight(62, "-"c) & Environment.NewLine &
                                                            "VIOLATION DATE".PadRight(20) & oNewDriver.Violations(i).ViolationDate & Environment.NewLine &
                                                            "NAME".PadRight(20) & oNewDriver.Violations(i).Name & Environment.NewLine &
                                                            "ATTRIBUTE 1".PadRight(20) & oNewDriver.Violations(i).Attribute1 & Environment.NewLine &
                                                            "ATTRIBUTE 2".PadRight(20) & oNewDriver.Violations(i).Attribute2 & Environment.NewLine &
                                                            "NOTES".PadRight(20) & oNewDriver.Violations(i).Notes)
                    End If
                Next

                oViolationEndorsement.PremiumChange = 0
                ' Skipped when no block was written.
                If Not String.IsNullOrEmpty(oViolationEndorsement.Text) Then Me.Endorsements.Add(oViolationEndorsement)
            End If

        Else 'case# 1 = New Driver is added.
            ' Past the baseline count, so this driver was added on this form; it is reported only
            ' if it is still active.
            Dim oNewDriver As AUDriver = oNewPolicy.Drivers(index)
            'If record is deleted don't record an endorsement
            If oNewDriver.Deleted Then Exit Sub

            Dim oDriverEndorsement As New Endorsement
            ' Unlike remove and modify, the add type carries no driver number.
            oDriverEndorsement.Type = "CHANGE REQUEST - ADD DRIVER"
            oDriverEndorsement.Text = "DRIVER INFO" & Environment.NewLine &
                                    "".PadRight(62, "-"c) & Environment.NewLine &
                                    "FIRST NAME".PadRight(20) & oNewDriver.FirstName & Environment.NewLine &
                                    "LAST NAME".PadRight(20) & oNewDriver.LastName & Environment.NewLine &
                                    "SOCIAL SECURITY #".PadRight(20) & oNewDriver.SSN & Environment.NewLine &
                                    "DATE OF BIRTH".PadRight(20) & oNewDriver.DOB & Environment.NewLine &
                                    "AGE".PadRight(20) & oNewDriver.Age & Environment.NewLine &
                                    "GENDER".PadRight(20) & oNewDriver.Sex & Environment.NewLine &
                                    "MARITAL STATUS".PadRight(20) & oNewDriver.Marital & Environment.NewLine &
                                    "REL. TO INSURED".PadRight(20) & oNewDriver.Relation & Environment.NewLine &
                                    "DRIVER LICENSE #".PadRight(20) & oNewDriver.DrvLicenseNumber & Environment.NewLine &
                                    "STATE LICENSED".PadRight(20) & oNewDriver.StateLicensed & Environment.NewLine &
                                    "YEARS LICENSED".PadRight(20) & oNewDriver.LicensePeriod & Environment.NewLine &
                                    "EXCLUDED".PadRight(20) & PRISATROConstants.BoolToYesNo(oNewDriver.Excluded) & Environment.NewLine &
                                    "SR-22".PadRight(20) & PRISATROConstants.BoolToYesNo(oNewDriver.SR22) & Environment.NewLine &
                                    "SR-22 DATE".PadRight(20) & oNewDriver.SR22Date & Environment.NewLine &
                                    "SR-22 STATE".PadRight(20) & oNewDriver.SR22State & Environment.NewLine &
                                    "SR-22 CASE #".PadRight(20) & oNewDriver.SR22CaseNumber & Environment.NewLine &
                                    "SR-22 REASON".PadRight(20) & oNewDriver.SR22Reason

            'case 1. New Driver has been added.
            oDriverEndorsement.PremiumChange = 0
            Me.Endorsements.Add(oDriverEndorsement)
        End If

    End Sub

#End Region

#Region "Drivers - Violations"

    ''' <summary>
    ''' Rebuilds the grid from the selected driver's violations that are not flagged Deleted. Grid
    ''' rows therefore follow that filtered list, not the positions in Violations. The grid's data
    ''' source and rows are cleared before the new list is assigned.
    ''' </summary>
    Private Sub ChangeViolationBindings()
        Dim lstViolations As BindingList(Of Violation)

        Me.rgvViolations.MasterGridViewTemplate.AutoGenerateColumns = False
        Me.rgvViolations.DataSource = Nothing
        Me.rgvViolations.Rows.Clear()
        lstViolations = New BindingList(Of Violation)
        For Each viol As Violation In CType(Me.PolicyHolder.Policy, AUPolicy).Drivers(Me.lstDrivers.SelectedIndex).Violations
            If Not viol.Deleted Then
                lstViolations.Add(viol)
            End If
        Next
        Me.rgvViolations.DataSource = lstViolations
    End Sub

    ''' <summary>
    ''' Builds the lookup list for the violation column by walking two code ranges, one per state,
    ''' through ViolNameByCode. Each name is used as both display text and tag, so the column stores
    ''' the violation name itself.
    ''' </summary>
    Private Sub ConfigureViolationsGrid()
        Dim iCtr As Integer = 1
        Dim lst As List(Of ItemWithTag) = New List(Of ItemWithTag)
        Dim sName As String = String.Empty
        Dim olvc As Telerik.WinControls.UI.GridViewComboBoxColumn

        ' first, CA
        For iCtr = 1 To 142
            sName = AUConstants.ViolNameByCode(iCtr, USState.California)
            lst.Add(New ItemWithTag(sName, sName, -1))
        Next

        ' last, AZ
        For iCtr = 501 To 734
            sName = AUConstants.ViolNameByCode(iCtr, USState.Arizona)
            lst.Add(New ItemWithTag(sName, sName, -1))
        Next

        With Me.rgvViolations.MasterGridViewTemplate
            .AutoGenerateColumns = False

            ' The columns are found by name, so the designer must define "ViolationDate" as a date
            ' column and "Violation" as a combo column.
            CType(Me.rgvViolations.Columns("ViolationDate"), Telerik.WinControls.UI.GridViewDateTimeColumn).FormatString = "{0:MM/dd/yyyy}"
            CType(Me.rgvViolations.Columns("ViolationDate"), Telerik.WinControls.UI.GridViewDateTimeColumn).DataEditFormatString = "MM/dd/yyyy"

            olvc = CType(Me.rgvViolations.Columns("Violation"), Telerik.WinControls.UI.GridViewComboBoxColumn)
            olvc.DataSource = lst
            olvc.DisplayMember = "Value"
            olvc.ValueMember = "Tag"
            ' The grid sorts by violation name, so row order need not match the order of the
            ' driver's Violations list.
            Me.rgvViolations.Columns("Violation").SortOrder = Telerik.WinControls.UI.RadSortOrder.Ascending
        End With
    End Sub

    ''' <summary>
    ''' First deletes every accidentInfo row for this client, retrying once on a new connection if
    ''' the error is retryable. It then physically removes drivers flagged Deleted. Before removing
    ''' them, it shifts violation DriverLinkID values down and resets the RecordID of violations on
    ''' kept drivers to -1. Errors are logged and rethrown, and the connection is closed in Finally.
    ''' </summary>
    Private Sub CleanUpDriverAndViolationsLists()
        'get rid of any Drivers marked as deleted -- finally
        Dim oDB As New PRISATRO.Utilities.Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)

        Dim lstIndexesToDelete As New List(Of Integer)
        Dim iIndex As Integer

        'first, delete the violations
        Try
            Try
                oDB.ExecSqlStatement(String.Format("DELETE FROM accidentInfo WHERE ClientID = {0}", PolicyHolder.RecordID))
            Catch ex As Exception
                If ExceptionIsRetryable(ex) Then
                    oDB = New PRISATRO.Utilities.Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)
                    oDB.ExecSqlStatement(String.Format("DELETE FROM accidentInfo WHERE ClientID = {0}", PolicyHolder.RecordID))
                Else
                    Throw
                End If
            End Try

            ' Example: drivers 0 to 3 with 1 and 3 deleted. Deleting 1 lowers DriverLinkID for the
            ' violations of drivers 1, 2 and 3. Deleting 3 lowers driver 3's violations once more,
            ' matching the positions the remaining drivers will take.
            For iDriver As Integer = 0 To CType(Me.PolicyHolder.Policy, AUPolicy).NumOfDrivers - 1
                If CType(Me.PolicyHolder.Policy, AUPolicy).Drivers.Item(iDriver).Deleted Then
                    'mark this for later removal 
                    lstIndexesToDelete.Add(iDriver)

                    'change the 'DriverIndex' of the violations below this sector,
                    'because the is going to change once we remove this driver
                    '-- for the ones above, that are not going to change...ignore
                    For iChange As Integer = iDriver To CType(Me.PolicyHolder.Policy, AUPolicy).NumOfDrivers - 1
                        For Each viol As Violation In CType(Me.PolicyHolder.Policy, AUPolicy).Drivers(iChange).Violations
                            viol.DriverLinkID = (viol.DriverLinkID - 1)
                        Next
                    Next
                Else
                    'bypass(don't delete) the violations, because they will be deleted on the ProcessValuesForSave()
                    '-- due to the policy itself
                    For Each viol As Violation In CType(Me.PolicyHolder.Policy, AUPolicy).Drivers(iDriver).Violations
                        viol.RecordID = -1
                    Next

                End If
            Next
            'Remove Driver from list
            iIndex = 0
            ' Indexes were collected in ascending order, and each earlier removal shifts later
            ' drivers down by one. So with 1 and 3 marked, this calls RemoveAt(1) and then
            ' RemoveAt(2).
            For Each iDriver As Integer In lstIndexesToDelete
                CType(Me.PolicyHolder.Policy, AUPolicy).Drivers.RemoveAt(iDriver - iIndex)
                iIndex += 1
            Next

        Catch ex As Exception
            Logging.Log(ex.ToString)
            Throw
        Finally
            oDB.CloseConnection()
        End Try
    End Sub


    ''' <summary>
    ''' The link caption doubles as the state: Show docks the violations panel to fill the form, and
    ''' Hide docks it back to the bottom.
    ''' </summary>
    Private Sub lnkExpandViolations_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkExpandViolations.LinkClicked
        Select Case lnkExpandViolations.Text
            Case "Show"
                pnlViolations.Dock = Global.System.Windows.Forms.DockStyle.Fill
                pnlViolations.BringToFront()
                lnkExpandViolations.Text = "Hide"
            Case "Hide"
                pnlViolations.Dock = Global.System.Windows.Forms.DockStyle.Bottom
                pnlViolations.BringToFront()
                lnkExpandViolations.Text = "Show"
        End Select
    End Sub

    ''' <summary>
    ''' The button is disabled while the row is added and put into edit, then enabled again.
    ''' </summary>
    Private Sub btnDrvAddViolation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDrvAddViolation.Click
        Dim viol As Violation

        Me.btnDrvAddViolation.Enabled = False
        ' The new violation gets the 1-based driver number and the holder's RecordID; it is added
        ' directly to the selected driver's Violations, and the grid is then rebuilt from that
        ' list.
        viol = New Violation(lstDrivers.SelectedIndex + 1, Me.PolicyHolder.RecordID)
        CType(Me.PolicyHolder.Policy, AUPolicy).Drivers(Me.lstDrivers.SelectedIndex).Violations.Add(viol)

        ChangeViolationBindings()

        'Set Focus on Violation Added
        CType(rgvViolations, Control).Focus()
        'Select Added Row
        Me.rgvViolations.GridElement.BeginUpdate()
        ' Makes the first cell of the grid's last row current inside BeginUpdate/EndUpdate, then
        ' opens it for editing.
        CType(Me.rgvViolations.Rows(rgvViolations.RowCount - 1), Telerik.WinControls.UI.GridViewRowInfo).Cells(0).RowInfo.IsCurrent = True
        CType(Me.rgvViolations.Rows(rgvViolations.RowCount - 1), Telerik.WinControls.UI.GridViewRowInfo).Cells(0).ColumnInfo.IsCurrent = True
        Me.rgvViolations.GridElement.EndUpdate(True)
        rgvViolations.BeginEdit()

        Me.btnDrvAddViolation.Enabled = True
    End Sub

    ''' <summary>
    ''' Does nothing without a selected row. It sets the current row's IsDeleted cell, and the
    ''' rebind then leaves out violations flagged Deleted, so the violation stays in the driver's
    ''' list for the endorsement comparison.
    ''' </summary>
    Private Sub btnDrvRemoveViolation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDrvRemoveViolation.Click
        If Me.rgvViolations.SelectedRows.Count < 1 Then Exit Sub

        Me.btnDrvRemoveViolation.Enabled = False
        Me.rgvViolations.CurrentRow.Cells("IsDeleted").Value = True

        ChangeViolationBindings()
        Me.btnDrvRemoveViolation.Enabled = True
    End Sub

    ''' <summary>
    ''' Every selection change forces a full rebind. The Remove button's caption is then set from
    ''' the driver's Deleted flag, and btnDrvRemove_Click reads that caption as its mode. Recover is
    ''' enabled only while the six-driver cap allows another active driver.
    ''' </summary>
    Private Sub lstDrivers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstDrivers.SelectedIndexChanged
        Me.ChangingDrivers = True
        ChangeDriverBindings()
        If CType(Me.PolicyHolder.Policy, AUPolicy).Drivers.Item(lstDrivers.SelectedIndex).Deleted Then
            btnDrvRemove.Text = "Recover"
            btnDrvRemove.Enabled = Me.CanAddDrivers
            MainToolTip.SetToolTip(btnDrvRemove, String.Empty)
            MainToolTip.SetToolTip(btnDrvRemove, "Click here to place the currently selected Driver back on this Policy.")
        Else
            btnDrvRemove.Text = "Remove"
            btnDrvRemove.Enabled = Me.CanRemoveDrivers
            MainToolTip.SetToolTip(btnDrvRemove, String.Empty)
            MainToolTip.SetToolTip(btnDrvRemove, "Click here to Remove the currently selected Driver from this Policy.")
        End If
    End Sub

    ''' <summary>
    ''' The SR-22 detail group is editable only while the SR-22 box is checked.
    ''' </summary>
    Private Sub chkDrvSR22_CheckedChanged(sender As Object, e As EventArgs)
        grpDrvSR22.Enabled = chkDrvSR22.Checked
    End Sub

#End Region  'Drivers - Violations

End Class
