/*
 * Builds a demo window around one trend chart and drives it from the form's controls. On load,
 * frmArray_Load turns off automatic redraw, allocates the trend buffer, restyles the data cursor
 * window and calls LoadData. LoadData fills variable 0 with 100 generated points, then reads that
 * variable's statistics to place the two annotations and the two marks on its maximum and minimum.
 * Each control handler writes one setting to Trend2 or to Trend2.Vars[0], then redraws. The cursor
 * event rewrites the cursor window text. Code refers to Vars, Annotations and Marks by index, so
 * those indexes depend on the designer's AddRange order.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace WindowsApplication1
{
	/// <summary>
	/// Demo form that fills one trend variable with 100 generated points and lets the controls
	/// restyle it. Every handler ends with a redraw call.
	/// </summary>
	public class frmArray : System.Windows.Forms.Form
	{
		public frmArray()
		{
			InitializeComponent();
		}

		private ZALVAREX.Win.TrendComponent.TrackItem TrackItem1;
		private ZALVAREX.Win.TrendComponent.ScaleItem ScaleItem1;
		private ZALVAREX.Win.TrendComponent.VarItem VarItem1;
		private ZALVAREX.Win.TrendComponent.CaptionItem CaptionItem1;
		private ZALVAREX.Win.TrendComponent.AnnotationItem AnnotationItem1;
		private ZALVAREX.Win.TrendComponent.AnnotationItem AnnotationItem2;
		private ZALVAREX.Win.TrendComponent.MarkItem MarkItem1;
		private ZALVAREX.Win.TrendComponent.MarkItem MarkItem2;
		private System.Windows.Forms.ComboBox cmbPointShape;
		private System.Windows.Forms.Label lblPointShape;
		private System.Windows.Forms.Button btnLoadData;
		/// <summary>
		/// Trend2 is the only chart, and every handler below reads or writes it.
		/// </summary>
		private ZALVAREX.Win.TrendComponent.Trend Trend2;
		private System.Windows.Forms.GroupBox grpDirection;
		private System.Windows.Forms.RadioButton radBackward;
		private System.Windows.Forms.RadioButton radForward;
		private System.Windows.Forms.GroupBox grpOrientation;
		private System.Windows.Forms.RadioButton radVertical;
		private System.Windows.Forms.RadioButton radHorizontal;
		private System.Windows.Forms.CheckBox chkAreaFill;
		private System.Windows.Forms.GroupBox grpGraphType;
		private System.Windows.Forms.RadioButton radBar;
		private System.Windows.Forms.RadioButton radPoint;
		private System.Windows.Forms.ComboBox cmbPointSize;
		private System.Windows.Forms.Label lblPointSize;
		private System.Windows.Forms.ComboBox cmbLineWidth;
		private System.Windows.Forms.Label lblLineWidth;
		private System.Windows.Forms.ComboBox cmbPointGradientMode;
		public System.Windows.Forms.Label lblGradient;
		private System.Windows.Forms.ComboBox cmbPointShadowWidth;
		private System.Windows.Forms.Label lblPointShadowWidth;
		private System.Windows.Forms.CheckBox chkSmooth;
		private System.Windows.Forms.Label lblKeyBoard;
		private System.Windows.Forms.CheckBox chkGridFore;
		/// <summary>
		/// The annotation, caption, mark, track, scale and var items are each constructed with this
		/// container, so disposing it in Dispose also disposes them.
		/// </summary>
		private System.ComponentModel.IContainer components = null;

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			// Only a true disposing argument releases the component container, following the
			// standard dispose pattern.
			if (disposing)
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}

		#region Windows Form Designer generated code

		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.grpDirection = new System.Windows.Forms.GroupBox();
			this.radBackward = new System.Windows.Forms.RadioButton();
			this.radForward = new System.Windows.Forms.RadioButton();
			this.grpOrientation = new System.Windows.Forms.GroupBox();
			this.radVertical = new System.Windows.Forms.RadioButton();
			this.radHorizontal = new System.Windows.Forms.RadioButton();
			this.cmbPointShape = new System.Windows.Forms.ComboBox();
			this.lblPointShape = new System.Windows.Forms.Label();
			this.btnLoadData = new System.Windows.Forms.Button();
			this.Trend2 = new ZALVAREX.Win.TrendComponent.Trend();
			this.AnnotationItem1 = new ZALVAREX.Win.TrendComponent.AnnotationItem(this.components);
			this.AnnotationItem2 = new ZALVAREX.Win.TrendComponent.AnnotationItem(this.components);
			this.CaptionItem1 = new ZALVAREX.Win.TrendComponent.CaptionItem(this.components);
			this.MarkItem1 = new ZALVAREX.Win.TrendComponent.MarkItem(this.components);
			this.MarkItem2 = new ZALVAREX.Win.TrendComponent.MarkItem(this.components);
			this.TrackItem1 = new ZALVAREX.Win.TrendComponent.TrackItem(this.components);
			this.ScaleItem1 = new ZALVAREX.Win.TrendComponent.ScaleItem(this.components);
			this.VarItem1 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
			this.chkAreaFill = new System.Windows.Forms.CheckBox();
			this.grpGraphType = new System.Windows.Forms.GroupBox();
			this.radBar = new System.Windows.Forms.RadioButton();
			this.radPoint = new System.Windows.Forms.RadioButton();
			this.cmbPointSize = new System.Windows.Forms.ComboBox();
			this.lblPointSize = new System.Windows.Forms.Label();
			this.cmbLineWidth = new System.Windows.Forms.ComboBox();
			this.lblLineWidth = new System.Windows.Forms.Label();
			this.cmbPointGradientMode = new System.Windows.Forms.ComboBox();
			this.lblGradient = new System.Windows.Forms.Label();
			this.cmbPointShadowWidth = new System.Windows.Forms.ComboBox();
			this.lblPointShadowWidth = new System.Windows.Forms.Label();
			this.chkSmooth = new System.Windows.Forms.CheckBox();
			this.lblKeyBoard = new System.Windows.Forms.Label();
			this.chkGridFore = new System.Windows.Forms.CheckBox();
			this.grpDirection.SuspendLayout();
			this.grpOrientation.SuspendLayout();
			this.grpGraphType.SuspendLayout();
			this.SuspendLayout();
			// 
			// grpDirection
			// 
			this.grpDirection.Controls.Add(this.radBackward);
			this.grpDirection.Controls.Add(this.radForward);
			this.grpDirection.Location = new System.Drawing.Point(368, 39);
			this.grpDirection.Name = "grpDirection";
			this.grpDirection.Size = new System.Drawing.Size(161, 43);
			this.grpDirection.TabIndex = 30;
			this.grpDirection.TabStop = false;
			this.grpDirection.Text = "Direction:";
			// 
			// radBackward
			// 
			this.radBackward.Location = new System.Drawing.Point(79, 18);
			this.radBackward.Name = "radBackward";
			this.radBackward.Size = new System.Drawing.Size(79, 17);
			this.radBackward.TabIndex = 1;
			this.radBackward.Text = "Backward";
			this.radBackward.Click += new System.EventHandler(this.radForward_Click);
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
			this.radForward.Click += new System.EventHandler(this.radForward_Click);
			// 
			// grpOrientation
			// 
			this.grpOrientation.Controls.Add(this.radVertical);
			this.grpOrientation.Controls.Add(this.radHorizontal);
			this.grpOrientation.Location = new System.Drawing.Point(198, 38);
			this.grpOrientation.Name = "grpOrientation";
			this.grpOrientation.Size = new System.Drawing.Size(161, 44);
			this.grpOrientation.TabIndex = 29;
			this.grpOrientation.TabStop = false;
			this.grpOrientation.Text = "Orientation:";
			// 
			// radVertical
			// 
			this.radVertical.Location = new System.Drawing.Point(89, 18);
			this.radVertical.Name = "radVertical";
			this.radVertical.Size = new System.Drawing.Size(69, 17);
			this.radVertical.TabIndex = 1;
			this.radVertical.Text = "Vertical";
			this.radVertical.Click += new System.EventHandler(this.radHorizontal_Click);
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
			this.radHorizontal.Click += new System.EventHandler(this.radHorizontal_Click);
			// 
			// cmbPointShape
			// 
			this.cmbPointShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.cmbPointShape.Items.AddRange(new object[] {
															   "None",
															   "Rectangle",
															   "Circle",
															   "Diamond",
															   "Cross1",
															   "Cross2"});
			this.cmbPointShape.Location = new System.Drawing.Point(236, 462);
			this.cmbPointShape.Name = "cmbPointShape";
			this.cmbPointShape.Size = new System.Drawing.Size(80, 23);
			this.cmbPointShape.TabIndex = 28;
			this.cmbPointShape.SelectedIndexChanged += new System.EventHandler(this.cmbPointShape_SelectedIndexChanged);
			// 
			// lblPointShape
			// 
			this.lblPointShape.Location = new System.Drawing.Point(148, 465);
			this.lblPointShape.Name = "lblPointShape";
			this.lblPointShape.Size = new System.Drawing.Size(72, 18);
			this.lblPointShape.TabIndex = 27;
			this.lblPointShape.Text = "PointShape:";
            // 
            // btnLoadData
            // 
            this.btnLoadData.Font = new System.Drawing.Font("Times New Roman", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.btnLoadData.Location = new System.Drawing.Point(55, 50);
            this.btnLoadData.Name = "btnLoadData";
            this.btnLoadData.Size = new System.Drawing.Size(112, 30);
            this.btnLoadData.TabIndex = 22;
            this.btnLoadData.Text = "Load Data";
            this.btnLoadData.Click += new System.EventHandler(this.btnLoadData_Click);
            // 
            // Trend2
            // 
            this.Trend2.Annotations.AddRange(new ZALVAREX.Win.TrendComponent.AnnotationItem[] {
																								 this.AnnotationItem1,
																								 this.AnnotationItem2});
            this.Trend2.AreaHeight = 0.78;
            this.Trend2.AreaLeft = 0.09;
            this.Trend2.AreaTop = 0.12;
            this.Trend2.AreaWidth = 0.86;
            this.Trend2.BackFillEndColor = System.Drawing.Color.Gray;
            this.Trend2.BackFillStartColor = System.Drawing.Color.FromArgb(((System.Byte)(0)), ((System.Byte)(128)), ((System.Byte)(255)));
            this.Trend2.BorderColor = System.Drawing.SystemColors.Control;
            this.Trend2.BorderLight = System.Drawing.Color.White;
            this.Trend2.BorderMode = ZALVAREX.Win.TrendComponent.Type3D.Pattern;
            this.Trend2.BorderShadow = System.Drawing.Color.FromArgb(((System.Byte)(0)), ((System.Byte)(0)), ((System.Byte)(160)));
            this.Trend2.BorderShape = ZALVAREX.Win.TrendComponent.TrendShape.ThreeD;
            this.Trend2.BufferSize = 200;
            this.Trend2.Captions.AddRange(new ZALVAREX.Win.TrendComponent.CaptionItem[] {
																						   this.CaptionItem1});
            this.Trend2.DataCursorColor = System.Drawing.Color.Red;
            this.Trend2.DataCursorMode = ZALVAREX.Win.TrendComponent.DataCursorType.ThinLine;
            this.Trend2.DataCursorWidth = 2;
            this.Trend2.DataCursorWindowBackFillEndColor = System.Drawing.Color.FromArgb(((System.Byte)(0)), ((System.Byte)(0)), ((System.Byte)(0)));
            this.Trend2.DataCursorWindowBackFillStartColor = System.Drawing.Color.FromArgb(((System.Byte)(255)), ((System.Byte)(255)), ((System.Byte)(255)));
            this.Trend2.DataCursorWindowBackGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.RightBottom;
            this.Trend2.DataCursorWindowBorderColor = System.Drawing.Color.FromArgb(((System.Byte)(0)), ((System.Byte)(0)), ((System.Byte)(0)));
            this.Trend2.DataCursorWindowShadowWidth = 0;
            this.Trend2.DataCursorWindowtext = null;
            this.Trend2.DataCursorWindowTextColor = System.Drawing.Color.Black;
            this.Trend2.DataCursorWindowtextFont = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.Trend2.DigitalFont = new System.Drawing.Font("Arial", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.Trend2.EnablePanning = false;
            this.Trend2.EnableTrackSizing = false;
            this.Trend2.GridColor = System.Drawing.Color.White;
            this.Trend2.GridMove = false;
            this.Trend2.InLineWidth = 2;
            this.Trend2.Location = new System.Drawing.Point(52, 91);
            this.Trend2.Marks.AddRange(new ZALVAREX.Win.TrendComponent.MarkItem[] {
																					 this.MarkItem1,
																					 this.MarkItem2});
            this.Trend2.Name = "Trend2";
            this.Trend2.OutLineWidth = 4;
            this.Trend2.Size = new System.Drawing.Size(516, 360);
            this.Trend2.StatEnabled = true;
            this.Trend2.SweepLineColor = System.Drawing.Color.Black;
            this.Trend2.TabIndex = 21;
            this.Trend2.TrackBorder = ((System.Byte)(0));
            this.Trend2.Tracks.AddRange(new ZALVAREX.Win.TrendComponent.TrackItem[] {
																					   this.TrackItem1});
            this.Trend2.Vars.AddRange(new ZALVAREX.Win.TrendComponent.VarItem[] {
																				   this.VarItem1});
            this.Trend2.XDisplayMax = 100;
            this.Trend2.XLabelColor = System.Drawing.Color.Black;
            this.Trend2.XLabelFont = new System.Drawing.Font("Arial", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.Trend2.XLabelFormat = "##0";
            this.Trend2.XMajorTicNum = 11;
            this.Trend2.XMax = 100;
            this.Trend2.cstDataCursorChanged += new ZALVAREX.Win.TrendComponent.Trend.cstDataCursorChangedEventHandler(this.Trend2_cstDataCursorChanged);
            // 
            // AnnotationItem1
            // 
            this.AnnotationItem1.BackFillEndColor = System.Drawing.Color.Gray;
            this.AnnotationItem1.BackFillStartColor = System.Drawing.Color.LightGray;
            this.AnnotationItem1.BackShadowWidth = 3;
            this.AnnotationItem1.BorderColor = System.Drawing.Color.Black;
            this.AnnotationItem1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.AnnotationItem1.Text = "Annotation1";
            this.AnnotationItem1.TextColor = System.Drawing.Color.FromArgb(((System.Byte)(0)), ((System.Byte)(0)), ((System.Byte)(0)));
            this.AnnotationItem1.XOffset = 9;
            this.AnnotationItem1.YAlignMode = ZALVAREX.Win.TrendComponent.YAlignMode.Top;
            this.AnnotationItem1.YOffset = -7;
            this.AnnotationItem1.XValue = 20;
            // 
            // AnnotationItem2
            // 
            this.AnnotationItem2.BackFillEndColor = System.Drawing.Color.Gray;
            this.AnnotationItem2.BackFillStartColor = System.Drawing.Color.LightGray;
            this.AnnotationItem2.BackShadowWidth = 3;
            this.AnnotationItem2.BorderColor = System.Drawing.Color.Black;
            this.AnnotationItem2.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.AnnotationItem2.Text = "Annotation2";
            this.AnnotationItem2.TextColor = System.Drawing.Color.FromArgb(((System.Byte)(0)), ((System.Byte)(0)), ((System.Byte)(0)));
            this.AnnotationItem2.XAlignMode = ZALVAREX.Win.TrendComponent.XAlignMode.Left;
            this.AnnotationItem2.XOffset = -10;
            this.AnnotationItem2.YOffset = 7;
            this.AnnotationItem2.XValue = 30;
            // 
            // CaptionItem1
            // 
            this.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.CaptionAlignMode.Centered;
            this.CaptionItem1.BackFillEndColor = System.Drawing.Color.Gray;
            this.CaptionItem1.BackFillStartColor = System.Drawing.Color.LightGray;
            this.CaptionItem1.BackShadowWidth = 4;
            this.CaptionItem1.BorderColor = System.Drawing.Color.Black;
            this.CaptionItem1.Color = System.Drawing.Color.FromArgb(((System.Byte)(0)), ((System.Byte)(128)), ((System.Byte)(128)));
            this.CaptionItem1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.CaptionItem1.Height = 23;
            this.CaptionItem1.Style = 1;
            this.CaptionItem1.Text = "Array and Mark Example";
            this.CaptionItem1.Width = 188;
            this.CaptionItem1.X = 160;
            this.CaptionItem1.Y = 14;
            // 
            // MarkItem1
            // 
            this.MarkItem1.BorderColor = System.Drawing.Color.Black;
            this.MarkItem1.FillEndColor = System.Drawing.Color.Black;
            this.MarkItem1.FillStartColor = System.Drawing.Color.FromArgb(((System.Byte)(255)), ((System.Byte)(255)), ((System.Byte)(0)));
            this.MarkItem1.Height = 24;
            this.MarkItem1.PictureTransColor = System.Drawing.Color.Blue;
            this.MarkItem1.ShadowWidth = 2;
            this.MarkItem1.Shape = ZALVAREX.Win.TrendComponent.MarkShape.DownArrow;
            this.MarkItem1.Width = 12;
            this.MarkItem1.XAlignMode = ZALVAREX.Win.TrendComponent.MarkItemXAlignMode.Left;
            this.MarkItem1.YAlignMode = ZALVAREX.Win.TrendComponent.MarkItemYAlignMode.Bottom;
            this.MarkItem1.YOffset = -15;
            this.MarkItem1.XValue = 10;
            this.MarkItem1.YValue = 1;
            // 
            // MarkItem2
            // 
            this.MarkItem2.BorderColor = System.Drawing.Color.Black;
            this.MarkItem2.FillEndColor = System.Drawing.Color.Black;
            this.MarkItem2.FillStartColor = System.Drawing.Color.FromArgb(((System.Byte)(255)), ((System.Byte)(255)), ((System.Byte)(0)));
            this.MarkItem2.Height = 24;
            this.MarkItem2.PictureTransColor = System.Drawing.Color.Blue;
            this.MarkItem2.ShadowWidth = 2;
            this.MarkItem2.Shape = ZALVAREX.Win.TrendComponent.MarkShape.UpArrow;
            this.MarkItem2.Width = 12;
            this.MarkItem2.XAlignMode = ZALVAREX.Win.TrendComponent.MarkItemXAlignMode.Left;
            this.MarkItem2.YAlignMode = ZALVAREX.Win.TrendComponent.MarkItemYAlignMode.Bottom;
            this.MarkItem2.YOffset = 16;
            this.MarkItem2.XValue = 8;
            // 
            // TrackItem1
            // 
            this.TrackItem1.BackFillEndColor = System.Drawing.Color.Black;
            this.TrackItem1.BackFillStartColor = System.Drawing.Color.SpringGreen;
            this.TrackItem1.BackGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.RightBottom;
            this.TrackItem1.Scales.AddRange(new ZALVAREX.Win.TrendComponent.ScaleItem[] {
																						   this.ScaleItem1});
            this.TrackItem1.XTicColor = System.Drawing.Color.Black;
            this.TrackItem1.XTicMode = 1;
            // 
            // ScaleItem1
            // 
            this.ScaleItem1.DisplayMax = 15;
            this.ScaleItem1.LabelColor = System.Drawing.Color.Black;
            this.ScaleItem1.LabelFont = new System.Drawing.Font("Arial", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.ScaleItem1.LabelFormat = "##0";
            this.ScaleItem1.MajorTicNum = 6;
            this.ScaleItem1.Max = 15;
            this.ScaleItem1.TicColor = System.Drawing.Color.Black;
            // 
            // VarItem1
            // 
            this.VarItem1.DigitalColor = System.Drawing.Color.Black;
            this.VarItem1.GraphType = ZALVAREX.Win.TrendComponent.GraphicsType.Bar;
            this.VarItem1.LineColor = System.Drawing.Color.Yellow;
            this.VarItem1.LineWidth = 0;
            this.VarItem1.PointBorderColor = System.Drawing.Color.Black;
            this.VarItem1.PointBorderWidth = 1;
            this.VarItem1.PointFillEndColor = System.Drawing.Color.FromArgb(((System.Byte)(0)), ((System.Byte)(0)), ((System.Byte)(255)));
            this.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(((System.Byte)(255)), ((System.Byte)(255)), ((System.Byte)(255)));
            this.VarItem1.PointGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.RightBottom;
            // 
            // chkAreaFill
            // 
            this.chkAreaFill.Font = new System.Drawing.Font("Arial", 9F);
            this.chkAreaFill.Location = new System.Drawing.Point(480, 456);
            this.chkAreaFill.Name = "chkAreaFill";
            this.chkAreaFill.Size = new System.Drawing.Size(71, 24);
            this.chkAreaFill.TabIndex = 32;
            this.chkAreaFill.Text = "AreaFill";
            this.chkAreaFill.CheckedChanged += new System.EventHandler(this.chkAreaFill_CheckedChanged);
            // 
            // grpGraphType
            // 
            this.grpGraphType.Controls.Add(this.radBar);
            this.grpGraphType.Controls.Add(this.radPoint);
            this.grpGraphType.Location = new System.Drawing.Point(55, 462);
            this.grpGraphType.Name = "grpGraphType";
            this.grpGraphType.Size = new System.Drawing.Size(88, 76);
            this.grpGraphType.TabIndex = 33;
            this.grpGraphType.TabStop = false;
            this.grpGraphType.Text = "GraphType:";
            // 
            // radBar
            // 
            this.radBar.AutoSize = true;
            this.radBar.Checked = true;
            this.radBar.Location = new System.Drawing.Point(11, 45);
            this.radBar.Name = "radBar";
            this.radBar.Size = new System.Drawing.Size(44, 19);
            this.radBar.TabIndex = 2;
            this.radBar.TabStop = true;
            this.radBar.Text = "Bar";
            this.radBar.CheckedChanged += new System.EventHandler(this.radBar_CheckedChanged);
            // 
            // radPoint
            // 
            this.radPoint.AutoSize = true;
            this.radPoint.Location = new System.Drawing.Point(11, 20);
            this.radPoint.Name = "radPoint";
            this.radPoint.Size = new System.Drawing.Size(53, 19);
            this.radPoint.TabIndex = 1;
            this.radPoint.Text = "Point";
            this.radPoint.CheckedChanged += new System.EventHandler(this.radBar_CheckedChanged);
            // 
            // cmbPointSize
            // 
            this.cmbPointSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbPointSize.Items.AddRange(new object[] {
															  "3",
															  "4",
															  "5",
															  "6",
															  "7",
															  "8",
															  "9",
															  "10"});
            this.cmbPointSize.Location = new System.Drawing.Point(236, 487);
            this.cmbPointSize.Name = "cmbPointSize";
            this.cmbPointSize.Size = new System.Drawing.Size(80, 23);
            this.cmbPointSize.TabIndex = 35;
            this.cmbPointSize.SelectedIndexChanged += new System.EventHandler(this.cmbPointSize_SelectedIndexChanged_1);
            // 
            // lblPointSize
            // 
            this.lblPointSize.Location = new System.Drawing.Point(148, 490);
            this.lblPointSize.Name = "lblPointSize";
            this.lblPointSize.Size = new System.Drawing.Size(72, 18);
            this.lblPointSize.TabIndex = 34;
            this.lblPointSize.Text = "PointSize:";
            // 
            // cmbLineWidth
            // 
            this.cmbLineWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbLineWidth.Items.AddRange(new object[] {
															  "0",
															  "1",
															  "2"});
            this.cmbLineWidth.Location = new System.Drawing.Point(390, 460);
            this.cmbLineWidth.Name = "cmbLineWidth";
            this.cmbLineWidth.Size = new System.Drawing.Size(81, 23);
            this.cmbLineWidth.TabIndex = 37;
            this.cmbLineWidth.SelectedIndexChanged += new System.EventHandler(this.cmbLineWidth_SelectedIndexChanged);
            // 
            // lblLineWidth
            // 
            this.lblLineWidth.Location = new System.Drawing.Point(322, 463);
            this.lblLineWidth.Name = "lblLineWidth";
            this.lblLineWidth.Size = new System.Drawing.Size(72, 18);
            this.lblLineWidth.TabIndex = 36;
            this.lblLineWidth.Text = "LineWidth:";
            // 
            // cmbPointGradientMode
            // 
            this.cmbPointGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbPointGradientMode.Items.AddRange(new object[] {
																	  "0-None",
																	  "1-LeftRight",
																	  "2-TopBottom",
																	  "3-Center",
																	  "4-DiagonalLeft",
																	  "5-DiagonalRight",
																	  "6-HorizontalCenter",
																	  "7-VerticalCenter"});
            this.cmbPointGradientMode.Location = new System.Drawing.Point(390, 485);
            this.cmbPointGradientMode.Name = "cmbPointGradientMode";
            this.cmbPointGradientMode.Size = new System.Drawing.Size(81, 23);
            this.cmbPointGradientMode.TabIndex = 205;
            this.cmbPointGradientMode.SelectedIndexChanged += new System.EventHandler(this.cmbPointGradientMode_SelectedIndexChanged);
            // 
            // lblGradient
            // 
            this.lblGradient.AutoSize = true;
            this.lblGradient.BackColor = System.Drawing.SystemColors.Control;
            this.lblGradient.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblGradient.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblGradient.Location = new System.Drawing.Point(322, 488);
            this.lblGradient.Name = "lblGradient";
            this.lblGradient.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblGradient.Size = new System.Drawing.Size(57, 15);
            this.lblGradient.TabIndex = 206;
            this.lblGradient.Text = "Gradient:";
            // 
            // cmbPointShadowWidth
            // 
            this.cmbPointShadowWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbPointShadowWidth.Items.AddRange(new object[] {
																	 "0",
																	 "1",
																	 "2"});
            this.cmbPointShadowWidth.Location = new System.Drawing.Point(236, 512);
            this.cmbPointShadowWidth.Name = "cmbPointShadowWidth";
            this.cmbPointShadowWidth.Size = new System.Drawing.Size(80, 23);
            this.cmbPointShadowWidth.TabIndex = 208;
            this.cmbPointShadowWidth.SelectedIndexChanged += new System.EventHandler(this.cmbPointShadowWidth_SelectedIndexChanged);
            // 
            // lblPointShadowWidth
            // 
            this.lblPointShadowWidth.AutoSize = true;
            this.lblPointShadowWidth.Location = new System.Drawing.Point(149, 515);
            this.lblPointShadowWidth.Name = "lblPointShadowWidth";
            this.lblPointShadowWidth.Size = new System.Drawing.Size(86, 15);
            this.lblPointShadowWidth.TabIndex = 207;
            this.lblPointShadowWidth.Text = "ShadowWidth:";
            // 
            // chkSmooth
            // 
            this.chkSmooth.Font = new System.Drawing.Font("Arial", 9F);
            this.chkSmooth.Location = new System.Drawing.Point(480, 481);
            this.chkSmooth.Name = "chkSmooth";
            this.chkSmooth.Size = new System.Drawing.Size(83, 24);
            this.chkSmooth.TabIndex = 209;
            this.chkSmooth.Text = "Smooth";
            this.chkSmooth.CheckedChanged += new System.EventHandler(this.chkSmooth_CheckedChanged);
            // 
            // lblKeyBoard
            // 
            this.lblKeyBoard.AutoSize = true;
            this.lblKeyBoard.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.lblKeyBoard.Location = new System.Drawing.Point(49, 544);
            this.lblKeyBoard.Name = "lblKeyBoard";
            this.lblKeyBoard.Size = new System.Drawing.Size(536, 16);
            this.lblKeyBoard.TabIndex = 210;
            this.lblKeyBoard.Text = "Support KeyBoard to Move Data Cursor: --> , <-- , PageUp , PageDown , Home , End";
            // 
            // chkGridFore
            // 
            this.chkGridFore.Font = new System.Drawing.Font("Arial", 9F);
            this.chkGridFore.Location = new System.Drawing.Point(480, 506);
            this.chkGridFore.Name = "chkGridFore";
            this.chkGridFore.Size = new System.Drawing.Size(83, 24);
            this.chkGridFore.TabIndex = 211;
            this.chkGridFore.Text = "GridFore";
            this.chkGridFore.CheckedChanged += new System.EventHandler(this.chkGridFore_CheckedChanged);
            // 
            // frmArray
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 15F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(621, 607);
            this.Controls.Add(this.chkGridFore);
            this.Controls.Add(this.lblKeyBoard);
            this.Controls.Add(this.chkSmooth);
            this.Controls.Add(this.cmbPointShadowWidth);
            this.Controls.Add(this.lblPointShadowWidth);
            this.Controls.Add(this.cmbPointGradientMode);
            this.Controls.Add(this.lblGradient);
            this.Controls.Add(this.cmbLineWidth);
            this.Controls.Add(this.lblLineWidth);
            this.Controls.Add(this.cmbPointSize);
            this.Controls.Add(this.lblPointSize);
            this.Controls.Add(this.grpGraphType);
            this.Controls.Add(this.chkAreaFill);
            this.Controls.Add(this.grpDirection);
            this.Controls.Add(this.Trend2);
            this.Controls.Add(this.grpOrientation);
            this.Controls.Add(this.btnLoadData);
            this.Controls.Add(this.cmbPointShape);
            this.Controls.Add(this.lblPointShape);
            this.Font = new System.Drawing.Font("Arial", 9F);
            this.Name = "frmArray";
            this.Text = "Array Demo";
            this.Load += new System.EventHandler(this.frmArray_Load);
            this.grpDirection.ResumeLayout(false);
            this.grpOrientation.ResumeLayout(false);
            this.grpGraphType.ResumeLayout(false);
            this.grpGraphType.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
		}
		#endregion

		/// <summary>
		/// frmArray_Load sets AutoRedraw to false, so newly loaded points are shown by the explicit
		/// redraw that follows.
		/// </summary>
		private void btnLoadData_Click(object sender, System.EventArgs e)
		{
			LoadData();
			Trend2.cstRedrawDynamic();
		}

		private void cmbPointShape_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			// The index is taken straight as the PointShape, so the combo item order must match the
			// enum values.
			Trend2.Vars[0].PointShape = cmbPointShape.SelectedIndex;
			// Like most handlers this calls cstRedrawDynamic, while the orientation and GridFore
			// handlers call cstRedraw instead.
			Trend2.cstRedrawDynamic();
		}

		/// <summary>
		/// Both orientation buttons share this handler, and the sender picks the value.
		/// </summary>
		private void radHorizontal_Click(object sender, System.EventArgs e)
		{
			if (sender == radHorizontal)
			{
				Trend2.Orientation =ZALVAREX.Win.TrendComponent.Position.Horizontal;
			}
			else
			{
				Trend2.Orientation =ZALVAREX.Win.TrendComponent.Position.Vertical;
			}
			Trend2.cstRedraw();
		}

		/// <summary>
		/// radForward and radBackward are both wired to this handler, and any sender other than
		/// radForward selects Backward.
		/// </summary>
		private void radForward_Click(object sender, System.EventArgs e)
		{
			if (sender == radForward)
			{
				Trend2.Direction = ZALVAREX.Win.TrendComponent.Direction.Forward;
			}
			else
			{
				Trend2.Direction = ZALVAREX.Win.TrendComponent.Direction.Backward;
			}
			Trend2.cstRedrawDynamic();
		}

		private void LoadData()
		{
			const int ARRAY_SIZE = 100;
            // Row 0 holds the X values and row 1 holds the Y values for variable 0.
            double[,] arrData = new double[2, ARRAY_SIZE];
			double x = 0;
			int i;
			Random rnd = new Random();

			// LoadData runs once at form load and again on each Load Data click, and it clears the
			// trend before it builds each new array.
			Trend2.cstClearAll();
			for (i= 0 ; i < ARRAY_SIZE ; i++)
			{
				// x grows before it is used, so over 100 passes it runs from 0.1 to 10.0 in steps
				// of 0.1.
				x = x + 0.1;
                // X runs from 1 to 100, which matches XMax and XDisplayMax of 100 set in the
                // designer.
                arrData[0, i] = i + 1;
                // The sine term stays below 8 in size and rnd.Next(5) adds 0 to 4, so values fall
                // between -8 and 12. For example, at i=0 (x=0.1) the result is about 0.08 plus the
                // random part.
                arrData[1, i] = 8 * Math.Sin(x * 0.1) * Math.Cos(x) + rnd.Next(5);
			}
            // The first argument, 0, selects Vars[0], which is VarItem1, the only variable the
            // designer adds.
            Trend2.cstAddXYArray(0, ref arrData);

			// The statistics are read only after cstAddXYArray, so they describe the array just
			// added. StatEnabled is set true in the designer.
			Trend2.Annotations[0].Text = "Max=" + Trend2.Vars[0].StatMax.ToString("##0.0") + ", X=" + Trend2.Vars[0].StatMaxToX.ToString("#0");
			Trend2.Annotations[0].XValue = Trend2.Vars[0].StatMaxToX;	
			Trend2.Annotations[0].YValue = Trend2.Vars[0].StatMax;
			// The mark copies the annotation's position, so the arrow and its label sit on the
			// same point. Marks[0] is the down arrow and Marks[1] the up arrow, following the
			// designer's AddRange order.
			Trend2.Marks[0].XValue = Trend2.Annotations[0].XValue;
			Trend2.Marks[0].YValue = Trend2.Annotations[0].YValue;


			// The minimum follows the same steps using Annotations[1] and Marks[1]. The "##0.0"
			// format keeps one decimal, so a minimum of -2.347 shows as "-2.3", and "#0" prints X
			// as a whole number.
			Trend2.Annotations[1].Text = "Min=" + Trend2.Vars[0].StatMin.ToString("##0.0") + ", X=" + Trend2.Vars[0].StatMinToX.ToString("#0");
			Trend2.Annotations[1].XValue = Trend2.Vars[0].StatMinToX;
			Trend2.Annotations[1].YValue = Trend2.Vars[0].StatMin;
			Trend2.Marks[1].XValue = Trend2.Annotations[1].XValue;
			Trend2.Marks[1].YValue = Trend2.Annotations[1].YValue;
		}

		/// <summary>
		/// X comes from the trend event, and cstCursorValue(0) reads variable 0 at the cursor. The
		/// resulting text looks like "X=37,Y=4.2", with X in its default string form.
		/// </summary>
		private void Trend2_cstDataCursorChanged(double X)
		{
			string y;
			string strX;
			y = Trend2.cstCursorValue(0).ToString("##0.0");
			strX = X.ToString();
			Trend2.DataCursorWindowtext = "X=" + strX + ",Y=" + y;
		}

		private void frmArray_Load(object sender, System.EventArgs e)
		{		
			// With automatic redraw off, each handler must redraw explicitly for its change to
			// appear.
			Trend2.AutoRedraw = false;
			// The buffer is allocated before LoadData adds points. BufferSize is 200, above the
			// 100 points added.
			Trend2.cstAllocateBuffer();
			// An alpha of 128 makes the cursor window background half transparent.
			Trend2.DataCursorWindowBackFillStartColor = Color.FromArgb(128, Color.LightYellow);
			Trend2.DataCursorWindowBackGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.None;
			LoadData();
		}

		private void chkAreaFill_CheckedChanged(object sender, System.EventArgs e)
		{
			// Area fill is applied only with the Point graph type. While Bar is selected, the
			// handler shows a message and leaves the trend unchanged.
			if (radBar.Checked)
			{
				MessageBox.Show("Please select Point first");
				return;
			}
			if (chkAreaFill.Checked)
			{
				Trend2.Vars[0].AreaFill =true;
				// Turning area fill on also sets the point gradient to LeftRight, replacing any
				// choice made in cmbPointGradientMode. Turning it off does not restore that
				// choice.
				Trend2.Vars[0].PointGradientMode =ZALVAREX.Win.TrendComponent.GradientMode.LeftRight;
				// Area fill keeps the smoothing level that matches the Smooth checkbox.
				if (!chkSmooth.Checked)
				{
					Trend2.GraphicSmooth = ZALVAREX.Win.TrendComponent.Smooth.Normal;
				}
				else
				{
					Trend2.GraphicSmooth = ZALVAREX.Win.TrendComponent.Smooth.High;
				}
			}
			else
			{
				Trend2.Vars[0].AreaFill = false;
			}
			Trend2.cstRedrawDynamic();
		}

		private void cmbLineWidth_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			// Items are numeric strings, so Convert.ToInt32 reads the width from the item text.
			Trend2.Vars[0].LineWidth = Convert.ToInt32(cmbLineWidth.SelectedItem);
			Trend2.cstRedrawDynamic();
		}

		private void cmbPointSize_SelectedIndexChanged_1(object sender, System.EventArgs e)
		{
			// Items run from "3" to "10", so PointSize receives the number shown in the list.
			Trend2.Vars[0].PointSize = Convert.ToInt32(cmbPointSize.SelectedItem);
			Trend2.cstRedrawDynamic();	
		}

		private void radBar_CheckedChanged(object sender, System.EventArgs e)
		{
			// Both graph-type buttons share this handler. It branches on sender, not on Checked,
			// so it runs a button's branch both when that button gains its check and when it loses
			// it.
			if (sender == radBar)
			{
				Trend2.Vars[0].GraphType =ZALVAREX.Win.TrendComponent.GraphicsType.Bar;
				Trend2.Vars[0].SetPointValue = 0;
			}
			else 
			{
				Trend2.Vars[0].GraphType =ZALVAREX.Win.TrendComponent.GraphicsType.Point;
				Trend2.Vars[0].SetPointValue = -10;
			}
			Trend2.cstRedrawDynamic();
		}

		private void cmbPointGradientMode_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			// The "n-" prefix on each item must equal its index, because the index is taken
			// directly as the GradientMode.
			Trend2.Vars[0].PointGradientMode = cmbPointGradientMode.SelectedIndex;
			Trend2.cstRedrawDynamic();
		}

		private void cmbPointShadowWidth_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			// Items are "0" to "2", so the shadow width is taken from the item text as an integer.
			Trend2.Vars[0].PointShadowWidth = Convert.ToInt32(cmbPointShadowWidth.SelectedItem);
			Trend2.cstRedrawDynamic();	
		}

		private void chkSmooth_CheckedChanged(object sender, System.EventArgs e)
		{
			// This uses the same mapping as chkAreaFill_CheckedChanged: a checked box gives
			// Smooth.High and an unchecked box gives Smooth.Normal.
			if (chkSmooth.Checked)
			{
				Trend2.GraphicSmooth = ZALVAREX.Win.TrendComponent.Smooth.High;
			}
			else
			{
				Trend2.GraphicSmooth = ZALVAREX.Win.TrendComponent.Smooth.Normal;
			}
			Trend2.cstRedrawDynamic();	
		}

		private void chkGridFore_CheckedChanged(object sender, System.EventArgs e)
		{
			// GridFore follows the checkbox state directly, and the change is shown with a full
			// cstRedraw.
			Trend2.GridFore = chkGridFore.Checked;
			Trend2.cstRedraw();
		}

    }
}
