/*
 * Plots two simulated signals against wall-clock time and shows statistics for one of them. Every
 * Timer3 tick adds a point to each series and calls DisplayStatistic, which reads the trend's
 * statistics for whichever line the radio buttons select. X values are day counts made by
 * DateToDouble; DoubleToDate turns them back into DateTime for labels, so the two must stay exact
 * inverses. Load sets the time window and must finish before cmbSmooth changes reach the trend,
 * which m_InitFlagBeforeLoad enforces.
 */
using System;
using System.Windows.Forms;

namespace WindowsApplication1
{
	public partial class frmTime : System.Windows.Forms.Form
	{
		public frmTime()
		{
			InitializeComponent();
		}

		/// <summary>
		/// Stays false until frmTime_Load ends, so the SelectedIndex set inside Load is ignored by
		/// cmbSmooth_SelectedIndexChanged.
		/// </summary>
		bool m_InitFlagBeforeLoad = false;
		/// <summary>
		/// Phase counter for the sine waves; it runs 0..500 and resets once it passes 500.
		/// </summary>
		int count = 0;
		void Timer3_Tick(object sender, System.EventArgs e)
		{
			double y;
			System.Random r = new Random();

			double x =DateToDouble( System.DateTime.Now);
			// Series 0 is a sine with a period of 104 ticks, scaled by a random whole number from
			// 0 to 8.
			y = System.Math.Sin(3.14159265 * count/52) * (r.Next(9));
			Trend3.cstAddXY(0, x, y);

			// Series 1 uses a period of 64 ticks and a random scale of 0 to 79, offset around 10,
			// so it suits ScaleItem2's -100..100 range.
			y = 10 - System.Math.Sin(3.14159265 * count/32) * (r.Next(80));
			Trend3.cstAddXY(1, x, y);

			// Both points are added before one dynamic redraw, so the two lines advance together.
			Trend3.cstRedrawDynamic();
			count++;
            if (count > 500)
            {
                count = 0;
            }
			DisplayStatistic();
		}

		private void frmTime_FormClosing(object sender, System.Windows.Forms.FormClosingEventArgs e)
		{
			this.Timer3.Enabled = false;
		}


		private void Trend3_cstDataCursorChanged(double X)
		{
			string DataX;
			string DataLine1 = Trend3.cstCursorValue(0).ToString("##0.0");
			// X is a DateToDouble day count, so it is converted back to a DateTime and formatted
			// like the axis labels.
			DataX = DoubleToDate(X).ToString(Trend3.XLabelFormat);
			string DataLine2 = Trend3.cstCursorValue(1).ToString("##0.0");
			Trend3.DataCursorWindowtext = "[X=" + DataX + "] , " + "[Line1=" + DataLine1 + "] , " + "[Line2=" + DataLine2 + "]";
		}

		private void btnPause_Click(System.Object sender, System.EventArgs e)
		{
			Timer3.Enabled = !(Timer3.Enabled);
			if (Timer3.Enabled)
			{
				btnPause.Text = "Pause";
			}
			else
			{
				btnPause.Text = "Run";
			}
		}

		private void radDisabled_Click(object sender, EventArgs e)
		{
			if (sender == radDisabled)
			{
				Trend3.DataCursorMode = ZALVAREX.Win.TrendComponent.Trend.DataCursorModeEnum.cstDataCursorModeDisabled;
			}
			else if (sender == radEnabled)
			{
				Trend3.DataCursorMode = ZALVAREX.Win.TrendComponent.Trend.DataCursorModeEnum.cstDataCursorModeEnabled;
			}
			else if (sender == radSnapValue)
			{
				Trend3.DataCursorMode = ZALVAREX.Win.TrendComponent.Trend.DataCursorModeEnum.cstDataCursorModeSnaptoValue;
			}
		}

		/// <summary>
		/// Series index 0 or 1 also indexes Vars, so the labels follow the checked radio button.
		/// </summary>
		void DisplayStatistic()
		{
			int varId;
			if (radLine1.Checked )
			{
				varId = 0;
			}
            else
            {
                varId = 1;
            }

			lblMax.ForeColor = Trend3.Vars[varId].LineColor;
			lblMin.ForeColor = Trend3.Vars[varId].LineColor;
			lblAvg.ForeColor = Trend3.Vars[varId].LineColor;
			lblVisibleMax.ForeColor = Trend3.Vars[varId].LineColor;
			lblVisibleMin.ForeColor = Trend3.Vars[varId].LineColor;
			lblVisibleAvg.ForeColor = Trend3.Vars[varId].LineColor;
			lblMaxtoX.ForeColor = Trend3.Vars[varId].LineColor;
			lblMintoX.ForeColor = Trend3.Vars[varId].LineColor;

            lblMax.Text = Trend3.Vars[varId].StatMax.ToString("##0.00");
            lblMin.Text = Trend3.Vars[varId].StatMin.ToString("##0.00");
            lblAvg.Text = Trend3.Vars[varId].StatAvg.ToString("##0.00");
            lblVisibleMax.Text = Trend3.Vars[varId].StatVisibleMax.ToString("##0.00");
            lblVisibleMin.Text = Trend3.Vars[varId].StatVisibleMin.ToString("##0.00");
            lblVisibleAvg.Text = Trend3.Vars[varId].StatVisibleAvg.ToString("##0.00");

            // StatMaxToX and StatMinToX are X positions, that is, times, not values.
            lblMaxtoX.Text = DoubleToDate(Trend3.Vars[varId].StatMaxToX).ToString(Trend3.XLabelFormat);
            lblMintoX.Text = DoubleToDate(Trend3.Vars[varId].StatMinToX).ToString(Trend3.XLabelFormat);
		}

		private void Trend3_cstPan()
		{
			DisplayStatistic();
		}

		private void radLine1_click(object sender, EventArgs e)
		{
			DisplayStatistic();
			// Scale index matches series index here (VarItem2 uses ScaleID 1), so the checkbox
			// shows the selected line's inversion.
			if (radLine1.Checked) chkYInvert.Checked = Trend3.Tracks[0].Scales[0].Invert;
			else chkYInvert.Checked = Trend3.Tracks[0].Scales[1].Invert;
		}

		double DateToDouble(System.DateTime dt)
		{
			System.DateTime dt1 = new DateTime(599264784000000000);
			// Ticks divided by TimeSpan.TicksPerDay give fractional days, plus 0.5. For example,
			// dt1 itself maps to 0.5, and 12 hours later maps to 1.0.
			return (dt.Ticks - dt1.Ticks) / 864000000000.0 + 0.5;
		}
		System.DateTime DoubleToDate(double dt)
		{
			System.DateTime dt1 = new DateTime(599264784000000000);
			// Undoes DateToDouble: 1.0 gives dt1 plus 0.5 days.
			return dt1.AddDays(dt - 0.5);
		}

		private void chkYInvert_Click(object sender, EventArgs e)
		{
			if (radLine1.Checked) //line1
			{
				Trend3.Tracks[0].Scales[0].Invert = chkYInvert.Checked;
			}
			else if (radLine2.Checked) //line2
			{
				Trend3.Tracks[0].Scales[1].Invert = chkYInvert.Checked;
			}
			Trend3.cstRedraw();
		}

		private void cmbSmooth_SelectedIndexChanged(object sender, EventArgs e)
		{
			//Do not response while loading
			if (m_InitFlagBeforeLoad == false)
				return;
			Trend3.GraphicSmooth = cmbSmooth.SelectedIndex;
			Trend3.cstRedraw();
		}

		private void frmTime_Load(object sender, EventArgs e)
		{
			Trend3.cstAllocateBuffer();
			Trend3.AutoRedraw = false;
            Trend3.XMax = DateToDouble(System.DateTime.Now);
            // 1/24/60 of a day is one minute, so the first view shows the minute before now.
            Trend3.XMin = Trend3.XMax - 1 / 24.0 / 60.0;
            Trend3.cstSetXDisplay(Trend3.XMin, Trend3.XMax);

            Trend3.XLabelFormat = "HH:mm:ss";
            Trend3.XBands[0].StartValue = Trend3.XMax + 0;
            // Band 0 covers the first 6 seconds after the start time (a tenth of a minute), and
            // band 1 covers 30 to 60 seconds after it.
            Trend3.XBands[0].StopValue = Trend3.XMax + 1 / 24.0 / 60.0 / 10;
            Trend3.XBands[1].StartValue = Trend3.XMax + 1 / 24.0 / 60.0 / 2;
            Trend3.XBands[1].StopValue = Trend3.XMax + 1 / 24.0 / 60.0;
            // Stop minus half the width is the band's midpoint. For band 1 that is XMax plus 45
            // seconds.
            Trend3.Annotations[0].XValue = Trend3.XBands[0].StopValue -
                (Trend3.XBands[0].StopValue - Trend3.XBands[0].StartValue)
                / 2;
            Trend3.Annotations[1].XValue = Trend3.XBands[1].StopValue -
                (Trend3.XBands[1].StopValue - Trend3.XBands[1].StartValue)
                / 2;
            Trend3.Annotations[0].YValue = 9;
            Trend3.Annotations[1].YValue = 9;

			this.cmbSmooth.SelectedIndex = 2;         //vbCSTSmoothingModeSmooth
			m_InitFlagBeforeLoad = true;

		}

		private void btnUp_Click(object sender, EventArgs e)
		{
			Trend3.Tracks[0].Scales[0].Max = Trend3.Tracks[0].Scales[0].Max+1;
			// Reapplying the current X window after changing scale 0's limits makes the new Y
			// range take effect before the redraw.
			Trend3.cstSetXDisplay(Trend3.XMin, Trend3.XMax);
			Trend3.cstRedraw();
		}

		private void btnDown_Click(object sender, EventArgs e)
		{
			Trend3.Tracks[0].Scales[0].Min = Trend3.Tracks[0].Scales[0].Min - 1;
			Trend3.cstSetXDisplay(Trend3.XMin, Trend3.XMax);
			Trend3.cstRedraw();
		}

		private void chkMilliSecond_CheckedChanged(object sender, EventArgs e)
		{
			// "fff" adds milliseconds to the X labels, the cursor text and the MaxtoX/MintoX
			// labels, since all of them read XLabelFormat.
			if (chkMilliSecond.Checked == true) Trend3.XLabelFormat = "HH:mm:ss:fff";
			else Trend3.XLabelFormat = "HH:mm:ss";
			Trend3.cstRedrawDynamic();
		}
	}
}
