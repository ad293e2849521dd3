// Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6 (Printer, PrinterCollection, Printers):
// VB6-style printing. Print/Write/Line/PaintPicture are recorded page by page in twips at CurrentX/CurrentY (in
// ScaleMode units) and EndDoc sends the pages to the printer through System.Drawing.Printing.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Printing;
using System.Globalization;
using Microsoft.VisualBasic.CompilerServices;
using PrintForm = Microsoft.VisualBasic.PowerPacks.Printing.PrintForm;

namespace Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
{
    public class Printer
    {
        private const float TwipsPerInch = 1440f;
        private readonly List<List<Action<Graphics>>> _pages = new List<List<Action<Graphics>>> { new List<Action<Graphics>>() };
        private readonly string _deviceName;
        private float _x, _y; // print position in twips
        private short _scaleMode = 1;

        public Printer() : this(new PrinterSettings().PrinterName) { }

        internal Printer(string deviceName)
        {
            _deviceName = deviceName;
            Font = new Font("Arial", 10f);
        }

        public string DeviceName => _deviceName;
        public string DocumentName { get; set; } = "document";
        public short Copies { get; set; } = 1;
        /// <summary>1 = portrait, 2 = landscape.</summary>
        public short Orientation { get; set; } = 1;
        /// <summary>-1 draft, -2 low, -3 medium, -4 high, or dots per inch.</summary>
        public short PrintQuality { get; set; }
        /// <summary>Paper width and height in twips (0 = the printer's paper).</summary>
        public int Width { get; set; }
        public int Height { get; set; }

        /// <summary>1 twips or 5 inches (the modes the program sets).</summary>
        public short ScaleMode
        {
            get => _scaleMode;
            set
            {
                if (value != 1 && value != 5) throw new ArgumentOutOfRangeException(nameof(value));
                _scaleMode = value;
            }
        }

        public float ScaleTop => 0f;
        public float ScaleHeight => FromTwips(PaperTwips().Height);

        public float CurrentX { get => FromTwips(_x); set => _x = ToTwips(value); }
        public float CurrentY { get => FromTwips(_y); set => _y = ToTwips(value); }

        public Font Font { get; set; }
        public string FontName { get => Font.Name; set => Font = new Font(value, Font.Size, Font.Style); }
        public float FontSize { get => Font.Size; set => Font = new Font(Font.FontFamily, value, Font.Style); }
        public bool FontBold { get => Font.Bold; set => SetStyle(FontStyle.Bold, value); }
        public bool FontItalic { get => Font.Italic; set => SetStyle(FontStyle.Italic, value); }

        private void SetStyle(FontStyle flag, bool on) => Font = new Font(Font, on ? Font.Style | flag : Font.Style & ~flag);

        /// <summary>Prints the values at the print position, one print zone apart, then moves to the next line.</summary>
        public void Print(params object[] args)
        {
            Write(args);
            NewLine();
        }

        /// <summary>Prints the values at the print position, one print zone apart, staying on the line.</summary>
        public void Write(params object[] args)
        {
            if (args == null) return;
            for (int i = 0; i < args.Length; i++)
            {
                if (i > 0) NextZone();
                var text = Convert.ToString(args[i], CultureInfo.CurrentCulture) ?? string.Empty;
                var lines = text.Replace("\r\n", "\n").Split('\n');
                for (int l = 0; l < lines.Length; l++)
                {
                    if (l > 0) NewLine();
                    var parts = lines[l].Split('\t');
                    for (int p = 0; p < parts.Length; p++)
                    {
                        if (p > 0) NextZone();
                        DrawText(parts[p]);
                    }
                }
            }
        }

        /// <summary>Draws a line, or with box a rectangle, from (x1, y1) to (x2, y2); color is an RGB value, -1 the default.</summary>
        public void Line(float x1, float y1, float x2, float y2, int color = -1, bool box = false)
        {
            float ax = ToTwips(x1), ay = ToTwips(y1), bx = ToTwips(x2), by = ToTwips(y2);
            var c = color == -1 ? Color.Black : ColorTranslator.FromOle(color);
            Record(g =>
            {
                using (var pen = new Pen(c, 0.5f))
                {
                    if (box)
                        g.DrawRectangle(pen, Math.Min(ax, bx) / 20f, Math.Min(ay, by) / 20f, Math.Abs(bx - ax) / 20f, Math.Abs(by - ay) / 20f);
                    else
                        g.DrawLine(pen, ax / 20f, ay / 20f, bx / 20f, by / 20f);
                }
            });
            _x = bx;
            _y = by;
        }

        /// <summary>Draws picture at (x1, y1), width1 by height1 (NaN = its own size); x2..height2 pick a part of it (NaN = all).</summary>
        public void PaintPicture(Image picture, float x1, float y1, float width1 = float.NaN, float height1 = float.NaN,
            float x2 = float.NaN, float y2 = float.NaN, float width2 = float.NaN, float height2 = float.NaN)
        {
            if (picture == null) throw new ArgumentNullException(nameof(picture));
            var image = (Image)picture.Clone();
            float resX = PrintForm.Dpi(image.HorizontalResolution), resY = PrintForm.Dpi(image.VerticalResolution);
            float px = ToTwips(x1), py = ToTwips(y1);
            float pw = float.IsNaN(width1) ? image.Width * TwipsPerInch / resX : ToTwips(width1);
            float ph = float.IsNaN(height1) ? image.Height * TwipsPerInch / resY : ToTwips(height1);
            float sx = float.IsNaN(x2) ? 0 : ToTwips(x2) * resX / TwipsPerInch;
            float sy = float.IsNaN(y2) ? 0 : ToTwips(y2) * resY / TwipsPerInch;
            float sw = float.IsNaN(width2) ? image.Width - sx : ToTwips(width2) * resX / TwipsPerInch;
            float sh = float.IsNaN(height2) ? image.Height - sy : ToTwips(height2) * resY / TwipsPerInch;
            Record(g => g.DrawImage(image, new RectangleF(px / 20f, py / 20f, pw / 20f, ph / 20f), new RectangleF(sx, sy, sw, sh), GraphicsUnit.Pixel));
        }

        /// <summary>Ends the current page and starts a new one at the top left.</summary>
        public void NewPage()
        {
            _pages.Add(new List<Action<Graphics>>());
            _x = 0;
            _y = 0;
        }

        /// <summary>Sends the recorded pages to the printer and starts an empty document.</summary>
        public void EndDoc()
        {
            var pages = new List<List<Action<Graphics>>>(_pages);
            if (pages.Count > 0 && pages[pages.Count - 1].Count == 0) pages.RemoveAt(pages.Count - 1);
            _pages.Clear();
            _pages.Add(new List<Action<Graphics>>());
            _x = 0;
            _y = 0;
            if (pages.Count == 0) return;

            using (var doc = new PrintDocument())
            {
                doc.DocumentName = DocumentName;
                doc.PrinterSettings.PrinterName = _deviceName;
                doc.PrinterSettings.Copies = Copies;
                doc.PrintController = new StandardPrintController();
                var page = doc.DefaultPageSettings;
                page.Landscape = Orientation == 2;
                if (Width > 0 && Height > 0)
                    page.PaperSize = new PaperSize("Custom", (int)Math.Round(Width / 14.4), (int)Math.Round(Height / 14.4));
                var resolution = FindResolution(doc.PrinterSettings);
                if (resolution != null) page.PrinterResolution = resolution;

                int next = 0;
                doc.PrintPage += (s, e) =>
                {
                    e.Graphics.PageUnit = GraphicsUnit.Point;
                    e.Graphics.PageScale = 1f;
                    foreach (var draw in pages[next]) draw(e.Graphics);
                    next++;
                    e.HasMorePages = next < pages.Count;
                };
                doc.Print();
            }
        }

        private PrinterResolution FindResolution(PrinterSettings settings)
        {
            if (PrintQuality == 0) return null;
            foreach (PrinterResolution r in settings.PrinterResolutions)
            {
                if (PrintQuality > 0 ? r.X == PrintQuality : (int)r.Kind == PrintQuality) return r;
            }
            return null;
        }

        private void Record(Action<Graphics> draw) => _pages[_pages.Count - 1].Add(draw);

        private void DrawText(string text)
        {
            if (text.Length == 0) return;
            var font = Font;
            float x = _x, y = _y;
            Record(g => g.DrawString(text, font, Brushes.Black, x / 20f, y / 20f, StringFormat.GenericTypographic));
            _x += MeasureTwips(text, font).Width;
        }

        private void NewLine()
        {
            _x = 0;
            _y += LineTwips(Font);
        }

        /// <summary>Moves to the next print zone (every 14 columns of the font's average character width).</summary>
        private void NextZone()
        {
            float zone = 14 * MeasureTwips("0", Font).Width;
            if (zone <= 0) return;
            _x = ((float)Math.Floor(_x / zone) + 1) * zone;
        }

        private static readonly Bitmap MeasureBitmap = new Bitmap(1, 1);

        private static SizeF MeasureTwips(string text, Font font)
        {
            using (var g = Graphics.FromImage(MeasureBitmap))
            using (var format = (StringFormat)StringFormat.GenericTypographic.Clone())
            {
                g.PageUnit = GraphicsUnit.Point;
                format.FormatFlags |= StringFormatFlags.MeasureTrailingSpaces;
                var size = g.MeasureString(text, font, PointF.Empty, format);
                return new SizeF(size.Width * 20f, size.Height * 20f);
            }
        }

        private static float LineTwips(Font font)
        {
            using (var g = Graphics.FromImage(MeasureBitmap))
            {
                g.PageUnit = GraphicsUnit.Point;
                return font.GetHeight(g) * 20f;
            }
        }

        private SizeF PaperTwips()
        {
            SizeF size;
            if (Width > 0 && Height > 0)
                size = new SizeF(Width, Height);
            else
            {
                var paper = new PrinterSettings { PrinterName = _deviceName }.DefaultPageSettings.PaperSize;
                size = new SizeF(paper.Width * 14.4f, paper.Height * 14.4f);
            }
            return Orientation == 2 ? new SizeF(size.Height, size.Width) : size;
        }

        private float TwipsPerUnit => _scaleMode == 5 ? TwipsPerInch : 1f;
        private float ToTwips(float v) => v * TwipsPerUnit;
        private float FromTwips(float v) => v / TwipsPerUnit;
    }

    /// <summary>The printers installed on this machine.</summary>
    public class PrinterCollection : IEnumerable
    {
        private readonly List<Printer> _printers = new List<Printer>();

        public PrinterCollection()
        {
            foreach (string name in PrinterSettings.InstalledPrinters) _printers.Add(new Printer(name));
        }

        public int Count => _printers.Count;

        public Printer this[int index] => _printers[index];

        public IEnumerator GetEnumerator() => _printers.GetEnumerator();
    }

    [StandardModule]
    public static class PrinterModule
    {
        /// <summary>A fresh list of the installed printers.</summary>
        public static PrinterCollection Printers => new PrinterCollection();
    }
}
