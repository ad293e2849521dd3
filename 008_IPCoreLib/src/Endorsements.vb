''' <summary>
''' Keeps a policy's endorsements in a list and totals their premium changes, either in full or
''' prorated over the policy term through the shared Endorsement.GetProratedEndorsementValue. Each
''' Endorsement carries its premium and agency commission changes. CreateCommissions turns a nonzero
''' agency change into one agency commission plus up to two agent commissions in the endorsement's
''' Commissions object. CanDelete reads the paid and reconciled flags of those commissions to say
''' whether the endorsement may be removed, and GetEndorsementValueFromProrated reverses the
''' prorating arithmetic.
''' </summary>
<Serializable()> _
<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Design", "CA1010")> _
Public Class Endorsements
    Implements IEnumerable(Of Endorsement)
#Region " Private Members "
    ''' <summary>
    ''' Items exposes this list directly and its setter can replace it, so Add, Count, the totals
    ''' and enumeration all work on whatever list is current; assigning Nothing makes them throw.
    ''' </summary>
    Private _Items As List(Of Endorsement) = New List(Of Endorsement)
#End Region
#Region " Constructors "
    Public Sub New()
    End Sub
#End Region
#Region " Public Properties "
    Public Property Items() As List(Of Endorsement)
        Get
            Return _Items
        End Get
        Set(ByVal Value As List(Of Endorsement))
            _Items = Value
        End Set
    End Property
    ''' <summary>
    ''' Gives the same sum as GetTotalPremiumChanges: the plain total of PremiumChange with no
    ''' prorating; an empty list gives 0.
    ''' </summary>
    Public ReadOnly Property NetPremiumChanges() As Double
        Get
            Dim total As Double = 0
            For Each item As Endorsement In Items
                total += item.PremiumChange
            Next
            Return total
        End Get
    End Property
    Public ReadOnly Property Count() As Integer
        Get
            Return Items.Count
        End Get
    End Property
#End Region
#Region " IEnumerable "

    ''' <summary>
    ''' Both enumerators come straight from the underlying list, so adding or removing items while
    ''' looping raises the list's InvalidOperationException.
    ''' </summary>
    Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of Endorsement) Implements System.Collections.Generic.IEnumerable(Of Endorsement).GetEnumerator
        Return Items.GetEnumerator()
    End Function

    Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Items.GetEnumerator
    End Function
#End Region
#Region " Public Methods "
    Public Sub Add(ByVal endorsement As Endorsement)
        Items.Add(endorsement)
    End Sub

    Public Function GetTotalPremiumChanges() As Double
        Dim total As Double = 0
        For Each item As Endorsement In Items
            total += item.PremiumChange
        Next
        Return total
    End Function

    ''' <summary>
    ''' Prorates each endorsement from its own EndorsementDate to the given expiration date and adds
    ''' the results; all items share the same term dates.
    ''' </summary>
    Public Function GetProratedPremiumChanges(ByVal policyEffectiveDate As Date, ByVal policyExpirationDate As Date) As Double
        Dim total As Double = 0

        For Each item As Endorsement In Items
            total += Endorsement.GetProratedEndorsementValue(item.PremiumChange, item.EndorsementDate, policyEffectiveDate, policyExpirationDate)
        Next

        Return total
    End Function
#End Region
End Class

''' <summary>Holds information about an endorsement.</summary>
Public Class Endorsement
#Region " Properties "
    ''' <summary>
    ''' ID and PolicyID start at -1 until assigned. EndorsementDate starts at the local time of
    ''' construction, including the time of day, though proration uses only its date part.
    ''' </summary>
    Private _ID As Integer = -1
    Private _Type As String = String.Empty
    Private _Text As String = String.Empty
    Private _EndorsementDate As Date = IPTime.LocalTime
    Private _PremiumChange As Double = 0
    Private _AgencyCommChange As Double = 0
    Private _NewMonthlyPayment As Double = 0
    Private _PolicyID As Integer = -1
    Private _Commissions As Commissions = New Commissions

    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal Value As Integer)
            _ID = Value
        End Set
    End Property

    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(ByVal Value As String)
            _Type = Value
        End Set
    End Property

    Public Property Text() As String
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return _Text
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As String)
            _Text = Value
        End Set
    End Property

    Public Property EndorsementDate() As Date
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return _EndorsementDate
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Date)
            _EndorsementDate = Value
        End Set
    End Property

    Public Property PremiumChange() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return _PremiumChange
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            _PremiumChange = Value
        End Set
    End Property

    Public Property AgencyCommChange() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return _AgencyCommChange
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            _AgencyCommChange = Value
        End Set
    End Property

    Public Property NewMonthlyPayment() As Double
        <System.Diagnostics.DebuggerStepThrough()> _
        Get
            Return _NewMonthlyPayment
        End Get
        <System.Diagnostics.DebuggerStepThrough()> _
        Set(ByVal Value As Double)
            _NewMonthlyPayment = Value
        End Set
    End Property

    Public Property PolicyID() As Integer
        Get
            Return _PolicyID
        End Get
        Set(ByVal Value As Integer)
            _PolicyID = Value
        End Set
    End Property

    Public Property Commissions() As Commissions
        Get
            Return _Commissions
        End Get
        Set(ByVal Value As Commissions)
            _Commissions = Value
        End Set
    End Property
#End Region
#Region " Public Methods "
    ''' <summary>
    ''' Does nothing unless AgencyCommChange is nonzero. It then adds one agency commission, plus an
    ''' agent commission for each agent that is set and not named NO AGENT SELECTED in any letter
    ''' case. All entries are stamped with the endorsement's ID, with Text as notes and Type as
    ''' transaction. Each call appends again, so calling it twice doubles the entries. ph must be
    ''' set whenever the agency change is nonzero.
    ''' </summary>
    Public Sub CreateCommissions(ByVal ph As PolicyHolder, ByVal PrimaryAgent As Agent, ByVal SecondaryAgent As Agent)
        Dim comm As Commission = Nothing

        'Agency Commission
        If AgencyCommChange <> 0 Then
            comm = New Commission
            ' The agency entry takes its PolicyID from ph.RecordID, whereas the agent entries
            ' below use this endorsement's PolicyID.
            comm.PolicyID = ph.RecordID
            comm.Commission = AgencyCommChange
            ' The date part comes from the endorsement and the time of day from the current local
            ' time, so entries for a back-dated endorsement keep that earlier day.
            comm.CommissionDate = New DateTime(Me.EndorsementDate.Year, Me.EndorsementDate.Month, Me.EndorsementDate.Day, IPTime.LocalTime.Hour, IPTime.LocalTime.Minute, IPTime.LocalTime.Second)
            comm.CompanyID = ph.CompanyLinkID
            comm.EndorsementID = Me.ID
            comm.Notes = Me.Text
            comm.Transaction = Me.Type
            comm.Premium = Me.PremiumChange
            comm.IsInitialCommission = False 'If an endorsement has commission...it cannot be an initial commission
            Me.Commissions.AgencyCommissions.Add(comm)

            'Agent Comissions
            If PrimaryAgent IsNot Nothing AndAlso PrimaryAgent.Name.ToUpper <> "NO AGENT SELECTED" Then
                comm = New Commission
                comm.PolicyID = Me.PolicyID
                ' The agent share is the agency change times the agent's percent as stored:
                ' AgencyCommChange 100 with CommissionPercent 0.25 gives 25, and Premium records
                ' the 100 it was based on.
                comm.Commission = Me.AgencyCommChange * PrimaryAgent.CommissionPercent
                comm.CommissionDate = New DateTime(Me.EndorsementDate.Year, Me.EndorsementDate.Month, Me.EndorsementDate.Day, IPTime.LocalTime.Hour, IPTime.LocalTime.Minute, IPTime.LocalTime.Second)
                comm.CompanyID = ph.CompanyLinkID
                comm.EndorsementID = Me.ID
                comm.Notes = Me.Text
                comm.Transaction = Me.Type
                comm.Premium = Me.AgencyCommChange
                ' The agent object supplies only the name check and the percent; the agent ID
                ' comes from the policy holder, AgentLinkID here and AgentLinkID2 for the
                ' secondary agent.
                comm.AgentID = ph.AgentLinkID
                comm.IsInitialCommission = False 'If an endorsement has commission...it cannot be an initial commission
                Me.Commissions.AgentCommissions.Add(comm)
            End If

            If SecondaryAgent IsNot Nothing AndAlso SecondaryAgent.Name.ToUpper <> "NO AGENT SELECTED" Then
                comm = New Commission
                comm.PolicyID = Me.PolicyID
                comm.Commission = Me.AgencyCommChange * SecondaryAgent.CommissionPercent
                comm.CommissionDate = New DateTime(Me.EndorsementDate.Year, Me.EndorsementDate.Month, Me.EndorsementDate.Day, IPTime.LocalTime.Hour, IPTime.LocalTime.Minute, IPTime.LocalTime.Second)
                comm.CompanyID = ph.CompanyLinkID
                comm.EndorsementID = Me.ID
                comm.Notes = Me.Text
                comm.Transaction = Me.Type
                comm.AgentID = ph.AgentLinkID2
                comm.Premium = Me.AgencyCommChange
                Me.Commissions.AgentCommissions.Add(comm)
            End If
        End If
    End Sub

    Public Enum EndorseCanDeleteReason
        CanDelete
        AgencyCommissionPaid
        AgencyCommissionReconciled
        AgentCommissionPaid
        AgentCommissionReconciled
    End Enum

    ''' <summary>
    ''' Returns each blocking reason once, agency reasons before agent ones, or the single value
    ''' CanDelete when none applies. Example: two paid, unreconciled agency commissions and one
    ''' reconciled, unpaid agent commission give AgencyCommissionPaid followed by
    ''' AgentCommissionReconciled.
    ''' </summary>
    Public Function CanDelete() As EndorseCanDeleteReason()
        Dim reasons As New List(Of EndorseCanDeleteReason)

        'Check Agency Commissions
        For Each comm As Commission In Me.Commissions.AgencyCommissions
            If comm.CommissionPaid Then
                If Not reasons.Contains(EndorseCanDeleteReason.AgencyCommissionPaid) Then reasons.Add(EndorseCanDeleteReason.AgencyCommissionPaid)
            End If
            If comm.CommissionReconciled Then
                If Not reasons.Contains(EndorseCanDeleteReason.AgencyCommissionReconciled) Then reasons.Add(EndorseCanDeleteReason.AgencyCommissionReconciled)
            End If
        Next

        'Check Agent Commissions
        For Each comm As Commission In Me.Commissions.AgentCommissions
            If comm.CommissionPaid Then
                If Not reasons.Contains(EndorseCanDeleteReason.AgentCommissionPaid) Then reasons.Add(EndorseCanDeleteReason.AgentCommissionPaid)
            End If
            If comm.CommissionReconciled Then
                If Not reasons.Contains(EndorseCanDeleteReason.AgentCommissionReconciled) Then reasons.Add(EndorseCanDeleteReason.AgentCommissionReconciled)
            End If
        Next

        If reasons.Count = 0 Then reasons.Add(EndorseCanDeleteReason.CanDelete)
        Return reasons.ToArray
    End Function
#End Region

#Region " Shared Methods "

    ''' <summary>
    ''' Scales dblChange by the share of the term left after the endorsement date: the change
    ''' divided by the term's days, times the days from endorsement to expiration, all on date
    ''' parts. Example: a change of 365 over a 365-day term with 73 days left gives 1 per day and
    ''' 73. A zero-day term returns 0. An endorsement dated after expiration gives a negative day
    ''' count and a result of opposite sign.
    ''' </summary>
    Public Shared Function GetProratedEndorsementValue(ByVal dblChange As Double, ByVal endEffectiveDate As Date, ByVal policyEffectiveDate As Date, ByVal policyExpirationDate As Date) As Double
        Dim dbl As Double = 0
        Dim dblPerDay As Double = 0
        Dim intDays As Integer = 0
        Dim intOrigDays As Integer = 0

        ' For DateInterval.Day the week arguments have no effect; the result is the whole-day
        ' difference of the two dates.
        intDays = DateDiff(DateInterval.Day, endEffectiveDate.Date, policyExpirationDate.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        intOrigDays = DateDiff(DateInterval.Day, policyEffectiveDate.Date, policyExpirationDate.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        If intOrigDays = 0 Then Return 0

        dblPerDay = dblChange / (intOrigDays)
        dbl = (intDays) * dblPerDay
        Return dbl
    End Function

    ''' <summary>
    ''' Reverses GetProratedEndorsementValue: it divides by the days left and multiplies by the
    ''' term's days, so 73 with 73 days left in a 365-day term gives 365. Only a zero-day term is
    ''' caught. With zero days left, the Double division yields infinity, or NaN for a zero change,
    ''' instead of an error.
    ''' </summary>
    Public Shared Function GetEndorsementValueFromProrated(ByVal dblChange As Double, ByVal endEffectiveDate As Date, ByVal policyEffectiveDate As Date, ByVal policyExpirationDate As Date) As Double
        Dim dbl As Double = 0
        Dim dblPerDay As Double = 0
        Dim intDays As Integer = 0
        Dim intOrigDays As Integer = 0

        intDays = DateDiff(DateInterval.Day, endEffectiveDate.Date, policyExpirationDate.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        intOrigDays = DateDiff(DateInterval.Day, policyEffectiveDate.Date, policyExpirationDate.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        If intOrigDays = 0 Then Return 0

        dblPerDay = dblChange / intDays
        dbl = intOrigDays * dblPerDay
        Return dbl
    End Function

#End Region
End Class
