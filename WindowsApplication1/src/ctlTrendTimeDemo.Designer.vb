<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlTrendTimeDemo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbSmooth = New System.Windows.Forms.ComboBox
        Me.chkYInvert = New System.Windows.Forms.CheckBox
        Me.radLine1 = New System.Windows.Forms.RadioButton
        Me.radLine2 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblVisibleAvg = New System.Windows.Forms.Label
        Me.lblMintoX = New System.Windows.Forms.Label
        Me.lblMaxtoX = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblVisibleMin = New System.Windows.Forms.Label
        Me.lblVisibleMax = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblAvg = New System.Windows.Forms.Label
        Me.lblMin = New System.Windows.Forms.Label
        Me.lblMax = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.groCursor = New System.Windows.Forms.GroupBox
        Me.radSnapValue = New System.Windows.Forms.RadioButton
        Me.radEnabled = New System.Windows.Forms.RadioButton
        Me.radDisabled = New System.Windows.Forms.RadioButton
        Me.btnPause = New System.Windows.Forms.Button
        Me.Trend3 = New ZALVAREX.Win.TrendComponent.Trend
        Me.AnnotationItem1 = New ZALVAREX.Win.TrendComponent.AnnotationItem(Me.components)
        Me.AnnotationItem2 = New ZALVAREX.Win.TrendComponent.AnnotationItem(Me.components)
        Me.CaptionItem1 = New ZALVAREX.Win.TrendComponent.CaptionItem(Me.components)
        Me.LegendItem1 = New ZALVAREX.Win.TrendComponent.LegendItem(Me.components)
        Me.LegendItem2 = New ZALVAREX.Win.TrendComponent.LegendItem(Me.components)
        Me.TrackItem1 = New ZALVAREX.Win.TrendComponent.TrackItem(Me.components)
        Me.ScaleItem1 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.ScaleItem2 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.VarItem1 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.VarItem2 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.BandItem1 = New ZALVAREX.Win.TrendComponent.BandItem(Me.components)
        Me.BandItem2 = New ZALVAREX.Win.TrendComponent.BandItem(Me.components)
        Me.btnUp = New System.Windows.Forms.Button
        Me.btnDown = New System.Windows.Forms.Button
        Me.chkMilliSecond = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.groCursor.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 500
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(70, 424)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 15)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "Smooth:"
        '
        'cmbSmooth
        '
        Me.cmbSmooth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSmooth.Items.AddRange(New Object() {"HighSpeed", "Default", "Smooth"})
        Me.cmbSmooth.Location = New System.Drawing.Point(125, 420)
        Me.cmbSmooth.Name = "cmbSmooth"
        Me.cmbSmooth.Size = New System.Drawing.Size(68, 23)
        Me.cmbSmooth.TabIndex = 53
        '
        'chkYInvert
        '
        Me.chkYInvert.Location = New System.Drawing.Point(74, 527)
        Me.chkYInvert.Name = "chkYInvert"
        Me.chkYInvert.Size = New System.Drawing.Size(66, 20)
        Me.chkYInvert.TabIndex = 52
        Me.chkYInvert.Text = "Y Invert"
        '
        'radLine1
        '
        Me.radLine1.Checked = True
        Me.radLine1.Location = New System.Drawing.Point(74, 482)
        Me.radLine1.Name = "radLine1"
        Me.radLine1.Size = New System.Drawing.Size(54, 16)
        Me.radLine1.TabIndex = 47
        Me.radLine1.TabStop = True
        Me.radLine1.Text = "Line1"
        '
        'radLine2
        '
        Me.radLine2.Location = New System.Drawing.Point(74, 505)
        Me.radLine2.Name = "radLine2"
        Me.radLine2.Size = New System.Drawing.Size(56, 16)
        Me.radLine2.TabIndex = 48
        Me.radLine2.Text = "Line2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblVisibleAvg)
        Me.GroupBox1.Controls.Add(Me.lblMintoX)
        Me.GroupBox1.Controls.Add(Me.lblMaxtoX)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.lblVisibleMin)
        Me.GroupBox1.Controls.Add(Me.lblVisibleMax)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.lblAvg)
        Me.GroupBox1.Controls.Add(Me.lblMin)
        Me.GroupBox1.Controls.Add(Me.lblMax)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(136, 469)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(414, 96)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Statistic:"
        '
        'lblVisibleAvg
        '
        Me.lblVisibleAvg.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblVisibleAvg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisibleAvg.ForeColor = System.Drawing.Color.Yellow
        Me.lblVisibleAvg.Location = New System.Drawing.Point(348, 43)
        Me.lblVisibleAvg.Name = "lblVisibleAvg"
        Me.lblVisibleAvg.Size = New System.Drawing.Size(56, 23)
        Me.lblVisibleAvg.TabIndex = 20
        Me.lblVisibleAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMintoX
        '
        Me.lblMintoX.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblMintoX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMintoX.ForeColor = System.Drawing.Color.Yellow
        Me.lblMintoX.Location = New System.Drawing.Point(220, 66)
        Me.lblMintoX.Name = "lblMintoX"
        Me.lblMintoX.Size = New System.Drawing.Size(81, 23)
        Me.lblMintoX.TabIndex = 24
        Me.lblMintoX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxtoX
        '
        Me.lblMaxtoX.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblMaxtoX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxtoX.ForeColor = System.Drawing.Color.Yellow
        Me.lblMaxtoX.Location = New System.Drawing.Point(75, 66)
        Me.lblMaxtoX.Name = "lblMaxtoX"
        Me.lblMaxtoX.Size = New System.Drawing.Size(81, 23)
        Me.lblMaxtoX.TabIndex = 23
        Me.lblMaxtoX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(156, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 15)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "MintoX:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 15)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "MaxtoX:"
        '
        'lblVisibleMin
        '
        Me.lblVisibleMin.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblVisibleMin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisibleMin.ForeColor = System.Drawing.Color.Yellow
        Me.lblVisibleMin.Location = New System.Drawing.Point(220, 41)
        Me.lblVisibleMin.Name = "lblVisibleMin"
        Me.lblVisibleMin.Size = New System.Drawing.Size(56, 23)
        Me.lblVisibleMin.TabIndex = 18
        Me.lblVisibleMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVisibleMax
        '
        Me.lblVisibleMax.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblVisibleMax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisibleMax.ForeColor = System.Drawing.Color.Yellow
        Me.lblVisibleMax.Location = New System.Drawing.Point(75, 41)
        Me.lblVisibleMax.Name = "lblVisibleMax"
        Me.lblVisibleMax.Size = New System.Drawing.Size(56, 23)
        Me.lblVisibleMax.TabIndex = 17
        Me.lblVisibleMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(156, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 15)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "VisibleMin:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 15)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "VisibleMax:"
        '
        'lblAvg
        '
        Me.lblAvg.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblAvg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvg.ForeColor = System.Drawing.Color.Yellow
        Me.lblAvg.Location = New System.Drawing.Point(348, 18)
        Me.lblAvg.Name = "lblAvg"
        Me.lblAvg.Size = New System.Drawing.Size(56, 23)
        Me.lblAvg.TabIndex = 14
        Me.lblAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMin
        '
        Me.lblMin.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblMin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMin.ForeColor = System.Drawing.Color.Yellow
        Me.lblMin.Location = New System.Drawing.Point(220, 15)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(56, 23)
        Me.lblMin.TabIndex = 12
        Me.lblMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMax
        '
        Me.lblMax.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblMax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax.ForeColor = System.Drawing.Color.Yellow
        Me.lblMax.Location = New System.Drawing.Point(75, 16)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(56, 23)
        Me.lblMax.TabIndex = 11
        Me.lblMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(156, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Min:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Max:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(283, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "VisibleAvg:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(283, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 15)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Avg:"
        '
        'groCursor
        '
        Me.groCursor.Controls.Add(Me.radSnapValue)
        Me.groCursor.Controls.Add(Me.radEnabled)
        Me.groCursor.Controls.Add(Me.radDisabled)
        Me.groCursor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groCursor.Location = New System.Drawing.Point(215, 395)
        Me.groCursor.Name = "groCursor"
        Me.groCursor.Size = New System.Drawing.Size(120, 72)
        Me.groCursor.TabIndex = 45
        Me.groCursor.TabStop = False
        Me.groCursor.Text = "CursorMode"
        '
        'radSnapValue
        '
        Me.radSnapValue.Location = New System.Drawing.Point(8, 52)
        Me.radSnapValue.Name = "radSnapValue"
        Me.radSnapValue.Size = New System.Drawing.Size(104, 16)
        Me.radSnapValue.TabIndex = 2
        Me.radSnapValue.Text = "Snap to Value"
        '
        'radEnabled
        '
        Me.radEnabled.Checked = True
        Me.radEnabled.Location = New System.Drawing.Point(7, 35)
        Me.radEnabled.Name = "radEnabled"
        Me.radEnabled.Size = New System.Drawing.Size(96, 16)
        Me.radEnabled.TabIndex = 1
        Me.radEnabled.TabStop = True
        Me.radEnabled.Text = "Enabled"
        '
        'radDisabled
        '
        Me.radDisabled.Location = New System.Drawing.Point(7, 18)
        Me.radDisabled.Name = "radDisabled"
        Me.radDisabled.Size = New System.Drawing.Size(96, 16)
        Me.radDisabled.TabIndex = 0
        Me.radDisabled.Text = "Disabled"
        '
        'btnPause
        '
        Me.btnPause.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.Location = New System.Drawing.Point(69, 36)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(63, 25)
        Me.btnPause.TabIndex = 44
        Me.btnPause.Text = "Pause"
        '
        'Trend3
        '
        Me.Trend3.Annotations.AddRange(New ZALVAREX.Win.TrendComponent.AnnotationItem() {Me.AnnotationItem1, Me.AnnotationItem2})
        Me.Trend3.AreaHeight = 0.76R
        Me.Trend3.AreaLeft = 0.1R
        Me.Trend3.AreaTop = 0.14R
        Me.Trend3.AreaWidth = 0.8R
        Me.Trend3.BackFillEndColor = System.Drawing.Color.Gray
        Me.Trend3.BackFillStartColor = System.Drawing.Color.White
        Me.Trend3.BackGradientMode = ZALVAREX.Win.TrendComponent.BackGradientMode.VerticalRight
        Me.Trend3.BorderColor = System.Drawing.SystemColors.Control
        Me.Trend3.BorderLight = System.Drawing.Color.White
        Me.Trend3.BorderShadow = System.Drawing.Color.Gray
        Me.Trend3.BorderWidth = 2
        Me.Trend3.BufferSize = 500
        Me.Trend3.Captions.AddRange(New ZALVAREX.Win.TrendComponent.CaptionItem() {Me.CaptionItem1})
        Me.Trend3.DataCursorColor = System.Drawing.Color.White
        Me.Trend3.DataCursorMode = ZALVAREX.Win.TrendComponent.CursorMode.Enabled
        Me.Trend3.DataCursorWidth = 2
        Me.Trend3.DataCursorWindowBackFillEndColor = System.Drawing.Color.Black
        Me.Trend3.DataCursorWindowBackFillStartColor = System.Drawing.Color.LightYellow
        Me.Trend3.DataCursorWindowBorderColor = System.Drawing.Color.Black
        Me.Trend3.DataCursorWindowShadowWidth = 3
        Me.Trend3.DataCursorWindowtext = "Cursor Window"
        Me.Trend3.DataCursorWindowTextColor = System.Drawing.Color.Black
        Me.Trend3.DataCursorWindowtextFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend3.DataCursorX = 10.0R
        Me.Trend3.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend3.DigitalStyle = ZALVAREX.Win.TrendComponent.DigitalStyle.DisplaySpace
        Me.Trend3.EnableTrackSizing = False
        Me.Trend3.GridColor = System.Drawing.Color.Silver
        Me.Trend3.GridStyle = ZALVAREX.Win.TrendComponent.GridStyle.DashDotDot
        Me.Trend3.InLineWidth = 3
        Me.Trend3.Legends.AddRange(New ZALVAREX.Win.TrendComponent.LegendItem() {Me.LegendItem1, Me.LegendItem2})
        Me.Trend3.Location = New System.Drawing.Point(69, 65)
        Me.Trend3.Name = "Trend3"
        Me.Trend3.OutLineWidth = 5
        Me.Trend3.Size = New System.Drawing.Size(482, 324)
        Me.Trend3.StatEnabled = True
        Me.Trend3.SweepLineColor = System.Drawing.Color.Black
        Me.Trend3.TabIndex = 43
        Me.Trend3.Tracks.AddRange(New ZALVAREX.Win.TrendComponent.TrackItem() {Me.TrackItem1})
        Me.Trend3.Vars.AddRange(New ZALVAREX.Win.TrendComponent.VarItem() {Me.VarItem1, Me.VarItem2})
        Me.Trend3.XBands.AddRange(New ZALVAREX.Win.TrendComponent.BandItem() {Me.BandItem1, Me.BandItem2})
        Me.Trend3.XDisplayMax = 60.0R
        Me.Trend3.XLabelColor = System.Drawing.Color.Black
        Me.Trend3.XLabelFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend3.XLabelFormat = "##0"
        Me.Trend3.XLabelOffset = -2
        Me.Trend3.XMajorTicNum = 7
        Me.Trend3.XMax = 60.0R
        Me.Trend3.XMinorTicNum = 9
        '
        'AnnotationItem1
        '
        Me.AnnotationItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AnnotationItem1.BackFillStartColor = System.Drawing.Color.LightGray
        Me.AnnotationItem1.BackShadowWidth = 4
        Me.AnnotationItem1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnnotationItem1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnotationItem1.Text = "Annotation1"
        Me.AnnotationItem1.TextColor = System.Drawing.Color.White
        Me.AnnotationItem1.XAlignMode = ZALVAREX.Win.TrendComponent.XAlignMode.NearDisplay
        Me.AnnotationItem1.XValue = 33.0R
        Me.AnnotationItem1.YAlignMode = ZALVAREX.Win.TrendComponent.YAlignMode.NearDisplay
        Me.AnnotationItem1.YValue = 5.0R
        '
        'AnnotationItem2
        '
        Me.AnnotationItem2.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AnnotationItem2.BackFillStartColor = System.Drawing.Color.LightGray
        Me.AnnotationItem2.BackShadowWidth = 4
        Me.AnnotationItem2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnnotationItem2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnotationItem2.Text = "Annotation2"
        Me.AnnotationItem2.TextColor = System.Drawing.Color.White
        Me.AnnotationItem2.XAlignMode = ZALVAREX.Win.TrendComponent.XAlignMode.NearDisplay
        Me.AnnotationItem2.XValue = 50.0R
        Me.AnnotationItem2.YAlignMode = ZALVAREX.Win.TrendComponent.YAlignMode.NearDisplay
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.AlignMode.TopCenter
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem1.BackGradientMode = ZALVAREX.Win.TrendComponent.BackGradientMode.Horizontal
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.BorderWidth = 0
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Style = ZALVAREX.Win.TrendComponent.BrushStyle.Semitransparent
        Me.CaptionItem1.Text = "Time Example "
        Me.CaptionItem1.Width = 118
        Me.CaptionItem1.X = 181
        Me.CaptionItem1.Y = 12
        '
        'LegendItem1
        '
        Me.LegendItem1.BorderColor = System.Drawing.Color.Black
        Me.LegendItem1.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem1.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LegendItem1.Height = 9
        Me.LegendItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem1.Text = "Line1"
        Me.LegendItem1.TextAlign = ZALVAREX.Win.TrendComponent.TextAlign.Left
        Me.LegendItem1.TextColor = System.Drawing.Color.Black
        Me.LegendItem1.TextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.LegendItem1.TextYOffset = -1
        Me.LegendItem1.Width = 18
        Me.LegendItem1.X = 0.165R
        Me.LegendItem1.Y = 0.057R
        '
        'LegendItem2
        '
        Me.LegendItem2.BorderColor = System.Drawing.Color.Black
        Me.LegendItem2.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LegendItem2.Height = 9
        Me.LegendItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem2.Text = "Line2"
        Me.LegendItem2.TextAlign = ZALVAREX.Win.TrendComponent.TextAlign.Left
        Me.LegendItem2.TextColor = System.Drawing.Color.Black
        Me.LegendItem2.TextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.LegendItem2.TextXOffset = -1
        Me.LegendItem2.TextYOffset = -1
        Me.LegendItem2.Width = 18
        Me.LegendItem2.X = 0.805R
        Me.LegendItem2.Y = 0.057R
        '
        'TrackItem1
        '
        Me.TrackItem1.BackFillEndColor = System.Drawing.Color.Black
        Me.TrackItem1.BackFillStartColor = System.Drawing.Color.Green
        Me.TrackItem1.Scales.AddRange(New ZALVAREX.Win.TrendComponent.ScaleItem() {Me.ScaleItem1, Me.ScaleItem2})
        Me.TrackItem1.XTicColor = System.Drawing.Color.Black
        Me.TrackItem1.XTicLineStyle = ZALVAREX.Win.TrendComponent.TicLineStyle.Dotted
        '
        'ScaleItem1
        '
        Me.ScaleItem1.LabelColor = System.Drawing.Color.Blue
        Me.ScaleItem1.LabelFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleItem1.LabelFormat = "##0"
        Me.ScaleItem1.LabelOffset = 1
        Me.ScaleItem1.TicColor = System.Drawing.Color.Blue
        Me.ScaleItem1.TicLineStyle = ZALVAREX.Win.TrendComponent.TicLineStyle.Dotted
        '
        'ScaleItem2
        '
        Me.ScaleItem2.DisplayMax = 100.0R
        Me.ScaleItem2.DisplayMin = -100.0R
        Me.ScaleItem2.LabelColor = System.Drawing.Color.Yellow
        Me.ScaleItem2.LabelFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleItem2.LabelFormat = "##0"
        Me.ScaleItem2.Max = 100.0R
        Me.ScaleItem2.Min = -100.0R
        Me.ScaleItem2.TicColor = System.Drawing.Color.Yellow
        Me.ScaleItem2.TicLineStyle = ZALVAREX.Win.TrendComponent.TicLineStyle.RoundDot
        Me.ScaleItem2.TicMode = ZALVAREX.Win.TrendComponent.TicMode.MajorAndMinor
        '
        'VarItem1
        '
        Me.VarItem1.DigitalColor = System.Drawing.Color.Black
        Me.VarItem1.DigitalX = 0.24R
        Me.VarItem1.DigitalY = 0.07R
        Me.VarItem1.LineColor = System.Drawing.Color.Blue
        Me.VarItem1.LineWidth = 2
        Me.VarItem1.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem1.PointFillEndColor = System.Drawing.Color.Black
        Me.VarItem1.PointFillStartColor = System.Drawing.Color.SpringGreen
        Me.VarItem1.PointShape = ZALVAREX.Win.TrendComponent.PointShapeType.NoPointSet
        '
        'VarItem2
        '
        Me.VarItem2.DigitalColor = System.Drawing.Color.Black
        Me.VarItem2.DigitalX = 0.885R
        Me.VarItem2.DigitalY = 0.07R
        Me.VarItem2.LineColor = System.Drawing.Color.Yellow
        Me.VarItem2.LineWidth = 2
        Me.VarItem2.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem2.PointFillEndColor = System.Drawing.Color.Black
        Me.VarItem2.PointFillStartColor = System.Drawing.Color.SpringGreen
        Me.VarItem2.PointShape = ZALVAREX.Win.TrendComponent.PointShapeType.NoPointSet
        Me.VarItem2.ScaleID = 1
        '
        'BandItem1
        '
        Me.BandItem1.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem1.StartValue = 50.0R
        Me.BandItem1.StopValue = 60.0R
        '
        'BandItem2
        '
        Me.BandItem2.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem2.StartValue = 30.0R
        Me.BandItem2.StopValue = 40.0R
        '
        'btnUp
        '
        Me.btnUp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUp.Location = New System.Drawing.Point(15, 100)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(48, 21)
        Me.btnUp.TabIndex = 55
        Me.btnUp.Text = "Up"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDown.Location = New System.Drawing.Point(15, 348)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(48, 21)
        Me.btnDown.TabIndex = 56
        Me.btnDown.Text = "Down"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'chkMilliSecond
        '
        Me.chkMilliSecond.Location = New System.Drawing.Point(354, 424)
        Me.chkMilliSecond.Name = "chkMilliSecond"
        Me.chkMilliSecond.Size = New System.Drawing.Size(171, 20)
        Me.chkMilliSecond.TabIndex = 57
        Me.chkMilliSecond.Text = "Add MilliSecond for X Axis"
        '
        'ctlTrendTimeDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkMilliSecond)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cmbSmooth)
        Me.Controls.Add(Me.radLine1)
        Me.Controls.Add(Me.radLine2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.groCursor)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.Trend3)
        Me.Controls.Add(Me.chkYInvert)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlTrendTimeDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.groCursor.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TrackItem1 As ZALVAREX.Win.TrendComponent.TrackItem
    Friend WithEvents ScaleItem1 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.TrendComponent.CaptionItem
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents VarItem1 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents ScaleItem2 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents VarItem2 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents LegendItem1 As ZALVAREX.Win.TrendComponent.LegendItem
    Friend WithEvents LegendItem2 As ZALVAREX.Win.TrendComponent.LegendItem
    Friend WithEvents AnnotationItem1 As ZALVAREX.Win.TrendComponent.AnnotationItem
    Friend WithEvents BandItem1 As ZALVAREX.Win.TrendComponent.BandItem
    Friend WithEvents BandItem2 As ZALVAREX.Win.TrendComponent.BandItem
    Friend WithEvents AnnotationItem2 As ZALVAREX.Win.TrendComponent.AnnotationItem
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbSmooth As System.Windows.Forms.ComboBox
    Friend WithEvents chkYInvert As System.Windows.Forms.CheckBox
    Friend WithEvents radLine1 As System.Windows.Forms.RadioButton
    Friend WithEvents radLine2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblVisibleAvg As System.Windows.Forms.Label
    Friend WithEvents lblMintoX As System.Windows.Forms.Label
    Friend WithEvents lblMaxtoX As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblVisibleMin As System.Windows.Forms.Label
    Friend WithEvents lblVisibleMax As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblAvg As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents groCursor As System.Windows.Forms.GroupBox
    Friend WithEvents radSnapValue As System.Windows.Forms.RadioButton
    Friend WithEvents radEnabled As System.Windows.Forms.RadioButton
    Friend WithEvents radDisabled As System.Windows.Forms.RadioButton
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents Trend3 As ZALVAREX.Win.TrendComponent.Trend
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents chkMilliSecond As System.Windows.Forms.CheckBox

End Class
