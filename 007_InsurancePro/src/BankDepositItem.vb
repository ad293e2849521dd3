''' <summary>
''' Holds one bank deposit line for reporting, adding bank, amounts, memo and item count to the
''' report, agent, agency and audit fields from baseReportObj. Cash, check and total amounts are
''' stored independently; no code in this class derives TotalAmount from the other two.
''' </summary>
Public Class BankDepositItem
    Inherits baseReportObj

    Private _BankDepositid As Integer
    Private _BankId As Integer
    Private _BankAccountName As String
    Private _CashAmount As Decimal
    Private _CheckAmount As Decimal
    Private _TotalAMount As Decimal
    Private _memo As String
    Private _totItems As Integer

    ''' <summary>
    ''' Exposed as a String but stored as an Integer: the getter applies CStr and the setter CInt.
    ''' For example, "42" stores 42, "4.5" rounds to even and stores 4, and non-numeric text throws
    ''' InvalidCastException.
    ''' </summary>
    Public Property BankDepositid() As String
        Get
            Return CStr(_BankDepositid)
        End Get
        Set(ByVal value As String)
            _BankDepositid = CInt(value)
        End Set
    End Property

    Public Property BankID() As Integer
        Get
            Return _BankId
        End Get
        Set(ByVal value As Integer)
            _BankId = value
        End Set
    End Property

    Public Property BankAccountName() As String
        Get
            Return _BankAccountName
        End Get
        Set(ByVal value As String)
            _BankAccountName = value
        End Set
    End Property

    Public Property CashAmount() As Decimal
        Get
            Return _CashAmount
        End Get
        Set(ByVal value As Decimal)
            _CashAmount = value
        End Set
    End Property
    Public Property CheckAmount() As Decimal
        Get
            Return _CheckAmount
        End Get
        Set(ByVal value As Decimal)
            _CheckAmount = value
        End Set
    End Property
    ''' <summary>
    ''' Set directly by callers; it is not computed from CashAmount and CheckAmount.
    ''' </summary>
    Public Property TotalAmount() As Decimal
        Get
            Return _TotalAMount
        End Get
        Set(ByVal value As Decimal)
            _TotalAMount = value
        End Set
    End Property
    Public Property Memo() As String
        Get
            Return _memo
        End Get
        Set(ByVal value As String)
            _memo = value
        End Set
    End Property
    ''' <summary>
    ''' A count supplied by the caller; the class keeps no list of items to count.
    ''' </summary>
    Public Property totItems() As Integer
        Get
            Return _totItems
        End Get
        Set(ByVal value As Integer)
            _totItems = value
        End Set
    End Property


End Class
