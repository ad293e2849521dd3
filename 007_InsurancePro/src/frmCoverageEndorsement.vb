' Lets the user edit an auto policy's coverage limits and records any change as a text
' endorsement. The constructor keeps a clone of the incoming policy holder as the original. On
' load, the coverage controls are bound to the live policy, so edits go straight into it. When OK
' is clicked, the live values are compared with the clone's. Only if they differ is an endorsement
' appended to the Endorsements list, which the caller can read once the form closes.
Imports PRISATRO.Utilities.PRISATROConstants

Public Class frmCoverageEndorsement

    Private m_bFormLoading As Boolean = True
    Private m_bIsRenewing As Boolean = False
    Private m_bIsRewriting As Boolean = False
    Private m_bLoadingVehicles As Boolean = False
    Private m_bLoadingVehicleData As Boolean = False
    Private m_bUserClosedForm As Boolean = False
    Private m_oOrigPolicyHolder As PolicyHolder = Nothing

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
#Region "Properties"
    Private EndorsementSaved As Boolean = False
    Private m_oPolicyHolder As PolicyHolder = Nothing
    ''' <summary>
    ''' Must be set before the form loads, because the binding step casts its Policy to AUPolicy and
    ''' reads it with no null check.
    ''' </summary>
    Public Property PolicyHolder As PolicyHolder
        Get
            Return m_oPolicyHolder
        End Get
        Set(ByVal value As PolicyHolder)
            m_oPolicyHolder = value
        End Set
    End Property
    Public ReadOnly Property OrigPolicyHolder As PolicyHolder
        Get
            Return m_oOrigPolicyHolder
        End Get
    End Property
    Private m_lstEndorsements As List(Of Endorsement)
    Public Property Endorsements As List(Of Endorsement)
        Get
            Return m_lstEndorsements
        End Get
        Set(value As List(Of Endorsement))
            m_lstEndorsements = value
        End Set
    End Property

    Public ReadOnly Property PolicyTypeTitle As String
        Get
            ' Upper-cases and trims the policy type, then adds a suffix, so " auto " becomes "AUTO
            ' POLICY".
            Return Me.PolicyHolder.PolicyType.ToUpper().Trim + " POLICY"
        End Get
    End Property

    Public Property FormLoading As Boolean
        Get
            Return m_bFormLoading

        End Get
        Set(value As Boolean)
            m_bFormLoading = value
        End Set
    End Property


#End Region
    ''' <summary>
    ''' This is the constructor that sets the original snapshot and the Endorsements list. The OK
    ''' handler needs both of them.
    ''' </summary>
    Public Sub New(ByRef ph As PolicyHolder)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        m_oPolicyHolder = ph
        m_oPolicyHolder.CompanyLinkID = ph.CompanyLinkID
        ' The snapshot is taken before any binding exists, so it holds the values as they were
        ' before the user's edits. CreateEndorsement_AutoPolicyCoverage compares against it.
        m_oOrigPolicyHolder = m_oPolicyHolder.Clone
        Endorsements = New List(Of Endorsement)()
    End Sub


    Private Sub frmCoverageEndorsement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindAutoCoverageData()
    End Sub


    Private Sub BindAutoCoverageData()
        ' Each binding writes back to the live policy only when its control validates
        ' (OnValidation). A value is therefore not in the policy until focus leaves that control.
        Dim oAUPol As AUPolicy = Me.PolicyHolder.Policy

        chkNonOwnerPolicy.DataBindings.Add(New Binding("Checked", oAUPol, "NonOwner", False, DataSourceUpdateMode.OnValidation, False))
        cboCovBodilyInjury.DataBindings.Add(New Binding("Text", oAUPol, "LiabBILimits", False, DataSourceUpdateMode.OnValidation))
        cboCovPropertyDamage.DataBindings.Add(New Binding("Text", oAUPol, "LiabPDLimits", False, DataSourceUpdateMode.OnValidation))
        cboCovMedical.DataBindings.Add(New Binding("Text", oAUPol, "MedPayLimit", False, DataSourceUpdateMode.OnValidation))
        cboCovPIP.DataBindings.Add(New Binding("Text", oAUPol, "PIPLimit", False, DataSourceUpdateMode.OnValidation))
        cboCovUninsuredBI.DataBindings.Add(New Binding("Text", oAUPol, "UninsBILimits", False, DataSourceUpdateMode.OnValidation))
        cboCovUninsuredPD.DataBindings.Add(New Binding("Text", oAUPol, "UninsPDLimits", False, DataSourceUpdateMode.OnValidation))
        cboCovUIMBI.DataBindings.Add(New Binding("Text", oAUPol, "UnderinsBILimits", False, DataSourceUpdateMode.OnValidation))
        cboCovUIMPD.DataBindings.Add(New Binding("Text", oAUPol, "UnderinsPDLimits", False, DataSourceUpdateMode.OnValidation))


    End Sub

    ''' <summary>
    ''' Builds at most one endorsement per call. Repeated calls with changed values each append a
    ''' new one.
    ''' </summary>
    Public Sub CreateEndorsement_AutoPolicyCoverage()
        Dim oCurrAUPol As AUPolicy = Me.PolicyHolder.Policy
        Dim oOrigAUPol As AUPolicy = OrigPolicyHolder.Policy
        ' If all eight coverage fields match the original, no endorsement is made and the list is
        ' left unchanged.
        If oCurrAUPol.NonOwner = oOrigAUPol.NonOwner AndAlso
       oCurrAUPol.LiabBILimits = oOrigAUPol.LiabBILimits AndAlso
       oCurrAUPol.LiabPDLimits = oOrigAUPol.LiabPDLimits AndAlso
        oCurrAUPol.MedPayLimit = oOrigAUPol.MedPayLimit AndAlso
        oCurrAUPol.PIPLimit = oOrigAUPol.PIPLimit AndAlso
         oCurrAUPol.UninsBILimits = oOrigAUPol.UninsBILimits AndAlso
         oCurrAUPol.UninsPDLimits = oOrigAUPol.UninsPDLimits AndAlso
         oCurrAUPol.UnderinsBILimits = oOrigAUPol.UnderinsBILimits AndAlso
         oCurrAUPol.UnderinsPDLimits = oOrigAUPol.UnderinsPDLimits Then
            Return
        End If

        Dim oSB As New Endorsement()
        With oSB
            .Type = "CHANGE REQUEST - MODIFY COVERAGE"
            ' No premium is worked out here; the change is stored as zero.
            .PremiumChange = 0
            ' The text has two blocks, the updated values first and then the original ones. Each
            ' block starts with a heading and a line of 62 dashes.
            .Text = "UPDATED INFO" + vbCrLf + "".PadRight(62, "-"c) + vbCrLf
            ' Labels are padded to 20 characters before the value. A longer label, such as
            ' "UNDERINSURED BI LIMITS " at 23 characters, is left as is, so its value starts right
            ' after the trailing space.
            .Text &= "NON-OWNER POLICY".PadRight(20) + BoolToYesNo(oCurrAUPol.NonOwner) + vbCrLf
            .Text &= "LIAB BI LIMITS".PadRight(20) + oCurrAUPol.LiabBILimits + vbCrLf
            .Text &= "LIAB PD LIMITS".PadRight(20) + oCurrAUPol.LiabPDLimits + vbCrLf
            .Text &= "MEDICAL PAYMENTS".PadRight(20) + oCurrAUPol.MedPayLimit + vbCrLf
            .Text &= "PIP LIMIT".PadRight(20) + oCurrAUPol.PIPLimit + vbCrLf
            .Text &= "UNINSURED BI LIMITS".PadRight(20) + oCurrAUPol.UninsBILimits + vbCrLf
            .Text &= "UNINSURED PD LIMITS".PadRight(20) + oCurrAUPol.UninsPDLimits + vbCrLf
            .Text &= "UNDERINSURED BI LIMITS ".PadRight(20) + oCurrAUPol.UnderinsBILimits + vbCrLf
            .Text &= "UNDERINSURED PD LIMITS ".PadRight(20) + oCurrAUPol.UnderinsPDLimits


            ' Three line breaks leave two blank lines between the last updated value and the
            ' "ORIGINAL INFO" heading.
            .Text &= vbCrLf + vbCrLf + vbCrLf
            .Text &= "ORIGINAL INFO" + vbCrLf + "".PadRight(62, "-"c) + vbCrLf
            .Text &= "NON-OWNER POLICY".PadRight(20) + BoolToYesNo(oOrigAUPol.NonOwner) + vbCrLf
            .Text &= "LIAB BI LIMITS".PadRight(20) + oOrigAUPol.LiabBILimits + vbCrLf
            .Text &= "LIAB PD LIMITS".PadRight(20) + oOrigAUPol.LiabPDLimits + vbCrLf
            .Text &= "MEDICAL PAYMENTS".PadRight(20) + oOrigAUPol.MedPayLimit + vbCrLf
            .Text &= "PIP LIMIT".PadRight(20) + oOrigAUPol.PIPLimit + vbCrLf
            .Text &= "UNINSURED BI LIMITS".PadRight(20) + oOrigAUPol.UninsBILimits + vbCrLf
            .Text &= "UNINSURED PD LIMITS".PadRight(20) + oOrigAUPol.UninsPDLimits + vbCrLf
            .Text &= "UNDERINSURED BI LIMITS ".PadRight(20) + oOrigAUPol.UnderinsBILimits + vbCrLf
            .Text &= "UNDERINSURED PD LIMITS ".PadRight(20) + oOrigAUPol.UnderinsPDLimits
        End With
        ' The endorsement is only kept in memory here. Saving it is up to whoever reads
        ' Endorsements after the form closes.
        Endorsements.Add(oSB)

    End Sub

    ''' <summary>
    ''' The endorsement is built before Close, while the bound policy still holds the user's edits.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        CreateEndorsement_AutoPolicyCoverage()
        Me.Close()
    End Sub
End Class
