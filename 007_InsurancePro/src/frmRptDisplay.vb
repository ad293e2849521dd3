' Runs the SQL text in rptQuery, fills a DataSet table named "qryList", and binds it to one of
' five report viewers chosen by the leading words of rptType: daily payments, checks, notes,
' agency commission, or the client list for anything else. The load handler does all data access
' and parameter setup. Each viewer's RenderingComplete handler runs after the report has drawn.
' When showPreview is False, the form stays hidden and a rendered report goes straight to the
' print dialog, after which the form closes. The query, report type, subtitle, summary flag and
' preview flag are read from outside this class, so they must be set before the form is loaded.
Imports system.Configuration
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms


Public Class frmRptDisplay

    ''' <summary>
    ''' Opens a fresh connection, fills the DataSet, then sets the matching binding source and the
    ''' report parameters. Binding comes before SetParameters so the viewer has its data source when
    ''' it processes the report.
    ''' </summary>
    Private Sub frmRptDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = frmMain

        ' A hidden form still loads and renders its viewer, which lets the RenderingComplete
        ' handlers print without showing a preview.
        If showPreview = True Then
            Me.Size = FORM_SIZE
        Else
            Me.Hide()
        End If
        Me.Location = FORM_LOC
        Me.Size = New System.Drawing.Size(800, 650)

        Dim pConn As New SqlConnection(Setup.ServerConfig.ConnectionString)
        Dim pCmd As SqlCommand
        Dim rptAdapter As SqlDataAdapter = New SqlDataAdapter()
        Dim rptDataSet As DataSet = New DataSet()

        pConn.Open()
        pCmd = (pConn.CreateCommand)
        pCmd.CommandText = rptQuery

        rptAdapter.SelectCommand = (pCmd)
        ' The table name "qryList" must match every DataMember assignment below, or the binding
        ' sources find no rows.
        rptAdapter.Fill(rptDataSet, "qryList")

        ' Prefixes are tested in this order and the first match wins. For example, "Daily
        ' Payments" uses the payments viewer, while a title matching none of the four prefixes
        ' falls through to the client list.
        If rptType.StartsWith("Daily") Then
            ' Params(14) declares fifteen elements, indexes 0 to 14, and each one is filled below.
            ' These names must match the parameters defined in the payments report.
            Dim params(14) As ReportParameter
            params(0) = New ReportParameter("rptTitle", rptType)
            params(1) = New ReportParameter("rptSubTitle", rptSubTitle)
            params(2) = New ReportParameter("showSummary", CStr(rptPrintSummary))
            params(3) = New ReportParameter("totalCashAmount", frmDailyReport.txtCash.Text)
            ' Val reads the leading number of the text, so "12 items" becomes "12", and text with
            ' no leading digits becomes "0". This means a count parameter always receives a
            ' numeric string.
            params(4) = New ReportParameter("totalCashCount", CStr(Val(frmDailyReport.txtCashc.Text)))
            params(5) = New ReportParameter("totalCheckAmount", frmDailyReport.txtChk.Text)
            params(6) = New ReportParameter("totalCheckCount", CStr(Val(frmDailyReport.txtChkc.Text)))
            params(7) = New ReportParameter("totalCCAmount", frmDailyReport.txtCredit.Text)
            params(8) = New ReportParameter("totalCCCount", CStr(Val(frmDailyReport.txtCredc.Text)))
            params(9) = New ReportParameter("totalOtherAmt", frmDailyReport.txtTotalOther.Text)
            params(10) = New ReportParameter("TotalOtherCount", CStr(Val(frmDailyReport.txtTotalOtherC.Text)))
            params(11) = New ReportParameter("totCCtoComp", frmDailyReport.txtCreditToComp.Text)
            params(12) = New ReportParameter("totCCtoCompCnt", CStr(Val(frmDailyReport.txtCCtoCompC.Text)))
            params(13) = New ReportParameter("totChktoComp", frmDailyReport.txtChecktoCompany.Text)
            params(14) = New ReportParameter("totChktoCompCnt", CStr(Val(frmDailyReport.txtChkToCompC.Text)))
            paymentInfoBindingSource.DataSource = rptDataSet
            paymentInfoBindingSource.DataMember = "qryList"
            Try
                rptPayments.LocalReport.SetParameters(params)
                rptPayments.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                rptPayments.BringToFront()
            Catch ex As Exception
                Dim i As String = ex.Message
            End Try

        ElseIf rptType.StartsWith("Check") Then
            Dim params(0) As ReportParameter
            params(0) = New ReportParameter("rptTitle", rptType)
            writeCheckBindingSource.DataSource = rptDataSet
            writeCheckBindingSource.DataMember = "qryList"
            rptChecks.LocalReport.SetParameters(params)
            rptChecks.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            rptChecks.BringToFront()

        ElseIf rptType.StartsWith("Notes") Then
            Dim params(0) As ReportParameter
            params(0) = New ReportParameter("rptTitle", rptType)
            qryNotesBindingSource.DataSource = rptDataSet
            qryNotesBindingSource.DataMember = "qryList"
            rptNotes.LocalReport.SetParameters(params)
            rptNotes.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            rptNotes.BringToFront()

        ElseIf rptType.StartsWith("Agency Commission") Then
            Dim params(0) As ReportParameter
            params(0) = New ReportParameter("rptTitle", rptType)
            commissionReportBindingSource.DataSource = rptDataSet
            commissionReportBindingSource.DataMember = "qryList"
            rptComm.LocalReport.SetParameters(params)
            rptComm.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            rptComm.BringToFront()

        Else
            Dim params(0) As ReportParameter
            params(0) = New ReportParameter("rptTitle", rptType)
            allOfClientDataBindingSource.DataSource = rptDataSet
            allOfClientDataBindingSource.DataMember = "qryList"
            rptClientList.LocalReport.SetParameters(params)
            rptClientList.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            rptClientList.BringToFront()

        End If

        ' The rows are already copied into rptDataSet, so the connection is no longer needed once
        ' Fill has run.
        pConn.Close()
    End Sub

    ''' <summary>
    ''' RenderingComplete fires after the viewer has drawn the report. In print-only mode, the form
    ''' hides, shows the print dialog, and closes once the dialog returns. In preview mode, the
    ''' report stays on screen. The other four handlers follow the same steps for their own viewers.
    ''' </summary>
    Private Sub rptClientList_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rptClientList.RenderingComplete
        If showPreview = False Then
            Me.Hide()
            rptClientList.PrintDialog()
            Me.Close()
        End If
    End Sub


    Private Sub rptPayments_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rptPayments.RenderingComplete
        If showPreview = False Then
            Me.Hide()
            rptPayments.PrintDialog()
            Me.Close()
        End If
    End Sub

    Private Sub rptNotes_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rptNotes.RenderingComplete
        If showPreview = False Then
            Me.Hide()
            rptNotes.PrintDialog()
            Me.Close()
        End If
    End Sub

    Private Sub rptChecks_RenderingComplete(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rptChecks.RenderingComplete
        If showPreview = False Then
            Me.Hide()
            rptChecks.PrintDialog()
            Me.Close()
        End If
    End Sub

    Private Sub rptComm_RenderingComplete(sender As Object, e As RenderingCompleteEventArgs) Handles rptComm.RenderingComplete
        If showPreview = False Then
            Me.Hide()
            rptComm.PrintDialog()
            Me.Close()
        End If
    End Sub
End Class
