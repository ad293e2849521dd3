' A plain data holder built on baseReportObj for one transfer line, made up of an account name, an
' amount, a memo and a numeric item type. Each property passes straight to its private field, so
' nothing checks the values or links them to one another.
Partial Public Class TitleTransferItem
	Inherits baseReportObj
    #Region "Declarations"
    Private _Itemid As Integer
    ''' <summary>
    ''' A bare Integer with no enum or range check here. Any value is accepted, and the meaning of
    ''' each number is set by the code that reads it.
    ''' </summary>
    Private _ItemType As Integer
    Private _acctName As String
    Private _transferAmount As Decimal
    Private _memo As String
#End Region

#Region "Constructors"

#End Region

#Region "Public Properties"


    Public Property itemid() As Integer
        Get
            Return _Itemid
        End Get
        Set(ByVal value As Integer)
            _Itemid = value

        End Set
    End Property

    Public Property ItemType() As Integer
        Get
            Return _ItemType
        End Get
        Set(ByVal value As Integer)
            _ItemType = value
        End Set
    End Property
    Public Property AcctName() As String
        Get
            Return _acctName
        End Get
        Set(ByVal value As String)
            _acctName = value
        End Set
    End Property
    Public Property TransferAmount() As Decimal
        Get
            Return _transferAmount
        End Get
        Set(ByVal value As Decimal)
            _transferAmount = value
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
#End Region

#Region "Private Methods"

#End Region

#Region "Public Methods"

#End Region

End Class
