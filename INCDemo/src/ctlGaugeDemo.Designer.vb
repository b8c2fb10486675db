<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlGaugeDemo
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
        Me.Gauge3 = New ZALVAREX.Win.GaugeComponent.Gauge
        Me.BandItem7 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.BandItem8 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.BandItem9 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.CaptionItem4 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.CaptionItem5 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.CaptionItem6 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.PanelItem4 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PanelItem5 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PanelItem6 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PointerItem3 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.PointerItem4 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.PointerItem5 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.TicItem7 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem8 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem9 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem10 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem11 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem12 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.Gauge1 = New ZALVAREX.Win.GaugeComponent.Gauge
        Me.BandItem1 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.CaptionItem1 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.CaptionItem2 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.PanelItem1 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PanelItem2 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PointerItem6 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.TicItem1 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem2 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem3 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem4 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.Gauge6 = New ZALVAREX.Win.GaugeComponent.Gauge
        Me.BandItem12 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.CaptionItem13 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.PanelItem10 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PointerItem13 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.TicItem16 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem17 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.Gauge2 = New ZALVAREX.Win.GaugeComponent.Gauge
        Me.BandItem3 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.BandItem4 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.BandItem5 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.BandItem6 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.CaptionItem3 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.PanelItem3 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PointerItem1 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.PointerItem2 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.TicItem5 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem6 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.Gauge5 = New ZALVAREX.Win.GaugeComponent.Gauge
        Me.BandItem2 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.BandItem11 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.CaptionItem8 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.CaptionItem9 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.CaptionItem10 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.CaptionItem11 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.CaptionItem12 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.PanelItem8 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PanelItem9 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PointerItem8 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.PointerItem9 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.PointerItem10 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.PointerItem11 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.PointerItem12 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.TicItem15 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.Gauge4 = New ZALVAREX.Win.GaugeComponent.Gauge
        Me.BandItem10 = New ZALVAREX.Win.GaugeComponent.BandItem(Me.components)
        Me.CaptionItem7 = New ZALVAREX.Win.GaugeComponent.CaptionItem(Me.components)
        Me.PanelItem7 = New ZALVAREX.Win.GaugeComponent.PanelItem(Me.components)
        Me.PointerItem7 = New ZALVAREX.Win.GaugeComponent.PointerItem(Me.components)
        Me.TicItem13 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.TicItem14 = New ZALVAREX.Win.GaugeComponent.TicItem(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Gauge7 = New ZALVAREX.Win.GaugeComponent.Gauge
        Me.chkHighSpeedDemo = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Gauge3
        '
        Me.Gauge3.BackFillEndColor = System.Drawing.Color.Black
        Me.Gauge3.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gauge3.BackGradientMode = ZALVAREX.Win.GaugeComponent.BackFillMode.GradientMode_Downward
        Me.Gauge3.Bands.AddRange(New ZALVAREX.Win.GaugeComponent.BandItem() {Me.BandItem7, Me.BandItem8, Me.BandItem9})
        Me.Gauge3.BorderColor = System.Drawing.Color.Gray
        Me.Gauge3.BorderLight = System.Drawing.Color.Silver
        Me.Gauge3.BorderShadow = System.Drawing.Color.Black
        Me.Gauge3.Captions.AddRange(New ZALVAREX.Win.GaugeComponent.CaptionItem() {Me.CaptionItem4, Me.CaptionItem5, Me.CaptionItem6})
        Me.Gauge3.Effect = ZALVAREX.Win.GaugeComponent.EffectType.Effect_Bar
        Me.Gauge3.InLineWidth = 5
        Me.Gauge3.Location = New System.Drawing.Point(400, 57)
        Me.Gauge3.Name = "Gauge3"
        Me.Gauge3.OutLineWidth = 6
        Me.Gauge3.Panels.AddRange(New ZALVAREX.Win.GaugeComponent.PanelItem() {Me.PanelItem4, Me.PanelItem5, Me.PanelItem6})
        Me.Gauge3.Pointers.AddRange(New ZALVAREX.Win.GaugeComponent.PointerItem() {Me.PointerItem3, Me.PointerItem4, Me.PointerItem5})
        Me.Gauge3.Size = New System.Drawing.Size(167, 163)
        Me.Gauge3.TabIndex = 36
        Me.Gauge3.Tics.AddRange(New ZALVAREX.Win.GaugeComponent.TicItem() {Me.TicItem7, Me.TicItem8, Me.TicItem9, Me.TicItem10, Me.TicItem11, Me.TicItem12})
        '
        'BandItem7
        '
        Me.BandItem7.BorderColor = System.Drawing.Color.Black
        Me.BandItem7.BorderWidth = 0
        Me.BandItem7.FillEndColor = System.Drawing.Color.Black
        Me.BandItem7.FillStartColor = System.Drawing.Color.Red
        Me.BandItem7.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem7.Inner = 0.38
        Me.BandItem7.Outer = 0.39
        Me.BandItem7.PictureTransColor = System.Drawing.Color.Blue
        Me.BandItem7.StopValue = 100
        '
        'BandItem8
        '
        Me.BandItem8.BorderColor = System.Drawing.Color.Black
        Me.BandItem8.BorderWidth = 0
        Me.BandItem8.FillEndColor = System.Drawing.Color.Black
        Me.BandItem8.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem8.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem8.Inner = 0.67
        Me.BandItem8.Outer = 0.68
        Me.BandItem8.PanelID = 1
        Me.BandItem8.PictureTransColor = System.Drawing.Color.Blue
        '
        'BandItem9
        '
        Me.BandItem9.BorderColor = System.Drawing.Color.Black
        Me.BandItem9.BorderWidth = 0
        Me.BandItem9.FillEndColor = System.Drawing.Color.Black
        Me.BandItem9.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BandItem9.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem9.Inner = 0.67
        Me.BandItem9.Outer = 0.68
        Me.BandItem9.PanelID = 2
        Me.BandItem9.PictureTransColor = System.Drawing.Color.Blue
        '
        'CaptionItem4
        '
        Me.CaptionItem4.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem4.BackFillEndColor = System.Drawing.Color.Gray
        Me.CaptionItem4.BackFillStartColor = System.Drawing.Color.LightGray
        Me.CaptionItem4.BackShadowWidth = 2
        Me.CaptionItem4.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem4.Color = System.Drawing.Color.Black
        Me.CaptionItem4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem4.Height = 16
        Me.CaptionItem4.Text = "Temp1"
        Me.CaptionItem4.Width = 44
        Me.CaptionItem4.X = 20
        Me.CaptionItem4.Y = 13
        '
        'CaptionItem5
        '
        Me.CaptionItem5.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem5.BackFillEndColor = System.Drawing.Color.Gray
        Me.CaptionItem5.BackFillStartColor = System.Drawing.Color.LightGray
        Me.CaptionItem5.BackShadowWidth = 2
        Me.CaptionItem5.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem5.Color = System.Drawing.Color.Black
        Me.CaptionItem5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem5.Height = 16
        Me.CaptionItem5.Text = "Volt1"
        Me.CaptionItem5.Width = 42
        Me.CaptionItem5.X = 106
        Me.CaptionItem5.Y = 13
        '
        'CaptionItem6
        '
        Me.CaptionItem6.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem6.BackFillEndColor = System.Drawing.Color.Gray
        Me.CaptionItem6.BackFillStartColor = System.Drawing.Color.LightGray
        Me.CaptionItem6.BackShadowWidth = 2
        Me.CaptionItem6.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem6.Color = System.Drawing.Color.Black
        Me.CaptionItem6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem6.Height = 16
        Me.CaptionItem6.Text = "Volt2"
        Me.CaptionItem6.Width = 44
        Me.CaptionItem6.X = 106
        Me.CaptionItem6.Y = 84
        '
        'PanelItem4
        '
        Me.PanelItem4.Direction = ZALVAREX.Win.GaugeComponent.DirectionType.DirectionType_Increasing
        Me.PanelItem4.Max = 100
        Me.PanelItem4.Orientation = ZALVAREX.Win.GaugeComponent.OrientationType.OrientationType_Vertical
        Me.PanelItem4.StartPos = 0.22
        Me.PanelItem4.StopPos = 0.88
        '
        'PanelItem5
        '
        Me.PanelItem5.Direction = ZALVAREX.Win.GaugeComponent.DirectionType.DirectionType_Increasing
        Me.PanelItem5.Orientation = ZALVAREX.Win.GaugeComponent.OrientationType.OrientationType_Vertical
        Me.PanelItem5.StartPos = 0.22
        Me.PanelItem5.StopPos = 0.48
        '
        'PanelItem6
        '
        Me.PanelItem6.Direction = ZALVAREX.Win.GaugeComponent.DirectionType.DirectionType_Increasing
        Me.PanelItem6.Orientation = ZALVAREX.Win.GaugeComponent.OrientationType.OrientationType_Vertical
        Me.PanelItem6.StartPos = 0.65
        '
        'PointerItem3
        '
        Me.PointerItem3.BorderColor = System.Drawing.Color.Black
        Me.PointerItem3.DigitalColor = System.Drawing.Color.Black
        Me.PointerItem3.DigitalFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointerItem3.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem3.DigitalX = 0.47
        Me.PointerItem3.DigitalY = 0.51
        Me.PointerItem3.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PointerItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PointerItem3.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.PointerItem3.Inner = 0.24
        Me.PointerItem3.Outer = 0.37
        Me.PointerItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem3.Value = 20
        Me.PointerItem3.Width = 2
        '
        'PointerItem4
        '
        Me.PointerItem4.BorderColor = System.Drawing.Color.Black
        Me.PointerItem4.DigitalColor = System.Drawing.Color.Black
        Me.PointerItem4.DigitalFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointerItem4.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem4.DigitalX = 0.57
        Me.PointerItem4.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PointerItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PointerItem4.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.PointerItem4.Inner = 0.67
        Me.PointerItem4.MouseControl = ZALVAREX.Win.GaugeComponent.PointerMouseControlType.MouseControl_Step
        Me.PointerItem4.Outer = 0.62
        Me.PointerItem4.PanelID = 1
        Me.PointerItem4.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem4.Shape = ZALVAREX.Win.GaugeComponent.PointerShapeType.PointerShape_Triangle
        Me.PointerItem4.Value = 5
        Me.PointerItem4.Width = 8
        '
        'PointerItem5
        '
        Me.PointerItem5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem5.DigitalColor = System.Drawing.Color.Black
        Me.PointerItem5.DigitalFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointerItem5.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem5.DigitalX = 0.57
        Me.PointerItem5.FillEndColor = System.Drawing.Color.Black
        Me.PointerItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PointerItem5.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.PointerItem5.Inner = 0.67
        Me.PointerItem5.MouseControl = ZALVAREX.Win.GaugeComponent.PointerMouseControlType.MouseControl_Step
        Me.PointerItem5.Outer = 0.62
        Me.PointerItem5.PanelID = 2
        Me.PointerItem5.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem5.Shape = ZALVAREX.Win.GaugeComponent.PointerShapeType.PointerShape_Triangle
        Me.PointerItem5.Value = 4
        Me.PointerItem5.Width = 8
        '
        'TicItem7
        '
        Me.TicItem7.BorderColor = System.Drawing.Color.Black
        Me.TicItem7.BorderWidth = 0
        Me.TicItem7.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem7.FillStartColor = System.Drawing.Color.Red
        Me.TicItem7.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem7.Inner = 0.24
        Me.TicItem7.MaxNumber = 100
        Me.TicItem7.Num = 5
        Me.TicItem7.NumberColor = System.Drawing.Color.Black
        Me.TicItem7.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem7.NumberPosition = 0.19
        Me.TicItem7.Outer = 0.37
        Me.TicItem7.StopValue = 100
        Me.TicItem7.Width = 1
        '
        'TicItem8
        '
        Me.TicItem8.BorderColor = System.Drawing.Color.Black
        Me.TicItem8.BorderWidth = 0
        Me.TicItem8.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem8.FillStartColor = System.Drawing.Color.Red
        Me.TicItem8.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem8.Inner = 0.28
        Me.TicItem8.MajorTicNum = 4
        Me.TicItem8.MajorTicVisible = False
        Me.TicItem8.MaxNumber = 100
        Me.TicItem8.Num = 20
        Me.TicItem8.NumberColor = System.Drawing.Color.Black
        Me.TicItem8.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem8.Numerical = False
        Me.TicItem8.Outer = 0.33
        Me.TicItem8.StopValue = 100
        Me.TicItem8.Width = 1
        '
        'TicItem9
        '
        Me.TicItem9.BorderColor = System.Drawing.Color.Black
        Me.TicItem9.BorderWidth = 0
        Me.TicItem9.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem9.FillStartColor = System.Drawing.Color.Blue
        Me.TicItem9.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem9.Inner = 0.68
        Me.TicItem9.Num = 2
        Me.TicItem9.NumberColor = System.Drawing.Color.Black
        Me.TicItem9.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem9.NumberPosition = 0.87
        Me.TicItem9.Outer = 0.81
        Me.TicItem9.PanelID = 1
        Me.TicItem9.Width = 1
        '
        'TicItem10
        '
        Me.TicItem10.BorderColor = System.Drawing.Color.Black
        Me.TicItem10.BorderWidth = 0
        Me.TicItem10.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem10.FillStartColor = System.Drawing.Color.Blue
        Me.TicItem10.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem10.Inner = 0.72
        Me.TicItem10.MajorTicNum = 5
        Me.TicItem10.MajorTicVisible = False
        Me.TicItem10.NumberColor = System.Drawing.Color.Black
        Me.TicItem10.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem10.Numerical = False
        Me.TicItem10.Outer = 0.76
        Me.TicItem10.PanelID = 1
        Me.TicItem10.Width = 1
        '
        'TicItem11
        '
        Me.TicItem11.BorderColor = System.Drawing.Color.Black
        Me.TicItem11.BorderWidth = 0
        Me.TicItem11.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem11.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TicItem11.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem11.Inner = 0.68
        Me.TicItem11.Num = 2
        Me.TicItem11.NumberColor = System.Drawing.Color.Black
        Me.TicItem11.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem11.NumberPosition = 0.87
        Me.TicItem11.Outer = 0.81
        Me.TicItem11.PanelID = 2
        Me.TicItem11.Width = 1
        '
        'TicItem12
        '
        Me.TicItem12.BorderColor = System.Drawing.Color.Black
        Me.TicItem12.BorderWidth = 0
        Me.TicItem12.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem12.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TicItem12.Inner = 0.72
        Me.TicItem12.NumberColor = System.Drawing.Color.Black
        Me.TicItem12.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem12.Numerical = False
        Me.TicItem12.Outer = 0.76
        Me.TicItem12.PanelID = 2
        Me.TicItem12.Width = 1
        '
        'Gauge1
        '
        Me.Gauge1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Gauge1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Gauge1.BackGradientMode = ZALVAREX.Win.GaugeComponent.BackFillMode.GradientMode_FORWARD_DIAGONAL
        Me.Gauge1.Bands.AddRange(New ZALVAREX.Win.GaugeComponent.BandItem() {Me.BandItem1})
        Me.Gauge1.BorderColor = System.Drawing.Color.DarkGray
        Me.Gauge1.BorderGradientMode = ZALVAREX.Win.GaugeComponent.BorderFillMode.GradientMode_FORWARD_DIAGONAL
        Me.Gauge1.BorderLight = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Gauge1.BorderShadow = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Gauge1.BorderShape = ZALVAREX.Win.GaugeComponent.BorderShapeType.BorderShape_R_RECTANGLE
        Me.Gauge1.Captions.AddRange(New ZALVAREX.Win.GaugeComponent.CaptionItem() {Me.CaptionItem1, Me.CaptionItem2})
        Me.Gauge1.InLineWidth = 4
        Me.Gauge1.Location = New System.Drawing.Point(56, 57)
        Me.Gauge1.Name = "Gauge1"
        Me.Gauge1.OutLineStyle = ZALVAREX.Win.GaugeComponent.OutLineStyleType.OutLineStyle_SHADOW
        Me.Gauge1.OutLineWidth = 3
        Me.Gauge1.Panels.AddRange(New ZALVAREX.Win.GaugeComponent.PanelItem() {Me.PanelItem1, Me.PanelItem2})
        Me.Gauge1.Pointers.AddRange(New ZALVAREX.Win.GaugeComponent.PointerItem() {Me.PointerItem6})
        Me.Gauge1.Size = New System.Drawing.Size(121, 286)
        Me.Gauge1.TabIndex = 34
        Me.Gauge1.Tics.AddRange(New ZALVAREX.Win.GaugeComponent.TicItem() {Me.TicItem1, Me.TicItem2, Me.TicItem3, Me.TicItem4})
        '
        'BandItem1
        '
        Me.BandItem1.BorderColor = System.Drawing.Color.Black
        Me.BandItem1.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem1.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem1.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem1.Inner = 0.4
        Me.BandItem1.Outer = 0.6
        Me.BandItem1.PanelID = 1
        Me.BandItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.BandItem1.Shape = ZALVAREX.Win.GaugeComponent.BandShapeType.BandShape_StepLine
        Me.BandItem1.StartValue = -50
        Me.BandItem1.StopValue = 40
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem1.BackGradientMode = ZALVAREX.Win.GaugeComponent.BackFillMode.GradientMode_Downward
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.BorderWidth = 0
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Text = "°F"
        Me.CaptionItem1.Width = 45
        Me.CaptionItem1.X = 70
        Me.CaptionItem1.Y = 240
        '
        'CaptionItem2
        '
        Me.CaptionItem2.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem2.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem2.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem2.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem2.BorderWidth = 0
        Me.CaptionItem2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem2.Text = "°C"
        Me.CaptionItem2.Width = 45
        Me.CaptionItem2.X = 5
        Me.CaptionItem2.Y = 240
        '
        'PanelItem1
        '
        Me.PanelItem1.Direction = ZALVAREX.Win.GaugeComponent.DirectionType.DirectionType_Increasing
        Me.PanelItem1.Max = 105
        Me.PanelItem1.Min = -35
        Me.PanelItem1.Orientation = ZALVAREX.Win.GaugeComponent.OrientationType.OrientationType_Vertical
        Me.PanelItem1.StartPos = 0.08
        Me.PanelItem1.StopPos = 0.91
        '
        'PanelItem2
        '
        Me.PanelItem2.Direction = ZALVAREX.Win.GaugeComponent.DirectionType.DirectionType_Increasing
        Me.PanelItem2.Max = 40
        Me.PanelItem2.Min = -50
        Me.PanelItem2.Orientation = ZALVAREX.Win.GaugeComponent.OrientationType.OrientationType_Vertical
        Me.PanelItem2.StartPos = 0.08
        Me.PanelItem2.StopPos = 0.91
        '
        'PointerItem6
        '
        Me.PointerItem6.BorderColor = System.Drawing.Color.Black
        Me.PointerItem6.BorderWidth = 0
        Me.PointerItem6.DataType = ZALVAREX.Win.GaugeComponent.PointerDataType.DataType_ZeroBased
        Me.PointerItem6.DigitalColor = System.Drawing.Color.Black
        Me.PointerItem6.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.PointerItem6.FillEndColor = System.Drawing.Color.Black
        Me.PointerItem6.FillStartColor = System.Drawing.Color.Red
        Me.PointerItem6.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.PointerItem6.Inner = 0.4
        Me.PointerItem6.Outer = 0.6
        Me.PointerItem6.PanelID = 1
        Me.PointerItem6.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem6.Shape = ZALVAREX.Win.GaugeComponent.PointerShapeType.PointerShape_StepLine
        Me.PointerItem6.StartValue = -50
        Me.PointerItem6.StopValue = 20
        '
        'TicItem1
        '
        Me.TicItem1.BorderColor = System.Drawing.Color.Black
        Me.TicItem1.BorderWidth = 0
        Me.TicItem1.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem1.FillStartColor = System.Drawing.Color.White
        Me.TicItem1.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem1.Inner = 0.54
        Me.TicItem1.MaxNumber = 100
        Me.TicItem1.MinNumber = -20
        Me.TicItem1.Num = 6
        Me.TicItem1.NumberColor = System.Drawing.Color.White
        Me.TicItem1.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem1.NumberPosition = 0.68
        Me.TicItem1.Outer = 0.59
        Me.TicItem1.StartValue = -2
        Me.TicItem1.StopValue = 100
        Me.TicItem1.Width = 1
        '
        'TicItem2
        '
        Me.TicItem2.BorderColor = System.Drawing.Color.Black
        Me.TicItem2.BorderWidth = 0
        Me.TicItem2.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem2.FillStartColor = System.Drawing.Color.White
        Me.TicItem2.Inner = 0.54
        Me.TicItem2.MajorTicNum = 4
        Me.TicItem2.MajorTicVisible = False
        Me.TicItem2.Num = 24
        Me.TicItem2.NumberColor = System.Drawing.Color.Black
        Me.TicItem2.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem2.NumberPosition = 0.41
        Me.TicItem2.Numerical = False
        Me.TicItem2.Outer = 0.56
        Me.TicItem2.StartValue = -2
        Me.TicItem2.StopValue = 100
        Me.TicItem2.Width = 1
        '
        'TicItem3
        '
        Me.TicItem3.BorderColor = System.Drawing.Color.Black
        Me.TicItem3.BorderWidth = 0
        Me.TicItem3.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem3.FillStartColor = System.Drawing.Color.White
        Me.TicItem3.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem3.Inner = 0.41
        Me.TicItem3.MaxNumber = 40
        Me.TicItem3.MinNumber = -30
        Me.TicItem3.Num = 7
        Me.TicItem3.NumberColor = System.Drawing.Color.White
        Me.TicItem3.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem3.NumberPosition = 0.31
        Me.TicItem3.Outer = 0.46
        Me.TicItem3.PanelID = 1
        Me.TicItem3.StartValue = -30
        Me.TicItem3.StopValue = 40
        Me.TicItem3.Width = 1
        '
        'TicItem4
        '
        Me.TicItem4.BorderColor = System.Drawing.Color.Black
        Me.TicItem4.BorderWidth = 0
        Me.TicItem4.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem4.FillStartColor = System.Drawing.Color.White
        Me.TicItem4.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem4.Inner = 0.44
        Me.TicItem4.MajorTicNum = 5
        Me.TicItem4.MajorTicVisible = False
        Me.TicItem4.MaxNumber = 40
        Me.TicItem4.MinNumber = -30
        Me.TicItem4.Num = 35
        Me.TicItem4.NumberColor = System.Drawing.Color.Black
        Me.TicItem4.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem4.Numerical = False
        Me.TicItem4.Outer = 0.46
        Me.TicItem4.PanelID = 1
        Me.TicItem4.StartValue = -30
        Me.TicItem4.StopValue = 40
        Me.TicItem4.Width = 1
        '
        'Gauge6
        '
        Me.Gauge6.BackFillEndColor = System.Drawing.Color.Blue
        Me.Gauge6.BackFillStartColor = System.Drawing.Color.Navy
        Me.Gauge6.BackGradientMode = ZALVAREX.Win.GaugeComponent.BackFillMode.GradientMode_FORWARD_HORIZONTAL
        Me.Gauge6.Bands.AddRange(New ZALVAREX.Win.GaugeComponent.BandItem() {Me.BandItem12})
        Me.Gauge6.BorderColor = System.Drawing.Color.DarkGray
        Me.Gauge6.BorderGradientMode = ZALVAREX.Win.GaugeComponent.BorderFillMode.GradientMode_BACKWARD_DIAOGONAL
        Me.Gauge6.BorderLight = System.Drawing.Color.White
        Me.Gauge6.BorderShadow = System.Drawing.Color.Black
        Me.Gauge6.Captions.AddRange(New ZALVAREX.Win.GaugeComponent.CaptionItem() {Me.CaptionItem13})
        Me.Gauge6.InLineWidth = 2
        Me.Gauge6.Location = New System.Drawing.Point(196, 57)
        Me.Gauge6.Name = "Gauge6"
        Me.Gauge6.OutLineWidth = 4
        Me.Gauge6.Panels.AddRange(New ZALVAREX.Win.GaugeComponent.PanelItem() {Me.PanelItem10})
        Me.Gauge6.Pointers.AddRange(New ZALVAREX.Win.GaugeComponent.PointerItem() {Me.PointerItem13})
        Me.Gauge6.Size = New System.Drawing.Size(188, 78)
        Me.Gauge6.TabIndex = 39
        Me.Gauge6.Tics.AddRange(New ZALVAREX.Win.GaugeComponent.TicItem() {Me.TicItem16, Me.TicItem17})
        '
        'BandItem12
        '
        Me.BandItem12.BorderColor = System.Drawing.Color.Black
        Me.BandItem12.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem12.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BandItem12.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_BackwardHorizontal
        Me.BandItem12.Inner = 0.44
        Me.BandItem12.Outer = 0.66
        Me.BandItem12.PictureTransColor = System.Drawing.Color.Blue
        Me.BandItem12.StopValue = 35
        '
        'CaptionItem13
        '
        Me.CaptionItem13.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem13.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem13.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem13.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem13.BorderWidth = 0
        Me.CaptionItem13.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem13.Text = "Web Server Load(%)"
        Me.CaptionItem13.Width = 126
        Me.CaptionItem13.X = 29
        Me.CaptionItem13.Y = 10
        '
        'PanelItem10
        '
        Me.PanelItem10.Max = 100
        '
        'PointerItem13
        '
        Me.PointerItem13.BorderColor = System.Drawing.Color.Black
        Me.PointerItem13.DigitalColor = System.Drawing.Color.Black
        Me.PointerItem13.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.PointerItem13.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem13.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem13.Inner = 0.19
        Me.PointerItem13.Outer = 0.35
        Me.PointerItem13.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem13.Shape = ZALVAREX.Win.GaugeComponent.PointerShapeType.PointerShape_Circle
        Me.PointerItem13.Value = 100
        Me.PointerItem13.Width = 12
        '
        'TicItem16
        '
        Me.TicItem16.BorderColor = System.Drawing.Color.Black
        Me.TicItem16.BorderWidth = 0
        Me.TicItem16.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem16.FillStartColor = System.Drawing.Color.Black
        Me.TicItem16.Inner = 0.44
        Me.TicItem16.MaxNumber = 100
        Me.TicItem16.Num = 5
        Me.TicItem16.NumberColor = System.Drawing.Color.White
        Me.TicItem16.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem16.NumberPosition = 0.78
        Me.TicItem16.Outer = 0.65
        Me.TicItem16.StopValue = 100
        Me.TicItem16.Width = 2
        '
        'TicItem17
        '
        Me.TicItem17.BorderColor = System.Drawing.Color.Black
        Me.TicItem17.BorderWidth = 0
        Me.TicItem17.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem17.FillStartColor = System.Drawing.Color.Black
        Me.TicItem17.Inner = 0.5
        Me.TicItem17.MajorTicNum = 4
        Me.TicItem17.MajorTicVisible = False
        Me.TicItem17.MaxNumber = 100
        Me.TicItem17.Num = 20
        Me.TicItem17.NumberColor = System.Drawing.Color.Black
        Me.TicItem17.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem17.Numerical = False
        Me.TicItem17.Outer = 0.6
        Me.TicItem17.StopValue = 100
        Me.TicItem17.Width = 2
        '
        'Gauge2
        '
        Me.Gauge2.BackFillEndColor = System.Drawing.Color.Gray
        Me.Gauge2.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Gauge2.BackGradientMode = ZALVAREX.Win.GaugeComponent.BackFillMode.GradientMode_Downward
        Me.Gauge2.Bands.AddRange(New ZALVAREX.Win.GaugeComponent.BandItem() {Me.BandItem3, Me.BandItem4, Me.BandItem5, Me.BandItem6})
        Me.Gauge2.BorderColor = System.Drawing.Color.DarkGray
        Me.Gauge2.BorderGradientMode = ZALVAREX.Win.GaugeComponent.BorderFillMode.GradientMode_BACKWARD_DIAOGONAL
        Me.Gauge2.BorderLight = System.Drawing.Color.LightGray
        Me.Gauge2.BorderShadow = System.Drawing.Color.Black
        Me.Gauge2.Captions.AddRange(New ZALVAREX.Win.GaugeComponent.CaptionItem() {Me.CaptionItem3})
        Me.Gauge2.InLineWidth = 4
        Me.Gauge2.Location = New System.Drawing.Point(45, 436)
        Me.Gauge2.Name = "Gauge2"
        Me.Gauge2.OutLineWidth = 6
        Me.Gauge2.Panels.AddRange(New ZALVAREX.Win.GaugeComponent.PanelItem() {Me.PanelItem3})
        Me.Gauge2.Pointers.AddRange(New ZALVAREX.Win.GaugeComponent.PointerItem() {Me.PointerItem1, Me.PointerItem2})
        Me.Gauge2.Size = New System.Drawing.Size(252, 105)
        Me.Gauge2.TabIndex = 35
        Me.Gauge2.Tics.AddRange(New ZALVAREX.Win.GaugeComponent.TicItem() {Me.TicItem5, Me.TicItem6})
        '
        'BandItem3
        '
        Me.BandItem3.BorderColor = System.Drawing.Color.Black
        Me.BandItem3.BorderWidth = 0
        Me.BandItem3.FillEndColor = System.Drawing.Color.Black
        Me.BandItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem3.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem3.Inner = 0.4
        Me.BandItem3.Outer = 0.55
        Me.BandItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.BandItem3.StopValue = 6
        '
        'BandItem4
        '
        Me.BandItem4.BorderColor = System.Drawing.Color.Black
        Me.BandItem4.BorderWidth = 0
        Me.BandItem4.FillEndColor = System.Drawing.Color.Black
        Me.BandItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BandItem4.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem4.Inner = 0.4
        Me.BandItem4.Outer = 0.55
        Me.BandItem4.PictureTransColor = System.Drawing.Color.Blue
        Me.BandItem4.StartValue = 6
        Me.BandItem4.StopValue = 8.5
        '
        'BandItem5
        '
        Me.BandItem5.BorderColor = System.Drawing.Color.Black
        Me.BandItem5.BorderWidth = 0
        Me.BandItem5.FillEndColor = System.Drawing.Color.Black
        Me.BandItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BandItem5.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem5.Inner = 0.4
        Me.BandItem5.Outer = 0.55
        Me.BandItem5.PictureTransColor = System.Drawing.Color.Blue
        Me.BandItem5.StartValue = 8.5
        '
        'BandItem6
        '
        Me.BandItem6.BorderColor = System.Drawing.Color.Black
        Me.BandItem6.FillEndColor = System.Drawing.Color.Black
        Me.BandItem6.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BandItem6.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem6.Inner = 0.4
        Me.BandItem6.Outer = 0.41
        Me.BandItem6.PictureTransColor = System.Drawing.Color.Blue
        '
        'CaptionItem3
        '
        Me.CaptionItem3.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem3.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem3.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem3.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem3.BorderWidth = 0
        Me.CaptionItem3.Color = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem3.Text = "VOLT"
        Me.CaptionItem3.X = 84
        Me.CaptionItem3.Y = 69
        '
        'PointerItem1
        '
        Me.PointerItem1.BorderColor = System.Drawing.Color.Black
        Me.PointerItem1.DigitalColor = System.Drawing.Color.Black
        Me.PointerItem1.DigitalFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointerItem1.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem1.DigitalY = 0.8
        Me.PointerItem1.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PointerItem1.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PointerItem1.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Forward_Horizontal
        Me.PointerItem1.Inner = 0.49
        Me.PointerItem1.Outer = 0.72
        Me.PointerItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem1.ShadowWidth = 1
        Me.PointerItem1.Shape = ZALVAREX.Win.GaugeComponent.PointerShapeType.PointerShape_TriangleLine
        Me.PointerItem1.StopValue = 10
        Me.PointerItem1.Value = 6
        Me.PointerItem1.Width = 9
        '
        'PointerItem2
        '
        Me.PointerItem2.BorderColor = System.Drawing.Color.Black
        Me.PointerItem2.DataType = ZALVAREX.Win.GaugeComponent.PointerDataType.DataType_ZeroBased
        Me.PointerItem2.DigitalColor = System.Drawing.Color.Black
        Me.PointerItem2.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.PointerItem2.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem2.Inner = 0.16
        Me.PointerItem2.MouseControl = ZALVAREX.Win.GaugeComponent.PointerMouseControlType.MouseControl_Step
        Me.PointerItem2.Outer = 0.27
        Me.PointerItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem2.Shape = ZALVAREX.Win.GaugeComponent.PointerShapeType.PointerShape_TICLINE
        Me.PointerItem2.StopValue = 6
        '
        'TicItem5
        '
        Me.TicItem5.BorderColor = System.Drawing.Color.Black
        Me.TicItem5.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem5.FillStartColor = System.Drawing.Color.Black
        Me.TicItem5.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem5.Inner = 0.42
        Me.TicItem5.NumberColor = System.Drawing.Color.Black
        Me.TicItem5.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem5.NumberPosition = 0.33
        Me.TicItem5.Outer = 0.55
        Me.TicItem5.Width = 1
        '
        'TicItem6
        '
        Me.TicItem6.BorderColor = System.Drawing.Color.Black
        Me.TicItem6.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem6.FillStartColor = System.Drawing.Color.Black
        Me.TicItem6.Inner = 0.42
        Me.TicItem6.MajorTicVisible = False
        Me.TicItem6.Num = 20
        Me.TicItem6.NumberColor = System.Drawing.Color.Black
        Me.TicItem6.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem6.Numerical = False
        Me.TicItem6.Outer = 0.46
        Me.TicItem6.Width = 1
        '
        'Gauge5
        '
        Me.Gauge5.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Gauge5.BackFillStartColor = System.Drawing.Color.Navy
        Me.Gauge5.BackGradientMode = ZALVAREX.Win.GaugeComponent.BackFillMode.GradientMode_ClipElliptic
        Me.Gauge5.Bands.AddRange(New ZALVAREX.Win.GaugeComponent.BandItem() {Me.BandItem2, Me.BandItem11})
        Me.Gauge5.BorderColor = System.Drawing.Color.DarkGray
        Me.Gauge5.BorderGradientMode = ZALVAREX.Win.GaugeComponent.BorderFillMode.GradientMode_ClipElliptic
        Me.Gauge5.BorderLight = System.Drawing.Color.Silver
        Me.Gauge5.BorderMode = ZALVAREX.Win.GaugeComponent.BorderLoadModeType.LoadMode_Square
        Me.Gauge5.BorderShadow = System.Drawing.Color.Black
        Me.Gauge5.Captions.AddRange(New ZALVAREX.Win.GaugeComponent.CaptionItem() {Me.CaptionItem8, Me.CaptionItem9, Me.CaptionItem10, Me.CaptionItem11, Me.CaptionItem12})
        Me.Gauge5.InLineWidth = 0
        Me.Gauge5.Location = New System.Drawing.Point(361, 365)
        Me.Gauge5.Name = "Gauge5"
        Me.Gauge5.OutLineWidth = 7
        Me.Gauge5.Panels.AddRange(New ZALVAREX.Win.GaugeComponent.PanelItem() {Me.PanelItem8, Me.PanelItem9})
        Me.Gauge5.Pointers.AddRange(New ZALVAREX.Win.GaugeComponent.PointerItem() {Me.PointerItem8, Me.PointerItem9, Me.PointerItem10, Me.PointerItem11, Me.PointerItem12})
        Me.Gauge5.Size = New System.Drawing.Size(206, 176)
        Me.Gauge5.TabIndex = 38
        Me.Gauge5.Tics.AddRange(New ZALVAREX.Win.GaugeComponent.TicItem() {Me.TicItem15})
        '
        'BandItem2
        '
        Me.BandItem2.BorderColor = System.Drawing.Color.Black
        Me.BandItem2.BorderWidth = 0
        Me.BandItem2.FillEndColor = System.Drawing.Color.Black
        Me.BandItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BandItem2.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem2.Inner = 0.16
        Me.BandItem2.Outer = 0.17
        Me.BandItem2.PictureTransColor = System.Drawing.Color.Blue
        '
        'BandItem11
        '
        Me.BandItem11.BorderColor = System.Drawing.Color.Black
        Me.BandItem11.BorderWidth = 0
        Me.BandItem11.FillEndColor = System.Drawing.Color.Black
        Me.BandItem11.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BandItem11.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem11.Inner = 0.892
        Me.BandItem11.Outer = 0.905
        Me.BandItem11.PanelID = 1
        Me.BandItem11.PictureTransColor = System.Drawing.Color.Blue
        '
        'CaptionItem8
        '
        Me.CaptionItem8.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem8.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem8.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem8.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem8.BorderWidth = 0
        Me.CaptionItem8.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem8.Height = 16
        Me.CaptionItem8.Text = "1#"
        Me.CaptionItem8.Width = 22
        Me.CaptionItem8.X = 40
        Me.CaptionItem8.Y = 6
        '
        'CaptionItem9
        '
        Me.CaptionItem9.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem9.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem9.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem9.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem9.BorderWidth = 0
        Me.CaptionItem9.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem9.Height = 16
        Me.CaptionItem9.Text = "2#"
        Me.CaptionItem9.Width = 22
        Me.CaptionItem9.X = 68
        Me.CaptionItem9.Y = 6
        '
        'CaptionItem10
        '
        Me.CaptionItem10.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem10.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem10.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem10.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem10.BorderWidth = 0
        Me.CaptionItem10.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem10.Height = 16
        Me.CaptionItem10.Text = "3#"
        Me.CaptionItem10.Width = 22
        Me.CaptionItem10.X = 95
        Me.CaptionItem10.Y = 6
        '
        'CaptionItem11
        '
        Me.CaptionItem11.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem11.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem11.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem11.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem11.BorderWidth = 0
        Me.CaptionItem11.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem11.Height = 16
        Me.CaptionItem11.Text = "4#"
        Me.CaptionItem11.Width = 22
        Me.CaptionItem11.X = 121
        Me.CaptionItem11.Y = 6
        '
        'CaptionItem12
        '
        Me.CaptionItem12.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem12.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem12.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem12.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem12.BorderWidth = 0
        Me.CaptionItem12.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem12.Height = 16
        Me.CaptionItem12.Text = "5#"
        Me.CaptionItem12.Width = 22
        Me.CaptionItem12.X = 150
        Me.CaptionItem12.Y = 6
        '
        'PanelItem8
        '
        Me.PanelItem8.Direction = ZALVAREX.Win.GaugeComponent.DirectionType.DirectionType_Increasing
        Me.PanelItem8.Orientation = ZALVAREX.Win.GaugeComponent.OrientationType.OrientationType_Vertical
        '
        'PanelItem9
        '
        Me.PanelItem9.StartPos = 0.17
        '
        'PointerItem8
        '
        Me.PointerItem8.BorderColor = System.Drawing.Color.Black
        Me.PointerItem8.DataType = ZALVAREX.Win.GaugeComponent.PointerDataType.DataType_ZeroBased
        Me.PointerItem8.DigitalColor = System.Drawing.Color.White
        Me.PointerItem8.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.PointerItem8.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem8.DigitalX = 0.26
        Me.PointerItem8.FillEndColor = System.Drawing.Color.Black
        Me.PointerItem8.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem8.Inner = 0.21
        Me.PointerItem8.Outer = 0.3
        Me.PointerItem8.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem8.StopValue = 9
        '
        'PointerItem9
        '
        Me.PointerItem9.BorderColor = System.Drawing.Color.Black
        Me.PointerItem9.DataType = ZALVAREX.Win.GaugeComponent.PointerDataType.DataType_ZeroBased
        Me.PointerItem9.DigitalColor = System.Drawing.Color.White
        Me.PointerItem9.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.PointerItem9.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem9.DigitalX = 0.39
        Me.PointerItem9.FillEndColor = System.Drawing.Color.Black
        Me.PointerItem9.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem9.Inner = 0.34
        Me.PointerItem9.Outer = 0.43
        Me.PointerItem9.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem9.StopValue = 9
        '
        'PointerItem10
        '
        Me.PointerItem10.BorderColor = System.Drawing.Color.Black
        Me.PointerItem10.DataType = ZALVAREX.Win.GaugeComponent.PointerDataType.DataType_ZeroBased
        Me.PointerItem10.DigitalColor = System.Drawing.Color.White
        Me.PointerItem10.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.PointerItem10.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem10.DigitalX = 0.52
        Me.PointerItem10.FillEndColor = System.Drawing.Color.Black
        Me.PointerItem10.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem10.Inner = 0.47
        Me.PointerItem10.Outer = 0.56
        Me.PointerItem10.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem10.StopValue = 9
        '
        'PointerItem11
        '
        Me.PointerItem11.BorderColor = System.Drawing.Color.Black
        Me.PointerItem11.DataType = ZALVAREX.Win.GaugeComponent.PointerDataType.DataType_ZeroBased
        Me.PointerItem11.DigitalColor = System.Drawing.Color.White
        Me.PointerItem11.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.PointerItem11.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem11.DigitalX = 0.65
        Me.PointerItem11.FillEndColor = System.Drawing.Color.Black
        Me.PointerItem11.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PointerItem11.Inner = 0.6
        Me.PointerItem11.Outer = 0.69
        Me.PointerItem11.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem11.StopValue = 9
        '
        'PointerItem12
        '
        Me.PointerItem12.BorderColor = System.Drawing.Color.Black
        Me.PointerItem12.DataType = ZALVAREX.Win.GaugeComponent.PointerDataType.DataType_ZeroBased
        Me.PointerItem12.DigitalColor = System.Drawing.Color.White
        Me.PointerItem12.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.PointerItem12.DigitalStyle = ZALVAREX.Win.GaugeComponent.DigitalStyleType.DigitalStyle_POINT
        Me.PointerItem12.DigitalX = 0.79
        Me.PointerItem12.FillEndColor = System.Drawing.Color.Black
        Me.PointerItem12.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem12.Inner = 0.74
        Me.PointerItem12.Outer = 0.83
        Me.PointerItem12.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem12.StopValue = 9
        '
        'TicItem15
        '
        Me.TicItem15.BorderColor = System.Drawing.Color.Black
        Me.TicItem15.BorderWidth = 0
        Me.TicItem15.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem15.FillStartColor = System.Drawing.Color.Black
        Me.TicItem15.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.TicItem15.Inner = 0.13
        Me.TicItem15.NumberColor = System.Drawing.Color.White
        Me.TicItem15.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem15.NumberPosition = 0.09
        Me.TicItem15.Outer = 0.17
        Me.TicItem15.Width = 2
        '
        'Gauge4
        '
        Me.Gauge4.BackFillEndColor = System.Drawing.Color.Silver
        Me.Gauge4.BackFillStartColor = System.Drawing.Color.Black
        Me.Gauge4.BackGradientMode = ZALVAREX.Win.GaugeComponent.BackFillMode.GradientMode_FORWARD_HORIZONTAL
        Me.Gauge4.Bands.AddRange(New ZALVAREX.Win.GaugeComponent.BandItem() {Me.BandItem10})
        Me.Gauge4.BorderColor = System.Drawing.Color.DarkGray
        Me.Gauge4.BorderLight = System.Drawing.Color.LightGray
        Me.Gauge4.BorderMode = ZALVAREX.Win.GaugeComponent.BorderLoadModeType.LoadMode_Square
        Me.Gauge4.BorderShadow = System.Drawing.Color.Black
        Me.Gauge4.Captions.AddRange(New ZALVAREX.Win.GaugeComponent.CaptionItem() {Me.CaptionItem7})
        Me.Gauge4.InLineWidth = 0
        Me.Gauge4.Location = New System.Drawing.Point(196, 255)
        Me.Gauge4.Name = "Gauge4"
        Me.Gauge4.OutLineWidth = 4
        Me.Gauge4.Panels.AddRange(New ZALVAREX.Win.GaugeComponent.PanelItem() {Me.PanelItem7})
        Me.Gauge4.Pointers.AddRange(New ZALVAREX.Win.GaugeComponent.PointerItem() {Me.PointerItem7})
        Me.Gauge4.Size = New System.Drawing.Size(371, 75)
        Me.Gauge4.TabIndex = 37
        Me.Gauge4.Tics.AddRange(New ZALVAREX.Win.GaugeComponent.TicItem() {Me.TicItem13, Me.TicItem14})
        '
        'BandItem10
        '
        Me.BandItem10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BandItem10.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BandItem10.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BandItem10.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_Upward
        Me.BandItem10.Inner = 0.41
        Me.BandItem10.Outer = 0.64
        Me.BandItem10.PictureTransColor = System.Drawing.Color.Blue
        Me.BandItem10.Shape = ZALVAREX.Win.GaugeComponent.BandShapeType.BandShape_TriangleLine
        Me.BandItem10.StopValue = 100
        '
        'CaptionItem7
        '
        Me.CaptionItem7.AlignMode = ZALVAREX.Win.GaugeComponent.AlignModeType.AlignMode_TOP
        Me.CaptionItem7.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem7.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem7.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem7.BorderWidth = 0
        Me.CaptionItem7.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem7.Text = "CPU Load (%)"
        Me.CaptionItem7.Width = 86
        Me.CaptionItem7.X = 146
        Me.CaptionItem7.Y = 7
        '
        'PanelItem7
        '
        Me.PanelItem7.Max = 100
        Me.PanelItem7.StartPos = 0.06
        Me.PanelItem7.StopPos = 0.93
        '
        'PointerItem7
        '
        Me.PointerItem7.BorderColor = System.Drawing.Color.Black
        Me.PointerItem7.DataType = ZALVAREX.Win.GaugeComponent.PointerDataType.DataType_ZeroBased
        Me.PointerItem7.DigitalColor = System.Drawing.Color.Black
        Me.PointerItem7.DigitalFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointerItem7.DigitalFormat = "##0"
        Me.PointerItem7.DigitalY = 0.52
        Me.PointerItem7.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem7.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointerItem7.GradientMode = ZALVAREX.Win.GaugeComponent.FillMode.GradientMode_BackwardDiagonal
        Me.PointerItem7.Inner = 0.41
        Me.PointerItem7.Outer = 0.64
        Me.PointerItem7.PictureTransColor = System.Drawing.Color.Blue
        Me.PointerItem7.Shape = ZALVAREX.Win.GaugeComponent.PointerShapeType.PointerShape_Triangle
        Me.PointerItem7.StopValue = 40
        '
        'TicItem13
        '
        Me.TicItem13.BorderColor = System.Drawing.Color.Black
        Me.TicItem13.FillEndColor = System.Drawing.Color.Yellow
        Me.TicItem13.FillStartColor = System.Drawing.Color.Black
        Me.TicItem13.Inner = 0.64
        Me.TicItem13.MaxNumber = 100
        Me.TicItem13.Num = 5
        Me.TicItem13.NumberColor = System.Drawing.Color.White
        Me.TicItem13.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem13.NumberPosition = 0.85
        Me.TicItem13.Outer = 0.76
        Me.TicItem13.StopValue = 100
        Me.TicItem13.Width = 2
        '
        'TicItem14
        '
        Me.TicItem14.BorderColor = System.Drawing.Color.Black
        Me.TicItem14.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem14.FillStartColor = System.Drawing.Color.Black
        Me.TicItem14.Inner = 0.64
        Me.TicItem14.MajorTicNum = 4
        Me.TicItem14.MajorTicVisible = False
        Me.TicItem14.MaxNumber = 100
        Me.TicItem14.Num = 20
        Me.TicItem14.NumberColor = System.Drawing.Color.Black
        Me.TicItem14.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem14.Numerical = False
        Me.TicItem14.Outer = 0.7
        Me.TicItem14.StopValue = 100
        Me.TicItem14.Width = 2
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Gauge7
        '
        Me.Gauge7.BackFillEndColor = System.Drawing.Color.Blue
        Me.Gauge7.BackFillStartColor = System.Drawing.Color.Navy
        Me.Gauge7.BackGradientMode = ZALVAREX.Win.GaugeComponent.BackFillMode.GradientMode_FORWARD_HORIZONTAL
        Me.Gauge7.Bands.AddRange(New ZALVAREX.Win.GaugeComponent.BandItem() {Me.BandItem12})
        Me.Gauge7.BorderColor = System.Drawing.Color.DarkGray
        Me.Gauge7.BorderGradientMode = ZALVAREX.Win.GaugeComponent.BorderFillMode.GradientMode_BACKWARD_DIAOGONAL
        Me.Gauge7.BorderLight = System.Drawing.Color.White
        Me.Gauge7.BorderShadow = System.Drawing.Color.Black
        Me.Gauge7.Captions.AddRange(New ZALVAREX.Win.GaugeComponent.CaptionItem() {Me.CaptionItem13})
        Me.Gauge7.InLineWidth = 2
        Me.Gauge7.Location = New System.Drawing.Point(196, 142)
        Me.Gauge7.Name = "Gauge7"
        Me.Gauge7.OutLineWidth = 4
        Me.Gauge7.Panels.AddRange(New ZALVAREX.Win.GaugeComponent.PanelItem() {Me.PanelItem10})
        Me.Gauge7.Pointers.AddRange(New ZALVAREX.Win.GaugeComponent.PointerItem() {Me.PointerItem13})
        Me.Gauge7.Size = New System.Drawing.Size(188, 78)
        Me.Gauge7.TabIndex = 40
        Me.Gauge7.Tics.AddRange(New ZALVAREX.Win.GaugeComponent.TicItem() {Me.TicItem16, Me.TicItem17})
        '
        'chkHighSpeedDemo
        '
        Me.chkHighSpeedDemo.AutoSize = True
        Me.chkHighSpeedDemo.Location = New System.Drawing.Point(56, 390)
        Me.chkHighSpeedDemo.Name = "chkHighSpeedDemo"
        Me.chkHighSpeedDemo.Size = New System.Drawing.Size(128, 19)
        Me.chkHighSpeedDemo.TabIndex = 144
        Me.chkHighSpeedDemo.Text = "High Speed Demo"
        Me.chkHighSpeedDemo.UseVisualStyleBackColor = True
        '
        'ctlGaugeDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkHighSpeedDemo)
        Me.Controls.Add(Me.Gauge7)
        Me.Controls.Add(Me.Gauge3)
        Me.Controls.Add(Me.Gauge1)
        Me.Controls.Add(Me.Gauge6)
        Me.Controls.Add(Me.Gauge2)
        Me.Controls.Add(Me.Gauge5)
        Me.Controls.Add(Me.Gauge4)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlGaugeDemo"
        Me.Size = New System.Drawing.Size(621, 603)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Gauge1 As ZALVAREX.Win.GaugeComponent.Gauge
    Friend WithEvents BandItem1 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents PanelItem1 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents TicItem1 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents TicItem2 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents PanelItem2 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents TicItem3 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents TicItem4 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents CaptionItem2 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents Gauge2 As ZALVAREX.Win.GaugeComponent.Gauge
    Friend WithEvents BandItem3 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents BandItem4 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents BandItem5 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents PanelItem3 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents BandItem6 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents TicItem5 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents TicItem6 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents PointerItem1 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents PointerItem2 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents CaptionItem3 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents Gauge3 As ZALVAREX.Win.GaugeComponent.Gauge
    Friend WithEvents PanelItem4 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents TicItem7 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents BandItem7 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents TicItem8 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents CaptionItem4 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents BandItem8 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents PanelItem5 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents TicItem9 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents PointerItem3 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents TicItem10 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents PointerItem4 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents CaptionItem5 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents CaptionItem6 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents PanelItem6 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents BandItem9 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents TicItem11 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents TicItem12 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents PointerItem5 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents Gauge4 As ZALVAREX.Win.GaugeComponent.Gauge
    Friend WithEvents BandItem10 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents PanelItem7 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents CaptionItem7 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents TicItem13 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents TicItem14 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents PointerItem6 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents PointerItem7 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents Gauge5 As ZALVAREX.Win.GaugeComponent.Gauge
    Friend WithEvents PanelItem8 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents BandItem2 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents TicItem15 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents PanelItem9 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents BandItem11 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents PointerItem8 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents PointerItem9 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents PointerItem10 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents PointerItem11 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents PointerItem12 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents CaptionItem8 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents CaptionItem9 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents CaptionItem10 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents CaptionItem11 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents CaptionItem12 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents Gauge6 As ZALVAREX.Win.GaugeComponent.Gauge
    Friend WithEvents PanelItem10 As ZALVAREX.Win.GaugeComponent.PanelItem
    Friend WithEvents TicItem16 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents BandItem12 As ZALVAREX.Win.GaugeComponent.BandItem
    Friend WithEvents TicItem17 As ZALVAREX.Win.GaugeComponent.TicItem
    Friend WithEvents CaptionItem13 As ZALVAREX.Win.GaugeComponent.CaptionItem
    Friend WithEvents PointerItem13 As ZALVAREX.Win.GaugeComponent.PointerItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Gauge7 As ZALVAREX.Win.GaugeComponent.Gauge
    Friend WithEvents chkHighSpeedDemo As System.Windows.Forms.CheckBox

End Class
