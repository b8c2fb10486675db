using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace ZALVAREX.Win.NumberLedComponent.Design
{
}

namespace ZALVAREX.Win.NumberLedComponent
{
    /// <summary>
    /// A row of seven-segment LED cells showing a number: the sign in the first cell, then the
    /// digits of Value as Format gives them, with points, commas and colons drawn between cells.
    /// </summary>
    public partial class NumberLed : UserControl
    {
        #region Fields
        private LED[] mi_Leds = new LED[0];
        private LEDSEGMENT[] mi_Segs = new LEDSEGMENT[8];
        private LEDSEGMENT mi_PlusSeg;
        private int m_SegmentWidth;
        private int m_LedX;
        private int m_LedY;
        private int m_AdjustMode = 0;
        private int m_DecimalSize = 3;
        private int m_LedSeparation;
        private int m_DecimalXOffset = 0;
        private int m_DecimalYOffset = 0;
        private int m_LedType = 0;
        private int m_DecimalShape = 0;
        private Color m_LedOnColor = Color.Lime;
        private Color m_LedOffColor = Color.FromArgb(0, 48, 0);
        private double m_Value = 0;
        private int m_DigitCount = 6;
        private string m_Format = "0";

        // The segments each character lights: 0 top, 1 upper right, 2 lower right, 3 bottom,
        // 4 lower left, 5 upper left, 6 middle, 7 the vertical bar of a plus.
        private const string k_Chars = "0123456789-+E";
        private static readonly int[][] k_Lit = {
            new[] {0, 1, 2, 3, 4, 5}, new[] {1, 2}, new[] {0, 1, 3, 4, 6}, new[] {0, 1, 2, 3, 6},
            new[] {1, 2, 5, 6}, new[] {0, 2, 3, 5, 6}, new[] {0, 2, 3, 4, 5, 6}, new[] {0, 1, 2},
            new[] {0, 1, 2, 3, 4, 5, 6}, new[] {0, 1, 2, 3, 5, 6}, new[] {6}, new[] {6, 7},
            new[] {0, 3, 4, 5, 6} };
        #endregion

        public NumberLed()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint | ControlStyles.ResizeRedraw, true);
            BackColor = Color.Black;
            Size = new Size(200, 60);
            DoResize();
        }

        #region Properties
        [DefaultValue(0D)]
        public double Value
        {
            get { return m_Value; }
            set { m_Value = value; SetText(); Invalidate(); }
        }

        /// <summary>How the value is written, as a .NET number format ("0.00", "00:00:00"...).</summary>
        [DefaultValue("0")]
        public string Format
        {
            get { return m_Format; }
            set { m_Format = value; SetText(); Invalidate(); }
        }

        /// <summary>The number of digit cells, after the sign cell.</summary>
        [DefaultValue(6)]
        public int DigitCount
        {
            get { return m_DigitCount; }
            set { if (value < 1) value = 1; m_DigitCount = value; DoResize(); Invalidate(); }
        }

        /// <summary>0 upright segments, 1 slanted, 2 square blocks.</summary>
        [DefaultValue(0)]
        public int LedType
        {
            get { return m_LedType; }
            set { if (value < 0 || value > 2) value = 0; m_LedType = value; DoResize(); Invalidate(); }
        }

        public Color LedOnColor
        {
            get { return m_LedOnColor; }
            set { m_LedOnColor = value; Invalidate(); }
        }

        public Color LedOffColor
        {
            get { return m_LedOffColor; }
            set { m_LedOffColor = value; Invalidate(); }
        }
        #endregion

        /// <summary>
        /// Fills the cells' characters from Value: the digits right-aligned in the digit cells, a
        /// point, comma or colon kept with the digit before it. Digits beyond the cells are cut
        /// from the left.
        /// </summary>
        private void SetText()
        {
            string s = Math.Abs(m_Value).ToString(m_Format, CultureInfo.InvariantCulture);
            int i = mi_Leds.Length - 1;
            for (int k = 1; k < mi_Leds.Length; k++) mi_Leds[k].Alpha = "";
            string sep = "";
            for (int k = s.Length - 1; k >= 0 && i >= 1; k--)
            {
                char c = s[k];
                if (c == '.' || c == ',' || c == ':') { sep = c.ToString(); continue; }
                mi_Leds[i].Alpha = c.ToString() + sep;
                sep = "";
                i--;
            }
        }

        /// <summary>
        /// Lays out the cells across the client area (sign cell first), and the segment polygons
        /// of a cell whose top left corner is at 0,0, for the LED type.
        /// </summary>
        private void DoResize()
        {
            int n = m_DigitCount + 1;
            int pad = Math.Max(2, ClientSize.Height / 10);
            int cellH = Math.Max(8, ClientSize.Height - 2 * pad);
            int cellW = (int)((ClientSize.Width - 2 * pad) / (n + 0.4 * (n - 1)));
            if (cellW > cellH * 0.6) cellW = (int)(cellH * 0.6);
            if (cellW < 5) cellW = 5;
            m_LedSeparation = (int)Math.Round(cellW * 0.4);
            m_SegmentWidth = Math.Max(2, cellW / 6);
            int total = n * cellW + (n - 1) * m_LedSeparation;
            m_LedX = (ClientSize.Width - total) / 2;
            m_LedY = (ClientSize.Height - cellH) / 2;
            mi_Leds = new LED[n];
            for (int i = 0; i < n; i++)
            {
                mi_Leds[i].rc = new Rectangle(m_LedX + i * (cellW + m_LedSeparation), m_LedY, cellW, cellH);
                mi_Leds[i].Alpha = "";
            }
            SetText();

            int s = m_SegmentWidth, h = s / 2;
            int xl = h, xr = cellW - h - 1, yt = h, ym = cellH / 2, yb = cellH - h - 1, xc = cellW / 2;
            for (int k = 0; k < mi_Segs.Length; k++) mi_Segs[k].Initialize();
            mi_PlusSeg.Initialize();
            if (m_LedType == 2)
            {
                // Square blocks that meet at the corners; the plus bar is the eighth segment.
                Block(ref mi_Segs[0], 0, 0, cellW - 1, s);
                Block(ref mi_Segs[1], cellW - 1 - s, 0, cellW - 1, ym);
                Block(ref mi_Segs[2], cellW - 1 - s, ym, cellW - 1, cellH - 1);
                Block(ref mi_Segs[3], 0, cellH - 1 - s, cellW - 1, cellH - 1);
                Block(ref mi_Segs[4], 0, ym, s, cellH - 1);
                Block(ref mi_Segs[5], 0, 0, s, ym);
                Block(ref mi_Segs[6], 0, ym - h, cellW - 1, ym - h + s);
                Block(ref mi_Segs[7], xc - h, cellH / 4, xc - h + s, cellH * 3 / 4);
                return;
            }
            Across(ref mi_Segs[0], xl + 1, xr - 1, yt, h);
            Down(ref mi_Segs[1], xr, yt + 1, ym - 1, h);
            Down(ref mi_Segs[2], xr, ym + 1, yb - 1, h);
            Across(ref mi_Segs[3], xl + 1, xr - 1, yb, h);
            Down(ref mi_Segs[4], xl, ym + 1, yb - 1, h);
            Down(ref mi_Segs[5], xl, yt + 1, ym - 1, h);
            Across(ref mi_Segs[6], xl + 1, xr - 1, ym, h);
            Down(ref mi_PlusSeg, xc, cellH / 4, cellH * 3 / 4, h);
            if (m_LedType == 1)
            {
                // Slanted: each point leans right by a tenth of its height above the bottom.
                for (int k = 0; k < 7; k++) Slant(mi_Segs[k].Pt, cellH);
                Slant(mi_PlusSeg.Pt, cellH);
            }
        }

        private static void Across(ref LEDSEGMENT seg, int x1, int x2, int y, int h)
        {
            seg.Pt[0] = new Point(x1, y); seg.Pt[1] = new Point(x1 + h, y - h); seg.Pt[2] = new Point(x2 - h, y - h);
            seg.Pt[3] = new Point(x2, y); seg.Pt[4] = new Point(x2 - h, y + h); seg.Pt[5] = new Point(x1 + h, y + h);
        }

        private static void Down(ref LEDSEGMENT seg, int x, int y1, int y2, int h)
        {
            seg.Pt[0] = new Point(x, y1); seg.Pt[1] = new Point(x + h, y1 + h); seg.Pt[2] = new Point(x + h, y2 - h);
            seg.Pt[3] = new Point(x, y2); seg.Pt[4] = new Point(x - h, y2 - h); seg.Pt[5] = new Point(x - h, y1 + h);
        }

        private static void Block(ref LEDSEGMENT seg, int x1, int y1, int x2, int y2)
        {
            seg.Pt[0] = new Point(x1, y1); seg.Pt[1] = new Point(x2, y1); seg.Pt[2] = new Point(x2, y1);
            seg.Pt[3] = new Point(x2, y2); seg.Pt[4] = new Point(x1, y2); seg.Pt[5] = new Point(x1, y2);
        }

        private static void Slant(Point[] pts, int cellH)
        {
            for (int k = 0; k < pts.Length; k++) pts[k].X += (cellH - pts[k].Y) / 10;
        }

        /// <summary>
        /// Draws the whole client area into a buffer, then onto the control: the background, the
        /// sign, each digit cell with its lit and unlit segments, and the separators.
        /// </summary>
        private void DrawGraph()
        {
            if (ClientSize.Width < 1 || ClientSize.Height < 1 || mi_Leds.Length == 0) return;
            using (Bitmap buf = new Bitmap(ClientSize.Width, ClientSize.Height))
            {
                using (Graphics g = Graphics.FromImage(buf))
                {
                    g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias;
                    g.Clear(BackColor);
                    DrawPlusMinus(g);
                    for (int i = 1; i < mi_Leds.Length; i++)
                    {
                        string a = mi_Leds[i].Alpha ?? "";
                        int c = a.Length > 0 ? k_Chars.IndexOf(a[0]) : -1;
                        g.TranslateTransform(mi_Leds[i].rc.X, mi_Leds[i].rc.Y);
                        for (int k = 0; k < 8; k++)
                        {
                            bool lit = c >= 0 && Array.IndexOf(k_Lit[c], k) >= 0;
                            if (k == 7 && !lit) continue;
                            DrawSeg(g, k, lit ? m_LedOnColor : m_LedOffColor);
                        }
                        g.ResetTransform();
                        if (a.Length > 1) DrawColon(g, i, a.Substring(1));
                    }
                }
                using (Graphics g = CreateGraphics())
                {
                    g.DrawImageUnscaled(buf, 0, 0);
                }
            }
        }
    }
}
