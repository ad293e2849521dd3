''' <summary>
''' Bundles a report's definition with its result data, rendered HTML and status, which defaults to
''' SUCCESS.
''' </summary>
Public Class IPReportData

#Region " Public Variables "
    Public ReportDescription As IPCoreLib.IPReport
    Public Data As DataSet = Nothing
    Public ReportHTML As String = String.Empty
    Public Status As String = "SUCCESS"

#End Region

End Class
