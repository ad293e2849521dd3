''' <summary>
''' Edits the home-owner coverage of a policy holder's policy and records any coverage change as an
''' endorsement. The constructor keeps the given policy holder as the live object and a clone of it
''' as the baseline. On load, each control is bound to the live HOPolicy, so an edit is written into
''' the policy when that control validates. On OK, the live values are compared with the baseline.
''' If any coverage amount, limit or the deductible differs, one endorsement listing the updated and
''' original values is appended to Endorsements, and then the form closes.
''' </summary>
Public Class frmHomeCovEnd

    ' Common Properites - can be used for any endorsement
    Public Property PolicyHolder() As PolicyHolder
        Get
            Return m_oPolicyHolder
        End Get
        Set(ByVal value As PolicyHolder)
            m_oPolicyHolder = value
        End Set
    End Property

    Public ReadOnly Property OrigPolicyHolder() As PolicyHolder
        Get
            Return m_oOrigPolicyHolder
        End Get
    End Property

    Public Property Endorsements() As List(Of Endorsement)
        Get
            Return m_lstEndorsements
        End Get
        Set(ByVal value As List(Of Endorsement))
            m_lstEndorsements = value
        End Set
    End Property

    Public ReadOnly Property PolicyTypeTitle() As String
        Get
            ' The type is upper-cased, then trimmed, then suffixed, so " Home " becomes "HOME
            ' POLICY". This needs PolicyHolder to be set.
            Return Me.PolicyHolder.PolicyType.ToUpper().Trim() & " POLICY"
        End Get
    End Property

    Public Property FormLoading() As Boolean
        Get
            Return m_bFormLoading
        End Get
        Set(ByVal Value As Boolean)
            m_bFormLoading = Value
        End Set
    End Property

    ''' <summary>
    ''' This constructor leaves PolicyHolder, the baseline clone and the endorsement list unset.
    ''' </summary>
    Public Sub New()
        MyBase.new()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
            'Add any initialization after the InitializeComponent() call.
    End Sub

    Public Sub New(ByRef ph As PolicyHolder)
        MyBase.new()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_oPolicyHolder = ph
        m_oPolicyHolder.CompanyLinkID = ph.CompanyLinkID
        ' The clone is taken here, before Load adds any binding, so it holds the values as they
        ' were passed in; the OK comparison treats it as the unedited state.
        m_oOrigPolicyHolder = m_oPolicyHolder.Clone

        ' Each instance starts with an empty list.
        Endorsements = New List(Of Endorsement)

    End Sub

    ''' <summary>
    ''' Starts True and changes only through the FormLoading property.
    ''' </summary>
    Private m_bFormLoading As Boolean = True
    Private m_bUserClosedForm As Boolean = False
    Private m_oOrigPolicyHolder As PolicyHolder = Nothing
    Private EndorsementSaved As Boolean = False
    Private m_oPolicyHolder As PolicyHolder = Nothing
    Private m_lstEndorsements As List(Of Endorsement)

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Make the endorsement with the current original/change
        CreateEndorsement_HomeOwnerCoverage()

        ' The form closes after the endorsement step in every case: when nothing changed, and
        ' after the non-home-owner message.
        Me.Close()

    End Sub

    Private Sub frmHomeCovEnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The usage list is filled from the enum before the bindings are added, so the
        ' SelectedItem binding on Usage has matching items to select.
        cboHOUsage.DataSource = [Enum].GetValues(GetType(HOPolicy.UsageType))

        BindHODetailsTabData()

    End Sub


    Private Sub BindHODetailsTabData()
        Dim oHOPolicy As HOPolicy = CType(Me.PolicyHolder.Policy, HOPolicy)

        ' Every binding uses OnValidation, so a typed value reaches the policy only when its
        ' control validates. The trailing arguments are the value shown when the property is null
        ' and, where given, the display format.
        cboHOPolicyType.DataBindings.Add(New Binding("Text", oHOPolicy, "Form", False, DataSourceUpdateMode.OnValidation, "HO-A or HO-1"))
        ' "F2" shows two decimals, so a dwelling amount of 150000 displays as 150000.00.
        txtHODwelling.DataBindings.Add(New Binding("Text", oHOPolicy, "DwellingAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtHOContents.DataBindings.Add(New Binding("Text", oHOPolicy, "ContentsAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtHOAddlStructure.DataBindings.Add(New Binding("Text", oHOPolicy, "AddlStructureAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        txtHOLossOfUse.DataBindings.Add(New Binding("Text", oHOPolicy, "LossOfUseAmount", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboHOLiabilityLimits.DataBindings.Add(New Binding("Text", oHOPolicy, "LiabLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboHOMedical.DataBindings.Add(New Binding("Text", oHOPolicy, "MedPayLimit", True, DataSourceUpdateMode.OnValidation, 0, "F2"))
        cboHODeductible.DataBindings.Add(New Binding("Text", oHOPolicy, "Deductible", True, DataSourceUpdateMode.OnValidation, 0, "F2"))

        cboHOUsage.DataBindings.Add(New Binding("SelectedItem", oHOPolicy, "Usage", False, DataSourceUpdateMode.OnValidation, HOPolicy.UsageType.Primary))
        cboHOConstruction.DataBindings.Add(New Binding("Text", oHOPolicy, "Construction", False, DataSourceUpdateMode.OnValidation, "Brick Veneer"))
        ' A null construction year displays as the current local year minus 8. "d" formats it as a
        ' plain integer.
        txtHOYear.DataBindings.Add(New Binding("Text", oHOPolicy, "YearOfConstruction", True, DataSourceUpdateMode.OnValidation, modGlobal.LocalTime().Date.Year - 8, "d"))
        txtHOArea.DataBindings.Add(New Binding("Text", oHOPolicy, "Area", True, DataSourceUpdateMode.OnValidation, 0, "d"))
        txtHORoomLayout.DataBindings.Add(New Binding("Text", oHOPolicy, "RoomLayout", False, DataSourceUpdateMode.OnValidation))
        txtHOAgeOfRoof.DataBindings.Add(New Binding("Text", oHOPolicy, "AgeOfRoof", True, DataSourceUpdateMode.OnValidation, 8, "d"))

        ' The check boxes use the shorter Add overload, with False shown when the property is
        ' null.
        chkHOHasAlarm.DataBindings.Add("Checked", oHOPolicy, "HasAlarm", False, DataSourceUpdateMode.OnValidation, False)
        chkHOHasSwimmingPool.DataBindings.Add("Checked", oHOPolicy, "HasSwimmingPool", False, DataSourceUpdateMode.OnValidation, False)
        chkHOHasFireStation.DataBindings.Add("Checked", oHOPolicy, "HasFireStationNearby", False, DataSourceUpdateMode.OnValidation, False)
        chkHOHasReplacementCost.DataBindings.Add("Checked", oHOPolicy, "HasReplaceCostCoverage", False, DataSourceUpdateMode.OnValidation, False)
    End Sub

    Public Sub CreateEndorsement_HomeOwnerCoverage()

        ' A policy that is not an HOPolicy gets only a message box, and no endorsement is created.
        If TypeOf Me.PolicyHolder.Policy Is HOPolicy Then
            Dim oNew As HOPolicy = CType(Me.PolicyHolder.Policy, HOPolicy)
            Dim oOrig As HOPolicy = CType(Me.OrigPolicyHolder.Policy, HOPolicy)
            ' An endorsement is made when any of the six amounts differs or the deductible
            ' differs. For example, a deductible moved from 500 to 1000 with all else unchanged
            ' still qualifies. Edits only to usage, construction, year, area, layout, roof age or
            ' the check boxes create nothing.
            If Not (oNew.DwellingAmount = oOrig.DwellingAmount _
                AndAlso oNew.ContentsAmount = oOrig.ContentsAmount _
                AndAlso oNew.AddlStructureAmount = oOrig.AddlStructureAmount _
                AndAlso oNew.LossOfUseAmount = oOrig.LossOfUseAmount _
                AndAlso oNew.LiabLimit = oOrig.LiabLimit _
                AndAlso oNew.MedPayLimit = oOrig.MedPayLimit) _
                OrElse Not (oNew.Deductible = oOrig.Deductible) Then

                Dim endors As New Endorsement()
                With endors
                    .Type = "CHANGE REQUEST - HOME OWNER COVERAGE"
                    ' No premium effect is computed, so the change is always recorded as 0.
                    .PremiumChange = 0
                    ' Each label is padded to 20 characters so its value starts in column 21. For
                    ' example, "CONTENTS" gets 12 trailing spaces. Values are appended with their
                    ' default string form, not the F2 display format. A 62-dash rule separates
                    ' each heading from its block.
                    .Text = "UPDATED INFO" & vbCrLf & _
                            "".PadRight(62, "-"c) & vbCrLf & _
                            "DWELLING/BUILDING".PadRight(20) & oNew.DwellingAmount & vbCrLf & _
                            "CONTENTS".PadRight(20) & oNew.ContentsAmount & vbCrLf & _
                            "ADDL STRUCTURE".PadRight(20) & oNew.AddlStructureAmount & vbCrLf & _
                            "LOSS OF USE".PadRight(20) & oNew.LossOfUseAmount & vbCrLf & _
                            "LIABILITY LIMITS".PadRight(20) & oNew.LiabLimit & vbCrLf & _
                            "MEDICAL PAYMENTS".PadRight(20) & oNew.MedPayLimit & vbCrLf & _
                            "DEDUCTIBLE".PadRight(20) & oNew.Deductible & vbCrLf & _
                            vbCrLf & vbCrLf & "ORIGINAL INFO" & vbCrLf & _
                            "".PadRight(62, "-"c) & vbCrLf & _
                            "DWELLING/BUILDING".PadRight(20) & oOrig.DwellingAmount & vbCrLf & _
                            "CONTENTS".PadRight(20) & oOrig.ContentsAmount & vbCrLf & _
                            "ADDL STRUCTURE".PadRight(20) & oOrig.AddlStructureAmount & vbCrLf & _
                            "LOSS OF USE".PadRight(20) & oOrig.LossOfUseAmount & vbCrLf & _
                            "LIABILITY LIMITS".PadRight(20) & oOrig.LiabLimit & vbCrLf & _
                            "MEDICAL PAYMENTS".PadRight(20) & oOrig.MedPayLimit & vbCrLf & _
                            "DEDUCTIBLE".PadRight(20) & oOrig.Deductible

                End With
                ' Each call appends a new entry, so repeated calls with unchanged differences add
                ' duplicates.
                Me.Endorsements.Add(endors)
            End If
        Else
            MsgBox("This is not a home owners policy")
        End If

    End Sub



End Class
