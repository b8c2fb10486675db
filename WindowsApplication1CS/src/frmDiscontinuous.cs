/*
 * A WinForms demo that plots a sine wave on a trend chart, adding one point per second with the
 * current time as X, measured in days. Load sets a 60-second X window and allocates the buffer.
 * Each timer tick adds a point, remembers its X and redraws. Pausing stops the timer, and resuming
 * inserts a broken point at the last plotted X. The other controls switch graph type, toggle area
 * fill, clear the broken points, and format the data-cursor readout.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Data;
using System.Windows.Forms;
using System.Drawing.Printing;

namespace WindowsApplication1
{
	public class frmDiscontinuous : System.Windows.Forms.Form
	{
		#region " Windows 窗体设计器生成的代码 "

        /// <summary>
        /// 初始化窗体
        /// </summary>
		public frmDiscontinuous()
		{
			InitializeComponent();
		}

		private ZALVAREX.Win.TrendComponent.TrackItem TrackItem1;
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem1;
		private ZALVAREX.Win.TrendComponent.CaptionItem CaptionItem1;
		private System.Windows.Forms.Timer Timer6;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem1;
		private System.Windows.Forms.Button btnPause;
		private ZALVAREX.Win.TrendComponent.Trend Trend6;
		private System.Windows.Forms.Button btnClearAllBrokenPoints;
		private System.Windows.Forms.ComboBox cmbGraphType;
		private System.Windows.Forms.Label lblGraphType;
		private System.Windows.Forms.CheckBox chkAreaFill;
		private System.Windows.Forms.Label lblDemonstrate;
		private System.ComponentModel.IContainer components = null;

		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmDiscontinuous));
			this.Timer6 = new System.Windows.Forms.Timer(this.components);
			this.btnPause = new System.Windows.Forms.Button();
			this.Trend6 = new ZALVAREX.Win.TrendComponent.Trend();
			this.CaptionItem1 = new ZALVAREX.Win.TrendComponent.CaptionItem(this.components);
			this.TrackItem1 = new ZALVAREX.Win.TrendComponent.TrackItem(this.components);
			this.ScaleItem1 = new ZALVAREX.Win.TrendComponent.ScaleItem(this.components);
			this.VarItem1 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
			this.btnClearAllBrokenPoints = new System.Windows.Forms.Button();
			this.cmbGraphType = new System.Windows.Forms.ComboBox();
			this.lblGraphType = new System.Windows.Forms.Label();
			this.chkAreaFill = new System.Windows.Forms.CheckBox();
			this.lblDemonstrate = new System.Windows.Forms.Label();
			this.SuspendLayout();
			// 
			// Timer6
			// 
			this.Timer6.Enabled = true;
			this.Timer6.Interval = 1000;
			this.Timer6.Tick += new System.EventHandler(this.Timer6_Tick);
			// 
			// btnPause
			// 
			this.btnPause.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.btnPause.Location = new System.Drawing.Point(68, 55);
			this.btnPause.Name = "btnPause";
			this.btnPause.Size = new System.Drawing.Size(63, 25);
			this.btnPause.TabIndex = 44;
			this.btnPause.Text = "Pause";
			this.btnPause.Click += new System.EventHandler(this.btnPause_Click);
			// 
			// Trend6
			// 
			this.Trend6.AreaHeight = 0.79;
			this.Trend6.AreaLeft = 0.09;
			this.Trend6.AreaTop = 0.11;
			this.Trend6.AreaWidth = 0.85;
			this.Trend6.BackFillEndColor = System.Drawing.Color.FromArgb(0, 64, 0);
			this.Trend6.BackFillStartColor = System.Drawing.Color.FromArgb(128, 255, 0);
			this.Trend6.BackGradientMode = 4;
			this.Trend6.BorderColor = System.Drawing.SystemColors.Control;
			this.Trend6.BorderLight = System.Drawing.Color.White;
			this.Trend6.BorderMode = 0;
			this.Trend6.BorderShadow = System.Drawing.Color.Black;
			this.Trend6.BorderShape = 2;
			this.Trend6.BorderWidth = 2;
			this.Trend6.BufferSize = 500;
			this.Trend6.Captions.AddRange(new ZALVAREX.Win.TrendComponent.CaptionItem[] {
				this.CaptionItem1});
			this.Trend6.DataCursorColor = System.Drawing.Color.White;
			this.Trend6.DataCursorMode = 2;
			this.Trend6.DataCursorWindowBackFillEndColor = System.Drawing.Color.Black;
			this.Trend6.DataCursorWindowBackFillStartColor = System.Drawing.Color.FromArgb(0, 0, 255);
			this.Trend6.DataCursorWindowBorderColor = System.Drawing.Color.FromArgb(255, 255, 255);
			this.Trend6.DataCursorWindowShadowWidth = 3;
			this.Trend6.DataCursorWindowtext = "Cursor Window";
			this.Trend6.DataCursorWindowTextColor = System.Drawing.Color.White;
			this.Trend6.DataCursorWindowtextFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Trend6.DataCursorX = 10D;
			this.Trend6.DigitalFont = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Trend6.EnableTrackSizing = false;
			this.Trend6.GridColor = System.Drawing.Color.Silver;
			this.Trend6.GridFore = true;
			this.Trend6.GridStyle = 5;
			this.Trend6.InLineWidth = 2;
			this.Trend6.Location = new System.Drawing.Point(69, 91);
			this.Trend6.Name = "Trend6";
			this.Trend6.OutLineWidth = 4;
			this.Trend6.Size = new System.Drawing.Size(482, 324);
			this.Trend6.SweepLineColor = System.Drawing.Color.Black;
			this.Trend6.TabIndex = 43;
			this.Trend6.TrackBorder = 0;
			this.Trend6.Tracks.AddRange(new ZALVAREX.Win.TrendComponent.TrackItem[] {
				this.TrackItem1});
			this.Trend6.Vars.AddRange(new ZALVAREX.Win.TrendComponent.VarItem[] {
				this.VarItem1});
			this.Trend6.XDisplayMax = 60D;
			this.Trend6.XLabelColor = System.Drawing.Color.White;
			this.Trend6.XLabelFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Trend6.XLabelFormat = "##0";
			this.Trend6.XLabelOffset = -2;
			this.Trend6.XMajorTicNum = 7;
			this.Trend6.XMax = 60D;
			this.Trend6.XMinorTicNum = 9;
			this.Trend6.cstDataCursorChanged += new ZALVAREX.Win.TrendComponent.Trend.cstDataCursorChangedEventHandler(this.Trend6_cstDataCursorChanged);
			// 
			// CaptionItem1
			// 
			this.CaptionItem1.AlignMode = 4;
			this.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(128, 128, 128);
			this.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(192, 192, 192);
			this.CaptionItem1.BackShadowWidth = 4;
			this.CaptionItem1.BorderColor = System.Drawing.Color.Black;
			this.CaptionItem1.Color = System.Drawing.Color.FromArgb(255, 255, 255);
			this.CaptionItem1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.CaptionItem1.Text = "Discontinuous Curve Example ";
			this.CaptionItem1.Width = 118;
			this.CaptionItem1.X = 110;
			this.CaptionItem1.Y = 6;
			// 
			// TrackItem1
			// 
			this.TrackItem1.BackFillEndColor = System.Drawing.Color.Black;
			this.TrackItem1.BackFillStartColor = System.Drawing.Color.Black;
			this.TrackItem1.Scales.AddRange(new ZALVAREX.Win.TrendComponent.ScaleItem[] {
				this.ScaleItem1});
			this.TrackItem1.XTicColor = System.Drawing.Color.White;
			this.TrackItem1.XTicLineStyle = 4;
			this.TrackItem1.XTicMode = 1;
			this.TrackItem1.XTicOffset = 7;
			// 
			// ScaleItem1
			// 
			this.ScaleItem1.LabelColor = System.Drawing.Color.Black;
			this.ScaleItem1.LabelFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ScaleItem1.LabelFormat = "##0";
			this.ScaleItem1.LabelOffset = 2;
			this.ScaleItem1.TicColor = System.Drawing.Color.Black;
			this.ScaleItem1.TicLineStyle = 2;
			this.ScaleItem1.TicOffset = 7;
			// 
			// VarItem1
			// 
			this.VarItem1.DigitalColor = System.Drawing.Color.Black;
			this.VarItem1.DigitalX = 0.24;
			this.VarItem1.DigitalY = 0.07;
			this.VarItem1.LineColor = System.Drawing.Color.Yellow;
			this.VarItem1.PointBorderColor = System.Drawing.Color.Black;
			this.VarItem1.PointFillEndColor = System.Drawing.Color.FromArgb(0, 0, 255);
			this.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(255, 255, 255);
			this.VarItem1.PointGradientMode = 2;
			this.VarItem1.PointShape = 0;
			// 
			// btnClearAllBrokenPoints
			// 
			this.btnClearAllBrokenPoints.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.btnClearAllBrokenPoints.Location = new System.Drawing.Point(151, 55);
			this.btnClearAllBrokenPoints.Name = "btnClearAllBrokenPoints";
			this.btnClearAllBrokenPoints.Size = new System.Drawing.Size(168, 25);
			this.btnClearAllBrokenPoints.TabIndex = 45;
			this.btnClearAllBrokenPoints.Text = "Clear All Broken Points";
			this.btnClearAllBrokenPoints.Click += new System.EventHandler(this.btnClearAllBrokenPoints_Click);
			// 
			// cmbGraphType
			// 
			this.cmbGraphType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.cmbGraphType.FormattingEnabled = true;
			this.cmbGraphType.Items.AddRange(new object[] {
				"0-Analog",
				"1-Discrete",
				"2-Logic",
				"3-Bar"});
			this.cmbGraphType.Location = new System.Drawing.Point(142, 427);
			this.cmbGraphType.Name = "cmbGraphType";
			this.cmbGraphType.Size = new System.Drawing.Size(79, 23);
			this.cmbGraphType.TabIndex = 46;
			this.cmbGraphType.SelectedIndexChanged += new System.EventHandler(this.cmbGraphType_SelectedIndexChanged);
			// 
			// lblGraphType
			// 
			this.lblGraphType.AutoSize = true;
			this.lblGraphType.Location = new System.Drawing.Point(69, 430);
			this.lblGraphType.Name = "lblGraphType";
			this.lblGraphType.Size = new System.Drawing.Size(70, 15);
			this.lblGraphType.TabIndex = 47;
			this.lblGraphType.Text = "GraphType:";
			// 
			// chkAreaFill
			// 
			this.chkAreaFill.AutoSize = true;
			this.chkAreaFill.Location = new System.Drawing.Point(252, 430);
			this.chkAreaFill.Name = "chkAreaFill";
			this.chkAreaFill.Size = new System.Drawing.Size(67, 19);
			this.chkAreaFill.TabIndex = 48;
			this.chkAreaFill.Text = "AreaFill";
			this.chkAreaFill.UseVisualStyleBackColor = true;
			this.chkAreaFill.CheckedChanged += new System.EventHandler(this.chkAreaFill_CheckedChanged);
			// 
			// lblDemonstrate
			// 
			this.lblDemonstrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.lblDemonstrate.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblDemonstrate.ForeColor = System.Drawing.Color.Purple;
			this.lblDemonstrate.Location = new System.Drawing.Point(66, 471);
			this.lblDemonstrate.Name = "lblDemonstrate";
			this.lblDemonstrate.Size = new System.Drawing.Size(485, 71);
			this.lblDemonstrate.TabIndex = 51;
			this.lblDemonstrate.Text = resources.GetString("lblDemonstrate.Text");
			// 
			// frmDiscontinuous
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 15F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(621, 607);
			this.Controls.Add(this.lblDemonstrate);
			this.Controls.Add(this.chkAreaFill);
			this.Controls.Add(this.lblGraphType);
			this.Controls.Add(this.cmbGraphType);
			this.Controls.Add(this.btnClearAllBrokenPoints);
			this.Controls.Add(this.btnPause);
			this.Controls.Add(this.Trend6);
			this.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Name = "frmDiscontinuous";
			this.Text = "Discontinuous Curve Demo";
			this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.frmDiscontinuous_FormClosing);
			this.Load += new System.EventHandler(this.frmDiscoutinuous_Load);
			this.ResumeLayout(false);
			this.PerformLayout();
		}

	    #endregion

	    //Timer6
        private double m_BrokenTime = 0.0;
        /// <summary>
        /// Grows by 20 degrees per tick and returns to 0 once it passes 3600, which keeps it
        /// bounded.
        /// </summary>
        private int m_Angle = 0;
		private void Timer6_Tick(object sender, System.EventArgs e)
		{
            double dCurDouble = DateToDouble(DateTime.Now);
            // Keeps the X of the newest point so btnPause_Click can place the break right after
            // it.
            m_BrokenTime = dCurDouble;

            // Converts degrees to radians and shifts the sine into 4..6; for example, m_Angle 90
            // gives 5 + 1 = 6.
            double dValue = 5.0 + Math.Sin((m_Angle * 2 * 3.1415927) / 360.0);

			Trend6.cstAddXY(0,dCurDouble,dValue);

			Trend6.cstRedrawDynamic();

            m_Angle += 20;
            if (m_Angle > 3600)
            {
                m_Angle = 0;
            }
		}
		private void Trend6_cstDataCursorChanged(double X)
		{
			string strX;
			string strY;

			strY = Trend6.cstCursorValue(0).ToString("##0.0");
            // Converts X back to a DateTime so the HH:mm:ss format set in Load applies.
            strX = DoubleToDate(X).ToString(Trend6.XLabelFormat);

			Trend6.DataCursorWindowtext = "[X=" + strX + "] , [Y=" + strY + "]";	
		}
		//Timer6
		private void btnPause_Click(object sender, System.EventArgs e)
		{
			Timer6.Enabled = !(Timer6.Enabled);
			if (Timer6.Enabled)
			{
				btnPause.Text = "Pause";
                // Runs only on resume, placing the break at the last X plotted before the pause.
                Trend6.cstAddBrokenPoint(0, m_BrokenTime);
			}
			else
			{
				btnPause.Text = "Run";
			}
		}

        private double DateToDouble(System.DateTime dt)
        {
            // Subtracting the base day's noon and adding 0.5 gives days since that day's midnight;
            // 06:00 on the next day gives 0.75 + 0.5 = 1.25.
            return (new System.TimeSpan(
                 dt.Ticks - (new System.DateTime(1899, 12, 30, 12, 0, 0)).Ticks).TotalDays + 0.5);
        }

        private System.DateTime DoubleToDate(double dt)
        {
            // Inverse of DateToDouble: 1.25 gives noon plus 0.75 days, which is 06:00 on the next
            // day.
            return (new System.DateTime(1899, 12, 30, 12, 0, 0)).AddDays(dt - 0.5);
        }

		private void frmDiscoutinuous_Load(object sender, System.EventArgs e)
		{
            // With AutoRedraw off, every handler must call cstRedrawDynamic itself.
            Trend6.AutoRedraw = false;
            Trend6.cstAllocateBuffer();
            Trend6.XMax = DateToDouble(System.DateTime.Now);
            // 1/1440 of a day is 60 seconds.
            Trend6.XMin = Trend6.XMax - 1.0 / 1440.0; // 60 seconds time
            Trend6.cstSetXDisplay(Trend6.XMin, Trend6.XMax);
			Trend6.XLabelFormat = "HH:mm:ss";
		}

        private void btnClearAllBrokenPoints_Click(object sender, EventArgs e)
        {
            Trend6.cstClearAllBrokenPoints();
            Trend6.cstRedrawDynamic();

        }

        private void cmbGraphType_SelectedIndexChanged(object sender, EventArgs e)
        {
            // The selected index equals the numeric prefix of each item, 0 to 3.
            Trend6.Vars[0].GraphType = cmbGraphType.SelectedIndex;
            Trend6.cstRedrawDynamic();
        }

        private void chkAreaFill_CheckedChanged(object sender, EventArgs e)
        {
            Trend6.Vars[0].AreaFill = chkAreaFill.Checked;
            Trend6.cstRedrawDynamic();
         
        }

        private void frmDiscontinuous_FormClosing(object sender, FormClosingEventArgs e)
        {
            Timer6.Enabled = false;
        }

    }
}
