''' <summary>
''' Holds one check-register entry: date, number, payee or payor, debit, credit, running balance and
''' notes. All values are set once in the constructor and exposed only through read-only properties,
''' so an instance cannot change after it is built.
''' </summary>
Public Class clsCheckRegPrint
    Private m_Date As Date
    Private m_Number As String
    Private m_PayeePayor As String
    Private m_debit As Double
    Private m_credit As Double
    ''' <summary>
    ''' The balance is stored exactly as the caller supplies it. It is not calculated here from the
    ''' debit and credit.
    ''' </summary>
    Private m_balance As Double
    Private m_Notes As String

    ''' <summary>
    ''' Values are copied in without any checks. Null strings, negative amounts, or an entry with
    ''' both a debit and a credit are kept exactly as given.
    ''' </summary>
    Public Sub New(ByVal tDate As Date, ByVal number As String, ByVal payeepayor As String, ByVal debit As Double, ByVal credit As Double, ByVal balance As Double, ByVal notes As String)
        m_Date = tDate
        m_Number = number
        m_PayeePayor = payeepayor
        m_debit = debit
        m_credit = credit
        m_balance = balance
        m_Notes = notes
    End Sub

    Public ReadOnly Property tDate() As Date
        Get
            Return m_Date
        End Get
    End Property

    Public ReadOnly Property Number() As String
        Get
            Return m_Number
        End Get
    End Property

    Public ReadOnly Property PayeePayor() As String
        Get
            Return m_PayeePayor
        End Get
    End Property

    Public ReadOnly Property Debit() As Double
        Get
            Return m_debit
        End Get
    End Property

    Public ReadOnly Property Credit() As Double
        Get
            Return m_credit
        End Get
    End Property

    Public ReadOnly Property Balance() As Double
        Get
            Return m_balance
        End Get
    End Property

    Public ReadOnly Property Notes() As String
        Get
            Return m_Notes
        End Get
    End Property
End Class
