<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlMeterDemo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlMeterDemo))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.cmbHandType = New System.Windows.Forms.ComboBox
        Me.cmbHandMarkShape = New System.Windows.Forms.ComboBox
        Me.Meter6 = New ZALVAREX.Win.MeterComponent.Meter
        Me.AnnularItem4 = New ZALVAREX.Win.MeterComponent.AnnularItem(Me.components)
        Me.AnnularItem5 = New ZALVAREX.Win.MeterComponent.AnnularItem(Me.components)
        Me.HandItem14 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.PanelItem6 = New ZALVAREX.Win.MeterComponent.PanelItem(Me.components)
        Me.TicItem8 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.TicItem9 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.Meter5 = New ZALVAREX.Win.MeterComponent.Meter
        Me.AnnularItem6 = New ZALVAREX.Win.MeterComponent.AnnularItem(Me.components)
        Me.HandItem11 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.HandItem12 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.HandItem13 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.PanelItem7 = New ZALVAREX.Win.MeterComponent.PanelItem(Me.components)
        Me.TicItem10 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.TicItem11 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.TicItem12 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.TicItem13 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.Meter4 = New ZALVAREX.Win.MeterComponent.Meter
        Me.CaptionItem6 = New ZALVAREX.Win.MeterComponent.CaptionItem(Me.components)
        Me.HandItem8 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.HandItem9 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.HandItem10 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.Meter3 = New ZALVAREX.Win.MeterComponent.Meter
        Me.AnnularItem3 = New ZALVAREX.Win.MeterComponent.AnnularItem(Me.components)
        Me.HandItem7 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.PanelItem5 = New ZALVAREX.Win.MeterComponent.PanelItem(Me.components)
        Me.TicItem6 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.TicItem7 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.Meter2 = New ZALVAREX.Win.MeterComponent.Meter
        Me.CaptionItem4 = New ZALVAREX.Win.MeterComponent.CaptionItem(Me.components)
        Me.HandItem4 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.HandItem5 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.HandItem6 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.PanelItem4 = New ZALVAREX.Win.MeterComponent.PanelItem(Me.components)
        Me.TicItem4 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.TicItem5 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.Meter1 = New ZALVAREX.Win.MeterComponent.Meter
        Me.AnnularItem1 = New ZALVAREX.Win.MeterComponent.AnnularItem(Me.components)
        Me.AnnularItem2 = New ZALVAREX.Win.MeterComponent.AnnularItem(Me.components)
        Me.CaptionItem1 = New ZALVAREX.Win.MeterComponent.CaptionItem(Me.components)
        Me.CaptionItem2 = New ZALVAREX.Win.MeterComponent.CaptionItem(Me.components)
        Me.CaptionItem3 = New ZALVAREX.Win.MeterComponent.CaptionItem(Me.components)
        Me.CaptionItem5 = New ZALVAREX.Win.MeterComponent.CaptionItem(Me.components)
        Me.HandItem3 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.HandItem1 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.HandItem2 = New ZALVAREX.Win.MeterComponent.HandItem(Me.components)
        Me.PanelItem1 = New ZALVAREX.Win.MeterComponent.PanelItem(Me.components)
        Me.PanelItem2 = New ZALVAREX.Win.MeterComponent.PanelItem(Me.components)
        Me.PanelItem3 = New ZALVAREX.Win.MeterComponent.PanelItem(Me.components)
        Me.TicItem1 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.TicItem2 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.TicItem3 = New ZALVAREX.Win.MeterComponent.TicItem(Me.components)
        Me.lblHandType = New System.Windows.Forms.Label
        Me.lblMarkShape = New System.Windows.Forms.Label
        Me.lblHandShape = New System.Windows.Forms.Label
        Me.cmbHandShape = New System.Windows.Forms.ComboBox
        Me.chkGlassEffect = New System.Windows.Forms.CheckBox
        Me.lblLogoPicture = New System.Windows.Forms.Label
        Me.chkHighSpeedDemo = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'cmbHandType
        '
        Me.cmbHandType.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHandType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHandType.Items.AddRange(New Object() {"0-Needle", "1-Mark", "2-Annular"})
        Me.cmbHandType.Location = New System.Drawing.Point(494, 453)
        Me.cmbHandType.Name = "cmbHandType"
        Me.cmbHandType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHandType.Size = New System.Drawing.Size(74, 23)
        Me.cmbHandType.TabIndex = 134
        '
        'cmbHandMarkShape
        '
        Me.cmbHandMarkShape.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHandMarkShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHandMarkShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandMarkShape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHandMarkShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Diamond", "3-Ellipse", "4-Triangle1", "5-Triangle2", "6-Trapezoid1", "7-Trapezoid2", "8-Wedge1", "9-Wedge2", "10-Star"})
        Me.cmbHandMarkShape.Location = New System.Drawing.Point(494, 553)
        Me.cmbHandMarkShape.Name = "cmbHandMarkShape"
        Me.cmbHandMarkShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHandMarkShape.Size = New System.Drawing.Size(74, 23)
        Me.cmbHandMarkShape.TabIndex = 135
        '
        'Meter6
        '
        Me.Meter6.Annulars.AddRange(New ZALVAREX.Win.MeterComponent.AnnularItem() {Me.AnnularItem4, Me.AnnularItem5})
        Me.Meter6.BackFillEndColor = System.Drawing.Color.Black
        Me.Meter6.BackFillStartColor = System.Drawing.Color.Gray
        Me.Meter6.BackGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter6.BorderColor = System.Drawing.SystemColors.Control
        Me.Meter6.BorderGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter6.BorderLight = System.Drawing.Color.LightGray
        Me.Meter6.BorderMode = ZALVAREX.Win.MeterComponent.BorderMode.Sunken
        Me.Meter6.BorderShadow = System.Drawing.Color.Black
        Me.Meter6.Hands.AddRange(New ZALVAREX.Win.MeterComponent.HandItem() {Me.HandItem14})
        Me.Meter6.Location = New System.Drawing.Point(255, 433)
        Me.Meter6.Name = "Meter6"
        Me.Meter6.Panels.AddRange(New ZALVAREX.Win.MeterComponent.PanelItem() {Me.PanelItem6})
        Me.Meter6.Size = New System.Drawing.Size(200, 150)
        Me.Meter6.TabIndex = 48
        Me.Meter6.Tics.AddRange(New ZALVAREX.Win.MeterComponent.TicItem() {Me.TicItem8, Me.TicItem9})
        '
        'AnnularItem4
        '
        Me.AnnularItem4.BorderColor = System.Drawing.Color.Black
        Me.AnnularItem4.BorderWidth = 0
        Me.AnnularItem4.EndWidth = 2
        Me.AnnularItem4.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnnularItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AnnularItem4.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.AnnularItem4.Radius = 1.05
        Me.AnnularItem4.StartAngle = 270
        Me.AnnularItem4.StartWidth = 2
        '
        'AnnularItem5
        '
        Me.AnnularItem5.BorderColor = System.Drawing.Color.Black
        Me.AnnularItem5.EndWidth = 6
        Me.AnnularItem5.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnnularItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AnnularItem5.Radius = 0.68
        Me.AnnularItem5.SpanAngle = 54
        Me.AnnularItem5.StartAngle = 306
        Me.AnnularItem5.StartWidth = 16
        '
        'HandItem14
        '
        Me.HandItem14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HandItem14.DigitalColor = System.Drawing.Color.Black
        Me.HandItem14.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem14.DigitalVisible = True
        Me.HandItem14.DigitalX = 0.8
        Me.HandItem14.DigitalY = 0.22
        Me.HandItem14.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.HandItem14.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem14.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem14.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Rectangle
        Me.HandItem14.MarkLength = 12
        Me.HandItem14.MarkShape = ZALVAREX.Win.MeterComponent.MarkShape.Star
        Me.HandItem14.MouseControl = ZALVAREX.Win.MeterComponent.HandControl.Value
        Me.HandItem14.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem14.Radius = 0.75
        Me.HandItem14.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem14.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem14.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem14.RotorWidth = 20
        Me.HandItem14.Shape = ZALVAREX.Win.MeterComponent.HandShape.M
        Me.HandItem14.SpanAngle = 90
        Me.HandItem14.Value = 100
        Me.HandItem14.Width = 12
        '
        'PanelItem6
        '
        Me.PanelItem6.BackPictureTransColor = System.Drawing.Color.Blue
        Me.PanelItem6.BorderFillEndColor = System.Drawing.Color.Black
        Me.PanelItem6.BorderFillStartColor = System.Drawing.Color.Silver
        Me.PanelItem6.BorderMode = ZALVAREX.Win.MeterComponent.BorderMode.Raised
        Me.PanelItem6.BorderShape = ZALVAREX.Win.MeterComponent.BorderShape.Round
        Me.PanelItem6.FillEndColor = System.Drawing.Color.Silver
        Me.PanelItem6.FillStartColor = System.Drawing.Color.White
        Me.PanelItem6.Left = 0
        Me.PanelItem6.OriginX = 0.2
        Me.PanelItem6.OriginY = 0.84
        Me.PanelItem6.Top = 0
        Me.PanelItem6.Width = 200
        '
        'TicItem8
        '
        Me.TicItem8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TicItem8.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.TicItem8.FillEndColor = System.Drawing.Color.Silver
        Me.TicItem8.FillStartColor = System.Drawing.Color.Black
        Me.TicItem8.Length = 12
        Me.TicItem8.Num = 5
        Me.TicItem8.NumberColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TicItem8.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem8.NumberRadius = 0.81
        Me.TicItem8.Radius = 1.04
        Me.TicItem8.Shape = ZALVAREX.Win.MeterComponent.TicShape.Wedge
        Me.TicItem8.SpanAngle = 90
        '
        'TicItem9
        '
        Me.TicItem9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TicItem9.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.TicItem9.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem9.FillStartColor = System.Drawing.Color.White
        Me.TicItem9.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.TicItem9.Length = 6
        Me.TicItem9.MajorTicNum = 4
        Me.TicItem9.MajorTicVisible = False
        Me.TicItem9.Num = 20
        Me.TicItem9.NumberColor = System.Drawing.Color.Black
        Me.TicItem9.NumberFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TicItem9.Numerical = False
        Me.TicItem9.Radius = 0.98
        Me.TicItem9.Shape = ZALVAREX.Win.MeterComponent.TicShape.Line
        Me.TicItem9.SpanAngle = 90
        Me.TicItem9.Width = 2
        '
        'Meter5
        '
        Me.Meter5.Annulars.AddRange(New ZALVAREX.Win.MeterComponent.AnnularItem() {Me.AnnularItem6})
        Me.Meter5.BackFillEndColor = System.Drawing.Color.Black
        Me.Meter5.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Meter5.BackGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter5.BorderColor = System.Drawing.SystemColors.Control
        Me.Meter5.BorderGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter5.BorderLight = System.Drawing.Color.LightGray
        Me.Meter5.BorderMode = ZALVAREX.Win.MeterComponent.BorderMode.Sunken
        Me.Meter5.BorderShadow = System.Drawing.Color.Black
        Me.Meter5.Hands.AddRange(New ZALVAREX.Win.MeterComponent.HandItem() {Me.HandItem11, Me.HandItem12, Me.HandItem13})
        Me.Meter5.Location = New System.Drawing.Point(20, 221)
        Me.Meter5.Name = "Meter5"
        Me.Meter5.Panels.AddRange(New ZALVAREX.Win.MeterComponent.PanelItem() {Me.PanelItem7})
        Me.Meter5.Size = New System.Drawing.Size(200, 200)
        Me.Meter5.TabIndex = 47
        Me.Meter5.Tics.AddRange(New ZALVAREX.Win.MeterComponent.TicItem() {Me.TicItem10, Me.TicItem11, Me.TicItem12, Me.TicItem13})
        '
        'AnnularItem6
        '
        Me.AnnularItem6.BorderColor = System.Drawing.Color.Black
        Me.AnnularItem6.BorderWidth = 0
        Me.AnnularItem6.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AnnularItem6.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnnularItem6.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.AnnularItem6.Radius = 0.43
        Me.AnnularItem6.SpanAngle = 300
        Me.AnnularItem6.StartAngle = 120
        Me.AnnularItem6.StartWidth = 9
        '
        'HandItem11
        '
        Me.HandItem11.BorderColor = System.Drawing.Color.Black
        Me.HandItem11.DigitalColor = System.Drawing.Color.Black
        Me.HandItem11.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem11.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem11.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem11.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem11.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem11.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem11.RotorOnTop = False
        Me.HandItem11.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem11.RotorReflectionStyle = ZALVAREX.Win.MeterComponent.ReflectionStyle.Strong
        Me.HandItem11.RotorWidth = 26
        Me.HandItem11.Shape = ZALVAREX.Win.MeterComponent.HandShape.I
        Me.HandItem11.SpanAngle = 300
        Me.HandItem11.StartAngle = 120
        Me.HandItem11.Value = 83
        Me.HandItem11.Width = 10
        '
        'HandItem12
        '
        Me.HandItem12.BorderColor = System.Drawing.Color.Black
        Me.HandItem12.BorderWidth = 0
        Me.HandItem12.DigitalColor = System.Drawing.Color.Black
        Me.HandItem12.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem12.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem12.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem12.Max = 10
        Me.HandItem12.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem12.Radius = 0.51
        Me.HandItem12.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem12.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.HandItem12.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem12.SpanAngle = 300
        Me.HandItem12.StartAngle = 120
        Me.HandItem12.Type = ZALVAREX.Win.MeterComponent.HandType.Annular
        Me.HandItem12.Value = 10
        Me.HandItem12.Width = 6
        '
        'HandItem13
        '
        Me.HandItem13.BorderColor = System.Drawing.Color.Black
        Me.HandItem13.DigitalColor = System.Drawing.Color.Black
        Me.HandItem13.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem13.FillEndColor = System.Drawing.Color.White
        Me.HandItem13.FillStartColor = System.Drawing.Color.Red
        Me.HandItem13.MarkLength = 9
        Me.HandItem13.MarkShape = ZALVAREX.Win.MeterComponent.MarkShape.Ellipse
        Me.HandItem13.MouseControl = ZALVAREX.Win.MeterComponent.HandControl.Value
        Me.HandItem13.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem13.Radius = 0.83
        Me.HandItem13.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem13.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.HandItem13.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem13.SpanAngle = 300
        Me.HandItem13.StartAngle = 120
        Me.HandItem13.Type = ZALVAREX.Win.MeterComponent.HandType.Mark
        Me.HandItem13.Value = 65
        Me.HandItem13.Width = 9
        '
        'PanelItem7
        '
        Me.PanelItem7.BackPictureTransColor = System.Drawing.Color.Blue
        Me.PanelItem7.BorderFillEndColor = System.Drawing.Color.Black
        Me.PanelItem7.BorderFillStartColor = System.Drawing.Color.Silver
        Me.PanelItem7.BorderInnerWidth = 0
        Me.PanelItem7.BorderOuterWidth = 7
        Me.PanelItem7.FillEndColor = System.Drawing.Color.White
        Me.PanelItem7.FillStartColor = System.Drawing.Color.Black
        Me.PanelItem7.Height = 198
        Me.PanelItem7.Left = 0
        Me.PanelItem7.Top = 0
        Me.PanelItem7.Width = 198
        '
        'TicItem10
        '
        Me.TicItem10.BorderColor = System.Drawing.Color.Black
        Me.TicItem10.FillEndColor = System.Drawing.Color.Silver
        Me.TicItem10.FillStartColor = System.Drawing.Color.Black
        Me.TicItem10.NumberColor = System.Drawing.Color.White
        Me.TicItem10.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem10.NumberRadius = 0.83
        Me.TicItem10.Radius = 0.73
        Me.TicItem10.Shape = ZALVAREX.Win.MeterComponent.TicShape.TriangleInside
        Me.TicItem10.SpanAngle = 300
        Me.TicItem10.StartAngle = 120
        Me.TicItem10.Width = 10
        '
        'TicItem11
        '
        Me.TicItem11.BorderColor = System.Drawing.Color.Black
        Me.TicItem11.FillEndColor = System.Drawing.Color.Silver
        Me.TicItem11.FillStartColor = System.Drawing.Color.Black
        Me.TicItem11.Length = 6
        Me.TicItem11.MajorTicVisible = False
        Me.TicItem11.Num = 20
        Me.TicItem11.NumberColor = System.Drawing.Color.Black
        Me.TicItem11.NumberFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TicItem11.Numerical = False
        Me.TicItem11.Radius = 0.7
        Me.TicItem11.SpanAngle = 300
        Me.TicItem11.StartAngle = 120
        '
        'TicItem12
        '
        Me.TicItem12.BorderColor = System.Drawing.Color.Black
        Me.TicItem12.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem12.FillStartColor = System.Drawing.Color.Black
        Me.TicItem12.Length = 8
        Me.TicItem12.Max = 10
        Me.TicItem12.NumberColor = System.Drawing.Color.White
        Me.TicItem12.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem12.NumberRadius = 0.28
        Me.TicItem12.Radius = 0.42
        Me.TicItem12.SpanAngle = 300
        Me.TicItem12.StartAngle = 120
        Me.TicItem12.Width = 3
        '
        'TicItem13
        '
        Me.TicItem13.BorderColor = System.Drawing.Color.Black
        Me.TicItem13.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem13.FillStartColor = System.Drawing.Color.Black
        Me.TicItem13.Length = 4
        Me.TicItem13.MajorTicVisible = False
        Me.TicItem13.Max = 10
        Me.TicItem13.Num = 20
        Me.TicItem13.NumberColor = System.Drawing.Color.Black
        Me.TicItem13.NumberFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TicItem13.Numerical = False
        Me.TicItem13.Radius = 0.4
        Me.TicItem13.SpanAngle = 300
        Me.TicItem13.StartAngle = 120
        Me.TicItem13.Width = 2
        '
        'Meter4
        '
        Me.Meter4.Annulars.AddRange(New ZALVAREX.Win.MeterComponent.AnnularItem() {Me.AnnularItem4, Me.AnnularItem5})
        Me.Meter4.BackFillEndColor = System.Drawing.Color.Black
        Me.Meter4.BackFillStartColor = System.Drawing.Color.Gray
        Me.Meter4.BackGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter4.BorderColor = System.Drawing.SystemColors.Control
        Me.Meter4.BorderGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter4.BorderLight = System.Drawing.Color.LightGray
        Me.Meter4.BorderMode = ZALVAREX.Win.MeterComponent.BorderMode.Sunken
        Me.Meter4.BorderShadow = System.Drawing.Color.Black
        Me.Meter4.Captions.AddRange(New ZALVAREX.Win.MeterComponent.CaptionItem() {Me.CaptionItem6})
        Me.Meter4.Hands.AddRange(New ZALVAREX.Win.MeterComponent.HandItem() {Me.HandItem8, Me.HandItem9, Me.HandItem10})
        Me.Meter4.Location = New System.Drawing.Point(20, 433)
        Me.Meter4.Name = "Meter4"
        Me.Meter4.Panels.AddRange(New ZALVAREX.Win.MeterComponent.PanelItem() {Me.PanelItem6})
        Me.Meter4.Size = New System.Drawing.Size(200, 150)
        Me.Meter4.TabIndex = 46
        Me.Meter4.Tics.AddRange(New ZALVAREX.Win.MeterComponent.TicItem() {Me.TicItem8, Me.TicItem9})
        '
        'CaptionItem6
        '
        Me.CaptionItem6.AlignMode = ZALVAREX.Win.MeterComponent.CaptionAlignMode.Custom
        Me.CaptionItem6.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem6.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem6.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem6.BorderWidth = 0
        Me.CaptionItem6.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem6.Text = "Alarm"
        Me.CaptionItem6.X = 108
        Me.CaptionItem6.Y = 16
        '
        'HandItem8
        '
        Me.HandItem8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HandItem8.DigitalColor = System.Drawing.Color.Black
        Me.HandItem8.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem8.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.HandItem8.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem8.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HandItem8.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Rectangle
        Me.HandItem8.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem8.Radius = 0.75
        Me.HandItem8.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HandItem8.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HandItem8.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem8.RotorWidth = 22
        Me.HandItem8.Shape = ZALVAREX.Win.MeterComponent.HandShape.M
        Me.HandItem8.SpanAngle = 90
        Me.HandItem8.Value = 10
        Me.HandItem8.Width = 11
        '
        'HandItem9
        '
        Me.HandItem9.BorderColor = System.Drawing.Color.Black
        Me.HandItem9.DigitalColor = System.Drawing.Color.Black
        Me.HandItem9.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem9.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem9.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem9.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Diamond
        Me.HandItem9.MarkLength = 12
        Me.HandItem9.MarkShape = ZALVAREX.Win.MeterComponent.MarkShape.Triangle1
        Me.HandItem9.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem9.Radius = 1.18
        Me.HandItem9.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem9.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.HandItem9.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem9.SpanAngle = 90
        Me.HandItem9.StartAngle = 270
        Me.HandItem9.Type = ZALVAREX.Win.MeterComponent.HandType.Mark
        Me.HandItem9.Value = 60
        Me.HandItem9.Width = 12
        '
        'HandItem10
        '
        Me.HandItem10.BorderColor = System.Drawing.Color.Black
        Me.HandItem10.DigitalColor = System.Drawing.Color.Black
        Me.HandItem10.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem10.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem10.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem10.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Diamond
        Me.HandItem10.MarkLength = 12
        Me.HandItem10.MarkShape = ZALVAREX.Win.MeterComponent.MarkShape.Ellipse
        Me.HandItem10.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem10.Radius = 1.72
        Me.HandItem10.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem10.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.HandItem10.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem10.SpanAngle = 90
        Me.HandItem10.StartAngle = 270
        Me.HandItem10.Type = ZALVAREX.Win.MeterComponent.HandType.Mark
        Me.HandItem10.Value = 59
        Me.HandItem10.Width = 12
        '
        'Meter3
        '
        Me.Meter3.Annulars.AddRange(New ZALVAREX.Win.MeterComponent.AnnularItem() {Me.AnnularItem3})
        Me.Meter3.BackFillEndColor = System.Drawing.Color.Black
        Me.Meter3.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Meter3.BackGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter3.BorderColor = System.Drawing.SystemColors.Control
        Me.Meter3.BorderGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter3.BorderLight = System.Drawing.Color.LightGray
        Me.Meter3.BorderMode = ZALVAREX.Win.MeterComponent.BorderMode.Sunken
        Me.Meter3.BorderShadow = System.Drawing.Color.Black
        Me.Meter3.Hands.AddRange(New ZALVAREX.Win.MeterComponent.HandItem() {Me.HandItem7})
        Me.Meter3.Location = New System.Drawing.Point(255, 15)
        Me.Meter3.Name = "Meter3"
        Me.Meter3.Panels.AddRange(New ZALVAREX.Win.MeterComponent.PanelItem() {Me.PanelItem5})
        Me.Meter3.Size = New System.Drawing.Size(200, 200)
        Me.Meter3.TabIndex = 45
        Me.Meter3.Tics.AddRange(New ZALVAREX.Win.MeterComponent.TicItem() {Me.TicItem6, Me.TicItem7})
        '
        'AnnularItem3
        '
        Me.AnnularItem3.BorderColor = System.Drawing.Color.Black
        Me.AnnularItem3.BorderWidth = 0
        Me.AnnularItem3.EndWidth = 8
        Me.AnnularItem3.FillEndColor = System.Drawing.Color.Red
        Me.AnnularItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnnularItem3.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.AnnularItem3.Radius = 0.74
        Me.AnnularItem3.SpanAngle = 270
        Me.AnnularItem3.StartAngle = 135
        Me.AnnularItem3.StartWidth = 8
        '
        'HandItem7
        '
        Me.HandItem7.BorderColor = System.Drawing.Color.Black
        Me.HandItem7.DigitalColor = System.Drawing.Color.Black
        Me.HandItem7.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandItem7.DigitalVisible = True
        Me.HandItem7.DigitalY = 0.33
        Me.HandItem7.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem7.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem7.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.HandItem7.Max = 1000
        Me.HandItem7.Min = -100
        Me.HandItem7.MouseControl = ZALVAREX.Win.MeterComponent.HandControl.Value
        Me.HandItem7.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem7.Radius = 0.7
        Me.HandItem7.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem7.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HandItem7.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem7.RotorWidth = 32
        Me.HandItem7.Shape = ZALVAREX.Win.MeterComponent.HandShape.J
        Me.HandItem7.SpanAngle = 297
        Me.HandItem7.StartAngle = 108
        Me.HandItem7.Width = 16
        '
        'PanelItem5
        '
        Me.PanelItem5.BackPicture = CType(resources.GetObject("PanelItem5.BackPicture"), System.Drawing.Image)
        Me.PanelItem5.BackPictureTransColor = System.Drawing.Color.White
        Me.PanelItem5.BackPictureTransparent = True
        Me.PanelItem5.BorderFillEndColor = System.Drawing.Color.Black
        Me.PanelItem5.BorderFillStartColor = System.Drawing.Color.Silver
        Me.PanelItem5.BorderInnerWidth = 4
        Me.PanelItem5.BorderOuterWidth = 7
        Me.PanelItem5.Effect = ZALVAREX.Win.MeterComponent.PanelEffect.Glass
        Me.PanelItem5.FillEndColor = System.Drawing.Color.Black
        Me.PanelItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelItem5.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.PanelItem5.Height = 200
        Me.PanelItem5.Left = 0
        Me.PanelItem5.Top = 0
        Me.PanelItem5.Width = 200
        '
        'TicItem6
        '
        Me.TicItem6.BorderColor = System.Drawing.Color.Black
        Me.TicItem6.FillEndColor = System.Drawing.Color.White
        Me.TicItem6.FillStartColor = System.Drawing.Color.Black
        Me.TicItem6.Max = 1000
        Me.TicItem6.NumberColor = System.Drawing.Color.Black
        Me.TicItem6.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem6.NumberRadius = 0.8
        Me.TicItem6.NumberRotateEnabled = True
        Me.TicItem6.Radius = 0.74
        Me.TicItem6.Shape = ZALVAREX.Win.MeterComponent.TicShape.RectangleInside
        Me.TicItem6.SpanAngle = 270
        Me.TicItem6.StartAngle = 135
        Me.TicItem6.Width = 6
        '
        'TicItem7
        '
        Me.TicItem7.BorderColor = System.Drawing.Color.Black
        Me.TicItem7.FillEndColor = System.Drawing.Color.Black
        Me.TicItem7.FillStartColor = System.Drawing.Color.White
        Me.TicItem7.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.TicItem7.Length = 6
        Me.TicItem7.MajorTicNum = 5
        Me.TicItem7.MajorTicVisible = False
        Me.TicItem7.Max = 1000
        Me.TicItem7.Num = 50
        Me.TicItem7.NumberColor = System.Drawing.Color.Black
        Me.TicItem7.NumberFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TicItem7.Numerical = False
        Me.TicItem7.Radius = 0.73
        Me.TicItem7.SpanAngle = 270
        Me.TicItem7.StartAngle = 135
        Me.TicItem7.Width = 2
        '
        'Meter2
        '
        Me.Meter2.BackFillEndColor = System.Drawing.Color.Black
        Me.Meter2.BackFillStartColor = System.Drawing.Color.Gray
        Me.Meter2.BackGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter2.BorderColor = System.Drawing.SystemColors.Control
        Me.Meter2.BorderGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Diamond
        Me.Meter2.BorderLight = System.Drawing.Color.Yellow
        Me.Meter2.BorderMode = ZALVAREX.Win.MeterComponent.BorderMode.Sunken
        Me.Meter2.BorderShadow = System.Drawing.Color.Black
        Me.Meter2.Captions.AddRange(New ZALVAREX.Win.MeterComponent.CaptionItem() {Me.CaptionItem4})
        Me.Meter2.Hands.AddRange(New ZALVAREX.Win.MeterComponent.HandItem() {Me.HandItem4, Me.HandItem5, Me.HandItem6})
        Me.Meter2.Location = New System.Drawing.Point(264, 232)
        Me.Meter2.Name = "Meter2"
        Me.Meter2.OutLineWidth = 8
        Me.Meter2.Panels.AddRange(New ZALVAREX.Win.MeterComponent.PanelItem() {Me.PanelItem4})
        Me.Meter2.Size = New System.Drawing.Size(180, 180)
        Me.Meter2.TabIndex = 44
        Me.Meter2.Tics.AddRange(New ZALVAREX.Win.MeterComponent.TicItem() {Me.TicItem4, Me.TicItem5})
        '
        'CaptionItem4
        '
        Me.CaptionItem4.AlignMode = ZALVAREX.Win.MeterComponent.CaptionAlignMode.Custom
        Me.CaptionItem4.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem4.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CaptionItem4.BackShadowWidth = 3
        Me.CaptionItem4.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CaptionItem4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem4.Height = 16
        Me.CaptionItem4.Text = "ZALVAREX"
        Me.CaptionItem4.Width = 58
        Me.CaptionItem4.X = 60
        Me.CaptionItem4.Y = 56
        '
        'HandItem4
        '
        Me.HandItem4.BorderColor = System.Drawing.Color.Black
        Me.HandItem4.DigitalColor = System.Drawing.Color.Black
        Me.HandItem4.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem4.FillEndColor = System.Drawing.Color.White
        Me.HandItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem4.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.HandItem4.Max = 12
        Me.HandItem4.MouseControl = ZALVAREX.Win.MeterComponent.HandControl.Value
        Me.HandItem4.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem4.Radius = 0.65
        Me.HandItem4.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem4.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem4.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem4.RotorWidth = 10
        Me.HandItem4.ShadowWidth = 2
        Me.HandItem4.Shape = ZALVAREX.Win.MeterComponent.HandShape.H
        Me.HandItem4.StartAngle = 270
        Me.HandItem4.Value = 1
        Me.HandItem4.Width = 2
        '
        'HandItem5
        '
        Me.HandItem5.BorderColor = System.Drawing.Color.Black
        Me.HandItem5.DigitalColor = System.Drawing.Color.Black
        Me.HandItem5.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem5.FillEndColor = System.Drawing.Color.White
        Me.HandItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem5.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.HandItem5.Max = 12
        Me.HandItem5.MouseControl = ZALVAREX.Win.MeterComponent.HandControl.Value
        Me.HandItem5.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem5.Radius = 0.53
        Me.HandItem5.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem5.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.HandItem5.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem5.RotorVisible = False
        Me.HandItem5.ShadowWidth = 2
        Me.HandItem5.Shape = ZALVAREX.Win.MeterComponent.HandShape.D
        Me.HandItem5.StartAngle = 270
        Me.HandItem5.Value = 2
        Me.HandItem5.Width = 7
        '
        'HandItem6
        '
        Me.HandItem6.BorderColor = System.Drawing.Color.Black
        Me.HandItem6.DigitalColor = System.Drawing.Color.Black
        Me.HandItem6.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem6.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HandItem6.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem6.Max = 12
        Me.HandItem6.MouseControl = ZALVAREX.Win.MeterComponent.HandControl.Value
        Me.HandItem6.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem6.Radius = 0.47
        Me.HandItem6.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem6.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.HandItem6.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem6.RotorVisible = False
        Me.HandItem6.RotorWidth = 13
        Me.HandItem6.ShadowWidth = 2
        Me.HandItem6.Shape = ZALVAREX.Win.MeterComponent.HandShape.C
        Me.HandItem6.StartAngle = 270
        Me.HandItem6.Value = 6
        Me.HandItem6.Width = 12
        '
        'PanelItem4
        '
        Me.PanelItem4.BackPictureTransColor = System.Drawing.Color.Blue
        Me.PanelItem4.BorderFillEndColor = System.Drawing.Color.Yellow
        Me.PanelItem4.BorderFillStartColor = System.Drawing.Color.Black
        Me.PanelItem4.BorderGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Diamond
        Me.PanelItem4.BorderInnerWidth = 10
        Me.PanelItem4.BorderShape = ZALVAREX.Win.MeterComponent.BorderShape.Round
        Me.PanelItem4.Effect = ZALVAREX.Win.MeterComponent.PanelEffect.Glass
        Me.PanelItem4.FillEndColor = System.Drawing.Color.Silver
        Me.PanelItem4.FillStartColor = System.Drawing.Color.White
        Me.PanelItem4.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.PanelItem4.Height = 180
        Me.PanelItem4.Left = 0
        Me.PanelItem4.Top = 0
        Me.PanelItem4.Width = 180
        '
        'TicItem4
        '
        Me.TicItem4.BorderColor = System.Drawing.Color.Black
        Me.TicItem4.FillEndColor = System.Drawing.Color.White
        Me.TicItem4.FillStartColor = System.Drawing.Color.Black
        Me.TicItem4.Length = 13
        Me.TicItem4.Max = 12
        Me.TicItem4.Num = 4
        Me.TicItem4.NumberColor = System.Drawing.Color.Black
        Me.TicItem4.NumberFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem4.NumberRadius = 0.76
        Me.TicItem4.Radius = 0.69
        Me.TicItem4.StartAngle = 270
        Me.TicItem4.Width = 6
        '
        'TicItem5
        '
        Me.TicItem5.BorderColor = System.Drawing.Color.Black
        Me.TicItem5.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem5.FillStartColor = System.Drawing.Color.Black
        Me.TicItem5.Length = 8
        Me.TicItem5.MajorTicNum = 3
        Me.TicItem5.MajorTicVisible = False
        Me.TicItem5.Max = 12
        Me.TicItem5.Num = 12
        Me.TicItem5.NumberColor = System.Drawing.Color.Black
        Me.TicItem5.NumberFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TicItem5.Numerical = False
        Me.TicItem5.Radius = 0.69
        Me.TicItem5.StartAngle = 270
        '
        'Meter1
        '
        Me.Meter1.Annulars.AddRange(New ZALVAREX.Win.MeterComponent.AnnularItem() {Me.AnnularItem1, Me.AnnularItem2})
        Me.Meter1.BackFillEndColor = System.Drawing.Color.Black
        Me.Meter1.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Meter1.BackGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter1.BorderColor = System.Drawing.SystemColors.Control
        Me.Meter1.BorderGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.Meter1.BorderLight = System.Drawing.Color.LightGray
        Me.Meter1.BorderMode = ZALVAREX.Win.MeterComponent.BorderMode.Sunken
        Me.Meter1.BorderShadow = System.Drawing.Color.Black
        Me.Meter1.Captions.AddRange(New ZALVAREX.Win.MeterComponent.CaptionItem() {Me.CaptionItem1, Me.CaptionItem2, Me.CaptionItem3, Me.CaptionItem5})
        Me.Meter1.Hands.AddRange(New ZALVAREX.Win.MeterComponent.HandItem() {Me.HandItem3, Me.HandItem1, Me.HandItem2})
        Me.Meter1.Location = New System.Drawing.Point(20, 15)
        Me.Meter1.Name = "Meter1"
        Me.Meter1.Panels.AddRange(New ZALVAREX.Win.MeterComponent.PanelItem() {Me.PanelItem1, Me.PanelItem2, Me.PanelItem3})
        Me.Meter1.Size = New System.Drawing.Size(200, 200)
        Me.Meter1.TabIndex = 43
        Me.Meter1.Tics.AddRange(New ZALVAREX.Win.MeterComponent.TicItem() {Me.TicItem1, Me.TicItem2, Me.TicItem3})
        '
        'AnnularItem1
        '
        Me.AnnularItem1.BorderColor = System.Drawing.Color.Black
        Me.AnnularItem1.BorderWidth = 0
        Me.AnnularItem1.EndWidth = 2
        Me.AnnularItem1.FillEndColor = System.Drawing.Color.Red
        Me.AnnularItem1.FillStartColor = System.Drawing.Color.White
        Me.AnnularItem1.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.AnnularItem1.Radius = 0.89
        Me.AnnularItem1.SpanAngle = 330
        Me.AnnularItem1.StartWidth = 2
        '
        'AnnularItem2
        '
        Me.AnnularItem2.BorderColor = System.Drawing.Color.Black
        Me.AnnularItem2.BorderWidth = 0
        Me.AnnularItem2.EndWidth = 2
        Me.AnnularItem2.FillEndColor = System.Drawing.Color.Red
        Me.AnnularItem2.FillStartColor = System.Drawing.Color.White
        Me.AnnularItem2.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.AnnularItem2.Radius = 0.83
        Me.AnnularItem2.SpanAngle = 330
        Me.AnnularItem2.StartWidth = 2
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.MeterComponent.CaptionAlignMode.Custom
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.BorderWidth = 0
        Me.CaptionItem1.Color = System.Drawing.Color.Black
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Text = "X10"
        Me.CaptionItem1.X = 28
        Me.CaptionItem1.Y = 78
        '
        'CaptionItem2
        '
        Me.CaptionItem2.AlignMode = ZALVAREX.Win.MeterComponent.CaptionAlignMode.Custom
        Me.CaptionItem2.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem2.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem2.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem2.BorderWidth = 0
        Me.CaptionItem2.Color = System.Drawing.Color.Black
        Me.CaptionItem2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem2.Text = "X100"
        Me.CaptionItem2.X = 92
        Me.CaptionItem2.Y = 78
        '
        'CaptionItem3
        '
        Me.CaptionItem3.AlignMode = ZALVAREX.Win.MeterComponent.CaptionAlignMode.Custom
        Me.CaptionItem3.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem3.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem3.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem3.BorderWidth = 0
        Me.CaptionItem3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem3.Height = 18
        Me.CaptionItem3.Text = "RPM X 1000"
        Me.CaptionItem3.Width = 81
        Me.CaptionItem3.X = 62
        Me.CaptionItem3.Y = 121
        '
        'CaptionItem5
        '
        Me.CaptionItem5.AlignMode = ZALVAREX.Win.MeterComponent.CaptionAlignMode.Custom
        Me.CaptionItem5.BackFillEndColor = System.Drawing.Color.Gray
        Me.CaptionItem5.BackFillStartColor = System.Drawing.Color.LightGray
        Me.CaptionItem5.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CaptionItem5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CaptionItem5.Height = 17
        Me.CaptionItem5.Text = "digital"
        Me.CaptionItem5.Width = 59
        Me.CaptionItem5.X = 73
        Me.CaptionItem5.Y = 143
        '
        'HandItem3
        '
        Me.HandItem3.BorderColor = System.Drawing.Color.Black
        Me.HandItem3.DigitalColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem3.DigitalFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandItem3.DigitalFormat = "##0"
        Me.HandItem3.DigitalVisible = True
        Me.HandItem3.DigitalX = 0.52
        Me.HandItem3.DigitalY = 0.77
        Me.HandItem3.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.HandItem3.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HandItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem3.Max = 150000
        Me.HandItem3.Min = -30000
        Me.HandItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem3.Radius = 0.67
        Me.HandItem3.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem3.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HandItem3.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem3.ShadowWidth = 3
        Me.HandItem3.SpanAngle = 330
        Me.HandItem3.StartAngle = 330
        Me.HandItem3.Width = 16
        '
        'HandItem1
        '
        Me.HandItem1.BorderColor = System.Drawing.Color.Black
        Me.HandItem1.DigitalColor = System.Drawing.Color.Black
        Me.HandItem1.DigitalFont = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandItem1.DigitalY = 0.34
        Me.HandItem1.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.HandItem1.FillEndColor = System.Drawing.Color.White
        Me.HandItem1.FillStartColor = System.Drawing.Color.Red
        Me.HandItem1.PanelID = 1
        Me.HandItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem1.Radius = 0.48
        Me.HandItem1.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem1.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HandItem1.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem1.RotorVisible = False
        Me.HandItem1.Shape = ZALVAREX.Win.MeterComponent.HandShape.G
        Me.HandItem1.Value = 10
        Me.HandItem1.Width = 7
        '
        'HandItem2
        '
        Me.HandItem2.BorderColor = System.Drawing.Color.Black
        Me.HandItem2.DigitalColor = System.Drawing.Color.Black
        Me.HandItem2.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.HandItem2.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.HandItem2.FillEndColor = System.Drawing.Color.White
        Me.HandItem2.FillStartColor = System.Drawing.Color.Red
        Me.HandItem2.Max = 1000
        Me.HandItem2.PanelID = 2
        Me.HandItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.HandItem2.Radius = 0.48
        Me.HandItem2.RotorFillEndColor = System.Drawing.Color.Black
        Me.HandItem2.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.HandItem2.RotorPictureTransColor = System.Drawing.Color.Blue
        Me.HandItem2.RotorVisible = False
        Me.HandItem2.Shape = ZALVAREX.Win.MeterComponent.HandShape.G
        Me.HandItem2.Value = 200
        Me.HandItem2.Width = 7
        '
        'PanelItem1
        '
        Me.PanelItem1.BackPictureTransColor = System.Drawing.Color.Blue
        Me.PanelItem1.BorderFillEndColor = System.Drawing.Color.Gray
        Me.PanelItem1.BorderFillStartColor = System.Drawing.Color.Black
        Me.PanelItem1.BorderGradientMode = ZALVAREX.Win.MeterComponent.FillMode.Diamond
        Me.PanelItem1.BorderInnerWidth = 4
        Me.PanelItem1.FillEndColor = System.Drawing.Color.Black
        Me.PanelItem1.FillStartColor = System.Drawing.Color.Silver
        Me.PanelItem1.Height = 198
        Me.PanelItem1.Left = 0
        Me.PanelItem1.Top = 0
        Me.PanelItem1.Width = 198
        '
        'PanelItem2
        '
        Me.PanelItem2.BackPictureTransColor = System.Drawing.Color.Blue
        Me.PanelItem2.BorderFillEndColor = System.Drawing.Color.Black
        Me.PanelItem2.BorderFillStartColor = System.Drawing.Color.Silver
        Me.PanelItem2.BorderInnerWidth = 1
        Me.PanelItem2.BorderOuterWidth = 2
        Me.PanelItem2.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelItem2.FillStartColor = System.Drawing.Color.White
        Me.PanelItem2.Height = 64
        Me.PanelItem2.Left = 35
        Me.PanelItem2.Top = 48
        Me.PanelItem2.Width = 64
        '
        'PanelItem3
        '
        Me.PanelItem3.BackPictureTransColor = System.Drawing.Color.Blue
        Me.PanelItem3.BorderFillEndColor = System.Drawing.Color.Black
        Me.PanelItem3.BorderFillStartColor = System.Drawing.Color.Silver
        Me.PanelItem3.BorderInnerWidth = 1
        Me.PanelItem3.BorderOuterWidth = 2
        Me.PanelItem3.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelItem3.FillStartColor = System.Drawing.Color.White
        Me.PanelItem3.Height = 64
        Me.PanelItem3.Left = 100
        Me.PanelItem3.Top = 48
        Me.PanelItem3.Width = 64
        '
        'TicItem1
        '
        Me.TicItem1.BorderColor = System.Drawing.Color.Black
        Me.TicItem1.BorderWidth = 0
        Me.TicItem1.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.TicItem1.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem1.FillStartColor = System.Drawing.Color.White
        Me.TicItem1.GradientMode = ZALVAREX.Win.MeterComponent.FillMode.Horizontal
        Me.TicItem1.Length = 6
        Me.TicItem1.Max = 150
        Me.TicItem1.Min = -30
        Me.TicItem1.Num = 18
        Me.TicItem1.NumberColor = System.Drawing.Color.White
        Me.TicItem1.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem1.NumberRadius = 0.73
        Me.TicItem1.Radius = 0.88
        Me.TicItem1.SpanAngle = 330
        Me.TicItem1.StartAngle = 330
        Me.TicItem1.Width = 2
        '
        'TicItem2
        '
        Me.TicItem2.BorderColor = System.Drawing.Color.Black
        Me.TicItem2.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.TicItem2.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem2.FillStartColor = System.Drawing.Color.Gray
        Me.TicItem2.Length = 5
        Me.TicItem2.Max = 10
        Me.TicItem2.NumberColor = System.Drawing.Color.Black
        Me.TicItem2.NumberFont = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem2.NumberRadius = 0.8
        Me.TicItem2.PanelID = 1
        Me.TicItem2.Radius = 0.67
        Me.TicItem2.Width = 2
        '
        'TicItem3
        '
        Me.TicItem3.BorderColor = System.Drawing.Color.Black
        Me.TicItem3.Direction = ZALVAREX.Win.MeterComponent.MeterDirection.CounterClockwise
        Me.TicItem3.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem3.FillStartColor = System.Drawing.Color.Black
        Me.TicItem3.Length = 5
        Me.TicItem3.Max = 10
        Me.TicItem3.NumberColor = System.Drawing.Color.Black
        Me.TicItem3.NumberFont = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem3.NumberRadius = 0.8
        Me.TicItem3.PanelID = 2
        Me.TicItem3.Radius = 0.67
        Me.TicItem3.Width = 2
        '
        'lblHandType
        '
        Me.lblHandType.AutoSize = True
        Me.lblHandType.Location = New System.Drawing.Point(491, 435)
        Me.lblHandType.Name = "lblHandType"
        Me.lblHandType.Size = New System.Drawing.Size(66, 15)
        Me.lblHandType.TabIndex = 136
        Me.lblHandType.Text = "HandType:"
        '
        'lblMarkShape
        '
        Me.lblMarkShape.AutoSize = True
        Me.lblMarkShape.Location = New System.Drawing.Point(491, 535)
        Me.lblMarkShape.Name = "lblMarkShape"
        Me.lblMarkShape.Size = New System.Drawing.Size(72, 15)
        Me.lblMarkShape.TabIndex = 137
        Me.lblMarkShape.Text = "MarkShape:"
        '
        'lblHandShape
        '
        Me.lblHandShape.AutoSize = True
        Me.lblHandShape.Location = New System.Drawing.Point(491, 484)
        Me.lblHandShape.Name = "lblHandShape"
        Me.lblHandShape.Size = New System.Drawing.Size(76, 15)
        Me.lblHandShape.TabIndex = 139
        Me.lblHandShape.Text = "HandShape:"
        '
        'cmbHandShape
        '
        Me.cmbHandShape.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHandShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHandShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandShape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHandShape.Items.AddRange(New Object() {"0-A", "1-B", "2-C", "3-D", "4-E", "5-F", "6-G", "7-H", "8-I", "9-J", "10-K", "11-L", "12-M", "13-N"})
        Me.cmbHandShape.Location = New System.Drawing.Point(494, 502)
        Me.cmbHandShape.Name = "cmbHandShape"
        Me.cmbHandShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHandShape.Size = New System.Drawing.Size(74, 23)
        Me.cmbHandShape.TabIndex = 138
        '
        'chkGlassEffect
        '
        Me.chkGlassEffect.AutoSize = True
        Me.chkGlassEffect.Checked = True
        Me.chkGlassEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGlassEffect.Location = New System.Drawing.Point(478, 304)
        Me.chkGlassEffect.Name = "chkGlassEffect"
        Me.chkGlassEffect.Size = New System.Drawing.Size(92, 19)
        Me.chkGlassEffect.TabIndex = 140
        Me.chkGlassEffect.Text = "Glass Effect"
        Me.chkGlassEffect.UseVisualStyleBackColor = True
        '
        'lblLogoPicture
        '
        Me.lblLogoPicture.AutoSize = True
        Me.lblLogoPicture.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogoPicture.Location = New System.Drawing.Point(474, 105)
        Me.lblLogoPicture.Name = "lblLogoPicture"
        Me.lblLogoPicture.Size = New System.Drawing.Size(129, 22)
        Me.lblLogoPicture.TabIndex = 141
        Me.lblLogoPicture.Text = "Logo Picture"
        '
        'chkHighSpeedDemo
        '
        Me.chkHighSpeedDemo.AutoSize = True
        Me.chkHighSpeedDemo.Location = New System.Drawing.Point(478, 329)
        Me.chkHighSpeedDemo.Name = "chkHighSpeedDemo"
        Me.chkHighSpeedDemo.Size = New System.Drawing.Size(128, 19)
        Me.chkHighSpeedDemo.TabIndex = 142
        Me.chkHighSpeedDemo.Text = "High Speed Demo"
        Me.chkHighSpeedDemo.UseVisualStyleBackColor = True
        '
        'ctlMeterDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkHighSpeedDemo)
        Me.Controls.Add(Me.lblLogoPicture)
        Me.Controls.Add(Me.chkGlassEffect)
        Me.Controls.Add(Me.lblHandShape)
        Me.Controls.Add(Me.cmbHandShape)
        Me.Controls.Add(Me.lblMarkShape)
        Me.Controls.Add(Me.lblHandType)
        Me.Controls.Add(Me.cmbHandMarkShape)
        Me.Controls.Add(Me.cmbHandType)
        Me.Controls.Add(Me.Meter6)
        Me.Controls.Add(Me.Meter5)
        Me.Controls.Add(Me.Meter4)
        Me.Controls.Add(Me.Meter3)
        Me.Controls.Add(Me.Meter2)
        Me.Controls.Add(Me.Meter1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlMeterDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Meter1 As ZALVAREX.Win.MeterComponent.Meter
    Friend WithEvents PanelItem1 As ZALVAREX.Win.MeterComponent.PanelItem
    Friend WithEvents AnnularItem1 As ZALVAREX.Win.MeterComponent.AnnularItem
    Friend WithEvents AnnularItem2 As ZALVAREX.Win.MeterComponent.AnnularItem
    Friend WithEvents TicItem1 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents PanelItem2 As ZALVAREX.Win.MeterComponent.PanelItem
    Friend WithEvents PanelItem3 As ZALVAREX.Win.MeterComponent.PanelItem
    Friend WithEvents TicItem2 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents TicItem3 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents HandItem1 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents HandItem2 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents HandItem3 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.MeterComponent.CaptionItem
    Friend WithEvents CaptionItem2 As ZALVAREX.Win.MeterComponent.CaptionItem
    Friend WithEvents CaptionItem3 As ZALVAREX.Win.MeterComponent.CaptionItem
    Friend WithEvents Meter2 As ZALVAREX.Win.MeterComponent.Meter
    Friend WithEvents PanelItem4 As ZALVAREX.Win.MeterComponent.PanelItem
    Friend WithEvents TicItem4 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents TicItem5 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents HandItem4 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents HandItem5 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents HandItem6 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents CaptionItem4 As ZALVAREX.Win.MeterComponent.CaptionItem
    Friend WithEvents Meter3 As ZALVAREX.Win.MeterComponent.Meter
    Friend WithEvents CaptionItem5 As ZALVAREX.Win.MeterComponent.CaptionItem
    Friend WithEvents PanelItem5 As ZALVAREX.Win.MeterComponent.PanelItem
    Friend WithEvents AnnularItem3 As ZALVAREX.Win.MeterComponent.AnnularItem
    Friend WithEvents TicItem6 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents TicItem7 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents HandItem7 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents Meter4 As ZALVAREX.Win.MeterComponent.Meter
    Friend WithEvents AnnularItem4 As ZALVAREX.Win.MeterComponent.AnnularItem
    Friend WithEvents PanelItem6 As ZALVAREX.Win.MeterComponent.PanelItem
    Friend WithEvents HandItem8 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents TicItem8 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents TicItem9 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents HandItem9 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents AnnularItem5 As ZALVAREX.Win.MeterComponent.AnnularItem
    Friend WithEvents HandItem10 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents CaptionItem6 As ZALVAREX.Win.MeterComponent.CaptionItem
    Friend WithEvents Meter5 As ZALVAREX.Win.MeterComponent.Meter
    Friend WithEvents PanelItem7 As ZALVAREX.Win.MeterComponent.PanelItem
    Friend WithEvents TicItem10 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents TicItem11 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents HandItem11 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents TicItem12 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents TicItem13 As ZALVAREX.Win.MeterComponent.TicItem
    Friend WithEvents AnnularItem6 As ZALVAREX.Win.MeterComponent.AnnularItem
    Friend WithEvents HandItem12 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents HandItem13 As ZALVAREX.Win.MeterComponent.HandItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Meter6 As ZALVAREX.Win.MeterComponent.Meter
    Friend WithEvents HandItem14 As ZALVAREX.Win.MeterComponent.HandItem
    Public WithEvents cmbHandType As System.Windows.Forms.ComboBox
    Public WithEvents cmbHandMarkShape As System.Windows.Forms.ComboBox
    Friend WithEvents lblHandType As System.Windows.Forms.Label
    Friend WithEvents lblMarkShape As System.Windows.Forms.Label
    Friend WithEvents lblHandShape As System.Windows.Forms.Label
    Public WithEvents cmbHandShape As System.Windows.Forms.ComboBox
    Friend WithEvents chkGlassEffect As System.Windows.Forms.CheckBox
    Friend WithEvents lblLogoPicture As System.Windows.Forms.Label
    Friend WithEvents chkHighSpeedDemo As System.Windows.Forms.CheckBox

End Class
