' Builds a pie chart whose slice labels are set row by row as the chart binds its data. The X and
' Y column names and the label mode are captured from the base builder's calls, and the
' ItemDataBound handler attached at chart creation reads them, so those calls must come before
' binding for labels to appear. Up to 30 rows get labelled slices with connectors and a legend,
' and more rows drop all three.
Imports Telerik.Charting
Imports Telerik.Charting.Styles
Imports Telerik.WinControls.UI

Public Class IPPieChartBuilder : Inherits IPChartBuilder

    Private _XColumnName As String
    Private _YColumnName As String
    Private _LabelType As String

    Public Sub New()
    End Sub

    Public Overrides Sub CreateNewRadChart()
        MyBase.CreateNewRadChart()
        AddHandler Chart.ItemDataBound, AddressOf Chart_ItemDataBound
    End Sub

    Private Sub Chart_ItemDataBound(sender As Object, e As ChartItemDataBoundEventArgs)
        ' Until both column names have been recorded, the handler leaves the default labels alone.
        If _XColumnName IsNot Nothing AndAlso _YColumnName IsNot Nothing Then
            Dim dataItemView As DataRowView = CType(e.DataItem, DataRowView)

            ' An empty label type means more than 30 rows, so the slice text is cleared and the
            ' item name becomes "X: Y", for example "Auto: 12".
            If String.IsNullOrEmpty(_LabelType) Then
                CType(e.SeriesItem.Label, ChartBaseLabel).TextBlock.Text = String.Empty
                e.SeriesItem.Name = String.Format("{0}: {1}", dataItemView(_XColumnName), dataItemView(_YColumnName))
            Else
                ' Only positive slices get a label: the X value followed by the #% percentage
                ' token, so zero slices leave no stray text.
                If dataItemView(_YColumnName) > 0 Then
                    CType(e.SeriesItem.Label, ChartBaseLabel).TextBlock.Text = String.Format("{0} #%", dataItemView(_XColumnName))
                Else
                    CType(e.SeriesItem.Label, ChartBaseLabel).TextBlock.Text = String.Empty
                End If
            End If

        End If
    End Sub

    Public Overrides Sub SetDefaultYAxisLabelValue(type As String, XAxisDataPointCount As Integer)

        If XAxisDataPointCount <= 30 Then
            _LabelType = type.ToUpper
            Chart.Series(0).Appearance.LegendDisplayMode = ChartSeriesLegendDisplayMode.SeriesName
            Chart.Series(0).Appearance.ShowLabelConnectors = True
            Chart.Series(0).Appearance.ShowLabels = True
        Else
            _LabelType = String.Empty
            Chart.Series(0).Appearance.LegendDisplayMode = ChartSeriesLegendDisplayMode.[Nothing]
            Chart.Series(0).Appearance.ShowLabelConnectors = False
            Chart.Series(0).Appearance.ShowLabels = False
        End If

    End Sub

    Public Overrides Sub AddChartSeries(series As ChartSeries, YColumnName As String)
        MyBase.AddChartSeries(series, YColumnName)
        _YColumnName = YColumnName
    End Sub

    Public Overrides Function CreateChartSeries(ByVal SeriesName As String) As Telerik.Charting.ChartSeries
        Return Chart.CreateSeries(SeriesName, Color.Aqua, Color.Aqua, Telerik.Charting.ChartSeriesType.Pie)
    End Function

    Public Overrides Sub SetSeriesDataLabelAngle(series As ChartSeries)
        ' Zero rotation keeps pie labels horizontal.
        CType(series.Appearance.LabelAppearance, StyleLabel).RotationAngle = 0
    End Sub

    Public Overrides Sub SetXAxisDataLabelsColumn(XColumnName As String)
        MyBase.SetXAxisDataLabelsColumn(XColumnName)
        Chart.DataManager.LabelsColumn = XColumnName
        Chart.IntelligentLabelsEnabled = True
        _XColumnName = XColumnName
    End Sub

End Class
