/*
 * Paints the non-digit parts of the LED display onto a supplied Graphics: a sign mark in the first
 * digit cell, a colon, comma or dot in the gap after a chosen cell, and single segment polygons.
 * All of them size themselves from the cell rectangles in mi_Leds, and mostly from cell 0. They
 * light shapes with m_LedOnColor. DrawColon in adjust mode 0 also writes m_DecimalSize, so the
 * automatic dot size is kept for later use.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Drawing.Drawing2D;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using ZALVAREX.Win.NumberLedComponent.Design;
using System.ComponentModel.Design;
namespace ZALVAREX.Win.NumberLedComponent
{
    public partial class NumberLed : UserControl
    {
        #region Private functions
        private void DrawPlusMinus(Graphics g)
        {
            // Bar length is one third of the cell height, and the inset from the cell's top and
            // bottom is one twenty-third. For a height of 69 this gives nLen 23 and nOffset 3.
            const double k_BarRatio = 3, k_InsetRatio = 23;
            int nLen = (int)Math.Round(mi_Leds[0].rc.Height / k_BarRatio);
            int nOffset = (int)Math.Round(mi_Leds[0].rc.Height / k_InsetRatio);
            // rc1 is the vertical bar of the plus, centred in cell 0, and rc2 is the horizontal
            // bar crossing its middle.
            Rectangle rc1 = default(Rectangle);
            Rectangle rc2 = default(Rectangle);
            rc1.Height = nLen;
            rc1.Width = this.m_SegmentWidth;
            rc1.X = (int)Math.Round(this.m_LedX + mi_Leds[0].rc.Width / 2D - this.m_SegmentWidth / 2D);
            rc1.Y = this.m_LedY + nOffset + 1;
            g.FillRectangle(new SolidBrush(this.m_LedOffColor), rc1);
            rc2.Height = this.m_SegmentWidth;
            rc2.Width = nLen;
            rc2.X = (int)Math.Round(rc1.Left + this.m_SegmentWidth / 2D - nLen / 2D);
            rc2.Y = (int)Math.Round(rc1.Top + nLen / 2D - this.m_SegmentWidth / 2D);
            g.FillRectangle(new SolidBrush(this.m_LedOffColor), rc2);
            // rc3 copies rc2's size and x-position but sits near the bottom of the cell, where it
            // serves as the minus bar.
            Rectangle rc3;
            rc3 = rc2;
            rc3.Y = (int)Math.Round(mi_Leds[0].rc.Top + mi_Leds[0].rc.Height - nOffset - nLen / 2D - this.m_SegmentWidth / 2D + 2D);
            g.FillRectangle(new SolidBrush(this.m_LedOffColor), rc3);
            // All three bars were first painted in the off colour, so the unlit bars stay visible.
            // Zero counts as positive and shows a plus.
            if (this.m_Value >= 0)
            {
                g.FillRectangle(new SolidBrush(this.m_LedOnColor), rc1);
                g.FillRectangle(new SolidBrush(this.m_LedOnColor), rc2);
            }
            else
            {
                g.FillRectangle(new SolidBrush(this.m_LedOnColor), rc3);
            }
        }

        private void DrawColon(Graphics g, int nColonIndex, string sSeparator)
        {
            Rectangle rc = mi_Leds[0].rc;
            int nWidth, nWsep, nXOffset, nYOffset;
            // Mode 0 derives the dot size and gap from cell 0 and clamps the size to at least 3
            // pixels. For example, a height of 20 gives 2, which is raised to 3. Other modes use
            // the stored size, separation and offsets.
            if (this.m_AdjustMode == 0)
            {
                nWidth = (int)Math.Round(rc.Height / 10D);
                if (nWidth < 3)
                {
                    nWidth = 3;
                }
                nWsep = (int)Math.Round(rc.Width * 0.4D);
                nXOffset = 0;
                nYOffset = 0;
                this.m_DecimalSize = nWidth;
            }
            else
            {
                nWidth = this.m_DecimalSize;
                nWsep = this.m_LedSeparation;
                nXOffset = this.m_DecimalXOffset;
                nYOffset = this.m_DecimalYOffset;
            }
            int nXa, nXb;
            int nYa;
            int nYb;
            // The dot is centred in the gap after the cell at nColonIndex. For LED types other
            // than 0 it is pulled left by a twentieth of the cell width.
            if (this.m_LedType == 0)
            {
                nXa = (int)Math.Round(mi_Leds[nColonIndex].rc.Right + nWsep / 2D - nWidth / 2D + nXOffset);
            }
            else
            {
                nXa = (int)Math.Round(mi_Leds[nColonIndex].rc.Right + nWsep / 2D - nWidth / 2D - mi_Leds[nColonIndex].rc.Width / 20D + nXOffset);
            }
            nXb = nXa + nWidth;
            // The comparison is binary and case-sensitive. A colon puts two dots at one third and
            // two thirds of the cell height.
            if (Operators.CompareString(sSeparator, ":", false) == 0)
            {
                nYa = (int)Math.Round(rc.Top + rc.Height / 3D - nWidth / 2D + nYOffset);
                nYb = nYa + nWidth;
                if (this.m_DecimalShape == 0)
                {
                    g.FillRectangle(new SolidBrush(this.m_LedOnColor), nXa, nYa, nXb - nXa + 1, nYb - nYa + 1);
                }
                else
                {
                    g.FillEllipse(new SolidBrush(this.m_LedOnColor), nXa, nYa, nXb - nXa + 1, nYb - nYa + 1);
                }

                nYa = (int)Math.Round(rc.Top + rc.Height * 2 / 3D - nWidth / 2D + nYOffset);
                nYb = nYa + nWidth;
                if (this.m_DecimalShape == 0)
                {
                    g.FillRectangle(new SolidBrush(this.m_LedOnColor), nXa, nYa, nXb - nXa + 1, nYb - nYa + 1);
                }
                else
                {
                    g.FillEllipse(new SolidBrush(this.m_LedOnColor), nXa, nYa, nXb - nXa + 1, nYb - nYa + 1);
                }
            }
            else if (Operators.CompareString(sSeparator, ",", false) == 0)
            {
                nYa = (int)Math.Round(rc.Top + rc.Height - nWidth / 2D - rc.Height / 10D + nYOffset);
                nYb = nYa + nWidth;
                if (this.m_DecimalShape == 0)
                {
                    g.FillRectangle(new SolidBrush(this.m_LedOnColor), nXa, nYa, nXb - nXa + 1, nYb - nYa + 1);
                }
                else
                {
                    g.FillEllipse(new SolidBrush(this.m_LedOnColor), nXa, nYa, nXb - nXa + 1, nYb - nYa + 1);
                }

                // Tail thickness is a sixth of the dot size, with a minimum of 2. It drops to 1
                // below 5 pixels and to 0 below 3, so a 12-pixel dot gets 2 and an 18-pixel dot
                // gets 3.
                int nThick = (int)Math.Round(nWidth / 6D);
                if (nThick < 2)
                {
                    nThick = 2;
                }
                if (nWidth < 5)
                {
                    nThick = 1;
                }
                if (nWidth < 3)
                {
                    nThick = 0;
                }

                // The first rectangle runs down from the dot's right edge. The second closes the
                // tail at its bottom.
                g.FillRectangle(new SolidBrush(this.m_LedOnColor), nXb - nThick, nYb, nThick + 1, nWidth + 1);
                g.FillRectangle(new SolidBrush(this.m_LedOnColor), nXa, nYb + nWidth - nThick + 1, nXb - nXa + 1, nThick + 1);
            }
            else
            {
                //(.) shape
                nYa = (int)Math.Round(rc.Top + rc.Height - nWidth / 2D - rc.Height / 10D + nYOffset);
                nYb = nYa + nWidth;
                if (this.m_DecimalShape == 0)
                {
                    g.FillRectangle(new SolidBrush(this.m_LedOnColor), nXa, nYa, nXb - nXa + 1, nYb - nYa + 1);
                }
                else
                {
                    g.FillEllipse(new SolidBrush(this.m_LedOnColor), nXa, nYa, nXb - nXa + 1, nYb - nYa + 1);
                }
            }
        }

        private void DrawSeg(Graphics g, int nSegment, Color nSegColor)
        {
            // For LED types other than 2, indices above 6 select the plus segment instead of
            // mi_Segs. Type 2 always indexes mi_Segs.
            if (this.m_LedType != 2)
            {
                if (nSegment <= 6)
                {
                    // The outline is drawn before the fill, so the polygon's edge pixels are also
                    // coloured.
                    g.DrawPolygon(new Pen(nSegColor), mi_Segs[nSegment].Pt);
                    g.FillPolygon(new SolidBrush(nSegColor), mi_Segs[nSegment].Pt);
                }
                else
                {
                    g.DrawPolygon(new Pen(nSegColor), mi_PlusSeg.Pt);
                    g.FillPolygon(new SolidBrush(nSegColor), mi_PlusSeg.Pt);
                }
            }
            else
            {
                g.DrawPolygon(new Pen(nSegColor), mi_Segs[nSegment].Pt);
                g.FillPolygon(new SolidBrush(nSegColor), mi_Segs[nSegment].Pt);
            }
        }
        #endregion
    }
}
