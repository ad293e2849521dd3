Partial Friend Class frmPayment

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the payment screen for a client (frmClientInfo's Receive Payment).
    ''' </summary>
    Public Sub New(ByVal client As PolicyHolder)
        Me.New()
        _Client = client
    End Sub

End Class
