namespace WindowsApplication1
{
	partial class frmTime
	{
		private System.ComponentModel.IContainer components = null;

		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.Timer3 = new System.Windows.Forms.Timer(this.components);
			this.Label18 = new System.Windows.Forms.Label();
			this.cmbSmooth = new System.Windows.Forms.ComboBox();
			this.chkYInvert = new System.Windows.Forms.CheckBox();
			this.radLine1 = new System.Windows.Forms.RadioButton();
			this.radLine2 = new System.Windows.Forms.RadioButton();
			this.GroupBox1 = new System.Windows.Forms.GroupBox();
			this.lblVisibleAvg = new System.Windows.Forms.Label();
			this.lblMintoX = new System.Windows.Forms.Label();
			this.lblMaxtoX = new System.Windows.Forms.Label();
			this.Label12 = new System.Windows.Forms.Label();
			this.Label15 = new System.Windows.Forms.Label();
			this.lblVisibleMin = new System.Windows.Forms.Label();
			this.lblVisibleMax = new System.Windows.Forms.Label();
			this.Label13 = new System.Windows.Forms.Label();
			this.Label14 = new System.Windows.Forms.Label();
			this.lblAvg = new System.Windows.Forms.Label();
			this.lblMin = new System.Windows.Forms.Label();
			this.lblMax = new System.Windows.Forms.Label();
			this.Label5 = new System.Windows.Forms.Label();
			this.Label4 = new System.Windows.Forms.Label();
			this.Label10 = new System.Windows.Forms.Label();
			this.Label7 = new System.Windows.Forms.Label();
			this.groCursor = new System.Windows.Forms.GroupBox();
			this.radSnapValue = new System.Windows.Forms.RadioButton();
			this.radEnabled = new System.Windows.Forms.RadioButton();
			this.radDisabled = new System.Windows.Forms.RadioButton();
			this.btnPause = new System.Windows.Forms.Button();
			this.Trend3 = new ZALVAREX.Win.TrendComponent.Trend();
			this.AnnotationItem1 = new ZALVAREX.Win.TrendComponent.AnnotationItem(this.components);
			this.AnnotationItem2 = new ZALVAREX.Win.TrendComponent.AnnotationItem(this.components);
			this.CaptionItem1 = new ZALVAREX.Win.TrendComponent.CaptionItem(this.components);
			this.LegendItem1 = new ZALVAREX.Win.TrendComponent.LegendItem(this.components);
			this.LegendItem2 = new ZALVAREX.Win.TrendComponent.LegendItem(this.components);
			this.TrackItem1 = new ZALVAREX.Win.TrendComponent.TrackItem(this.components);
			this.ScaleItem1 = new ZALVAREX.Win.TrendComponent.ScaleItem(this.components);
			this.ScaleItem2 = new ZALVAREX.Win.TrendComponent.ScaleItem(this.components);
			this.VarItem1 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
			this.VarItem2 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
			this.BandItem1 = new ZALVAREX.Win.TrendComponent.BandItem(this.components);
			this.BandItem2 = new ZALVAREX.Win.TrendComponent.BandItem(this.components);
			this.btnUp = new System.Windows.Forms.Button();
			this.btnDown = new System.Windows.Forms.Button();
			this.chkMilliSecond = new System.Windows.Forms.CheckBox();
			this.GroupBox1.SuspendLayout();
			this.groCursor.SuspendLayout();
			this.SuspendLayout();
			// 
			// Timer3
			// 
			this.Timer3.Enabled = true;
			this.Timer3.Interval = 500;
			this.Timer3.Tick += new System.EventHandler(this.Timer3_Tick);
			// 
			// Label18
			// 
			this.Label18.AutoSize = true;
			this.Label18.Location = new System.Drawing.Point(70, 424);
			this.Label18.Name = "Label18";
			this.Label18.Size = new System.Drawing.Size(53, 15);
			this.Label18.TabIndex = 54;
			this.Label18.Text = "Smooth:";
			// 
			// cmbSmooth
			// 
			this.cmbSmooth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.cmbSmooth.Items.AddRange(new object[] {
			"HighSpeed",
			"Default",
			"Smooth"});
			this.cmbSmooth.Location = new System.Drawing.Point(125, 420);
			this.cmbSmooth.Name = "cmbSmooth";
			this.cmbSmooth.Size = new System.Drawing.Size(68, 23);
			this.cmbSmooth.TabIndex = 53;
			this.cmbSmooth.SelectedIndexChanged += new System.EventHandler(this.cmbSmooth_SelectedIndexChanged);
			// 
			// chkYInvert
			// 
			this.chkYInvert.Location = new System.Drawing.Point(74, 527);
			this.chkYInvert.Name = "chkYInvert";
			this.chkYInvert.Size = new System.Drawing.Size(66, 20);
			this.chkYInvert.TabIndex = 52;
			this.chkYInvert.Text = "Y Invert";
			this.chkYInvert.Click += new System.EventHandler(this.chkYInvert_Click);
			// 
			// radLine1
			// 
			this.radLine1.Checked = true;
			this.radLine1.Location = new System.Drawing.Point(74, 482);
			this.radLine1.Name = "radLine1";
			this.radLine1.Size = new System.Drawing.Size(54, 16);
			this.radLine1.TabIndex = 47;
			this.radLine1.TabStop = true;
			this.radLine1.Text = "Line1";
			this.radLine1.Click += new System.EventHandler(this.radLine1_click);
			// 
			// radLine2
			// 
			this.radLine2.Location = new System.Drawing.Point(74, 505);
			this.radLine2.Name = "radLine2";
			this.radLine2.Size = new System.Drawing.Size(56, 16);
			this.radLine2.TabIndex = 48;
			this.radLine2.Text = "Line2";
			this.radLine2.Click += new System.EventHandler(this.radLine1_click);
			// 
			// GroupBox1
			// 
			this.GroupBox1.Controls.Add(this.lblVisibleAvg);
			this.GroupBox1.Controls.Add(this.lblMintoX);
			this.GroupBox1.Controls.Add(this.lblMaxtoX);
			this.GroupBox1.Controls.Add(this.Label12);
			this.GroupBox1.Controls.Add(this.Label15);
			this.GroupBox1.Controls.Add(this.lblVisibleMin);
			this.GroupBox1.Controls.Add(this.lblVisibleMax);
			this.GroupBox1.Controls.Add(this.Label13);
			this.GroupBox1.Controls.Add(this.Label14);
			this.GroupBox1.Controls.Add(this.lblAvg);
			this.GroupBox1.Controls.Add(this.lblMin);
			this.GroupBox1.Controls.Add(this.lblMax);
			this.GroupBox1.Controls.Add(this.Label5);
			this.GroupBox1.Controls.Add(this.Label4);
			this.GroupBox1.Controls.Add(this.Label10);
			this.GroupBox1.Controls.Add(this.Label7);
			this.GroupBox1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.GroupBox1.Location = new System.Drawing.Point(136, 469);
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Size = new System.Drawing.Size(414, 96);
			this.GroupBox1.TabIndex = 46;
			this.GroupBox1.TabStop = false;
			this.GroupBox1.Text = "Statistic:";
			// 
			// lblVisibleAvg
			// 
			this.lblVisibleAvg.BackColor = System.Drawing.SystemColors.ControlDark;
			this.lblVisibleAvg.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblVisibleAvg.ForeColor = System.Drawing.Color.Yellow;
			this.lblVisibleAvg.Location = new System.Drawing.Point(348, 43);
			this.lblVisibleAvg.Name = "lblVisibleAvg";
			this.lblVisibleAvg.Size = new System.Drawing.Size(56, 23);
			this.lblVisibleAvg.TabIndex = 20;
			this.lblVisibleAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// lblMintoX
			// 
			this.lblMintoX.BackColor = System.Drawing.SystemColors.ControlDark;
			this.lblMintoX.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblMintoX.ForeColor = System.Drawing.Color.Yellow;
			this.lblMintoX.Location = new System.Drawing.Point(220, 66);
			this.lblMintoX.Name = "lblMintoX";
			this.lblMintoX.Size = new System.Drawing.Size(81, 23);
			this.lblMintoX.TabIndex = 24;
			this.lblMintoX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// lblMaxtoX
			// 
			this.lblMaxtoX.BackColor = System.Drawing.SystemColors.ControlDark;
			this.lblMaxtoX.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblMaxtoX.ForeColor = System.Drawing.Color.Yellow;
			this.lblMaxtoX.Location = new System.Drawing.Point(75, 66);
			this.lblMaxtoX.Name = "lblMaxtoX";
			this.lblMaxtoX.Size = new System.Drawing.Size(81, 23);
			this.lblMaxtoX.TabIndex = 23;
			this.lblMaxtoX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label12
			// 
			this.Label12.AutoSize = true;
			this.Label12.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label12.Location = new System.Drawing.Point(156, 68);
			this.Label12.Name = "Label12";
			this.Label12.Size = new System.Drawing.Size(46, 15);
			this.Label12.TabIndex = 22;
			this.Label12.Text = "MintoX:";
			// 
			// Label15
			// 
			this.Label15.AutoSize = true;
			this.Label15.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label15.Location = new System.Drawing.Point(7, 67);
			this.Label15.Name = "Label15";
			this.Label15.Size = new System.Drawing.Size(48, 15);
			this.Label15.TabIndex = 21;
			this.Label15.Text = "MaxtoX:";
			// 
			// lblVisibleMin
			// 
			this.lblVisibleMin.BackColor = System.Drawing.SystemColors.ControlDark;
			this.lblVisibleMin.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblVisibleMin.ForeColor = System.Drawing.Color.Yellow;
			this.lblVisibleMin.Location = new System.Drawing.Point(220, 41);
			this.lblVisibleMin.Name = "lblVisibleMin";
			this.lblVisibleMin.Size = new System.Drawing.Size(56, 23);
			this.lblVisibleMin.TabIndex = 18;
			this.lblVisibleMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// lblVisibleMax
			// 
			this.lblVisibleMax.BackColor = System.Drawing.SystemColors.ControlDark;
			this.lblVisibleMax.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblVisibleMax.ForeColor = System.Drawing.Color.Yellow;
			this.lblVisibleMax.Location = new System.Drawing.Point(75, 41);
			this.lblVisibleMax.Name = "lblVisibleMax";
			this.lblVisibleMax.Size = new System.Drawing.Size(56, 23);
			this.lblVisibleMax.TabIndex = 17;
			this.lblVisibleMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label13
			// 
			this.Label13.AutoSize = true;
			this.Label13.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label13.Location = new System.Drawing.Point(156, 44);
			this.Label13.Name = "Label13";
			this.Label13.Size = new System.Drawing.Size(66, 15);
			this.Label13.TabIndex = 16;
			this.Label13.Text = "VisibleMin:";
			// 
			// Label14
			// 
			this.Label14.AutoSize = true;
			this.Label14.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label14.Location = new System.Drawing.Point(7, 43);
			this.Label14.Name = "Label14";
			this.Label14.Size = new System.Drawing.Size(68, 15);
			this.Label14.TabIndex = 15;
			this.Label14.Text = "VisibleMax:";
			// 
			// lblAvg
			// 
			this.lblAvg.BackColor = System.Drawing.SystemColors.ControlDark;
			this.lblAvg.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblAvg.ForeColor = System.Drawing.Color.Yellow;
			this.lblAvg.Location = new System.Drawing.Point(348, 18);
			this.lblAvg.Name = "lblAvg";
			this.lblAvg.Size = new System.Drawing.Size(56, 23);
			this.lblAvg.TabIndex = 14;
			this.lblAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// lblMin
			// 
			this.lblMin.BackColor = System.Drawing.SystemColors.ControlDark;
			this.lblMin.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblMin.ForeColor = System.Drawing.Color.Yellow;
			this.lblMin.Location = new System.Drawing.Point(220, 15);
			this.lblMin.Name = "lblMin";
			this.lblMin.Size = new System.Drawing.Size(56, 23);
			this.lblMin.TabIndex = 12;
			this.lblMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// lblMax
			// 
			this.lblMax.BackColor = System.Drawing.SystemColors.ControlDark;
			this.lblMax.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.lblMax.ForeColor = System.Drawing.Color.Yellow;
			this.lblMax.Location = new System.Drawing.Point(75, 16);
			this.lblMax.Name = "lblMax";
			this.lblMax.Size = new System.Drawing.Size(56, 23);
			this.lblMax.TabIndex = 11;
			this.lblMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Label5
			// 
			this.Label5.AutoSize = true;
			this.Label5.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label5.Location = new System.Drawing.Point(156, 21);
			this.Label5.Name = "Label5";
			this.Label5.Size = new System.Drawing.Size(29, 15);
			this.Label5.TabIndex = 10;
			this.Label5.Text = "Min:";
			// 
			// Label4
			// 
			this.Label4.AutoSize = true;
			this.Label4.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label4.Location = new System.Drawing.Point(7, 20);
			this.Label4.Name = "Label4";
			this.Label4.Size = new System.Drawing.Size(31, 15);
			this.Label4.TabIndex = 9;
			this.Label4.Text = "Max:";
			// 
			// Label10
			// 
			this.Label10.AutoSize = true;
			this.Label10.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label10.Location = new System.Drawing.Point(283, 45);
			this.Label10.Name = "Label10";
			this.Label10.Size = new System.Drawing.Size(66, 15);
			this.Label10.TabIndex = 19;
			this.Label10.Text = "VisibleAvg:";
			// 
			// Label7
			// 
			this.Label7.AutoSize = true;
			this.Label7.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label7.Location = new System.Drawing.Point(283, 21);
			this.Label7.Name = "Label7";
			this.Label7.Size = new System.Drawing.Size(29, 15);
			this.Label7.TabIndex = 13;
			this.Label7.Text = "Avg:";
			// 
			// groCursor
			// 
			this.groCursor.Controls.Add(this.radSnapValue);
			this.groCursor.Controls.Add(this.radEnabled);
			this.groCursor.Controls.Add(this.radDisabled);
			this.groCursor.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.groCursor.Location = new System.Drawing.Point(215, 395);
			this.groCursor.Name = "groCursor";
			this.groCursor.Size = new System.Drawing.Size(120, 72);
			this.groCursor.TabIndex = 45;
			this.groCursor.TabStop = false;
			this.groCursor.Text = "CursorMode";
			// 
			// radSnapValue
			// 
			this.radSnapValue.Location = new System.Drawing.Point(8, 52);
			this.radSnapValue.Name = "radSnapValue";
			this.radSnapValue.Size = new System.Drawing.Size(104, 16);
			this.radSnapValue.TabIndex = 2;
			this.radSnapValue.Text = "Snap to Value";
			this.radSnapValue.Click += new System.EventHandler(this.radDisabled_Click);
			// 
			// radEnabled
			// 
			this.radEnabled.Checked = true;
			this.radEnabled.Location = new System.Drawing.Point(7, 35);
			this.radEnabled.Name = "radEnabled";
			this.radEnabled.Size = new System.Drawing.Size(96, 16);
			this.radEnabled.TabIndex = 1;
			this.radEnabled.TabStop = true;
			this.radEnabled.Text = "Enabled";
			this.radEnabled.Click += new System.EventHandler(this.radDisabled_Click);
			// 
			// radDisabled
			// 
			this.radDisabled.Location = new System.Drawing.Point(7, 18);
			this.radDisabled.Name = "radDisabled";
			this.radDisabled.Size = new System.Drawing.Size(96, 16);
			this.radDisabled.TabIndex = 0;
			this.radDisabled.Text = "Disabled";
			this.radDisabled.Click += new System.EventHandler(this.radDisabled_Click);
			// 
			// btnPause
			// 
			this.btnPause.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.btnPause.Location = new System.Drawing.Point(69, 36);
			this.btnPause.Name = "btnPause";
			this.btnPause.Size = new System.Drawing.Size(63, 25);
			this.btnPause.TabIndex = 44;
			this.btnPause.Text = "Pause";
			this.btnPause.Click += new System.EventHandler(this.btnPause_Click);
			// 
			// Trend3
			// 
			this.Trend3.Annotations.AddRange(new ZALVAREX.Win.TrendComponent.AnnotationItem[] {
			this.AnnotationItem1,
			this.AnnotationItem2});
			this.Trend3.AreaHeight = 0.76;
			this.Trend3.AreaLeft = 0.1;
			this.Trend3.AreaTop = 0.14;
			this.Trend3.AreaWidth = 0.8;
			this.Trend3.BackFillEndColor = System.Drawing.Color.Gray;
			this.Trend3.BackFillStartColor = System.Drawing.Color.White;
			this.Trend3.BackGradientMode = ZALVAREX.Win.TrendComponent.Trend.GradientModeEnum.cstGradientModeBackwardDiagonal;
			this.Trend3.BorderColor = System.Drawing.SystemColors.Control;
			this.Trend3.BorderLight = System.Drawing.Color.White;
			this.Trend3.BorderShadow = System.Drawing.Color.Gray;
			this.Trend3.BorderWidth = 2;
			this.Trend3.BufferSize = 500;
			this.Trend3.Captions.AddRange(new ZALVAREX.Win.TrendComponent.CaptionItem[] {
			this.CaptionItem1});
			this.Trend3.DataCursorColor = System.Drawing.Color.White;
			this.Trend3.DataCursorMode = ZALVAREX.Win.TrendComponent.Trend.DataCursorModeEnum.cstDataCursorModeEnabled;
			this.Trend3.DataCursorWidth = 2;
			this.Trend3.DataCursorWindowBackFillEndColor = System.Drawing.Color.Black;
			this.Trend3.DataCursorWindowBackFillStartColor = System.Drawing.Color.LightYellow;
			this.Trend3.DataCursorWindowBorderColor = System.Drawing.Color.Black;
			this.Trend3.DataCursorWindowShadowWidth = 3;
			this.Trend3.DataCursorWindowtext = "Cursor Window";
			this.Trend3.DataCursorWindowTextColor = System.Drawing.Color.Black;
			this.Trend3.DataCursorWindowtextFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Trend3.DataCursorX = 10D;
			this.Trend3.DigitalFont = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Trend3.DigitalStyle = ZALVAREX.Win.TrendComponent.Trend.DigitalStyleEnum.cstDigitalStyleNormal;
			this.Trend3.EnableTrackSizing = false;
			this.Trend3.GridColor = System.Drawing.Color.Silver;
			this.Trend3.GridStyle = ZALVAREX.Win.TrendComponent.Trend.LineStyleEnum.cstLineStyleDashDotDot;
			this.Trend3.InLineWidth = 3;
			this.Trend3.Legends.AddRange(new ZALVAREX.Win.TrendComponent.LegendItem[] {
			this.LegendItem1,
			this.LegendItem2});
			this.Trend3.Location = new System.Drawing.Point(69, 65);
			this.Trend3.Name = "Trend3";
			this.Trend3.OutLineWidth = 5;
			this.Trend3.Size = new System.Drawing.Size(482, 324);
			this.Trend3.StatEnabled = true;
			this.Trend3.SweepLineColor = System.Drawing.Color.Black;
			this.Trend3.TabIndex = 43;
			this.Trend3.Tracks.AddRange(new ZALVAREX.Win.TrendComponent.TrackItem[] {
			this.TrackItem1});
			this.Trend3.Vars.AddRange(new ZALVAREX.Win.TrendComponent.VarItem[] {
			this.VarItem1,
			this.VarItem2});
			this.Trend3.XBands.AddRange(new ZALVAREX.Win.TrendComponent.BandItem[] {
			this.BandItem1,
			this.BandItem2});
			this.Trend3.XDisplayMax = 60D;
			this.Trend3.XLabelColor = System.Drawing.Color.Black;
			this.Trend3.XLabelFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Trend3.XLabelFormat = "##0";
			this.Trend3.XLabelOffset = -2;
			this.Trend3.XMajorTicNum = 7;
			this.Trend3.XMax = 60D;
			this.Trend3.XMinorTicNum = 9;
			this.Trend3.cstPan += new ZALVAREX.Win.TrendComponent.Trend.cstPanEventHandler(this.Trend3_cstPan);
			this.Trend3.cstDataCursorChanged += new ZALVAREX.Win.TrendComponent.Trend.cstDataCursorChangedEventHandler(this.Trend3_cstDataCursorChanged);
			// 
			// AnnotationItem1
			// 
			this.AnnotationItem1.BackFillEndColor = System.Drawing.Color.FromArgb(0, 0, 0);
			this.AnnotationItem1.BackFillStartColor = System.Drawing.Color.LightGray;
			this.AnnotationItem1.BackShadowWidth = 4;
			this.AnnotationItem1.BorderColor = System.Drawing.Color.FromArgb(255, 255, 255);
			this.AnnotationItem1.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.AnnotationItem1.Text = "Annotation1";
			this.AnnotationItem1.TextColor = System.Drawing.Color.White;
			this.AnnotationItem1.XAlignMode = ZALVAREX.Win.TrendComponent.Trend.AlignModeEnum.cstAlignModeCenter;
			this.AnnotationItem1.XValue = 33D;
			this.AnnotationItem1.YAlignMode = ZALVAREX.Win.TrendComponent.Trend.AlignModeEnum.cstAlignModeCenter;
			this.AnnotationItem1.YValue = 5D;
			// 
			// AnnotationItem2
			// 
			this.AnnotationItem2.BackFillEndColor = System.Drawing.Color.FromArgb(0, 0, 0);
			this.AnnotationItem2.BackFillStartColor = System.Drawing.Color.LightGray;
			this.AnnotationItem2.BackShadowWidth = 4;
			this.AnnotationItem2.BorderColor = System.Drawing.Color.FromArgb(255, 255, 255);
			this.AnnotationItem2.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.AnnotationItem2.Text = "Annotation2";
			this.AnnotationItem2.TextColor = System.Drawing.Color.White;
			this.AnnotationItem2.XAlignMode = ZALVAREX.Win.TrendComponent.Trend.AlignModeEnum.cstAlignModeCenter;
			this.AnnotationItem2.XValue = 50D;
			this.AnnotationItem2.YAlignMode = ZALVAREX.Win.TrendComponent.Trend.AlignModeEnum.cstAlignModeCenter;
			// 
			// CaptionItem1
			// 
			this.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.Trend.CaptionAlignModeEnum.cstCaptionAlignModeCustom;
			this.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(0, 128, 128, 128);
			this.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(0, 211, 211, 211);
			this.CaptionItem1.BackGradientMode = ZALVAREX.Win.TrendComponent.Trend.GradientModeEnum.cstGradientModeNone;
			this.CaptionItem1.BorderColor = System.Drawing.Color.Black;
			this.CaptionItem1.BorderWidth = 0;
			this.CaptionItem1.Color = System.Drawing.Color.FromArgb(192, 192, 192);
			this.CaptionItem1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.CaptionItem1.Style = ZALVAREX.Win.TrendComponent.Trend.CaptionStyleEnum.cstCaptionStyleRaised;
			this.CaptionItem1.Text = "Time Example ";
			this.CaptionItem1.Width = 118;
			this.CaptionItem1.X = 181;
			this.CaptionItem1.Y = 12;
			// 
			// LegendItem1
			// 
			this.LegendItem1.BorderColor = System.Drawing.Color.Black;
			this.LegendItem1.FillEndColor = System.Drawing.Color.Black;
			this.LegendItem1.FillStartColor = System.Drawing.Color.FromArgb(0, 0, 255);
			this.LegendItem1.Height = 9;
			this.LegendItem1.PictureTransColor = System.Drawing.Color.Blue;
			this.LegendItem1.Text = "Line1";
			this.LegendItem1.TextAlign = ZALVAREX.Win.TrendComponent.Trend.LegendTextAlignEnum.cstLegendTextAlignRight;
			this.LegendItem1.TextColor = System.Drawing.Color.Black;
			this.LegendItem1.TextFont = new System.Drawing.Font("Arial", 9F);
			this.LegendItem1.TextYOffset = -1;
			this.LegendItem1.Width = 18;
			this.LegendItem1.X = 0.165;
			this.LegendItem1.Y = 0.057;
			// 
			// LegendItem2
			// 
			this.LegendItem2.BorderColor = System.Drawing.Color.Black;
			this.LegendItem2.FillEndColor = System.Drawing.Color.Black;
			this.LegendItem2.FillStartColor = System.Drawing.Color.FromArgb(255, 255, 0);
			this.LegendItem2.Height = 9;
			this.LegendItem2.PictureTransColor = System.Drawing.Color.Blue;
			this.LegendItem2.Text = "Line2";
			this.LegendItem2.TextAlign = ZALVAREX.Win.TrendComponent.Trend.LegendTextAlignEnum.cstLegendTextAlignRight;
			this.LegendItem2.TextColor = System.Drawing.Color.Black;
			this.LegendItem2.TextFont = new System.Drawing.Font("Arial", 9F);
			this.LegendItem2.TextXOffset = -1;
			this.LegendItem2.TextYOffset = -1;
			this.LegendItem2.Width = 18;
			this.LegendItem2.X = 0.805;
			this.LegendItem2.Y = 0.057;
			// 
			// TrackItem1
			// 
			this.TrackItem1.BackFillEndColor = System.Drawing.Color.Black;
			this.TrackItem1.BackFillStartColor = System.Drawing.Color.Green;
			this.TrackItem1.Scales.AddRange(new ZALVAREX.Win.TrendComponent.ScaleItem[] {
			this.ScaleItem1,
			this.ScaleItem2});
			this.TrackItem1.XTicColor = System.Drawing.Color.Black;
			this.TrackItem1.XTicLineStyle = ZALVAREX.Win.TrendComponent.Trend.LineStyleEnum.cstLineStyleDash;
			// 
			// ScaleItem1
			// 
			this.ScaleItem1.LabelColor = System.Drawing.Color.Blue;
			this.ScaleItem1.LabelFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ScaleItem1.LabelFormat = "##0";
			this.ScaleItem1.LabelOffset = 1;
			this.ScaleItem1.TicColor = System.Drawing.Color.Blue;
			this.ScaleItem1.TicLineStyle = ZALVAREX.Win.TrendComponent.Trend.LineStyleEnum.cstLineStyleDash;
			// 
			// ScaleItem2
			// 
			this.ScaleItem2.DisplayMax = 100D;
			this.ScaleItem2.DisplayMin = -100D;
			this.ScaleItem2.LabelColor = System.Drawing.Color.Yellow;
			this.ScaleItem2.LabelFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ScaleItem2.LabelFormat = "##0";
			this.ScaleItem2.Max = 100D;
			this.ScaleItem2.Min = -100D;
			this.ScaleItem2.TicColor = System.Drawing.Color.Yellow;
			this.ScaleItem2.TicLineStyle = ZALVAREX.Win.TrendComponent.Trend.LineStyleEnum.cstLineStyleDashDot;
			this.ScaleItem2.TicMode = ZALVAREX.Win.TrendComponent.Trend.TicModeEnum.cstTicModeRight;
			// 
			// VarItem1
			// 
			this.VarItem1.DigitalColor = System.Drawing.Color.Black;
			this.VarItem1.DigitalX = 0.24;
			this.VarItem1.DigitalY = 0.07;
			this.VarItem1.LineColor = System.Drawing.Color.Blue;
			this.VarItem1.LineWidth = 2;
			this.VarItem1.PointBorderColor = System.Drawing.Color.Black;
			this.VarItem1.PointFillEndColor = System.Drawing.Color.Black;
			this.VarItem1.PointFillStartColor = System.Drawing.Color.SpringGreen;
			this.VarItem1.PointShape = ZALVAREX.Win.TrendComponent.Trend.PointShapeEnum.cstPointShapeNone;
			// 
			// VarItem2
			// 
			this.VarItem2.DigitalColor = System.Drawing.Color.Black;
			this.VarItem2.DigitalX = 0.885;
			this.VarItem2.DigitalY = 0.07;
			this.VarItem2.LineColor = System.Drawing.Color.Yellow;
			this.VarItem2.LineWidth = 2;
			this.VarItem2.PointBorderColor = System.Drawing.Color.Black;
			this.VarItem2.PointFillEndColor = System.Drawing.Color.Black;
			this.VarItem2.PointFillStartColor = System.Drawing.Color.SpringGreen;
			this.VarItem2.PointShape = ZALVAREX.Win.TrendComponent.Trend.PointShapeEnum.cstPointShapeNone;
			this.VarItem2.ScaleID = 1;
			// 
			// BandItem1
			// 
			this.BandItem1.Color = System.Drawing.Color.FromArgb(128, 128, 255);
			this.BandItem1.StartValue = 50D;
			this.BandItem1.StopValue = 60D;
			// 
			// BandItem2
			// 
			this.BandItem2.Color = System.Drawing.Color.FromArgb(128, 128, 255);
			this.BandItem2.StartValue = 30D;
			this.BandItem2.StopValue = 40D;
			// 
			// btnUp
			// 
			this.btnUp.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.btnUp.Location = new System.Drawing.Point(15, 100);
			this.btnUp.Name = "btnUp";
			this.btnUp.Size = new System.Drawing.Size(48, 21);
			this.btnUp.TabIndex = 55;
			this.btnUp.Text = "Up";
			this.btnUp.UseVisualStyleBackColor = true;
			this.btnUp.Click += new System.EventHandler(this.btnUp_Click);
			// 
			// btnDown
			// 
			this.btnDown.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.btnDown.Location = new System.Drawing.Point(15, 348);
			this.btnDown.Name = "btnDown";
			this.btnDown.Size = new System.Drawing.Size(48, 21);
			this.btnDown.TabIndex = 56;
			this.btnDown.Text = "Down";
			this.btnDown.UseVisualStyleBackColor = true;
			this.btnDown.Click += new System.EventHandler(this.btnDown_Click);
			// 
			// chkMilliSecond
			// 
			this.chkMilliSecond.Location = new System.Drawing.Point(354, 424);
			this.chkMilliSecond.Name = "chkMilliSecond";
			this.chkMilliSecond.Size = new System.Drawing.Size(171, 20);
			this.chkMilliSecond.TabIndex = 57;
			this.chkMilliSecond.Text = "Add MilliSecond for X Axis";
			this.chkMilliSecond.CheckedChanged += new System.EventHandler(this.chkMilliSecond_CheckedChanged);
			// 
			// frmTime
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 15F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(621, 607);
			this.Controls.Add(this.chkMilliSecond);
			this.Controls.Add(this.btnDown);
			this.Controls.Add(this.btnUp);
			this.Controls.Add(this.Label18);
			this.Controls.Add(this.cmbSmooth);
			this.Controls.Add(this.radLine1);
			this.Controls.Add(this.radLine2);
			this.Controls.Add(this.GroupBox1);
			this.Controls.Add(this.groCursor);
			this.Controls.Add(this.btnPause);
			this.Controls.Add(this.Trend3);
			this.Controls.Add(this.chkYInvert);
			this.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Name = "frmTime";
			this.Text = "Time Demo";
			this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.frmTime_FormClosing);
			this.Load += new System.EventHandler(this.frmTime_Load);
			this.GroupBox1.ResumeLayout(false);
			this.GroupBox1.PerformLayout();
			this.groCursor.ResumeLayout(false);
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		private ZALVAREX.Win.TrendComponent.TrackItem TrackItem1;
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem1;
		private ZALVAREX.Win.TrendComponent.CaptionItem CaptionItem1;
		private System.Windows.Forms.Timer Timer3;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem1;
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem2;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem2;
		private ZALVAREX.Win.TrendComponent.LegendItem LegendItem1;
		private ZALVAREX.Win.TrendComponent.LegendItem LegendItem2;
		private ZALVAREX.Win.TrendComponent.AnnotationItem AnnotationItem1;
		private ZALVAREX.Win.TrendComponent.BandItem BandItem1;
		private ZALVAREX.Win.TrendComponent.BandItem BandItem2;
		private ZALVAREX.Win.TrendComponent.AnnotationItem AnnotationItem2;
		private System.Windows.Forms.Label Label18;
		private System.Windows.Forms.ComboBox cmbSmooth;
		private System.Windows.Forms.CheckBox chkYInvert;
		private System.Windows.Forms.RadioButton radLine1;
		private System.Windows.Forms.RadioButton radLine2;
		private System.Windows.Forms.GroupBox GroupBox1;
		private System.Windows.Forms.Label lblVisibleAvg;
		private System.Windows.Forms.Label lblMintoX;
		private System.Windows.Forms.Label lblMaxtoX;
		private System.Windows.Forms.Label Label12;
		private System.Windows.Forms.Label Label15;
		private System.Windows.Forms.Label lblVisibleMin;
		private System.Windows.Forms.Label lblVisibleMax;
		private System.Windows.Forms.Label Label13;
		private System.Windows.Forms.Label Label14;
		private System.Windows.Forms.Label lblAvg;
		private System.Windows.Forms.Label lblMin;
		private System.Windows.Forms.Label lblMax;
		private System.Windows.Forms.Label Label5;
		private System.Windows.Forms.Label Label4;
		private System.Windows.Forms.Label Label10;
		private System.Windows.Forms.Label Label7;
		private System.Windows.Forms.GroupBox groCursor;
		private System.Windows.Forms.RadioButton radSnapValue;
		private System.Windows.Forms.RadioButton radEnabled;
		private System.Windows.Forms.RadioButton radDisabled;
		private System.Windows.Forms.Button btnPause;
		private ZALVAREX.Win.TrendComponent.Trend Trend3;
		private System.Windows.Forms.Button btnUp;
		private System.Windows.Forms.Button btnDown;
		private System.Windows.Forms.CheckBox chkMilliSecond;
	}
}
