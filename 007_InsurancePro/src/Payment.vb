Imports System.Data.SqlClient

''' <summary>
''' A payment received: one paymentInfo row, as the receipt prints it.
''' </summary>
Public Class Payment

    Public Property ID As Integer = -1
    Public Property ClientID As Integer = -1
    Public Property CompanyID As Integer = -1
    Public Property AgentID As Integer = -1
    Public Property AgencyID As Integer = -1
    Public Property [Date] As Date = Today
    Public Property Type As String = String.Empty
    Public Property PayerName As String = String.Empty
    Public Property Method As String = String.Empty
    Public Property AmountPaying As Double
    Public Property Fee As Double
    Public Property TotalPaymentExpected As Double
    Public Property Paid As Double
    Public Property Balance As Double
    Public Property Notes As String = String.Empty
    Public Property CheckNumber As String = String.Empty
    Public Property Check2Number As String = String.Empty
    ''' <summary>
    ''' Days from the payment to the next one due; 0 when none is due.
    ''' </summary>
    Public Property DaysUntilNextPayment As Integer

    Public Sub New()
    End Sub

    Public Sub New(ByVal paymentID As Integer)
        Using rdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                                            "SELECT * FROM paymentInfo WITH (NOLOCK) WHERE PaymentID = @PaymentID",
                                                            New SqlParameter("PaymentID", paymentID))
            If rdr.Read Then
                ID = DataConvert.ToInt32(rdr("PaymentID"), -1)
                ClientID = DataConvert.ToInt32(rdr("ClientID"), -1)
                CompanyID = DataConvert.ToInt32(rdr("CompanyID"), -1)
                AgentID = DataConvert.ToInt32(rdr("AgentID"), -1)
                AgencyID = DataConvert.ToInt32(rdr("agencyID"), -1)
                [Date] = DataConvert.ToDateTime(rdr("payDate"), Today)
                Type = DataConvert.ToString(rdr("payType"), String.Empty)
                PayerName = DataConvert.ToString(rdr("payName"), String.Empty)
                Method = DataConvert.ToString(rdr("payMethod"), String.Empty)
                AmountPaying = DataConvert.ToDouble(rdr("payAmount"), 0)
                Fee = DataConvert.ToDouble(rdr("payFee"), 0)
                TotalPaymentExpected = DataConvert.ToDouble(rdr("payTotal"), 0)
                Paid = DataConvert.ToDouble(rdr("payPaid"), 0)
                Balance = DataConvert.ToDouble(rdr("payBalance"), 0)
                Notes = DataConvert.ToString(rdr("payNotes"), String.Empty)
                CheckNumber = DataConvert.ToString(rdr("checkNum"), String.Empty)
                Check2Number = DataConvert.ToString(rdr("chkNum2"), String.Empty)
            End If
        End Using
    End Sub
End Class
