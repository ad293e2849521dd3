Partial Friend Class frmWriteCheck

    ''' <summary>
    ''' Prints the saved check: the check print dialog takes the print options and prints it;
    ''' the check is then read again so its printed state shows.
    ''' </summary>
    Private Sub PrintCheck()
        If Check Is Nothing OrElse Check.Id < 1 Then
            MessageBox.Show("Save the check before printing it.", "Print Check", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Using dialog As New frmCheckPreferences(Check.Id)
            dialog.ShowDialog(Me)
        End Using
        Check = New Check(Check.Id)
    End Sub

    ''' <summary>
    ''' Shows the payments paid out by this check (payments whose WithdrawalID is the check).
    ''' </summary>
    Private Sub LoadAssociatedPayments()
        dgvPayments.Rows.Clear()
        If Check Is Nothing OrElse Check.Id < 1 Then
            grpPayments.Visible = False
            Exit Sub
        End If
        Using rdr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text,
            "SELECT PaymentID, payAmount, payDate, payName FROM paymentInfo WITH (NOLOCK) WHERE WithdrawalID = @checkID ORDER BY payDate",
            New SqlClient.SqlParameter("checkID", Check.Id))
            While rdr.Read
                dgvPayments.Rows.Add(rdr("PaymentID"), Vb6Format(rdr("payAmount"), "$###,##0.00"), ToDisplayDate(rdr("payDate"), "d"), DataConvert.ToString(rdr("payName"), String.Empty))
            End While
        End Using
        grpPayments.Visible = dgvPayments.Rows.Count > 0
    End Sub

    ''' <summary>
    ''' The multiple-check printing button is offered when the bank account has more than one
    ''' check not printed yet.
    ''' </summary>
    Private Sub CheckForMultiple()
        Dim bankID As Integer = If(Check IsNot Nothing, Check.BankId, -1)
        Dim unprinted As Integer = 0
        If bankID > 0 Then
            unprinted = DataConvert.ToInt32(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text,
                "SELECT COUNT(*) FROM writeCheck WITH (NOLOCK) WHERE bankID = @bankID AND (printed = 0 OR printed IS NULL)",
                New SqlClient.SqlParameter("bankID", bankID)), 0)
        End If
        btnPrintMultipleChecks.Visible = unprinted > 1
    End Sub

End Class
