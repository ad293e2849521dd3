' Collects e-check batch entries (screen id 2) for a report by loading saved rows from
' tblCreditCardBatches and letting the user add or delete entries. All entries are held in the
' public list lstEcheckitems. Load, add and delete each change that list and then call
' RefreshGrid, which rebuilds the grid and the running total from it. Saved entries are only
' flagged as deleted, so they stay in the list with their flag set. Nothing in this form writes to
' the database; both buttons simply close it.
Imports System.Text

Public Class frmEcheck
    Private _reportid As Integer
    ''' <summary>
    ''' A value of -1 means no agency was passed in; the first add replaces it with the current
    ''' agency location's RecordID.
    ''' </summary>
    Private _Agencyreportid As Integer = -1
    ''' <summary>
    ''' This list is the form's real data; grid rows are thrown away and rebuilt from it on every
    ''' refresh.
    ''' </summary>
    Public lstEcheckitems As New List(Of CreditcardBatchItem)
    Private _EcheckTotal As Decimal = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The reportid chooses which saved batches LoadGrid reads, and the Agencyreportid becomes the
    ''' AgencyId of each entry added here.
    ''' </summary>
    Public Sub New(ByVal reportid As Integer, ByVal Agencyreportid As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        _reportid = reportid
        _Agencyreportid = Agencyreportid
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub frmEcheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGrid()


    End Sub

    Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID

        Dim newBatchItem As New CreditcardBatchItem()
        ' A Batchid of -1 marks an entry not yet saved. Reportid is not set here, and the delete
        ' handler removes an entry outright unless its Reportid is above 0.
        newBatchItem.Batchid = -1
        newBatchItem.AgencyId = _Agencyreportid
        newBatchItem.Agentid = currentLogin.RecordID
        newBatchItem.BatchType = cboBatchType.Text
        newBatchItem.ScreenId = 2
        newBatchItem.BatchNumber = txtBatchNumber.Text

        ''validate total batch size is numeric
        If IsNumeric(txtBatchAmt.Text) Then
            newBatchItem.BatAmount = CDec(txtBatchAmt.Text)
        Else
            MsgBox("Please enter a numeric value for the amount")
            Return
        End If

        ''validate total batch net is numeric
        If IsNumeric(lblCCNet.Text) Then newBatchItem.NetAmount = CDec(lblCCNet.Text)


        newBatchItem.batMemo = txtMemo.Text.Trim()

        lstEcheckitems.Add(newBatchItem)
        txtBatchAmt.Text = String.Empty
        txtMemo.Text = String.Empty
        txtBatchNumber.Text = String.Empty
        lblCCNet.Text = String.Empty
        ' Although the total label is cleared here, RefreshGrid sets it again straight away.
        lblBatchTotal.Text = String.Empty
        RefreshGrid()


    End Sub

    Private Sub LoadGrid()
        Dim dBase As Object = Nothing
        dBase = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try

            ' The query runs only when the list is empty, so a list filled before the form loads
            ' is shown as it is and not reloaded.
            If lstEcheckitems.Count = 0 Then
                Dim msg As New StringBuilder()
                Dim lstParams As New List(Of SqlClient.SqlParameter)()
                Dim myDate As Date = frmEODReconciliation.DateTimePicker1.Value.ToShortDateString()
                Dim tomDate As Date = myDate.AddDays(1)

                msg.Append("Select [BatchID],[screenid],[ReportId],[BatchType],[BatAmount],[BatFee],[batNet],[agentid],[agencyId],batMemo ")
                ' This reads only e-check rows (screenid 2) that are not flagged deleted for this
                ' report.
                msg.Append("from [dbo].[tblCreditCardBatches] (nolock) where [ReportId] = @reportid and screenid = 2 and deleted = 0")

                lstParams.Clear()
                lstParams.Add(New SqlClient.SqlParameter("reportid", _reportid))

                Using reader = SqlHelper.ExecuteReader(dBase, CommandType.Text, msg.ToString(), lstParams.ToArray())
                    If reader.HasRows Then
                        While reader.Read()
                            Dim vBatchid = CInt(reader("batchid"))
                            ' Rows whose batch id is already in the list are skipped, so the same
                            ' batch is never added twice.
                            Dim foundBatch = lstEcheckitems.Find(Function(x) x.Batchid = vBatchid)
                            If foundBatch Is Nothing Then
                                Dim newBatchItem As New CreditcardBatchItem()
                                newBatchItem.Batchid = CInt(reader("batchid"))
                                newBatchItem.ScreenId = CInt(reader("screenid"))
                                newBatchItem.Reportid = CInt(reader("reportid"))
                                newBatchItem.BatchType = reader("batchtype").ToString
                                newBatchItem.BatAmount = reader("batamount")
                                newBatchItem.batFee = reader("batFee")
                                newBatchItem.NetAmount = CDec(reader("batnet"))
                                newBatchItem.batMemo = CStr(reader("batMemo"))
                                newBatchItem.Agentid = CInt(reader("Agentid"))
                                newBatchItem.AgencyId = CInt(reader("Agencyid"))
                                lstEcheckitems.Add(newBatchItem)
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
            If dBase IsNot Nothing Then
                SqlHelper.DestroyContext(dBase)
                dBase = Nothing
            End If
        End Try

    End Sub

    Private Sub rgvCrediCardBatch_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvCrediCardBatch.CellFormatting
        If (e.CellElement.ColumnInfo.UniqueName = "DeleteColumn") Then

            ' The image file is read again each time a delete cell is formatted.
            Dim bmp As Image = LoadImageFromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "bt_delete.png"))

            DirectCast(DirectCast(e.CellElement, Telerik.WinControls.UI.GridCommandCellElement).Children(0), Telerik.WinControls.UI.RadButtonItem).Image = bmp
            DirectCast(DirectCast(e.CellElement, Telerik.WinControls.UI.GridCommandCellElement).Children(0), Telerik.WinControls.UI.RadButtonItem).ImageAlignment = ContentAlignment.MiddleCenter
        End If
    End Sub

    Private Sub rgvCrediCardBatch_CommandCellClick(sender As Object, e As EventArgs) Handles rgvCrediCardBatch.CommandCellClick
        If TypeOf rgvCrediCardBatch.CurrentRow Is Telerik.WinControls.UI.GridViewDataRowInfo Then
            If MsgBox("Are you sure you wish to delete this entry", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The Batch cell holds the entry's Batchid, which is the last value RefreshGrid
                ' passes to Rows.Add.
                If rgvCrediCardBatch.CurrentRow.Cells("Batch").Value >= -1 Then
                    Dim delBatchid = CInt(rgvCrediCardBatch.CurrentRow.Cells("Batch").Value)
                    Dim delbatch = lstEcheckitems.FirstOrDefault(Function(c) c.Batchid = delBatchid)
                    ' Entries that came from a saved report are flagged deleted with the current
                    ' user, so they stay in the list. Entries added on this form are dropped from
                    ' the list.
                    If delbatch.Reportid > 0 Then
                        delbatch.Deleted = True
                        delbatch.DeletedBy = currentLogin.RecordID
                    Else
                        lstEcheckitems.Remove(delbatch)
                    End If

                End If
                ' The grid row is removed here, but RefreshGrid rebuilds all rows from the list
                ' straight after.
                rgvCrediCardBatch.Rows.Remove(rgvCrediCardBatch.CurrentRow)
                RefreshGrid()
            End If
        End If
    End Sub
    Private Sub RefreshGrid()
        ' The command column is added only on the first refresh; its cells get their delete image
        ' in CellFormatting.
        If Not rgvCrediCardBatch.Columns.Contains("DeleteColumn") Then
            Dim deleteColumn As Telerik.WinControls.UI.GridViewCommandColumn = New Telerik.WinControls.UI.GridViewCommandColumn()
            deleteColumn.UniqueName = "DeleteColumn"
            deleteColumn.FieldName = "deleteid"
            deleteColumn.HeaderText = "Delete"

            rgvCrediCardBatch.Columns.Add(deleteColumn)
            rgvCrediCardBatch.Columns("DeleteColumn").IsVisible = True
        End If

        Dim total As Decimal = 0
        rgvCrediCardBatch.Rows.Clear()
        For Each batchItem As CreditcardBatchItem In lstEcheckitems
            If (Not batchItem.Deleted) Then
                total += batchItem.BatAmount
                ' Values fill the grid columns by position. For example, amounts of 100 and 25.50
                ' leave a total of 125.50, formatted as currency.
                rgvCrediCardBatch.Rows.Add(batchItem.BatchType, batchItem.BatchNumber, batchItem.BatAmount, batchItem.NetAmount, batchItem.batMemo, batchItem.Batchid)

            End If
        Next
        ' With no rows left, the grid and total labels are hidden and Label5 is shown in front
        ' instead.
        If rgvCrediCardBatch.RowCount >= 1 Then
            rgvCrediCardBatch.Visible = True
            lblBatchTotal.Visible = True
            lblTotalAmt.Visible = True
            Label5.Visible = False
        Else
            rgvCrediCardBatch.Visible = False
            lblBatchTotal.Visible = False
            lblTotalAmt.Visible = False
            Label5.Visible = True
            Label5.BringToFront()
        End If
        lblBatchTotal.Text = total.ToString("C")
    End Sub

    ''' <summary>
    ''' This runs when either the amount box or the memo box loses focus.
    ''' </summary>
    Private Sub txtBatchAmt_Leave(sender As Object, e As EventArgs) Handles txtBatchAmt.Leave, txtMemo.Leave
        If txtBatchAmt.Text <> String.Empty Then
            ' After an invalid amount, the method returns and lblCCNet keeps its old text.
            If Not IsNumeric(txtBatchAmt.Text.Trim()) Then
                MsgBox("Please only enter a numerical value for the Batch Amount")
                Return
            End If
        End If

        ''calculate net for the batch
        ''convert batch amnount

        Dim decbatchAmount As Decimal = CDec(0)
        If txtBatchAmt.Text <> String.Empty AndAlso IsNumeric(txtBatchAmt.Text) Then
            decbatchAmount = CDec(txtBatchAmt.Text)

        Else
            decbatchAmount = CDec(0)
        End If

        ' The net is simply the amount with no fee taken off. In a US culture, for example, "12.5"
        ' shows as $12.50.
        lblCCNet.Text = decbatchAmount.ToString("C")
    End Sub

    ''' <summary>
    ''' Finishing does nothing more than closing; the entries stay in lstEcheckitems on the form
    ''' object.
    ''' </summary>
    Private Sub btnfinish_Click(sender As Object, e As EventArgs) Handles btnfinish.Click
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
