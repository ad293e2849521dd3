Option Strict Off
Option Explicit On

''' <summary>
''' Edits the fees of one record (FeeManager.Show): name, amount and whether each is an agency or
''' a company fee. The list is changed in place: new lines become new fees, Delete marks a fee
''' deleted; FeeManager then saves them.
''' </summary>
Friend Class frmFeeManager

    Private ReadOnly _RecordID As Integer
    Private ReadOnly _Fees As List(Of Fee)
    Private ReadOnly _FeeType As Fee.Types = Fee.Types.PolicyFee

    Public Sub New(ByVal iRecordID As Integer, ByVal lstFees As List(Of Fee))
        MyBase.New()
        InitializeComponent()
        _RecordID = iRecordID
        _Fees = lstFees
        If _Fees.Count > 0 Then _FeeType = _Fees(0).FeeType
    End Sub

    Private Sub frmFeeManager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AutoGenerateColumns = False
        dgv.AllowUserToDeleteRows = False
        dgv.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "FeeName", .HeaderText = "Fee", .Width = 220})
        dgv.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "Amount", .HeaderText = "Amount", .Width = 90})
        dgv.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "AgencyFee", .HeaderText = "Agency Fee", .Width = 80})
        dgv.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "CompanyFee", .HeaderText = "Company Fee", .Width = 80})
        dgv.Columns("Amount").DefaultCellStyle.Format = "N2"
        For Each oFee As Fee In _Fees
            If oFee.Deleted Then Continue For
            Dim i As Integer = dgv.Rows.Add(oFee.Name, oFee.Amount, oFee.IsAgencyFee, oFee.IsCompanyFee)
            dgv.Rows(i).Tag = oFee
        Next
    End Sub

    ''' <summary>
    ''' Copies the grid into the fee list.
    ''' </summary>
    Private Sub ApplyGrid()
        dgv.EndEdit()
        For Each row As DataGridViewRow In dgv.Rows
            If row.IsNewRow Then Continue For
            Dim oFee As Fee = TryCast(row.Tag, Fee)
            If oFee Is Nothing Then
                oFee = New Fee(_FeeType)
                oFee.ClientID = _RecordID
                _Fees.Add(oFee)
                row.Tag = oFee
            End If
            oFee.Name = DataConvert.ToString(row.Cells("FeeName").Value, String.Empty)
            oFee.Amount = DataConvert.ToDouble(row.Cells("Amount").Value, 0)
            oFee.IsAgencyFee = DataConvert.ToBoolean(row.Cells("AgencyFee").Value, False)
            oFee.IsCompanyFee = DataConvert.ToBoolean(row.Cells("CompanyFee").Value, False)
        Next
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgv.CurrentRow Is Nothing OrElse dgv.CurrentRow.IsNewRow Then Exit Sub
        Dim oFee As Fee = TryCast(dgv.CurrentRow.Tag, Fee)
        If oFee IsNot Nothing Then
            If oFee.RecordID = PRISATRO.Utilities.PRISATROConstants.InvalidNum Then
                _Fees.Remove(oFee)
            Else
                oFee.Deleted = True
            End If
        End If
        dgv.Rows.Remove(dgv.CurrentRow)
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmFeeManager_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ApplyGrid()
    End Sub

End Class
