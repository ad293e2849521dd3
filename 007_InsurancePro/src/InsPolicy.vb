' Models an insurance policy record whose stored properties carry SQL type attributes, and derives
' premium and commission figures from that record. Term, TermDuration, EffectiveDate and
' ExpirationDate are coupled. Setting PolicyTerm or EffectiveDate recalculates the expiration,
' while setting ExpirationDate turns the term into a day count. Premium totals add the initial
' premium to the endorsement changes, which are loaded on first use. EarnedPremium spreads the
' prorated total evenly per day, and the commission methods then add or remove the company fee
' according to the company's settings found through gCache. Clone, CloneToNew and GetChanges also
' reach into the linked Insured person.
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database

''' <summary>
''' Storage attributes give the SQL type, and sometimes the size, for each stored property. The two
''' term dates, DateCancelled, PolicyTerm, Insured and the two collections carry no such attribute
''' here.
''' </summary>
<ClassStorageAttribute("tblPolicy"), System.Runtime.InteropServices.ComVisible(False)> Public Class InsPolicy
    Inherits BaseStoredRecord

#Region "Fields"
    Private m_iExtendedPolicyLinkID As Integer = PRISATROConstants.InvalidNum
    Private m_bDeleted As Boolean = False
    Private m_bLocked As Boolean = False
    Private m_dPolicyFee As Double = 0.0#
    Private m_dProratedPremium As Double = 0.0#
    Private m_dInitialPremium As Double = 0.0#
    ''' <summary>
    ''' Left Nothing until FullTermPremium or FullTermProratedPremium loads it by RecordID, or until
    ''' a caller assigns it.
    ''' </summary>
    Private m_Endorsements As Endorsements = Nothing
    ''' <summary>
    ''' Created eagerly, unlike Endorsements. Clone shares this same instance with the copy.
    ''' </summary>
    Private m_Commissions As New Commissions
    ''' <summary>
    ''' Today's date without a time part. The constructor's PolicyTerm call computes ExpirationDate
    ''' from it, which works because field initialisers run before the constructor body.
    ''' </summary>
    Private m_dtEffectiveDate As DateTime = LocalTime.Date
    Private m_dtLockedDateTime As Date = PRISATROConstants.InvalidDate
    Private m_dtDateCreated As Date = LocalTime()
    Private m_dtDateCancelled As Date = PRISATROConstants.InvalidDate
    Private m_dtExpirationDate As Date = PRISATROConstants.InvalidDate
    Private m_iInsuredLinkID As Integer = PRISATROConstants.InvalidNum
    ''' <summary>
    ''' The unit depends on m_eTermDuration: months for Monthly, years for Years and days for Daily.
    ''' The default of 6 Monthly matches the constructor's "6 Months".
    ''' </summary>
    Private m_iTerm As Integer = 6
    Private m_strLockedBy As String = String.Empty
    Private m_strLockedByUserName As String = String.Empty
    Private m_strRemarks As String = String.Empty
    Private m_eTermDuration As Duration = Duration.Monthly
    ''' <summary>
    ''' EarnedPremium compares this exactly, with case, against "Cancelled". Any other value makes
    ''' it measure up to the passed date.
    ''' </summary>
    Private m_strQuoteStatus As String = "New Business"
    Private m_Insured As Person = Nothing
    Private _AgencyCommissionRate As Double = 0.0#
    Private m_AgencyBuzzPolicyId As Long = 0
#End Region

    ''' <summary>
    ''' Setting PolicyTerm here fixes ExpirationDate at six months after today. Without this call
    ''' ExpirationDate would stay at InvalidDate.
    ''' </summary>
    Public Sub New()
        PolicyTerm = "6 Months"

        CheckgCache()
    End Sub

#Region "Copy - Clone"
    ''' <summary>
    ''' MemberwiseClone copies fields shallowly, so the copy shares the Endorsements and Commissions
    ''' objects with this policy; only Insured is cloned separately. Insured must not be Nothing, or
    ''' this call throws.
    ''' </summary>
    Public Function Clone() As InsPolicy
        Dim oNewObj As InsPolicy = CType(MemberwiseClone(), InsPolicy)

        oNewObj.Insured = Insured.Clone

        Return oNewObj
    End Function

    ''' <summary>
    ''' Gives the same result as Clone; there is no separate deep-copy logic.
    ''' </summary>
    Public Function Copy() As InsPolicy
        Return Clone()
    End Function

    ''' <summary>
    ''' Produces an unsaved duplicate with zeroed IDs, fresh collections and a cloned insured linked
    ''' back to the new object. As a result, nothing in the copy still carries the source's record
    ''' IDs or shares its collections.
    ''' </summary>
    Public Overridable Function CloneToNew() As InsPolicy
        Dim oNewPolicy As InsPolicy

        oNewPolicy = Clone()
        oNewPolicy.RecordID = 0
        oNewPolicy.InsuredLinkID = 0

        oNewPolicy.Insured.RecordID = 0
        oNewPolicy.Insured.PolicyLinkID = 0
        ' Points the cloned insured at the new policy rather than at the one it was cloned from.
        oNewPolicy.Insured.Policy = oNewPolicy

        ' These are replaced because Clone left them shared with the source. Once m_Endorsements
        ' is set it is not Nothing, so the premium methods do not reload it by RecordID.
        oNewPolicy.Commissions = New Commissions
        oNewPolicy.Endorsements = New Endorsements

        ' Cleared so the copy does not keep the source's value.
        oNewPolicy.AgencyBuzzPolicyID = 0

        Return oNewPolicy
    End Function
#End Region

#Region "Commission:  Base Commission Info"
    ''' <summary>
    ''' Uses ph.Policy.InitialPremium rather than this instance's figure, whereas the full-term and
    ''' earned variants below use this policy's own premiums.
    ''' </summary>
    Public Function CommissionableInitialTermPremium(ByVal ph As PolicyHolder) As Double
        Return CommissionableWithFeeAmountFromCompany(ph, ph.Policy.InitialPremium)
    End Function
    ''' <summary>
    ''' The base is the initial premium plus the prorated endorsement changes.
    ''' </summary>
    Public Function CommissionableFullTermPremium(ByVal ph As PolicyHolder) As Double
        Dim dFullPremium As Double
        dFullPremium = FullTermProratedPremium()
        Return CommissionableWithFeeAmountFromCompany(ph, dFullPremium)
    End Function
    ''' <summary>
    ''' The base is the prorated premium earned up to d, or up to DateCancelled when the policy is
    ''' cancelled.
    ''' </summary>
    Public Function CommissionableEarnedPremium(ByVal ph As PolicyHolder, ByVal d As Date) As Double
        Dim dEarnedPremium As Double
        dEarnedPremium = EarnedPremium(d)
        Return CommissionableWithFeeAmountFromCompany(ph, dEarnedPremium)
    End Function

    ''' <summary>
    ''' Unlike the premium variants, this removes fees from the down payment rather than adding
    ''' them.
    ''' </summary>
    Public Function CommissionableDownPayment(ByVal ph As PolicyHolder) As Double
        Return CommissionableWithFeeAmountDownPayment(ph, ph.DownPayment)
    End Function

    ''' <summary>
    ''' Returns 0.0 when no company is found for ph.CompanyLinkID. When the company does not collect
    ''' commission on fees, the premium passes through unchanged.
    ''' </summary>
    Private Function CommissionableWithFeeAmountFromCompany(ByVal ph As PolicyHolder, ByVal Premium As Double) As Double
        Dim oCompany As Company = gCache.Companies.GetCompany(ph.CompanyLinkID)

        If oCompany Is Nothing Then
            Return 0.0#
        End If

        ' Option 0 adds the whole CompanyFee. Option 1 adds only the fee share for one payment.
        ' Any other CompFeeOptions value reaches the end without a Return, which yields 0.0.
        If oCompany.CollectCommOnFees <> 0 Then

            Select Case oCompany.CompFeeOptions
                Case 0
                    Return CDbl(Premium + ph.CompanyFee)

                Case 1
                    Dim dFeeAdjustment As Double = 0.0#

                    ' The divisor comes from ph.Policy.Term, not from this instance's Term. For
                    ' example, CompanyFee 60 with PaidMonthly and Term 6 adds 10, and
                    ' PaidQuarterly with Term 12 adds 15. A term not listed in a branch, or any
                    ' other payment option, leaves the adjustment at 0.
                    Select Case ph.PaymentOption
                        Case PaymentOptions.PaidInFull
                            dFeeAdjustment = CDbl(ph.CompanyFee)

                        Case PaymentOptions.PaidMonthly
                            dFeeAdjustment = CDbl(ph.CompanyFee / ph.Policy.Term)

                        Case PaymentOptions.PaidQuarterly
                            If ph.Policy.Term = 6 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 2)
                            ElseIf ph.Policy.Term = 12 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 4)
                            ElseIf ph.Policy.Term = 24 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 6)
                            ElseIf ph.Policy.Term = 36 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 8)
                            End If

                        Case PaymentOptions.PaidSemiAnnual
                            If ph.Policy.Term = 12 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 2)
                            ElseIf ph.Policy.Term = 24 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 4)
                            ElseIf ph.Policy.Term = 36 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 6)
                            End If

                    End Select
                    Return CDbl(Premium + dFeeAdjustment)
            End Select
        Else
            Return CDbl(Premium)
        End If
    End Function

    ''' <summary>
    ''' Returns 0.0 when no company is found. The fee is removed only when the company does not
    ''' collect commission on fees. For example, a down payment of 200 with CompanyFee 60,
    ''' PaidQuarterly and Term 12 gives 200 - 15 = 185.
    ''' </summary>
    Private Function CommissionableWithFeeAmountDownPayment(ByVal ph As PolicyHolder, ByVal downpayment As Double) As Double
        Dim oCompany As Company = gCache.Companies.GetCompany(ph.CompanyLinkID)

        If oCompany Is Nothing Then
            Return 0.0#
        End If

        ' A company that collects commission on fees gets the whole down payment as the base, fee
        ' included.
        If oCompany.CollectCommOnFees <> 0 Then
            Return downpayment
        End If

        If oCompany.CollectCommOnFees = 0 Then

            ' Option 0 subtracts the whole fee, and option 1 uses the same divisor table as the
            ' premium method. Any other value ends without a Return, giving 0.0.
            Select Case oCompany.CompFeeOptions
                Case 0
                    Return CDbl(downpayment - ph.CompanyFee)

                Case 1
                    Dim dFeeAdjustment As Double = 0.0#
                    Select Case ph.PaymentOption
                        Case PaymentOptions.PaidInFull
                            dFeeAdjustment = CDbl(ph.CompanyFee)

                        Case PaymentOptions.PaidMonthly
                            dFeeAdjustment = CDbl(ph.CompanyFee / ph.Policy.Term)

                        Case PaymentOptions.PaidQuarterly
                            If ph.Policy.Term = 6 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 2)
                            ElseIf ph.Policy.Term = 12 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 4)
                            ElseIf ph.Policy.Term = 24 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 6)
                            ElseIf ph.Policy.Term = 36 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 8)
                            End If

                        Case PaymentOptions.PaidSemiAnnual
                            If ph.Policy.Term = 12 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 2)
                            ElseIf ph.Policy.Term = 24 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 4)
                            ElseIf ph.Policy.Term = 36 Then
                                dFeeAdjustment = CDbl(ph.CompanyFee / 6)
                            End If
                    End Select
                    Return CDbl(downpayment - dFeeAdjustment)
            End Select
        Else
            Return CDbl(downpayment = ph.CompanyFee)
        End If
    End Function
#End Region

#Region "Prorated Premium"
    ''' <summary>
    ''' Spreads the prorated full-term premium evenly over the days between EffectiveDate and
    ''' ExpirationDate, then multiplies by the days elapsed. For example, 365.00 over a 365-day term
    ''' is 1.00 per day, so 90 days earns 90.00. The day count is not clamped: a d after expiration
    ''' earns more than the full premium, and a d before the effective date gives a negative value.
    ''' </summary>
    Public Function EarnedPremium(ByVal d As Date) As Double
        Dim dEarnedPremium As Double
        Dim iDaysUsed As Integer
        Dim dDayChg As Double
        Dim dFullPremium As Double
        Dim iDaysTotal As Integer

        dFullPremium = FullTermProratedPremium()
        iDaysUsed = 0
        dDayChg = 0.0#
        iDaysTotal = 0

        iDaysTotal = DateDiff(DateInterval.Day, EffectiveDate, ExpirationDate)
        dDayChg = (dFullPremium) / iDaysTotal

        ' A cancelled policy stops earning at DateCancelled, whatever d is.
        If QuoteStatus = "Cancelled" Then
            iDaysUsed = DateDiff(DateInterval.Day, EffectiveDate, DateCancelled)
        Else
            iDaysUsed = DateDiff(DateInterval.Day, EffectiveDate, d)
        End If
        dEarnedPremium = CDbl(DataConvert.ToDouble(dDayChg * iDaysUsed, 0.0#))

        Return dEarnedPremium
    End Function

    ''' <summary>
    ''' Adds each endorsement's raw PremiumChange to InitialPremium with no proration. For example,
    ''' 600 initial plus changes of 50 and -20 gives 630. If no endorsements are assigned, the first
    ''' call loads them by RecordID and keeps them for later calls.
    ''' </summary>
    Public Function FullTermPremium() As Double
        Dim dPremiumChanges As Double = 0.0#
        If m_Endorsements Is Nothing Then
            m_Endorsements = New Endorsements(Me.RecordID)
        End If

        For Each End1 As Endorsement In m_Endorsements
            dPremiumChanges += End1.PremiumChange
        Next
        Dim dFullTermPremium As Double = (InitialPremium + dPremiumChanges)
        Return dFullTermPremium
    End Function

    ''' <summary>
    ''' Full Term Prorated Premium: Includes Prorated Premium Changes
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FullTermProratedPremium() As Double
        ' Uses the same lazy load as FullTermPremium, but scales each change through
        ' Endorsement.GetProratedEndorsementValue using the endorsement date and this policy's
        ' term dates. Moving either term date therefore changes the result.
        Dim dPremiumChanges As Double = 0.0#

        If m_Endorsements Is Nothing Then
            m_Endorsements = New Endorsements(Me.RecordID)
        End If

        For Each End1 As Endorsement In m_Endorsements
            dPremiumChanges += Endorsement.GetProratedEndorsementValue(End1.PremiumChange, End1.EndorsementDate, EffectiveDate, ExpirationDate)
        Next

        'return initial + prorate total of all endorsements
        Return dPremiumChanges + InitialPremium
    End Function
    ''' <summary>
    ''' Applies the same proration to a single endorsement, giving its share of
    ''' FullTermProratedPremium. Nothing yields 0.
    ''' </summary>
    Public Function GetProratedPremiumChange(ByVal endrsmt As Endorsement) As Double
        If endrsmt Is Nothing Then
            Return 0.0#
        End If

        Return Endorsement.GetProratedEndorsementValue(endrsmt.PremiumChange, endrsmt.EndorsementDate, EffectiveDate, ExpirationDate)
    End Function

    ''' <summary>
    ''' Compares this policy, the current values, with oPolicy, the original values, property by
    ''' property through reflection. It then appends the insured's differences under a marker entry.
    ''' A Nothing argument yields an empty list.
    ''' </summary>
    Public Overridable Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of ListClasses.PropertyValueChange)
        If oPolicy Is Nothing Then
            Return New List(Of ListClasses.PropertyValueChange)
        End If

        Dim lstChanges As List(Of ListClasses.PropertyValueChange)
        Dim propinfo() As System.Reflection.PropertyInfo
        Dim objChange As ListClasses.PropertyValueChange
        Dim lstInsuredChanges As List(Of ListClasses.PropertyValueChange)

        lstChanges = New List(Of ListClasses.PropertyValueChange)

        propinfo = (GetType(InsPolicy)).GetProperties
        For Each pi As System.Reflection.PropertyInfo In propinfo
            Try
                Select Case pi.Name
                    ' These five are excluded from the comparison: the two dates and the three
                    ' associated objects.
                    Case "EffectiveDate", "ExpirationDate", "Insured", "Endorsements", "Commissions"
                        'skip for now

                    Case Else
                        If pi.GetGetMethod() IsNot Nothing Then
                            ' Compares values as Object with <>, which resolves at run time. A
                            ' comparison that throws is logged by the catch below, and that
                            ' property is skipped.
                            If pi.GetValue(Me, Nothing) <> pi.GetValue(oPolicy, Nothing) Then
                                objChange = New ListClasses.PropertyValueChange
                                objChange.PropertyName = pi.Name
                                objChange.OriginalValue = pi.GetValue(oPolicy, Nothing)
                                objChange.CurrentValue = pi.GetValue(Me, Nothing)

                                lstChanges.Add(objChange)
                            End If
                        End If
                End Select


            Catch ex As Exception
                Logging.Log(ex.ToString())
            End Try
        Next
        propinfo = Nothing

        ' The marker entry is built up front but added only when the insured has differences, so
        ' an unchanged insured adds nothing.
        objChange = New ListClasses.PropertyValueChange
        objChange.PropertyName = "* Insured changes ------------------------------------------"

        ' This policy's Insured must not be Nothing here.
        lstInsuredChanges = Insured.GetChanges(oPolicy.Insured)
        If lstInsuredChanges.Count > 0 Then
            lstChanges.Add(objChange)
            lstChanges.AddRange(lstInsuredChanges)
        End If
        lstInsuredChanges.Clear()
        lstInsuredChanges = Nothing

        Return lstChanges
    End Function
#End Region

#Region "Properties - Policy"
    ''' <summary>
    ''' Defaults to InvalidNum and, unlike InsuredLinkID, has no storage attribute.
    ''' </summary>
    Public Overridable Property ExtendedPolicyLinkID() As Integer
        Get
            Return m_iExtendedPolicyLinkID
        End Get
        Set(ByVal Value As Integer)
            m_iExtendedPolicyLinkID = Value
        End Set
    End Property


    ''' <summary>
    ''' Set to the local time when the object is constructed. Clone copies it, so a CloneToNew copy
    ''' keeps the source's creation time.
    ''' </summary>
    <PropertyStorageAttribute(SqlDbType.DateTime)> Public Overridable Property DateCreated() As Date
        <DebuggerStepThrough()> Get
            Return m_dtDateCreated
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Date)
            m_dtDateCreated = Value
        End Set
    End Property


    ''' <summary>
    ''' The stored link to the insured Person. CloneToNew zeroes it together with Insured.RecordID.
    ''' </summary>
    <PropertyStorageAttribute(SqlDbType.Int, ForeignKeyClassType:=GetType(Person))> Public Overridable Property InsuredLinkID() As Integer
        <DebuggerStepThrough()> Get
            Return m_iInsuredLinkID
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Integer)
            m_iInsuredLinkID = Value
        End Set
    End Property


    ''' <summary>
    ''' A plain setter. Unlike PolicyTerm or the date setters, assigning Term does not move
    ''' ExpirationDate.
    ''' </summary>
    <PropertyStorageAttribute(SqlDbType.Int)> Public Overridable Property Term() As Integer
        <DebuggerStepThrough()> Get
            Return m_iTerm
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Integer)
            m_iTerm = Value
        End Set
    End Property


#Region "Policy Term Support"
    ''' <summary>
    ''' Stored as the text of the Duration value. It decides how PolicyTerm reads Term.
    ''' </summary>
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=25, EnumerationType:=GetType(Duration))> Public Overridable Property TermDuration() As Duration
        <DebuggerStepThrough()> Get
            Return m_eTermDuration
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Duration)
            m_eTermDuration = Value
        End Set
    End Property
    ''' <summary>
    ''' Chooses years when the month difference is a multiple of 12, otherwise months when the
    ''' difference is positive, otherwise days, and returns the resulting label. For example, 24
    ''' months gives Term 2 in Years, labelled "24 Months". Seven months gives Term 7 in Monthly,
    ''' labelled "Custom" because 7 is not a listed monthly term.
    ''' </summary>
    Private Function CalculatePolicyTerm(ByVal dStart As Date, ByVal dEnd As Date) As String
        Dim iMonths As Integer
        iMonths = DateDiff(DateInterval.Month, dStart, dEnd)

        If iMonths Mod 12 = 0 Then
            Term = CInt(iMonths / 12)
            m_eTermDuration = Duration.Years
        ElseIf iMonths > 0 Then
            Term = iMonths
            m_eTermDuration = Duration.Monthly
        Else
            Term = DateDiff(DateInterval.Day, dStart, dEnd)
            m_eTermDuration = Duration.Daily
        End If

        Return PolicyTerm
    End Function

#End Region
#End Region


#Region "Policy Fees"
    ''' <summary>
    ''' The base premium before endorsements; every premium and commission figure above starts from
    ''' it.
    ''' </summary>
    <PropertyStorageAttribute(SqlDbType.Float)> Public Overridable Property InitialPremium() As Double
        <DebuggerStepThrough()> Get
            Return m_dInitialPremium
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            m_dInitialPremium = Value
        End Set
    End Property


    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=1024)> Public Overridable Property Remarks() As String
        <DebuggerStepThrough()> Get
            Return m_strRemarks
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            m_strRemarks = Value
        End Set
    End Property


    ''' <summary>
    ''' The lock fields are stored as given; nothing in this class sets or checks them.
    ''' </summary>
    <PropertyStorageAttribute(SqlDbType.Bit)> Public Overridable Property Locked() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bLocked
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Boolean)
            m_bLocked = Value
        End Set
    End Property


    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=50)> Public Overridable Property LockedBy() As String
        <DebuggerStepThrough()> Get
            Return m_strLockedBy
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            m_strLockedBy = Value
        End Set
    End Property


    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=110)> Public Overridable Property LockedByUserName() As String
        <DebuggerStepThrough()> Get
            Return m_strLockedByUserName
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            m_strLockedByUserName = Value
        End Set
    End Property


    <PropertyStorageAttribute(SqlDbType.DateTime)> Public Overridable Property LockedDateTime() As Date
        <DebuggerStepThrough()> Get
            Return m_dtLockedDateTime
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Date)
            m_dtLockedDateTime = Value
        End Set
    End Property


    ''' <summary>
    ''' A stored flag only; the premium and commission methods do not consult it.
    ''' </summary>
    <PropertyStorageAttribute(SqlDbType.Bit)> Public Overridable Property Deleted() As Boolean
        <DebuggerStepThrough()> Get
            Return m_bDeleted
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Boolean)
            m_bDeleted = Value
        End Set
    End Property

#End Region

#Region "Associated Classes - Policy"
    ''' <summary>
    ''' InsuredLinkID holds the stored link. Clone, CloneToNew and GetChanges dereference this
    ''' property, so it must be set before they are called.
    ''' </summary>
    Public Overridable Property Insured() As Person
        <DebuggerStepThrough()> Get
            Return m_Insured
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Person)
            m_Insured = Value
        End Set
    End Property


    ''' <summary>
    ''' Stored but not read by the commission calculations in this class.
    ''' </summary>
    <PropertyStorageAttribute(SqlDbType.Float)> Public Property AgencyCommissionRate As Double
        <DebuggerStepThrough()> Get
            Return _AgencyCommissionRate
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Double)
            _AgencyCommissionRate = Value
        End Set
    End Property


    ''' <summary>
    ''' The getter returns the field as it is, so it can be Nothing before a premium method has
    ''' loaded it.
    ''' </summary>
    Public Property Endorsements() As Endorsements
        Get
            Return m_Endorsements
        End Get
        Set(ByVal Value As Endorsements)
            m_Endorsements = Value
        End Set
    End Property


    Public Property Commissions() As Commissions
        Get
            Return m_Commissions
        End Get
        Set(ByVal Value As Commissions)
            m_Commissions = Value
        End Set
    End Property
#End Region

#Region "Quoting Properties"
    <PropertyStorageAttribute(SqlDbType.VarChar, Size:=25)> Public Property QuoteStatus() As String
        <DebuggerStepThrough()> Get
            Return m_strQuoteStatus
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            m_strQuoteStatus = Value
        End Set
    End Property


    ''' <summary>
    ''' Read by EarnedPremium only when QuoteStatus is "Cancelled"; otherwise it stays at
    ''' InvalidDate.
    ''' </summary>
    Public Property DateCancelled() As Date
        <DebuggerStepThrough()> Get
            Return m_dtDateCancelled
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Date)
            m_dtDateCancelled = Value
        End Set
    End Property


    ''' <summary>
    ''' Setting this rewrites Term as the day count from EffectiveDate and switches to Daily, so
    ''' PolicyTerm then reads "Custom". For example, an expiration 184 days after the start stores
    ''' Term 184. Set EffectiveDate first, because the count uses the current start.
    ''' </summary>
    Public Property ExpirationDate() As Date
        <DebuggerStepThrough()> Get
            Return m_dtExpirationDate
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Date)
            m_dtExpirationDate = Value
            m_iTerm = CType(DateDiff(DateInterval.Day, m_dtEffectiveDate, m_dtExpirationDate), Integer)
            m_eTermDuration = Duration.Daily
        End Set
    End Property


    Public Property EffectiveDate() As DateTime
        <DebuggerStepThrough()> Get
            Return m_dtEffectiveDate
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As DateTime)
            m_dtEffectiveDate = Value
            ' If the current term reads Custom, the expiration is kept and only the start moves.
            ' Otherwise the expiration follows the new start by m_iTerm months, so a 6 Months
            ' policy starting on the 15th expires on the 15th six months later.
            Select Case PolicyTerm.Trim().ToUpper()
                Case "CUSTOM"
                    Exit Property
            End Select
            m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)
        End Set
    End Property


#End Region

#Region "Policy Term"

    ''' <summary>
    ''' Needed for Database Read but can't really set this.
    ''' It is computed from 2 variables and is cosmetic
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PolicyTerm() As String
        <DebuggerStepThrough()> Get
            ' Builds the label from TermDuration and Term. Monthly terms of 1, 3, 6, 12, 24 or 36
            ' give "N Months". Years terms from 1 to 3 are shown in months, so 2 Years reads "24
            ' Months". Anything else, including every Daily term, reads "Custom".
            Select Case TermDuration
                Case Duration.Monthly
                    Select Case Term
                        Case 1, 3, 6, 12, 24, 36
                            Dim sTermLabel As String = "Months"
                            If Term = 1 Then
                                ' Drops the trailing "s" so that a one-month term reads "1 Month".
                                sTermLabel = sTermLabel.Substring(0, sTermLabel.Length - 1)
                            End If

                            Return String.Format("{0} {1}", Term, sTermLabel)
                        Case Else
                            Return "Custom"
                    End Select
                Case Duration.Years
                    If Term >= 1 AndAlso Term <= 3 Then
                        Return String.Format("{0} {1}", Term * 12, "Months")
                    Else
                        Return "Custom"
                    End If
            End Select

            Return "Custom"
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As String)
            ' Matching ignores case and surrounding spaces. A listed label sets a Monthly term and
            ' recomputes ExpirationDate from EffectiveDate. Any other value, including "Custom",
            ' keeps both dates and recomputes Term as their day count.
            Select Case Value.Trim().ToUpper()
                Case "1 MONTH"
                    m_iTerm = 1
                    m_eTermDuration = Duration.Monthly
                    m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)

                Case "3 MONTHS"
                    m_iTerm = 3
                    m_eTermDuration = Duration.Monthly
                    m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)

                Case "6 MONTHS"
                    m_iTerm = 6
                    m_eTermDuration = Duration.Monthly
                    m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)

                Case "12 MONTHS"
                    m_iTerm = 12
                    m_eTermDuration = Duration.Monthly
                    m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)

                Case "24 MONTHS"
                    m_iTerm = 24
                    m_eTermDuration = Duration.Monthly
                    m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)

                Case "36 MONTHS"
                    m_iTerm = 36
                    m_eTermDuration = Duration.Monthly
                    m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)

                Case Else
                    'custom
                    m_iTerm = CType(DateDiff(DateInterval.Day, m_dtEffectiveDate, m_dtExpirationDate), Integer)
                    m_eTermDuration = Duration.Daily

            End Select

        End Set

    End Property

#End Region

    Public Property AgencyBuzzPolicyID As Long
        <DebuggerStepThrough()> Get
            Return m_AgencyBuzzPolicyId
        End Get
        <DebuggerStepThrough()> Set(ByVal Value As Long)
            m_AgencyBuzzPolicyId = Value
        End Set
    End Property

End Class
