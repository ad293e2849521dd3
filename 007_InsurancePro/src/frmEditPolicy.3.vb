' Holds the policy-editing form's session state, its constructor and the methods that bind its
' controls to the policy being edited. The constructor keeps the caller's PolicyHolder, snapshots
' a clone, fills defaults for missing payment and finance values, picks a fee manager and then
' calls InitializeForm. The Bind* methods attach WinForms Binding objects from controls to
' PolicyHolder, to its Policy (read as an auto or homeowners policy) and to Insured, each choosing
' when edits flow back to the object. The timestamp fields chain from the moment the form is built
' to a two-hour lock expiry and two warning times before it. AddToList writes one value into a
' named table column inside a transaction.
#Region "Imports"

Imports PRISATRO.Utilities
Imports InsurancePro.Setup
Imports PRISATRO.Utilities.Email
Imports System.ComponentModel
Imports InsurancePro.ListClasses
Imports PRISATRO.Insurance.ObjectModel
Imports Scanning.CategoryIndexClasses
Imports InsurancePro.AgencyLocations
Imports System.Data.SqlClient
Imports PRISATRO.Utilities.Logging
Imports InsurancePro.CustomObjects
Imports PRISATRO.Insurance.AU.Endorsements
Imports Telerik.WinControls.UI
Imports InsurancePro.EditForms.SubForms

#End Region

#Region "Class frmEditPolicy"
Partial Public Class frmEditPolicy
    Inherits System.Windows.Forms.Form

#Region "Global Control Variables"

    ''' <summary>
    ''' Field initializers run in declaration order before the constructor body, so this start time
    ''' is set first and the three times below are derived from it.
    ''' </summary>
    Private m_dtStartTime As DateTime = LocalTime()

    ''' <summary>
    ''' The lock expires 120 minutes after the form was created; opening at 9:00 gives an expiry of
    ''' 11:00.
    ''' </summary>
    Private m_dtLockExpires As DateTime = m_dtStartTime.AddMinutes(120)

    ''' <summary>
    ''' Thirty minutes before expiry; with the 9:00 example this is 10:30.
    ''' </summary>
    Private m_dt30MinWarning As DateTime = m_dtLockExpires.AddMinutes(-30)

    ''' <summary>
    ''' Five minutes before expiry; with the 9:00 example this is 10:55.
    ''' </summary>
    Private m_dt5MinWarning As DateTime = m_dtLockExpires.AddMinutes(-5)

    Private m_bDeclined30MinWarning As Boolean = False

    Private m_bDeclined5MinWarning As Boolean = False

    Private m_bChangingEffDate As Boolean = False

    Private m_bChangingDrivers As Boolean = False

    Private m_bChangingOwners As Boolean = False

    Private m_bChangingContacts As Boolean = False

    Private m_bChangingVehicles As Boolean = False

    Private m_bChangingPersons As Boolean = False

    Private m_bFormLoading As Boolean = True

    Private m_bIsRenewing As Boolean = False

    Private m_bIsRewriting As Boolean = False

    Private m_bLoadingDrivers As Boolean = False

    Private m_bLoadingVehicles As Boolean = False

    Private m_bLoadingOwners As Boolean = False

    Private m_bLoadingPersons As Boolean = False

    Private m_bLoadingVehicleData As Boolean = False

    Private m_bUserClosedForm As Boolean = False

    Private m_lstAgencies As New List(Of AgencyInfo)

    Private m_lstAgents As New List(Of AgentInfo)

    Private m_lstCompanies As New List(Of CompanyInfo)

    Private m_lstCustomFieldDefaultValues As New List(Of List(Of CustomFieldDefaultValue))

    Private m_lstEndorsements As New List(Of Endorsement)

    Private m_bSkipEndorsementEvents As Boolean = False

    Private m_dblEndorsementProratedValue As Double = 0

#End Region

#Region "Public Properties"

    Public Property IsRewriting As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bIsRewriting
        End Get
        <DebuggerStepThrough()>
        Set(value As Boolean)
            m_bIsRewriting = value
        End Set
    End Property

    ''' <summary>
    ''' The private Loading* properties just wrap their flags, and DebuggerStepThrough keeps the
    ''' debugger from stepping into these one-line accessors.
    ''' </summary>
    Private Property LoadingDrivers As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bLoadingDrivers
        End Get
        <DebuggerStepThrough()>
        Set(value As Boolean)
            m_bLoadingDrivers = value
        End Set
    End Property

    Private Property LoadingOwners As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bLoadingOwners
        End Get
        <DebuggerStepThrough()>
        Set(value As Boolean)
            m_bLoadingOwners = value
        End Set
    End Property

    Private Property LoadingPersons As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bLoadingPersons
        End Get
        <DebuggerStepThrough()>
        Set(value As Boolean)
            m_bLoadingPersons = value
        End Set
    End Property

    Private Property LoadingVehicles As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bLoadingVehicles
        End Get
        <DebuggerStepThrough()>
        Set(value As Boolean)
            m_bLoadingVehicles = value
        End Set
    End Property

    Private Property LoadingVehicleData As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bLoadingVehicleData
        End Get
        <DebuggerStepThrough()>
        Set(value As Boolean)
            m_bLoadingVehicleData = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the clone made in the constructor before defaults were applied, so it still holds
    ''' the -1 payment values and blank finance company that PolicyHolder no longer has.
    ''' </summary>
    Public ReadOnly Property OrigPolicyHolder As PolicyHolder
        <DebuggerStepThrough()>
        Get
            Return m_oOrigPolicyHolder
        End Get
    End Property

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

    ''' <summary>
    ''' Header text built from the policy type, trimmed and upper-cased, so " Auto" becomes "AUTO
    ''' POLICY"; PolicyType must not be Nothing when this is read.
    ''' </summary>
    Public ReadOnly Property PolicyTypeTitle As String
        <DebuggerStepThrough()>
        Get
            Return PolicyHolder.PolicyType.ToUpper.Trim & " POLICY"
        End Get
    End Property

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' InitializeComponent must run before any line that touches labels or Timer_RecordLockWarning,
    ''' because those controls are created there.
    ''' </summary>
    Public Sub New(ByRef oPolicy As PolicyHolder)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_oPolicyHolder = oPolicy

        m_oPolicyHolder.CompanyLinkID = oPolicy.CompanyLinkID

        ' The clone is taken before the defaults below, so the original snapshot keeps the values
        ' exactly as they were passed in.
        m_oOrigPolicyHolder = m_oPolicyHolder.Clone()

        ' -1 marks an unset due day; it becomes day 23 of the month.
        If m_oPolicyHolder.PaymentDueDay = -1 Then
            m_oPolicyHolder.PaymentDueDay = 23
        End If

        ' An unset payment option becomes PaidMonthly, so cboPaymentOption.SelectedIndex in
        ' BindAccountingTabData gets a real index instead of -1, which would leave the combo with
        ' no selection.
        If m_oPolicyHolder.PaymentOption = -1 Then
            m_oPolicyHolder.PaymentOption = PaymentOptions.PaidMonthly
        End If

        ' A Nothing or empty finance company is replaced with "None", so the bound finance company
        ' combo always shows a value.
        If String.IsNullOrEmpty(m_oPolicyHolder.FinanceCompanyName) Then
            m_oPolicyHolder.FinanceCompanyName = "None"
        End If

        ' New policies get an empty fee manager and stop the lock-warning timer; existing policies
        ' load their policy fees by RecordID.
        If IsNewPolicy Then
            FeeMgr = New FeeManager
            Timer_RecordLockWarning.Stop()
        Else
            FeeMgr = New FeeManager(PolicyHolder.RecordID, Fee.Types.PolicyFee)
        End If

        ' The required-field markers appear only when the user option asks for client fields to be
        ' required.
        If UserOptions.MakeClientFieldsRequired Then
            lblCellRequired.Visible = True
            lblPolicyNumberRequired.Visible = True
            lblStatusRequired.Visible = True
            lblCompanyRequired.Visible = True
        End If

        If UserOptions.MakeClientFieldsRequired Then
            lblRequiredFields.Visible = True
        End If

        '... if the Applicant has been sent to Agency Buzz, make sure the Name and Email are populated.
        If Not IsNewPolicy Then
            ' Runs only when an AgencyBuzz login is configured; in VB, comparing a Nothing email
            ' to String.Empty counts as equal, so a missing email skips the name check as well.
            If Not String.IsNullOrEmpty(IntegrationOptions.AgencyBuzzLogin) Then
                '   If the applicant has been sent
                If Me.PolicyHolder.Insured.EmailAddress <> String.Empty Then
                    '   check for names
                    If Not CheckNames() Then
                        ' A failed name check only shows a warning on the email box and does not
                        ' stop the form from opening.
                        SetErrorText(txtEmail, "First and Last names are required with AgencyBuzz", MessageType.Warning)
                    End If
                End If
            End If
        End If

        ' Called last so that the defaults, the original snapshot and FeeMgr are all in place
        ' before the form is set up.
        InitializeForm()

    End Sub

    Private Sub AddToList(ByVal strTableName As String, ByVal strFieldName As String, ByVal oValue As Object)

        Dim db As New PRISATRO.Utilities.Database.PRISATRODatabase(ServerConfig.ConnectionString)

        Dim com As New SqlCommand(String.Format("INSERT INTO {0} ({1}) VALUES ({2})", strTableName, strFieldName, "@" & strFieldName), db.Connection)

        com.Parameters.Add(New SqlParameter("@" & strFieldName, oValue))

        Try

            ' The connection is opened here, inside the Try, so that the Finally always closes it.
            db.Connection.Open()

            ' The insert runs in its own transaction and is committed only if ExecuteNonQuery
            ' succeeds.
            com.Transaction = db.Connection.BeginTransaction()

            com.ExecuteNonQuery()

            com.Transaction.Commit()

        Catch ex As Exception
            ' Errors are logged and not rethrown, so the caller gets no sign that the insert
            ' failed.
            Logging.Log(ex.ToString)
            com.Transaction.Rollback()
        Finally
            ' Runs on success and on failure alike, so the connection is closed either way.
            db.CloseConnection()
        End Try
    End Sub

#End Region

#Region "Data Binding Methods"

    Private Sub BindHeaderAndFooterData()
        ' DataSourceUpdateMode.Never makes these header labels display-only; nothing typed into
        ' them can reach the policy objects.
        lblPolicyTypeTitle.DataBindings.Add(New Binding("Text", Me, "PolicyTypeTitle", False, DataSourceUpdateMode.Never))
        lblTitlePolicyTermValue.DataBindings.Add(New Binding("Text", PolicyHolder.Policy, "PolicyTerm", False, DataSourceUpdateMode.Never))
        ' A null RecordID shows as PRISATROConstants.InvalidNum, and the "d6" format pads to six
        ' digits, so 42 displays as "000042".
        lblRecordIDValue.DataBindings.Add(New Binding("Text", PolicyHolder, "RecordID", False, DataSourceUpdateMode.Never, PRISATROConstants.InvalidNum, "d6"))

        ' A new policy has no stored record number yet, so both the caption and the value are
        ' hidden.
        If IsNewPolicy Then
            lblRecordID.Visible = False
            lblRecordIDValue.Visible = False
        End If

        ' The applicant name and effective date are copied once rather than bound, so later edits
        ' do not refresh these header labels until this runs again.
        lblTitleApplicantName.Text = ApplicantNameTitle
        lblTitleEffectiveDateValue.Text = ToDisplayDate(PolicyHolder.Policy.EffectiveDate, "d")
    End Sub

    Private Sub BindBasicInsuredData()
        Try

            ' Commercial policies swap the two boxes: txtCorp edits ApplicantName and
            ' txtApplicantName edits the insured's BusinessName; personal policies use the
            ' reverse.
            If IsCommercialPolicyType(PolicyHolder.PolicyType) Then
                txtCorp.DataBindings.Add(New Binding("Text", PolicyHolder, "ApplicantName", False, DataSourceUpdateMode.OnPropertyChanged))
                txtApplicantName.DataBindings.Add(New Binding("Text", Insured, "BusinessName", False, DataSourceUpdateMode.OnPropertyChanged))
            Else
                txtCorp.DataBindings.Add(New Binding("Text", Insured, "BusinessName", False, DataSourceUpdateMode.OnPropertyChanged))
                txtApplicantName.DataBindings.Add(New Binding("Text", PolicyHolder, "ApplicantName", False, DataSourceUpdateMode.OnPropertyChanged))
            End If

            ' Check boxes and combos write back as soon as their value changes
            ' (OnPropertyChanged), while the address, email and phone text boxes below write back
            ' only when the control validates.
            chkOwnsHome.DataBindings.Add(New Binding("Checked", PolicyHolder, "OwnsHome", False, DataSourceUpdateMode.OnPropertyChanged))
            cboLanguage.DataBindings.Add(New Binding("SelectedItem", PolicyHolder, "NativeLanguage", False, DataSourceUpdateMode.OnPropertyChanged))
            cboEmailStatus.DataBindings.Add(New Binding("SelectedItem", PolicyHolder, "EmailStatus", False, DataSourceUpdateMode.OnPropertyChanged))
            ' Formatting is enabled so that a null anniversary maps to
            ' PRISATROConstants.InvalidDate, shown in MM/dd/yyyy form.
            dtpAnniversary.DataBindings.Add(New Binding("Value", PolicyHolder, "Anniversary", True, DataSourceUpdateMode.OnPropertyChanged, PRISATROConstants.InvalidDate, "MM/dd/yyyy"))

            txtAddress.DataBindings.Add(New Binding("Text", Insured, "Address1", False, DataSourceUpdateMode.OnValidation))
            txtCity.DataBindings.Add(New Binding("Text", Insured, "City", False, DataSourceUpdateMode.OnValidation))
            cboState.DataBindings.Add(New Binding("SelectedValue", Insured, "State", False, DataSourceUpdateMode.OnPropertyChanged))
            txtZipCode.DataBindings.Add(New Binding("Text", Insured, "ZipCode", False, DataSourceUpdateMode.OnValidation))

            txtEmail.DataBindings.Add(New Binding("Text", Insured, "EmailAddress", False, DataSourceUpdateMode.OnValidation))

            ' Phones are reformatted on the Insured object before binding, so each box opens
            ' showing the formatted number.
            Insured.Phone = FormatPhoneField(Insured.Phone)
            Insured.CellPhone = FormatPhoneField(Insured.CellPhone)
            Insured.WorkPhone = FormatPhoneField(Insured.WorkPhone)
            Insured.FaxNumber = FormatPhoneField(Insured.FaxNumber)

            txtHomePhone.DataBindings.Add(New Binding("Text", Insured, "Phone", False, DataSourceUpdateMode.OnValidation))
            txtCellPhone.DataBindings.Add(New Binding("Text", Insured, "CellPhone", False, DataSourceUpdateMode.OnValidation))
            txtWorkPhone.DataBindings.Add(New Binding("Text", Insured, "WorkPhone", False, DataSourceUpdateMode.OnValidation))
            txtFax.DataBindings.Add(New Binding("Text", Insured, "FaxNumber", False, DataSourceUpdateMode.OnValidation))
        Catch ex As Exception
            Dim msg As String = "oops"
            ' A bare Throw rethrows the exception with its original stack trace.
            Throw
        End Try
    End Sub

    Private Sub BindAutoCoverageData()
        ' Policy is read as an AUPolicy, so this method applies only to auto policies; the
        ' coverage combos all write back on validation.
        Dim AU As AUPolicy = PolicyHolder.Policy

        ' A null NonOwner value is shown as unchecked.
        chkNonOwnerPolicy.DataBindings.Add(New Binding("Checked", AU, "NonOwner", False, DataSourceUpdateMode.OnValidation, False))
        cboCovBodilyInjury.DataBindings.Add(New Binding("Text", AU, "LiabBILimits", False, DataSourceUpdateMode.OnValidation))
        cboCovPropertyDamage.DataBindings.Add(New Binding("Text", AU, "LiabPDLimits", False, DataSourceUpdateMode.OnValidation))
        cboCovMedical.DataBindings.Add(New Binding("Text", AU, "MedPayLimit", False, DataSourceUpdateMode.OnValidation))
        cboCovPIP.DataBindings.Add(New Binding("Text", AU, "PIPLimit", False, DataSourceUpdateMode.OnValidation))
        cboCovUninsuredBI.DataBindings.Add(New Binding("Text", AU, "UninsBILimits", False, DataSourceUpdateMode.OnValidation))
        cboCovUninsuredPD.DataBindings.Add(New Binding("Text", AU, "UninsPDLimits", False, DataSourceUpdateMode.OnValidation))
        cboCovUIMBI.DataBindings.Add(New Binding("Text", AU, "UnderinsBILimits", False, DataSourceUpdateMode.OnValidation))
        cboCovUIMPD.DataBindings.Add(New Binding("Text", AU, "UnderinsPDLimits", False, DataSourceUpdateMode.OnValidation))
    End Sub

    Private Sub BindPolicyTabData()
        Try

            ' Adding a second binding for the same control property raises an ArgumentException in
            ' WinForms, so when the effective date is being changed the old bindings are cleared
            ' before rebinding and the flag is reset.
            If ChangingEffectiveDate Then
                cboPolicyTerm.DataBindings.Clear()
                cboPolicyStatus.DataBindings.Clear()
                txtFileNumber.DataBindings.Clear()
                dtpEffectiveDate.DataBindings.Clear()
                dtpExpirationDate.DataBindings.Clear()
                dtpDateSold.DataBindings.Clear()
                txtPolicyNumber.DataBindings.Clear()
                txtPolicyNumber2.DataBindings.Clear()
                cboCarrier.DataBindings.Clear()
                cboCarrier2.DataBindings.Clear()
                ChangingEffectiveDate = False
            End If

            ' When the source value is null, the combos fall back to "6 Months" and "New
            ' Business".
            cboPolicyTerm.DataBindings.Add(New Binding("Text", PolicyHolder.Policy, "PolicyTerm", False, DataSourceUpdateMode.OnPropertyChanged, "6 Months"))
            cboPolicyStatus.DataBindings.Add(New Binding("SelectedItem", PolicyHolder.Policy, "QuoteStatus", False, DataSourceUpdateMode.OnPropertyChanged, "New Business"))

            txtFileNumber.DataBindings.Add(New Binding("Text", PolicyHolder, "FileNumber", False, DataSourceUpdateMode.OnValidation))
            ' Formatting is on for the date pickers so a null date is mapped to
            ' PRISATROConstants.InvalidDate, which the checks below replace.
            dtpEffectiveDate.DataBindings.Add(New Binding("Value", PolicyHolder.Policy, "EffectiveDate", True, DataSourceUpdateMode.OnPropertyChanged, PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
            dtpExpirationDate.DataBindings.Add(New Binding("Value", PolicyHolder.Policy, "ExpirationDate", True, DataSourceUpdateMode.OnPropertyChanged, PRISATROConstants.InvalidDate, "MM/dd/yyyy"))

            dtpDateSold.DataBindings.Add(New Binding("Value", PolicyHolder, "DateSold", True, DataSourceUpdateMode.OnPropertyChanged, PRISATROConstants.InvalidDate, "MM/dd/yyyy"))
            txtPolicyNumber.DataBindings.Add(New Binding("Text", PolicyHolder, "PolicyNumber", False, DataSourceUpdateMode.OnPropertyChanged))
            txtPolicyNumber2.DataBindings.Add(New Binding("Text", PolicyHolder, "PolicyNumber2", False, DataSourceUpdateMode.OnPropertyChanged))
            cboCarrier.DataBindings.Add(New Binding("Text", PolicyHolder, "CarrierName1", False, DataSourceUpdateMode.OnPropertyChanged))
            cboCarrier2.DataBindings.Add(New Binding("Text", PolicyHolder, "CarrierName2", False, DataSourceUpdateMode.OnPropertyChanged))

            ' A new policy with no insured link takes its agency, agents and company from the
            ' form. The agency is the current location when login is required, otherwise record 1.
            ' InsuredLinkID is then set to the policy's own RecordID. In every other case the
            ' direction reverses, and the form's link fields are loaded from the policy.
            If IsNewPolicy AndAlso PolicyHolder.Policy.InsuredLinkID < 1 Then
                If UserOptions.RequireLogin Then
                    PolicyHolder.AgencyLinkID = currentAgencyLocation.RecordID
                Else
                    PolicyHolder.AgencyLinkID = 1
                End If

                PolicyHolder.AgentLinkID = AgentLinkID
                PolicyHolder.AgentLinkID2 = AgentLinkID2
                PolicyHolder.CompanyLinkID = CompanyLinkID

                PolicyHolder.Policy.InsuredLinkID = PolicyHolder.Policy.RecordID
            Else
                AgencyLinkID = PolicyHolder.AgencyLinkID
                AgentLinkID = PolicyHolder.AgentLinkID
                AgentLinkID2 = PolicyHolder.AgentLinkID2
                CompanyLinkID = PolicyHolder.CompanyLinkID
            End If

            ' Picker values still at InvalidDate get working defaults, and the OnPropertyChanged
            ' bindings push them into the policy.
            If dtpEffectiveDate.Value = PRISATROConstants.InvalidDate Then
                dtpEffectiveDate.Value = LocalTime.Date
            End If

            If dtpExpirationDate.Value = PRISATROConstants.InvalidDate Then
                ' AddMonths(6) keeps the day of the month when it can and otherwise clamps to the
                ' last day, so a start on the 31st can end on the 30th or on the last day of
                ' February.
                dtpExpirationDate.Value = LocalTime.Date.AddMonths(6)
            End If

            If dtpDateSold.Value = PRISATROConstants.InvalidDate Then
                dtpDateSold.Value = LocalTime.Date
            End If

        Catch ex As Exception
            Dim msg = ex.Message
            Throw
        End Try
    End Sub

    Private Sub BindAccountingTabData()
        ' Money fields use the "F2" format with a null value of 0, so 12.5 shows as "12.50" and a
        ' missing amount shows as "0.00".
        txtPremium.DataBindings.Add(New Binding("Text", PolicyHolder.Policy, "InitialPremium", True, DataSourceUpdateMode.OnPropertyChanged, 0, "F2"))
        txtCompanyFeesAndTax.DataBindings.Add(New Binding("Text", PolicyHolder, "CompanyFee", True, DataSourceUpdateMode.OnPropertyChanged, 0, "F2"))
        txtAgencyFee.DataBindings.Add(New Binding("Text", PolicyHolder, "AgencyFee", True, DataSourceUpdateMode.OnPropertyChanged, 0, "F2"))
        txtDownPayment.DataBindings.Add(New Binding("Text", PolicyHolder, "DownPayment", True, DataSourceUpdateMode.OnPropertyChanged, 0, "F2"))
        txtMonthlyPayment.DataBindings.Add(New Binding("Text", PolicyHolder, "MonthlyPayment", True, DataSourceUpdateMode.OnPropertyChanged, 0, "F2"))
        txtCommission.DataBindings.Add(New Binding("Text", PolicyHolder, "AgencyCommission", True, DataSourceUpdateMode.OnPropertyChanged, 0, "F2"))
        txtAgentComm.DataBindings.Add(New Binding("Text", PolicyHolder, "AgentCommission", True, DataSourceUpdateMode.OnPropertyChanged, 0, "F2"))
        chkAgentPaid.DataBindings.Add(New Binding("Checked", PolicyHolder, "AgentPaid", False, DataSourceUpdateMode.OnPropertyChanged, False))
        txtAgentComm2.DataBindings.Add(New Binding("Text", PolicyHolder, "AgentCommission2", True, DataSourceUpdateMode.OnPropertyChanged, 0, "F2"))
        chkAgentPaid2.DataBindings.Add(New Binding("Checked", PolicyHolder, "AgentPaid2", False, DataSourceUpdateMode.OnPropertyChanged, False))

        ' The payment option number is used directly as the combo index, so the PaymentOptions
        ' values must line up with the order of the combo items.
        cboPaymentOption.SelectedIndex = PolicyHolder.PaymentOption
        ' The due day is matched as text, so 23 selects the item "23"; a day with no matching item
        ' leaves the selection unchanged.
        cboPaymentDueDay.SelectedItem = PolicyHolder.PaymentDueDay.ToString
        If m_oPolicyHolder.Policy.Endorsements IsNot Nothing Then
            ' The prorated endorsement total is calculated over the policy's
            ' effective-to-expiration span and shown once; it is not bound.
            txtProratedEndTotal.Text = m_oPolicyHolder.Policy.Endorsements.GetProratedPremiumChanges(m_oPolicyHolder.Policy.EffectiveDate, m_oPolicyHolder.Policy.ExpirationDate).ToString("F2")
        Else
            txtProratedEndTotal.Text = "0.00"
        End If

        chkDirectDebit.DataBindings.Add(New Binding("Checked", PolicyHolder, "DirectDebit", False, DataSourceUpdateMode.OnPropertyChanged, False))

        cboFinanceCompany.DataBindings.Add(New Binding("Text", PolicyHolder, "FinanceCompanyName", False, DataSourceUpdateMode.OnPropertyChanged))

        ' Add-on charges are custom fields picked by a case-insensitive name prefix: NSD, AAC,
        ' AHL, "road club" or "mexico". For example, NSD = 15 and AAC = "10.5" give 25.50, while a
        ' field named "Notes" is ignored.
        Dim decAddons As Double = 0

        For Each CF As CustomField In PolicyHolder.CustomFields
            If CF.FieldName.ToUpper.StartsWith("NSD") Then
                ' Only NSD fields skip DBNull and blank values before CDbl; the other prefixes are
                ' converted as they are.
                If Not IsDBNull(CF.FieldValue) AndAlso Not String.IsNullOrEmpty(CF.FieldValue.ToString) Then
                    decAddons += CDbl(CF.FieldValue)
                End If
            ElseIf CF.FieldName.ToUpper.StartsWith("AAC") Then
                decAddons += CDbl(CF.FieldValue)
            ElseIf CF.FieldName.ToUpper.StartsWith("AHL") Then
                decAddons += CDbl(CF.FieldValue)
            ElseIf CF.FieldName.ToLower.StartsWith("road club") Then
                decAddons += CDbl(CF.FieldValue)
            ElseIf CF.FieldName.ToLower.StartsWith("mexico") Then
                decAddons += CDbl(CF.FieldValue)
            End If
        Next

        ' The total is written once as text, so changing a custom field later does not update this
        ' box.
        txtAddons.Text = decAddons.ToString("F2")

    End Sub

    Private Sub BindAdditionalInfoTabData()
        chkPreviouslyInsured.DataBindings.Add(New Binding("Checked", PolicyHolder, "PreviouslyInsured", False, DataSourceUpdateMode.OnPropertyChanged, False))
        cboPreviousMarket.DataBindings.Add(New Binding("Text", PolicyHolder, "PreviousInsuranceMarket", False, DataSourceUpdateMode.OnValidation))
        cboPreviousLapse.DataBindings.Add(New Binding("Text", PolicyHolder, "PreviousInsuranceLapse", False, DataSourceUpdateMode.OnValidation))
        cboCoverage.DataBindings.Add(New Binding("Text", PolicyHolder, "Coverage", False, DataSourceUpdateMode.OnValidation))
        cboReferralSource.DataBindings.Add(New Binding("Text", PolicyHolder, "ReferralSource", False, DataSourceUpdateMode.OnValidation))
        ' The memo is bound to the policy's Remarks, not to a PolicyHolder property, unlike the
        ' other fields on this tab.
        txtMemo.DataBindings.Add(New Binding("Text", PolicyHolder.Policy, "Remarks", False, DataSourceUpdateMode.OnValidation))
    End Sub

    Private Sub BindHODetailsTabData()
        ' Policy is read as an HOPolicy, so this method applies only to homeowners policies.
        Dim HO As HOPolicy = PolicyHolder.Policy

        ' The empty Catch swallows any binding error, so once one binding fails, the controls
        ' after it stay unbound and no error is raised.
        Try
            ' Null values fall back to defaults: the form "HO-A or HO-1", Primary usage and "Brick
            ' Veneer" construction.
            cboHOPolicyType.DataBindings.Add(New Binding("Text", HO, "Form", False, DataSourceUpdateMode.OnValidation, "HO-A or HO-1"))
            txtHODwelling.DataBindings.Add(New Binding("Text", HO, "DwellingAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
            txtHOContents.DataBindings.Add(New Binding("Text", HO, "ContentsAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
            txtHOAddlStructure.DataBindings.Add(New Binding("Text", HO, "AddlStructureAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
            txtHOLossOfUse.DataBindings.Add(New Binding("Text", HO, "LossOfUseAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
            cboHOLiabilityLimits.DataBindings.Add(New Binding("Text", HO, "LiabLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
            cboHOMedical.DataBindings.Add(New Binding("Text", HO, "MedPayLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
            cboHODeductible.DataBindings.Add(New Binding("Text", HO, "Deductible", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
            cboHOUsage.DataBindings.Add(New Binding("SelectedItem", HO, "Usage", False, DataSourceUpdateMode.OnValidation, HOPolicy.UsageType.Primary))
            cboHOConstruction.DataBindings.Add(New Binding("Text", HO, "Construction", False, DataSourceUpdateMode.OnValidation, "Brick Veneer"))
            ' A null construction year shows as eight years before the current local year, and a
            ' null roof age shows as 8.
            txtHOYear.DataBindings.Add(New Binding("Text", HO, "YearOfConstruction", True, DataSourceUpdateMode.OnValidation, LocalTime.Date.Year - 8, "d"))
            txtHOArea.DataBindings.Add(New Binding("Text", HO, "Area", True, DataSourceUpdateMode.OnValidation, 0, "d"))
            txtHORoomLayout.DataBindings.Add(New Binding("Text", HO, "RoomLayout", False, DataSourceUpdateMode.OnValidation))
            txtHOAgeOfRoof.DataBindings.Add(New Binding("Text", HO, "AgeOfRoof", True, DataSourceUpdateMode.OnValidation, 8, "d"))

            ' This Add overload takes the binding arguments directly; a null flag displays as
            ' unchecked.
            chkHOHasAlarm.DataBindings.Add("Checked", HO, "HasAlarm", False, DataSourceUpdateMode.OnValidation, False)
            chkHOHasSwimmingPool.DataBindings.Add("Checked", HO, "HasSwimmingPool", False, DataSourceUpdateMode.OnValidation, False)
            chkHOHasFireStation.DataBindings.Add("Checked", HO, "HasFireStationNearby", False, DataSourceUpdateMode.OnValidation, False)
            chkHOHasReplacementCost.DataBindings.Add("Checked", HO, "HasReplaceCostCoverage", False, DataSourceUpdateMode.OnValidation, False)
        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
#End Region
