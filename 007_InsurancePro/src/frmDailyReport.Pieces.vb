Partial Friend Class frmDailyReport

    ''' <summary>
    ''' The report tab on show; None before one is chosen.
    ''' </summary>
    Private Enum ReportTabs
        None = 0
        Payments = 1
        Checks = 2
    End Enum

    ''' <summary>
    ''' Shows the checks (withdrawals) part of the report and hides the other parts.
    ''' </summary>
    Public Sub ShowChecks()
        ShowOnlyFrame(Me, fraTrans_Withdrawals)
        fraTrans_Withdrawals.BringToFront()
        m_curSelTab = ReportTabs.Checks
    End Sub

    Private Sub ShowOnlyFrame(ByVal parent As Control, ByVal frame As Control)
        For Each c As Control In parent.Controls
            If c.Name.StartsWith("fraTrans_") Then c.Visible = (c Is frame)
            If c.HasChildren Then ShowOnlyFrame(c, frame)
        Next
    End Sub

End Class
