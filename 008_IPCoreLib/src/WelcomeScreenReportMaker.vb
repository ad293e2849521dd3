''' <summary>
''' Builds the welcome-screen summary as a one-off report definition (ID -1, ReportID -1) and runs
''' it through ReportRunning. Account and ServerConfig must be set before either generator is
''' called.
''' </summary>
Public Class WelcomeScreenReportMaker


    Public Property Account As AccountInfo.c

    Public Property ServerConfig As IPSystem

    Public Property LocationID As Integer = AgencyLocations.AllLocations

    ''' <summary>
    ''' Only values above zero filter by agent. The default -1, or zero, counts every agent.
    ''' </summary>
    Public Property AgentID As Integer = -1
    Public Function GenerateReport()

        Dim Request As New IPReportRequest

        Request.StartDate = Today
        Request.EndDate = Today
        Request.FilterText = String.Empty

        ' ReportParameterID 0 pairs this value with the IPReportParameter whose ID is 0, defined
        ' below with the "AgentID = @{0}" clause.
        If AgentID > 0 Then
            Dim pv As New IPReportRequestParameter
            pv.ReportParameterID = 0
            pv.ParameterValue = AgentID
            Request.Parameters = {pv}
        Else
            Request.Parameters = {}
        End If

        ' An empty LocationIDs array sends no location filter. A single ID is sent only when a
        ' specific location was chosen.
        If LocationID <> AgencyLocations.AllLocations Then
            Request.LocationIDs = {LocationID}
        Else
            Request.LocationIDs = {}
        End If


        Request.ReportID = -1

        Dim Report As New IPReport

        Report.AgencyUniqueID = Account.UniqueID.ToString
        Report.DateDeleted = Today
        Report.DateModified = Today
        Report.Deleted = False
        Report.HTMLReportRowTemplateURL = "https://reports.example/ReportTemplates/WelcomeScreenRowTemplate.html"
        Report.HTMLReportTemplateURL = "https://reports.example/ReportTemplates/WelcomeScreenTemplate.html"
        Report.ID = -1
        Report.InTesting = False
        Report.LocationClause = "clientInfo.agencyID = {0}"
        Report.Name = "Welcome Screen"
        ' Each UNION branch yields one Name/Value row. Names differ, so UNION never merges rows.
        ' Dates come from Today when the method runs. For example, on the 10th the expiring window
        ' runs from the 10th 00:00:00 to the 17th 23:59:00, and the new and cancelled windows run
        ' from the 3rd 00:00:00 to the 10th 23:59:00. The %%WHERECLAUSE%% and %%LOCATIONCLAUSE%%
        ' tokens follow each branch's own conditions, so their text is appended to that branch.
        Report.Query = "SELECT 'Active Total' AS Name, COUNT(1) AS Value FROM clientInfo WITH (NOLOCK) WHERE quoteStatus in ('Active', 'New Business', 'Renewal', 'Reinstate', 'Rewrite') AND Deleted = 0 %%WHERECLAUSE%% %%LOCATIONCLAUSE%% " &
        "        UNION SELECT 'Expiring (Next 7 Days)' AS Name, COUNT(1) AS Value FROM clientInfo WITH (NOLOCK) WHERE quoteStatus in ('Active' , 'New Business', 'Renewal', 'Reinstate', 'Rewrite') AND Deleted = 0 AND policyExpDate BETWEEN '" & Today.ToShortDateString & " 00:00:00' AND DATEADD(d,7,'" & Today.ToShortDateString & " 23:59:00') %%WHERECLAUSE%% %%LOCATIONCLAUSE%%" &
        "        UNION SELECT 'New (Last 7 Days)' AS Name, COUNT(1) AS Value FROM clientInfo WITH (NOLOCK) WHERE quoteStatus in ('Active' , 'New Business', 'Renewal', 'Reinstate', 'Rewrite') AND Deleted = 0 AND policyEffDate BETWEEN DATEADD(d,-7,'" & Today.ToShortDateString & " 00:00:00') AND '" & Today.ToShortDateString & " 23:59:00'  %%WHERECLAUSE%% %%LOCATIONCLAUSE%%" &
        "        UNION SELECT 'Cancelled (Last 7 Days)' AS Name, COUNT(1) AS Value FROM clientInfo WITH (NOLOCK) WHERE quoteStatus in ('Cancelled') AND Deleted = 0 AND polCanDate BETWEEN DATEADD(d,-7,'" & Today.ToShortDateString & " 00:00:00') AND '" & Today.ToShortDateString & " 23:59:00'  %%WHERECLAUSE%% %%LOCATIONCLAUSE%% "
        Report.ReportTitle = "Current Stats"
        Report.ResultType = 2
        Report.SubType = String.Empty
        Report.SumFieldName = String.Empty
        Report.SumText = String.Empty
        Report.ToolTipText = String.Empty
        Report.Type = String.Empty
        Report.XAxisField = String.Empty
        Report.XAxisFieldFriendlyName = String.Empty
        Report.XAxisType = String.Empty
        Report.YAxisField = String.Empty
        Report.YAxisFieldFriendlyName = String.Empty
        Report.YAxisType = String.Empty

        Dim p As New IPReportParameter
        p.ID = 0
        p.FieldName = "AgentID"
        p.TableName = "clientInfo"
        p.WhereClause = "AgentID = @{0}"
        p.ReportID = 0
        Report.Parameters = {p}

        Dim rpt As IPReportData = ReportRunning.RunReport(Request, Report, ServerConfig)
        Return rpt.ReportHTML

    End Function 'GenerateReport'

    ''' <summary>
    ''' Same request setup as GenerateReport, but with its own templates and a query counting new
    ''' policies, endorsements and payments.
    ''' </summary>
    Public Function GenerateReport2()

        Dim Request As New IPReportRequest

        Request.StartDate = Today
        Request.EndDate = Today
        Request.FilterText = String.Empty

        If AgentID > 0 Then
            Dim pv As New IPReportRequestParameter
            pv.ReportParameterID = 0
            pv.ParameterValue = AgentID
            Request.Parameters = {pv}
        Else
            Request.Parameters = {}
        End If

        If LocationID <> AgencyLocations.AllLocations Then
            Request.LocationIDs = {LocationID}
        Else
            Request.LocationIDs = {}
        End If


        Request.ReportID = -1

        Dim Report As New IPReport

        Report.AgencyUniqueID = Account.UniqueID.ToString
        Report.DateDeleted = Today
        Report.DateModified = Today
        Report.Deleted = False
        Report.HTMLReportRowTemplateURL = "https://reports.example/ReportTemplates/WelcomeScreenRowTemplateBRILATIA.html"
        Report.HTMLReportTemplateURL = "https://reports.example/ReportTemplates/WelcomeScreenTemplateBRILATIA.html"
        Report.ID = -1
        Report.InTesting = False
        Report.LocationClause = "clientInfo.agencyID = {0}"
        Report.Name = "Welcome Screen"
        ' Only the first branch carries %%WHERECLAUSE%%, so AgentID narrows only the new-policy
        ' count. Endorsement and payment counts take the location clause alone. The next-7-days
        ' payment branch compares pmtDueDay with day-of-month numbers: on the 10th it counts due
        ' days 10 to 17. When the seven days run into the next month, for example from the 28th,
        ' the upper bound is smaller than the lower and that count is 0.
        Report.Query = "SELECT 'New (Last 7 Days)' AS Name, COUNT(1) AS Value FROM clientInfo WITH (NOLOCK) WHERE quoteStatus in ('Active', 'New Business','Renewal', 'Reinstate', 'Rewrite') AND policyEffDate BETWEEN DATEADD(d,-7,'" & Today.ToShortDateString & " 00:00:00') AND '" & Today.ToShortDateString & " 23:59:00' AND Deleted = 0  %%WHERECLAUSE%% %%LOCATIONCLAUSE%% " &
        "        UNION SELECT 'Endorsements (Last 7 Days)' AS Name, COUNT(1) AS Value FROM [dbo].[Endorsement] WITH (NOLOCK) inner join clientinfo on Endorsement.clientID = clientinfo.clientID WHERE [endDate] BETWEEN '" & Today.ToShortDateString & " 00:00:00' AND DATEADD(d,7,'" & Today.ToShortDateString & " 23:59:00') AND Deleted = 0 %%LOCATIONCLAUSE%%" &
        "        UNION SELECT 'Monthly Payments (Last 7 Days)' AS Name, Count(1) AS Value FROM [dbo].[Paymentinfo] WITH (NOLOCK)  inner join clientinfo on paymentInfo.clientID = clientinfo.clientID WHERE [payDate] BETWEEN DATEADD(d,-7,'" & Today.ToShortDateString & " 00:00:00') AND '" & Today.ToShortDateString & " 23:59:00' AND Deleted = 0 %%LOCATIONCLAUSE%%" &
        "        UNION Select 'Monthly Payments (Next 7 days)' as Name,Count(clientid) as Value from clientinfo with (nolock) where quoteStatus in ('Active','New Business', 'Renewal', 'Reinstate', 'Rewrite') and [pmtDueDay] >= DATEPART(DD,'" & Today.ToShortDateString & " 00:00:00') AND [pmtDueDay] <= DATEPART(DD,DATEADD(d,7,'" & Today.ToShortDateString & " 23:59:00')) AND Deleted = 0 %%LOCATIONCLAUSE%% "
        Report.ReportTitle = "Current Stats"
        Report.ResultType = 2
        Report.SubType = String.Empty
        Report.SumFieldName = String.Empty
        Report.SumText = String.Empty
        Report.ToolTipText = String.Empty
        Report.Type = String.Empty
        Report.XAxisField = String.Empty
        Report.XAxisFieldFriendlyName = String.Empty
        Report.XAxisType = String.Empty
        Report.YAxisField = String.Empty
        Report.YAxisFieldFriendlyName = String.Empty
        Report.YAxisType = String.Empty

        Dim p As New IPReportParameter
        p.ID = 0
        p.FieldName = "AgentID"
        p.TableName = "clientInfo"
        p.WhereClause = "AgentID = @{0}"
        p.ReportID = 0
        Report.Parameters = {p}

        Dim rpt As IPReportData = ReportRunning.RunReport(Request, Report, ServerConfig)
        Return rpt.ReportHTML

    End Function 'GenerateReport2'

End Class
