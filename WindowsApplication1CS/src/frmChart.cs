/*
 * Runs a live trend-chart demo. Each Timer1 tick computes five synthetic series from the shared
 * phase counter m_Angle and pushes them into Trend1, then redraws the dynamic part unless the
 * chart is paused. The buttons, radio groups and the GridMove box change Trend1's pause state,
 * orientation, direction, display mode, grid movement and the tick rate, and each change is
 * followed by cstRedraw or cstRedrawDynamic. At load the buffer is allocated before
 * InitializeTrend, and Clear runs cstClearAll before InitializeTrend. Print scales Trend1's
 * current image onto the page.
 */
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;


namespace WindowsApplication1
{
	/// <summary>
	/// The form owns one Trend and all of its child items, and creates them in InitializeComponent
	/// on the components container.
	/// </summary>
	public class frmChart : Form
	{
		/// <summary>
		/// TrackItem1 carries ScaleItem1, and TrackItem2 carries ScaleItem2 and ScaleItem3.
		/// VarItem4 and VarItem5 set TrackID 1, and the other three vars leave TrackID unset.
		/// </summary>
		private ZALVAREX.Win.TrendComponent.TrackItem TrackItem1;
		private ZALVAREX.Win.TrendComponent.TrackItem TrackItem2;
		/// <summary>
		/// ScaleItem3 is fixed to 0..1 and covers half the track (StopPos 0.5). VarItem4 selects it
		/// through ScaleID 1, and that var receives the 0/1 flag.
		/// </summary>
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem1;
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem2;
        private Timer Timer1;
		/// <summary>
		/// The order of the Vars.AddRange call makes VarItem1..VarItem5 into Vars[0]..Vars[4],
		/// which are the indices passed to cstAddY and cstAddYArray.
		/// </summary>
		private ZALVAREX.Win.TrendComponent.VarItem VarItem1;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem2;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem3;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem4;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem5;
		/// <summary>
		/// Both bands sit on ScaleItem2: red from 6 to 8 and blue from -8 to -6.
		/// </summary>
		private ZALVAREX.Win.TrendComponent.BandItem BandItem1;
		private ZALVAREX.Win.TrendComponent.BandItem BandItem2;
		/// <summary>
		/// The legends are added in order as Legends[0]..Legends[4], labelled Line1..Line5.
		/// </summary>
		private ZALVAREX.Win.TrendComponent.LegendItem LegendItem1;
		private ZALVAREX.Win.TrendComponent.LegendItem LegendItem2;
		private ZALVAREX.Win.TrendComponent.LegendItem LegendItem3;
		private ZALVAREX.Win.TrendComponent.LegendItem LegendItem4;
		private ZALVAREX.Win.TrendComponent.LegendItem LegendItem5;
        /// <summary>
        /// The PrintPage handler of this document draws the chart image.
        /// </summary>
        private System.Drawing.Printing.PrintDocument PrintDocument1;
        private GroupBox GroupBox4;
        private RadioButton radVeryFast;
        private RadioButton radFast;
        private RadioButton radSlow;
        private CheckBox chkGridMove;
        private Button btnPrint;
        private Button btnClear;
        private Button btnPause;
        private GroupBox GroupBox3;
        private RadioButton radSweep;
        private RadioButton radScroll;
        private GroupBox GroupBox2;
        private RadioButton radBackward;
        private RadioButton radForward;
        private GroupBox GroupBox1;
        private RadioButton radVertical;
        private RadioButton radHorizontal;
        /// <summary>
        /// The designer sets Trend1's BufferSize to 300 and its X range to 0..40, and
        /// InitializeTrend sets the same range again.
        /// </summary>
        private ZALVAREX.Win.TrendComponent.Trend Trend1;
        private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem3;
        private ZALVAREX.Win.TrendComponent.CaptionItem CaptionItem1;

	    /// <summary>
	    /// This phase counter is shared by AddValue and AddValueArray. It advances 10 per sample
	    /// and wraps to 0, and Clear does not reset it, so the curves resume from the current
	    /// phase.
	    /// </summary>
	    int m_Angle = 0;

		// Dispose
		protected override void Dispose(bool disposing)
		{
            // Timer1 and every trend item are created on this container, so disposing it also
            // stops and releases the timer.
            if(disposing && (components != null)) components.Dispose();
            
			base.Dispose(disposing);
		}
		// Designer generated code
		private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Only builds the controls. The trend buffer is allocated later, in frmChart_Load.
        /// </summary>
        public frmChart()
        {
            //
            // Required for Windows Form Designer support
            //
            InitializeComponent();
        }

        private void Timer1_Tick(object sender, System.EventArgs e)
        {
            // At the 10 ms "Very Fast" interval, each tick pushes 100 samples per variable instead
            // of one.
            if (radVeryFast.Checked == true)
            {
                AddValueArray();
            }
            else
            {
                AddValue();
            }
        }

        /// <summary>
        /// AddValue and AddValueArray skip cstRedrawDynamic while paused. The full cstRedraw at the
        /// end is therefore what shows the new caption text.
        /// </summary>
        private void btnPause_Click(object sender, System.EventArgs e)
        {
            if (Trend1.Pause == false)
            {
                Trend1.Pause = true;
                CaptionItem1.Text = "Continues to cache data while paused";
                btnPause.Text = "Run";
            }
            else
            {
                Trend1.Pause = false;
                CaptionItem1.Text = "Century Soar Super Trend";
                btnPause.Text = "Pause";
            }
            Trend1.cstRedraw();

        }

        private void btnClear_Click(object sender, System.EventArgs e)
        {
            // InitializeTrend must follow cstClearAll to restore the X range and each variable's
            // LastX.
            Trend1.cstClearAll();
            InitializeTrend();
            // m_Angle is left as it is, so after a clear the samples continue the current waveform
            // rather than restart at the m_Angle = 0 values.
            Trend1.cstRedrawDynamic();
        }

        private void btnPrint_Click(object sender, System.EventArgs e)
        {
            PrintDialog PrintDialog1 = new PrintDialog();
            PrintDialog1.Document = PrintDocument1;

            DialogResult result = PrintDialog1.ShowDialog();

            // The document prints only on OK. Cancelling the dialog leaves the document untouched.
            if (result == DialogResult.OK) PrintDocument1.Print();

        }

        private void PrintDocument1_PrintPage(object sender, System.Drawing.Printing.PrintPageEventArgs e)
        {
            Rectangle PaperRect;
            //get image for printing
            Bitmap TempBitmap = (Bitmap)Trend1.Image;

            PaperRect = e.MarginBounds;
            // The chart image is stretched into a fixed 400 × 300 area at the top-left margin
            // corner, whatever the page size.
            PaperRect.Width = 400;
            PaperRect.Height = 300;

            // When the component has no image, a message box is shown from inside the print
            // callback and nothing is drawn on the page.
            if (TempBitmap == null)
            {
                MessageBox.Show("Nothing Print!");
            }
            else
            {
                e.Graphics.DrawImage(TempBitmap, PaperRect);
            }

        }

        /// <summary>
        /// Both buttons of the group are wired here, so one click raises this once per button and
        /// redraws each time.
        /// </summary>
        private void radHorizontal_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            // The test is on sender, not on Checked. Each of the two events therefore writes a
            // different orientation, and the event raised last decides the result.
            if (sender == radHorizontal)
            {
                Trend1.Orientation = ZALVAREX.Win.TrendComponent.Trend.OrientationConstants.cstOrientationHorizontal;
            }
            else
            {
                Trend1.Orientation = ZALVAREX.Win.TrendComponent.Trend.OrientationConstants.cstOrientationVertical;
            }
            Trend1.cstRedraw();
        }

        /// <summary>
        /// Same pattern as the orientation handler, with both direction buttons wired here. A
        /// direction change redraws only the dynamic part.
        /// </summary>
        private void radForward_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            if (sender == radForward)
            {
                Trend1.Direction = ZALVAREX.Win.TrendComponent.Trend.DirectionConstants.cstForward;
            }
            else
            {
                Trend1.Direction = ZALVAREX.Win.TrendComponent.Trend.DirectionConstants.cstBackward;
            }
            Trend1.cstRedrawDynamic();
        }

        private void radScroll_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            if (sender == radScroll)
            {
                Trend1.DisplayMode = ZALVAREX.Win.TrendComponent.Trend.DisplayModeConstants.cstScroll;
            }
            else
            {
                Trend1.DisplayMode = ZALVAREX.Win.TrendComponent.Trend.DisplayModeConstants.cstSweep;
            }
            // Setting the checkbox raises chkGridMove_CheckedChanged. That handler writes GridMove
            // back only in scroll mode, so in sweep mode the box just mirrors the component.
            chkGridMove.Checked = Trend1.GridMove;
            Trend1.cstRedraw();
        }

        private void chkGridMove_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            // GridMove is applied only in scroll mode, so toggling the box in sweep mode leaves
            // the chart unchanged.
            if (Trend1.DisplayMode == ZALVAREX.Win.TrendComponent.Trend.DisplayModeConstants.cstScroll)
            {
                Trend1.GridMove = chkGridMove.Checked;
                Trend1.cstRedraw();
            }
        }

        /// <summary>
        /// All three speed buttons share this handler. The 500 ms default set in
        /// InitializeComponent matches radSlow being checked initially.
        /// </summary>
        private void radSlow_Click(object sender, System.EventArgs e)
        {
            // Click is used rather than CheckedChanged, so the handler runs once, for the button
            // that was clicked.
            if(sender == radSlow)
            {
                Timer1.Interval = 500;
            }
            else if(sender == radFast)
            {
                Timer1.Interval = 50;
            }
            else if(sender == radVeryFast)
            {
                // Besides shortening the interval, having radVeryFast checked makes Timer1_Tick
                // switch to AddValueArray, because that flag is read again on every tick.
                Timer1.Interval = 10;
            }

        }



        /// <summary>
        /// Each series is sin((m_Angle+30)·2π/P). P is 180, 270 and 360 for vars 0, 1 and 2, so at
        /// 10 units per sample var 1 repeats every 27 samples and var 2 every 36. Var 0 takes the
        /// absolute value, which halves its period to 9 samples.
        /// </summary>
        private void AddValue()
        {
            double Value;
            double Flag;

            // Every sample is driven by m_Angle alone. At m_Angle = 0 the five values are about
            // 8.90, 2.57, 4.00, 0 and 3.00. Var 0 stays within 5..9.5, var 1 within -4..4 and var
            // 2 within -8..8.
            Value = 5 + System.Math.Abs(4.5*System.Math.Sin((float)(m_Angle + 30)*2*3.1415927/180));
            Trend1.cstAddY(0 , Value);
            Value = 4*System.Math.Sin((float)(m_Angle + 30)*2*3.1415927/270);
            Trend1.cstAddY(1 , Value);
            Value = 8*System.Math.Sin((float)(m_Angle + 30)*2*3.1415927/360);
            Trend1.cstAddY(2 , Value);
            // The flag comes from var 2's value and is 1 only when |8·sin| > 5. It feeds var 3,
            // which is drawn on the 0..1 scale of the second track.
            if ((Value > 5) | (Value < -5))
            {
                Flag = 1;
            }
            else
            {
                Flag = 0 ;
            }
            Trend1.cstAddY(3 , Flag);
            // Var 4 is var 2 shifted down by 1, so it ranges from -9 to 7.
            Value = Value - 1;
            Trend1.cstAddY(4 , Value);
            // While paused, samples are still added to the buffer and only the redraw is skipped.
            if (Trend1.Pause == false)
            {
                Trend1.cstRedrawDynamic();
            }
            // Advancing the counter after the samples are added means the first sample after load
            // uses m_Angle = 0.
            m_Angle = m_Angle + 10;
            // The wrap happens only after passing 3600, so every angle actually used lies in
            // 0..3600.
            if (m_Angle > 3600)
            {
                m_Angle = 0;
            }
        }

        /// <summary>
        /// Produces the same five series as AddValue, 100 samples at a time, so one call advances
        /// m_Angle by 1000 units. The five arrays are allocated again on every call.
        /// </summary>
        private void AddValueArray()
        {
            double[] x = new double[100];
            double[] y = new double[100];
            double[] z = new double[100];
            double[] k = new double[100];
            double[] w = new double[100];



            // The angle advances once per element, so a batch of 100 continues the same sequence
            // that AddValue would produce one sample at a time.
            for (int i = 0; i <= 99; i++)
            {
                x[i] = 5 + System.Math.Abs(4.5*System.Math.Sin((float)(m_Angle + 30)*2*3.1415927/180));
                y[i] = 4*System.Math.Sin((float)(m_Angle + 30)*2*3.1415927/270);
                z[i] = 8*System.Math.Sin((float)(m_Angle + 30)*2*3.1415927/360);
                if ((z[i] > 5) | (z[i] < -5))
                {
                    k[i] = 1;
                }
                else
                {
                    k[i] = 0;
                }
                w[i] = z[i] - 1;
                m_Angle = m_Angle + 10;
                // The wrap check sits inside the loop, so a batch that crosses 3600 restarts at 0
                // partway through.
                if (m_Angle > 3600)
                {
                    m_Angle = 0;
                }
            }

            // The series go in the same index order 0..4 that AddValue uses, one 100-element array
            // per variable.
            Trend1.cstAddYArray(0 , ref x);
            Trend1.cstAddYArray(1 , ref y);
            Trend1.cstAddYArray(2 , ref z);
            Trend1.cstAddYArray(3 , ref k);
            Trend1.cstAddYArray(4 , ref w);
            // The redraw happens once per batch, not once per sample, and is skipped while paused
            // just as in AddValue.
            if (Trend1.Pause == false)
            {
                Trend1.cstRedrawDynamic();
            }
        }

        /// <summary>
        /// AutoRedraw is turned off here. The form then redraws through its explicit cstRedraw and
        /// cstRedrawDynamic calls. The routine is used both at load and after cstClearAll.
        /// </summary>
        private void InitializeTrend()
        {
            Trend1.AutoRedraw = false;
            Trend1.XMin = 0;
            Trend1.XMax = 40;
            Trend1.cstSetXDisplay(0 , 40);
            // The bound 4 matches the five entries added to Vars and Legends.
            for (int i = 0; i <= 4; i++)
            {
                Trend1.Vars[i].LastX = -1;
            }
            // Legend swatches take each variable's point colour, replacing the red set in
            // InitializeComponent.
            Trend1.Legends[0].FillStartColor = Trend1.Vars[0].PointFillStartColor;
            Trend1.Legends[1].FillStartColor = Trend1.Vars[1].PointFillStartColor;
            Trend1.Legends[2].FillStartColor = Trend1.Vars[2].PointFillStartColor;
            Trend1.Legends[3].FillStartColor = Trend1.Vars[3].PointFillStartColor;
            Trend1.Legends[4].FillStartColor = Trend1.Vars[4].PointFillStartColor;

        }

        private void frmChart_Load(object sender, System.EventArgs e)
        {
            // The buffer, sized by BufferSize (300), is allocated before the trend is initialised
            // and filled.
            Trend1.cstAllocateBuffer();
            InitializeTrend();
        }

        private void frmChart_FormClosing(object sender, System.Windows.Forms.FormClosingEventArgs e)
        {
            // Stopping the timer keeps ticks from adding data while the form closes.
            Timer1.Enabled = false;
        }

        /// <summary>
        /// Builds and wires every control. The order of the Captions, Legends, Tracks and Vars
        /// AddRange calls sets the indices used by Vars[i], Legends[i] and the cstAddY calls. The
        /// timer starts enabled at 500 ms, and Slow, Scroll, Forward, Horizontal and GridMove start
        /// checked.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.Timer1 = new System.Windows.Forms.Timer(this.components);
            this.PrintDocument1 = new System.Drawing.Printing.PrintDocument();
            this.GroupBox4 = new System.Windows.Forms.GroupBox();
            this.radVeryFast = new System.Windows.Forms.RadioButton();
            this.radFast = new System.Windows.Forms.RadioButton();
            this.radSlow = new System.Windows.Forms.RadioButton();
            this.chkGridMove = new System.Windows.Forms.CheckBox();
            this.btnPrint = new System.Windows.Forms.Button();
            this.btnClear = new System.Windows.Forms.Button();
            this.btnPause = new System.Windows.Forms.Button();
            this.GroupBox3 = new System.Windows.Forms.GroupBox();
            this.radSweep = new System.Windows.Forms.RadioButton();
            this.radScroll = new System.Windows.Forms.RadioButton();
            this.GroupBox2 = new System.Windows.Forms.GroupBox();
            this.radBackward = new System.Windows.Forms.RadioButton();
            this.radForward = new System.Windows.Forms.RadioButton();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.radVertical = new System.Windows.Forms.RadioButton();
            this.radHorizontal = new System.Windows.Forms.RadioButton();
            this.Trend1 = new ZALVAREX.Win.TrendComponent.Trend();
            this.CaptionItem1 = new ZALVAREX.Win.TrendComponent.CaptionItem(this.components);
            this.LegendItem1 = new ZALVAREX.Win.TrendComponent.LegendItem(this.components);
            this.LegendItem2 = new ZALVAREX.Win.TrendComponent.LegendItem(this.components);
            this.LegendItem3 = new ZALVAREX.Win.TrendComponent.LegendItem(this.components);
            this.LegendItem4 = new ZALVAREX.Win.TrendComponent.LegendItem(this.components);
            this.LegendItem5 = new ZALVAREX.Win.TrendComponent.LegendItem(this.components);
            this.TrackItem1 = new ZALVAREX.Win.TrendComponent.TrackItem(this.components);
            this.ScaleItem1 = new ZALVAREX.Win.TrendComponent.ScaleItem(this.components);
            this.TrackItem2 = new ZALVAREX.Win.TrendComponent.TrackItem(this.components);
            this.ScaleItem2 = new ZALVAREX.Win.TrendComponent.ScaleItem(this.components);
            this.BandItem1 = new ZALVAREX.Win.TrendComponent.BandItem(this.components);
            this.BandItem2 = new ZALVAREX.Win.TrendComponent.BandItem(this.components);
            this.ScaleItem3 = new ZALVAREX.Win.TrendComponent.ScaleItem(this.components);
            this.VarItem1 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
            this.VarItem2 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
            this.VarItem3 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
            this.VarItem4 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
            this.VarItem5 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
            this.GroupBox4.SuspendLayout();
            this.GroupBox3.SuspendLayout();
            this.GroupBox2.SuspendLayout();
            this.GroupBox1.SuspendLayout();
            this.SuspendLayout();
            // 
            // Timer1
            // 
            this.Timer1.Enabled = true;
            this.Timer1.Interval = 500;
            this.Timer1.Tick += new System.EventHandler(this.Timer1_Tick);
            // 
            // PrintDocument1
            // 
            this.PrintDocument1.PrintPage += new System.Drawing.Printing.PrintPageEventHandler(this.PrintDocument1_PrintPage);
            // 
            // GroupBox4
            // 
            this.GroupBox4.Controls.Add(this.radVeryFast);
            this.GroupBox4.Controls.Add(this.radFast);
            this.GroupBox4.Controls.Add(this.radSlow);
            this.GroupBox4.Location = new System.Drawing.Point(58, 466);
            this.GroupBox4.Name = "GroupBox4";
            this.GroupBox4.Size = new System.Drawing.Size(88, 67);
            this.GroupBox4.TabIndex = 34;
            this.GroupBox4.TabStop = false;
            this.GroupBox4.Text = "Speed:";
            // 
            // radVeryFast
            // 
            this.radVeryFast.Location = new System.Drawing.Point(11, 48);
            this.radVeryFast.Name = "radVeryFast";
            this.radVeryFast.Size = new System.Drawing.Size(75, 17);
            this.radVeryFast.TabIndex = 2;
            this.radVeryFast.Text = "Very Fast";
            this.radVeryFast.Click += new System.EventHandler(this.radSlow_Click);
            // 
            // radFast
            // 
            this.radFast.Location = new System.Drawing.Point(11, 31);
            this.radFast.Name = "radFast";
            this.radFast.Size = new System.Drawing.Size(60, 17);
            this.radFast.TabIndex = 1;
            this.radFast.Text = "Fast";
            this.radFast.Click += new System.EventHandler(this.radSlow_Click);
            // 
            // radSlow
            // 
            this.radSlow.Checked = true;
            this.radSlow.Location = new System.Drawing.Point(11, 15);
            this.radSlow.Name = "radSlow";
            this.radSlow.Size = new System.Drawing.Size(68, 17);
            this.radSlow.TabIndex = 0;
            this.radSlow.TabStop = true;
            this.radSlow.Text = "Slow";
            this.radSlow.Click += new System.EventHandler(this.radSlow_Click);
            // 
            // chkGridMove
            // 
            this.chkGridMove.Checked = true;
            this.chkGridMove.CheckState = System.Windows.Forms.CheckState.Checked;
            this.chkGridMove.Location = new System.Drawing.Point(59, 538);
            this.chkGridMove.Name = "chkGridMove";
            this.chkGridMove.Size = new System.Drawing.Size(78, 18);
            this.chkGridMove.TabIndex = 33;
            this.chkGridMove.Text = "GridMove";
            this.chkGridMove.CheckedChanged += new System.EventHandler(this.chkGridMove_CheckedChanged);
            // 
            // btnPrint
            // 
            this.btnPrint.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnPrint.Location = new System.Drawing.Point(179, 48);
            this.btnPrint.Name = "btnPrint";
            this.btnPrint.Size = new System.Drawing.Size(60, 24);
            this.btnPrint.TabIndex = 29;
            this.btnPrint.Text = "Print";
            this.btnPrint.Click += new System.EventHandler(this.btnPrint_Click);
            // 
            // btnClear
            // 
            this.btnClear.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnClear.Location = new System.Drawing.Point(119, 48);
            this.btnClear.Name = "btnClear";
            this.btnClear.Size = new System.Drawing.Size(60, 24);
            this.btnClear.TabIndex = 28;
            this.btnClear.Text = "Clear";
            this.btnClear.Click += new System.EventHandler(this.btnClear_Click);
            // 
            // btnPause
            // 
            this.btnPause.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnPause.Location = new System.Drawing.Point(59, 48);
            this.btnPause.Name = "btnPause";
            this.btnPause.Size = new System.Drawing.Size(60, 24);
            this.btnPause.TabIndex = 27;
            this.btnPause.Text = "Pause";
            this.btnPause.Click += new System.EventHandler(this.btnPause_Click);
            // 
            // GroupBox3
            // 
            this.GroupBox3.Controls.Add(this.radSweep);
            this.GroupBox3.Controls.Add(this.radScroll);
            this.GroupBox3.Location = new System.Drawing.Point(347, 466);
            this.GroupBox3.Name = "GroupBox3";
            this.GroupBox3.Size = new System.Drawing.Size(95, 67);
            this.GroupBox3.TabIndex = 26;
            this.GroupBox3.TabStop = false;
            this.GroupBox3.Text = "DisplayMode:";
            // 
            // radSweep
            // 
            this.radSweep.Location = new System.Drawing.Point(11, 41);
            this.radSweep.Name = "radSweep";
            this.radSweep.Size = new System.Drawing.Size(80, 17);
            this.radSweep.TabIndex = 1;
            this.radSweep.Text = "Sweep";
            this.radSweep.CheckedChanged += new System.EventHandler(this.radScroll_CheckedChanged);
            // 
            // radScroll
            // 
            this.radScroll.Checked = true;
            this.radScroll.Location = new System.Drawing.Point(11, 18);
            this.radScroll.Name = "radScroll";
            this.radScroll.Size = new System.Drawing.Size(80, 17);
            this.radScroll.TabIndex = 0;
            this.radScroll.TabStop = true;
            this.radScroll.Text = "Scroll";
            this.radScroll.CheckedChanged += new System.EventHandler(this.radScroll_CheckedChanged);
            // 
            // GroupBox2
            // 
            this.GroupBox2.Controls.Add(this.radBackward);
            this.GroupBox2.Controls.Add(this.radForward);
            this.GroupBox2.Location = new System.Drawing.Point(250, 466);
            this.GroupBox2.Name = "GroupBox2";
            this.GroupBox2.Size = new System.Drawing.Size(91, 67);
            this.GroupBox2.TabIndex = 25;
            this.GroupBox2.TabStop = false;
            this.GroupBox2.Text = "Direction:";
            // 
            // radBackward
            // 
            this.radBackward.Location = new System.Drawing.Point(9, 41);
            this.radBackward.Name = "radBackward";
            this.radBackward.Size = new System.Drawing.Size(77, 17);
            this.radBackward.TabIndex = 1;
            this.radBackward.Text = "Backward";
            this.radBackward.CheckedChanged += new System.EventHandler(this.radForward_CheckedChanged);
            // 
            // radForward
            // 
            this.radForward.Checked = true;
            this.radForward.Location = new System.Drawing.Point(9, 18);
            this.radForward.Name = "radForward";
            this.radForward.Size = new System.Drawing.Size(77, 17);
            this.radForward.TabIndex = 0;
            this.radForward.TabStop = true;
            this.radForward.Text = "Forward";
            this.radForward.CheckedChanged += new System.EventHandler(this.radForward_CheckedChanged);
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.radVertical);
            this.GroupBox1.Controls.Add(this.radHorizontal);
            this.GroupBox1.Location = new System.Drawing.Point(151, 466);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(93, 67);
            this.GroupBox1.TabIndex = 24;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Orientation:";
            // 
            // radVertical
            // 
            this.radVertical.Location = new System.Drawing.Point(11, 41);
            this.radVertical.Name = "radVertical";
            this.radVertical.Size = new System.Drawing.Size(76, 17);
            this.radVertical.TabIndex = 1;
            this.radVertical.Text = "Vertical";
            this.radVertical.CheckedChanged += new System.EventHandler(this.radHorizontal_CheckedChanged);
            // 
            // radHorizontal
            // 
            this.radHorizontal.Checked = true;
            this.radHorizontal.Location = new System.Drawing.Point(10, 18);
            this.radHorizontal.Name = "radHorizontal";
            this.radHorizontal.Size = new System.Drawing.Size(80, 17);
            this.radHorizontal.TabIndex = 0;
            this.radHorizontal.TabStop = true;
            this.radHorizontal.Text = "Horizontal";
            this.radHorizontal.CheckedChanged += new System.EventHandler(this.radHorizontal_CheckedChanged);
            // 
            // Trend1
            // 
            this.Trend1.AreaHeight = 0.79;
            this.Trend1.AreaLeft = 0.09;
            this.Trend1.AreaTop = 0.11;
            this.Trend1.AreaWidth = 0.84;
            this.Trend1.BackFillEndColor = System.Drawing.Color.Black;
            this.Trend1.BackFillStartColor = System.Drawing.SystemColors.Control;
            this.Trend1.BorderColor = System.Drawing.SystemColors.Control;
            this.Trend1.BorderGradientMode = ((short)(0));
            this.Trend1.BorderLight = System.Drawing.Color.White;
            this.Trend1.BorderShadow = System.Drawing.SystemColors.ControlDark;
            this.Trend1.BorderWidth = 3;
            this.Trend1.BufferSize = 300;
            this.Trend1.Captions.AddRange(new ZALVAREX.Win.TrendComponent.CaptionItem[] {
            this.CaptionItem1});
            this.Trend1.DataCursorColor = System.Drawing.Color.SpringGreen;
            this.Trend1.DataCursorWindowBackFillEndColor = System.Drawing.Color.Black;
            this.Trend1.DataCursorWindowBackFillStartColor = System.Drawing.Color.LightYellow;
            this.Trend1.DataCursorWindowBorderColor = System.Drawing.Color.White;
            this.Trend1.DataCursorWindowtext = null;
            this.Trend1.DataCursorWindowTextColor = System.Drawing.Color.Black;
            this.Trend1.DataCursorWindowtextFont = new System.Drawing.Font("Arial", 9F);
            this.Trend1.DataCursorX = 5;
            this.Trend1.DigitalFont = new System.Drawing.Font("Arial", 10F);
            this.Trend1.GraphicSmooth = ((short)(1));
            this.Trend1.GridColor = System.Drawing.Color.Gray;
            this.Trend1.GridFore = true;
            this.Trend1.InLineWidth = 1;
            this.Trend1.Legends.AddRange(new ZALVAREX.Win.TrendComponent.LegendItem[] {
            this.LegendItem1,
            this.LegendItem2,
            this.LegendItem3,
            this.LegendItem4,
            this.LegendItem5});
            this.Trend1.Location = new System.Drawing.Point(58, 80);
            this.Trend1.MinorTicLen = 3;
            this.Trend1.Name = "Trend1";
            this.Trend1.OutLineWidth = 1;
            this.Trend1.Size = new System.Drawing.Size(506, 377);
            this.Trend1.SweepLineColor = System.Drawing.Color.White;
            this.Trend1.SweepLineWidth = 2;
            this.Trend1.TabIndex = 23;
            this.Trend1.Tracks.AddRange(new ZALVAREX.Win.TrendComponent.TrackItem[] {
            this.TrackItem1,
            this.TrackItem2});
            this.Trend1.TrackSeparation = 0.07;
            this.Trend1.Vars.AddRange(new ZALVAREX.Win.TrendComponent.VarItem[] {
            this.VarItem1,
            this.VarItem2,
            this.VarItem3,
            this.VarItem4,
            this.VarItem5});
            this.Trend1.XDisplayMax = 40F;
            this.Trend1.XLabelColor = System.Drawing.Color.Black;
            this.Trend1.XLabelFont = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Trend1.XLabelFormat = "##0";
            this.Trend1.XMax = 40F;
            this.Trend1.XMinorTicNum = ((short)(9));
            // 
            // CaptionItem1
            // 
            this.CaptionItem1.AlignMode = 4;
            this.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(211)))), ((int)(((byte)(211)))), ((int)(((byte)(211)))));
            this.CaptionItem1.BorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.CaptionItem1.BorderWidth = 0;
            this.CaptionItem1.Color = System.Drawing.Color.FromArgb(((int)(((byte)(164)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.CaptionItem1.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.CaptionItem1.Text = "Century Soar Super Trend";
            this.CaptionItem1.Width = 240;
            this.CaptionItem1.X = 135;
            this.CaptionItem1.Y = 153;
            // 
            // LegendItem1
            // 
            this.LegendItem1.BorderColor = System.Drawing.Color.Black;
            this.LegendItem1.FillEndColor = System.Drawing.Color.Black;
            this.LegendItem1.FillStartColor = System.Drawing.Color.Red;
            this.LegendItem1.Height = 8;
            this.LegendItem1.PictureTransColor = System.Drawing.Color.Blue;
            this.LegendItem1.Text = "Line1";
            this.LegendItem1.TextColor = System.Drawing.Color.Black;
            this.LegendItem1.TextFont = new System.Drawing.Font("Arial", 9F);
            this.LegendItem1.TextYOffset = -1;
            this.LegendItem1.Width = 16;
            this.LegendItem1.X = 0.08;
            this.LegendItem1.Y = 0.04;
            // 
            // LegendItem2
            // 
            this.LegendItem2.BorderColor = System.Drawing.Color.Black;
            this.LegendItem2.FillEndColor = System.Drawing.Color.Black;
            this.LegendItem2.FillStartColor = System.Drawing.Color.Red;
            this.LegendItem2.Height = 8;
            this.LegendItem2.PictureTransColor = System.Drawing.Color.Blue;
            this.LegendItem2.Text = "Line2";
            this.LegendItem2.TextColor = System.Drawing.Color.Black;
            this.LegendItem2.TextFont = new System.Drawing.Font("Arial", 9F);
            this.LegendItem2.TextYOffset = -1;
            this.LegendItem2.Width = 16;
            this.LegendItem2.X = 0.26;
            this.LegendItem2.Y = 0.04;
            // 
            // LegendItem3
            // 
            this.LegendItem3.BorderColor = System.Drawing.Color.Black;
            this.LegendItem3.FillEndColor = System.Drawing.Color.Black;
            this.LegendItem3.FillStartColor = System.Drawing.Color.Red;
            this.LegendItem3.Height = 8;
            this.LegendItem3.PictureTransColor = System.Drawing.Color.Blue;
            this.LegendItem3.Text = "Line3";
            this.LegendItem3.TextColor = System.Drawing.Color.Black;
            this.LegendItem3.TextFont = new System.Drawing.Font("Arial", 9F);
            this.LegendItem3.TextYOffset = -1;
            this.LegendItem3.Width = 16;
            this.LegendItem3.X = 0.47;
            this.LegendItem3.Y = 0.04;
            // 
            // LegendItem4
            // 
            this.LegendItem4.BorderColor = System.Drawing.Color.Black;
            this.LegendItem4.FillEndColor = System.Drawing.Color.Black;
            this.LegendItem4.FillStartColor = System.Drawing.Color.Red;
            this.LegendItem4.Height = 8;
            this.LegendItem4.PictureTransColor = System.Drawing.Color.Blue;
            this.LegendItem4.Text = "Line4";
            this.LegendItem4.TextColor = System.Drawing.Color.Black;
            this.LegendItem4.TextFont = new System.Drawing.Font("Arial", 9F);
            this.LegendItem4.TextYOffset = -1;
            this.LegendItem4.Width = 16;
            this.LegendItem4.X = 0.68;
            this.LegendItem4.Y = 0.04;
            // 
            // LegendItem5
            // 
            this.LegendItem5.BorderColor = System.Drawing.Color.Black;
            this.LegendItem5.FillEndColor = System.Drawing.Color.Black;
            this.LegendItem5.FillStartColor = System.Drawing.Color.Red;
            this.LegendItem5.Height = 8;
            this.LegendItem5.PictureTransColor = System.Drawing.Color.Blue;
            this.LegendItem5.Text = "Line5";
            this.LegendItem5.TextColor = System.Drawing.Color.Black;
            this.LegendItem5.TextFont = new System.Drawing.Font("Arial", 9F);
            this.LegendItem5.TextYOffset = -1;
            this.LegendItem5.Width = 16;
            this.LegendItem5.X = 0.85;
            this.LegendItem5.Y = 0.04;
            // 
            // TrackItem1
            // 
            this.TrackItem1.BackFillEndColor = System.Drawing.Color.Black;
            this.TrackItem1.BackFillStartColor = System.Drawing.Color.Black;
            this.TrackItem1.Scales.AddRange(new ZALVAREX.Win.TrendComponent.ScaleItem[] {
            this.ScaleItem1});
            this.TrackItem1.StopPos = 0.46499999999999997;
            this.TrackItem1.XTicColor = System.Drawing.Color.Black;
            this.TrackItem1.XTicLineStyle = ((short)(2));
            this.TrackItem1.XTicMode = ((short)(2));
            // 
            // ScaleItem1
            // 
            this.ScaleItem1.LabelColor = System.Drawing.Color.Blue;
            this.ScaleItem1.LabelFont = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ScaleItem1.LabelFormat = "##0";
            this.ScaleItem1.TicColor = System.Drawing.Color.Blue;
            this.ScaleItem1.TicLineStyle = ((short)(2));
            // 
            // TrackItem2
            // 
            this.TrackItem2.BackFillEndColor = System.Drawing.Color.Black;
            this.TrackItem2.BackFillStartColor = System.Drawing.Color.Black;
            this.TrackItem2.Scales.AddRange(new ZALVAREX.Win.TrendComponent.ScaleItem[] {
            this.ScaleItem2,
            this.ScaleItem3});
            this.TrackItem2.StartPos = 0.5349999999999999;
            this.TrackItem2.StopPos = 0.9999999999999999;
            this.TrackItem2.XTicColor = System.Drawing.Color.Black;
            this.TrackItem2.XTicLineStyle = ((short)(2));
            this.TrackItem2.XTicMode = ((short)(1));
            // 
            // ScaleItem2
            // 
            this.ScaleItem2.Bands.AddRange(new ZALVAREX.Win.TrendComponent.BandItem[] {
            this.BandItem1,
            this.BandItem2});
            this.ScaleItem2.LabelColor = System.Drawing.Color.Blue;
            this.ScaleItem2.LabelFont = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ScaleItem2.LabelFormat = "##0";
            this.ScaleItem2.TicColor = System.Drawing.Color.Blue;
            this.ScaleItem2.TicLineStyle = ((short)(2));
            // 
            // BandItem1
            // 
            this.BandItem1.Color = System.Drawing.Color.Red;
            this.BandItem1.StartValue = 6;
            this.BandItem1.StopValue = 8;
            // 
            // BandItem2
            // 
            this.BandItem2.Color = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(255)))));
            this.BandItem2.StartValue = -8;
            this.BandItem2.StopValue = -6;
            // 
            // ScaleItem3
            // 
            this.ScaleItem3.DisplayMax = 1F;
            this.ScaleItem3.DisplayMin = 0F;
            this.ScaleItem3.LabelColor = System.Drawing.Color.Blue;
            this.ScaleItem3.LabelFont = new System.Drawing.Font("Arial", 9F);
            this.ScaleItem3.LabelFormat = "##0";
            this.ScaleItem3.LabelOffset = ((short)(-2));
            this.ScaleItem3.MajorTicNum = ((short)(2));
            this.ScaleItem3.Max = 1F;
            this.ScaleItem3.Min = 0F;
            this.ScaleItem3.MinorTicNum = ((short)(0));
            this.ScaleItem3.SliderVisible = false;
            this.ScaleItem3.StopPos = 0.5F;
            this.ScaleItem3.TicColor = System.Drawing.Color.Blue;
            this.ScaleItem3.TicLineStyle = ((short)(2));
            this.ScaleItem3.TicMode = ((short)(1));
            // 
            // VarItem1
            // 
            this.VarItem1.DigitalColor = System.Drawing.Color.Black;
            this.VarItem1.GraphType = ((short)(1));
            this.VarItem1.LineColor = System.Drawing.Color.White;
            this.VarItem1.PointBorderColor = System.Drawing.Color.Black;
            this.VarItem1.PointFillEndColor = System.Drawing.Color.Black;
            this.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            // 
            // VarItem2
            // 
            this.VarItem2.AreaFill = true;
            this.VarItem2.DigitalColor = System.Drawing.Color.Black;
            this.VarItem2.LineColor = System.Drawing.Color.Blue;
            this.VarItem2.PointBorderColor = System.Drawing.Color.Black;
            this.VarItem2.PointFillEndColor = System.Drawing.Color.Black;
            this.VarItem2.PointFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            this.VarItem2.PointShape = ((short)(0));
            // 
            // VarItem3
            // 
            this.VarItem3.DigitalColor = System.Drawing.Color.Black;
            this.VarItem3.LineColor = System.Drawing.Color.SpringGreen;
            this.VarItem3.LineWidth = 0;
            this.VarItem3.PointBorderColor = System.Drawing.Color.Black;
            this.VarItem3.PointFillEndColor = System.Drawing.Color.Black;
            this.VarItem3.PointFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))));
            this.VarItem3.PointSize = 5;
            // 
            // VarItem4
            // 
            this.VarItem4.DigitalColor = System.Drawing.Color.Black;
            this.VarItem4.GraphType = ((short)(2));
            this.VarItem4.LineColor = System.Drawing.Color.Yellow;
            this.VarItem4.PointBorderColor = System.Drawing.Color.Black;
            this.VarItem4.PointFillEndColor = System.Drawing.Color.Black;
            this.VarItem4.PointFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))));
            this.VarItem4.ScaleID = ((short)(1));
            this.VarItem4.TrackID = ((short)(1));
            // 
            // VarItem5
            // 
            this.VarItem5.DigitalColor = System.Drawing.Color.Black;
            this.VarItem5.GraphType = ((short)(3));
            this.VarItem5.LineColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.VarItem5.LineWidth = 0;
            this.VarItem5.PointBorderColor = System.Drawing.Color.Black;
            this.VarItem5.PointFillEndColor = System.Drawing.Color.Black;
            this.VarItem5.PointFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.VarItem5.PointSize = 6;
            this.VarItem5.TrackID = ((short)(1));
            // 
            // frmChart
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 15F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(621, 607);
            this.Controls.Add(this.GroupBox4);
            this.Controls.Add(this.chkGridMove);
            this.Controls.Add(this.Trend1);
            this.Controls.Add(this.btnPrint);
            this.Controls.Add(this.GroupBox1);
            this.Controls.Add(this.btnClear);
            this.Controls.Add(this.GroupBox2);
            this.Controls.Add(this.btnPause);
            this.Controls.Add(this.GroupBox3);
            this.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Name = "frmChart";
            this.Text = "Chart Demo";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.frmChart_FormClosing);
            this.Load += new System.EventHandler(this.frmChart_Load);
            this.GroupBox4.ResumeLayout(false);
            this.GroupBox3.ResumeLayout(false);
            this.GroupBox2.ResumeLayout(false);
            this.GroupBox1.ResumeLayout(false);
            this.ResumeLayout(false);

        }
    }
}
