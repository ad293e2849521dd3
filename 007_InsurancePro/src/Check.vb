Imports System.Data.SqlClient

''' <summary>
''' A check written from one of the agency's bank accounts: one writeCheck row. ClientId is the
''' policy the check is for (InvalidNum when none). CheckNumber is text because a withdrawal
''' can carry "DEBIT" and the like; chkNum holds it as a number when it is one.
''' </summary>
Public Class Check

    Public Property Id As Integer = -1
    Public Property CheckNumber As String = String.Empty
    Public Property BankId As Integer = -1
    Public Property Amount As Double
    Public Property CheckDate As Date = Today
    Public Property ClientId As Integer = PRISATRO.Utilities.PRISATROConstants.InvalidNum
    Public Property PayTo As String = String.Empty
    Public Property Account As String = String.Empty
    Public Property AccountName As String = String.Empty
    Public Property Memo As String = String.Empty
    Public Property RecCheck As Boolean
    Public Property RecConfirm As Boolean
    Public Property Printed As Boolean

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Loads the check; an unknown ID leaves a new, empty check with that ID unset.
    ''' </summary>
    Public Sub New(ByVal checkID As Integer)
        Using rdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                                            "SELECT * FROM writeCheck WITH (NOLOCK) WHERE checkID = @checkID",
                                                            New SqlParameter("checkID", checkID))
            If rdr.Read Then
                Id = DataConvert.ToInt32(rdr("checkID"), -1)
                CheckNumber = DataConvert.ToString(rdr("checkNum"), String.Empty)
                BankId = DataConvert.ToInt32(rdr("bankID"), -1)
                Amount = DataConvert.ToDouble(rdr("amount"), 0)
                CheckDate = DataConvert.ToDateTime(rdr("checkDate"), Today)
                ClientId = DataConvert.ToInt32(rdr("clientID"), PRISATRO.Utilities.PRISATROConstants.InvalidNum)
                PayTo = DataConvert.ToString(rdr("payTo"), String.Empty)
                Account = DataConvert.ToString(rdr("account"), String.Empty)
                AccountName = Account
                Memo = DataConvert.ToString(rdr("memo"), String.Empty)
                RecCheck = DataConvert.ToBoolean(rdr("recCheck"), False)
                RecConfirm = DataConvert.ToBoolean(rdr("recConfirm"), False)
                Printed = DataConvert.ToBoolean(rdr("printed"), False)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Inserts a new check (Id below 1) or updates it; a new one gets its Id.
    ''' </summary>
    Public Sub Save()
        Dim chkNum As Object = DBNull.Value
        Dim n As Integer
        If Integer.TryParse(CheckNumber.Trim, n) Then chkNum = n
        Dim prms As New List(Of SqlParameter) From {
            New SqlParameter("checkDate", CheckDate),
            New SqlParameter("checkNum", CheckNumber.Trim),
            New SqlParameter("chkNum", chkNum),
            New SqlParameter("payTo", PayTo),
            New SqlParameter("account", Account),
            New SqlParameter("amount", Amount),
            New SqlParameter("memo", Memo),
            New SqlParameter("recCheck", If(RecCheck, 1, 0)),
            New SqlParameter("recConfirm", If(RecConfirm, 1, 0)),
            New SqlParameter("clientID", ClientId),
            New SqlParameter("printed", If(Printed, 1, 0)),
            New SqlParameter("bankID", BankId)}
        If Id < 1 Then
            Id = CInt(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text,
                "INSERT INTO writeCheck (checkDate, checkNum, chkNum, payTo, account, amount, memo, recCheck, recConfirm, clientID, printed, bankID) " &
                "VALUES (@checkDate, @checkNum, @chkNum, @payTo, @account, @amount, @memo, @recCheck, @recConfirm, @clientID, @printed, @bankID); SELECT CAST(SCOPE_IDENTITY() AS int)",
                prms.ToArray))
        Else
            prms.Add(New SqlParameter("checkID", Id))
            SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                "UPDATE writeCheck SET checkDate = @checkDate, checkNum = @checkNum, chkNum = @chkNum, payTo = @payTo, account = @account, amount = @amount, " &
                "memo = @memo, recCheck = @recCheck, recConfirm = @recConfirm, clientID = @clientID, printed = @printed, bankID = @bankID WHERE checkID = @checkID",
                prms.ToArray)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the check and notes on the policy who deleted it.
    ''' </summary>
    Public Sub Delete(ByVal agentID As Integer)
        If Id < 1 Then Exit Sub
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                  "DELETE FROM writeCheck WHERE checkID = @checkID", New SqlParameter("checkID", Id))
        If ClientId > 0 Then
            Dim n As New Note(ClientId, agentID, String.Format("Check #{0} to {1} for {2:c} deleted.", CheckNumber, PayTo, Amount)) : n.Save()
        End If
        Id = -1
    End Sub

    ''' <summary>
    ''' Notes on the policy the check was written, or, given the check as it was, what changed.
    ''' companyID and bankAccounts name the company and bank in the note.
    ''' </summary>
    Public Sub LogNotesOnSave(ByVal original As Check, ByVal companyID As Integer, ByVal bankAccounts As BankAccounts)
        If ClientId <= 0 Then Exit Sub
        Dim bankName = Function(id As Integer) As String
                           If bankAccounts Is Nothing Then Return id.ToString
                           Dim b = bankAccounts.FirstOrDefault(Function(x) x.RecordID = id)
                           Return If(b Is Nothing, id.ToString, b.Name)
                       End Function
        Dim text As New System.Text.StringBuilder
        If original Is Nothing Then
            text.AppendFormat("Check #{0} written to {1} for {2:c} on {3:d} from {4}.", CheckNumber, PayTo, Amount, CheckDate, bankName(BankId))
            If companyID > 0 Then
                Dim co As Company = gCache.Companies.GetCompany(companyID)
                If co IsNot Nothing Then text.AppendFormat(" Company: {0}.", co.coName)
            End If
            If Memo.Trim.Length > 0 Then text.AppendFormat(" Memo: {0}", Memo.Trim)
        Else
            text.AppendFormat("Check #{0} changed.", CheckNumber)
            If original.CheckNumber <> CheckNumber Then text.AppendFormat(" Number: {0} to {1}.", original.CheckNumber, CheckNumber)
            If original.PayTo <> PayTo Then text.AppendFormat(" Pay to: {0} to {1}.", original.PayTo, PayTo)
            If original.Amount <> Amount Then text.AppendFormat(" Amount: {0:c} to {1:c}.", original.Amount, Amount)
            If original.CheckDate.Date <> CheckDate.Date Then text.AppendFormat(" Date: {0:d} to {1:d}.", original.CheckDate, CheckDate)
            If original.Account <> Account Then text.AppendFormat(" Account: {0} to {1}.", original.Account, Account)
            If original.BankId <> BankId Then text.AppendFormat(" Bank: {0} to {1}.", bankName(original.BankId), bankName(BankId))
            If original.Memo <> Memo Then text.AppendFormat(" Memo: {0} to {1}.", original.Memo, Memo)
        End If
        Dim n As New Note(ClientId, If(currentLogin IsNot Nothing, currentLogin.RecordID, -1), text.ToString) : n.Save()
    End Sub

    ''' <summary>
    ''' Prints the check on the check stock with the options of the print dialog (check number,
    ''' signature), then marks it printed.
    ''' </summary>
    Public Sub Print(ByVal options As frmCheckPreferences)
        Dim amountWords As String = FigureToWord(Amount)
        Printer = New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
        Printer.FontName = "Times New Roman"
        Printer.FontSize = 10
        If options IsNot Nothing AndAlso options.chkPrtCheckNumber.Checked Then
            Printer.CurrentX = 6.3 * Visio2Twips
            Printer.CurrentY = 0.4 * Visio2Twips
            Printer.Print("# " & CheckNumber)
        End If
        Printer.CurrentX = 6.5 * Visio2Twips
        Printer.CurrentY = 0.9 * Visio2Twips
        Printer.Print(CheckDate.ToString("MM/dd/yyyy"))
        Printer.CurrentX = 1.0 * Visio2Twips
        Printer.CurrentY = 1.3 * Visio2Twips
        Printer.Print(PayTo)
        Printer.CurrentX = 6.5 * Visio2Twips
        Printer.CurrentY = 1.3 * Visio2Twips
        Printer.Print(Vb6Format(Amount, "$###,##0.00"))
        Printer.CurrentX = 0.5 * Visio2Twips
        Printer.CurrentY = 1.7 * Visio2Twips
        Printer.Print("*** " & amountWords & " ***")
        Printer.CurrentX = 0.7 * Visio2Twips
        Printer.CurrentY = 2.6 * Visio2Twips
        Printer.Print(Memo)
        If options IsNot Nothing AndAlso options.chkPrtSignature.Checked AndAlso options.picSign.Image IsNot Nothing Then
            Printer.PaintPicture(options.picSign.Image, 5.2 * Visio2Twips, 2.3 * Visio2Twips)
        End If
        Printer.EndDoc()
        Printed = True
        If Id > 0 Then Save()
    End Sub
End Class
