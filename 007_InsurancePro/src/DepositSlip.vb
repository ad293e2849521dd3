''' <summary>
''' Holds an account and a deposit amount, both as strings. The parameterless constructor sets both
''' to String.Empty, and the Integer constructor passes the id to Load. Either constructor then
''' calls CheckgCache. Print takes a frmCheckPreferences, and prtDoc_PrintPage has the signature of
''' a PrintDocument PrintPage handler.
''' </summary>
Public Class DepositSlip

    Private m_Acct As String
    Private m_Deposit As String

#Region " Properties "

    Public Property Acct() As String
        Get
            Return m_Acct
        End Get
        Set(ByVal Value As String)
            m_Acct = Value
        End Set
    End Property

    Public Property Deposit() As String
        Get
            Return m_Deposit
        End Get
        Set(ByVal Value As String)
            m_Deposit = Value
        End Set
    End Property

#End Region

    Sub New()
        SetDefaultValues()
        CheckgCache()
    End Sub

    Sub New(ByVal id As Integer)
        Load(id)
        CheckgCache()
    End Sub

    Public Sub SetDefaultValues()
        Me.Acct = String.Empty
        Me.Deposit = String.Empty
    End Sub

    Public Sub Save()

    End Sub

    Public Sub Load(ByVal id As Integer)

    End Sub

    Public Sub Print(ByVal l_frmPref As frmCheckPreferences)

    End Sub

    Private Sub prtDoc_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

    End Sub

End Class
