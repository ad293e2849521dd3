Option Strict Off
Option Explicit On

''' <summary>
''' Find payments / payment history: the payments (paymentInfo) received in a date range, by
''' receipt number or account. The client screen, EOD reconciliation, the commission and
''' payment-processing screens set the fields and call btnFind_Click to show one payment.
''' </summary>
Friend Class frmPayHistory

    Private _Data As DataTable

    Private Sub frmPayHistory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.ReadOnly = True
        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        If txtStartDate.Value.Date = DateAndTime.Now.Date AndAlso txtEndDate.Value.Date = DateAndTime.Now.Date Then
            txtStartDate.Value = LocalTime().Date.AddDays(-30)
            txtEndDate.Value = LocalTime().Date
        End If
        Try
            cboAccount.Items.Clear()
            cboAccount.Items.Add(String.Empty)
            Using reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT Account FROM Accounts WITH (NOLOCK) WHERE Account IS NOT NULL ORDER BY Account")
                While reader.Read
                    cboAccount.Items.Add(reader("Account").ToString)
                End While
            End Using
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the payments from txtStartDate through txtEndDate; a receipt number finds that one
    ''' payment, an account limits the list to payments of that account.
    ''' </summary>
    Public Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim sql As String = "SELECT p.PaymentID, p.payDate, c.applicantName, p.payName, p.payType, p.payMethod, p.payAmount, p.payFee, p.payTotal, p.checkNum, p.void, p.payNotes " &
                            "FROM paymentInfo p WITH (NOLOCK) LEFT JOIN clientInfo c WITH (NOLOCK) ON c.clientID = p.ClientID WHERE "
        Dim params As New List(Of SqlClient.SqlParameter)
        Dim receipt As Integer
        If Integer.TryParse(txtReciept.Text.Trim, receipt) Then
            sql &= "p.PaymentID = @id"
            params.Add(FormData.Param("@id", receipt))
        Else
            sql &= "p.payDate >= @from AND p.payDate < @to"
            params.Add(FormData.Param("@from", txtStartDate.Value.Date))
            params.Add(FormData.Param("@to", txtEndDate.Value.Date.AddDays(1)))
            If cboAccount.Text.Trim <> String.Empty Then
                sql &= " AND p.payType = @account"
                params.Add(FormData.Param("@account", cboAccount.Text.Trim))
            End If
        End If
        sql &= " ORDER BY p.payDate, p.PaymentID"
        Try
            _Data = FormData.LoadTable(sql, params.ToArray)
            dgv.DataSource = _Data
            dgv.Columns("PaymentID").HeaderText = "Receipt #"
            dgv.Columns("applicantName").HeaderText = "Client"
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to find payments", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
