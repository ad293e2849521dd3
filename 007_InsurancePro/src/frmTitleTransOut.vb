''' <summary>
''' Lets a user review, add and remove outgoing title transfer entries (item type 2) for one report,
''' keeping them in the public list lstTitletransOut, which the grid is always rebuilt from. On
''' load, LoadGrid reads the report's non-deleted rows from tblTitleTransfers only while that list
''' is still empty, then RefreshGrid redraws the rows and the currency total. Adding appends an
''' in-memory item with id -1, and deleting either flags a loaded item as deleted or drops it from
''' the list. Nothing is written to the database here, and Finish and Close both only close the
''' form, leaving the edits in the list for the caller.
''' </summary>
Public Class frmTitleTransOut

  Private _reportid As Integer
  ''' <summary>
  ''' -1 means no agency was supplied, and btnADD_Click then takes the current agency location
  ''' instead.
  ''' </summary>
  Private _Agencyreportid As Integer = -1
  ''' <summary>
  ''' Public so a caller can fill it before the form loads, which skips the database read, or read
  ''' the pending edits after it closes.
  ''' </summary>
  Public lstTitletransOut As New List(Of TitleTransferItem)
  ''' <summary>
  ''' Recomputed from scratch on every RefreshGrid, so it only reflects items not flagged Deleted.
  ''' </summary>
  Private _titletransTotal As Decimal = 0

  ''' <summary>
  ''' Leaves _reportid at 0 and _Agencyreportid at -1.
  ''' </summary>
  Public Sub New()

    ' This call is required by the designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.

  End Sub

  Public Sub New(reportid As Integer, Agencyreportid As Integer)

    ' This call is required by the designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Me._reportid = reportid
    Me._Agencyreportid = Agencyreportid

  End Sub

  Private Sub frmTitleTransOut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    LoadGrid()

  End Sub

  Private Sub LoadGrid()

    Dim sqlCon As Object = Nothing
    sqlCon = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)

    Try

      ' An empty list is the only case that triggers a read, so items already in it are never
      ' reloaded or overwritten.
      If lstTitletransOut.Count = 0 Then
        'get title transter out from database
        Dim stcSQL As New System.Text.StringBuilder
        Dim lstArgs As New List(Of SqlClient.SqlParameter)

        Dim transDate As Date = CDate(frmEODReconciliation.DateTimePicker1.Value.ToShortDateString)
        Dim nextday As Date = transDate.AddDays(1)

        stcSQL.Append("Select [Itemid],[itemtype],[Reportid],[agencyid],[agentid],[AccountName],[transAmount],[memo] ")
        ' Item type 2 matches the type btnADD_Click gives new items, and deleted = 0 leaves out
        ' rows already removed.
        stcSQL.Append("from [dbo].[tblTitleTransfers] (nolock) where [ReportId] = @reportid and itemtype = 2  and deleted = 0")

        lstArgs.Clear()
        lstArgs.Add(New SqlClient.SqlParameter("reportid", _reportid))
        Using sqlDR = SqlHelper.ExecuteReader(sqlCon, CommandType.Text, stcSQL.ToString(), lstArgs.ToArray)

          'check if records are returned
          If sqlDR.HasRows Then
            'loop to the returned records
            While sqlDR.Read
              Dim itmtitleMemo As New TitleTransferItem
              itmtitleMemo.Deleted = False
              itmtitleMemo.ItemType = CType(sqlDR.Item("itemtype"), Integer)
              itmtitleMemo.itemid = CType(sqlDR.Item("Itemid"), Integer)

              ' An item whose id is already in the list is skipped, so a repeated id is kept only
              ' once.
              Dim titletransMemo As TitleTransferItem = Me.lstTitletransOut.Find(Function(x) x.itemid = itmtitleMemo.itemid)
              If titletransMemo Is Nothing Then
                itmtitleMemo.Reportid = CType(sqlDR.Item("reportid"), Integer)
                itmtitleMemo.AcctName = CType(sqlDR.Item("AccountName").ToString, String)
                itmtitleMemo.TransferAmount = CType(sqlDR.Item("transAmount"), Decimal)
                itmtitleMemo.Memo = CType(sqlDR.Item("Memo").ToString, String)
                itmtitleMemo.Agentid = CType(sqlDR.Item("Agentid"), Integer)
                itmtitleMemo.AgencyId = CType(sqlDR.Item("Agencyid"), Integer)

                Me.lstTitletransOut.Add(itmtitleMemo)
              End If

            End While
          End If
        End Using
      End If

      RefreshGrid()

    Catch ex As Exception
      Dim ss As String = ex.Message
      Throw
    Finally
      ' The context is released here whether or not the read or RefreshGrid threw.
      If sqlCon IsNot Nothing Then
        SqlHelper.DestroyContext(sqlCon)
        sqlCon = Nothing
      End If
    End Try

  End Sub
  Private Sub rgvTitletransIn_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvTitletransOut.CellFormatting

    ' The image is loaded from the application folder each time a delete cell is formatted.
    If e.CellElement.ColumnInfo.UniqueName = "DeleteColumn" Then
      Dim img1 = modGlobal.LoadImageFromFile((System.IO.Path.Combine(My.Application.Info.DirectoryPath, "bt_delete.png")))
      DirectCast(CType(e.CellElement, Telerik.WinControls.UI.GridCommandCellElement).Children(0), Telerik.WinControls.UI.RadButtonElement).Image = img1
      DirectCast(CType(e.CellElement, Telerik.WinControls.UI.GridCommandCellElement).Children(0), Telerik.WinControls.UI.RadButtonElement).ImageAlignment = ContentAlignment.MiddleCenter
    End If

  End Sub

  Private Sub rgvTitletransIn_CommandCellClick(sender As Object, e As EventArgs) Handles rgvTitletransOut.CommandCellClick
    If TypeOf rgvTitletransOut.CurrentRow Is Telerik.WinControls.UI.GridViewDataRowInfo Then
      Dim result = MsgBox("Are you sure you wish to delete this entry", MsgBoxStyle.YesNo)
      If result = MsgBoxResult.Yes Then
        If rgvTitletransOut.CurrentRow.Cells("ItmID").Value >= -1 Then
          Dim titletransMemoId As Integer = CInt(rgvTitletransOut.CurrentRow.Cells("ItmID").Value)
          Dim titletransMemo As TitleTransferItem = Nothing
          titletransMemo = lstTitletransOut.FirstOrDefault(Function(c) c.itemid = titletransMemoId)
          ' Loaded items keep a positive report id, so they stay in the list marked Deleted with
          ' the user who deleted them, which hides them from the grid; items btnADD_Click creates
          ' never set a report id and are removed outright.
          If titletransMemo.Reportid > 0 Then
            titletransMemo.Deleted = True
            titletransMemo.DeletedBy = modGlobal.currentLogin.RecordID
          Else
            lstTitletransOut.Remove(titletransMemo)
          End If

          RefreshGrid()
        End If
        rgvTitletransOut.Rows.Remove(CType(rgvTitletransOut.CurrentRow, Telerik.WinControls.UI.GridViewDataRowInfo))
        RefreshGrid()
      End If
    End If
  End Sub

  Private Sub RefreshGrid()
    ' Adds the delete command column only once, however often the grid is refreshed.
    If Not rgvTitletransOut.Columns.Contains("DeleteColumn") Then
      Dim column As New Telerik.WinControls.UI.GridViewCommandColumn
      column.UniqueName = "DeleteColumn"
      column.FieldName = "deleteid"
      column.HeaderText = "Delete"
      rgvTitletransOut.Columns.Add(column)
      rgvTitletransOut.Columns("DeleteColumn").IsVisible = True
    End If
    _titletransTotal = 0

    rgvTitletransOut.Rows.Clear()
    For Each x In lstTitletransOut
      ' Example: items of 10.00 and 25.50 plus a deleted 5.00 give two rows and a total of 35.50,
      ' shown in the current culture's currency format.
      If Not x.Deleted Then
        rgvTitletransOut.Rows.Add(x.itemid, x.AcctName, x.TransferAmount, x.Memo)
        _titletransTotal += x.TransferAmount
      End If
    Next
    ' With no visible rows, the grid, header and totals are hidden and Label5 is shown in their
    ' place.
    If rgvTitletransOut.RowCount >= 1 Then
      pnlColumnheader.Visible = True
      rgvTitletransOut.Visible = True
      Label5.Visible = False
      lblTotal.Visible = True
      lblTotAmt.Visible = True
    Else
      pnlColumnheader.Visible = False
      rgvTitletransOut.Visible = False
      lblTotal.Visible = False
      lblTotAmt.Visible = False
      Label5.Visible = True
      Label5.BringToFront()

    End If
    lblTotal.Text = _titletransTotal.ToString("C")
  End Sub

  Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click
    ' The fallback is stored, so later additions reuse the same agency.
    If Me._Agencyreportid = -1 Then Me._Agencyreportid = modGlobal.currentAgencyLocation.RecordID
    Dim titletransMemo As New TitleTransferItem
    ' -1 marks an item not yet in the database, and it keeps every other field of its row unset.
    titletransMemo.itemid = -1
    titletransMemo.ItemType = 2
    titletransMemo.AgencyId = Me._Agencyreportid
    titletransMemo.Agentid = modGlobal.currentLogin.RecordID
    titletransMemo.AcctName = cboAccount.Text

    ' A non-numeric amount exits before the item is added, leaving both text boxes untouched.
    If IsNumeric(txtAmount.Text) AndAlso txtAmount.Text <> String.Empty Then
      titletransMemo.TransferAmount = CDec(txtAmount.Text)
    Else
      MsgBox("Please only enter a numerical value")
      Exit Sub
    End If
    titletransMemo.Deleted = False
    titletransMemo.Memo = txtTTMemo.Text.Trim
    lstTitletransOut.Add(titletransMemo)

    txtAmount.Text = String.Empty
    txtTTMemo.Text = String.Empty
    RefreshGrid()

  End Sub

  Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnfinish.Click
    Me.Close()
  End Sub
  Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

    Me.Close()
  End Sub

  Private Sub txtAmount_Leave(sender As Object, e As EventArgs) Handles txtAmount.Leave
    ' This only warns; the add button still checks the value again before using it.
    If txtAmount.Text <> String.Empty AndAlso IsNumeric(txtAmount.Text.Trim) = False Then
      MsgBox("Please only enter a numerical value for the Amount")
    Else

    End If

  End Sub

End Class
