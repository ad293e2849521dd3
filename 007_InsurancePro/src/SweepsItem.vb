''' <summary>
''' A plain data holder built on baseReportObj that ties a company to a sweep amount and an invoice
''' number, with each property passing straight to its own field.
''' </summary>
Public Class SweepsItem
	Inherits baseReportObj

	#Region "Declarations"
	Private _Sweepid As Integer
	Private _companyId As Integer
	Private _Companyname As String
	''' <summary>
	''' Stored as set. Decimal keeps exact cents, and the value defaults to zero until assigned.
	''' </summary>
	Private _SweepAmount As Decimal
	Private _InvoiceNumber As String


#End Region

	#Region "Constructors"

	#End Region

	#Region "Public Properties"

	Public Property SweepId() As Integer
		Get
			Return _Sweepid
		End Get
		Set(ByVal value As Integer)
			_Sweepid = value
		End Set
	End Property

	Public Property Companyid() As Integer
		Get
			Return _companyId
		End Get
		Set(ByVal value As Integer)
			_companyId = value
		End Set
	End Property

	Public Property CompanyName() As String
		Get
			Return _Companyname
		End Get
		Set(ByVal value As String)
			_Companyname = value
		End Set
	End Property

	Public Property SweepAmount() As Decimal
		Get
			Return _SweepAmount
		End Get
		Set(ByVal value As Decimal)
			_SweepAmount = value
		End Set
	End Property
	Public Property InvoiceNumber() As String
		Get
			Return _InvoiceNumber
		End Get
		Set(ByVal value As String)
			_InvoiceNumber = value
		End Set
	End Property
	#End Region

	#Region "Private Methods"

	#End Region

	#Region "Public Methods"

	#End Region

End Class
