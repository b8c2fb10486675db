/*
 * A Windows Forms demo that plots three series over a logarithmic X axis from 0.01 to 1000 on a
 * trend chart whose single track has three Y scales. Load sets up the X axis and buffer, then
 * LoadLogData fills indexes 0 and 2 with random Y values and index 1 with fixed ones at the same
 * fourteen X points, and pins three annotations to the index 0 points. Buttons reload the data,
 * clip it with cstClearAfter and cstClearBefore, and toggle a list of the index 0 buffer. The
 * scale list and two check boxes read and write grid and slider visibility of the chosen scale.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace WindowsApplication1
{
	public class frmLog : Form
	{
		private ZALVAREX.Win.TrendComponent.TrackItem TrackItem1;
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem1;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem1;
		private ZALVAREX.Win.TrendComponent.BandItem BandItem1;
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem2;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem2;
		private ZALVAREX.Win.TrendComponent.CaptionItem CaptionItem1;
		private ZALVAREX.Win.TrendComponent.AnnotationItem AnnotationItem1;
		private ZALVAREX.Win.TrendComponent.AnnotationItem AnnotationItem2;
		private ZALVAREX.Win.TrendComponent.AnnotationItem AnnotationItem3;
		/// <summary>
		/// Stays false until frmLog_Load ends, so ListScale_SelectedIndexChanged ignores the
		/// selection that Load itself makes.
		/// </summary>
		private bool m_InitFlagBeforeLoad = false;
		private System.Windows.Forms.Button btnClipData;
		private System.Windows.Forms.Button btnLoadLogData;
		private ZALVAREX.Win.TrendComponent.Trend Trend4;
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem3;
		private System.Windows.Forms.CheckBox chkScaleSlider;
		private System.Windows.Forms.CheckBox chkGrid;
		private System.Windows.Forms.ListBox ListScale;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem3;
		private System.Windows.Forms.Button btnGetDataFromBuf;
		private System.Windows.Forms.ListBox lstData;

		public frmLog()
		{
			InitializeComponent();
		}

		private void LoadLogData()
		{
			// Row 0 holds X values and row 1 holds Y values, one column per point.
			double[,] TempXY = new double[2,14];
			Random TempRnd = new Random();

			Trend4.cstClearAll();

			// Next(5) yields 0 to 4, so each Y is its offset plus 0 to 4; point 0 lands in 3..7
			// and point 5 in -4..0.
			TempXY[0,0]=0.01;TempXY[1,0]=(3+TempRnd.Next(5));
			TempXY[0,1]=0.1;TempXY[1,1]=(-2+TempRnd.Next(5));
			TempXY[0,2]=1;TempXY[1,2]=1+TempRnd.Next(5);
			TempXY[0,3]=10;TempXY[1,3]=TempRnd.Next(5);
			TempXY[0,4]=20;TempXY[1,4]=-1+TempRnd.Next(5);
			TempXY[0,5]=30;TempXY[1,5]=-4+TempRnd.Next(5);
			TempXY[0,6]=40;TempXY[1,6]=1+TempRnd.Next(5);
			TempXY[0,7]=50;TempXY[1,7]=2+TempRnd.Next(5);
			TempXY[0,8]=60;TempXY[1,8]=-3+TempRnd.Next(5);
			TempXY[0,9]=70;TempXY[1,9]=1+TempRnd.Next(5);
			TempXY[0,10]=80;TempXY[1,10]=-2+TempRnd.Next(5);
			TempXY[0,11]=90;TempXY[1,11]=TempRnd.Next(5);
			TempXY[0,12]=100;TempXY[1,12]=4+TempRnd.Next(5);
			TempXY[0,13]=1000;TempXY[1,13]=5+TempRnd.Next(5);
			Trend4.cstAddXYArray(0,ref TempXY);

			//設定註解
			Trend4.Annotations[0].XValue = 0.1;
			// The annotations sit at columns 1, 2 and 0 and copy their Y before row 1 is
			// overwritten below; text shows one decimal, so 3 becomes "3.0".
			Trend4.Annotations[0].YValue = TempXY[1,1];//添加點的Ｙ値
			Trend4.Annotations[0].Text  =Trend4.Annotations[0].YValue.ToString("0.0");
			Trend4.Annotations[1].XValue = 1;
			Trend4.Annotations[1].YValue = TempXY[1,2];//添加點的Ｙ値
			Trend4.Annotations[1].Text  =Trend4.Annotations[1].YValue.ToString("0.0");
			Trend4.Annotations[2].XValue = 0.01;
			Trend4.Annotations[2].YValue = TempXY[1,0];//添加點的Ｙ値
			Trend4.Annotations[2].Text  =Trend4.Annotations[2].YValue.ToString("0.0");
					

			// The X row is reused and only Y is refilled, so the annotations keep the index 0
			// values.
			TempXY[1,0]=(3+TempRnd.Next(5));
			TempXY[1,1]=(-2+TempRnd.Next(5));
			TempXY[1,2]=1+TempRnd.Next(5);
			TempXY[1,3]=TempRnd.Next(5);
			TempXY[1,4]=-1+TempRnd.Next(5);
			TempXY[1,5]=-4+TempRnd.Next(5);
			TempXY[1,6]=1+TempRnd.Next(5);
			TempXY[1,7]=2+TempRnd.Next(5);
			TempXY[1,8]=-3+TempRnd.Next(5);
			TempXY[1,9]=1+TempRnd.Next(5);
			TempXY[1,10]=-2+TempRnd.Next(5);
			TempXY[1,11]=TempRnd.Next(5);
			TempXY[1,12]=4+TempRnd.Next(5);
			TempXY[1,13]=5+TempRnd.Next(5);
			Trend4.cstAddXYArray(2,ref TempXY);

			// Fixed powers of ten from 0.01 to 100 fit ScaleItem2's log range, the scale used by
			// VarItem2 (ScaleID 1).
			TempXY[1,0]=0.1;
			TempXY[1,1]=0.01;
			TempXY[1,2]=1;
			TempXY[1,3]=10;
			TempXY[1,4]=0.1;
			TempXY[1,5]=1;
			TempXY[1,6]=0.1;
			TempXY[1,7]=10;
			TempXY[1,8]=1;
			TempXY[1,9]=10;
			TempXY[1,10]=100;
			TempXY[1,11]=10;
			TempXY[1,12]=1;
			TempXY[1,13]=0.1;
			Trend4.cstAddXYArray(1,ref TempXY);

			Trend4.cstRedrawDynamic();
		}

		private void btnLoadLogData_Click(object sender, System.EventArgs e)
		{
			// LoadLogData clears everything first, so repeated clicks replace the data instead of
			// appending.
			LoadLogData();
			Trend4.cstRedrawDynamic();
		}

		private void btnClipData_Click(object sender, System.EventArgs e)
		{
			// The annotations keep their positions; only their text is blanked before the redraw.
			Trend4.cstClearAfter(100);
			Trend4.cstClearBefore(10);
			Trend4.Annotations[0].Text = "";
			Trend4.Annotations[1].Text = "";
			Trend4.Annotations[2].Text = "";
			Trend4.cstRedrawDynamic();

		}

		private void ListScale_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			if(!(m_InitFlagBeforeLoad))return;
			// Setting Checked raises the CheckedChanged handlers only when the value changes; they
			// write the same value back and redraw.
			chkGrid.Checked = Trend4.Tracks[0].Scales[ListScale.SelectedIndex].GridVisible;
			chkScaleSlider.Checked = Trend4.Tracks[0].Scales[ListScale.SelectedIndex].SliderVisible;
		}

		private void chkGrid_CheckedChanged(object sender, System.EventArgs e)
		{
			// The selected index 0..2 maps to Scale1..Scale3 of track 0.
			Trend4.Tracks[0].Scales[ListScale.SelectedIndex].GridVisible = chkGrid.Checked;
			Trend4.cstRedraw();
		}

		private void chkScaleSlider_CheckedChanged(object sender, System.EventArgs e)
		{
			Trend4.Tracks[0].Scales[ListScale.SelectedIndex].SliderVisible = chkScaleSlider.Checked;
			Trend4.cstRedraw();
		}

		private void frmLog_Load(object sender, System.EventArgs e)
		{
			// With AutoRedraw off, each handler that changes the chart calls a redraw itself.
			Trend4.AutoRedraw = false;
			// The buffer and X range are set before LoadLogData adds points.
			Trend4.cstAllocateBuffer();
			Trend4.XDataType = ZALVAREX.Win.TrendComponent.XDataType.LOG; 
			Trend4.XMax = 1000;
			Trend4.XMin = 0.01F;
			Trend4.cstSetXDisplay(Trend4.XMin,Trend4.XMax);

			LoadLogData();

			// This raises SelectedIndexChanged while the flag is still false; later selections
			// then sync the check boxes.
			ListScale.SelectedIndex = 0;
			m_InitFlagBeforeLoad = true;
		}
		
		#region "Windows 窗體設計師產生的程式碼 "

		//窗體覆寫 Dispose 以清除元件清單。
		protected override void Dispose(bool disposing)
		{
			if (disposing) {
				if (! (components == null)) {
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}

		//為 Windows 窗體設計師的必要項
		private System.ComponentModel.IContainer components = null;
	    
		//注意: 以下為 Windows 窗體設計師所需的程序
		//可以利用 Windows 窗體設計師進行修改
		//請不要使用程式碼編輯器進行修改
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.chkScaleSlider = new System.Windows.Forms.CheckBox();
			this.chkGrid = new System.Windows.Forms.CheckBox();
			this.ListScale = new System.Windows.Forms.ListBox();
			this.btnClipData = new System.Windows.Forms.Button();
			this.btnLoadLogData = new System.Windows.Forms.Button();
			this.Trend4 = new ZALVAREX.Win.TrendComponent.Trend();
			this.AnnotationItem1 = new ZALVAREX.Win.TrendComponent.AnnotationItem(components);
			this.AnnotationItem2 = new ZALVAREX.Win.TrendComponent.AnnotationItem(components);
			this.AnnotationItem3 = new ZALVAREX.Win.TrendComponent.AnnotationItem(components);
			this.CaptionItem1 = new ZALVAREX.Win.TrendComponent.CaptionItem(components);
			this.TrackItem1 = new ZALVAREX.Win.TrendComponent.TrackItem(components);
			this.ScaleItem1 = new ZALVAREX.Win.TrendComponent.ScaleItem(components);
			this.ScaleItem2 = new ZALVAREX.Win.TrendComponent.ScaleItem(components);
			this.ScaleItem3 = new ZALVAREX.Win.TrendComponent.ScaleItem(components);
			this.VarItem1 = new ZALVAREX.Win.TrendComponent.VarItem(components);
			this.VarItem2 = new ZALVAREX.Win.TrendComponent.VarItem(components);
			this.VarItem3 = new ZALVAREX.Win.TrendComponent.VarItem(components);
			this.BandItem1 = new ZALVAREX.Win.TrendComponent.BandItem(components);
			this.btnGetDataFromBuf = new System.Windows.Forms.Button();
			this.lstData = new System.Windows.Forms.ListBox();
			this.SuspendLayout();
			//
			//chkScaleSlider
			//
			this.chkScaleSlider.AutoSize = true;
			this.chkScaleSlider.Location = new System.Drawing.Point(218, 448);
			this.chkScaleSlider.Name = "chkScaleSlider";
			this.chkScaleSlider.Size = new System.Drawing.Size(95, 19);
			this.chkScaleSlider.TabIndex = 20;
			this.chkScaleSlider.Text = "SliderVisible";
			this.chkScaleSlider.CheckedChanged += new System.EventHandler(this.chkScaleSlider_CheckedChanged);
			//
			//chkGrid
			//
			this.chkGrid.Location = new System.Drawing.Point(128, 448);
			this.chkGrid.Name = "chkGrid";
			this.chkGrid.Size = new System.Drawing.Size(86, 16);
			this.chkGrid.TabIndex = 19;
			this.chkGrid.Text = "GridVisible";
			this.chkGrid.CheckedChanged += new System.EventHandler(this.chkGrid_CheckedChanged);
			//
			//ListScale
			//
			this.ListScale.ItemHeight = 15;
			this.ListScale.Items.AddRange(new object[] {
				"Scale1",
				"Scale2",
				"Scale3"});
			this.ListScale.Location = new System.Drawing.Point(46, 446);
			this.ListScale.Name = "ListScale";
			this.ListScale.Size = new System.Drawing.Size(66, 19);
			this.ListScale.TabIndex = 22;
			this.ListScale.SelectedIndexChanged += new System.EventHandler(this.ListScale_SelectedIndexChanged);
			//
			//btnClipData
			//
			this.btnClipData.Font = new System.Drawing.Font("Times New Roman", 14.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.btnClipData.Location = new System.Drawing.Point(166, 44);
			this.btnClipData.Name = "btnClipData";
			this.btnClipData.Size = new System.Drawing.Size(112, 30);
			this.btnClipData.TabIndex = 21;
			this.btnClipData.Text = "ClipData";
			this.btnClipData.Click += new System.EventHandler(this.btnClipData_Click);
			//
			//btnLoadLogData
			//
			this.btnLoadLogData.Font = new System.Drawing.Font("Times New Roman", 14.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.btnLoadLogData.Location = new System.Drawing.Point(46, 44);
			this.btnLoadLogData.Name = "btnLoadLogData";
			this.btnLoadLogData.Size = new System.Drawing.Size(112, 30);
			this.btnLoadLogData.TabIndex = 20;
			this.btnLoadLogData.Text = "LoadData";
			this.btnLoadLogData.Click += new System.EventHandler(this.btnLoadLogData_Click);
			//
			//Trend4
			//
			this.Trend4.Annotations.AddRange(new ZALVAREX.Win.TrendComponent.AnnotationItem[] {
				this.AnnotationItem1,
				this.AnnotationItem2,
				this.AnnotationItem3});
			this.Trend4.AreaHeight = 0.75;
			this.Trend4.AreaLeft = 0.09;
			this.Trend4.AreaTop = 0.12;
			this.Trend4.AreaWidth = 0.81;
			this.Trend4.BackFillEndColor = System.Drawing.Color.FromArgb(((byte) 40), ((byte) 40), ((byte) 40));
			this.Trend4.BackFillStartColor = System.Drawing.Color.Silver;
			this.Trend4.BackGradientMode = 4;
			this.Trend4.BorderColor = System.Drawing.SystemColors.Control;
			this.Trend4.BorderLight = System.Drawing.Color.White;
			this.Trend4.BorderShadow = System.Drawing.Color.Black;
			this.Trend4.Captions.AddRange(new ZALVAREX.Win.TrendComponent.CaptionItem[] {
				this.CaptionItem1});
			this.Trend4.DataCursorColor = System.Drawing.Color.SpringGreen;
			this.Trend4.DataCursorWindowBackFillEndColor = System.Drawing.Color.Black;
			this.Trend4.DataCursorWindowBackFillStartColor = System.Drawing.Color.LightYellow;
			this.Trend4.DataCursorWindowBorderColor = System.Drawing.Color.White;
			this.Trend4.DataCursorWindowtext = null;
			this.Trend4.DataCursorWindowTextColor = System.Drawing.Color.Black;
			this.Trend4.DataCursorWindowtextFont = new System.Drawing.Font("Arial", 9f);
			this.Trend4.DigitalFont = new System.Drawing.Font("Arial", 10f);
			this.Trend4.EnablePanning = false;
			this.Trend4.EnableTrackSizing = false;
			this.Trend4.GridColor = System.Drawing.Color.FromArgb(((byte) 64), ((byte) 64), ((byte) 64));
			this.Trend4.GridMove = false;
			this.Trend4.InLineWidth = 4;
			this.Trend4.Location = new System.Drawing.Point(46, 84);
			this.Trend4.MajorTicLen = 10;
			this.Trend4.Name = "Trend4";
			this.Trend4.OutLineWidth = 6;
			this.Trend4.Size = new System.Drawing.Size(530, 348);
			this.Trend4.SweepLineColor = System.Drawing.Color.Black;
			this.Trend4.TabIndex = 19;
			this.Trend4.Tracks.AddRange(new ZALVAREX.Win.TrendComponent.TrackItem[] {
				this.TrackItem1});
			this.Trend4.Vars.AddRange(new ZALVAREX.Win.TrendComponent.VarItem[] {
				this.VarItem1,
				this.VarItem2,
				this.VarItem3});
			this.Trend4.XBands.AddRange(new ZALVAREX.Win.TrendComponent.BandItem[] {
				this.BandItem1});
			this.Trend4.XDataType = 1;
			this.Trend4.XDisplayMax = 1000;
			this.Trend4.XDisplayMin = 0.01;
			this.Trend4.XLabelColor = System.Drawing.Color.White;
			this.Trend4.XLabelFont = new System.Drawing.Font("Arial", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.Trend4.XLabelFormat = "0.0E+00";
			this.Trend4.XLabelOffset = 5;
			this.Trend4.XMajorTicNum = 6;
			this.Trend4.XMax = 1000;
			this.Trend4.XMin = 0.01;
			this.Trend4.XMinorTicNum = 9;
			//
			//AnnotationItem1
			//
			this.AnnotationItem1.BackFillEndColor = System.Drawing.Color.Gray;
			this.AnnotationItem1.BackFillStartColor = System.Drawing.Color.LightGray;
			this.AnnotationItem1.BackShadowWidth = 3;
			this.AnnotationItem1.BorderColor = System.Drawing.Color.Black;
			this.AnnotationItem1.Font = new System.Drawing.Font("Arial", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.AnnotationItem1.Text = "Annotation1";
			this.AnnotationItem1.TextColor = System.Drawing.Color.White;
			this.AnnotationItem1.XAlignMode = 2;
			this.AnnotationItem1.XValue = 1;
			this.AnnotationItem1.YOffset = 8;
			//
			//AnnotationItem2
			//
			this.AnnotationItem2.BackFillEndColor = System.Drawing.Color.Gray;
			this.AnnotationItem2.BackFillStartColor = System.Drawing.Color.LightGray;
			this.AnnotationItem2.BackShadowWidth = 3;
			this.AnnotationItem2.BorderColor = System.Drawing.Color.Black;
			this.AnnotationItem2.Font = new System.Drawing.Font("Arial", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.AnnotationItem2.Text = "Annotation2";
			this.AnnotationItem2.TextColor = System.Drawing.Color.White;
			this.AnnotationItem2.XAlignMode = 2;
			this.AnnotationItem2.XValue = 10;
			this.AnnotationItem2.YOffset = 8;
			//
			//AnnotationItem3
			//
			this.AnnotationItem3.BackFillEndColor = System.Drawing.Color.Gray;
			this.AnnotationItem3.BackFillStartColor = System.Drawing.Color.LightGray;
			this.AnnotationItem3.BackShadowWidth = 3;
			this.AnnotationItem3.BorderColor = System.Drawing.Color.Black;
			this.AnnotationItem3.Font = new System.Drawing.Font("Arial", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.AnnotationItem3.Text = "Annotation3";
			this.AnnotationItem3.TextColor = System.Drawing.Color.White;
			this.AnnotationItem3.XOffset = 8;
			this.AnnotationItem3.XValue = 0.01;
			this.AnnotationItem3.YOffset = 8;
			//
			//CaptionItem1
			//
			this.CaptionItem1.AlignMode = 4;
			this.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(((byte) 0), ((byte) 128), ((byte) 128), ((byte) 128));
			this.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(((byte) 0), ((byte) 211), ((byte) 211), ((byte) 211));
			this.CaptionItem1.BackGradientMode = 0;
			this.CaptionItem1.BorderColor = System.Drawing.Color.Black;
			this.CaptionItem1.BorderWidth = 0;
			this.CaptionItem1.Color = System.Drawing.Color.FromArgb(((byte) 0), ((byte) 0), ((byte) 255));
			this.CaptionItem1.Font = new System.Drawing.Font("Arial", 15.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.CaptionItem1.Height = 27;
			this.CaptionItem1.Style = 4;
			this.CaptionItem1.Text = "Multi-Scales Example";
			this.CaptionItem1.Width = 220;
			this.CaptionItem1.X = 150;
			this.CaptionItem1.Y = 14;
			//
			//TrackItem1
			//
			this.TrackItem1.BackFillEndColor = System.Drawing.Color.FromArgb(((byte) 0), ((byte) 64), ((byte) 0));
			this.TrackItem1.BackFillStartColor = System.Drawing.Color.SpringGreen;
			this.TrackItem1.BackGradientMode = 4;
			this.TrackItem1.Scales.AddRange(new ZALVAREX.Win.TrendComponent.ScaleItem[] {
				this.ScaleItem1,
				this.ScaleItem2,
				this.ScaleItem3});
			this.TrackItem1.XTicColor = System.Drawing.Color.Black;
			this.TrackItem1.XTicLineStyle = 2;
			this.TrackItem1.XTicMode = 1;
			//
			//ScaleItem1
			//
			this.ScaleItem1.LabelColor = System.Drawing.Color.Yellow;
			this.ScaleItem1.LabelFont = new System.Drawing.Font("Arial", 10f);
			this.ScaleItem1.LabelFormat = "##0";
			this.ScaleItem1.StopPos = 0.47;
			this.ScaleItem1.TicColor = System.Drawing.Color.Yellow;
			this.ScaleItem1.TicLineStyle = 4;
			//
			//ScaleItem2
			//
			this.ScaleItem2.DataType = 1;
			this.ScaleItem2.DisplayMax = 100;
			this.ScaleItem2.DisplayMin = 0.01;
			this.ScaleItem2.GridVisible = false;
			this.ScaleItem2.LabelColor = System.Drawing.Color.FromArgb(((byte) 0), ((byte) 128), ((byte) 255));
			this.ScaleItem2.LabelFont = new System.Drawing.Font("Arial", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.ScaleItem2.LabelFormat = "##0";
			this.ScaleItem2.Max = 100;
			this.ScaleItem2.Min = 0.01;
			this.ScaleItem2.MinorTicNum = 9;
			this.ScaleItem2.TicColor = System.Drawing.Color.Blue;
			this.ScaleItem2.TicLineStyle = 2;
			this.ScaleItem2.TicMode = 1;
			//
			//ScaleItem3
			//
			this.ScaleItem3.LabelColor = System.Drawing.Color.White;
			this.ScaleItem3.LabelFont = new System.Drawing.Font("Arial", 10f);
			this.ScaleItem3.LabelFormat = "##0";
			this.ScaleItem3.StartPos = 0.53;
			this.ScaleItem3.TicColor = System.Drawing.Color.White;
			//
			//VarItem1
			//
			this.VarItem1.DigitalColor = System.Drawing.Color.Black;
			this.VarItem1.LineColor = System.Drawing.Color.Yellow;
			this.VarItem1.PointBorderColor = System.Drawing.Color.FromArgb(((byte) 0), ((byte) 0), ((byte) 0));
			this.VarItem1.PointBorderWidth = 1;
			this.VarItem1.PointFillEndColor = System.Drawing.Color.FromArgb(((byte) 0), ((byte) 0), ((byte) 0));
			this.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(((byte) 255), ((byte) 255), ((byte) 0));
			//
			//VarItem2
			//
			this.VarItem2.DigitalColor = System.Drawing.Color.Black;
			this.VarItem2.LineColor = System.Drawing.Color.Blue;
			this.VarItem2.LineWidth = 2;
			this.VarItem2.PointBorderColor = System.Drawing.Color.Black;
			this.VarItem2.PointBorderWidth = 1;
			this.VarItem2.PointFillEndColor = System.Drawing.Color.FromArgb(((byte) 128), ((byte) 128), ((byte) 128));
			this.VarItem2.PointFillStartColor = System.Drawing.Color.FromArgb(((byte) 255), ((byte) 255), ((byte) 255));
			this.VarItem2.PointGradientMode = 4;
			this.VarItem2.PointShadowWidth = 1;
			this.VarItem2.PointShape = 2;
			this.VarItem2.PointSize = 7;
			this.VarItem2.ScaleID = 1;
			//
			//VarItem3
			//
			this.VarItem3.DigitalColor = System.Drawing.Color.Black;
			this.VarItem3.LineColor = System.Drawing.Color.White;
			this.VarItem3.PointBorderColor = System.Drawing.Color.Black;
			this.VarItem3.PointBorderWidth = 1;
			this.VarItem3.PointFillEndColor = System.Drawing.Color.Black;
			this.VarItem3.PointFillStartColor = System.Drawing.Color.FromArgb(((byte) 255), ((byte) 255), ((byte) 255));
			this.VarItem3.ScaleID = 2;
			//
			//BandItem1
			//
			this.BandItem1.Color = System.Drawing.Color.FromArgb(((byte) 128), ((byte) 128), ((byte) 255));
			this.BandItem1.StartValue = 10;
			this.BandItem1.StopValue = 100;
			//
			//btnGetDataFromBuf
			//
			this.btnGetDataFromBuf.Font = new System.Drawing.Font("Arial", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.btnGetDataFromBuf.Location = new System.Drawing.Point(46, 480);
			this.btnGetDataFromBuf.Name = "btnGetDataFromBuf";
			this.btnGetDataFromBuf.Size = new System.Drawing.Size(267, 30);
			this.btnGetDataFromBuf.TabIndex = 23;
			this.btnGetDataFromBuf.Text = "Get Data from Buffer of the Yellow Line";
			this.btnGetDataFromBuf.Click += new System.EventHandler(this.btnGetDataFromBuf_Click);
			//
			//lstData
			//
			this.lstData.FormattingEnabled = true;
			this.lstData.ItemHeight = 15;
			this.lstData.Location = new System.Drawing.Point(319, 480);
			this.lstData.Name = "lstData";
			this.lstData.Size = new System.Drawing.Size(257, 109);
			this.lstData.TabIndex = 24;
			this.lstData.Visible = false;
			//
			//frmLog
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(7f, 15f);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(621, 607);
			this.Controls.Add(this.lstData);
			this.Controls.Add(this.btnGetDataFromBuf);
			this.Controls.Add(this.chkScaleSlider);
			this.Controls.Add(this.chkGrid);
			this.Controls.Add(this.Trend4);
			this.Controls.Add(this.ListScale);
			this.Controls.Add(this.btnLoadLogData);
			this.Controls.Add(this.btnClipData);
			this.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte) 0));
			this.Name = "frmLog";
			this.Text = "Log Demo";
			this.Load += new System.EventHandler(this.frmLog_Load);
			this.ResumeLayout(false);
			this.PerformLayout();

		}
		#endregion

		private void btnGetDataFromBuf_Click(object sender, System.EventArgs e)
		{
			double tempX = 0;
			double tempY = 0;
			string tempstr;
			int BufCount;
			int i;
			
			// A second click only hides the list.
			if(lstData.Visible == true)
			{
				lstData.Visible = false;
				return;
			}

			lstData.Items.Clear();
			// Positions 1 through CurrentBufIndex inclusive are read, so an index of 0 returns
			// with the list cleared and hidden.
			BufCount = Trend4.Vars[0].CurrentBufIndex;

			if(BufCount ==0 )return;
			for(i=1;i<=BufCount;i++)
			{
				Trend4.cstGetXYValueFromBuf(0,i,ref tempX,ref tempY);
				// Y is formatted "##0.0", so -2 shows as "-2.0"; X uses its default formatting.
				tempstr = i+" X="+tempX+" , Y="+tempY.ToString("##0.0");
				lstData.Items.Add(tempstr);
			}
			lstData.Visible = true;
		}
	}
}
