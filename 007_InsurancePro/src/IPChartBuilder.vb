' Builds and styles a Telerik RadChart for subclasses, which supply series creation and the
' default Y label. CreateNewRadChart must run first, because every other member reads _Chart and
' fails while it is Nothing. Callers then apply SetUIProperties, the title, the X label column and
' the data source, and add series through AddChartSeries. Each time the chart raises Layout,
' OnChartLayout recomputes how many X labels to skip from the plot width and XDataPointCount, then
' rebinds the data.
Imports Telerik.Charting
Imports Telerik.Charting.Styles
Imports Telerik.WinControls.UI

Public MustInherit Class IPChartBuilder

	''' <summary>
	''' Stays Nothing until CreateNewRadChart or the Chart setter assigns it. Only CreateNewRadChart
	''' attaches the Layout handler, so a chart assigned through the setter never gets its label
	''' step recalculated.
	''' </summary>
	Private _Chart As RadChart
	''' <summary>
	''' Read by SetXAxisLabelStep on every layout, so set it before the chart is laid out. With a
	''' value of zero the label step falls back to 1.
	''' </summary>
	Private _XDataPointCount As Integer

	Public MustOverride Sub SetDefaultYAxisLabelValue(ByVal type As String, ByVal XAxisDataPointCount As Integer)
	Public MustOverride Function CreateChartSeries(ByVal SeriesName As String) As ChartSeries

	Public Property Chart() As RadChart
		Get
			Return _Chart
		End Get
		Set(ByVal value As RadChart)
			_Chart = value
		End Set
	End Property

	Public Property XDataPointCount() As Integer
		Get
			Return _XDataPointCount
		End Get
		Set(ByVal value As Integer)
			_XDataPointCount = value
		End Set
	End Property

	Public Overridable Sub CreateNewRadChart()
		_Chart = New RadChart()
		AddHandler _Chart.Layout, AddressOf OnChartLayout
	End Sub

	''' <summary>
	''' Requires Chart to be set. The three gradient stops are appended to the series' own gradient
	''' collection. "#Y{C2}" labels each point with its Y value in two-decimal currency format.
	''' </summary>
	Public Overridable Sub AddChartSeries(ByVal series As ChartSeries, ByVal YColumnName As String)
		Dim gradientTop As New GradientElement(Color.FromArgb(213, 247, 255), 0)
		Dim gradientMiddle As New GradientElement(Color.FromArgb(193, 239, 252), 0.5F)
		Dim gradientBottom As New GradientElement(Color.FromArgb(157, 217, 238), 1)

		series.Appearance.Border.Color = Color.Empty
		series.Appearance.FillStyle.FillSettings.ComplexGradient.AddRange(New GradientElement() {gradientTop, gradientMiddle, gradientBottom})
		series.Appearance.FillStyle.FillSettings.GradientMode = GradientFillStyle.Vertical
		series.Appearance.FillStyle.MainColor = Color.FromArgb(186, 207, 141)
		series.Appearance.FillStyle.SecondColor = Color.FromArgb(146, 176, 83)
		series.Appearance.TextAppearance.TextProperties.Color = Color.FromArgb(89, 89, 89)
		' Overridable hook, so a subclass can change the label rotation without copying the rest
		' of this styling.
		SetSeriesDataLabelAngle(series)
		series.DataYColumn = YColumnName
		series.DefaultLabelValue = "#Y{C2}"
		Chart.Series.Add(series)
	End Sub

	''' <summary>
	''' X labels are rotated -90 degrees, so each label takes up its font height along the axis. For
	''' example, a 300-pixel plot with a 13-pixel font gives ceil(300/13) = 24 labels. With 100
	''' points the step is ceil(100/24) = 5, so every fifth label shows. When the width is not yet
	''' known, the fallback assumes 30 labels: 100 points gives a step of ceil(100/30) = 4. The step
	''' never drops below 1.
	''' </summary>
	Protected Overridable Sub SetXAxisLabelStep()
		Dim plotWidth As Integer = CInt(_Chart.PlotArea.Appearance.Dimensions.Width.Value)
		If plotWidth > 0 Then
			Dim labelHeight As Integer = _Chart.PlotArea.XAxis.Appearance.TextAppearance.TextProperties.Font.Height
			Dim labelSpacing As Integer = 0
			Dim labelSize As Integer = labelHeight + labelSpacing
			Dim maxLabels As Integer = CInt(Math.Ceiling(plotWidth / labelSize))
			_Chart.PlotArea.XAxis.LabelStep = CInt(Math.Max(Math.Ceiling(XDataPointCount / maxLabels), 1))
		Else
			_Chart.PlotArea.XAxis.LabelStep = CInt(Math.Max(Math.Ceiling(XDataPointCount / 30), 1))
		End If
		' Rebinds after the step changes, so the axis is rebuilt with the new spacing.
		_Chart.DataBind()
	End Sub

	Public Overridable Sub SetSeriesDataLabelAngle(ByVal series As ChartSeries)
		series.Appearance.LabelAppearance.RotationAngle = -90
	End Sub

	Protected Overridable Sub OnChartLayout(ByVal sender As Object, ByVal e As LayoutEventArgs)
		SetXAxisLabelStep()
	End Sub

	''' <summary>
	''' Builds a custom palette of 28 fixed colours and the chart's look. The Y axis gets a maximum
	''' of 100 with a step of 10. ComplexGradient.AddRange appends, so calling this twice on the
	''' same chart adds the background stops again.
	''' </summary>
	Public Overridable Sub SetUIProperties()
		Dim chartPalette As New Palette("MyPalette")
		Dim backgroundTop As New GradientElement(Color.FromArgb(243, 253, 255), 0)
		Dim backgroundMiddle As New GradientElement(Color.White, 0.5F)
		Dim backgroundBottom As New GradientElement(Color.FromArgb(243, 253, 255), 1)
		Dim seriesColors As Color() = {Color.Red, Color.Green, Color.Blue, Color.Yellow, Color.Purple, Color.YellowGreen, Color.Violet, Color.Aqua, Color.Orange, Color.OrangeRed, Color.PaleGreen, Color.Turquoise, Color.Maroon, Color.Orchid, Color.Beige, Color.Bisque, Color.CadetBlue, Color.DarkCyan, Color.Magenta, Color.DarkOliveGreen, Color.DeepPink, Color.DeepSkyBlue, Color.Pink, Color.Plum, Color.Lavender, Color.Teal, Color.SteelBlue, Color.SkyBlue}
		Dim paletteEntry As PaletteItem

		For Each seriesColor As Color In seriesColors
			paletteEntry = New PaletteItem(seriesColor, seriesColor)
			chartPalette.Items.Add(paletteEntry)
		Next

		_Chart.Dock = DockStyle.Fill
		_Chart.ChartTitle.Visible = False
		_Chart.PlotArea.EmptySeriesMessage.TextBlock.Text = "No data found matching specified criteria"
		_Chart.Appearance.Border.Color = Color.FromArgb(212, 221, 222)
		_Chart.Appearance.FillStyle.FillSettings.ComplexGradient.AddRange(New GradientElement() {backgroundTop, backgroundMiddle, backgroundBottom})
		_Chart.Appearance.FillStyle.FillType = FillType.ComplexGradient
		_Chart.PlotArea.Appearance.FillStyle.MainColor = Color.Transparent
		_Chart.PlotArea.Appearance.FillStyle.SecondColor = Color.Transparent
		_Chart.PlotArea.Appearance.Border.Width = 0
		_Chart.PlotArea.XAxis.Appearance.Color = Color.FromArgb(134, 134, 134)
		_Chart.PlotArea.XAxis.Appearance.MajorGridLines.Color = Color.FromArgb(196, 196, 196)
		_Chart.PlotArea.XAxis.Appearance.MajorGridLines.Width = 0
		_Chart.PlotArea.XAxis.Appearance.MajorTick.Color = Color.FromArgb(134, 134, 134)
		_Chart.PlotArea.XAxis.Appearance.TextAppearance.TextProperties.Color = Color.FromArgb(89, 89, 89)
		_Chart.PlotArea.XAxis.AxisLabel.TextBlock.Appearance.TextProperties.Color = Color.FromArgb(51, 51, 51)
		' X numbering starts at 1, not 0.
		_Chart.PlotArea.XAxis.MinValue = 1
		_Chart.PlotArea.YAxis.Appearance.Color = Color.FromArgb(134, 134, 134)
		_Chart.PlotArea.YAxis.Appearance.MajorGridLines.Color = Color.FromArgb(196, 196, 196)
		_Chart.PlotArea.YAxis.Appearance.MajorTick.Color = Color.FromArgb(196, 196, 196)
		_Chart.PlotArea.YAxis.Appearance.MinorGridLines.Color = Color.FromArgb(196, 196, 196)
		_Chart.PlotArea.YAxis.Appearance.MinorGridLines.Width = 0
		_Chart.PlotArea.YAxis.Appearance.MinorTick.Color = Color.FromArgb(196, 196, 196)
		_Chart.PlotArea.YAxis.Appearance.TextAppearance.TextProperties.Color = Color.FromArgb(89, 89, 89)
		_Chart.PlotArea.YAxis.AxisLabel.TextBlock.Appearance.TextProperties.Color = Color.FromArgb(220, 158, 119)
		_Chart.PlotArea.YAxis.MaxValue = 100
		_Chart.PlotArea.YAxis.Step = 10
		_Chart.CustomPalettes.Add(chartPalette)
		' This 8-point font's height is the label size that SetXAxisLabelStep divides the plot
		' width by.
		_Chart.PlotArea.XAxis.Appearance.TextAppearance.TextProperties.Font = New Font("Ariel", 8)
		' The vertical rotation is why SetXAxisLabelStep measures labels by font height instead of
		' text width.
		_Chart.PlotArea.XAxis.Appearance.LabelAppearance.RotationAngle = -90
		_Chart.PlotArea.XAxis.Appearance.LabelAppearance.Position.AlignedPosition = AlignedPositions.Top
		_Chart.AutoLayout = True
		_Chart.AutoSize = True
	End Sub

	''' <summary>
	''' Only stores the source. Binding happens when SetXAxisLabelStep calls DataBind during layout.
	''' </summary>
	Public Sub SetDataSource(ByVal d As Object)
		_Chart.DataManager.DataSource = d
	End Sub

	Public Overridable Sub SetTitle(ByVal title As String)
		' A Nothing or empty title hides the title bar instead of showing an empty one.
		If Not IsDBNull(title) AndAlso Not String.IsNullOrEmpty(title) Then
			_Chart.ChartTitle.TextBlock.Text = title
			_Chart.ChartTitle.TextBlock.Appearance.TextProperties.Color = Color.Black
			_Chart.ChartTitle.Appearance.FillStyle.MainColor = Color.Transparent
			_Chart.ChartTitle.TextBlock.Appearance.AutoTextWrap = AutoTextWrap.[True]
			_Chart.ChartTitle.Visible = True
		Else
			_Chart.ChartTitle.Visible = False
		End If
	End Sub

	Public Overridable Sub SetXAxisDataLabelsColumn(ByVal XColumnName As String)
		' Names the data column whose values label the X axis points.
		_Chart.PlotArea.XAxis.DataLabelsColumn = XColumnName
	End Sub

	Public Enum ChartType As Integer
		Bar = 0
		Line = 1
		Pie = 2
	End Enum

End Class
