''' <summary>
''' A Windows Forms dialog that loads a report's title transfer entries of item type 1 from
''' tblTitleTransfers into an in-memory list. It lets the user add and delete entries and shows the
''' non-deleted ones in a Telerik grid with a currency total. The public list lstTitletransin is the
''' shared state: LoadGrid fills it on Load, btnADD_Click appends new entries, and the delete
''' handler flags or removes them. Each of these then calls RefreshGrid, which rebuilds the grid
''' rows and the total from the list alone.
''' </summary>
Public Class frmTitleTransIn

#Region "Global Variables"

    ''' <summary>
    ''' Filters the LoadGrid query; it stays 0 when the parameterless constructor is used, so the
    ''' query then matches ReportId = 0.
    ''' </summary>
    Dim _reportid As Integer
    ''' <summary>
    ''' Agency id stamped on new entries; btnADD_Click replaces a non-positive value with the
    ''' current agency location's record id.
    ''' </summary>
    Dim _Agencyreportid As Integer

    ''' <summary>
    ''' Holds rows loaded from the database, new rows with itemid -1 and Reportid 0, and rows
    ''' flagged Deleted, which stay in the list but are hidden by RefreshGrid.
    ''' </summary>
    Public lstTitletransin As New List(Of TitleTransferItem)

    ''' <summary>
    ''' Reset and re-summed on every RefreshGrid, never adjusted incrementally.
    ''' </summary>
    Dim _titletransTotal As Decimal = 0

#End Region

#Region "Constructor"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal reportid As Integer, ByVal Agencyreportid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _reportid = reportid
        _Agencyreportid = Agencyreportid

    End Sub

#End Region

#Region "Functions "

    Private Sub LoadGrid()
        Dim connection As Object = Nothing
        Dim ssql As System.Text.StringBuilder
        Dim par As List(Of SqlClient.SqlParameter)
        connection = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            ' The query runs only when the list is empty, so entries placed in the public list
            ' before Load are shown without reading the database.
            If lstTitletransin.Count = 0 Then
                ssql = New System.Text.StringBuilder
                par = New List(Of SqlClient.SqlParameter)

                ssql.Append("Select [Itemid],[itemtype],[Reportid],[agencyid],[agentid],[AccountName],[transAmount],[memo] ")
                ssql.Append("from [dbo].[tblTitleTransfers] (nolock) where [ReportId] = @reportid and itemtype = 1 and deleted = 0")

                par.Clear()
                par.Add(New SqlClient.SqlParameter("reportid", _reportid))

                Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(connection, CommandType.Text, ssql.ToString, par.ToArray)
                    If dr.HasRows Then
                        While dr.Read
                            Dim titletransItem As New TitleTransferItem

                            titletransItem.ItemType = CInt(dr.Item("itemtype"))
                            titletransItem.itemid = CInt(dr.Item("Itemid"))

                            ' The list started empty, so this check only skips a repeated Itemid
                            ' within the same result set.
                            Dim oldgenitem As TitleTransferItem = Me.lstTitletransin.Find(Function(x) x.itemid = titletransItem.itemid)
                            If oldgenitem Is Nothing Then

                                titletransItem.Reportid = CInt(dr.Item("reportid"))
                                titletransItem.AcctName = dr.Item("AccountName").ToString
                                titletransItem.TransferAmount = CDec(dr.Item("transAmount"))

                                titletransItem.Memo = dr.Item("Memo").ToString

                                titletransItem.Agentid = CInt(dr.Item("Agentid"))
                                titletransItem.AgencyId = CInt(dr.Item("Agencyid"))

                                Me.lstTitletransin.Add(titletransItem)
                            End If
                        End While
                    End If
                End Using
            End If

            ' Runs whether or not the query ran, so the grid always reflects the list.
            RefreshGrid()

        Catch ex As Exception
            Dim msg As String = ex.Message
            ' Rethrows the original exception unchanged; the Finally block still releases the
            ' connection.
            Throw
        Finally
            If connection IsNot Nothing Then
                SqlHelper.DestroyContext(connection)
                connection = Nothing
            End If
        End Try

    End Sub


#Region "RadGrid"
    Private Sub rgvTitletransIn_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvTitletransIn.CellFormatting
        ' Only cells of the delete command column get the bt_delete.png image, centred on the
        ' button.
        If DirectCast(e.CellElement.ColumnInfo, Telerik.WinControls.UI.GridViewDataColumn).UniqueName = "DeleteColumn" Then
            Dim ImgButton As System.Drawing.Image = LoadImageFromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "bt_delete.png"))
            Dim btnElement1 As Telerik.WinControls.UI.RadButtonElement = DirectCast(DirectCast(e.CellElement, Telerik.WinControls.UI.GridCommandCellElement).Children(0), Telerik.WinControls.UI.RadButtonElement)
            btnElement1.Image = ImgButton
            btnElement1.ImageAlignment = ContentAlignment.MiddleCenter
        End If
    End Sub

    Private Sub rgvTitletransIn_CommandCellClick(sender As Object, e As EventArgs) Handles rgvTitletransIn.CommandCellClick
        If TypeOf rgvTitletransIn.CurrentRow Is Telerik.WinControls.UI.GridViewDataRowInfo Then
            If MsgBox("Are you sure you wish to delete this entry", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The threshold admits new entries (id -1) as well as loaded ones (positive ids).
                If rgvTitletransIn.CurrentRow.Cells("ItmID").Value >= -1 Then
                    Dim itemid As Integer = CInt(rgvTitletransIn.CurrentRow.Cells("ItmID").Value)
                    Dim subitem As TitleTransferItem = Nothing
                    subitem = (From n As TitleTransferItem In lstTitletransin
                                    Where n.itemid = itemid).FirstOrDefault

                    ' Entries with a positive Reportid came from the database, so they are flagged
                    ' with the deleting user's id rather than dropped. New entries never get a
                    ' Reportid in btnADD_Click, so they stay at 0 and are removed outright.
                    If subitem.Reportid > 0 Then
                        subitem.Deleted = True
                        subitem.DeletedBy = currentLogin.RecordID
                    Else
                        Me.lstTitletransin.Remove(subitem)
                    End If

                    RefreshGrid()

                End If
                Me.rgvTitletransIn.Rows.Remove(Me.rgvTitletransIn.CurrentRow)

                RefreshGrid()
            End If
        End If
    End Sub

    Private Sub RefreshGrid()

        ' The command column is created only on the first refresh and is reused afterwards.
        If Not Me.rgvTitletransIn.Columns.Contains("DeleteColumn") Then
            Dim columnDel As New Telerik.WinControls.UI.GridViewCommandColumn
            With columnDel
                .UniqueName = "DeleteColumn"
                .FieldName = "deleteid"
                .HeaderText = "Delete"
                Me.rgvTitletransIn.Columns.Add(columnDel)
            End With
            Me.rgvTitletransIn.Columns("DeleteColumn").IsVisible = True

        End If

        ' Example: entries of 100.00 and 25.50 plus a deleted 40.00 give a total of 125.50, which
        ' is shown in the current culture's currency format.
        _titletransTotal = 0D

        Me.rgvTitletransIn.Rows.Clear()

        For Each item As TitleTransferItem In Me.lstTitletransin
            If item.Deleted = False Then
                ' Values are added by position as id, account name, amount and memo, so they must
                ' follow the grid's column order, with ItmID first.
                Me.rgvTitletransIn.Rows.Add(item.itemid, item.AcctName, item.TransferAmount, item.Memo)
                _titletransTotal += item.TransferAmount
            End If
        Next

        ' With no visible entries, the grid, header and total labels are hidden and Label5 is
        ' brought to the front instead.
        If rgvTitletransIn.RowCount < 1 Then
            Me.pnlColumnheader.Visible = False
            Me.rgvTitletransIn.Visible = False
            Me.lblTotal.Visible = False
            Me.lblTotAmt.Visible = False
            Me.Label5.Visible = True
            Me.Label5.BringToFront()
        Else
            Me.pnlColumnheader.Visible = True
            Me.rgvTitletransIn.Visible = True
            Me.Label5.Visible = False
            Me.lblTotal.Visible = True
            Me.lblTotAmt.Visible = True
        End If

        ' The text is set even when the label is hidden, so it is already correct when the label
        ' is shown again.
        Me.lblTotal.Text = _titletransTotal.ToString("C")

    End Sub

#End Region
#End Region

    Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click

        ' The fallback overwrites the field, so every later add in this dialog reuses the same
        ' agency.
        If Not Me._Agencyreportid > 0 Then
            Me._Agencyreportid = currentAgencyLocation.RecordID
        End If

        Dim titletrans As New TitleTransferItem
        ' -1 marks an entry not yet stored, and Reportid stays at its default so the delete
        ' handler removes it instead of flagging it.
        titletrans.itemid = -1
        titletrans.ItemType = 1
        titletrans.AgencyId = _Agencyreportid
        titletrans.Agentid = currentLogin.RecordID
        titletrans.AcctName = Me.cboAccount.Text

        ' Empty or non-numeric text such as "12a" adds nothing and leaves the inputs as typed;
        ' "12.50" is converted with CDec.
        If IsNumeric(Me.txtAmount.Text) AndAlso Not Me.txtAmount.Text = String.Empty Then
            titletrans.TransferAmount = CDec(Me.txtAmount.Text)
        Else
            MsgBox("Please only enter a numerical value")
            Exit Sub
        End If

        titletrans.Deleted = False
        titletrans.Memo = Me.txtTTMemo.Text.Trim

        lstTitletransin.Add(titletrans)

        ' Only amount and memo are cleared; the chosen account stays selected for the next entry.
        Me.txtAmount.Text = String.Empty
        Me.txtTTMemo.Text = String.Empty

        RefreshGrid()
    End Sub

    Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnfinish.Click
        ' Closing does not persist anything; the entries remain in lstTitletransin.
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmTitleTransIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGrid()
    End Sub

    Private Sub txtAmount_Leave(sender As Object, e As EventArgs) Handles txtAmount.Leave
        ' Only warns on leaving the field; the text is kept and focus is not returned, because
        ' btnADD_Click checks the amount again before adding.
        If Not Me.txtAmount.Text = String.Empty Then
            If Not IsNumeric(Me.txtAmount.Text.Trim) Then
                MsgBox("Please only enter a numerical value for the Amount")
                Exit Sub
            End If
        End If
    End Sub
End Class
