''' <summary>
''' Names the table, field and where clause behind one report parameter.
''' </summary>
Public Class IPReportParameter
    Public ID As Integer
    Public ReportID As Integer
    Public TableName As String
    Public FieldName As String
    Public WhereClause As String
End Class
