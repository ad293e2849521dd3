''' <summary>
''' Chart builder that creates a single aqua bar series and shows value labels only when the X axis
''' has at most 30 points, in currency format for money.
''' </summary>
Public Class IPBarChartBuilder : Inherits IPChartBuilder

    Public Sub New()

    End Sub

    Public Overrides Sub SetDefaultYAxisLabelValue(type As String, XAxisDataPointCount As Integer)
        Chart.Series(0).DefaultLabelValue = IPBarLineBuilderMethods.DefaultYAxisLabelValue(type, XAxisDataPointCount)
    End Sub

    Public Overrides Function CreateChartSeries(ByVal SeriesName As String) As Telerik.Charting.ChartSeries
        Return Chart.CreateSeries(SeriesName, Color.Aqua, Color.Aqua, Telerik.Charting.ChartSeriesType.Bar)
    End Function

End Class
