// Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm: prints an image of its form as drawn on
// screen through System.Drawing.Printing (to the printer, to a file, or to a preview).
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks.Printing
{
    public class PrintForm : Component
    {
        public PrintForm(IContainer container)
        {
            if (container != null) container.Add(this);
        }

        public Form Form { get; set; }
        public PrintAction PrintAction { get; set; } = PrintAction.PrintToPrinter;
        public string PrintFileName { get; set; }
        public PrinterSettings PrinterSettings { get; set; } = new PrinterSettings();
        public string DocumentName { get; set; } = "document";

        /// <summary>Prints Form as drawn on screen on one page.</summary>
        public void Print()
        {
            if (Form == null) throw new InvalidOperationException("PrintForm.Form is not set.");
            using (var image = Snapshot(Form))
            using (var doc = new PrintDocument())
            {
                doc.DocumentName = DocumentName;
                if (PrinterSettings != null) doc.PrinterSettings = PrinterSettings;
                if (PrintAction == PrintAction.PrintToFile)
                {
                    doc.PrinterSettings.PrintToFile = true;
                    doc.PrinterSettings.PrintFileName = PrintFileName;
                }
                doc.PrintController = new StandardPrintController();
                doc.PrintPage += (s, e) =>
                {
                    // Screen pixels to hundredths of an inch, shrunk to fit the printable area.
                    float w = image.Width * 100f / Dpi(image.HorizontalResolution), h = image.Height * 100f / Dpi(image.VerticalResolution);
                    float scale = Math.Min(1f, Math.Min(e.MarginBounds.Width / w, e.MarginBounds.Height / h));
                    e.Graphics.DrawImage(image, e.MarginBounds.Left, e.MarginBounds.Top, w * scale, h * scale);
                    e.HasMorePages = false;
                };

                if (PrintAction == PrintAction.PrintToPreview)
                {
                    using (var preview = new PrintPreviewDialog { Document = doc })
                        preview.ShowDialog(Form);
                }
                else
                {
                    doc.Print();
                }
            }
        }

        /// <summary>The form as drawn on screen. Mono's DrawToBitmap paints a control without its children, so there
        /// the children are drawn in, bottom of the z-order first.</summary>
        internal static Bitmap Snapshot(Form form)
        {
            var image = new Bitmap(Math.Max(1, form.Width), Math.Max(1, form.Height));
            form.DrawToBitmap(image, new Rectangle(0, 0, image.Width, image.Height));
            if (Type.GetType("Mono.Runtime") != null)
            {
                using (var g = Graphics.FromImage(image))
                {
                    var client = form.RectangleToScreen(form.ClientRectangle);
                    DrawChildren(form, g, new Point(client.X - form.Left, client.Y - form.Top));
                }
            }
            return image;
        }

        /// <summary>A bitmap's resolution, or the usual 96 dpi where Mono leaves it 0.</summary>
        internal static float Dpi(float resolution) => resolution > 0 ? resolution : 96f;

        private static void DrawChildren(Control parent, Graphics g, Point offset)
        {
            for (int i = parent.Controls.Count - 1; i >= 0; i--)
            {
                var child = parent.Controls[i];
                if (!child.Visible || child.Width <= 0 || child.Height <= 0) continue;
                using (var part = new Bitmap(child.Width, child.Height))
                {
                    child.DrawToBitmap(part, new Rectangle(0, 0, child.Width, child.Height));
                    var at = new Point(offset.X + child.Left, offset.Y + child.Top);
                    g.DrawImage(part, at);
                    DrawChildren(child, g, at);
                }
            }
        }
    }
}
