// Stand-in for Telerik RadChart for WinForms (about 2009) as 007_InsurancePro's chart builders (IP*ChartBuilder*.vb) use
// it: series, plot area and axes, title, palettes, data binding and the appearance ("Style*") holders. Mono's
// System.Windows.Forms.DataVisualization throws NotImplementedException when a chart is built, so RadChart draws its bar,
// line and pie charts itself with GDI+.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Globalization;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Telerik.Charting;
using Telerik.Charting.Styles;

namespace Telerik.Charting.Styles
{
    public enum FillType { Gradient, ComplexGradient }
    public enum GradientFillStyle { Vertical }
    public enum AlignedPositions { None, Top }
    public enum AutoTextWrap { Auto, True }

    public class GradientElement
    {
        public GradientElement(Color color, float position)
        {
            Color = color;
            Position = position;
        }

        public Color Color { get; set; }
        public float Position { get; set; }
    }

    public class GradientElementCollection : Collection<GradientElement>
    {
        public void AddRange(params GradientElement[] elements)
        {
            foreach (var e in elements) Add(e);
        }
    }

    public class FillSettings
    {
        public GradientElementCollection ComplexGradient { get; } = new GradientElementCollection();
        /// <summary>The program sets only Vertical, the way every gradient here runs.</summary>
        public GradientFillStyle GradientMode { get; set; }
    }

    public class StyleFill
    {
        public Color MainColor { get; set; } = Color.Empty;
        public Color SecondColor { get; set; } = Color.Empty;
        public FillType FillType { get; set; } = FillType.Gradient;
        public FillSettings FillSettings { get; } = new FillSettings();

        /// <summary>The brush this fill paints a rectangle with, or null when it paints nothing.</summary>
        internal Brush CreateBrush(RectangleF r, Color fallback)
        {
            if (r.Width <= 0 || r.Height <= 0) return null;
            var stops = FillSettings.ComplexGradient.OrderBy(g => g.Position).ToList();
            var mode = LinearGradientMode.Vertical;
            if ((FillType == FillType.ComplexGradient || MainColor.IsEmpty) && stops.Count >= 2)
            {
                var brush = new LinearGradientBrush(r, stops[0].Color, stops[stops.Count - 1].Color, mode);
                var blend = new ColorBlend
                {
                    Colors = stops.Select(s => s.Color).ToArray(),
                    Positions = stops.Select(s => Math.Min(1f, Math.Max(0f, s.Position))).ToArray()
                };
                blend.Positions[0] = 0f;
                blend.Positions[blend.Positions.Length - 1] = 1f;
                brush.InterpolationColors = blend;
                return brush;
            }
            Color main = MainColor.IsEmpty ? fallback : MainColor;
            if (main.IsEmpty || main.A == 0) return null;
            if (FillType == FillType.Gradient && !SecondColor.IsEmpty && SecondColor != main)
                return new LinearGradientBrush(r, main, SecondColor, mode);
            return new SolidBrush(main);
        }
    }

    public class StyleBorder
    {
        public Color Color { get; set; } = Color.Empty;
        public float Width { get; set; } = 1;
    }

    public class StyleTextProperties
    {
        public Color Color { get; set; } = Color.Black;
        public Font Font { get; set; } = new Font(FontFamily.GenericSansSerif, 8f);
    }

    public class StyleTextBlock
    {
        public StyleTextProperties TextProperties { get; } = new StyleTextProperties();
        public AutoTextWrap AutoTextWrap { get; set; }
    }

    public class StylePosition
    {
        public AlignedPositions AlignedPosition { get; set; }
    }

    public class StyleLabel
    {
        public float RotationAngle { get; set; }
        public StylePosition Position { get; } = new StylePosition();
    }

    public class StyleSeriesItemLabel : StyleLabel
    {
    }

    public class StyleAxisLabel : StyleLabel
    {
    }

    public class StyleGridLines
    {
        public Color Color { get; set; } = Color.LightGray;
        public float Width { get; set; } = 1;
    }

    public class StyleTicks
    {
        public Color Color { get; set; } = Color.Gray;
    }

    public class StyleAxis
    {
        public Color Color { get; set; } = Color.Gray;
        public StyleAxisLabel LabelAppearance { get; } = new StyleAxisLabel();
        public StyleGridLines MajorGridLines { get; } = new StyleGridLines();
        public StyleGridLines MinorGridLines { get; } = new StyleGridLines { Width = 0 };
        public StyleTicks MajorTick { get; } = new StyleTicks();
        public StyleTicks MinorTick { get; } = new StyleTicks();
        public StyleTextBlock TextAppearance { get; } = new StyleTextBlock();
    }

    /// <summary>A length in pixels.</summary>
    public class Unit
    {
        public Unit(double value) { Value = value; }
        public double Value { get; internal set; }
    }

    public class StyleDimensions
    {
        public Unit Width { get; } = new Unit(0);
    }

    public class StyleChart
    {
        public StyleBorder Border { get; } = new StyleBorder();
        public StyleFill FillStyle { get; } = new StyleFill { MainColor = Color.White };
    }

    public class StylePlotArea
    {
        public StyleBorder Border { get; } = new StyleBorder { Color = Color.Gray };
        public StyleFill FillStyle { get; } = new StyleFill();
        public StyleDimensions Dimensions { get; } = new StyleDimensions();
    }

    public class StyleChartTitle
    {
        public StyleFill FillStyle { get; } = new StyleFill();
    }

    public class StyleSeries
    {
        public StyleBorder Border { get; } = new StyleBorder();
        public StyleFill FillStyle { get; } = new StyleFill();
        public StyleTextBlock TextAppearance { get; } = new StyleTextBlock();
        public StyleSeriesItemLabel LabelAppearance { get; } = new StyleSeriesItemLabel();
        public ChartSeriesLegendDisplayMode LegendDisplayMode { get; set; } = ChartSeriesLegendDisplayMode.SeriesName;
        public bool ShowLabels { get; set; } = true;
        public bool ShowLabelConnectors { get; set; }
    }
}

namespace Telerik.Charting
{
    public enum ChartSeriesType { Bar, Line, Pie }
    public enum ChartSeriesLegendDisplayMode { Nothing, SeriesName }

    public class ChartTextBlock
    {
        public string Text { get; set; } = string.Empty;
        public StyleTextBlock Appearance { get; } = new StyleTextBlock();
    }

    public class ChartBaseLabel
    {
        public ChartTextBlock TextBlock { get; } = new ChartTextBlock();
    }

    public class ChartSeriesItemLabel : ChartBaseLabel
    {
    }

    public class ChartAxisLabel : ChartBaseLabel
    {
    }

    public class ChartEmptySeriesMessage : ChartBaseLabel
    {
    }

    public class ChartTitle : ChartBaseLabel
    {
        public StyleChartTitle Appearance { get; } = new StyleChartTitle();
        public bool Visible { get; set; } = true;
    }

    public class ChartSeriesItem
    {
        public string Name { get; set; }
        internal double YValue { get; set; }
        internal string XLabel { get; set; }
        public ChartSeriesItemLabel Label { get; } = new ChartSeriesItemLabel();
        internal ChartSeries Parent { get; set; }
    }

    public class ChartSeries
    {
        public ChartSeries(string name, ChartSeriesType type)
        {
            Name = name;
            Type = type;
        }

        public string Name { get; set; }
        public ChartSeriesType Type { get; set; }
        public string DataYColumn { get; set; }

        /// <summary>The label pattern: #Y is the value (#Y{C2} formatted), #% the share of the total, #X the category.</summary>
        public string DefaultLabelValue { get; set; } = "#Y";

        public StyleSeries Appearance { get; } = new StyleSeries();
        internal List<ChartSeriesItem> Items { get; } = new List<ChartSeriesItem>();
    }

    public class ChartSeriesCollection : Collection<ChartSeries>
    {
    }

    public class PaletteItem
    {
        /// <summary>The charts draw each item in its main colour; the second colour is not shown.</summary>
        public PaletteItem(Color mainColor, Color secondColor) { MainColor = mainColor; }

        public Color MainColor { get; }
    }

    public class PaletteItemsCollection : Collection<PaletteItem>
    {
    }

    public class Palette
    {
        /// <summary>The charts take the first palette with items; its name is not shown.</summary>
        public Palette(string name) { }
        public PaletteItemsCollection Items { get; } = new PaletteItemsCollection();
    }

    public class PaletteCollection : Collection<Palette>
    {
    }

    public class ChartAxis
    {
        public ChartAxisLabel AxisLabel { get; } = new ChartAxisLabel();
        public StyleAxis Appearance { get; } = new StyleAxis();
        public double MinValue { get; set; }
        public double MaxValue { get; set; }
        public double Step { get; set; }
        internal bool AutoScale { get; set; } = true;
    }

    public class ChartXAxis : ChartAxis
    {
        public string DataLabelsColumn { get; set; }

        /// <summary>Every LabelStep-th category gets its label.</summary>
        public int LabelStep { get; set; } = 1;
    }

    public class ChartYAxis : ChartAxis
    {
    }

    public class ChartPlotArea
    {
        public StylePlotArea Appearance { get; } = new StylePlotArea();
        public ChartEmptySeriesMessage EmptySeriesMessage { get; } = new ChartEmptySeriesMessage();
        public ChartXAxis XAxis { get; } = new ChartXAxis();
        public ChartYAxis YAxis { get; } = new ChartYAxis();
    }

    public class DataManager
    {
        public object DataSource { get; set; }
        public string LabelsColumn { get; set; }
    }
}

namespace Telerik.WinControls.UI
{
    public class ChartItemDataBoundEventArgs : EventArgs
    {
        public ChartItemDataBoundEventArgs(object dataItem, ChartSeriesItem seriesItem)
        {
            DataItem = dataItem;
            SeriesItem = seriesItem;
        }

        /// <summary>The bound record (a DataRowView for a DataTable source).</summary>
        public object DataItem { get; }
        public ChartSeriesItem SeriesItem { get; }
    }

    public delegate void ChartItemDataBoundEventHandler(object sender, ChartItemDataBoundEventArgs e);

    /// <summary>A bar, line or pie chart of a data source's columns, drawn with GDI+.</summary>
    public class RadChart : Control
    {
        private static readonly Color[] DefaultColors =
        {
            Color.SteelBlue, Color.OrangeRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.Teal,
            Color.IndianRed, Color.OliveDrab, Color.DarkCyan, Color.Peru
        };

        private object boundSource;
        private readonly List<string> categories = new List<string>();

        public RadChart()
        {
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.UserPaint, true);
            BackColor = Color.White;
            Size = new Size(400, 300);
        }

        public StyleChart Appearance { get; } = new StyleChart();
        public ChartTitle ChartTitle { get; } = new ChartTitle();
        public ChartPlotArea PlotArea { get; } = new ChartPlotArea();
        public ChartSeriesCollection Series { get; } = new ChartSeriesCollection();
        public PaletteCollection CustomPalettes { get; } = new PaletteCollection();
        public DataManager DataManager { get; } = new DataManager();
        public bool AutoLayout { get; set; }
        public bool IntelligentLabelsEnabled { get; set; }

        public event ChartItemDataBoundEventHandler ItemDataBound;

        /// <summary>Makes a series of the given kind and colours; the caller adds it to Series.</summary>
        public ChartSeries CreateSeries(string name, Color mainColor, Color secondColor, ChartSeriesType type)
        {
            var series = new ChartSeries(name, type);
            series.Appearance.FillStyle.MainColor = mainColor;
            series.Appearance.FillStyle.SecondColor = secondColor;
            return series;
        }

        /// <summary>Reads the DataManager's source: one item per record for each series, raising ItemDataBound for each.</summary>
        public void DataBind()
        {
            boundSource = DataManager.DataSource;
            categories.Clear();
            foreach (var s in Series) s.Items.Clear();
            IList list = ResolveList(DataManager.DataSource);
            if (list != null)
            {
                string labels = !string.IsNullOrEmpty(PlotArea.XAxis.DataLabelsColumn) ? PlotArea.XAxis.DataLabelsColumn : DataManager.LabelsColumn;
                foreach (object record in list)
                {
                    string category = string.IsNullOrEmpty(labels) ? (categories.Count + 1).ToString(CultureInfo.CurrentCulture) : Convert.ToString(Field(record, labels));
                    categories.Add(category);
                    foreach (var s in Series)
                    {
                        double y = 0;
                        object v = string.IsNullOrEmpty(s.DataYColumn) ? null : Field(record, s.DataYColumn);
                        if (v != null && !(v is DBNull))
                            double.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture), NumberStyles.Any, CultureInfo.InvariantCulture, out y);
                        var item = new ChartSeriesItem { Parent = s, YValue = y, XLabel = category, Name = category };
                        item.Label.TextBlock.Text = s.DefaultLabelValue;
                        s.Items.Add(item);
                        ItemDataBound?.Invoke(this, new ChartItemDataBoundEventArgs(record, item));
                    }
                }
            }
            Invalidate();
        }

        private static IList ResolveList(object source)
        {
            if (source is DataSet ds) source = ds.Tables.Count > 0 ? ds.Tables[0] : null;
            if (source is IListSource ls) return ls.GetList();
            if (source is IList l) return l;
            if (source is IEnumerable e) return e.Cast<object>().ToList();
            return null;
        }

        private static object Field(object record, string name)
        {
            if (record is DataRowView drv) return drv.Row.Table.Columns.Contains(name) ? drv[name] : null;
            if (record is DataRow dr) return dr.Table.Columns.Contains(name) ? dr[name] : null;
            return TypeDescriptor.GetProperties(record).Find(name, true)?.GetValue(record);
        }

        private static readonly Regex Token = new Regex(@"#(Y|%|X|ITEM|SERIES)(\{([^}]*)\})?", RegexOptions.IgnoreCase);

        /// <summary>Fills the label pattern of one item.</summary>
        internal static string FormatLabel(string pattern, ChartSeriesItem item, double total)
        {
            if (string.IsNullOrEmpty(pattern)) return string.Empty;
            return Token.Replace(pattern, m =>
            {
                string format = m.Groups[3].Success ? m.Groups[3].Value : null;
                switch (m.Groups[1].Value.ToUpperInvariant())
                {
                    case "Y": return format == null ? item.YValue.ToString(CultureInfo.CurrentCulture) : item.YValue.ToString(format, CultureInfo.CurrentCulture);
                    case "%":
                        double share = total == 0 ? 0 : item.YValue / total;
                        return format == null ? (share * 100).ToString("0.##", CultureInfo.CurrentCulture) + "%" : share.ToString(format, CultureInfo.CurrentCulture);
                    case "X": return item.XLabel ?? string.Empty;
                    case "ITEM": return item.Name ?? string.Empty;
                    default: return item.Parent?.Name ?? string.Empty;
                }
            });
        }

        private Color PaletteColor(int index)
        {
            var palette = CustomPalettes.FirstOrDefault(p => p.Items.Count > 0);
            if (palette != null) return palette.Items[index % palette.Items.Count].MainColor;
            return DefaultColors[index % DefaultColors.Length];
        }

        // ---- drawing ----

        protected override void OnPaint(PaintEventArgs e)
        {
            if (boundSource != DataManager.DataSource && DataManager.DataSource != null) DataBind();
            var g = e.Graphics;
            g.SmoothingMode = SmoothingMode.AntiAlias;
            var bounds = new RectangleF(0, 0, Width - 1, Height - 1);
            using (var b = Appearance.FillStyle.CreateBrush(bounds, BackColor)) if (b != null) g.FillRectangle(b, bounds);
            if (!Appearance.Border.Color.IsEmpty)
                using (var p = new Pen(Appearance.Border.Color)) g.DrawRectangle(p, 0, 0, Width - 1, Height - 1);

            var area = new RectangleF(8, 8, Width - 16, Height - 16);
            if (ChartTitle.Visible && !string.IsNullOrEmpty(ChartTitle.TextBlock.Text))
            {
                var tp = ChartTitle.TextBlock.Appearance.TextProperties;
                using (var font = new Font(tp.Font.FontFamily, tp.Font.Size + 3, FontStyle.Bold))
                {
                    var size = g.MeasureString(ChartTitle.TextBlock.Text, font, (int)area.Width);
                    using (var brush = new SolidBrush(tp.Color))
                    using (var sf = new StringFormat { Alignment = StringAlignment.Center })
                        g.DrawString(ChartTitle.TextBlock.Text, font, brush, new RectangleF(area.X, area.Y, area.Width, size.Height), sf);
                    area = new RectangleF(area.X, area.Y + size.Height + 4, area.Width, area.Height - size.Height - 4);
                }
            }

            PlotArea.Appearance.Dimensions.Width.Value = area.Width;
            var series = Series.Where(s => s.Items.Count > 0).ToList();
            if (series.Count == 0 || area.Width < 20 || area.Height < 20)
            {
                DrawEmptyMessage(g, area);
                return;
            }
            if (series[0].Type == ChartSeriesType.Pie) DrawPie(g, area, series[0]);
            else DrawBarsAndLines(g, area, series);
        }

        private void DrawEmptyMessage(Graphics g, RectangleF area)
        {
            string text = PlotArea.EmptySeriesMessage.TextBlock.Text;
            if (string.IsNullOrEmpty(text)) return;
            using (var sf = new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center })
            using (var brush = new SolidBrush(PlotArea.EmptySeriesMessage.TextBlock.Appearance.TextProperties.Color))
                g.DrawString(text, Font, brush, area, sf);
        }

        private void DrawPie(Graphics g, RectangleF area, ChartSeries s)
        {
            double total = s.Items.Sum(i => Math.Max(0, i.YValue));
            bool legend = s.Appearance.LegendDisplayMode != ChartSeriesLegendDisplayMode.Nothing;
            float legendWidth = legend ? Math.Min(area.Width / 3, 220) : 0;
            var pieArea = new RectangleF(area.X, area.Y, area.Width - legendWidth, area.Height);
            float d = Math.Min(pieArea.Width, pieArea.Height) * (s.Appearance.ShowLabels ? 0.7f : 0.9f);
            var pie = new RectangleF(pieArea.X + (pieArea.Width - d) / 2, pieArea.Y + (pieArea.Height - d) / 2, d, d);
            var font = s.Appearance.TextAppearance.TextProperties.Font;
            using (var textBrush = new SolidBrush(s.Appearance.TextAppearance.TextProperties.Color))
            {
                float start = -90;
                for (int i = 0; i < s.Items.Count; i++)
                {
                    var item = s.Items[i];
                    if (item.YValue <= 0 || total <= 0) continue;
                    float sweep = (float)(item.YValue / total * 360);
                    using (var brush = new SolidBrush(PaletteColor(i))) g.FillPie(brush, pie.X, pie.Y, pie.Width, pie.Height, start, sweep);
                    using (var pen = new Pen(Color.White)) g.DrawPie(pen, pie.X, pie.Y, pie.Width, pie.Height, start, sweep);
                    string label = FormatLabel(item.Label.TextBlock.Text, item, total);
                    if (s.Appearance.ShowLabels && !string.IsNullOrEmpty(label))
                    {
                        double mid = (start + sweep / 2) * Math.PI / 180;
                        float r = d / 2, cx = pie.X + r, cy = pie.Y + r;
                        var edge = new PointF(cx + (float)(Math.Cos(mid) * r), cy + (float)(Math.Sin(mid) * r));
                        var at = new PointF(cx + (float)(Math.Cos(mid) * (r + 14)), cy + (float)(Math.Sin(mid) * (r + 14)));
                        if (s.Appearance.ShowLabelConnectors)
                            using (var pen = new Pen(Color.Gray)) g.DrawLine(pen, edge, at);
                        var size = g.MeasureString(label, font);
                        float x = Math.Cos(mid) >= 0 ? Math.Min(at.X, area.Right - legendWidth - size.Width) : Math.Max(area.X, at.X - size.Width);
                        g.DrawString(label, font, textBrush, x, at.Y - size.Height / 2);
                    }
                    start += sweep;
                }
                if (legend)
                {
                    float y = area.Y + 4, x = area.Right - legendWidth + 4;
                    for (int i = 0; i < s.Items.Count && y < area.Bottom - 10; i++)
                    {
                        using (var brush = new SolidBrush(PaletteColor(i))) g.FillRectangle(brush, x, y + 2, 10, 10);
                        g.DrawString(s.Items[i].Name ?? string.Empty, font, textBrush, new RectangleF(x + 14, y, legendWidth - 20, font.Height + 2));
                        y += font.Height + 4;
                    }
                }
            }
        }

        private static double NiceStep(double range)
        {
            if (range <= 0) return 1;
            double raw = range / 8, mag = Math.Pow(10, Math.Floor(Math.Log10(raw)));
            double n = raw / mag;
            return (n <= 1 ? 1 : n <= 2 ? 2 : n <= 5 ? 5 : 10) * mag;
        }

        private void DrawBarsAndLines(Graphics g, RectangleF area, List<ChartSeries> series)
        {
            var x = PlotArea.XAxis;
            var y = PlotArea.YAxis;
            int count = series.Max(s => s.Items.Count);
            double max = series.SelectMany(s => s.Items).Max(i => i.YValue);
            double min = Math.Min(0, series.SelectMany(s => s.Items).Min(i => i.YValue));
            double step;
            if (y.AutoScale || y.MaxValue <= min)
            {
                step = NiceStep(max - min);
                max = Math.Ceiling(max / step) * step;
                if (max <= min) max = min + step;
                min = Math.Floor(min / step) * step;
            }
            else
            {
                max = y.MaxValue;
                step = y.Step > 0 ? y.Step : NiceStep(max - min);
            }

            var xFont = x.Appearance.TextAppearance.TextProperties.Font;
            var yFont = y.Appearance.TextAppearance.TextProperties.Font;
            bool vertical = Math.Abs(Math.Abs(x.Appearance.LabelAppearance.RotationAngle) - 90) < 1;
            float xLabelSpace = categories.Count == 0 ? 0 :
                vertical ? categories.Max(c => g.MeasureString(c, xFont).Width) + 4 : xFont.Height + 6;
            xLabelSpace = Math.Min(xLabelSpace, area.Height / 3);
            float yLabelWidth = Math.Max(g.MeasureString(max.ToString("N0"), yFont).Width, g.MeasureString(min.ToString("N0"), yFont).Width) + 6;
            // Room above the highest bar for its value label.
            float labelRoom = 4;
            foreach (var s in series.Where(s => s.Appearance.ShowLabels))
            {
                var font = s.Appearance.TextAppearance.TextProperties.Font;
                double total = s.Items.Sum(i => i.YValue);
                foreach (var item in s.Items)
                {
                    var size = g.MeasureString(FormatLabel(item.Label.TextBlock.Text, item, total), font);
                    float need = Math.Abs(s.Appearance.LabelAppearance.RotationAngle) > 1 ? size.Width + 4 : size.Height + 4;
                    labelRoom = Math.Max(labelRoom, need);
                }
            }
            labelRoom = Math.Min(labelRoom, area.Height / 4);
            var plot = new RectangleF(area.X + yLabelWidth, area.Y + labelRoom, area.Width - yLabelWidth - 4, area.Height - xLabelSpace - 4 - labelRoom);
            if (plot.Width < 10 || plot.Height < 10) return;
            PlotArea.Appearance.Dimensions.Width.Value = plot.Width;

            using (var b = PlotArea.Appearance.FillStyle.CreateBrush(plot, Color.Empty)) if (b != null) g.FillRectangle(b, plot);
            Func<double, float> toY = v => plot.Bottom - (float)((v - min) / (max - min) * plot.Height);

            using (var gridPen = new Pen(y.Appearance.MajorGridLines.Color, Math.Max(1, y.Appearance.MajorGridLines.Width)))
            using (var yBrush = new SolidBrush(y.Appearance.TextAppearance.TextProperties.Color))
            using (var sf = new StringFormat { Alignment = StringAlignment.Far, LineAlignment = StringAlignment.Center })
                for (double v = min; v <= max + step / 1000; v += step)
                {
                    float py = toY(v);
                    g.DrawLine(gridPen, plot.Left, py, plot.Right, py);
                    g.DrawString(v.ToString("N0"), yFont, yBrush, new RectangleF(area.X, py - yFont.Height, yLabelWidth - 3, yFont.Height * 2), sf);
                }
            using (var axisPen = new Pen(x.Appearance.Color))
            {
                g.DrawLine(axisPen, plot.Left, plot.Bottom, plot.Right, plot.Bottom);
                g.DrawLine(axisPen, plot.Left, plot.Top, plot.Left, plot.Bottom);
            }

            float slot = plot.Width / Math.Max(1, count);
            int labelStep = Math.Max(1, x.LabelStep);
            using (var xBrush = new SolidBrush(x.Appearance.TextAppearance.TextProperties.Color))
                for (int i = 0; i < categories.Count && i < count; i += labelStep)
                {
                    float cx = plot.Left + slot * (i + 0.5f);
                    if (vertical)
                    {
                        var state = g.Save();
                        g.TranslateTransform(cx, plot.Bottom + 3);
                        g.RotateTransform(-90);
                        var size = g.MeasureString(categories[i], xFont);
                        g.DrawString(categories[i], xFont, xBrush, -size.Width, -size.Height / 2);
                        g.Restore(state);
                    }
                    else
                    {
                        var size = g.MeasureString(categories[i], xFont);
                        g.DrawString(categories[i], xFont, xBrush, cx - size.Width / 2, plot.Bottom + 3);
                    }
                }

            var bars = series.Where(s => s.Type != ChartSeriesType.Line).ToList();
            float barWidth = bars.Count == 0 ? 0 : slot * 0.7f / bars.Count;
            for (int si = 0; si < series.Count; si++)
            {
                var s = series[si];
                double total = s.Items.Sum(i => i.YValue);
                var font = s.Appearance.TextAppearance.TextProperties.Font;
                using (var textBrush = new SolidBrush(s.Appearance.TextAppearance.TextProperties.Color))
                {
                    if (s.Type == ChartSeriesType.Line)
                    {
                        var points = s.Items.Select((it, i) => new PointF(plot.Left + slot * (i + 0.5f), toY(it.YValue))).ToArray();
                        Color c = s.Appearance.FillStyle.MainColor.IsEmpty ? PaletteColor(si) : s.Appearance.FillStyle.MainColor;
                        using (var pen = new Pen(c, 2))
                            if (points.Length > 1) g.DrawLines(pen, points);
                        using (var brush = new SolidBrush(c))
                            foreach (var p in points) g.FillEllipse(brush, p.X - 3, p.Y - 3, 6, 6);
                        if (s.Appearance.ShowLabels)
                            for (int i = 0; i < points.Length; i++)
                                DrawValueLabel(g, s, s.Items[i], total, font, textBrush, points[i].X, points[i].Y - 4);
                    }
                    else
                    {
                        int bi = bars.IndexOf(s);
                        for (int i = 0; i < s.Items.Count; i++)
                        {
                            var item = s.Items[i];
                            float left = plot.Left + slot * i + slot * 0.15f + barWidth * bi;
                            float top = toY(Math.Max(item.YValue, 0)), bottom = toY(Math.Min(item.YValue, 0));
                            var r = new RectangleF(left, top, Math.Max(1, barWidth - 1), Math.Max(1, bottom - top));
                            using (var brush = s.Appearance.FillStyle.CreateBrush(r, PaletteColor(si)) ?? new SolidBrush(PaletteColor(si)))
                                g.FillRectangle(brush, r);
                            if (!s.Appearance.Border.Color.IsEmpty)
                                using (var pen = new Pen(s.Appearance.Border.Color)) g.DrawRectangle(pen, r.X, r.Y, r.Width, r.Height);
                            if (s.Appearance.ShowLabels)
                                DrawValueLabel(g, s, item, total, font, textBrush, r.X + r.Width / 2, top - 3);
                        }
                    }
                }
            }
        }

        private static void DrawValueLabel(Graphics g, ChartSeries s, ChartSeriesItem item, double total, Font font, Brush brush, float x, float bottom)
        {
            string label = FormatLabel(item.Label.TextBlock.Text, item, total);
            if (string.IsNullOrEmpty(label)) return;
            var size = g.MeasureString(label, font);
            float angle = s.Appearance.LabelAppearance.RotationAngle;
            if (Math.Abs(angle) > 1)
            {
                var state = g.Save();
                g.TranslateTransform(x, bottom);
                g.RotateTransform(angle);
                g.DrawString(label, font, brush, 0, -size.Height / 2);
                g.Restore(state);
            }
            else
                g.DrawString(label, font, brush, x - size.Width / 2, bottom - size.Height);
        }
    }
}
