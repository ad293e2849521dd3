' Lets a user list, add, delete and print bank deposit entries for one day report of an agency
' location, keeping them all in the public lstDepitems list. The constructors fill an in-memory
' BankAccounts table before the form loads. Load binds that table to the account combo and, only
' when accounts exist, calls LoadGrid, which reads the report's saved deposits from
' tblBankDeposits while the list is still empty. Adding, deleting and loading each change
' lstDepitems and then call RefreshGrid, which rebuilds the grid and the total from that list. The
' Leave handlers of the cash and check boxes keep the total box equal to their sum.
Imports Telerik.WinControls.UI

Public Class frmAllDeposits
    ''' <summary>
    ''' Holds a single BankAccounts table with BankID and AccName columns, built by
    ''' CreateBankAccountDataSet; Load reads it, so it must be created in the constructor before the
    ''' form is shown.
    ''' </summary>
    Private _ds As DataSet = Nothing
    ''' <summary>
    ''' Report whose saved deposits LoadGrid queries; the parameterless constructor leaves it at the
    ''' Integer default of zero.
    ''' </summary>
    Private _reportid As Integer
    Public lstDepitems As New List(Of BankDepositItem) 'hold here all  bank deposit items from a day report
    ''' <summary>
    ''' Builds the account table without setting an agency id, so the account query runs with
    ''' _Agencyreportid at zero.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.CreateBankAccountDataSet()
    End Sub

    ''' <summary>
    ''' The agency id is stored before CreateBankAccountDataSet runs because that method filters
    ''' bank accounts by it; an id of -1 is replaced in btnADD_Click by the current location's id
    ''' only when a deposit is added.
    ''' </summary>
    Public Sub New(ByVal reportid As Integer, Agencyreportid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _reportid = (reportid)
        _Agencyreportid = Agencyreportid
        CreateBankAccountDataSet()
    End Sub
    Private amtTotal As Decimal = 0.0
    Private _Agencyreportid As Integer
    ''' <summary>
    ''' Validates the entry boxes and appends one new unsaved deposit to lstDepitems; a failed check
    ''' focuses the offending box, shows a message and exits without adding anything or clearing the
    ''' boxes.
    ''' </summary>
    Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID

        Dim newDep As New BankDepositItem
        ' An id of -1 marks an item created here rather than read from the database; the grid's
        ' print and delete paths accept ids of -1 and above.
        newDep.BankDepositid = -1
        newDep.AgencyId = _Agencyreportid
        newDep.Agentid = currentLogin.RecordID
        If Not IsNothing(cboBankAccounts.SelectedValue) Then
            newDep.BankID = cboBankAccounts.SelectedValue
            newDep.BankAccountName = cboBankAccounts.Text
            ' Empty amount boxes are skipped, leaving that amount unset on the item; only
            ' non-empty, non-numeric text stops the add.
            If Not String.IsNullOrWhiteSpace(txtCashDepAmt.Text) Then
                If IsNumeric(txtCashDepAmt.Text) Then
                    newDep.CashAmount = CDec(txtCashDepAmt.Text)
                Else
                    txtCashDepAmt.Focus()
                    MsgBox("Please enter a numeric value for the Cash amount")
                    Exit Sub
                End If
            End If
            If Not String.IsNullOrWhiteSpace(txtCheckDepAmt.Text) Then
                If IsNumeric(txtCheckDepAmt.Text) Then
                    newDep.CheckAmount = CDec(txtCheckDepAmt.Text)
                Else
                    txtCheckDepAmt.Focus()
                    MsgBox("Please enter a numeric value for the Check amount")
                    Exit Sub
                End If
            End If
            If Not String.IsNullOrWhiteSpace(txtTotDepAmt.Text) Then
                If IsNumeric(txtTotDepAmt.Text) Then
                    newDep.TotalAmount = CDec(txtTotDepAmt.Text)
                Else
                    txtTotDepAmt.Focus()
                    MsgBox("Please enter a numeric value for the Deposit amount")
                    Exit Sub
                End If
            End If
            If Not String.IsNullOrWhiteSpace(txttotItems.Text) Then
                If IsNumeric(txttotItems.Text) Then
                    newDep.totItems = CInt(txttotItems.Text)
                Else
                    txttotItems.Focus()
                    MsgBox("Please enter a number for total items")
                    Exit Sub
                End If
            End If
            ' The memo is the only required field; whitespace-only text counts as empty because it
            ' is trimmed first.
            If Not String.IsNullOrWhiteSpace(txtDepMemo.Text.Trim) Then
                newDep.Memo = txtDepMemo.Text.Trim

            Else
                txtDepMemo.Focus()
                MsgBox("Please enter a memo for the deposit")
                Exit Sub
            End If
            newDep.DateCreated = Today
            newDep.Memo = txtDepMemo.Text.Trim
            newDep.Deleted = False
            ' The boxes are cleared only after a successful add, so the next entry starts blank,
            ' and the grid is then redrawn from the list.
            lstDepitems.Add(newDep)
            txtCashDepAmt.Text = String.Empty
            txtCheckDepAmt.Text = String.Empty
            txtTotDepAmt.Text = String.Empty
            txtDepMemo.Text = String.Empty
            txttotItems.Text = String.Empty
            RefreshGrid()
        Else
            MsgBox("Please select a bank account")
            cboBankAccounts.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The grid is loaded only when the location has at least one bank account; otherwise the user
    ''' is told to set one up and the form stays open with the combo unbound.
    ''' </summary>
    Private Sub frmAllDeposits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If _ds.Tables("BankAccounts").Rows.Count > 0 Then
            Me.cboBankAccounts.DataSource = _ds.Tables("BankAccounts")
            Me.cboBankAccounts.DisplayMember = "AccName"
            Me.cboBankAccounts.ValueMember = "BankID"
            LoadGrid()

        Else

            MsgBox("There are no Bank Accounts set up for this location." & Environment.NewLine & "Please have a Bank account assigned to this location")

            Return
        End If
    End Sub

    ''' <summary>
    ''' Queries the database only while lstDepitems is empty, so any entries already in the public
    ''' list are shown as they are without a query.
    ''' </summary>
    Private Sub LoadGrid()
        Dim objtran As Object = Nothing

        objtran = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)  'open a connection

        Try
            If lstDepitems.Count = 0 Then
                Dim sqlQuery As New System.Text.StringBuilder
                Dim queryParams As New List(Of SqlClient.SqlParameter)
                sqlQuery.Clear()
                sqlQuery.Append("Select BankDepositId,reportid ,agentid, agencyid,bankid, (Select [accName] from [dbo].[bankAccounts] as ba where ba.bankID = bd.bankID) as Account,[cashamt] as Cash,[checkamt] as [Check],  ")
                sqlQuery.Append("[totalamt] as TotAmt,Totitems,[memo] as [Memo],depDate from [dbo].[tblBankDeposits] as bd (NOLOCK)")
                ' Rows whose deleted flag is 0 or null are both treated as live deposits.
                sqlQuery.Append(" where reportid = @reportid and (deleted = 0 or deleted is null)")
                queryParams.Clear()
                queryParams.Add(New SqlClient.SqlParameter("reportid", _reportid))


                Using reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(objtran, CommandType.[Text], sqlQuery.ToString(), queryParams.ToArray())
                    If reader.HasRows Then
                        ' deposit comes from db so it has already its bankdepositID assigned(<>-1)
                        While reader.Read
                            Dim depid As String = reader("BankDepositId")
                            ' An id already in the list is skipped, so each saved deposit appears
                            ' once.
                            Dim dex = lstDepitems.Find(Function(x) x.BankDepositid = depid)
                            If dex Is Nothing Then
                                Dim newitem As New BankDepositItem
                                newitem.BankDepositid = depid
                                ' Items read here carry their stored report id, which the delete
                                ' handler uses to choose a soft delete over removal.
                                newitem.Reportid = reader("Reportid")
                                newitem.AgencyId = reader("agencyid")
                                newitem.Agentid = reader("agentid")
                                newitem.CashAmount = reader("Cash")
                                newitem.CheckAmount = reader("Check")
                                newitem.TotalAmount = reader("TotAmt")
                                newitem.totItems = reader("Totitems")
                                newitem.DateCreated = reader("depDate")
                                newitem.Memo = reader("memo").ToString
                                lstDepitems.Add(newitem)
                            End If
                        End While
                    End If
                End Using
            End If
            RefreshGrid()
        Catch ex As Exception
            Dim msg = ex.Message
            Throw
        Finally
            If objtran IsNot Nothing Then
                SqlHelper.DestroyContext(objtran)
                objtran = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds every grid row from lstDepitems, so the list rather than the grid is the source of
    ''' truth; items flagged Deleted are left out of both the rows and the total.
    ''' </summary>
    Private Sub RefreshGrid()
        ' The command columns are added on the first call only; later calls find them by unique
        ' name and skip this.
        If Not rgvDeposits.Columns.Contains("DeleteColumn") Then
            Dim deleteConf As New Telerik.WinControls.UI.GridViewCommandColumn
            deleteConf.UniqueName = "DeleteColumn"
            deleteConf.FieldName = "deleteid"
            deleteConf.HeaderText = "Delete"
            Me.rgvDeposits.Columns.Add(deleteConf)

            Me.rgvDeposits.Columns("DeleteColumn").IsVisible = True
        End If
        If Not rgvDeposits.Columns.Contains("PrintColumn") Then
            Dim printConf As New Telerik.WinControls.UI.GridViewCommandColumn
            printConf.UniqueName = "PrintColumn"
            printConf.FieldName = "Printid"
            printConf.HeaderText = "Print"
            Me.rgvDeposits.Columns.Add(printConf)

            Me.rgvDeposits.Columns("PrintColumn").IsVisible = True
        End If
        ' Example: two live items of 100.00 and 25.50 plus one flagged Deleted give a total of
        ' 125.50, shown in the current culture's currency format.
        Dim tot As Decimal = 0.0
        rgvDeposits.Rows.Clear()
        For Each item In lstDepitems
            If Not item.Deleted Then
                tot = tot + item.TotalAmount
                rgvDeposits.Rows.Add(item.BankAccountName, item.CashAmount, item.CheckAmount, item.TotalAmount, item.totItems,
                                     item.Memo, item.BankDepositid, item.DateCreated)
            End If
        Next
        ' With no rows the grid, its header panel and total labels are hidden and Label5 is
        ' brought forward in their place.
        If rgvDeposits.RowCount >= 1 Then
            pnlColumnheader.Visible = True
            rgvDeposits.Visible = True
            lblTotalDepositsAmt.Visible = True
            lblTotAmt.Visible = True
            Label5.Visible = False
        Else
            rgvDeposits.Visible = False
            pnlColumnheader.Visible = False
            lblTotalDepositsAmt.Visible = False
            lblTotAmt.Visible = False
            Label5.Visible = True
            Label5.BringToFront()
        End If
        lblTotalDepositsAmt.Text = tot.ToString("C")
    End Sub

    ''' <summary>
    ''' Styles the two command columns: the delete button gets an image loaded from bt_delete.png in
    ''' the application folder, and the print button gets the caption Print.
    ''' </summary>
    Private Sub rgvDeposits_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvDeposits.CellFormatting
        If DirectCast(e.CellElement.ColumnInfo, GridViewDataColumn).UniqueName = "DeleteColumn" Then
            Dim newImage = LoadImageFromFile(IO.Path.Combine(My.Application.Info.DirectoryPath(), "bt_delete.png"))
            DirectCast(DirectCast(e.CellElement, GridCommandCellElement).Children(0), RadButtonElement).Image = newImage
            DirectCast(DirectCast(e.CellElement, GridCommandCellElement).Children(0), RadButtonElement).ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        End If
        If DirectCast(e.CellElement.ColumnInfo, GridViewDataColumn).UniqueName = "PrintColumn" Then
            DirectCast(DirectCast(e.CellElement, GridCommandCellElement).Children(0), RadButtonElement).Text = "Print"
            DirectCast(DirectCast(e.CellElement, GridCommandCellElement).Children(0), RadButtonElement).TextAlignment = ContentAlignment.MiddleCenter
        End If
    End Sub

    ''' <summary>
    ''' Column index 9 runs the print path; a click in any other command column runs the delete path
    ''' after a Yes/No confirmation.
    ''' </summary>
    Private Sub rgvDeposits_CommandCellClick(sender As Object, e As EventArgs) Handles rgvDeposits.CommandCellClick
        If TypeOf Me.rgvDeposits.CurrentRow Is GridViewDataRowInfo Then
            Dim args = DirectCast(e, GridViewCellEventArgs)
            If args.ColumnIndex = 9 Then
                If Me.rgvDeposits.CurrentRow.Cells("BankDepId").Value >= -1 Then
                    Dim iditem As Integer = Me.rgvDeposits.CurrentRow.Cells("BankDepId").Value
                    Dim selectedDepItem As BankDepositItem = Nothing

                    ' The grid id is matched back to its list item; new items all share id -1, so
                    ' with several unsaved entries the first one in the list is the one found.
                    selectedDepItem = lstDepitems.FirstOrDefault(Function(c) c.BankDepositid = iditem)
                    Dim writedepositslip As New frmWriteDepositSlip(selectedDepItem)
                    writedepositslip.PrintDepositSlip()
                    writedepositslip = Nothing
                End If
            Else
                Dim res = MsgBox("Are you sure you wish to delete this deposit entry", MsgBoxStyle.YesNo)
                If res = MsgBoxResult.Yes Then
                    If Me.rgvDeposits.CurrentRow.Cells("BankDepId").Value >= -1 Then
                        Dim iditem As Integer = Me.rgvDeposits.CurrentRow.Cells("BankDepId").Value
                        Dim selectedDepItem As BankDepositItem = Nothing

                        selectedDepItem = lstDepitems.FirstOrDefault(Function(c) c.BankDepositid = iditem)
                        ' Items with a report id above zero are only flagged Deleted with who and
                        ' when, so they stay in lstDepitems for the caller; items without one are
                        ' removed from the list outright.
                        If selectedDepItem.Reportid > 0 Then
                            selectedDepItem.Deleted = True
                            selectedDepItem.DeletedBy = currentLogin.RecordID
                            selectedDepItem.DeleteDate = Today
                        Else
                            lstDepitems.Remove(selectedDepItem)
                        End If
                        RefreshGrid()
                    End If

                    rgvDeposits.Rows.Remove(DirectCast(rgvDeposits.CurrentRow, GridViewDataRowInfo))
                    RefreshGrid()

                End If
            End If
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the bank accounts of the agency in _Agencyreportid into the BankAccounts table,
    ''' trimming each account name; the connection context is released in Finally even if the query
    ''' throws.
    ''' </summary>
    Private Sub CreateBankAccountDataSet()
        _ds = New DataSet
        _ds.Tables.Add(New DataTable("BankAccounts"))
        _ds.Tables("BankAccounts").Columns.Add("BankID", GetType(Integer))
        _ds.Tables("BankAccounts").Columns.Add("AccName", GetType(String))
        Dim thist As Object = Nothing
        thist = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)

        Try
            Dim sql As New System.Text.StringBuilder
            Dim queryParams As New List(Of SqlClient.SqlParameter)
            Dim day As Date = CDate(frmEODReconciliation.DateTimePicker1.Value.ToShortDateString)
            sql.Clear()
            sql.Append("Select [bankid], [accName] from [dbo].[bankAccounts] where agencyid = @agencyid ")
            queryParams.Clear()
            queryParams.Add(New SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            Using reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(thist, CommandType.Text, sql.ToString, queryParams.ToArray)
                If reader.HasRows Then
                    Do While reader.Read
                        Dim dr = _ds.Tables("BankAccounts").NewRow
                        dr("BankID") = reader("bankid")
                        dr("AccName") = reader("accname").ToString.Trim

                        _ds.Tables("BankAccounts").Rows.Add(dr)
                    Loop
                End If
            End Using
        Finally
            If thist IsNot Nothing Then
                SqlHelper.DestroyContext(thist)
                thist = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Rewrites the total box as cash plus check when the cash box loses focus; empty or
    ''' non-numeric boxes count as zero, so cash 100 and check 25.50 give 125.50 in currency format.
    ''' Non-numeric cash text only shows a warning and leaves the total as it was.
    ''' </summary>
    Private Sub txtCashDepAmt_Leave(sender As Object, e As EventArgs) Handles txtCashDepAmt.Leave
        If txtCashDepAmt.Text.Trim <> String.Empty And Not IsNumeric(txtCashDepAmt.Text.Trim) Then
            MsgBox("Please only enter a numerical value for the Cash Amount")
        Else
            Dim chktot As Decimal = 0.0
            Dim cash As Decimal = 0.0
            If txtCheckDepAmt.Text <> String.Empty AndAlso IsNumeric(txtCheckDepAmt.Text) Then
                chktot = txtCheckDepAmt.Text
            End If
            If txtCashDepAmt.Text <> String.Empty AndAlso IsNumeric(txtCashDepAmt.Text) Then
                cash = txtCashDepAmt.Text
            End If
            txtTotDepAmt.Text = (cash + chktot).ToString("C")
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the cash handler for the check box, so the total stays current whichever box is
    ''' edited last.
    ''' </summary>
    Private Sub txtCheckDepAmt_Leave(sender As Object, e As EventArgs) Handles txtCheckDepAmt.Leave
        If txtCheckDepAmt.Text.Trim <> String.Empty And Not IsNumeric(txtCheckDepAmt.Text.Trim) Then
            MsgBox("Please only enter a numerical value for the Check Amount")
        Else
            Dim cash As Decimal = 0.0
            Dim chktot As Decimal = 0.0
            If txtCashDepAmt.Text <> String.Empty AndAlso IsNumeric(txtCashDepAmt.Text) Then
                cash = txtCashDepAmt.Text
            End If
            If txtCheckDepAmt.Text <> String.Empty AndAlso IsNumeric(txtCheckDepAmt.Text) Then
                chktot = txtCheckDepAmt.Text
            End If
            txtTotDepAmt.Text = (chktot + cash).ToString("C")
        End If
    End Sub

    ''' <summary>
    ''' Closes the form the same way as btnClose; the entries stay in the public lstDepitems list of
    ''' this form instance.
    ''' </summary>
    Private Sub btnfinish_Click(sender As Object, e As EventArgs) Handles btnfinish.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub


End Class
