// Stand-in for Microsoft.VisualBasic.Compatibility.VB6.Support: the ToPixelsX/ToPixelsY conversions the desktop
// calls unqualified (a standard module, reached through the project import Microsoft.VisualBasic.Compatibility.VB6).
// Pixels per inch come from the screen's resolution.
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

        public static double ToPixelsX(double x, ScaleMode fromScale) => Inches(x, fromScale) * Dpi.Width;
        public static double ToPixelsY(double y, ScaleMode fromScale) => Inches(y, fromScale) * Dpi.Height;

        private static double Inches(double value, ScaleMode scale)
        {
            if (scale != ScaleMode.Inches) throw new ArgumentOutOfRangeException(nameof(scale));
            return value;
        }
    }
}
