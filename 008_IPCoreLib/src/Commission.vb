Imports SqlHelper
Imports System.Data.SqlClient
<System.Serializable(), DebuggerDisplay("Value = {Commission}, Inititial = {IsInitialCommission}, Premium = {Premium}, Date = {CommissionDate}")> _
Public Class Commission
    Implements ICloneable

    ''' <summary>
    ''' Object's unique ID
    ''' </summary>
    ''' <remarks></remarks>
    Private _ID As Integer
    ''' <summary>
    ''' Object's date
    ''' </summary>
    ''' <remarks></remarks>
    Private _date As Date
    ''' <summary>
    ''' Object's policy ID
    ''' </summary>
    ''' <remarks></remarks>
    Private _PolicyID As Integer
    ''' <summary>
    ''' Object's Company ID
    ''' </summary>
    ''' <remarks></remarks>
    Private _CompanyID As Integer
    ''' <summary>
    ''' Type/category of transaction being issued (e.g. NEW POLICY, CANCELLED, etc)
    ''' </summary>
    ''' <remarks></remarks>
    Private _Transaction As String
    ''' <summary>
    ''' Commission premium
    ''' </summary>
    ''' <remarks></remarks>
    Private _Premium As Double
    ''' <summary>
    ''' Commission amount
    ''' </summary>
    ''' <remarks></remarks>
    Private _Commission As Double
    ''' <summary>
    ''' The commission payment status
    ''' </summary>
    ''' <remarks></remarks>
    Private _CommissionPaid As Boolean
    ''' <summary>
    ''' The commission payment reconciliation status
    ''' </summary>
    ''' <remarks></remarks>
    Private _CommissionReconciled As Boolean
    ''' <summary>
    ''' The date the commission was paid
    ''' </summary>
    ''' <remarks></remarks>
    Private _CommissionPaidDate As Date
    ''' <summary>
    ''' The commission payment check number
    ''' </summary>
    ''' <remarks></remarks>
    Private _CommissionPaidCheckNumber As String
    ''' <summary>
    ''' The comimssion notes/additional information
    ''' </summary>
    ''' <remarks></remarks>
    Private _Notes As String
    ''' <summary>
    ''' The endorsement ID
    ''' </summary>
    ''' <remarks></remarks>
    Private _EndorsementID As Integer
    ''' <summary>
    ''' The unique ID of the Agent
    ''' </summary>
    ''' <remarks></remarks>
    Private _AgentID As Integer
    ''' <summary>
    ''' The amount that has been paid, usually on a monthly basis
    ''' </summary>
    ''' <remarks></remarks>
    Private _AmountPaid As Double
    ''' <summary>
    ''' Indicates if the commission is for a new policy/transaction.
    ''' </summary>
    ''' <remarks></remarks>
    Private _InitialCommission As Boolean
    ''' <summary>
    ''' Indicates if the commission is deleted
    ''' </summary>
    ''' <remarks></remarks>
    Private _Deleted As Boolean
    ''' <summary>
    ''' The ID of the user who deleted this object
    ''' </summary>
    ''' <remarks></remarks>
    Private _DeletedBy As Integer

    ''' <summary>
    ''' Object's unique ID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            _ID = value
        End Set
    End Property

    ''' <summary>
    ''' Object's commission date
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CommissionDate() As Date
        Get
            Return _date
        End Get
        Set(ByVal value As Date)
            _date = value
        End Set
    End Property

    ''' <summary>
    ''' Object's policy ID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PolicyID() As Integer
        Get
            Return _PolicyID
        End Get
        Set(ByVal value As Integer)
            _PolicyID = value
        End Set
    End Property

    ''' <summary>
    ''' Object's Company ID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CompanyID() As Integer
        Get
            Return _CompanyID
        End Get
        Set(ByVal value As Integer)
            _CompanyID = value
        End Set
    End Property

    ''' <summary>
    ''' Type/category of transaction being issued (e.g. NEW POLICY, CANCELLED, etc)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Transaction() As String
        Get
            Return _Transaction
        End Get
        Set(ByVal value As String)
            If String.IsNullOrEmpty(value) Then
                _Transaction = String.Empty
            Else
                ' Longer values are cut to their first 200 characters without error. Nothing and
                ' empty both become String.Empty, so the getter never returns Nothing.
                If value.Length > 200 Then
                    _Transaction = value.Substring(0, 200)
                Else
                    _Transaction = value
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Commission premium
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Premium() As Double
        Get
            Return _Premium
        End Get
        Set(ByVal value As Double)
            _Premium = value
        End Set
    End Property

    ''' <summary>
    ''' Commission amount
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Commission() As Double
        Get
            Return _Commission
        End Get
        Set(ByVal value As Double)
            _Commission = value
        End Set
    End Property

    ''' <summary>
    ''' The commission payment status
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CommissionPaid() As Boolean
        Get
            Return _CommissionPaid
        End Get
        Set(ByVal value As Boolean)
            _CommissionPaid = value
        End Set
    End Property

    ''' <summary>
    ''' The commission payment reconciliation status
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CommissionReconciled() As Boolean
        Get
            Return _CommissionReconciled
        End Get
        Set(ByVal value As Boolean)
            _CommissionReconciled = value
        End Set
    End Property

    ''' <summary>
    ''' The date the commission was paid
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CommissionPaidDate() As Date
        Get
            Return _CommissionPaidDate
        End Get
        Set(ByVal value As Date)
            _CommissionPaidDate = value
        End Set
    End Property

    ''' <summary>
    ''' The commission payment check number
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CommissionPaidCheckNumber() As String
        Get
            Return _CommissionPaidCheckNumber
        End Get
        Set(ByVal value As String)
            If String.IsNullOrEmpty(value) Then
                _CommissionPaidCheckNumber = String.Empty
            Else
                ' Same rule as Transaction: values are cut to 200 characters, and Nothing becomes
                ' String.Empty.
                If value.Length > 200 Then
                    _CommissionPaidCheckNumber = value.Substring(0, 200)
                Else
                    _CommissionPaidCheckNumber = value
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The comimssion notes/additional information
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal value As String)
            ' Unlike Transaction, Notes is stored as given, with no length limit, and may hold
            ' Nothing.
            _Notes = value
        End Set
    End Property

    ''' <summary>
    ''' The endorsement ID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EndorsementID() As Integer
        Get
            Return _EndorsementID
        End Get
        Set(ByVal value As Integer)
            _EndorsementID = value
        End Set
    End Property

    ''' <summary>
    ''' The unique ID of the Agent
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property AgentID() As Integer
        Get
            Return _AgentID
        End Get
        Set(ByVal value As Integer)
            _AgentID = value
        End Set
    End Property

    ''' <summary>
    ''' The amount that has been paid, usually on a monthly basis
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property AmountPaid() As Double
        Get
            Return _AmountPaid
        End Get
        Set(ByVal value As Double)
            _AmountPaid = value
        End Set
    End Property

    ''' <summary>
    ''' Indicates if the commission is for a new policy/transaction.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IsInitialCommission() As Boolean
        Get
            Return _InitialCommission
        End Get
        Set(ByVal value As Boolean)
            _InitialCommission = value
        End Set
    End Property

    ''' <summary>
    ''' Indicates if the commission is deleted
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Deleted() As Boolean
        Get
            Return _Deleted
        End Get
        Set(ByVal value As Boolean)
            _Deleted = value
        End Set
    End Property

    ''' <summary>
    ''' The ID of the user who deleted this object
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DeletedBy() As Integer
        Get
            Return _DeletedBy
        End Get
        Set(ByVal value As Integer)
            _DeletedBy = value
        End Set
    End Property

    ''' <summary>
    ''' Clone the object
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Clone() As Object Implements ICloneable.Clone
        ' Every field is a value type or a string, so the shallow clone shares no mutable state
        ' with the original.
        Return Me.MemberwiseClone()
    End Function

    ''' <summary>
    ''' Default constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        ' Deleted and DeletedBy are not set here and keep False and 0. Both dates start at
        ' IPTime.InvalidDate, which the Calculate methods treat as missing.
        ID = 0
        CommissionDate = IPTime.InvalidDate
        PolicyID = 0
        CompanyID = 0
        Transaction = String.Empty
        Premium = 0.0
        Commission = 0.0
        CommissionPaid = False
        CommissionReconciled = False
        CommissionPaidDate = IPTime.InvalidDate
        CommissionPaidCheckNumber = String.Empty
        Notes = String.Empty
        EndorsementID = 0
        AgentID = 0
        AmountPaid = 0.0
        IsInitialCommission = False
    End Sub

    ''' <summary>
    ''' Create a new commission object populated with a database record
    ''' </summary>
    ''' <param name="r">The database record to populate with</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal r As DataRow)
        ' Columns read without DataConvert or an IsDBNull check, from comID through pdDate, must
        ' not be DBNull. Converting DBNull to these types throws InvalidCastException.
        ID = r("comID")
        CommissionDate = r("date")
        PolicyID = r("clientID")
        CompanyID = r("companyID")
        Transaction = r("Transaction")
        Premium = r("premium")
        Commission = r("commission")
        CommissionPaid = r("paid")
        CommissionReconciled = r("rec")
        CommissionPaidDate = r("pdDate")
        CommissionPaidCheckNumber = DataConvert.ToString(r("pdCheckNum"), String.Empty)
        Notes = DataConvert.ToString(r("Notes"), String.Empty)
        ' A null endID or agentID becomes -1, unlike the 0 set by the default constructor.
        ' Commissions treats only AgentID > 0 as an agent record, so -1 still lands with the
        ' agency commissions.
        EndorsementID = DataConvert.ToInt32(r("endID"), -1)
        AgentID = DataConvert.ToInt32(r("agentID"), -1)
        AmountPaid = DataConvert.ToDouble(r("pdAmount"), 0.0)
        If IsDBNull(r("initialCommission")) Then
            IsInitialCommission = False
        Else
            ' Any nonzero value marks the record as initial. For example 1 or -1 give True and 0
            ' gives False.
            IsInitialCommission = Not CBool(0 = r("initialCommission"))
        End If
    End Sub

    ''' <summary>
    ''' Calculate the commission based on the passed values
    ''' </summary>
    ''' <param name="PolicyEffDate">The Policy ED to use</param>
    ''' <param name="PolicyExpirationDate">The Policy XD to use</param>
    ''' <param name="Rate">The rate to use in calculating the commission amount</param>
    ''' <param name="Premium">The premium to use in calculating the commission amount</param>
    ''' <param name="IsPremiumProrated">Indicates if the premium being passed is prorated</param>
    ''' <returns>The calculated commission amount</returns>
    ''' <remarks></remarks>
    Public Shared Function CalculateCommission(ByVal PolicyEffDate As Date, ByVal PolicyExpirationDate As Date, _
                                               ByVal Rate As Double, ByVal Premium As Double, _
                                               ByVal IsPremiumProrated As Boolean, _
                                               Optional ByVal EndorsementEffectiveDate As Date = #1/1/1900#) As Double
        ' If either date is IPTime.InvalidDate, or the premium is exactly 0, the result is 0 and
        ' no proration is done.
        If PolicyEffDate = IPTime.InvalidDate OrElse _
            PolicyExpirationDate = IPTime.InvalidDate OrElse Premium = 0.0 Then Return 0.0

        ' An already prorated premium is only multiplied by the rate. Apart from the check above,
        ' the dates are ignored.
        If IsPremiumProrated Then Return Premium * Rate

        'get the difference in days of the issued Policy
        'prorate by policy term
        Dim iPolicyDateRange As Integer = Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate))
        ' Math.Abs makes the order of ED and XD irrelevant. dProrationLevel keeps the full term in
        ' days as the divisor. iPolicyDateRange may be narrowed below to the days left from the
        ' endorsement date.
        Dim dProrationLevel As Integer = iPolicyDateRange
        'reprorate premium if required
        If Not EndorsementEffectiveDate = IPTime.InvalidDate Then
            iPolicyDateRange = Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate))
        End If

        'get the difference in days from the effective date to the expiration date
        'this will be the multiplier to effect the amount of commission on the policy
        Dim PremiumPerDay As Double = Premium / dProrationLevel
        ' Example: premium 1200, a 365-day term and rate 0.1. Without an endorsement date the
        ' result is 1200 / 365 * 0.1 * 365 = 120. With an endorsement 73 days before XD it is 1200
        ' / 365 * 0.1 * 73 = 24. If ED and XD fall on the same day the divisor is 0, and the
        ' Double division gives Infinity or NaN instead of throwing.
        Dim AdditionalPremiumPerDay As Double = PremiumPerDay * Rate
        Dim AdditionalPremium As Double = AdditionalPremiumPerDay * iPolicyDateRange

        Return AdditionalPremium
    End Function

    ''' <summary>
    ''' Calculate the prorated premium based on the passed values
    ''' </summary>
    ''' <param name="PolicyEffDate">The policy ED to use</param>
    ''' <param name="PolicyExpirationDate">The policy XD to use</param>
    ''' <param name="EndorsementEffectiveDate">The ED of the endorsement</param>
    ''' <param name="TotalPremium">The total premium to calculate from</param>
    ''' <returns>The calculated Prorated Premium</returns>
    ''' <remarks></remarks>
    Public Shared Function CalculateProratedPremium(ByVal PolicyEffDate As Date, ByVal PolicyExpirationDate As Date, ByVal EndorsementEffectiveDate As Date, ByVal TotalPremium As Double) As Double
        If PolicyEffDate = IPTime.InvalidDate OrElse _
            PolicyExpirationDate = IPTime.InvalidDate OrElse TotalPremium = 0.0 Then Return 0.0
        'get the difference in days of the issued Policy
        'prorate by policy term
        Dim iPolicyDateRange As Integer = Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate))
        ' The result is TotalPremium * remaining days / term days. Example: 1200 over 365 days
        ' with 73 days left gives 240. Without an endorsement date the full premium comes back.
        Dim dProrationLevel As Integer = iPolicyDateRange
        'reprorate premium if required
        If Not EndorsementEffectiveDate = IPTime.InvalidDate Then
            iPolicyDateRange = Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate))
        End If
        Dim PremiumPerDay As Double = TotalPremium / dProrationLevel
        Return iPolicyDateRange * PremiumPerDay
    End Function

    ''' <summary>
    ''' Calculate the total premium based on the passed values
    ''' </summary>
    ''' <param name="PolicyEffDate">The policy ED to use</param>
    ''' <param name="PolicyExpirationDate">The policy XD to use</param>
    ''' <param name="EndorsementEffectiveDate">The ED of the endorsement</param>
    ''' <param name="ProratedPremium">The prorated premium to calculate from</param>
    ''' <returns>The calculated Total Premium</returns>
    ''' <remarks></remarks>
    Public Shared Function CalculateTotalPremium(ByVal PolicyEffDate As Date, ByVal PolicyExpirationDate As Date, ByVal EndorsementEffectiveDate As Date, ByVal ProratedPremium As Double) As Double
        If PolicyEffDate = IPTime.InvalidDate OrElse _
            PolicyExpirationDate = IPTime.InvalidDate OrElse ProratedPremium = 0.0 Then Return 0.0
        'get the difference in days of the issued Policy
        'prorate by policy term
        Dim iPolicyDateRange As Integer = Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate))
        Dim dProrationLevel As Integer = iPolicyDateRange
        'reprorate premium if required
        If Not EndorsementEffectiveDate = IPTime.InvalidDate Then
            iPolicyDateRange = Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate))
        End If
        ' This is the inverse of CalculateProratedPremium: ProratedPremium * term days / remaining
        ' days. Example: 240 with 73 of 365 days left gives 1200. Here the divisor is the
        ' remaining days, so an endorsement dated on XD makes it 0.
        Dim PremiumPerDay As Double = ProratedPremium / iPolicyDateRange
        Return dProrationLevel * PremiumPerDay
    End Function
End Class
