' Maps a chart type to a new bar, line or pie builder; any other value returns Nothing, so callers
' must check the result before use.
Imports Telerik.Charting

Public Class IPChartBuilderClassFactory

    Public Shared Function CreateBuilder(ByVal ChartType As IPChartBuilder.ChartType) As IPChartBuilder

        Select Case ChartType

            Case IPChartBuilder.ChartType.Bar
                Return New IPBarChartBuilder

            Case IPChartBuilder.ChartType.Line
                Return New IPLineChartBuilder

            Case IPChartBuilder.ChartType.Pie
                Return New IPPieChartBuilder

            Case Else
                Return Nothing

        End Select

    End Function

End Class
