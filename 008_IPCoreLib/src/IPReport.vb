' Models one stored report definition. Each property carries a ColumnAttribute naming the column
' it maps to, so a property name can differ from its column, as with ResultType,
' HTMLReportTemplateURL and AgencyUniqueID. Parameters has no such attribute, so it is filled
' apart from the column mapping. GetAgencyUniqueIDValueForDB turns the string agency ID into a
' value ready for a database parameter.
Imports PRISATRO.Library.DataAccess
Imports PRISATRO.Utilities

Public Class IPReport

    ''' <summary>
    ''' Numeric codes for the output format. ResultType is stored as a plain Integer, not as this
    ''' enum, so match it against these values by number, for example 2 for HTML.
    ''' </summary>
    Public Enum ResultFormatType
        Chart = 1
        HTML = 2
        CSV = 3
    End Enum

#Region " Public Variables "


    <ColumnAttribute("ID")> _
    Public Property ID As Integer


    <ColumnAttribute("Type")> _
    Public Property Type As String


    <ColumnAttribute("SubType")> _
    Public Property SubType As String


    <ColumnAttribute("Name")> _
    Public Property Name As String


    <ColumnAttribute("SumText")> _
    Public Property SumText As String


    <ColumnAttribute("SumFieldName")> _
    Public Property SumFieldName As String


    <ColumnAttribute("XAxisField")> _
    Public Property XAxisField As String


    <ColumnAttribute("YAxisField")> _
    Public Property YAxisField As String


    <ColumnAttribute("XAxisType")> _
    Public Property XAxisType As String


    <ColumnAttribute("YAxisType")> _
    Public Property YAxisType As String


    <ColumnAttribute("XAxisFieldFriendlyName")> _
    Public Property XAxisFieldFriendlyName As String


    <ColumnAttribute("YAxisFieldFriendlyName")> _
    Public Property YAxisFieldFriendlyName As String


    <ColumnAttribute("Query")> _
    Public Property Query As String


    <ColumnAttribute("ReportResultType")> _
    Public Property ResultType As Integer


    <ColumnAttribute("ReportTemplateURL")> _
    Public Property HTMLReportTemplateURL As String


    <ColumnAttribute("ReportRowTemplateURL")> _
    Public Property HTMLReportRowTemplateURL As String


    <ColumnAttribute("ReportTitle")> _
    Public Property ReportTitle As String


    <ColumnAttribute("ToolTipText")> _
    Public Property ToolTipText As String


    <ColumnAttribute("AgencyGUID")> _
    Public Property AgencyUniqueID As String


    <ColumnAttribute("Deleted")> _
    Public Property Deleted As Boolean


    <ColumnAttribute("DateDeleted")> _
    Public Property DateDeleted As Date


    <ColumnAttribute("DateModified")> _
    Public Property DateModified As Date


    <ColumnAttribute("LocationClause")> _
    Public Property LocationClause As String


    <ColumnAttribute("InTesting")> _
    Public Property InTesting As Boolean


    Public Parameters As IPReportParameter()

#End Region

    ''' <summary>
    ''' Parses AgencyUniqueID with the Guid constructor. Any failure, such as Nothing, an empty
    ''' string or a malformed value, is swallowed and DBNull.Value is returned instead, so callers
    ''' get either a Guid or a database NULL and never an exception.
    ''' </summary>
    Public Function GetAgencyUniqueIDValueForDB() As Object
        Try
            Dim ret As New Guid(Me.AgencyUniqueID)
            Return ret
        Catch ex As Exception
        End Try

        Return DBNull.Value
    End Function

End Class
