' Displays an agency fee amount and an item count in four labels, showing each value twice, once
' as the sold figure and once as the total. The constructors store the values and the Load handler
' formats them, with the amount shown as currency. GetData can instead read both values from the
' end-of-day agency fee table for a stored report id.
Imports System.Text
Imports System.Data.SqlClient

Public Class frmAgencyFeeDetail
    Dim _reportid As Integer = -1
    ''' <summary>
    ''' Nothing for a Decimal is zero, so a form built without an amount shows a zero currency
    ''' value.
    ''' </summary>
    Dim _amt As Decimal = Nothing
    Dim _count As Integer = 0
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal Count As String, ByVal amt As Decimal)
        InitializeComponent()
        _amt = amt
        ' CType throws if Count is not integer text.
        _count = CType(Count, Integer)
    End Sub

    Public Sub New(ByVal reportid As Integer)
        InitializeComponent()
        ' Only the report id is kept, so the amount and count stay zero until GetData fills the
        ' labels.
        _reportid = reportid
    End Sub

    ''' <summary>
    ''' The finish and close buttons both just close the form.
    ''' </summary>
    Private Sub btnfinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfinish.Click, btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmAgencyFeeDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblAmtSold.Text = _amt.ToString("C")
        lblTotalAmtSold.Text = _amt.ToString("C")
        lblItemsSold.Text = _count
        lblTotalSold.Text = _count
    End Sub

    Private Sub GetData()
        Dim Context As Object = Nothing
        Context = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            Dim strsql As New StringBuilder
            Dim params As New List(Of SqlParameter)
            strsql.Append("Select[reportid] ,[Agencyid],[Agentid],[calcAfeeAmt] ,[TotalAfeeAmt],[AfeeDiff],[totAfCount]")
            strsql.Append("from [dbo].[tblEODAgencyFees] (nolock) where [ReportId] = @reportid")
            params.Clear()
            params.Add(New SqlParameter("reportid", _reportid))
            Using dr As SqlDataReader = SqlHelper.ExecuteReader(Context, CommandType.Text, strsql.ToString, params.ToArray)
                If dr.HasRows Then
                    ' Each row read overwrites the labels, so if a report has several rows the
                    ' last one is shown.
                    While dr.Read
                        Dim calcAfeeAmt As Decimal = dr("calcAfeeAmt")
                        lblAmtSold.Text = calcAfeeAmt.ToString("C")
                        lblTotalAmtSold.Text = calcAfeeAmt.ToString("C")
                        lblItemsSold.Text = dr("totAfCount").ToString
                        lblTotalSold.Text = dr("totAfCount").ToString
                    End While
                End If
            End Using
        Catch ex As Exception

        Finally
            ' The context is released whether or not the query succeeded.
            If Context IsNot Nothing Then
                SqlHelper.DestroyContext(Context)
                Context = Nothing
            End If
        End Try
    End Sub
End Class
