/*
 * Routes painting to DrawGraph and resizing to DoResize, paints the default background only in the
 * designer, and declares private structs for LED cells and six-point segments.
 */
using System.Drawing;
using System.Windows.Forms;
using System;
using System.Security.Permissions;
using ZALVAREX.Win.NumberLedComponent.Design;


namespace ZALVAREX.Win.NumberLedComponent
{
	#region " LEDVALUE "

	public partial class NumberLed: UserControl
	{
		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);

			// Skips custom drawing once disposed or hidden.
			if (!IsDisposed & Visible) {
				DrawGraph();
			}

		}

		protected override void OnPaintBackground(PaintEventArgs e)
		{
			if (this.DesignMode)
				base.OnPaintBackground(e);
		}

		protected override void OnResize(System.EventArgs e)
		{
			base.OnResize(e);
			DoResize();
		}

		#region Used objects
		private struct LED
		{
			public System.Drawing.Rectangle rc;
			public string Alpha;
		}

		private struct LEDSEGMENT
		{
			public void Initialize()
			{
				// Until this runs, Pt is null.
				Pt = new Point[6];
			}

			/// <summary>
			/// Upper bound 5 gives six points.
			/// </summary>
			[Microsoft.VisualBasic.VBFixedArray((6 - 1))]
			public Point[] Pt;
		}
		#endregion
	}
	#endregion //LEDValue
}
