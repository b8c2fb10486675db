<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlTrendLogDemo
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.chkScaleSlider = New System.Windows.Forms.CheckBox
        Me.chkGrid = New System.Windows.Forms.CheckBox
        Me.ListScale = New System.Windows.Forms.ListBox
        Me.btnClipData = New System.Windows.Forms.Button
        Me.btnLoadLogData = New System.Windows.Forms.Button
        Me.Trend4 = New ZALVAREX.Win.TrendComponent.Trend
        Me.AnnotationItem1 = New ZALVAREX.Win.TrendComponent.AnnotationItem(Me.components)
        Me.AnnotationItem2 = New ZALVAREX.Win.TrendComponent.AnnotationItem(Me.components)
        Me.AnnotationItem3 = New ZALVAREX.Win.TrendComponent.AnnotationItem(Me.components)
        Me.CaptionItem1 = New ZALVAREX.Win.TrendComponent.CaptionItem(Me.components)
        Me.TrackItem1 = New ZALVAREX.Win.TrendComponent.TrackItem(Me.components)
        Me.ScaleItem1 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.ScaleItem2 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.ScaleItem3 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.VarItem1 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.VarItem2 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.VarItem3 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.BandItem1 = New ZALVAREX.Win.TrendComponent.BandItem(Me.components)
        Me.btnGetDataFromBuf = New System.Windows.Forms.Button
        Me.lstData = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'chkScaleSlider
        '
        Me.chkScaleSlider.AutoSize = True
        Me.chkScaleSlider.Location = New System.Drawing.Point(218, 448)
        Me.chkScaleSlider.Name = "chkScaleSlider"
        Me.chkScaleSlider.Size = New System.Drawing.Size(95, 19)
        Me.chkScaleSlider.TabIndex = 20
        Me.chkScaleSlider.Text = "SliderVisible"
        '
        'chkGrid
        '
        Me.chkGrid.Location = New System.Drawing.Point(128, 448)
        Me.chkGrid.Name = "chkGrid"
        Me.chkGrid.Size = New System.Drawing.Size(86, 16)
        Me.chkGrid.TabIndex = 19
        Me.chkGrid.Text = "GridVisible"
        '
        'ListScale
        '
        Me.ListScale.ItemHeight = 15
        Me.ListScale.Items.AddRange(New Object() {"Scale1", "Scale2", "Scale3"})
        Me.ListScale.Location = New System.Drawing.Point(46, 446)
        Me.ListScale.Name = "ListScale"
        Me.ListScale.Size = New System.Drawing.Size(66, 19)
        Me.ListScale.TabIndex = 22
        '
        'btnClipData
        '
        Me.btnClipData.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClipData.Location = New System.Drawing.Point(166, 44)
        Me.btnClipData.Name = "btnClipData"
        Me.btnClipData.Size = New System.Drawing.Size(112, 30)
        Me.btnClipData.TabIndex = 21
        Me.btnClipData.Text = "ClipData"
        '
        'btnLoadLogData
        '
        Me.btnLoadLogData.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadLogData.Location = New System.Drawing.Point(46, 44)
        Me.btnLoadLogData.Name = "btnLoadLogData"
        Me.btnLoadLogData.Size = New System.Drawing.Size(112, 30)
        Me.btnLoadLogData.TabIndex = 20
        Me.btnLoadLogData.Text = "LoadData"
        '
        'Trend4
        '
        Me.Trend4.Annotations.AddRange(New ZALVAREX.Win.TrendComponent.AnnotationItem() {Me.AnnotationItem1, Me.AnnotationItem2, Me.AnnotationItem3})
        Me.Trend4.AreaHeight = 0.75
        Me.Trend4.AreaLeft = 0.09
        Me.Trend4.AreaTop = 0.12
        Me.Trend4.AreaWidth = 0.81
        Me.Trend4.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Trend4.BackFillStartColor = System.Drawing.Color.Silver
        Me.Trend4.BackGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.Vertical
        Me.Trend4.BorderColor = System.Drawing.SystemColors.Control
        Me.Trend4.BorderLight = System.Drawing.Color.White
        Me.Trend4.BorderShadow = System.Drawing.Color.Black
        Me.Trend4.Captions.AddRange(New ZALVAREX.Win.TrendComponent.CaptionItem() {Me.CaptionItem1})
        Me.Trend4.DataCursorColor = System.Drawing.Color.SpringGreen
        Me.Trend4.DataCursorWindowBackFillEndColor = System.Drawing.Color.Black
        Me.Trend4.DataCursorWindowBackFillStartColor = System.Drawing.Color.LightYellow
        Me.Trend4.DataCursorWindowBorderColor = System.Drawing.Color.White
        Me.Trend4.DataCursorWindowtext = Nothing
        Me.Trend4.DataCursorWindowTextColor = System.Drawing.Color.Black
        Me.Trend4.DataCursorWindowtextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Trend4.DigitalFont = New System.Drawing.Font("Arial", 10.0!)
        Me.Trend4.EnablePanning = False
        Me.Trend4.EnableTrackSizing = False
        Me.Trend4.GridColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Trend4.GridMove = False
        Me.Trend4.InLineWidth = 4
        Me.Trend4.Location = New System.Drawing.Point(46, 84)
        Me.Trend4.MajorTicLen = 10
        Me.Trend4.Name = "Trend4"
        Me.Trend4.OutLineWidth = 6
        Me.Trend4.Size = New System.Drawing.Size(530, 348)
        Me.Trend4.SweepLineColor = System.Drawing.Color.Black
        Me.Trend4.TabIndex = 19
        Me.Trend4.Tracks.AddRange(New ZALVAREX.Win.TrendComponent.TrackItem() {Me.TrackItem1})
        Me.Trend4.Vars.AddRange(New ZALVAREX.Win.TrendComponent.VarItem() {Me.VarItem1, Me.VarItem2, Me.VarItem3})
        Me.Trend4.XBands.AddRange(New ZALVAREX.Win.TrendComponent.BandItem() {Me.BandItem1})
        Me.Trend4.XDataType = ZALVAREX.Win.TrendComponent.XDataType.LOG
        Me.Trend4.XDisplayMax = 1000
        Me.Trend4.XDisplayMin = 0.01
        Me.Trend4.XLabelColor = System.Drawing.Color.White
        Me.Trend4.XLabelFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend4.XLabelFormat = "0.0E+00"
        Me.Trend4.XLabelOffset = 5
        Me.Trend4.XMajorTicNum = 6
        Me.Trend4.XMax = 1000
        Me.Trend4.XMin = 0.01
        Me.Trend4.XMinorTicNum = 9
        '
        'AnnotationItem1
        '
        Me.AnnotationItem1.BackFillEndColor = System.Drawing.Color.Gray
        Me.AnnotationItem1.BackFillStartColor = System.Drawing.Color.LightGray
        Me.AnnotationItem1.BackShadowWidth = 3
        Me.AnnotationItem1.BorderColor = System.Drawing.Color.Black
        Me.AnnotationItem1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnotationItem1.Text = "Annotation1"
        Me.AnnotationItem1.TextColor = System.Drawing.Color.White
        Me.AnnotationItem1.XAlignMode = ZALVAREX.Win.TrendComponent.XAlignMode.CenterUp
        Me.AnnotationItem1.XValue = 1
        Me.AnnotationItem1.YOffset = 8
        '
        'AnnotationItem2
        '
        Me.AnnotationItem2.BackFillEndColor = System.Drawing.Color.Gray
        Me.AnnotationItem2.BackFillStartColor = System.Drawing.Color.LightGray
        Me.AnnotationItem2.BackShadowWidth = 3
        Me.AnnotationItem2.BorderColor = System.Drawing.Color.Black
        Me.AnnotationItem2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnotationItem2.Text = "Annotation2"
        Me.AnnotationItem2.TextColor = System.Drawing.Color.White
        Me.AnnotationItem2.XAlignMode = ZALVAREX.Win.TrendComponent.XAlignMode.CenterUp
        Me.AnnotationItem2.XValue = 10
        Me.AnnotationItem2.YOffset = 8
        '
        'AnnotationItem3
        '
        Me.AnnotationItem3.BackFillEndColor = System.Drawing.Color.Gray
        Me.AnnotationItem3.BackFillStartColor = System.Drawing.Color.LightGray
        Me.AnnotationItem3.BackShadowWidth = 3
        Me.AnnotationItem3.BorderColor = System.Drawing.Color.Black
        Me.AnnotationItem3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnotationItem3.Text = "Annotation3"
        Me.AnnotationItem3.TextColor = System.Drawing.Color.White
        Me.AnnotationItem3.XOffset = 8
        Me.AnnotationItem3.XValue = 0.01
        Me.AnnotationItem3.YOffset = 8
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.AlignMode.CenterBottom
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem1.BackGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.Horizontal
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.BorderWidth = 0
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Height = 27
        Me.CaptionItem1.Style = ZALVAREX.Win.TrendComponent.SuperFontStyle.Underline
        Me.CaptionItem1.Text = "Multi-Scales Example"
        Me.CaptionItem1.Width = 220
        Me.CaptionItem1.X = 150
        Me.CaptionItem1.Y = 14
        '
        'TrackItem1
        '
        Me.TrackItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TrackItem1.BackFillStartColor = System.Drawing.Color.SpringGreen
        Me.TrackItem1.BackGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.Vertical
        Me.TrackItem1.Scales.AddRange(New ZALVAREX.Win.TrendComponent.ScaleItem() {Me.ScaleItem1, Me.ScaleItem2, Me.ScaleItem3})
        Me.TrackItem1.XTicColor = System.Drawing.Color.Black
        Me.TrackItem1.XTicLineStyle = ZALVAREX.Win.TrendComponent.LineStyle.Dot
        Me.TrackItem1.XTicMode = 1
        '
        'ScaleItem1
        '
        Me.ScaleItem1.LabelColor = System.Drawing.Color.Yellow
        Me.ScaleItem1.LabelFont = New System.Drawing.Font("Arial", 10.0!)
        Me.ScaleItem1.LabelFormat = "##0"
        Me.ScaleItem1.StopPos = 0.47
        Me.ScaleItem1.TicColor = System.Drawing.Color.Yellow
        Me.ScaleItem1.TicLineStyle = ZALVAREX.Win.TrendComponent.LineStyle.DashDotDot
        '
        'ScaleItem2
        '
        Me.ScaleItem2.DataType = ZALVAREX.Win.TrendComponent.XDataType.LOG
        Me.ScaleItem2.DisplayMax = 100.0R
        Me.ScaleItem2.DisplayMin = 0.01
        Me.ScaleItem2.GridVisible = False
        Me.ScaleItem2.LabelColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ScaleItem2.LabelFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleItem2.LabelFormat = "##0"
        Me.ScaleItem2.Max = 100.0R
        Me.ScaleItem2.Min = 0.01
        Me.ScaleItem2.MinorTicNum = 9
        Me.ScaleItem2.TicColor = System.Drawing.Color.Blue
        Me.ScaleItem2.TicLineStyle = ZALVAREX.Win.TrendComponent.LineStyle.Dot
        Me.ScaleItem2.TicMode = 1
        '
        'ScaleItem3
        '
        Me.ScaleItem3.LabelColor = System.Drawing.Color.White
        Me.ScaleItem3.LabelFont = New System.Drawing.Font("Arial", 10.0!)
        Me.ScaleItem3.LabelFormat = "##0"
        Me.ScaleItem3.StartPos = 0.53
        Me.ScaleItem3.TicColor = System.Drawing.Color.White
        '
        'VarItem1
        '
        Me.VarItem1.DigitalColor = System.Drawing.Color.Black
        Me.VarItem1.LineColor = System.Drawing.Color.Yellow
        Me.VarItem1.PointBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VarItem1.PointBorderWidth = 1
        Me.VarItem1.PointFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        'VarItem2
        '
        Me.VarItem2.DigitalColor = System.Drawing.Color.Black
        Me.VarItem2.LineColor = System.Drawing.Color.Blue
        Me.VarItem2.LineWidth = 2
        Me.VarItem2.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem2.PointBorderWidth = 1
        Me.VarItem2.PointFillEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.VarItem2.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem2.PointGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.Vertical
        Me.VarItem2.PointShadowWidth = 1
        Me.VarItem2.PointShape = ZALVAREX.Win.TrendComponent.PointShape.Rectangle
        Me.VarItem2.PointSize = 7
        Me.VarItem2.ScaleID = 1
        '
        'VarItem3
        '
        Me.VarItem3.DigitalColor = System.Drawing.Color.Black
        Me.VarItem3.LineColor = System.Drawing.Color.White
        Me.VarItem3.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem3.PointBorderWidth = 1
        Me.VarItem3.PointFillEndColor = System.Drawing.Color.Black
        Me.VarItem3.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem3.ScaleID = 2
        '
        'BandItem1
        '
        Me.BandItem1.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem1.StartValue = 10
        Me.BandItem1.StopValue = 100
        '
        'btnGetDataFromBuf
        '
        Me.btnGetDataFromBuf.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetDataFromBuf.Location = New System.Drawing.Point(46, 480)
        Me.btnGetDataFromBuf.Name = "btnGetDataFromBuf"
        Me.btnGetDataFromBuf.Size = New System.Drawing.Size(267, 30)
        Me.btnGetDataFromBuf.TabIndex = 23
        Me.btnGetDataFromBuf.Text = "Get Data from Buffer of the Yellow Line"
        '
        'lstData
        '
        Me.lstData.FormattingEnabled = True
        Me.lstData.ItemHeight = 15
        Me.lstData.Location = New System.Drawing.Point(319, 480)
        Me.lstData.Name = "lstData"
        Me.lstData.Size = New System.Drawing.Size(257, 109)
        Me.lstData.TabIndex = 24
        Me.lstData.Visible = False
        '
        'ctlTrendLogDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lstData)
        Me.Controls.Add(Me.btnGetDataFromBuf)
        Me.Controls.Add(Me.chkScaleSlider)
        Me.Controls.Add(Me.chkGrid)
        Me.Controls.Add(Me.Trend4)
        Me.Controls.Add(Me.ListScale)
        Me.Controls.Add(Me.btnLoadLogData)
        Me.Controls.Add(Me.btnClipData)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlTrendLogDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TrackItem1 As ZALVAREX.Win.TrendComponent.TrackItem
    Friend WithEvents ScaleItem1 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents VarItem1 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents BandItem1 As ZALVAREX.Win.TrendComponent.BandItem
    Friend WithEvents ScaleItem2 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents VarItem2 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.TrendComponent.CaptionItem
    Friend WithEvents AnnotationItem1 As ZALVAREX.Win.TrendComponent.AnnotationItem
    Friend WithEvents AnnotationItem2 As ZALVAREX.Win.TrendComponent.AnnotationItem
    Friend WithEvents AnnotationItem3 As ZALVAREX.Win.TrendComponent.AnnotationItem
    Friend WithEvents btnClipData As System.Windows.Forms.Button
    Friend WithEvents btnLoadLogData As System.Windows.Forms.Button
    Friend WithEvents Trend4 As ZALVAREX.Win.TrendComponent.Trend
    Friend WithEvents ScaleItem3 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents chkScaleSlider As System.Windows.Forms.CheckBox
    Friend WithEvents chkGrid As System.Windows.Forms.CheckBox
    Friend WithEvents ListScale As System.Windows.Forms.ListBox
    Friend WithEvents VarItem3 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents btnGetDataFromBuf As System.Windows.Forms.Button
    Friend WithEvents lstData As System.Windows.Forms.ListBox

End Class
