''' <summary>
''' Names the tblReports / tblReportParameters column behind a property. ReportPersistence reads
''' Field by reflection to build its INSERT and UPDATE statements.
''' </summary>
<AttributeUsage(AttributeTargets.Property Or AttributeTargets.Field)> _
Public Class ColumnAttribute
    Inherits Attribute

    Private ReadOnly _Field As String

    Public Sub New(ByVal field As String)
        _Field = field
    End Sub

    Public ReadOnly Property Field As String
        Get
            Return _Field
        End Get
    End Property

End Class
