''' <summary>
''' A plain data holder built on baseReportObj for one payment-related item, pairing an agency and
''' bank with fee, paid and owed amounts. Each property reads and writes its own private field with
''' no checks, conversion or computed value. The class does no work of its own, so whatever code
''' fills an instance decides what each value means.
''' </summary>
Public Class IOUitem
    Inherits baseReportObj
#Region "Declarations"
    Private _itemid As Integer
    Private _Paymentid As Integer
    Private _forAgencyId As Integer
    Private _memo As String
    Private _AgencyFeeAmt As Decimal
    Private _totalAmtPaid As Decimal
    ''' <summary>
    ''' Stored as given and never derived from TotalAmtPaid or AgencyFeeAmt, so nothing here keeps
    ''' the three amounts consistent with one another.
    ''' </summary>
    Private _OwedAmount As Decimal
    Private _toAgencyName As String
    ''' <summary>
    ''' Date is a value type, so an unset item reports Date.MinValue rather than Nothing.
    ''' </summary>
    Private _PaymentDate As Date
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

	Public Property ForAgencyId() As Integer
		Get
			Return _forAgencyId
		End Get
		Set(ByVal value As Integer)
			_forAgencyId = value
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

	Public Property OwedAmount() As Decimal
		Get
			Return _OwedAmount
		End Get
		Set(ByVal value As Decimal)
			_OwedAmount = value
		End Set
	End Property

	Public Property toAgencyName() As String
		Get
			Return _toAgencyName
		End Get
		Set(ByVal value As String)
			_toAgencyName = value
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
