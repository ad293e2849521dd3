// Stand-in for Microsoft.VisualBasic.Compatibility.VB6.Support: the twip/pixel conversions and font helpers the
// desktop calls unqualified (a standard module, reached through the project import
// Microsoft.VisualBasic.Compatibility.VB6). Twips per pixel come from the screen's resolution.
using System;
using System.Drawing;
using Microsoft.VisualBasic.CompilerServices;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
    /// <summary>Units of ToPixelsX/ToPixelsY (VB6 ScaleMode values).</summary>
    public enum ScaleMode
    {
        Inches = 5,
    }

    [StandardModule]
    public static class Support
    {
        private const double TwipsPerInch = 1440.0;
        private static SizeF? _dpi;

        private static SizeF Dpi
        {
            get
            {
                if (_dpi == null)
                {
                    try
                    {
                        using (var g = Graphics.FromHwnd(IntPtr.Zero)) _dpi = new SizeF(g.DpiX, g.DpiY);
                    }
                    catch (Exception)
                    {
                        _dpi = new SizeF(96f, 96f);
                    }
                }
                return _dpi.Value;
            }
        }

        public static double TwipsPerPixelX() => TwipsPerInch / Dpi.Width;
        public static double TwipsPerPixelY() => TwipsPerInch / Dpi.Height;

        public static double PixelsToTwipsX(double x) => x * TwipsPerPixelX();
        public static double PixelsToTwipsY(double y) => y * TwipsPerPixelY();
        public static double TwipsToPixelsX(double x) => x / TwipsPerPixelX();
        public static double TwipsToPixelsY(double y) => y / TwipsPerPixelY();

        public static double ToPixelsX(double x, ScaleMode fromScale) => TwipsToPixelsX(x * TwipsPerUnit(fromScale));
        public static double ToPixelsY(double y, ScaleMode fromScale) => TwipsToPixelsY(y * TwipsPerUnit(fromScale));

        private static double TwipsPerUnit(ScaleMode scale)
        {
            switch (scale)
            {
                case ScaleMode.Inches: return TwipsPerInch;
                default: throw new ArgumentOutOfRangeException(nameof(scale));
            }
        }

        public static Font FontChangeBold(Font currentFont, bool bold) => ChangeStyle(currentFont, FontStyle.Bold, bold);
        public static Font FontChangeUnderline(Font currentFont, bool underline) => ChangeStyle(currentFont, FontStyle.Underline, underline);

        public static Font FontChangeSize(Font currentFont, float size) =>
            new Font(currentFont.FontFamily, size, currentFont.Style, currentFont.Unit, currentFont.GdiCharSet, currentFont.GdiVerticalFont);

        public static Font FontChangeName(Font currentFont, string name) =>
            new Font(name, currentFont.Size, currentFont.Style, currentFont.Unit, currentFont.GdiCharSet, currentFont.GdiVerticalFont);

        private static Font ChangeStyle(Font font, FontStyle flag, bool on)
        {
            var style = on ? font.Style | flag : font.Style & ~flag;
            return new Font(font, style);
        }
    }
}
