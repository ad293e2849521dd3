''' <summary>
''' Carries a run request for one report: a date range, location IDs, filter text, and parameter
''' values that are each tied to a report parameter ID.
''' </summary>
Public Class IPReportRequest
    Public ReportID As Integer
    Public StartDate As DateTime
    Public EndDate As DateTime
    Public Parameters As IPReportRequestParameter()
    Public LocationIDs() As Integer
    Public FilterText As String
End Class

Public Class IPReportRequestParameter
    Public ReportParameterID As Integer
    Public ParameterValue As Object
End Class
