<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlTrendChartDemo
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.radVeryFast = New System.Windows.Forms.RadioButton
        Me.radFast = New System.Windows.Forms.RadioButton
        Me.radSlow = New System.Windows.Forms.RadioButton
        Me.chkGridMove = New System.Windows.Forms.CheckBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnPause = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.radSweep = New System.Windows.Forms.RadioButton
        Me.radScroll = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radBackward = New System.Windows.Forms.RadioButton
        Me.radForward = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radVertical = New System.Windows.Forms.RadioButton
        Me.radHorizontal = New System.Windows.Forms.RadioButton
        Me.Trend1 = New ZALVAREX.Win.TrendComponent.Trend
        Me.CaptionItem1 = New ZALVAREX.Win.TrendComponent.CaptionItem(Me.components)
        Me.LegendItem1 = New ZALVAREX.Win.TrendComponent.LegendItem(Me.components)
        Me.LegendItem2 = New ZALVAREX.Win.TrendComponent.LegendItem(Me.components)
        Me.LegendItem3 = New ZALVAREX.Win.TrendComponent.LegendItem(Me.components)
        Me.LegendItem4 = New ZALVAREX.Win.TrendComponent.LegendItem(Me.components)
        Me.LegendItem5 = New ZALVAREX.Win.TrendComponent.LegendItem(Me.components)
        Me.TrackItem1 = New ZALVAREX.Win.TrendComponent.TrackItem(Me.components)
        Me.ScaleItem1 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.TrackItem2 = New ZALVAREX.Win.TrendComponent.TrackItem(Me.components)
        Me.ScaleItem2 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.BandItem1 = New ZALVAREX.Win.TrendComponent.BandItem(Me.components)
        Me.BandItem2 = New ZALVAREX.Win.TrendComponent.BandItem(Me.components)
        Me.ScaleItem3 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.VarItem1 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.VarItem2 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.VarItem3 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.VarItem4 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.VarItem5 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.radVeryFast)
        Me.GroupBox4.Controls.Add(Me.radFast)
        Me.GroupBox4.Controls.Add(Me.radSlow)
        Me.GroupBox4.Location = New System.Drawing.Point(58, 466)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(88, 67)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Speed:"
        '
        'radVeryFast
        '
        Me.radVeryFast.Location = New System.Drawing.Point(11, 48)
        Me.radVeryFast.Name = "radVeryFast"
        Me.radVeryFast.Size = New System.Drawing.Size(75, 17)
        Me.radVeryFast.TabIndex = 2
        Me.radVeryFast.Text = "Very Fast"
        '
        'radFast
        '
        Me.radFast.Location = New System.Drawing.Point(11, 31)
        Me.radFast.Name = "radFast"
        Me.radFast.Size = New System.Drawing.Size(60, 17)
        Me.radFast.TabIndex = 1
        Me.radFast.Text = "Fast"
        '
        'radSlow
        '
        Me.radSlow.Checked = True
        Me.radSlow.Location = New System.Drawing.Point(11, 15)
        Me.radSlow.Name = "radSlow"
        Me.radSlow.Size = New System.Drawing.Size(68, 17)
        Me.radSlow.TabIndex = 0
        Me.radSlow.TabStop = True
        Me.radSlow.Text = "Slow"
        '
        'chkGridMove
        '
        Me.chkGridMove.Checked = True
        Me.chkGridMove.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGridMove.Location = New System.Drawing.Point(59, 538)
        Me.chkGridMove.Name = "chkGridMove"
        Me.chkGridMove.Size = New System.Drawing.Size(78, 18)
        Me.chkGridMove.TabIndex = 33
        Me.chkGridMove.Text = "GridMove"
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(179, 48)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(60, 24)
        Me.btnPrint.TabIndex = 29
        Me.btnPrint.Text = "Print"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(119, 48)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(60, 24)
        Me.btnClear.TabIndex = 28
        Me.btnClear.Text = "Clear"
        '
        'btnPause
        '
        Me.btnPause.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.Location = New System.Drawing.Point(59, 48)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(60, 24)
        Me.btnPause.TabIndex = 27
        Me.btnPause.Text = "Pause"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.radSweep)
        Me.GroupBox3.Controls.Add(Me.radScroll)
        Me.GroupBox3.Location = New System.Drawing.Point(347, 466)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(95, 67)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DisplayMode:"
        '
        'radSweep
        '
        Me.radSweep.Location = New System.Drawing.Point(11, 41)
        Me.radSweep.Name = "radSweep"
        Me.radSweep.Size = New System.Drawing.Size(80, 17)
        Me.radSweep.TabIndex = 1
        Me.radSweep.Text = "Sweep"
        '
        'radScroll
        '
        Me.radScroll.Checked = True
        Me.radScroll.Location = New System.Drawing.Point(11, 18)
        Me.radScroll.Name = "radScroll"
        Me.radScroll.Size = New System.Drawing.Size(80, 17)
        Me.radScroll.TabIndex = 0
        Me.radScroll.TabStop = True
        Me.radScroll.Text = "Scroll"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radBackward)
        Me.GroupBox2.Controls.Add(Me.radForward)
        Me.GroupBox2.Location = New System.Drawing.Point(250, 466)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(91, 67)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Direction:"
        '
        'radBackward
        '
        Me.radBackward.Location = New System.Drawing.Point(9, 41)
        Me.radBackward.Name = "radBackward"
        Me.radBackward.Size = New System.Drawing.Size(77, 17)
        Me.radBackward.TabIndex = 1
        Me.radBackward.Text = "Backward"
        '
        'radForward
        '
        Me.radForward.Checked = True
        Me.radForward.Location = New System.Drawing.Point(9, 18)
        Me.radForward.Name = "radForward"
        Me.radForward.Size = New System.Drawing.Size(77, 17)
        Me.radForward.TabIndex = 0
        Me.radForward.TabStop = True
        Me.radForward.Text = "Forward"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radVertical)
        Me.GroupBox1.Controls.Add(Me.radHorizontal)
        Me.GroupBox1.Location = New System.Drawing.Point(151, 466)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(93, 67)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Orientation:"
        '
        'radVertical
        '
        Me.radVertical.Location = New System.Drawing.Point(11, 41)
        Me.radVertical.Name = "radVertical"
        Me.radVertical.Size = New System.Drawing.Size(76, 17)
        Me.radVertical.TabIndex = 1
        Me.radVertical.Text = "Vertical"
        '
        'radHorizontal
        '
        Me.radHorizontal.Checked = True
        Me.radHorizontal.Location = New System.Drawing.Point(10, 18)
        Me.radHorizontal.Name = "radHorizontal"
        Me.radHorizontal.Size = New System.Drawing.Size(80, 17)
        Me.radHorizontal.TabIndex = 0
        Me.radHorizontal.TabStop = True
        Me.radHorizontal.Text = "Horizontal"
        '
        'Trend1
        '
        Me.Trend1.AreaHeight = 0.79
        Me.Trend1.AreaLeft = 0.09
        Me.Trend1.AreaTop = 0.11
        Me.Trend1.AreaWidth = 0.84
        Me.Trend1.BackFillEndColor = System.Drawing.Color.Black
        Me.Trend1.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Trend1.BorderColor = System.Drawing.SystemColors.Control
        Me.Trend1.BorderGradientMode = ZALVAREX.Win.TrendComponent.cstGradientMode.Horizontal
        Me.Trend1.BorderLight = System.Drawing.Color.White
        Me.Trend1.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Trend1.BorderWidth = 3
        Me.Trend1.BufferSize = 300
        Me.Trend1.Captions.AddRange(New ZALVAREX.Win.TrendComponent.CaptionItem() {Me.CaptionItem1})
        Me.Trend1.DataCursorColor = System.Drawing.Color.SpringGreen
        Me.Trend1.DataCursorWindowBackFillEndColor = System.Drawing.Color.Black
        Me.Trend1.DataCursorWindowBackFillStartColor = System.Drawing.Color.LightYellow
        Me.Trend1.DataCursorWindowBorderColor = System.Drawing.Color.White
        Me.Trend1.DataCursorWindowtext = Nothing
        Me.Trend1.DataCursorWindowTextColor = System.Drawing.Color.Black
        Me.Trend1.DataCursorWindowtextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Trend1.DataCursorX = 5
        Me.Trend1.DigitalFont = New System.Drawing.Font("Arial", 10.0!)
        Me.Trend1.GraphicSmooth = ZALVAREX.Win.TrendComponent.cstSmooth.Low
        Me.Trend1.GridColor = System.Drawing.Color.Gray
        Me.Trend1.GridFore = True
        Me.Trend1.InLineWidth = 1
        Me.Trend1.Legends.AddRange(New ZALVAREX.Win.TrendComponent.LegendItem() {Me.LegendItem1, Me.LegendItem2, Me.LegendItem3, Me.LegendItem4, Me.LegendItem5})
        Me.Trend1.Location = New System.Drawing.Point(58, 80)
        Me.Trend1.MinorTicLen = 3
        Me.Trend1.Name = "Trend1"
        Me.Trend1.OutLineWidth = 1
        Me.Trend1.Size = New System.Drawing.Size(506, 377)
        Me.Trend1.SweepLineColor = System.Drawing.Color.White
        Me.Trend1.SweepLineWidth = 2
        Me.Trend1.TabIndex = 23
        Me.Trend1.Tracks.AddRange(New ZALVAREX.Win.TrendComponent.TrackItem() {Me.TrackItem1, Me.TrackItem2})
        Me.Trend1.TrackSeparation = 0.07
        Me.Trend1.Vars.AddRange(New ZALVAREX.Win.TrendComponent.VarItem() {Me.VarItem1, Me.VarItem2, Me.VarItem3, Me.VarItem4, Me.VarItem5})
        Me.Trend1.XDisplayMax = 40
        Me.Trend1.XLabelColor = System.Drawing.Color.Black
        Me.Trend1.XLabelFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend1.XLabelFormat = "##0"
        Me.Trend1.XMax = 40
        Me.Trend1.XMinorTicNum = 9
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.cstAlignMode.AlignRight
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem1.BorderWidth = 0
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Text = "Century Soar Super Trend"
        Me.CaptionItem1.Width = 240
        Me.CaptionItem1.X = 135
        Me.CaptionItem1.Y = 153
        '
        'LegendItem1
        '
        Me.LegendItem1.BorderColor = System.Drawing.Color.Black
        Me.LegendItem1.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem1.FillStartColor = System.Drawing.Color.Red
        Me.LegendItem1.Height = 8
        Me.LegendItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem1.Text = "Line1"
        Me.LegendItem1.TextColor = System.Drawing.Color.Black
        Me.LegendItem1.TextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.LegendItem1.TextYOffset = -1
        Me.LegendItem1.Width = 16
        Me.LegendItem1.X = 0.08
        Me.LegendItem1.Y = 0.04
        '
        'LegendItem2
        '
        Me.LegendItem2.BorderColor = System.Drawing.Color.Black
        Me.LegendItem2.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem2.FillStartColor = System.Drawing.Color.Red
        Me.LegendItem2.Height = 8
        Me.LegendItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem2.Text = "Line2"
        Me.LegendItem2.TextColor = System.Drawing.Color.Black
        Me.LegendItem2.TextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.LegendItem2.TextYOffset = -1
        Me.LegendItem2.Width = 16
        Me.LegendItem2.X = 0.26
        Me.LegendItem2.Y = 0.04
        '
        'LegendItem3
        '
        Me.LegendItem3.BorderColor = System.Drawing.Color.Black
        Me.LegendItem3.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem3.FillStartColor = System.Drawing.Color.Red
        Me.LegendItem3.Height = 8
        Me.LegendItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem3.Text = "Line3"
        Me.LegendItem3.TextColor = System.Drawing.Color.Black
        Me.LegendItem3.TextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.LegendItem3.TextYOffset = -1
        Me.LegendItem3.Width = 16
        Me.LegendItem3.X = 0.47
        Me.LegendItem3.Y = 0.04
        '
        'LegendItem4
        '
        Me.LegendItem4.BorderColor = System.Drawing.Color.Black
        Me.LegendItem4.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem4.FillStartColor = System.Drawing.Color.Red
        Me.LegendItem4.Height = 8
        Me.LegendItem4.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem4.Text = "Line4"
        Me.LegendItem4.TextColor = System.Drawing.Color.Black
        Me.LegendItem4.TextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.LegendItem4.TextYOffset = -1
        Me.LegendItem4.Width = 16
        Me.LegendItem4.X = 0.68
        Me.LegendItem4.Y = 0.04
        '
        'LegendItem5
        '
        Me.LegendItem5.BorderColor = System.Drawing.Color.Black
        Me.LegendItem5.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem5.FillStartColor = System.Drawing.Color.Red
        Me.LegendItem5.Height = 8
        Me.LegendItem5.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem5.Text = "Line5"
        Me.LegendItem5.TextColor = System.Drawing.Color.Black
        Me.LegendItem5.TextFont = New System.Drawing.Font("Arial", 9.0!)
        Me.LegendItem5.TextYOffset = -1
        Me.LegendItem5.Width = 16
        Me.LegendItem5.X = 0.85
        Me.LegendItem5.Y = 0.04
        '
        'TrackItem1
        '
        Me.TrackItem1.BackFillEndColor = System.Drawing.Color.Black
        Me.TrackItem1.BackFillStartColor = System.Drawing.Color.Black
        Me.TrackItem1.Scales.AddRange(New ZALVAREX.Win.TrendComponent.ScaleItem() {Me.ScaleItem1})
        Me.TrackItem1.StopPos = 0.46499999999999997
        Me.TrackItem1.XTicColor = System.Drawing.Color.Black
        Me.TrackItem1.XTicLineStyle = ZALVAREX.Win.TrendComponent.cstLineStyle.Dot
        Me.TrackItem1.XTicMode = ZALVAREX.Win.TrendComponent.cstOutIn.Out
        '
        'ScaleItem1
        '
        Me.ScaleItem1.LabelColor = System.Drawing.Color.Blue
        Me.ScaleItem1.LabelFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleItem1.LabelFormat = "##0"
        Me.ScaleItem1.TicColor = System.Drawing.Color.Blue
        Me.ScaleItem1.TicLineStyle = ZALVAREX.Win.TrendComponent.cstLineStyle.Dot
        '
        'TrackItem2
        '
        Me.TrackItem2.BackFillEndColor = System.Drawing.Color.Black
        Me.TrackItem2.BackFillStartColor = System.Drawing.Color.Black
        Me.TrackItem2.Scales.AddRange(New ZALVAREX.Win.TrendComponent.ScaleItem() {Me.ScaleItem2, Me.ScaleItem3})
        Me.TrackItem2.StartPos = 0.5349999999999999
        Me.TrackItem2.StopPos = 0.9999999999999999
        Me.TrackItem2.XTicColor = System.Drawing.Color.Black
        Me.TrackItem2.XTicLineStyle = ZALVAREX.Win.TrendComponent.cstLineStyle.Dot
        Me.TrackItem2.XTicMode = ZALVAREX.Win.TrendComponent.cstOutIn.MidOut
        '
        'ScaleItem2
        '
        Me.ScaleItem2.Bands.AddRange(New ZALVAREX.Win.TrendComponent.BandItem() {Me.BandItem1, Me.BandItem2})
        Me.ScaleItem2.LabelColor = System.Drawing.Color.Blue
        Me.ScaleItem2.LabelFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleItem2.LabelFormat = "##0"
        Me.ScaleItem2.TicColor = System.Drawing.Color.Blue
        Me.ScaleItem2.TicLineStyle = ZALVAREX.Win.TrendComponent.cstLineStyle.Dot
        '
        'BandItem1
        '
        Me.BandItem1.Color = System.Drawing.Color.Red
        Me.BandItem1.StartValue = 6
        Me.BandItem1.StopValue = 8
        '
        'BandItem2
        '
        Me.BandItem2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem2.StartValue = -8
        Me.BandItem2.StopValue = -6
        '
        'ScaleItem3
        '
        Me.ScaleItem3.DisplayMax = 1
        Me.ScaleItem3.DisplayMin = 0
        Me.ScaleItem3.LabelColor = System.Drawing.Color.Blue
        Me.ScaleItem3.LabelFont = New System.Drawing.Font("Arial", 9.0!)
        Me.ScaleItem3.LabelFormat = "##0"
        Me.ScaleItem3.LabelOffset = -2
        Me.ScaleItem3.MajorTicNum = 2
        Me.ScaleItem3.Max = 1
        Me.ScaleItem3.Min = 0
        Me.ScaleItem3.MinorTicNum = 0
        Me.ScaleItem3.SliderVisible = False
        Me.ScaleItem3.StopPos = 0.5
        Me.ScaleItem3.TicColor = System.Drawing.Color.Blue
        Me.ScaleItem3.TicLineStyle = ZALVAREX.Win.TrendComponent.cstLineStyle.Dot
        Me.ScaleItem3.TicMode = ZALVAREX.Win.TrendComponent.cstOutIn.MidOut
        '
        'VarItem1
        '
        Me.VarItem1.DigitalColor = System.Drawing.Color.Black
        Me.VarItem1.GraphType = ZALVAREX.Win.TrendComponent.cstGraphType.Bar
        Me.VarItem1.LineColor = System.Drawing.Color.White
        Me.VarItem1.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem1.PointFillEndColor = System.Drawing.Color.Black
        Me.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'VarItem2
        '
        Me.VarItem2.AreaFill = True
        Me.VarItem2.DigitalColor = System.Drawing.Color.Black
        Me.VarItem2.LineColor = System.Drawing.Color.Blue
        Me.VarItem2.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem2.PointFillEndColor = System.Drawing.Color.Black
        Me.VarItem2.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem2.PointShape = ZALVAREX.Win.TrendComponent.cstPointShape.Linear
        '
        'VarItem3
        '
        Me.VarItem3.DigitalColor = System.Drawing.Color.Black
        Me.VarItem3.LineColor = System.Drawing.Color.SpringGreen
        Me.VarItem3.LineWidth = 0
        Me.VarItem3.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem3.PointFillEndColor = System.Drawing.Color.Black
        Me.VarItem3.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VarItem3.PointSize = 5
        '
        'VarItem4
        '
        Me.VarItem4.DigitalColor = System.Drawing.Color.Black
        Me.VarItem4.GraphType = ZALVAREX.Win.TrendComponent.cstGraphType.Point
        Me.VarItem4.LineColor = System.Drawing.Color.Yellow
        Me.VarItem4.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem4.PointFillEndColor = System.Drawing.Color.Black
        Me.VarItem4.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VarItem4.ScaleID = 1
        Me.VarItem4.TrackID = 1
        '
        'VarItem5
        '
        Me.VarItem5.DigitalColor = System.Drawing.Color.Black
        Me.VarItem5.GraphType = ZALVAREX.Win.TrendComponent.cstGraphType.Histogram
        Me.VarItem5.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem5.LineWidth = 0
        Me.VarItem5.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem5.PointFillEndColor = System.Drawing.Color.Black
        Me.VarItem5.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem5.PointSize = 6
        Me.VarItem5.TrackID = 1
        '
        'ctlTrendChartDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.chkGridMove)
        Me.Controls.Add(Me.Trend1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.GroupBox3)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlTrendChartDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TrackItem1 As ZALVAREX.Win.TrendComponent.TrackItem
    Friend WithEvents TrackItem2 As ZALVAREX.Win.TrendComponent.TrackItem
    Friend WithEvents ScaleItem1 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents ScaleItem2 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents VarItem1 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents VarItem2 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents VarItem3 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents VarItem4 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents VarItem5 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents BandItem1 As ZALVAREX.Win.TrendComponent.BandItem
    Friend WithEvents BandItem2 As ZALVAREX.Win.TrendComponent.BandItem
    Friend WithEvents LegendItem1 As ZALVAREX.Win.TrendComponent.LegendItem
    Friend WithEvents LegendItem2 As ZALVAREX.Win.TrendComponent.LegendItem
    Friend WithEvents LegendItem3 As ZALVAREX.Win.TrendComponent.LegendItem
    Friend WithEvents LegendItem4 As ZALVAREX.Win.TrendComponent.LegendItem
    Friend WithEvents LegendItem5 As ZALVAREX.Win.TrendComponent.LegendItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents radVeryFast As System.Windows.Forms.RadioButton
    Friend WithEvents radFast As System.Windows.Forms.RadioButton
    Friend WithEvents radSlow As System.Windows.Forms.RadioButton
    Friend WithEvents chkGridMove As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents radSweep As System.Windows.Forms.RadioButton
    Friend WithEvents radScroll As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radBackward As System.Windows.Forms.RadioButton
    Friend WithEvents radForward As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radVertical As System.Windows.Forms.RadioButton
    Friend WithEvents radHorizontal As System.Windows.Forms.RadioButton
    Friend WithEvents Trend1 As ZALVAREX.Win.TrendComponent.Trend
    Friend WithEvents ScaleItem3 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.TrendComponent.CaptionItem

End Class
