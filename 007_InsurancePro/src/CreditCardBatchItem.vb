' Holds one credit card batch for reporting: type, batch number, amount, fee, net amount and memo,
' on top of the fields from baseReportObj. All values are simple stored properties with no
' validation or calculation between them.
Partial Public Class CreditcardBatchItem
    Inherits baseReportObj

    Private _Batchid As Integer
    Private _BatchType As String
    Private _screenid As Integer
    Private _BatchNumber As String
    Private _batAmount As Decimal
    Private _batFee As Decimal
    Private _NetAmount As Decimal
    Private _batMemo As String

    Public Property Batchid() As Integer
        Get
            Return _Batchid
        End Get
        Set(ByVal value As Integer)
            _Batchid = value
        End Set
    End Property
    ''' <summary>
    ''' A free String; this class does not restrict it to any set of values.
    ''' </summary>
    Public Property BatchType() As String
        Get
            Return _BatchType
        End Get
        Set(ByVal Value As String)
            _BatchType = Value
        End Set
    End Property

    Public Property ScreenId() As Integer
        Get
            Return _screenid
        End Get
        Set(ByVal value As Integer)
            _screenid = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as text, unlike the Integer Batchid, so the value is stored exactly as given.
    ''' </summary>
    Public Property BatchNumber() As String
        Get
            Return _BatchNumber
        End Get
        Set(ByVal value As String)
            _BatchNumber = value
        End Set
    End Property

    Public Property BatAmount() As Decimal
        Get
            Return _batAmount
        End Get
        Set(ByVal value As Decimal)
            _batAmount = value
        End Set
    End Property

    Public Property batFee() As Decimal
        Get
            Return _batFee
        End Get
        Set(ByVal value As Decimal)
            _batFee = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as given; no code in this class subtracts batFee from BatAmount to produce it.
    ''' </summary>
    Public Property NetAmount() As Decimal
        Get
            Return _NetAmount
        End Get
        Set(ByVal value As Decimal)
            _NetAmount = value
        End Set
    End Property

    Public Property batMemo() As String
        Get
            Return _batMemo
        End Get
        Set(ByVal value As String)
            _batMemo = value
        End Set
    End Property

End Class
