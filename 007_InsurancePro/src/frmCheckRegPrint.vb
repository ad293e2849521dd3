''' <summary>
''' Loads check entries and register filters from frmChkRegister into a hidden MDI child report,
''' then opens the print dialog once rendering finishes and closes.
''' </summary>
Public Class frmCheckRegPrint
    Private Sub frmCheckRegPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        Me.Hide()
        Me.Location = FORM_LOC
        ' Upper bound 3 gives four slots, indices 0 to 3, one per report parameter.
        Dim parameters(3) As Microsoft.Reporting.WinForms.ReportParameter
        parameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("accountName", frmChkRegister.cboBank.Text)
        parameters(1) = New Microsoft.Reporting.WinForms.ReportParameter("fromDate", frmChkRegister.dtStart.Value)
        parameters(2) = New Microsoft.Reporting.WinForms.ReportParameter("startBal", valueFromString(frmChkRegister.txtStart.Text))
        parameters(3) = New Microsoft.Reporting.WinForms.ReportParameter("endBal", valueFromString(frmChkRegister.txtEnd.Text))
        clsCheckRegPrintBindingSource.DataSource = CheckEntries
        rptChkReg.LocalReport.SetParameters(parameters)
        rptChkReg.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
    End Sub

    ''' <summary>
    ''' Runs after the print-layout render requested in Load. The form closes whatever the dialog
    ''' result.
    ''' </summary>
    Private Sub rptChkReg_RenderingComplete(sender As Object, e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles rptChkReg.RenderingComplete
        Me.Hide()
        Me.rptChkReg.PrintDialog()
        Me.Close()
    End Sub
End Class
