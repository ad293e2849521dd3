' Builds a form for entering and reviewing general-account movements between agency locations:
' pay-outs in mode 1 and pay-ins in mode 2. The typed constructors set the mode and captions and
' fill an in-memory Agency table from gCache. The Load handler binds the location combo to that
' table and loads one of two item lists, from either the selected reconciliation day or a given
' report id. The Add button then appends new entries to that list. Each refresh rebuilds the
' visible grid from the list and writes the currency total into lblTotalAmt, which both total
' properties read back.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Public Class frmIOUYouOweMeAdd
    ''' <summary>
    ''' Holds the single "Agency" table built by CreateAgencyDataSet; the location combo and
    ''' GetAgencyIDByName both read from it.
    ''' </summary>
    Public _ds As DataSet = Nothing
    ''' <summary>
    ''' A negative value selects the date-based queries. LoadGrid_UOweMe tests &lt; 0 while
    ''' LoadGrid_IOU tests &lt;= 0, so a report id of 0 selects the date query only in IOU mode.
    ''' </summary>
    Public _reportid As Integer = -1
    ''' <summary>
    ''' Only the typed constructors set this; with the parameterless constructor it stays 0, and the
    ''' Select Case in the Load handler then loads neither grid.
    ''' </summary>
    Public inputtype As Integer 'type 1 = iousgiven type 2=iousreceived
    ''' <summary>
    ''' Both lists persist across loads: a load queries the database only while its list is empty,
    ''' and button-added items are appended with Itemid -1.
    ''' </summary>
    Public lstIOUitems As New List(Of IOUitem)
    Public lstYouOweMe As New List(Of YouOweMeitem)
    ''' <summary>
    ''' The three-argument constructor sets both IDs to the same agency; the other constructors
    ''' leave them at -1, which is then stamped onto loaded and added items.
    ''' </summary>
    Public IOUAgencyID As Integer = -1
    Public UOMAgencyID As Integer = -1
    ''' <summary>
    ''' Sums of TotalAmtPaid over non-deleted items, reset to zero at the start of each grid
    ''' refresh.
    ''' </summary>
    Private _ioutotals As Decimal = 0.0
    Private _uometotals As Decimal = 0.0
    ''' <summary>
    ''' Both ioutotal and uomtotal return the same label text, the formatted total of whichever grid
    ''' was refreshed last; assigning to either has no effect.
    ''' </summary>
    Public Property ioutotal() As String
        Get
            Return lblTotalAmt.Text
        End Get
        Set(value As String)

        End Set
    End Property
    Public Property uomtotal() As String
        Get
            Return lblTotalAmt.Text
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' Initializes controls only, leaving _ds as Nothing and inputtype as 0; the typed constructors
    ''' are the ones that prepare the form for its Load handler.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' A type of 1 gives pay-out mode and any other value gives pay-in mode. _reportid stays -1, so
    ''' the load uses the day selected on frmEODReconciliation and currentAgencyLocation.
    ''' </summary>
    Public Sub New(ByVal type As Integer)
        InitializeComponent()

        _reportid = -1
        If type = 1 Then
            lblPayintype.Text = "Enter general account pay-out"
            lblTotalType.Text = "Total Amount Out"
            btnADD.Text = "Add pay-out"
            inputtype = 1
        Else
            lblPayintype.Text = "Enter general account pay-in"
            btnADD.Text = "Add pay-in"
            lblTotalType.Text = "Total Amount"
            inputtype = 2
        End If
        CreateAgencyDataSet()
    End Sub

    ''' <summary>
    ''' With a report id the load filters by that report instead of by date. The agency id is used
    ''' as the query parameter and copied onto every loaded or added item.
    ''' </summary>
    Public Sub New(ByVal type As Integer, ByVal reportid As Integer, ByVal agencyid As Integer)
        InitializeComponent()
        IOUAgencyID = agencyid
        UOMAgencyID = agencyid
        _reportid = reportid
        If type = 1 Then
            lblPayintype.Text = "Enter general account pay-out"
            lblTotalType.Text = "Total Amount Out"
            btnADD.Text = "Add pay-out"
            inputtype = 1
        Else
            lblPayintype.Text = "Enter general account pay-in"
            btnADD.Text = "Add pay-in"
            lblTotalType.Text = "Total Amount"
            inputtype = 2
        End If
        CreateAgencyDataSet()
    End Sub

    ''' <summary>
    ''' Because the combo is bound to the table, it shows the table's DefaultView and so gets the
    ''' LocationName ascending sort set in CreateAgencyDataSet.
    ''' </summary>
    Private Sub frmIOUYouOweMeAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboLocations.DataSource = _ds.Tables("Agency")
        cboLocations.DisplayMember = "LocationName"
        Select Case inputtype
            Case 1
                LoadGrid_UOweMe()
            Case 2
                LoadGrid_IOU()
        End Select
    End Sub
    ''' <summary>
    ''' Column order matters: GetAgencyIDByName reads row(0), so AgencyID must remain the first
    ''' column. Its values are stored as strings and converted back to Integer on lookup.
    ''' </summary>
    Private Sub CreateAgencyDataSet()
        _ds = New DataSet
        _ds.Tables.Add(New DataTable("Agency"))
        _ds.Tables("Agency").Columns.Add("AgencyID", GetType(String))
        _ds.Tables("Agency").Columns.Add("LocationName", GetType(String))
        Dim Agencysort = "AgencyName"
        _ds.Tables("Agency").DefaultView.Sort = "LocationName ASC"


        'Get data
        For Each location As AgencyLocation In gCache.AgencyLocations
            Dim dr1 As DataRow = _ds.Tables("Agency").NewRow
            ' DataRow column lookup by name ignores case here, so "agencyID" resolves to the
            ' AgencyID column.
            dr1("agencyID") = location.RecordID
            dr1("LocationName") = location.Name
            _ds.Tables("Agency").Rows.Add(dr1)
        Next
    End Sub
    ''' <summary>
    ''' Loads rows where the current agency is forAgencyID; the displayed name is the receiving
    ''' agency (recAgencyID) looked up in agencyInfo. In date mode it returns rows paid on the
    ''' selected day, plus earlier undeleted rows whose UOMAgencyReportid is still -1.
    ''' </summary>
    Private Sub LoadGrid_UOweMe()
        Dim dbContext As Object = Nothing
        dbContext = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            If lstYouOweMe.Count = 0 Then

                Dim sb As New System.Text.StringBuilder()
                Dim params As New List(Of SqlParameter)
                ' Round-tripping through ToShortDateString drops the time of day. A picker value
                ' at 3:45 PM becomes midnight of that day, d2 becomes the next midnight, and
                ' paydate2 (d2 minus one second) is 23:59:59 of the selected day.
                Dim d As DateTime = frmEODReconciliation.DateTimePicker1.Value.ToShortDateString
                Dim d2 As DateTime = d.AddDays(1)
                If _reportid < 0 Then

                    sb.Clear()
                    sb.Append("Select id,(Select agencyName from agencyInfo as ai where ai.agencyID = tblIOU_UOMe.recAgencyID) as LocationName,recAgencyID,amount as iouamount,AgencyFeeAmt,PaymentTotal, memo,paydate,paymentid,UOMAgencyReportid,agentid,PaymentBankID ")
                    sb.Append("from tblIOU_UOMe  where forAgencyID = @AgencyID  and (paydate between  @paydate and @paydate2 or (forAgencyID = @AgencyID  and [UOMAgencyReportid] = -1 and deleted = 0 and paydate < @Paydate2 ))")
                    sb.Append(" group by forAgencyid,recAgencyID,id,payDate,Paymentid,amount,AgencyFeeAmt,PaymentTotal,PaymentBankID,memo,UOMAgencyReportid, agentid")
                    params.Clear()
                    params.Add(New SqlParameter("Agencyid", currentAgencyLocation.RecordID))
                    params.Add(New SqlParameter("paydate", d.Date))
                    ' BETWEEN is inclusive on both ends, so this parameter range covers exactly
                    ' the selected day.
                    params.Add(New SqlParameter("paydate2", d2.Date.AddSeconds(-1)))

                Else
                    sb.Clear()
                    sb.Append("Select id,(Select agencyName from agencyInfo as ai where ai.agencyID = tblIOU_UOMe.recAgencyID) as LocationName,recAgencyID,amount as iouamount,AgencyFeeAmt,PaymentTotal, memo,paydate,paymentid,UOMAgencyReportid,agentid,PaymentBankID ")
                    sb.Append("from tblIOU_UOMe  where forAgencyID = @AgencyID  and [UOMAgencyReportid] = @reportid  and deleted = 0")
                    sb.Append(" group by forAgencyid,recAgencyID,id,payDate,Paymentid,amount,AgencyFeeAmt,PaymentTotal,PaymentBankID,memo,UOMAgencyReportid, agentid")
                    params.Clear()
                    ' In report mode the agency comes from UOMAgencyID; the date branch above uses
                    ' currentAgencyLocation instead.
                    params.Add(New SqlParameter("Agencyid", UOMAgencyID))
                    params.Add(New SqlParameter("reportid", _reportid))
                End If

                Using rdr As SqlDataReader = SqlHelper.ExecuteReader(dbContext, CommandType.Text, sb.ToString(), params.ToArray)
                    If rdr.HasRows Then
                        While rdr.Read
                            Dim iout As New YouOweMeitem
                            iout.Itemid = rdr("id")
                            ' Skips any row whose id is already in the list, so a repeated id is
                            ' added only once.
                            Dim iouexists = lstYouOweMe.Find(Function(x) x.Itemid = iout.Itemid)
                            If iouexists Is Nothing Then
                                iout.FromAgencyName = rdr("LocationName").ToString()
                                ' Reader values are converted implicitly on assignment; a
                                ' conversion failure jumps to the Catch below and leaves the list
                                ' partly filled.
                                iout.DueAmount = rdr("iouamount") 'uomeamt
                                iout.AgencyFeeAmt = rdr("AgencyFeeAmt")
                                iout.TotalAmtPaid = rdr("PaymentTotal")
                                iout.Memo = rdr("memo").ToString

                                iout.FromAgencyId = rdr("recAgencyID")
                                iout.Paymentid = rdr("Paymentid")
                                iout.Agentid = rdr("Agentid")
                                iout.Reportid = rdr("UOMAgencyReportid")
                                iout.BankId = rdr("PaymentBankID")
                                iout.AgencyId = UOMAgencyID
                                iout.PaymentDate = rdr("paydate")
                                lstYouOweMe.Add(iout)
                            End If
                        End While
                    End If
                End Using
            End If

            ' Runs even when the list was already populated, so reopening the grid reflects
            ' button-added items without re-querying.
            RefreshGridUOweMe()
        Catch exp As Exception
            Dim msg As String
            msg = exp.Message
        Finally
            ' The Finally block releases the database context whether the query succeeded or
            ' threw.
            If dbContext IsNot Nothing Then
                SqlHelper.DestroyContext(dbContext)
                dbContext = Nothing
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the pay-out grid from lstYouOweMe. The columns are name, due amount, fee, amount
    ''' paid, memo and Itemid. Items flagged Deleted are hidden and left out of the total. For
    ''' example, items paying 105 and 50 give a total of 155, shown in the current culture's
    ''' currency format.
    ''' </summary>
    Private Sub RefreshGridUOweMe()
        _uometotals = 0.0
        rgvUoweMe.Rows.Clear()
        For Each uomeitem As YouOweMeitem In lstYouOweMe
            If uomeitem.Deleted = False Then
                rgvUoweMe.Rows.Add(uomeitem.FromAgencyName, uomeitem.DueAmount, uomeitem.AgencyFeeAmt, uomeitem.TotalAmtPaid, uomeitem.Memo, uomeitem.Itemid)
                _uometotals += uomeitem.TotalAmtPaid
            End If
        Next
        lblTotalAmt.Text = _uometotals.ToString("C")
        ' With no rows, both grids, their panels and the total labels are hidden and Label5 is
        ' shown in their place.
        If rgvUoweMe.RowCount < 1 Then
            rgvUoweMe.Visible = False
            rgvIOU.Visible = False
            pnlIOU.Visible = False
            rgvUoweMe.Visible = False
            pnlUoweMe.Visible = False
            pnlColumnheader.Visible = False
            lblTotalAmt.Visible = False
            lblTotalType.Visible = False
            Label5.Visible = True
            Label5.BringToFront()
        Else
            rgvUoweMe.Visible = True
            pnlUoweMe.Visible = True
            rgvIOU.Visible = False
            pnlIOU.Visible = False
            Label5.Visible = False
            pnlColumnheader.Visible = True
            lblTotalAmt.Visible = True
            lblTotalType.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Mirrors LoadGrid_UOweMe from the receiving side: it matches rows where the current agency is
    ''' recAgencyID and shows the paying agency (forAgencyID). In date mode it adds earlier
    ''' undeleted rows whose IOUAgencyReportid is -1.
    ''' </summary>
    Private Sub LoadGrid_IOU()
        Dim dbContext As Object = Nothing
        dbContext = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            If lstIOUitems.Count = 0 Then

                Dim sb As New System.Text.StringBuilder()
                Dim params As New List(Of SqlParameter)
                Dim d As DateTime = frmEODReconciliation.DateTimePicker1.Value.ToShortDateString
                Dim d2 As DateTime = d.AddDays(1)
                If _reportid <= 0 Then
                    sb.Clear()
                    sb.Append("Select id,(Select agencyName from agencyInfo as ai where ai.agencyID = tblIOU_UOMe.forAgencyID) as LocationName,forAgencyid,amount as iouamount,AgencyFeeAmt,PaymentTotal, memo,paydate,paymentid,IOUAgencyReportid,agentid,PaymentBankID ")
                    sb.Append("from tblIOU_UOMe  where recAgencyID = @AgencyID  and (paydate between  @paydate and @paydate2 or (recAgencyID = @AgencyID and [IOUAgencyReportid] = -1 and deleted = 0 and paydate < @Paydate2))")
                    sb.Append(" group by forAgencyID,[payDate],id,Paymentid,amount,AgencyFeeAmt,PaymentTotal,IOUAgencyReportid,PaymentBankID,agentid,memo")
                    params.Clear()
                    params.Add(New SqlParameter("Agencyid", currentAgencyLocation.RecordID))
                    params.Add(New SqlParameter("paydate", d.Date))
                    params.Add(New SqlParameter("paydate2", d2.Date.AddSeconds(-1)))
                Else
                    sb.Clear()
                    sb.Append("Select id,(Select agencyName from agencyInfo as ai where ai.agencyID = tblIOU_UOMe.forAgencyID) as LocationName,forAgencyid,amount as iouamount,AgencyFeeAmt,PaymentTotal, memo,paydate,paymentid,IOUAgencyReportid,agentid,PaymentBankID ")
                    sb.Append("from tblIOU_UOMe  where recAgencyID = @AgencyID  and IOUAgencyReportid = @reportid and deleted = 0")
                    sb.Append(" group by forAgencyID,[payDate],id,Paymentid,amount,AgencyFeeAmt,PaymentTotal,IOUAgencyReportid,PaymentBankID,agentid,memo")
                    params.Clear()
                    params.Add(New SqlParameter("Agencyid", IOUAgencyID))
                    params.Add(New SqlParameter("reportid", _reportid))
                End If
                Using rdr As SqlDataReader = SqlHelper.ExecuteReader(dbContext, CommandType.Text, sb.ToString(), params.ToArray)
                    If rdr.HasRows Then
                        While rdr.Read
                            Dim iout As New IOUitem
                            iout.Itemid = rdr("id")
                            ' Same id-based duplicate check as in LoadGrid_UOweMe, against
                            ' lstIOUitems.
                            Dim iouexists = lstIOUitems.Find(Function(x) x.Itemid = iout.Itemid)
                            If iouexists Is Nothing Then
                                iout.Reportid = rdr("IOUAgencyReportid")
                                iout.AgencyId = IOUAgencyID
                                iout.Agentid = rdr("agentid")
                                iout.ForAgencyId = rdr("forAgencyid")
                                iout.OwedAmount = rdr("iouamount")
                                iout.AgencyFeeAmt = rdr("AgencyFeeAmt")
                                iout.TotalAmtPaid = rdr("PaymentTotal")
                                iout.Memo = rdr("Memo").ToString
                                iout.toAgencyName = rdr("LocationName")
                                iout.Paymentid = rdr("paymentid")
                                iout.PaymentDate = rdr("paydate")
                                iout.BankId = rdr("PaymentBankID")
                                lstIOUitems.Add(iout)
                            End If
                        End While
                    End If
                End Using
            End If
            ' Refreshes from the list even when no query ran because the list already had items.
            refreshIOUGrid()
        Catch exp As Exception
            Dim msg As String
            msg = exp.Message
        Finally
            If dbContext IsNot Nothing Then
                SqlHelper.DestroyContext(dbContext)
                dbContext = Nothing
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Same rebuild-and-total logic as RefreshGridUOweMe, but for lstIOUitems and the IOU grid and
    ''' panel.
    ''' </summary>
    Private Sub refreshIOUGrid()
        _ioutotals = 0.0
        rgvIOU.Rows.Clear()
        For Each iou As IOUitem In lstIOUitems
            If iou.Deleted = False Then
                rgvIOU.Rows.Add(iou.toAgencyName, iou.OwedAmount, iou.AgencyFeeAmt, iou.TotalAmtPaid, iou.Memo, iou.Itemid)
                _ioutotals += iou.TotalAmtPaid
            End If
        Next
        lblTotalAmt.Text = _ioutotals.ToString("C")
        If rgvIOU.RowCount < 1 Then
            pnlColumnheader.Visible = False
            rgvUoweMe.Visible = False
            pnlUoweMe.Visible = False
            rgvIOU.Visible = False
            pnlIOU.Visible = False
            lblTotalAmt.Visible = False
            lblTotalType.Visible = False
            Label5.Visible = True
        Else
            pnlColumnheader.Visible = True
            rgvUoweMe.Visible = False
            pnlUoweMe.Visible = False
            rgvIOU.Visible = True
            pnlIOU.Visible = True
            Label5.Visible = False
            lblTotalAmt.Visible = True
            lblTotalType.Visible = True
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnfinish_Click(sender As Object, e As EventArgs) Handles btnfinish.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Adds an item to the current mode's list and refreshes its grid. A non-numeric field only
    ''' shows a message; the item is still added with that field left unassigned.
    ''' </summary>
    Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click
        If inputtype = 1 Then
            'type 1 = iousgiven uomeiteems type 2=iousreceived iteeems
            Dim uomeitem As New YouOweMeitem
            ' Itemid -1 separates button-added items from loaded ones, whose ids come from the id
            ' column. Reportid -1 is the same value the date queries treat as unassigned.
            uomeitem.Itemid = -1
            uomeitem.Deleted = False
            uomeitem.AgencyId = UOMAgencyID
            uomeitem.Agentid = currentLogin.RecordID
            uomeitem.FromAgencyName = cboLocations.Text
            If IsNumeric(txtAmount.Text) AndAlso txtAmount.Text <> String.Empty Then
                uomeitem.DueAmount = txtAmount.Text
            Else
                MsgBox("Please only enter a numerical value")
            End If
            If IsNumeric(txtAgencyFee.Text) AndAlso txtAgencyFee.Text <> String.Empty Then
                uomeitem.AgencyFeeAmt = txtAgencyFee.Text

            Else
                MsgBox("Please only enter a numerical value")
            End If
            If IsNumeric(txtAmountPaid.Text) AndAlso txtAmountPaid.Text <> String.Empty Then

                uomeitem.TotalAmtPaid = txtAmountPaid.Text
            Else
                MsgBox("Please only enter a numerical value")
            End If
            uomeitem.Paymentid = -1
            ' The date string is converted back to a date with no time part.
            uomeitem.PaymentDate = Today.ToShortDateString
            uomeitem.Reportid = -1
            ' The agency id is resolved from the typed or selected combo text through a substring
            ' match; it is -1 when nothing matches.
            uomeitem.FromAgencyId = GetAgencyIDByName(cboLocations.Text.Trim)
            uomeitem.Memo = txtMemo.Text.Trim
            lstYouOweMe.Add(uomeitem)
            RefreshGridUOweMe()
        Else
            Dim ioui As New IOUitem
            ioui.Itemid = -1
            ioui.Deleted = False
            ioui.AgencyId = IOUAgencyID
            ioui.Agentid = currentLogin.RecordID
            ioui.toAgencyName = cboLocations.Text
            If IsNumeric(txtAmount.Text) AndAlso txtAmount.Text <> String.Empty Then
                ioui.OwedAmount = txtAmount.Text
            Else
                MsgBox("Please only enter a numerical value")
            End If
            If IsNumeric(txtAgencyFee.Text) AndAlso txtAgencyFee.Text <> String.Empty Then
                ioui.AgencyFeeAmt = txtAgencyFee.Text

            Else
                MsgBox("Please only enter a numerical value")
            End If
            If IsNumeric(txtAmountPaid.Text) AndAlso txtAmountPaid.Text <> String.Empty Then
                ioui.TotalAmtPaid = txtAmountPaid.Text
            Else
                MsgBox("Please only enter a numerical value")
            End If
            ioui.PaymentDate = Today.ToShortDateString
            ioui.Paymentid = -1
            ioui.Reportid = -1
            ioui.ForAgencyId = GetAgencyIDByName(cboLocations.Text.Trim)
            ioui.Memo = txtMemo.Text.Trim
            lstIOUitems.Add(ioui)
            refreshIOUGrid()
        End If
        ' Only amount and memo are cleared; the fee and amount-paid boxes keep their values for
        ' the next entry.
        txtAmount.Text = String.Empty
        txtMemo.Text = String.Empty

    End Sub
    ''' <summary>
    ''' Finds the agency by a LIKE '%name%' filter on LocationName after doubling single quotes. The
    ''' loop keeps the last match, so a name that is a substring of several locations, such as
    ''' "North" against "North" and "North East", returns the ID of whichever matching row comes
    ''' last. No match, or a filter error, returns -1.
    ''' </summary>
    Public Function GetAgencyIDByName(ByVal AgencyName As String) As Integer
        Dim id As Integer = -1
        Dim searchExpression As String = "LocationName like '%" & AgencyName.ToUpper.Replace("'", "''") & "%'"
        Try
            Dim FoundRows() As DataRow
            ' Use the Select method to find all rows matching the filter.
            FoundRows = _ds.Tables("Agency").Select(searchExpression)
            If FoundRows.Count() > 0 Then

                For Each row As DataRow In FoundRows
                    ' AgencyID is stored as a string, so this assignment converts it to Integer.
                    id = row(0)
                Next

            End If

        Catch exp As Exception
            id = -1
        End Try
        Return id
    End Function



    ''' <summary>
    ''' Shared Leave handler for the amount and fee boxes; it fills amount paid with their sum. For
    ''' example, amount 100 and fee 5 show 105 in currency format, and an empty box counts as 0.
    ''' </summary>
    Private Sub txtAmount_Leave(sender As Object, e As EventArgs) Handles txtAmount.Leave, txtAgencyFee.Leave
        If txtAmount.Text <> String.Empty AndAlso Not IsNumeric(txtAmount.Text.Trim()) Then
            MsgBox("Please only enter a numerical value for the Amount")
            ' An invalid entry returns before the sum is calculated, so txtAmountPaid keeps its
            ' previous value.
            Return
        End If
        If txtAgencyFee.Text <> String.Empty AndAlso Not IsNumeric(txtAgencyFee.Text.Trim()) Then
            MsgBox("Please only enter a numerical value for the Agency Fee")
            Return
        End If
        Dim agencyfeeamt As Decimal = 0.0
        Dim amt As Decimal = 0.0
        If txtAgencyFee.Text <> String.Empty AndAlso IsNumeric(txtAgencyFee.Text) Then
            agencyfeeamt = txtAgencyFee.Text
        Else
            agencyfeeamt = 0.0
        End If
        If txtAmount.Text <> String.Empty AndAlso IsNumeric(txtAmount.Text) Then
            amt = txtAmount.Text
        Else
            amt = 0.0
        End If
        txtAmountPaid.Text = (amt + agencyfeeamt).ToString("C")
    End Sub


End Class
