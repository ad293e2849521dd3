Public Class IPChartBuilderDirector

    Private _ChartBuilder As IPChartBuilder
    Public Property ChartBuilder As IPChartBuilder
        Get
            Return _ChartBuilder
        End Get
        Set(value As IPChartBuilder)
            _ChartBuilder = value
        End Set
    End Property

    Public Sub New()
    End Sub

    ''' <summary>
    ''' ChartBuilder must be set first. Only the first table of Data is used.
    ''' </summary>
    Public Sub ConstructChart(ByVal Data As IPServicesReports.IPReportData)

        ' Create an empty RadChart.
        ChartBuilder.CreateNewRadChart()

        ' Set UI properties.
        ChartBuilder.SetUIProperties()

        ' Set the datasource.
        ChartBuilder.SetDataSource(Data.Data.Tables(0))

        ' Create and add the ChartSeries to the RadChart.
        ChartBuilder.AddChartSeries(ChartBuilder.CreateChartSeries(Data.ReportDescription.YAxisFieldFriendlyName), Data.ReportDescription.YAxisField)

        ' Set the title of the chart (add a chart title).
        ChartBuilder.SetTitle(Data.ReportDescription.ReportTitle)

        ' Set the X-Axis labels based upon the data.
        ChartBuilder.SetXAxisDataLabelsColumn(Data.ReportDescription.XAxisField)

        ' Set the XDataPointCount for future reference.
        ChartBuilder.XDataPointCount = Data.Data.Tables(0).Rows.Count

        ' Set the chart default values as desired.
        ChartBuilder.SetDefaultYAxisLabelValue(Data.ReportDescription.YAxisType, Data.Data.Tables(0).Rows.Count)

    End Sub

    Public Function GetChart() As Telerik.WinControls.UI.RadChart
        Return ChartBuilder.Chart
    End Function

End Class
