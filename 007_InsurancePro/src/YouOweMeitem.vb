' A plain data holder built on baseReportObj that mirrors IOUitem, but records the agency the
' money comes from and a due amount in place of an owed amount. Every property reads and writes
' its own private field with no validation or calculation. Fee, paid and due amounts are therefore
' independent values that the code filling an instance must keep in step.
Partial Public Class YouOweMeitem

	Inherits baseReportObj
#Region "Declarations"
    Private _itemid As Integer
    Private _Paymentid As Integer
    Private _fromAgencyId As Integer
    Private _FromAgencyName As String
    Private _memo As String
    Private _AgencyFeeAmt As Decimal
    Private _totalAmtPaid As Decimal
    ''' <summary>
    ''' Never computed from TotalAmtPaid or AgencyFeeAmt here; it holds whatever was last assigned
    ''' and defaults to zero.
    ''' </summary>
    Private _DueAmount As Decimal
    ''' <summary>
    ''' Date is a value type, so an unset item reports Date.MinValue rather than Nothing.
    ''' </summary>
    Private _PaymentDate As Date
    ''' <summary>
    ''' Defaults to zero until set. The class does not check that the id refers to an existing bank.
    ''' </summary>
    Private _bankid As Integer

#End Region

#Region "Constructors"

#End Region

#Region "Public Properties"

	Public Property Itemid() As Integer
		Get
			Return _itemid
		End Get
		Set(ByVal value As Integer)
			_itemid = value
		End Set
	End Property

	Public Property Paymentid() As Integer
		Get
			Return _Paymentid
		End Get
		Set(ByVal value As Integer)
			_Paymentid = value
		End Set
	End Property

	Public Property FromAgencyId() As Integer
		Get
			Return _fromAgencyId
		End Get
		Set(ByVal value As Integer)
			_fromAgencyId = value
		End Set
	End Property

	Public Property FromAgencyName() As String
		Get
			Return _FromAgencyName
		End Get
		Set(ByVal value As String)
			_FromAgencyName = value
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

	Public Property AgencyFeeAmt() As Decimal
		Get
			Return _AgencyFeeAmt
		End Get
		Set(ByVal value As Decimal)
			_AgencyFeeAmt = value
		End Set
	End Property

	Public Property TotalAmtPaid() As Decimal
		Get
			Return _totalAmtPaid
		End Get
		Set(ByVal value As Decimal)
			_totalAmtPaid = value
		End Set
    End Property

    Public Property DueAmount() As Decimal
        Get
            Return _DueAmount
        End Get
        Set(ByVal value As Decimal)
            _DueAmount = value
        End Set
    End Property
    Public Property PaymentDate() As Date
        Get
            Return _PaymentDate
        End Get
        Set(ByVal value As Date)
            _PaymentDate = value
        End Set
    End Property

	Public Property BankId() As Integer
		Get
			Return _bankid
		End Get
		Set(ByVal value As Integer)
			_bankid = value
		End Set
	End Property
#End Region

#Region "Private Methods"

#End Region

#Region "Public Methods"

#End Region

End Class
