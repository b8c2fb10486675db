#pragma warning disable 1591

namespace WindowsApplication1
{
    public partial class frmHistory
    {
        protected override void Dispose(bool disposing)
        {
            // Disposing components also releases the timer and the trend items registered with it.
            // The base call then disposes the child controls.
            if (disposing && (components != null))
            {
                components.Dispose();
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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmHistory));
            this.btnReadDataFromDatabase = new System.Windows.Forms.Button();
            this.Trend5 = new ZALVAREX.Win.TrendComponent.Trend();
            this.CaptionItem1 = new ZALVAREX.Win.TrendComponent.CaptionItem(this.components);
            this.TrackItem1 = new ZALVAREX.Win.TrendComponent.TrackItem(this.components);
            this.ScaleItem1 = new ZALVAREX.Win.TrendComponent.ScaleItem(this.components);
            this.VarItem1 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
            this.VarItem2 = new ZALVAREX.Win.TrendComponent.VarItem(this.components);
            this.btnClear = new System.Windows.Forms.Button();
            this.btnWriteDataToDatabase = new System.Windows.Forms.Button();
            this.SaveFileDialog1 = new System.Windows.Forms.SaveFileDialog();
            this.lblDemonstrate = new System.Windows.Forms.Label();
            this.Timer5 = new System.Windows.Forms.Timer(this.components);
            this.btnPause = new System.Windows.Forms.Button();
            this.OpenFileDialog1 = new System.Windows.Forms.OpenFileDialog();
            this.btnLeft = new System.Windows.Forms.Button();
            this.btnRight = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // btnReadDataFromDatabase
            // 
            this.btnReadDataFromDatabase.Font = new System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnReadDataFromDatabase.Location = new System.Drawing.Point(238, 65);
            this.btnReadDataFromDatabase.Name = "btnReadDataFromDatabase";
            this.btnReadDataFromDatabase.Size = new System.Drawing.Size(180, 25);
            this.btnReadDataFromDatabase.TabIndex = 22;
            this.btnReadDataFromDatabase.Text = "Read Data from Database";
            this.btnReadDataFromDatabase.Click += new System.EventHandler(this.btnLoadDataFromDataBase_Click);
            // 
            // Trend5
            // 
            this.Trend5.AreaHeight = 0.78;
            this.Trend5.AreaLeft = 0.09;
            this.Trend5.AreaTop = 0.12;
            this.Trend5.AreaWidth = 0.86;
            this.Trend5.BackFillEndColor = System.Drawing.Color.Gray;
            this.Trend5.BackFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(255)))));
            this.Trend5.BorderColor = System.Drawing.SystemColors.Control;
            this.Trend5.BorderLight = System.Drawing.Color.White;
            this.Trend5.BorderMode = ZALVAREX.Win.TrendComponent.BorderMode.ThreeD;
            this.Trend5.BorderShadow = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(160)))));
            this.Trend5.BufferSize = 1000;
            this.Trend5.Captions.AddRange(new ZALVAREX.Win.TrendComponent.CaptionItem[] {
            this.CaptionItem1});
            this.Trend5.DataCursorColor = System.Drawing.Color.White;
            this.Trend5.DataCursorMode = ZALVAREX.Win.TrendComponent.DataCursorModeEnum.Realtime;
            this.Trend5.DataCursorWidth = 2;
            this.Trend5.DataCursorWindowBackFillEndColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))));
            this.Trend5.DataCursorWindowBackFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.Trend5.DataCursorWindowBackGradientMode = ZALVAREX.Win.TrendComponent.GradientModeEnum.Center;
            this.Trend5.DataCursorWindowBorderColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))));
            this.Trend5.DataCursorWindowShadowWidth = 0;
            this.Trend5.DataCursorWindowtext = null;
            this.Trend5.DataCursorWindowTextColor = System.Drawing.Color.Black;
            this.Trend5.DataCursorWindowtextFont = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Trend5.DigitalFont = new System.Drawing.Font("Arial", 10F);
            this.Trend5.EnablePanning = false;
            this.Trend5.EnableTrackSizing = false;
            this.Trend5.GridColor = System.Drawing.Color.White;
            this.Trend5.GridMove = false;
            this.Trend5.InLineWidth = 3;
            this.Trend5.Location = new System.Drawing.Point(52, 96);
            this.Trend5.Name = "Trend5";
            this.Trend5.OutLineWidth = 3;
            this.Trend5.Size = new System.Drawing.Size(516, 370);
            this.Trend5.StatEnabled = true;
            this.Trend5.SweepLineColor = System.Drawing.Color.Black;
            this.Trend5.TabIndex = 21;
            this.Trend5.TrackBorder = ZALVAREX.Win.TrendComponent.TrackBorderMode.None;
            this.Trend5.Tracks.AddRange(new ZALVAREX.Win.TrendComponent.TrackItem[] {
            this.TrackItem1});
            this.Trend5.Vars.AddRange(new ZALVAREX.Win.TrendComponent.VarItem[] {
            this.VarItem1,
            this.VarItem2});
            this.Trend5.XDisplayMax = 60;
            this.Trend5.XLabelColor = System.Drawing.Color.Black;
            this.Trend5.XLabelFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Trend5.XLabelFormat = "##0";
            this.Trend5.XMajorTicNum = 7;
            this.Trend5.XMax = 60;
            this.Trend5.cstDataCursorChanged += new ZALVAREX.Win.TrendComponent.Trend.cstDataCursorChangedEventHandler(this.Trend5_cstDataCursorChanged);
            // 
            // CaptionItem1
            // 
            this.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.AlignModeEnum.BottomCenter;
            this.CaptionItem1.BackFillEndColor = System.Drawing.Color.Gray;
            this.CaptionItem1.BackFillStartColor = System.Drawing.Color.LightGray;
            this.CaptionItem1.BackShadowWidth = 4;
            this.CaptionItem1.BorderColor = System.Drawing.Color.Black;
            this.CaptionItem1.Color = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(128)))));
            this.CaptionItem1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.CaptionItem1.Height = 23;
            this.CaptionItem1.Style = ZALVAREX.Win.TrendComponent.TextStyleEnum.RaisedText;
            this.CaptionItem1.Text = "History Data Example";
            this.CaptionItem1.Width = 188;
            this.CaptionItem1.X = 168;
            this.CaptionItem1.Y = 13;
            // 
            // TrackItem1
            // 
            this.TrackItem1.BackFillEndColor = System.Drawing.Color.Black;
            this.TrackItem1.BackFillStartColor = System.Drawing.Color.SpringGreen;
            this.TrackItem1.BackGradientMode = ZALVAREX.Win.TrendComponent.GradientModeEnum.Center;
            this.TrackItem1.Scales.AddRange(new ZALVAREX.Win.TrendComponent.ScaleItem[] {
            this.ScaleItem1});
            this.TrackItem1.XTicColor = System.Drawing.Color.White;
            this.TrackItem1.XTicLineStyle = ZALVAREX.Win.TrendComponent.LineStyleEnum.Point;
            this.TrackItem1.XTicMode = ZALVAREX.Win.TrendComponent.XTicModeEnum.InAndOut;
            // 
            // ScaleItem1
            // 
            this.ScaleItem1.DisplayMin = 0;
            this.ScaleItem1.LabelColor = System.Drawing.Color.Black;
            this.ScaleItem1.LabelFont = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ScaleItem1.LabelFormat = "##0";
            this.ScaleItem1.LabelOffset = -3;
            this.ScaleItem1.MajorTicNum = 11;
            this.ScaleItem1.Min = 0;
            this.ScaleItem1.MinorTicNum = 0;
            this.ScaleItem1.SliderVisible = false;
            this.ScaleItem1.TicColor = System.Drawing.Color.White;
            this.ScaleItem1.TicLineStyle = ZALVAREX.Win.TrendComponent.LineStyleEnum.Point;
            // 
            // VarItem1
            // 
            this.VarItem1.DigitalColor = System.Drawing.Color.Black;
            this.VarItem1.LineColor = System.Drawing.Color.Yellow;
            this.VarItem1.LineWidth = 2;
            this.VarItem1.PointBorderColor = System.Drawing.Color.Black;
            this.VarItem1.PointBorderWidth = 1;
            this.VarItem1.PointFillEndColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(255)))));
            this.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))));
            this.VarItem1.PointGradientMode = ZALVAREX.Win.TrendComponent.GradientModeEnum.Center;
            this.VarItem1.PointShadowWidth = 2;
            this.VarItem1.PointShape = ZALVAREX.Win.TrendComponent.DataPointShapeEnum.Cone;
            this.VarItem1.PointSize = 8;
            // 
            // VarItem2
            // 
            this.VarItem2.AreaFill = true;
            this.VarItem2.DigitalColor = System.Drawing.Color.Black;
            this.VarItem2.LineColor = System.Drawing.Color.White;
            this.VarItem2.PointBorderColor = System.Drawing.Color.Black;
            this.VarItem2.PointFillEndColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(192)))), ((int)(((byte)(192)))));
            this.VarItem2.PointFillStartColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))));
            this.VarItem2.PointShape = ZALVAREX.Win.TrendComponent.DataPointShapeEnum.Plus;
            this.VarItem2.PointSize = 6;
            // 
            // btnClear
            // 
            this.btnClear.Font = new System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnClear.Location = new System.Drawing.Point(238, 36);
            this.btnClear.Name = "btnClear";
            this.btnClear.Size = new System.Drawing.Size(180, 25);
            this.btnClear.TabIndex = 23;
            this.btnClear.Text = "Clear";
            this.btnClear.Click += new System.EventHandler(this.btnClear_Click);
            // 
            // btnWriteDataToDatabase
            // 
            this.btnWriteDataToDatabase.Font = new System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnWriteDataToDatabase.Location = new System.Drawing.Point(52, 65);
            this.btnWriteDataToDatabase.Name = "btnWriteDataToDatabase";
            this.btnWriteDataToDatabase.Size = new System.Drawing.Size(181, 25);
            this.btnWriteDataToDatabase.TabIndex = 26;
            this.btnWriteDataToDatabase.Text = "Write Data to Database";
            this.btnWriteDataToDatabase.Click += new System.EventHandler(this.btnWriteDataToDatabase_Click);
            // 
            // lblDemonstrate
            // 
            this.lblDemonstrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDemonstrate.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDemonstrate.ForeColor = System.Drawing.Color.Purple;
            this.lblDemonstrate.Location = new System.Drawing.Point(50, 495);
            this.lblDemonstrate.Name = "lblDemonstrate";
            this.lblDemonstrate.Size = new System.Drawing.Size(527, 71);
            this.lblDemonstrate.TabIndex = 52;
            this.lblDemonstrate.Text = resources.GetString("lblDemonstrate.Text");
            // 
            // Timer5
            // 
            this.Timer5.Enabled = true;
            this.Timer5.Interval = 2000;
            this.Timer5.Tick += new System.EventHandler(this.Timer5_Tick);
            // 
            // btnPause
            // 
            this.btnPause.Font = new System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnPause.Location = new System.Drawing.Point(52, 36);
            this.btnPause.Name = "btnPause";
            this.btnPause.Size = new System.Drawing.Size(180, 25);
            this.btnPause.TabIndex = 54;
            this.btnPause.Text = "Stop the Realtime Demo";
            this.btnPause.Click += new System.EventHandler(this.btnPause_Click);
            // 
            // OpenFileDialog1
            // 
            this.OpenFileDialog1.FileName = "OpenFileDialog1";
            // 
            // btnLeft
            // 
            this.btnLeft.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnLeft.Location = new System.Drawing.Point(77, 470);
            this.btnLeft.Name = "btnLeft";
            this.btnLeft.Size = new System.Drawing.Size(48, 21);
            this.btnLeft.TabIndex = 57;
            this.btnLeft.Text = "Left";
            this.btnLeft.UseVisualStyleBackColor = true;
            this.btnLeft.Click += new System.EventHandler(this.btnLeft_Click);
            // 
            // btnRight
            // 
            this.btnRight.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnRight.Location = new System.Drawing.Point(520, 470);
            this.btnRight.Name = "btnRight";
            this.btnRight.Size = new System.Drawing.Size(48, 21);
            this.btnRight.TabIndex = 58;
            this.btnRight.Text = "Right";
            this.btnRight.UseVisualStyleBackColor = true;
            this.btnRight.Click += new System.EventHandler(this.btnRight_Click);
            // 
            // frmHistory
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 15F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(621, 607);
            this.Controls.Add(this.btnRight);
            this.Controls.Add(this.btnLeft);
            this.Controls.Add(this.btnPause);
            this.Controls.Add(this.lblDemonstrate);
            this.Controls.Add(this.btnWriteDataToDatabase);
            this.Controls.Add(this.btnClear);
            this.Controls.Add(this.Trend5);
            this.Controls.Add(this.btnReadDataFromDatabase);
            this.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Name = "frmHistory";
            this.Text = "History Demo";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.frmHistory_FormClosing);
            this.Load += new System.EventHandler(this.frmHistory_Load);
            this.ResumeLayout(false);

        }


        #endregion
    }
}
#pragma warning restore 1591
