''' <summary>
''' Holds one commission line for reporting: the company, the commission amount and a memo, on top
''' of the report, agent, agency and audit fields from baseReportObj.
''' </summary>
Public Class CommissionItem
    Inherits baseReportObj

    Private _ItemId As Integer
    Private _Companyid As Integer
    Private _CompanyName As String
    Private _ComAmount As Decimal
    Private _Memo As String

    Public Property Itemid() As Integer
        Get
            Return _ItemId
        End Get
        Set(ByVal value As Integer)
            _ItemId = value
        End Set
    End Property

    ''' <summary>
    ''' Exposed as a String but stored as an Integer through CStr and CInt, so "17" stores 17,
    ''' "17.5" rounds to even and stores 18, and non-numeric text throws InvalidCastException.
    ''' </summary>
    Public Property Companyid() As String
        Get
            Return CStr(_Companyid)
        End Get
        Set(ByVal value As String)
            _Companyid = CInt(value)
        End Set
    End Property

    Public Property CompanyName() As String
        Get
            Return _CompanyName
        End Get
        Set(ByVal value As String)
            _CompanyName = value
        End Set
    End Property

    Public Property ComAmount() As Decimal
        Get
            Return _ComAmount
        End Get
        Set(ByVal value As Decimal)
            _ComAmount = value
        End Set
    End Property

    Public Property Memo() As String
        Get
            Return _Memo
        End Get
        Set(ByVal value As String)
            _Memo = value
        End Set
    End Property


End Class
