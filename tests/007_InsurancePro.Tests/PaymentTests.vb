''' <summary>
''' A received payment written as the payment screen writes it (its data control, IPDataSet, on a paymentInfo
''' query) and read back by the receipt's Payment.
''' </summary>
<Collection("desktop database")>
Public Class PaymentTests

    Private ReadOnly db As DesktopDatabase

    Public Sub New(fixture As DesktopDatabase)
        db = fixture
    End Sub

    <Fact>
    Public Sub SavedPaymentIsReadBackByItsNewID()
        Dim datSave As New IPDataControls.IPDataSet With {.ConnectionString = Setup.ServerConfig.ConnectionString}
        datSave.RecordSource = "SELECT * FROM paymentInfo WITH (nolock) WHERE 0 = 1"
        datSave.Refresh2()
        Dim rs = datSave.RecordSet
        rs.AddNew()
        rs("ClientID") = 7
        rs("payDate") = #5/2/2026#
        rs("payType") = "Down Payment"
        rs("payName") = "Rita Quennell"
        rs("payMethod") = "Check"
        rs("payAmount") = 125.5
        rs("checkNum") = "1042"
        Dim paymentID As Integer = rs.Update()

        Assert.True(paymentID > 0)
        Dim saved As New Payment(paymentID)
        Assert.Equal(paymentID, saved.ID)
        Assert.Equal(7, saved.ClientID)
        Assert.Equal(#5/2/2026#, saved.Date)
        Assert.Equal("Rita Quennell", saved.PayerName)
        Assert.Equal(125.5, saved.AmountPaying)
        Assert.Equal("1042", saved.CheckNumber)
    End Sub

    <Fact>
    Public Sub ChangedPaymentIsUpdatedInPlace()
        Dim dat As New IPDataControls.IPDataSet With {.ConnectionString = Setup.ServerConfig.ConnectionString}
        dat.RecordSource = "SELECT * FROM paymentInfo WITH (nolock) WHERE 0 = 1"
        dat.Refresh2()
        dat.RecordSet.AddNew()
        dat.RecordSet("payAmount") = 40
        Dim paymentID As Integer = dat.RecordSet.Update()

        dat.RecordSource = "SELECT * FROM paymentInfo WITH (nolock) WHERE PaymentID = " & paymentID
        dat.Refresh2()
        dat.RecordSet("payAmount") = 45
        Assert.Equal(paymentID, dat.RecordSet.Update())
        Assert.Equal(45.0, New Payment(paymentID).AmountPaying)
    End Sub
End Class
