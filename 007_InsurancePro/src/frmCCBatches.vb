' Keeps an in-memory list of credit card batch entries for one report, seeds it from
' tblCreditCardBatches when the form loads with an empty list, and lets the user add and delete
' entries. Every change goes through RefreshGrid, which rebuilds the grid rows from the list,
' skips deleted items and recomputes the total. Entries that came from the database are flagged as
' deleted, while entries without a positive Reportid are removed from the list. The public list is
' the shared state: a caller can fill it before the form loads so existing entries are edited
' instead of re-queried. Nothing in the form writes to the database.
Imports Telerik.WinControls.UI

Public Class frmCCBatches


    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Passing -1 as AgencyReportId defers the agency choice to the first add, where the current
    ''' agency location is used.
    ''' </summary>
    Public Sub New(ByVal reportid As Integer, ByVal AgencyReportId As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _reportid = reportid
        _Agencyreportid = AgencyReportId
    End Sub

    Private _reportid As Integer

    Private _Agencyreportid As Integer
    ''' <summary>
    ''' This list is the only source for the grid rows. If it already holds items when the form
    ''' loads, LoadGrid skips the query.
    ''' </summary>
    Public lstCCBitems As New List(Of InsurancePro.CreditcardBatchItem)

    Private Sub frmCCBatches_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGrid()
    End Sub

    Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click
        ' The replacement is stored in the field, so later adds reuse the same agency without
        ' checking again.
        If _Agencyreportid = -1 Then
            _Agencyreportid = currentAgencyLocation.RecordID
        End If
        Dim cbType As InsurancePro.CreditcardBatchItem = New InsurancePro.CreditcardBatchItem

        ' A Batchid of -1 marks an entry that isn't stored yet. Reportid isn't set here, so the
        ' delete handler removes the entry from the list instead of flagging it.
        cbType.Batchid = -1
        cbType.AgencyId = _Agencyreportid
        cbType.Agentid = currentLogin.RecordID
        cbType.BatchType = cboBatchType.Text
        cbType.ScreenId = 1
        cbType.BatchNumber = txtBatchNumber.Text
        ' A non-numeric amount stops the add before anything changes, so the user's input stays in
        ' the fields.
        If IsNumeric(txtBatchAmt.Text) Then
            cbType.BatAmount = CDec(txtBatchAmt.Text)
        Else
            MsgBox("Please enter a numeric value for the amount")
            Exit Sub
        End If
        ' lblCCNet holds the currency text written by txtBatchAmt_Leave, so this relies on
        ' IsNumeric and CDec accepting currency formatting. If the label is blank, NetAmount is
        ' left unset.
        If IsNumeric(lblCCNet.Text) Then cbType.NetAmount = CDec(lblCCNet.Text)
        cbType.batMemo = txtMemo.Text.Trim
        lstCCBitems.Add(cbType)

        ' Only the amount, batch number and net fields are cleared. The batch type and memo carry
        ' over to the next entry.
        txtBatchAmt.Text = String.Empty
        txtBatchNumber.Text = String.Empty
        lblCCNet.Text = String.Empty
        lblBatchTotal.Text = String.Empty

        RefreshGrid()

    End Sub


    ''' <summary>
    ''' LoadGrid() - Loads Credit Card Batch Entries.
    '''               List(Of CreditCardBatchItem) items will not be empty if the user is updating a
    '''               previous entry.  If the value is empty at least one entry is needed before proceeding.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadGrid()


        Dim connection As Object = Nothing
        connection = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try

            ' check to see if we are editing an entered report.  If so load the items
            If lstCCBitems.Count = 0 Then

                Dim sb As New System.Text.StringBuilder
                Dim params As New List(Of SqlClient.SqlParameter)
                Dim DDMMYearFrom As Date = (CDate(frmEODReconciliation.DateTimePicker1.Value.ToShortDateString))
                Dim DDMMYearTo As Date = DDMMYearFrom.AddDays(1)

                sb.Append("Select [BatchID],[ReportId],[screenid],[BatchType],[batchNo],[BatAmount],[BatNet],[agentid],[agencyId],batMemo ")
                ' Only non-deleted screen-1 rows for this report are loaded, which matches the
                ' ScreenId the add handler gives new items.
                sb.Append("from [dbo].[tblCreditCardBatches] (nolock) where [ReportId] = @reportid and screenid = 1 and deleted = 0")

                params.Clear()
                params.Add(New SqlClient.SqlParameter("reportid", _reportid))

                Using reader As SqlClient.SqlDataReader = _
                     SqlHelper.ExecuteReader(connection, CommandType.Text, sb.ToString, params.ToArray)

                    If reader.HasRows Then

                        While reader.Read

                            Dim dto As New InsurancePro.CreditcardBatchItem

                            dto.Batchid = CInt(reader("batchid"))

                            ' The list was empty when this branch began, so this check only skips
                            ' a batch id that repeats within the same result set.
                            Dim fi = lstCCBitems.Find(Function(x) x.Batchid = dto.Batchid)
                            If fi Is Nothing Then

                                dto.ScreenId = CInt(reader("screenid"))
                                dto.Reportid = CInt(reader("reportid"))
                                dto.BatchType = reader("batchtype").ToString
                                dto.BatchNumber = CStr(reader("batchNo"))
                                dto.BatAmount = CDec(reader("batamount"))
                                dto.NetAmount = CDec(reader("batnet"))
                                dto.batMemo = reader("batMemo").ToString.Trim
                                dto.Agentid = CInt(reader("Agentid"))
                                dto.AgencyId = CInt(reader("Agencyid"))
                                lstCCBitems.Add(dto)

                            End If

                        End While
                    End If
                End Using
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            ' Throw rethrows the original exception with its stack. The Finally block still
            ' releases the connection.
            Throw
        Finally
            If connection IsNot Nothing Then
                SqlHelper.DestroyContext(connection)
                connection = Nothing
            End If
        End Try

        ' This runs on both paths, so a list filled before loading is shown as well.
        RefreshGrid()

    End Sub
    ' Adding delete icon to the delete column
    Private Sub rgvCrediCardBatch_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvCrediCardBatch.CellFormatting
        ' Only cells in the delete command column get the icon. The image file is read again on
        ' every formatting pass.
        If CType(e.CellElement.ColumnInfo, GridViewDataColumn).UniqueName = "DeleteColumn" Then
            Dim img As Image = LoadImageFromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "bt_delete.png"))
            CType(CType(e.CellElement, GridCommandCellElement).Children(0), RadButtonElement).Image = img
            CType(CType(e.CellElement, GridCommandCellElement).Children(0), RadButtonElement).ImageAlignment = ContentAlignment.MiddleCenter
        End If

    End Sub
    Private Sub rgvCrediCardBatch_CommandCellClick(sender As Object, e As EventArgs) Handles rgvCrediCardBatch.CommandCellClick

        If TypeOf rgvCrediCardBatch.CurrentRow Is Telerik.WinControls.UI.GridViewDataRowInfo Then
            Dim d_Rslt As MsgBoxResult

            d_Rslt = MsgBox("Are you sure you wish to delete this  entry", MsgBoxStyle.YesNo)

            If d_Rslt = MsgBoxResult.Yes Then
                ' The Batch cell holds Batchid, the last value RefreshGrid passes to Rows.Add.
                ' Requiring at least -1 admits both new entries (-1) and stored entries.
                If rgvCrediCardBatch.CurrentRow.Cells("Batch").Value >= -1 Then
                    Dim batchid As Integer = CInt(rgvCrediCardBatch.CurrentRow.Cells("Batch").Value)
                    Dim dto As InsurancePro.CreditcardBatchItem = Nothing
                    dto = lstCCBitems.FirstOrDefault(Function(c) c.Batchid = batchid)
                    ' Stored entries are flagged with the user and the server time and kept in the
                    ' list, so whatever saves the list can act on them. RefreshGrid then hides
                    ' them.
                    If dto.Reportid > 0 Then

                        dto.Deleted = True
                        dto.DeletedBy = currentLogin.RecordID
                        dto.DeleteDate = GetServerTime(False)
                    Else
                        lstCCBitems.Remove(dto)
                    End If
                    RefreshGrid()
                End If

                ''remove row from grid autnonomously
                rgvCrediCardBatch.Rows.Remove(CType(rgvCrediCardBatch.CurrentRow, GridViewDataRowInfo))
                ''this is to recalculate total amount
                RefreshGrid()

            End If
        End If
    End Sub
    Private Sub RefreshGrid()
        ' The delete column is created only once, so repeated refreshes don't duplicate it.
        ' Rows.Add fills columns by position, so the designer columns must match this order: type,
        ' number, amount, net, memo, batch id.
        If Not rgvCrediCardBatch.Columns.Contains("DeleteColumn") Then
            Dim dcGrid As New GridViewCommandColumn()
            dcGrid.UniqueName = "DeleteColumn"
            dcGrid.FieldName = "deleteid"
            dcGrid.HeaderText = "Delete"
            rgvCrediCardBatch.Columns.Add(dcGrid)
            rgvCrediCardBatch.Columns("DeleteColumn").IsVisible = True
        End If
        Dim totalAmount As Decimal = 0
        ' The grid is rebuilt from scratch each time. For example, items of 100, 50 (flagged
        ' deleted) and 25 give two rows and a total of 125.
        rgvCrediCardBatch.Rows.Clear()
        For Each crcdbatch In lstCCBitems
            If Not crcdbatch.Deleted Then
                totalAmount = totalAmount + crcdbatch.BatAmount
                rgvCrediCardBatch.Rows.Add(crcdbatch.BatchType, crcdbatch.BatchNumber, crcdbatch.BatAmount, crcdbatch.NetAmount, crcdbatch.batMemo, crcdbatch.Batchid)
            End If
        Next

        ' With no visible rows, the grid, header and totals are hidden and Label5 is shown on top
        ' as the empty-state message.
        If rgvCrediCardBatch.RowCount >= 1 Then
            pnlColumnheader.Visible = True
            rgvCrediCardBatch.Visible = True
            lblBatchTotal.Visible = True
            lblTotAmt.Visible = True
            Label5.Visible = False
        Else
            rgvCrediCardBatch.Visible = False
            pnlColumnheader.Visible = False
            lblBatchTotal.Visible = False
            lblTotAmt.Visible = False
            Label5.Visible = True
            Label5.BringToFront()
        End If
        ' The total is formatted as currency in the current culture.
        lblBatchTotal.Text = totalAmount.ToString("C")

    End Sub

    Private Sub txtBatchAmt_Leave(sender As Object, e As EventArgs) Handles txtBatchAmt.Leave
        ' Validation only warns and returns, so an invalid amount leaves lblCCNet unchanged.
        If txtBatchAmt.Text <> String.Empty Then
            If IsNumeric(txtBatchAmt.Text.Trim) Then
            Else
                MsgBox("Please only enter a numerical value for the Batch Amount")
                Exit Sub
            End If
        End If

        Dim cCCTotal As Decimal = CDec(0)
        Dim cAgencycash As Decimal = CDec(0)

        'Agency Cash values
        If txtBatchAmt.Text <> String.Empty AndAlso IsNumeric(txtBatchAmt.Text) Then
            cAgencycash = CDec(txtBatchAmt.Text)
            txtBatchAmt.Text = cAgencycash.ToString("C")
        Else
            cAgencycash = CDec(0)
        End If

        ' The net label simply mirrors the batch amount. An empty field gives a net of zero.
        lblCCNet.Text = cAgencycash.ToString("C")


    End Sub


    ''' <summary>
    ''' Both buttons only close the form. The public list stays readable by the caller after the
    ''' form closes.
    ''' </summary>
    Private Sub btnfinish_Click(sender As Object, e As EventArgs) Handles btnfinish.Click
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
