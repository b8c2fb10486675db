<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlIndicatorDemo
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
        Me.btnPrint = New System.Windows.Forms.Button
        Me.chkTag = New System.Windows.Forms.CheckBox
        Me.chkBorder = New System.Windows.Forms.CheckBox
        Me.chkSetPoint = New System.Windows.Forms.CheckBox
        Me.chkSlider = New System.Windows.Forms.CheckBox
        Me.chkLinkBar = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radBackward = New System.Windows.Forms.RadioButton
        Me.radForward = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radVertical = New System.Windows.Forms.RadioButton
        Me.radHorizontal = New System.Windows.Forms.RadioButton
        Me.Indicator1 = New ZALVAREX.Win.IndicatorComponent.Indicator
        Me.BandItem1 = New ZALVAREX.Win.IndicatorComponent.BandItem(Me.components)
        Me.BarItem1 = New ZALVAREX.Win.IndicatorComponent.BarItem(Me.components)
        Me.BarItem2 = New ZALVAREX.Win.IndicatorComponent.BarItem(Me.components)
        Me.BarItem3 = New ZALVAREX.Win.IndicatorComponent.BarItem(Me.components)
        Me.BarItem4 = New ZALVAREX.Win.IndicatorComponent.BarItem(Me.components)
        Me.BarItem5 = New ZALVAREX.Win.IndicatorComponent.BarItem(Me.components)
        Me.BarItem6 = New ZALVAREX.Win.IndicatorComponent.BarItem(Me.components)
        Me.BarItem7 = New ZALVAREX.Win.IndicatorComponent.BarItem(Me.components)
        Me.BarItem8 = New ZALVAREX.Win.IndicatorComponent.BarItem(Me.components)
        Me.CaptionItem5 = New ZALVAREX.Win.IndicatorComponent.CaptionItem(Me.components)
        Me.CaptionItem6 = New ZALVAREX.Win.IndicatorComponent.CaptionItem(Me.components)
        Me.CaptionItem7 = New ZALVAREX.Win.IndicatorComponent.CaptionItem(Me.components)
        Me.CaptionItem8 = New ZALVAREX.Win.IndicatorComponent.CaptionItem(Me.components)
        Me.CaptionItem9 = New ZALVAREX.Win.IndicatorComponent.CaptionItem(Me.components)
        Me.CaptionItem10 = New ZALVAREX.Win.IndicatorComponent.CaptionItem(Me.components)
        Me.CaptionItem11 = New ZALVAREX.Win.IndicatorComponent.CaptionItem(Me.components)
        Me.CaptionItem12 = New ZALVAREX.Win.IndicatorComponent.CaptionItem(Me.components)
        Me.LegendItem1 = New ZALVAREX.Win.IndicatorComponent.LegendItem(Me.components)
        Me.LegendItem2 = New ZALVAREX.Win.IndicatorComponent.LegendItem(Me.components)
        Me.LegendItem3 = New ZALVAREX.Win.IndicatorComponent.LegendItem(Me.components)
        Me.LegendItem4 = New ZALVAREX.Win.IndicatorComponent.LegendItem(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 600
        '
        'PrintDocument1
        '
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(475, 501)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 24)
        Me.btnPrint.TabIndex = 20
        Me.btnPrint.Text = "Print"
        '
        'chkTag
        '
        Me.chkTag.Location = New System.Drawing.Point(358, 515)
        Me.chkTag.Name = "chkTag"
        Me.chkTag.Size = New System.Drawing.Size(64, 24)
        Me.chkTag.TabIndex = 19
        Me.chkTag.Text = "Tag"
        '
        'chkBorder
        '
        Me.chkBorder.Checked = True
        Me.chkBorder.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBorder.Location = New System.Drawing.Point(358, 491)
        Me.chkBorder.Name = "chkBorder"
        Me.chkBorder.Size = New System.Drawing.Size(64, 24)
        Me.chkBorder.TabIndex = 18
        Me.chkBorder.Text = "Border"
        '
        'chkSetPoint
        '
        Me.chkSetPoint.Location = New System.Drawing.Point(254, 515)
        Me.chkSetPoint.Name = "chkSetPoint"
        Me.chkSetPoint.Size = New System.Drawing.Size(102, 24)
        Me.chkSetPoint.TabIndex = 17
        Me.chkSetPoint.Text = "SetpointValue"
        '
        'chkSlider
        '
        Me.chkSlider.Location = New System.Drawing.Point(254, 493)
        Me.chkSlider.Name = "chkSlider"
        Me.chkSlider.Size = New System.Drawing.Size(68, 24)
        Me.chkSlider.TabIndex = 16
        Me.chkSlider.Text = "Slider"
        '
        'chkLinkBar
        '
        Me.chkLinkBar.Checked = True
        Me.chkLinkBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLinkBar.Location = New System.Drawing.Point(254, 471)
        Me.chkLinkBar.Name = "chkLinkBar"
        Me.chkLinkBar.Size = New System.Drawing.Size(68, 24)
        Me.chkLinkBar.TabIndex = 15
        Me.chkLinkBar.Text = "LinkBar"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radBackward)
        Me.GroupBox2.Controls.Add(Me.radForward)
        Me.GroupBox2.Location = New System.Drawing.Point(154, 471)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(91, 62)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Direction:"
        '
        'radBackward
        '
        Me.radBackward.Checked = True
        Me.radBackward.Location = New System.Drawing.Point(9, 38)
        Me.radBackward.Name = "radBackward"
        Me.radBackward.Size = New System.Drawing.Size(80, 16)
        Me.radBackward.TabIndex = 1
        Me.radBackward.TabStop = True
        Me.radBackward.Text = "Backward"
        '
        'radForward
        '
        Me.radForward.Location = New System.Drawing.Point(9, 18)
        Me.radForward.Name = "radForward"
        Me.radForward.Size = New System.Drawing.Size(80, 16)
        Me.radForward.TabIndex = 0
        Me.radForward.Text = "Forward"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radVertical)
        Me.GroupBox1.Controls.Add(Me.radHorizontal)
        Me.GroupBox1.Location = New System.Drawing.Point(56, 471)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(90, 62)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Orientation:"
        '
        'radVertical
        '
        Me.radVertical.Checked = True
        Me.radVertical.Location = New System.Drawing.Point(8, 38)
        Me.radVertical.Name = "radVertical"
        Me.radVertical.Size = New System.Drawing.Size(80, 16)
        Me.radVertical.TabIndex = 1
        Me.radVertical.TabStop = True
        Me.radVertical.Text = "Vertical"
        '
        'radHorizontal
        '
        Me.radHorizontal.Location = New System.Drawing.Point(8, 18)
        Me.radHorizontal.Name = "radHorizontal"
        Me.radHorizontal.Size = New System.Drawing.Size(80, 16)
        Me.radHorizontal.TabIndex = 0
        Me.radHorizontal.Text = "Horizontal"
        '
        'Indicator1
        '
        Me.Indicator1.AreaBackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Indicator1.AreaBackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Indicator1.AreaBorder = 0
        Me.Indicator1.AreaHeight = 0.77
        Me.Indicator1.AreaLeft = 0.1
        Me.Indicator1.AreaWidth = 0.83
        Me.Indicator1.BackFillEndColor = System.Drawing.Color.Gray
        Me.Indicator1.BackFillStartColor = System.Drawing.Color.Silver
        Me.Indicator1.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.ExtractLeft
        Me.Indicator1.BandFore = True
        Me.Indicator1.Bands.AddRange(New ZALVAREX.Win.IndicatorComponent.BandItem() {Me.BandItem1})
        Me.Indicator1.Bars.AddRange(New ZALVAREX.Win.IndicatorComponent.BarItem() {Me.BarItem1, Me.BarItem2, Me.BarItem3, Me.BarItem4, Me.BarItem5, Me.BarItem6, Me.BarItem7, Me.BarItem8})
        Me.Indicator1.BorderColor = System.Drawing.SystemColors.Control
        Me.Indicator1.BorderLight = System.Drawing.Color.White
        Me.Indicator1.BorderMode = ZALVAREX.Win.IndicatorComponent.BorderMode.Simple
        Me.Indicator1.BorderShadow = System.Drawing.Color.Black
        Me.Indicator1.BorderShape = ZALVAREX.Win.IndicatorComponent.BorderShape.Rectangle
        Me.Indicator1.Captions.AddRange(New ZALVAREX.Win.IndicatorComponent.CaptionItem() {Me.CaptionItem5, Me.CaptionItem6, Me.CaptionItem7, Me.CaptionItem8, Me.CaptionItem9, Me.CaptionItem10, Me.CaptionItem11, Me.CaptionItem12})
        Me.Indicator1.Direction = ZALVAREX.Win.IndicatorComponent.DirectionMode.Forward
        Me.Indicator1.GridColor = System.Drawing.Color.Silver
        Me.Indicator1.InLineWidth = 4
        Me.Indicator1.Legends.AddRange(New ZALVAREX.Win.IndicatorComponent.LegendItem() {Me.LegendItem1, Me.LegendItem2, Me.LegendItem3, Me.LegendItem4})
        Me.Indicator1.Location = New System.Drawing.Point(52, 69)
        Me.Indicator1.Name = "Indicator1"
        Me.Indicator1.Orientation = ZALVAREX.Win.IndicatorComponent.OrientationMode.Horizontal
        Me.Indicator1.OutLineWidth = 3
        Me.Indicator1.Size = New System.Drawing.Size(512, 354)
        Me.Indicator1.TabIndex = 12
        Me.Indicator1.YDisplayMax = 100.0R
        Me.Indicator1.YDisplayMin = 0.0R
        Me.Indicator1.YLabelFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indicator1.YLabelFormat = "##0"
        Me.Indicator1.YMajorTicLen = 8
        Me.Indicator1.YMajorTicNum = 6
        Me.Indicator1.YMax = 100.0R
        Me.Indicator1.YMin = 0.0R
        Me.Indicator1.YMinorTicNum = 3
        Me.Indicator1.YTicColor = System.Drawing.Color.Blue
        '
        'BandItem1
        '
        Me.BandItem1.Color = System.Drawing.Color.Lime
        Me.BandItem1.StartValue = 49.65R
        Me.BandItem1.StopValue = 50.35R
        '
        'BarItem1
        '
        Me.BarItem1.BorderColor = System.Drawing.Color.Black
        Me.BarItem1.DigitalColor = System.Drawing.Color.Black
        Me.BarItem1.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.BarItem1.DigitalOffset = 10
        Me.BarItem1.FillEndColor = System.Drawing.Color.Black
        Me.BarItem1.FillStartColor = System.Drawing.Color.Red
        Me.BarItem1.GradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.BarItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.BarItem1.Start = 10
        Me.BarItem1.Style = ZALVAREX.Win.IndicatorComponent.StyleMode.GradientFill
        Me.BarItem1.Tag = Nothing
        Me.BarItem1.Value = 70
        Me.BarItem1.Width = 24
        '
        'BarItem2
        '
        Me.BarItem2.BorderColor = System.Drawing.Color.Black
        Me.BarItem2.DigitalColor = System.Drawing.Color.Black
        Me.BarItem2.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.BarItem2.DigitalOffset = 10
        Me.BarItem2.FillEndColor = System.Drawing.Color.Black
        Me.BarItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarItem2.GradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.BarItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.BarItem2.Start = 77
        Me.BarItem2.Style = ZALVAREX.Win.IndicatorComponent.StyleMode.GradientFill
        Me.BarItem2.Tag = Nothing
        Me.BarItem2.Value = 70
        Me.BarItem2.Width = 24
        '
        'BarItem3
        '
        Me.BarItem3.BorderColor = System.Drawing.Color.Black
        Me.BarItem3.DigitalColor = System.Drawing.Color.Black
        Me.BarItem3.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarItem3.DigitalOffset = 10
        Me.BarItem3.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarItem3.GradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.BarItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.BarItem3.Start = 144
        Me.BarItem3.Style = ZALVAREX.Win.IndicatorComponent.StyleMode.GradientFill
        Me.BarItem3.Tag = Nothing
        Me.BarItem3.Value = 70
        Me.BarItem3.Width = 24
        '
        'BarItem4
        '
        Me.BarItem4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarItem4.DigitalColor = System.Drawing.Color.Black
        Me.BarItem4.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarItem4.DigitalOffset = 10
        Me.BarItem4.FillEndColor = System.Drawing.Color.Black
        Me.BarItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarItem4.GradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.BarItem4.PictureTransColor = System.Drawing.Color.Blue
        Me.BarItem4.Start = 210
        Me.BarItem4.Style = ZALVAREX.Win.IndicatorComponent.StyleMode.GradientFill
        Me.BarItem4.Tag = Nothing
        Me.BarItem4.Value = 70
        Me.BarItem4.Width = 24
        '
        'BarItem5
        '
        Me.BarItem5.BorderColor = System.Drawing.Color.Black
        Me.BarItem5.DigitalColor = System.Drawing.Color.Black
        Me.BarItem5.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.BarItem5.DigitalOffset = 2
        Me.BarItem5.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarItem5.GradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.ExtractOut
        Me.BarItem5.PictureTransColor = System.Drawing.Color.Blue
        Me.BarItem5.Start = 40
        Me.BarItem5.Tag = Nothing
        Me.BarItem5.Value = 65
        Me.BarItem5.Width = 24
        '
        'BarItem6
        '
        Me.BarItem6.BorderColor = System.Drawing.Color.Black
        Me.BarItem6.DigitalColor = System.Drawing.Color.Black
        Me.BarItem6.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.BarItem6.DigitalOffset = 2
        Me.BarItem6.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarItem6.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarItem6.GradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.ExtractOut
        Me.BarItem6.PictureTransColor = System.Drawing.Color.Blue
        Me.BarItem6.Start = 107
        Me.BarItem6.Tag = Nothing
        Me.BarItem6.Value = 65
        Me.BarItem6.Width = 24
        '
        'BarItem7
        '
        Me.BarItem7.BorderColor = System.Drawing.Color.Black
        Me.BarItem7.DigitalColor = System.Drawing.Color.Black
        Me.BarItem7.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.BarItem7.DigitalOffset = 2
        Me.BarItem7.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarItem7.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarItem7.GradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.ExtractOut
        Me.BarItem7.PictureTransColor = System.Drawing.Color.Blue
        Me.BarItem7.Start = 173
        Me.BarItem7.Tag = Nothing
        Me.BarItem7.Value = 65
        Me.BarItem7.Width = 24
        '
        'BarItem8
        '
        Me.BarItem8.BorderColor = System.Drawing.Color.Black
        Me.BarItem8.DigitalColor = System.Drawing.Color.Black
        Me.BarItem8.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.BarItem8.DigitalOffset = 2
        Me.BarItem8.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarItem8.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarItem8.GradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.ExtractOut
        Me.BarItem8.PictureTransColor = System.Drawing.Color.Blue
        Me.BarItem8.Start = 240
        Me.BarItem8.Tag = Nothing
        Me.BarItem8.Value = 65
        Me.BarItem8.Width = 24
        '
        'CaptionItem5
        '
        Me.CaptionItem5.AlignMode = ZALVAREX.Win.IndicatorComponent.AlignModeCaption.LeftCenter
        Me.CaptionItem5.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem5.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem5.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.CaptionItem5.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem5.BorderWidth = 0
        Me.CaptionItem5.Color = System.Drawing.Color.Blue
        Me.CaptionItem5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem5.Text = "Sales"
        Me.CaptionItem5.Width = 32
        Me.CaptionItem5.X = 14
        Me.CaptionItem5.Y = 261
        '
        'CaptionItem6
        '
        Me.CaptionItem6.AlignMode = ZALVAREX.Win.IndicatorComponent.AlignModeCaption.LeftCenter
        Me.CaptionItem6.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem6.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem6.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.CaptionItem6.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem6.BorderWidth = 0
        Me.CaptionItem6.Color = System.Drawing.Color.Blue
        Me.CaptionItem6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem6.Text = "Net"
        Me.CaptionItem6.Width = 32
        Me.CaptionItem6.X = 11
        Me.CaptionItem6.Y = 288
        '
        'CaptionItem7
        '
        Me.CaptionItem7.AlignMode = ZALVAREX.Win.IndicatorComponent.AlignModeCaption.LeftCenter
        Me.CaptionItem7.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem7.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem7.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.CaptionItem7.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem7.BorderWidth = 0
        Me.CaptionItem7.Color = System.Drawing.Color.Yellow
        Me.CaptionItem7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem7.Text = "Sales"
        Me.CaptionItem7.Width = 32
        Me.CaptionItem7.X = 14
        Me.CaptionItem7.Y = 127
        '
        'CaptionItem8
        '
        Me.CaptionItem8.AlignMode = ZALVAREX.Win.IndicatorComponent.AlignModeCaption.LeftCenter
        Me.CaptionItem8.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem8.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem8.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.CaptionItem8.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem8.BorderWidth = 0
        Me.CaptionItem8.Color = System.Drawing.Color.Yellow
        Me.CaptionItem8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem8.Text = "Net"
        Me.CaptionItem8.Width = 32
        Me.CaptionItem8.X = 11
        Me.CaptionItem8.Y = 153
        '
        'CaptionItem9
        '
        Me.CaptionItem9.AlignMode = ZALVAREX.Win.IndicatorComponent.AlignModeCaption.LeftCenter
        Me.CaptionItem9.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem9.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem9.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.CaptionItem9.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem9.BorderWidth = 0
        Me.CaptionItem9.Color = System.Drawing.Color.Red
        Me.CaptionItem9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem9.Text = "Sales"
        Me.CaptionItem9.Width = 32
        Me.CaptionItem9.X = 14
        Me.CaptionItem9.Y = 60
        '
        'CaptionItem10
        '
        Me.CaptionItem10.AlignMode = ZALVAREX.Win.IndicatorComponent.AlignModeCaption.LeftCenter
        Me.CaptionItem10.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem10.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem10.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.CaptionItem10.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem10.BorderWidth = 0
        Me.CaptionItem10.Color = System.Drawing.Color.Red
        Me.CaptionItem10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem10.Text = "Net"
        Me.CaptionItem10.Width = 32
        Me.CaptionItem10.X = 11
        Me.CaptionItem10.Y = 86
        '
        'CaptionItem11
        '
        Me.CaptionItem11.AlignMode = ZALVAREX.Win.IndicatorComponent.AlignModeCaption.LeftCenter
        Me.CaptionItem11.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem11.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem11.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.CaptionItem11.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem11.BorderWidth = 0
        Me.CaptionItem11.Color = System.Drawing.Color.White
        Me.CaptionItem11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem11.Text = "Sales"
        Me.CaptionItem11.Width = 32
        Me.CaptionItem11.X = 13
        Me.CaptionItem11.Y = 194
        '
        'CaptionItem12
        '
        Me.CaptionItem12.AlignMode = ZALVAREX.Win.IndicatorComponent.AlignModeCaption.LeftCenter
        Me.CaptionItem12.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem12.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem12.BackGradientMode = ZALVAREX.Win.IndicatorComponent.GradientMode.Horizontal
        Me.CaptionItem12.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem12.BorderWidth = 0
        Me.CaptionItem12.Color = System.Drawing.Color.White
        Me.CaptionItem12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem12.Text = "Net"
        Me.CaptionItem12.Width = 32
        Me.CaptionItem12.X = 11
        Me.CaptionItem12.Y = 220
        '
        'LegendItem1
        '
        Me.LegendItem1.BorderColor = System.Drawing.Color.Black
        Me.LegendItem1.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem1.FillStartColor = System.Drawing.Color.Red
        Me.LegendItem1.Height = 9
        Me.LegendItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem1.Text = "January"
        Me.LegendItem1.TextColor = System.Drawing.Color.Black
        Me.LegendItem1.TextFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegendItem1.X = 0.12
        Me.LegendItem1.Y = 0.06
        '
        'LegendItem2
        '
        Me.LegendItem2.BorderColor = System.Drawing.Color.Black
        Me.LegendItem2.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LegendItem2.Height = 9
        Me.LegendItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem2.Text = "February"
        Me.LegendItem2.TextColor = System.Drawing.Color.Black
        Me.LegendItem2.TextFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegendItem2.X = 0.34
        Me.LegendItem2.Y = 0.06
        '
        'LegendItem3
        '
        Me.LegendItem3.BorderColor = System.Drawing.Color.Black
        Me.LegendItem3.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LegendItem3.Height = 9
        Me.LegendItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem3.Text = "March"
        Me.LegendItem3.TextColor = System.Drawing.Color.Black
        Me.LegendItem3.TextFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegendItem3.X = 0.57
        Me.LegendItem3.Y = 0.06
        '
        'LegendItem4
        '
        Me.LegendItem4.BorderColor = System.Drawing.Color.Black
        Me.LegendItem4.FillEndColor = System.Drawing.Color.Black
        Me.LegendItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LegendItem4.Height = 9
        Me.LegendItem4.PictureTransColor = System.Drawing.Color.Blue
        Me.LegendItem4.Text = "April"
        Me.LegendItem4.TextColor = System.Drawing.Color.Black
        Me.LegendItem4.TextFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegendItem4.X = 0.8
        Me.LegendItem4.Y = 0.06
        '
        'ctlIndicatorDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.chkTag)
        Me.Controls.Add(Me.Indicator1)
        Me.Controls.Add(Me.chkBorder)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkSetPoint)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.chkSlider)
        Me.Controls.Add(Me.chkLinkBar)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlIndicatorDemo"
        Me.Size = New System.Drawing.Size(621, 603)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarItem1 As ZALVAREX.Win.IndicatorComponent.BarItem
    Friend WithEvents BarItem2 As ZALVAREX.Win.IndicatorComponent.BarItem
    Friend WithEvents BarItem3 As ZALVAREX.Win.IndicatorComponent.BarItem
    Friend WithEvents BarItem4 As ZALVAREX.Win.IndicatorComponent.BarItem
    Friend WithEvents BarItem5 As ZALVAREX.Win.IndicatorComponent.BarItem
    Friend WithEvents BarItem6 As ZALVAREX.Win.IndicatorComponent.BarItem
    Friend WithEvents BarItem7 As ZALVAREX.Win.IndicatorComponent.BarItem
    Friend WithEvents BarItem8 As ZALVAREX.Win.IndicatorComponent.BarItem
    Friend WithEvents LegendItem1 As ZALVAREX.Win.IndicatorComponent.LegendItem
    Friend WithEvents LegendItem2 As ZALVAREX.Win.IndicatorComponent.LegendItem
    Friend WithEvents LegendItem3 As ZALVAREX.Win.IndicatorComponent.LegendItem
    Friend WithEvents LegendItem4 As ZALVAREX.Win.IndicatorComponent.LegendItem
    Friend WithEvents CaptionItem5 As ZALVAREX.Win.IndicatorComponent.CaptionItem
    Friend WithEvents CaptionItem6 As ZALVAREX.Win.IndicatorComponent.CaptionItem
    Friend WithEvents CaptionItem7 As ZALVAREX.Win.IndicatorComponent.CaptionItem
    Friend WithEvents CaptionItem8 As ZALVAREX.Win.IndicatorComponent.CaptionItem
    Friend WithEvents CaptionItem9 As ZALVAREX.Win.IndicatorComponent.CaptionItem
    Friend WithEvents CaptionItem10 As ZALVAREX.Win.IndicatorComponent.CaptionItem
    Friend WithEvents CaptionItem11 As ZALVAREX.Win.IndicatorComponent.CaptionItem
    Friend WithEvents CaptionItem12 As ZALVAREX.Win.IndicatorComponent.CaptionItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BandItem1 As ZALVAREX.Win.IndicatorComponent.BandItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents chkTag As System.Windows.Forms.CheckBox
    Friend WithEvents chkBorder As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetPoint As System.Windows.Forms.CheckBox
    Friend WithEvents chkSlider As System.Windows.Forms.CheckBox
    Friend WithEvents chkLinkBar As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radBackward As System.Windows.Forms.RadioButton
    Friend WithEvents radForward As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radVertical As System.Windows.Forms.RadioButton
    Friend WithEvents radHorizontal As System.Windows.Forms.RadioButton
    Friend WithEvents Indicator1 As ZALVAREX.Win.IndicatorComponent.Indicator

End Class
