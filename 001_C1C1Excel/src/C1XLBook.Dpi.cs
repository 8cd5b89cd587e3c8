/*
 * Measures the screen resolution once, through a Graphics made for window handle zero, and keeps
 * it in the static _dpi that later calls return.
 */
namespace C1.C1Excel
{
    using System;
    using System.Drawing;

    public partial class C1XLBook
    {
        // Resolution of the screen, measured once.
        internal static PointF GetDpi()
        {
            if (_dpi.IsEmpty)
            {
                using (Graphics g = Graphics.FromHwnd(IntPtr.Zero))
                    _dpi = new PointF(g.DpiX, g.DpiY);
            }
            return _dpi;
        }
    }
}
