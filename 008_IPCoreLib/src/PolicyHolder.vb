' Wraps one insurance policy object in the agency record around it: billing, commissions, agent
' and carrier links, custom fields and the insured person. The constructor maps a free-form type
' name to a concrete policy class. Insured and DateCreated read and write through that policy
' instead of their own fields, so a holder needs its policy set before they are used. Clone makes
' a deep copy, and DuplicateFrom seeds a fresh quote from another holder. GetChanges compares two
' holders of the same policy class and returns a flat list of differences, with header rows
' between sections. ToXML and ToJSON serialize the whole holder.
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports Newtonsoft.Json

<Serializable()> _
<DataContract()> _
<ClassStorage("tblAMSData")> _
<DebuggerDisplay("POLICY({RecordID}:{PolicyType}:{PolicyNumber})   INSURED({Insured.FullName})")> _
Public Class PolicyHolder
    Inherits PRISATRO.Utilities.Database.BaseStoredRecord
    ''' <summary>
    ''' Leaves m_Policy as Nothing, so a policy must be assigned before Insured or DateCreated is
    ''' read.
    ''' </summary>
    Private Sub New()
    End Sub
    ''' <summary>
    ''' Picks the concrete policy class from PolicyType, sets its display name and term, then gives
    ''' the policy a fresh insured linked to recordID.
    ''' </summary>
    Public Sub New(ByVal recordID As Integer, ByVal PolicyType As String)
        ' Matching ignores case and spaces, so "Personal Auto" becomes "PERSONALAUTO" and lands in
        ' the auto case with display name "Auto".
        Select Case PolicyType.ToUpper.Replace(" ", "")
            Case "MOTORCYCLE"
                m_Policy = New MotorcyclePolicy
                m_strPolicyType = "Motorcycle"
                m_Policy.PolicyTerm = "6 Months"
            Case "AU", "AUTO", "PAUTO", "PERSONALAUTO"
                m_Policy = New AUPolicy
                m_strPolicyType = "Auto"
                m_Policy.PolicyTerm = "6 Months"
            ' Home owner and mobile home policies get a second Person for OtherInsured and keep
            ' whatever PolicyTerm their class starts with; every other branch sets "6 Months".
            Case "HO", "HOME", "HOMEOWNER", "HOMEOWNERS"
                m_Policy = New HOPolicy
                DirectCast(m_Policy, HOPolicy).OtherInsured = New Person
                m_strPolicyType = "Home Owner"

            Case "CO", "COMM", "CAUTO", "COMAUTO", "COMMERCIAL", "COMMERCIALAUTO"
                m_Policy = New COPolicy
                m_strPolicyType = "Commercial"
                m_Policy.PolicyTerm = "6 Months"
            Case "GL", "CGL", "GENLIAB", "COMMGENLIAB", "GENERALLIABILITY", "COMMERCIALGENERALLIABILITY"
                m_Policy = New CGLPolicy
                m_strPolicyType = "Gen Liab"
                m_Policy.PolicyTerm = "6 Months"
            Case "MH", "MHOME", "MOBILE", "MOBILEHOME"
                m_Policy = New MHPolicy
                DirectCast(m_Policy, MHPolicy).OtherInsured = New Person
                m_strPolicyType = "Mobile Home"

            Case "LIFE"
                    m_Policy = New LIFEPolicy
                    m_strPolicyType = "Life"
                    m_Policy.PolicyTerm = "6 Months"

            Case "HEALTH"
                    m_Policy = New HEALTHPolicy
                    m_strPolicyType = "Health"
                    m_Policy.PolicyTerm = "6 Months"

            ' An unrecognized name still gets a generic InsPolicy, and the caller's text is stored
            ' unchanged as PolicyType, e.g. "Boat" stays "Boat".
            Case Else
                    m_Policy = New InsPolicy
                    m_strPolicyType = PolicyType
                m_Policy.PolicyTerm = "6 Months"

        End Select
        ' The insured must exist before the next line, because the Insured property reads
        ' m_Policy.Insured.
        m_Policy.Insured = New Person
        Insured.PolicyLinkID = recordID
        ' The same recordID goes to the holder, the policy and the insured's PolicyLinkID, which
        ' keeps all three pointing at one record.
        Me.RecordID = recordID
        m_Policy.RecordID = recordID
    End Sub

    ''' <summary>
    ''' MemberwiseClone copies fields by reference, so the policy and the custom field list would be
    ''' shared with the source; both are replaced below with copies of their own.
    ''' </summary>
    Public Overloads Function Clone() As PolicyHolder
        Dim newPolicyHolder As PolicyHolder = DirectCast(MemberwiseClone(), PolicyHolder)

        'Get the policy clone
        Dim p As System.Type = Policy.GetType
        ' Types are matched by simple class name, so a class must be listed here to get a cast to
        ' its own type; any other class falls through to Case Else and the InsPolicy Clone.
        Select Case Policy.GetType.Name
            Case GetType(AUPolicy).Name, GetType(MotorcyclePolicy).Name
                'Special case. AUPolicy and MotorcyclePolicy are 2 distinct classes to avoid serialization issues
                'However, they are treated identically in regards to functionality, so they represent the same policy type to the software
                newPolicyHolder.Policy = DirectCast(Policy, AUPolicy).Clone
            Case GetType(COPolicy).Name
                newPolicyHolder.Policy = DirectCast(Policy, COPolicy).Clone
            Case GetType(CGLPolicy).Name
                newPolicyHolder.Policy = DirectCast(Policy, CGLPolicy).Clone
            Case GetType(HEALTHPolicy).Name
                newPolicyHolder.Policy = DirectCast(Policy, HEALTHPolicy).Clone
            Case GetType(HOPolicy).Name
                newPolicyHolder.Policy = DirectCast(Policy, HOPolicy).Clone
            Case GetType(LIFEPolicy).Name
                newPolicyHolder.Policy = DirectCast(Policy, LIFEPolicy).Clone
            Case GetType(MHPolicy).Name
                newPolicyHolder.Policy = DirectCast(Policy, MHPolicy).Clone
            Case Else
                newPolicyHolder.Policy = Policy.Clone
        End Select

        ' A new list is built so that adding or removing custom fields on the copy does not change
        ' the source's list.
        newPolicyHolder.CustomFields = New List(Of CustomField)
        For Each cf In CustomFields
            newPolicyHolder.CustomFields.Add(cf.Clone)
        Next

        Return newPolicyHolder
    End Function

    ''' <summary>
    ''' A duplicate of Clone(). Added so that that method will not be confused with MemberwiseClone
    ''' </summary>
    Public Overloads Function Copy() As PolicyHolder
        Return Clone()
    End Function

    ''' <summary>
    ''' Turns this holder into a new quote seeded from pHolder. Policy data, the insured and
    ''' selected holder fields are copied, but fees, commissions, policy numbers, carriers, custom
    ''' fields and renewal date are left as they are. Both this holder and pHolder must already have
    ''' a policy.
    ''' </summary>
    Public Overridable Sub DuplicateFrom(ByRef pHolder As PolicyHolder)
        If pHolder Is Nothing Then Exit Sub

        'InsPolicy props
        Dim props As PropertyInfo() = GetType(InsPolicy).GetProperties
        For Each pi In props
            If pi.GetGetMethod IsNot Nothing AndAlso
                pi.GetSetMethod IsNot Nothing Then
                ' Values are assigned as they are, so reference-type properties end up shared
                ' between the two policies until replaced.
                pi.SetValue(Policy, pi.GetValue(pHolder.Policy, Nothing), Nothing)
            End If
        Next
        ' These overwrite what the reflected copy just set: the result is always a quote effective
        ' today, with the source's term reapplied.
        Policy.QuoteStatus = "Quote"
        Policy.EffectiveDate = LocalTime.Date
        Policy.PolicyTerm = pHolder.Policy.PolicyTerm
        props = Nothing

        ' This has to come after the reflected copy, which may have set the policy's Insured to
        ' the source's own Person; cloning it first means that setting PolicyLinkID does not
        ' change the source's insured.
        Insured = pHolder.Insured.Clone
        Insured.PolicyLinkID = RecordID

        AgencyLinkID = pHolder.AgencyLinkID
        AgentLinkID = pHolder.AgentLinkID
        AgentLinkID2 = pHolder.AgentLinkID2
        ApplicantName = pHolder.ApplicantName
        ' DateCreated writes through to the policy, replacing any creation date brought over from
        ' the source with the current time.
        DateCreated = LocalTime
        DateSold = LocalTime.Date
        DirectDebit = pHolder.DirectDebit
        FileNumber = pHolder.FileNumber
        OwnsHome = pHolder.OwnsHome
        PaymentDueDay = pHolder.PaymentDueDay
        PaymentOption = pHolder.PaymentOption
        PreviousInsuranceLapse = pHolder.PreviousInsuranceLapse
        PreviousInsuranceMarket = pHolder.PreviousInsuranceMarket
        PreviouslyInsured = pHolder.PreviouslyInsured
        ReferralSource = pHolder.ReferralSource
    End Sub

    ''' <summary>
    ''' Treats pHolder as the original and this instance as current. It returns Nothing for a null
    ''' pHolder, otherwise a list with sections for holder properties, policy changes from
    ''' InsPolicy.GetChanges, and custom fields compared by position.
    ''' </summary>
    Public Function GetChanges(ByRef pHolder As PolicyHolder) As List(Of PropertyValueChange)
        If pHolder Is Nothing Then Return Nothing

        ' Exact runtime types must match, so an AUPolicy holder compared with a MotorcyclePolicy
        ' holder throws even though Clone handles them together.
        If Policy.GetType IsNot pHolder.Policy.GetType Then
            Throw New InvalidOperationException(String.Format("Unable to obtain changes for this instance. The PolicyHolder passed is of a different type ({0}) when a type of {1} was expected.",
                                                              pHolder.Policy.GetType.Name, Policy.GetType.Name))
        End If

        Dim lstchanges As New List(Of PropertyValueChange)
        ' The runtime type's public properties include inherited ones from BaseStoredRecord, so
        ' those are compared as well.
        Dim props As PropertyInfo() = Me.GetType.GetProperties
        Dim pvc As New PropertyValueChange
        pvc.PropertyName = "* Policy changes -------------------------------------------"
        Dim changes As New List(Of PropertyValueChange)
        For Each pi In props
            Select Case pi.Name
                ' These hold objects or lists and are compared separately below, or not at all for
                ' Insured.
                Case "CustomFields", "Insured", "Policy"
                    'Skip
                Case Else
                    If pi.GetGetMethod IsNot Nothing Then
                        ' Values are compared late-bound as Object with <>, so a Double 0 and a
                        ' Double 0.0 count as equal, while reference-type values are compared by
                        ' their VB value semantics.
                        If pi.GetValue(Me, Nothing) <> pi.GetValue(pHolder, Nothing) Then
                            Dim p As New PropertyValueChange
                            p.PropertyName = pi.Name
                            p.OriginalValue = pi.GetValue(pHolder, Nothing)
                            p.CurrentValue = pi.GetValue(Me, Nothing)
                            changes.Add(p)
                        End If
                    End If
            End Select
        Next
        props = Nothing

        ' The section header row is added only when at least one holder property differs.
        If changes.Count > 0 Then
            lstchanges.Add(pvc)
            lstchanges.AddRange(changes)
        End If

        ' Policy-level differences are appended with no header row of their own.
        changes = Policy.GetChanges(pHolder.Policy)
        If changes.Count > 0 Then
            lstchanges.AddRange(changes)
        End If

        Dim cfName As String = "* Custom Field changes -------------------------------------"
        pvc.PropertyName = cfName

        'Iterate thru custom fields
        Dim maxIndex As Integer = Math.Max(CustomFields.Count - 1, pHolder.CustomFields.Count - 1)
        For i = 0 To maxIndex
            'compare what we can
            If i > CustomFields.Count - 1 Then
                lstchanges.Add(pvc)
                pvc.PropertyName = "* Removed Custom Field"
                lstchanges.Add(pvc)
                pvc.PropertyName = cfName
                lstchanges.AddRange(New CustomField(Policy.RecordID).GetChanges(pHolder.CustomFields(i)))
            Else
                ' The current list has more fields than the original, so the extra current field
                ' is compared against a blank CustomField.
                If i > pHolder.CustomFields.Count - 1 Then
                    lstchanges.Add(pvc)
                    pvc.PropertyName = "* Added Custom Field"
                    lstchanges.Add(pvc)
                    pvc.PropertyName = cfName
                    lstchanges.AddRange(CustomFields(i).GetChanges(New CustomField))
                Else
                    ' Clearing is safe here because earlier rows were copied into lstchanges by
                    ' AddRange and do not point at this list.
                    changes.Clear()
                    changes = CustomFields(i).GetChanges(pHolder.CustomFields(i))
                    If changes.Count > 0 Then
                        lstchanges.Add(pvc)
                        lstchanges.AddRange(changes)
                    End If
                End If
            End If
        Next
        changes.Clear()
        changes = Nothing

        Return lstchanges

    End Function

    ''' <summary>
    ''' Only the holder's RecordID changes; the policy's RecordID and the insured's PolicyLinkID
    ''' keep their old values.
    ''' </summary>
    Public Sub ResetIds()
        RecordID = -1
    End Sub

    Public Property AgencyCommission() As Double
        <DebuggerStepThrough()> Get
            Return m_dAgencyCommission
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dAgencyCommission = value
        End Set
    End Property
    Private m_dAgencyCommission As Double = 0.0R

    Public Property AgencyFee() As Double
        <DebuggerStepThrough()> Get
            Return m_dAgencyFee
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dAgencyFee = value
        End Set
    End Property
    Private m_dAgencyFee As Double = 0.0R

    Public Property AgencyLinkID() As Integer
        <DebuggerStepThrough()> Get
            Return m_iAgencyLinkID
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            m_iAgencyLinkID = value
        End Set
    End Property
    ''' <summary>
    ''' Link IDs start as PRISATROConstants.InvalidNum until an agency, agent or company is
    ''' assigned.
    ''' </summary>
    Private m_iAgencyLinkID As Integer = PRISATROConstants.InvalidNum

Public Property AgentCommission() As Double
        <DebuggerStepThrough()> Get
            Return m_dAgentCommission
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dAgentCommission = value
        End Set
    End Property
    Private m_dAgentCommission As Double = 0.0R

    Public Property AgentCommission2() As Double
        <DebuggerStepThrough()> Get
            Return m_dAgentCommission2
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dAgentCommission2 = value
        End Set
    End Property
    Private m_dAgentCommission2 As Double = 0.0R

    Public Property AgentLinkID() As Integer
        <DebuggerStepThrough()> Get
            Return m_iAgentLinkID
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            m_iAgentLinkID = value
        End Set
    End Property
    Private m_iAgentLinkID As Integer = PRISATROConstants.InvalidNum

    Public Property AgentLinkID2() As Integer
        <DebuggerStepThrough()> Get
            Return m_iAgentLinkID2
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            m_iAgentLinkID2 = value
        End Set
    End Property
    Private m_iAgentLinkID2 As Integer = PRISATROConstants.InvalidNum

    Public Property AgentPaid() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bAgentPaid
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_bAgentPaid = value
        End Set
    End Property
    Private m_bAgentPaid As Boolean = False

    Public Property AgentPaid2() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bAgentPaid2
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_bAgentPaid2 = value
        End Set
    End Property
    Private m_bAgentPaid2 As Boolean = False

    Public Property ApplicantName() As String
        <DebuggerStepThrough()> Get
            Return m_strApplicantName
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strApplicantName = value
        End Set
    End Property
    Private m_strApplicantName As String = String.Empty

    Public Property CarrierName1() As String
        <DebuggerStepThrough()> Get
            Return m_strCarrierName1
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strCarrierName1 = value
        End Set
    End Property
    Private m_strCarrierName1 As String = String.Empty

    Public Property CarrierName2() As String
        <DebuggerStepThrough()> Get
            Return m_strCarrierName2
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strCarrierName2 = value
        End Set
    End Property
    Private m_strCarrierName2 As String = String.Empty

    Public Property CompanyFee() As Double
        <DebuggerStepThrough()> Get
            Return m_dCompanyFee
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dCompanyFee = value
        End Set
    End Property
    Private m_dCompanyFee As Double = 0.0R

    Public Property CompanyLinkID() As Integer
        <DebuggerStepThrough()> Get
            Return m_iCompanyLinkID
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            m_iCompanyLinkID = value
        End Set
    End Property
    Private m_iCompanyLinkID As Integer = PRISATROConstants.InvalidNum

    Public Property Coverage() As String
        <DebuggerStepThrough()> Get
            Return m_strCoverage
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strCoverage = value
        End Set
    End Property
    Private m_strCoverage As String = String.Empty

    Public Property CustomFields() As List(Of CustomField)
        <DebuggerStepThrough()> Get
            Return m_lstCustomFields
        End Get
        <DebuggerStepThrough()> Set(ByVal value As List(Of CustomField))
            m_lstCustomFields = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty list, never Nothing, so Clone and GetChanges can loop over it without a
    ''' null check unless a caller assigns Nothing.
    ''' </summary>
    Private m_lstCustomFields As List(Of CustomField) = New List(Of CustomField)

    Public Property DateAccessed() As Date
        <DebuggerStepThrough()> Get
            Return m_dtDateAccessed
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Date)
            m_dtDateAccessed = value
        End Set
    End Property
    ''' <summary>
    ''' LocalTime.Date is read when the instance is created, so a new holder's access date is the
    ''' day it was constructed.
    ''' </summary>
    Private m_dtDateAccessed As Date = LocalTime.Date

    ''' <summary>
    ''' No backing field; the value lives on the policy. Setting it without a policy is silently
    ''' ignored, while reading it without one fails.
    ''' </summary>
    Public Property DateCreated() As Date
        <DebuggerStepThrough()> Get
            Return m_Policy.DateCreated
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Date)
            If m_Policy IsNot Nothing Then m_Policy.DateCreated = value
        End Set
    End Property

    Public Property DateModified() As Date
        <DebuggerStepThrough()> Get
            Return m_dtDateModified
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Date)
            m_dtDateModified = value
        End Set
    End Property
    Private m_dtDateModified As Date = PRISATROConstants.InvalidDate

    Public Property DateSold() As Date
        <DebuggerStepThrough()> Get
            Return m_dtDateSold
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Date)
            m_dtDateSold = value
        End Set
    End Property
    Private m_dtDateSold As Date = LocalTime.Date

    Public Property DirectDebit() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bDirectDebit
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_bDirectDebit = value
        End Set
    End Property
    Private m_bDirectDebit As Boolean = False

    Public Property DownPayment() As Double
        <DebuggerStepThrough()> Get
            Return m_dDownPayment
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dDownPayment = value
        End Set
    End Property
    Private m_dDownPayment As Double = 0.0R

    Public Property FileNumber() As String
        <DebuggerStepThrough()> Get
            Return m_strFileNumber
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strFileNumber = value
        End Set
    End Property
    Private m_strFileNumber As String = String.Empty

    Public Property FinanceCompanyName() As String
        <DebuggerStepThrough()> Get
            Return m_strFinanceCompanyName
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strFinanceCompanyName = value
        End Set
    End Property
    Private m_strFinanceCompanyName As String = "None"

    ''' <summary>
    ''' Reads and writes the policy's Insured, so replacing the policy also replaces the insured; a
    ''' set with no policy is ignored.
    ''' </summary>
    Public Property Insured() As Person
        <DebuggerStepThrough()> Get
            Return m_Policy.Insured
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Person)
            If m_Policy IsNot Nothing Then m_Policy.Insured = value
        End Set
    End Property

    Public Property BridgedOriginalID() As Integer
        Get
            Return m_iBridgedOriginalID
        End Get
        Set(ByVal value As Integer)
            m_iBridgedOriginalID = value
        End Set
    End Property
    Private m_iBridgedOriginalID As Integer = PRISATROConstants.InvalidNum

    Public Property MonthlyPayment() As Double
        <DebuggerStepThrough()> Get
            Return m_dMonthlyPayment
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dMonthlyPayment = value
        End Set
    End Property
    Private m_dMonthlyPayment As Double = 0.0R

    Public Property OwnsHome() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bOwnsHome
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_bOwnsHome = value
        End Set
    End Property
    Private m_bOwnsHome As Boolean = False

    Public Property PaymentDueDay() As Integer
        <DebuggerStepThrough()> Get
            Return m_iPaymentDueDay
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Integer)
            m_iPaymentDueDay = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to today's day of the month, e.g. a holder created on the 17th gets 17.
    ''' </summary>
    Private m_iPaymentDueDay As Integer = LocalTime.Date.Day

    Public Property PaymentOption() As PaymentOptions
        <DebuggerStepThrough()> Get
            Return m_ePaymentOption
        End Get
        <DebuggerStepThrough()> Set(ByVal value As PaymentOptions)
            m_ePaymentOption = value
        End Set
    End Property
    Private m_ePaymentOption As PaymentOptions = PaymentOptions.PaidMonthly

    ''' <summary>
    ''' Assigning a policy here does not update PolicyType or relink the insured, so callers keep
    ''' those consistent themselves.
    ''' </summary>
    Public Property Policy() As InsPolicy
        <DebuggerStepThrough()> Get
            Return m_Policy
        End Get
        <DebuggerStepThrough()> Set(ByVal value As InsPolicy)
            m_Policy = value
        End Set
    End Property
    Private m_Policy As InsPolicy = Nothing

    Public Property PolicyNumber() As String
        <DebuggerStepThrough()> Get
            Return m_strPolicyNumber
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strPolicyNumber = value
        End Set
    End Property
    Private m_strPolicyNumber As String = String.Empty

    Public Property PolicyNumber2() As String
        <DebuggerStepThrough()> Get
            Return m_strPolicyNumber2
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strPolicyNumber2 = value
        End Set
    End Property
    Private m_strPolicyNumber2 As String = String.Empty

    Public Property PolicyType() As String
        <DebuggerStepThrough()> Get
            Return m_strPolicyType
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strPolicyType = value
        End Set
    End Property
    ''' <summary>
    ''' The constructor taking a type always overwrites this, so "Auto" applies only to instances
    ''' built through the parameterless constructor.
    ''' </summary>
    Private m_strPolicyType As String = "Auto"

    Public Property PreviousInsuranceLapse() As String
        <DebuggerStepThrough()> Get
            Return m_strPreviousInsuranceLapse
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strPreviousInsuranceLapse = value
        End Set
    End Property
    Private m_strPreviousInsuranceLapse As String = String.Empty

    Public Property PreviousInsuranceMarket() As String
        <DebuggerStepThrough()> Get
            Return m_strPreviousInsuranceMarket
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strPreviousInsuranceMarket = value
        End Set
    End Property
    Private m_strPreviousInsuranceMarket As String = String.Empty

    Public Property PreviouslyInsured() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bPreviouslyInsured
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Boolean)
            m_bPreviouslyInsured = value
        End Set
    End Property
    Private m_bPreviouslyInsured As Boolean = False

    Public Property ReferralSource() As String
        <DebuggerStepThrough()> Get
            Return m_strReferralSource
        End Get
        <DebuggerStepThrough()> Set(ByVal value As String)
            m_strReferralSource = value
        End Set
    End Property
    Private m_strReferralSource As String = String.Empty

    Public Property RenewalDate() As Date
        <DebuggerStepThrough()> Get
            Return m_dtRenewalDate
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Date)
            m_dtRenewalDate = value
        End Set
    End Property
    Private m_dtRenewalDate As Date = PRISATROConstants.InvalidDate

    Public Property UnearnedAgentCommission1() As Double
        <DebuggerStepThrough()> Get
            Return m_dUnearnedAgentCommission1
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dUnearnedAgentCommission1 = value
        End Set
    End Property
    Private m_dUnearnedAgentCommission1 As Double = 0.0R

    Public Property UnearnedAgentCommission2() As Double
        <DebuggerStepThrough()> Get
            Return m_dUnearnedAgentCommission2
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dUnearnedAgentCommission2 = value
        End Set
    End Property
    Private m_dUnearnedAgentCommission2 As Double = 0.0R

    Public Property UnearnedCommission() As Double
        <DebuggerStepThrough()> Get
            Return m_dUnearnedCommission
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dUnearnedCommission = value
        End Set
    End Property
    Private m_dUnearnedCommission As Double = 0.0R

    Public Property UnearnedPremium() As Double
        <DebuggerStepThrough()> Get
            Return m_dUnearnedPremium
        End Get
        <DebuggerStepThrough()> Set(ByVal value As Double)
            m_dUnearnedPremium = value
        End Set
    End Property
    Private m_dUnearnedPremium As Double = 0.0R

    Public Function FromXML(ByVal xml As String) As IManageable
        Return CType(New XmlSerializer(Me.GetType).Deserialize(New StringReader(xml)), Note)
    End Function

    ''' <summary>
    ''' The serializer is built for the runtime type, so a subclass of PolicyHolder is written with
    ''' its own members.
    ''' </summary>
    Public Function ToXML() As String
        Dim sw As New StringWriter
        Dim xs As XmlSerializer = New XmlSerializer(Me.GetType)
        xs.Serialize(sw, Me)
        Return sw.ToString
    End Function

    Public Function FromJSON(ByVal json As String) As Note
        Return JsonConvert.DeserializeObject(Of Note)(json)
    End Function

    ''' <summary>
    ''' Serializes object and returns the JSON string to caller
    ''' </summary>
    Public Function ToJSON() As String
        ' Json.NET writes public properties, including the nested policy, insured and custom
        ' fields, as indented text.
        Return JsonConvert.SerializeObject(Me, Formatting.Indented)
    End Function
    ''' <summary>
    ''' The client record's AgencyBuzz link, e-mail status, anniversary, native language and
    ''' deleted flag, which the desktop (007) reads and sets.
    ''' </summary>
    Public Property AgencyBuzzID As Guid = Guid.Empty
    Public Property EmailStatus As String = String.Empty
    ''' <summary>
    ''' Defaults to the fixed date in its initializer, not to today like DateAccessed and DateSold.
    ''' </summary>
    Public Property Anniversary As Date = New Date(1900, 1, 1)
    Public Property NativeLanguage As String = String.Empty
    Public Property Deleted As Boolean = False

End Class
