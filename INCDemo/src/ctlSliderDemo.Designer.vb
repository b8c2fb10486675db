<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlSliderDemo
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlSliderDemo))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Slider10 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.Slider9 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.Slider8 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.Slider7 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.Slider6 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.Slider5 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.Slider4 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.TicItem3 = New ZALVAREX.Win.SliderComponent.TicItem(Me.components)
        Me.Slider3 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.CaptionItem1 = New ZALVAREX.Win.SliderComponent.CaptionItem(Me.components)
        Me.TicItem1 = New ZALVAREX.Win.SliderComponent.TicItem(Me.components)
        Me.TicItem2 = New ZALVAREX.Win.SliderComponent.TicItem(Me.components)
        Me.Slider2 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.Slider1 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Slider11 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.TicItem4 = New ZALVAREX.Win.SliderComponent.TicItem(Me.components)
        Me.TicItem5 = New ZALVAREX.Win.SliderComponent.TicItem(Me.components)
        Me.lblThermometer = New System.Windows.Forms.Label()
        Me.Slider12 = New ZALVAREX.Win.SliderComponent.Slider()
        Me.TicItem6 = New ZALVAREX.Win.SliderComponent.TicItem(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Slider10)
        Me.GroupBox1.Controls.Add(Me.Slider9)
        Me.GroupBox1.Controls.Add(Me.Slider8)
        Me.GroupBox1.Controls.Add(Me.Slider7)
        Me.GroupBox1.Controls.Add(Me.Slider6)
        Me.GroupBox1.Controls.Add(Me.Slider5)
        Me.GroupBox1.Controls.Add(Me.Slider4)
        Me.GroupBox1.Location = New System.Drawing.Point(50, 368)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(410, 190)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Slider:"
        '
        'Slider10
        '
        Me.Slider10.BackFillEndColor = System.Drawing.Color.Black
        Me.Slider10.BackFillStartColor = System.Drawing.Color.Yellow
        Me.Slider10.BackGradientMode = 1
        Me.Slider10.BarBorderColor = System.Drawing.Color.Black
        Me.Slider10.BarBorderWidth = 0
        Me.Slider10.BarInner = 0.46R
        Me.Slider10.BarOffColor = System.Drawing.Color.Black
        Me.Slider10.BarOnColor = System.Drawing.Color.Blue
        Me.Slider10.BarOuter = 0.51R
        Me.Slider10.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider10.BarStart = 0.06R
        Me.Slider10.BarStop = 0.93R
        Me.Slider10.BarStyle = ZALVAREX.Win.SliderComponent.BarStyleType.Slide
        Me.Slider10.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider10.BorderLight = System.Drawing.Color.LightGray
        Me.Slider10.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Sunken
        Me.Slider10.BorderShadow = System.Drawing.Color.Black
        Me.Slider10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider10.DigitalColor = System.Drawing.Color.Black
        Me.Slider10.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider10.Direction = 1
        Me.Slider10.GraphicSmooth = ZALVAREX.Win.SliderComponent.GraphicSmoothType.AntiAlias
        Me.Slider10.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider10.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider10.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider10.KnobInner = 0.18R
        Me.Slider10.KnobLibrary = 19
        Me.Slider10.KnobOuter = 0.8R
        Me.Slider10.KnobPicture = CType(resources.GetObject("Slider10.KnobPicture"), System.Drawing.Image)
        Me.Slider10.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider10.KnobWidth = 34
        Me.Slider10.Location = New System.Drawing.Point(341, 20)
        Me.Slider10.Name = "Slider10"
        Me.Slider10.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider10.Size = New System.Drawing.Size(59, 159)
        Me.Slider10.TabIndex = 6
        '
        'Slider9
        '
        Me.Slider9.BackFillEndColor = System.Drawing.Color.Black
        Me.Slider9.BackFillStartColor = System.Drawing.Color.Yellow
        Me.Slider9.BackGradientMode = 1
        Me.Slider9.BarBorderColor = System.Drawing.Color.Black
        Me.Slider9.BarBorderWidth = 0
        Me.Slider9.BarInner = 0.46R
        Me.Slider9.BarOffColor = System.Drawing.Color.Black
        Me.Slider9.BarOnColor = System.Drawing.Color.Red
        Me.Slider9.BarOnEnabled = False
        Me.Slider9.BarOuter = 0.51R
        Me.Slider9.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider9.BarStart = 0.06R
        Me.Slider9.BarStop = 0.93R
        Me.Slider9.BarStyle = ZALVAREX.Win.SliderComponent.BarStyleType.Slide
        Me.Slider9.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider9.BorderLight = System.Drawing.Color.LightGray
        Me.Slider9.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Sunken
        Me.Slider9.BorderShadow = System.Drawing.Color.Black
        Me.Slider9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider9.DigitalColor = System.Drawing.Color.Black
        Me.Slider9.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider9.Direction = 1
        Me.Slider9.GraphicSmooth = ZALVAREX.Win.SliderComponent.GraphicSmoothType.AntiAlias
        Me.Slider9.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider9.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider9.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider9.KnobInner = 0.18R
        Me.Slider9.KnobLibrary = 23
        Me.Slider9.KnobOuter = 0.8R
        Me.Slider9.KnobPicture = CType(resources.GetObject("Slider9.KnobPicture"), System.Drawing.Image)
        Me.Slider9.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider9.KnobWidth = 34
        Me.Slider9.Location = New System.Drawing.Point(285, 20)
        Me.Slider9.Name = "Slider9"
        Me.Slider9.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider9.Size = New System.Drawing.Size(59, 159)
        Me.Slider9.TabIndex = 5
        '
        'Slider8
        '
        Me.Slider8.BackFillEndColor = System.Drawing.Color.Gray
        Me.Slider8.BackFillStartColor = System.Drawing.Color.White
        Me.Slider8.BackGradientMode = 1
        Me.Slider8.BarBorderColor = System.Drawing.Color.Black
        Me.Slider8.BarBorderWidth = 0
        Me.Slider8.BarInner = 0.45R
        Me.Slider8.BarOffColor = System.Drawing.Color.Silver
        Me.Slider8.BarOnColor = System.Drawing.Color.Red
        Me.Slider8.BarOuter = 0.51R
        Me.Slider8.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider8.BarStart = 0.06R
        Me.Slider8.BarStop = 0.93R
        Me.Slider8.BarStyle = ZALVAREX.Win.SliderComponent.BarStyleType.Fill
        Me.Slider8.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider8.BorderLight = System.Drawing.Color.LightGray
        Me.Slider8.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Sunken
        Me.Slider8.BorderShadow = System.Drawing.Color.Black
        Me.Slider8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider8.DigitalColor = System.Drawing.Color.Black
        Me.Slider8.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider8.Direction = 1
        Me.Slider8.GraphicSmooth = ZALVAREX.Win.SliderComponent.GraphicSmoothType.AntiAlias
        Me.Slider8.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider8.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider8.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider8.KnobInner = 0.18R
        Me.Slider8.KnobLibrary = 25
        Me.Slider8.KnobOuter = 0.8R
        Me.Slider8.KnobPicture = CType(resources.GetObject("Slider8.KnobPicture"), System.Drawing.Image)
        Me.Slider8.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider8.KnobWidth = 34
        Me.Slider8.Location = New System.Drawing.Point(232, 20)
        Me.Slider8.Name = "Slider8"
        Me.Slider8.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider8.Size = New System.Drawing.Size(59, 159)
        Me.Slider8.SnapEnabled = True
        Me.Slider8.TabIndex = 4
        '
        'Slider7
        '
        Me.Slider7.BackFillEndColor = System.Drawing.Color.Gray
        Me.Slider7.BackFillStartColor = System.Drawing.Color.White
        Me.Slider7.BackGradientMode = 1
        Me.Slider7.BarBorderColor = System.Drawing.Color.Black
        Me.Slider7.BarBorderWidth = 0
        Me.Slider7.BarInner = 0.46R
        Me.Slider7.BarOffColor = System.Drawing.Color.Silver
        Me.Slider7.BarOnColor = System.Drawing.Color.Red
        Me.Slider7.BarOnEnabled = False
        Me.Slider7.BarOuter = 0.51R
        Me.Slider7.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider7.BarStart = 0.06R
        Me.Slider7.BarStop = 0.93R
        Me.Slider7.BarStyle = ZALVAREX.Win.SliderComponent.BarStyleType.Fill
        Me.Slider7.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider7.BorderLight = System.Drawing.Color.LightGray
        Me.Slider7.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Sunken
        Me.Slider7.BorderShadow = System.Drawing.Color.Black
        Me.Slider7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider7.DigitalColor = System.Drawing.Color.Black
        Me.Slider7.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider7.Direction = 1
        Me.Slider7.GraphicSmooth = ZALVAREX.Win.SliderComponent.GraphicSmoothType.AntiAlias
        Me.Slider7.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider7.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider7.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider7.KnobInner = 0.2R
        Me.Slider7.KnobLibrary = 11
        Me.Slider7.KnobOuter = 0.78R
        Me.Slider7.KnobPicture = CType(resources.GetObject("Slider7.KnobPicture"), System.Drawing.Image)
        Me.Slider7.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider7.KnobWidth = 32
        Me.Slider7.Location = New System.Drawing.Point(176, 20)
        Me.Slider7.Name = "Slider7"
        Me.Slider7.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider7.Size = New System.Drawing.Size(59, 159)
        Me.Slider7.TabIndex = 3
        '
        'Slider6
        '
        Me.Slider6.BackFillEndColor = System.Drawing.Color.Gray
        Me.Slider6.BackFillStartColor = System.Drawing.Color.White
        Me.Slider6.BackGradientMode = 1
        Me.Slider6.BarBorderColor = System.Drawing.Color.Black
        Me.Slider6.BarBorderWidth = 0
        Me.Slider6.BarInner = 0.46R
        Me.Slider6.BarOffColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Slider6.BarOnColor = System.Drawing.Color.Red
        Me.Slider6.BarOuter = 0.51R
        Me.Slider6.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider6.BarStart = 0.06R
        Me.Slider6.BarStop = 0.93R
        Me.Slider6.BarStyle = ZALVAREX.Win.SliderComponent.BarStyleType.Slide
        Me.Slider6.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider6.BorderLight = System.Drawing.Color.LightGray
        Me.Slider6.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Sunken
        Me.Slider6.BorderShadow = System.Drawing.Color.Black
        Me.Slider6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider6.DigitalColor = System.Drawing.Color.Black
        Me.Slider6.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider6.Direction = 1
        Me.Slider6.GraphicSmooth = ZALVAREX.Win.SliderComponent.GraphicSmoothType.AntiAlias
        Me.Slider6.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider6.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider6.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider6.KnobInner = 0.18R
        Me.Slider6.KnobLibrary = 7
        Me.Slider6.KnobOuter = 0.8R
        Me.Slider6.KnobPicture = CType(resources.GetObject("Slider6.KnobPicture"), System.Drawing.Image)
        Me.Slider6.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider6.KnobWidth = 34
        Me.Slider6.Location = New System.Drawing.Point(120, 20)
        Me.Slider6.Name = "Slider6"
        Me.Slider6.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider6.Size = New System.Drawing.Size(59, 159)
        Me.Slider6.TabIndex = 2
        '
        'Slider5
        '
        Me.Slider5.BackFillEndColor = System.Drawing.Color.Gray
        Me.Slider5.BackFillStartColor = System.Drawing.Color.White
        Me.Slider5.BackGradientMode = 1
        Me.Slider5.BarBorderColor = System.Drawing.Color.Black
        Me.Slider5.BarBorderWidth = 0
        Me.Slider5.BarInner = 0.46R
        Me.Slider5.BarOffColor = System.Drawing.Color.Silver
        Me.Slider5.BarOnColor = System.Drawing.Color.Red
        Me.Slider5.BarOnEnabled = False
        Me.Slider5.BarOuter = 0.51R
        Me.Slider5.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider5.BarStart = 0.06R
        Me.Slider5.BarStop = 0.93R
        Me.Slider5.BarStyle = ZALVAREX.Win.SliderComponent.BarStyleType.Slide
        Me.Slider5.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider5.BorderLight = System.Drawing.Color.LightGray
        Me.Slider5.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Sunken
        Me.Slider5.BorderShadow = System.Drawing.Color.Black
        Me.Slider5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider5.DigitalColor = System.Drawing.Color.Black
        Me.Slider5.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider5.Direction = 1
        Me.Slider5.GraphicSmooth = ZALVAREX.Win.SliderComponent.GraphicSmoothType.AntiAlias
        Me.Slider5.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider5.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider5.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider5.KnobInner = 0.18R
        Me.Slider5.KnobLibrary = 28
        Me.Slider5.KnobOuter = 0.8R
        Me.Slider5.KnobPicture = CType(resources.GetObject("Slider5.KnobPicture"), System.Drawing.Image)
        Me.Slider5.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider5.KnobWidth = 34
        Me.Slider5.Location = New System.Drawing.Point(64, 20)
        Me.Slider5.Name = "Slider5"
        Me.Slider5.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider5.Size = New System.Drawing.Size(59, 159)
        Me.Slider5.TabIndex = 1
        '
        'Slider4
        '
        Me.Slider4.BackFillEndColor = System.Drawing.Color.Gray
        Me.Slider4.BackFillStartColor = System.Drawing.Color.White
        Me.Slider4.BackGradientMode = 1
        Me.Slider4.BarBorderColor = System.Drawing.Color.Black
        Me.Slider4.BarBorderWidth = 0
        Me.Slider4.BarInner = 0.45R
        Me.Slider4.BarOffColor = System.Drawing.Color.Black
        Me.Slider4.BarOnColor = System.Drawing.Color.Red
        Me.Slider4.BarOuter = 0.52R
        Me.Slider4.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider4.BarStart = 0.06R
        Me.Slider4.BarStop = 0.93R
        Me.Slider4.BorderColor = System.Drawing.Color.Black
        Me.Slider4.BorderGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Planar0
        Me.Slider4.BorderLight = System.Drawing.Color.LightGray
        Me.Slider4.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Sunken
        Me.Slider4.BorderShadow = System.Drawing.Color.Black
        Me.Slider4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider4.DigitalColor = System.Drawing.Color.Black
        Me.Slider4.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider4.Direction = 1
        Me.Slider4.GraphicSmooth = ZALVAREX.Win.SliderComponent.GraphicSmoothType.AntiAlias
        Me.Slider4.InLineWidth = 0
        Me.Slider4.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider4.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider4.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider4.KnobInner = 0.12R
        Me.Slider4.KnobLibrary = 4
        Me.Slider4.KnobOuter = 0.81R
        Me.Slider4.KnobPicture = CType(resources.GetObject("Slider4.KnobPicture"), System.Drawing.Image)
        Me.Slider4.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider4.KnobWidth = 34
        Me.Slider4.Location = New System.Drawing.Point(6, 20)
        Me.Slider4.Name = "Slider4"
        Me.Slider4.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider4.OutLineWidth = 0
        Me.Slider4.Size = New System.Drawing.Size(58, 159)
        Me.Slider4.SnapEnabled = True
        Me.Slider4.TabIndex = 0
        Me.Slider4.Tics.AddRange(New ZALVAREX.Win.SliderComponent.TicItem() {Me.TicItem3})
        '
        'TicItem3
        '
        Me.TicItem3.BorderColor = System.Drawing.Color.Black
        Me.TicItem3.FillEndColor = System.Drawing.Color.Black
        Me.TicItem3.FillStartColor = System.Drawing.Color.White
        Me.TicItem3.GradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Spherical
        Me.TicItem3.Inner = 0.02R
        Me.TicItem3.NumberColor = System.Drawing.Color.Black
        Me.TicItem3.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem3.NumberPosition = 0.84R
        Me.TicItem3.Outer = 0.12R
        Me.TicItem3.Width = 6
        '
        'Slider3
        '
        Me.Slider3.BackFillEndColor = System.Drawing.Color.Black
        Me.Slider3.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Slider3.BackGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Linear1Cylinder
        Me.Slider3.BarBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Slider3.BarInner = 0.38R
        Me.Slider3.BarOffColor = System.Drawing.Color.White
        Me.Slider3.BarOnColor = System.Drawing.Color.Red
        Me.Slider3.BarOuter = 0.61R
        Me.Slider3.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider3.BarShape = ZALVAREX.Win.[Shared].SymbolType.Wedge
        Me.Slider3.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider3.BorderGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Rectangular
        Me.Slider3.BorderLight = System.Drawing.Color.White
        Me.Slider3.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Raised
        Me.Slider3.BorderShadow = System.Drawing.Color.Silver
        Me.Slider3.BorderShape = ZALVAREX.Win.[Shared].SymbolType.Box
        Me.Slider3.Captions.AddRange(New ZALVAREX.Win.SliderComponent.CaptionItem() {Me.CaptionItem1})
        Me.Slider3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slider3.DigitalColor = System.Drawing.Color.Black
        Me.Slider3.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider3.Direction = 1
        Me.Slider3.InLineWidth = 2
        Me.Slider3.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider3.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Slider3.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Slider3.KnobGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Linear1Cylinder
        Me.Slider3.KnobInner = 0.62R
        Me.Slider3.KnobOuter = 0.29R
        Me.Slider3.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider3.KnobShape = ZALVAREX.Win.[Shared].SymbolType.Circle
        Me.Slider3.KnobWidth = 32
        Me.Slider3.Location = New System.Drawing.Point(347, 53)
        Me.Slider3.Max = 100.0R
        Me.Slider3.MouseControl = ZALVAREX.Win.SliderComponent.MouseControlType.Focus
        Me.Slider3.Name = "Slider3"
        Me.Slider3.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider3.OutLineWidth = 4
        Me.Slider3.Size = New System.Drawing.Size(116, 288)
        Me.Slider3.TabIndex = 36
        Me.Slider3.Tics.AddRange(New ZALVAREX.Win.SliderComponent.TicItem() {Me.TicItem1, Me.TicItem2})
        Me.Slider3.Value = 40.0R
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.SliderComponent.CaptionAlignType.Centered
        Me.CaptionItem1.Angle = 270
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.BorderWidth = 0
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Height = 22
        Me.CaptionItem1.Style = ZALVAREX.Win.SliderComponent.CaptionStyleType.Outline
        Me.CaptionItem1.Text = "Thermometer"
        Me.CaptionItem1.Width = 138
        Me.CaptionItem1.X = 16
        Me.CaptionItem1.Y = 211
        '
        'TicItem1
        '
        Me.TicItem1.BorderColor = System.Drawing.Color.Black
        Me.TicItem1.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem1.FillStartColor = System.Drawing.Color.Black
        Me.TicItem1.GradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Linear1Cylinder
        Me.TicItem1.Inner = 0.6R
        Me.TicItem1.MaxNumber = 100.0R
        Me.TicItem1.Num = 5
        Me.TicItem1.NumberColor = System.Drawing.Color.White
        Me.TicItem1.NumberFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem1.NumberPosition = 0.83R
        Me.TicItem1.Outer = 0.72R
        Me.TicItem1.StopValue = 100.0R
        Me.TicItem1.Width = 2
        '
        'TicItem2
        '
        Me.TicItem2.BorderColor = System.Drawing.Color.Black
        Me.TicItem2.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem2.FillStartColor = System.Drawing.Color.Black
        Me.TicItem2.GradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Linear1Cylinder
        Me.TicItem2.Inner = 0.64R
        Me.TicItem2.MajorTicNum = 4
        Me.TicItem2.MajorTicVisible = False
        Me.TicItem2.MaxNumber = 100.0R
        Me.TicItem2.Num = 20
        Me.TicItem2.NumberColor = System.Drawing.Color.Black
        Me.TicItem2.NumberFont = New System.Drawing.Font("Arial", 10.0!)
        Me.TicItem2.Numerical = False
        Me.TicItem2.Outer = 0.69R
        Me.TicItem2.StopValue = 100.0R
        Me.TicItem2.Width = 2
        '
        'Slider2
        '
        Me.Slider2.BackFillEndColor = System.Drawing.Color.Teal
        Me.Slider2.BackFillStartColor = System.Drawing.Color.Silver
        Me.Slider2.BackGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Linear1Cylinder
        Me.Slider2.BarBorderColor = System.Drawing.Color.Black
        Me.Slider2.BarBorderWidth = 0
        Me.Slider2.BarInner = 0.41R
        Me.Slider2.BarOffColor = System.Drawing.Color.Black
        Me.Slider2.BarOnColor = System.Drawing.Color.Red
        Me.Slider2.BarOuter = 0.46R
        Me.Slider2.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider2.BarStyle = ZALVAREX.Win.SliderComponent.BarStyleType.Slide
        Me.Slider2.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider2.BorderGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Rectangular
        Me.Slider2.BorderLight = System.Drawing.Color.White
        Me.Slider2.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Raised
        Me.Slider2.BorderShadow = System.Drawing.Color.Gray
        Me.Slider2.BorderShape = ZALVAREX.Win.[Shared].SymbolType.Box
        Me.Slider2.Captions.AddRange(New ZALVAREX.Win.SliderComponent.CaptionItem() {Me.CaptionItem1})
        Me.Slider2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider2.DigitalColor = System.Drawing.Color.Yellow
        Me.Slider2.DigitalFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slider2.DigitalFormat = "##0"
        Me.Slider2.DigitalStyle = ZALVAREX.Win.SliderComponent.DigitalStyleType.Digital
        Me.Slider2.DigitalX = 0.83R
        Me.Slider2.DigitalY = 0.54R
        Me.Slider2.Direction = 1
        Me.Slider2.InLineWidth = 2
        Me.Slider2.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider2.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Slider2.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Slider2.KnobGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Linear1Cylinder
        Me.Slider2.KnobInner = 0.62R
        Me.Slider2.KnobLibrary = 5
        Me.Slider2.KnobOuter = 0.29R
        Me.Slider2.KnobPicture = CType(resources.GetObject("Slider2.KnobPicture"), System.Drawing.Image)
        Me.Slider2.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider2.KnobShape = ZALVAREX.Win.[Shared].SymbolType.Rectangle
        Me.Slider2.KnobWidth = 32
        Me.Slider2.Location = New System.Drawing.Point(198, 53)
        Me.Slider2.Max = 100.0R
        Me.Slider2.Name = "Slider2"
        Me.Slider2.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider2.OutLineWidth = 4
        Me.Slider2.Size = New System.Drawing.Size(116, 288)
        Me.Slider2.TabIndex = 35
        Me.Slider2.Tics.AddRange(New ZALVAREX.Win.SliderComponent.TicItem() {Me.TicItem1, Me.TicItem2})
        Me.Slider2.Value = 50.0R
        '
        'Slider1
        '
        Me.Slider1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Slider1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Slider1.BackGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Linear1Cylinder
        Me.Slider1.BarBorderColor = System.Drawing.Color.Black
        Me.Slider1.BarBorderWidth = 0
        Me.Slider1.BarInner = 0.39R
        Me.Slider1.BarOffColor = System.Drawing.Color.Black
        Me.Slider1.BarOnColor = System.Drawing.Color.Red
        Me.Slider1.BarOnEnabled = False
        Me.Slider1.BarOuter = 0.56R
        Me.Slider1.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider1.BarShape = ZALVAREX.Win.[Shared].SymbolType.Triangle
        Me.Slider1.BarStop = 0.91R
        Me.Slider1.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider1.BorderGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Rectangular
        Me.Slider1.BorderLight = System.Drawing.Color.White
        Me.Slider1.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Raised
        Me.Slider1.BorderShadow = System.Drawing.Color.Blue
        Me.Slider1.BorderShape = ZALVAREX.Win.[Shared].SymbolType.Box
        Me.Slider1.Captions.AddRange(New ZALVAREX.Win.SliderComponent.CaptionItem() {Me.CaptionItem1})
        Me.Slider1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slider1.DigitalColor = System.Drawing.Color.Yellow
        Me.Slider1.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slider1.DigitalStyle = 1
        Me.Slider1.DigitalX = 0.48R
        Me.Slider1.DigitalY = 0.07R
        Me.Slider1.Direction = 1
        Me.Slider1.InLineWidth = 2
        Me.Slider1.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider1.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Slider1.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Slider1.KnobGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Linear1Cylinder
        Me.Slider1.KnobInner = 0.57R
        Me.Slider1.KnobOuter = 0.32R
        Me.Slider1.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider1.KnobShape = ZALVAREX.Win.[Shared].SymbolType.Rectangle
        Me.Slider1.KnobWidth = 12
        Me.Slider1.Location = New System.Drawing.Point(52, 53)
        Me.Slider1.Max = 100.0R
        Me.Slider1.MouseControl = ZALVAREX.Win.SliderComponent.MouseControlType.Focus
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider1.OutLineWidth = 4
        Me.Slider1.Size = New System.Drawing.Size(116, 288)
        Me.Slider1.TabIndex = 34
        Me.Slider1.Tics.AddRange(New ZALVAREX.Win.SliderComponent.TicItem() {Me.TicItem1, Me.TicItem2})
        Me.Slider1.Value = 20.0R
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Slider11
        '
        Me.Slider11.BackFillEndColor = System.Drawing.Color.Black
        Me.Slider11.BackFillStartColor = System.Drawing.Color.Black
        Me.Slider11.BackGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Planar0
        Me.Slider11.BarBorderColor = System.Drawing.Color.Black
        Me.Slider11.BarInner = 0.18R
        Me.Slider11.BarOffColor = System.Drawing.Color.Black
        Me.Slider11.BarOffLibrary = 9
        Me.Slider11.BarOffPicture = CType(resources.GetObject("Slider11.BarOffPicture"), System.Drawing.Image)
        Me.Slider11.BarOnColor = System.Drawing.Color.Red
        Me.Slider11.BarOnLibrary = 10
        Me.Slider11.BarOnPicture = CType(resources.GetObject("Slider11.BarOnPicture"), System.Drawing.Image)
        Me.Slider11.BarOuter = 0.75R
        Me.Slider11.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider11.BarStart = 0.0R
        Me.Slider11.BarStop = 1.0R
        Me.Slider11.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider11.BorderLight = System.Drawing.Color.LightGray
        Me.Slider11.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Sunken
        Me.Slider11.BorderShadow = System.Drawing.Color.Black
        Me.Slider11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider11.DigitalColor = System.Drawing.Color.Black
        Me.Slider11.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider11.Direction = 1
        Me.Slider11.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider11.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider11.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider11.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider11.KnobShape = ZALVAREX.Win.[Shared].SymbolType.Circle
        Me.Slider11.Location = New System.Drawing.Point(520, 53)
        Me.Slider11.Max = 100.0R
        Me.Slider11.Name = "Slider11"
        Me.Slider11.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider11.Size = New System.Drawing.Size(54, 264)
        Me.Slider11.TabIndex = 38
        Me.Slider11.Tics.AddRange(New ZALVAREX.Win.SliderComponent.TicItem() {Me.TicItem4, Me.TicItem5})
        Me.Slider11.Value = 50.0R
        '
        'TicItem4
        '
        Me.TicItem4.BorderColor = System.Drawing.Color.Black
        Me.TicItem4.BorderWidth = 0
        Me.TicItem4.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem4.FillStartColor = System.Drawing.Color.White
        Me.TicItem4.GradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Planar0
        Me.TicItem4.Inner = 0.37R
        Me.TicItem4.MaxNumber = 100.0R
        Me.TicItem4.NumberColor = System.Drawing.Color.White
        Me.TicItem4.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem4.NumberPosition = 0.84R
        Me.TicItem4.Outer = 0.61R
        Me.TicItem4.StartValue = 10.0R
        Me.TicItem4.StopValue = 90.0R
        Me.TicItem4.Width = 1
        '
        'TicItem5
        '
        Me.TicItem5.BorderColor = System.Drawing.Color.Black
        Me.TicItem5.BorderWidth = 0
        Me.TicItem5.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem5.FillStartColor = System.Drawing.Color.White
        Me.TicItem5.GradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Planar0
        Me.TicItem5.Inner = 0.43R
        Me.TicItem5.MajorTicVisible = False
        Me.TicItem5.MaxNumber = 100.0R
        Me.TicItem5.Num = 20
        Me.TicItem5.NumberColor = System.Drawing.Color.Black
        Me.TicItem5.NumberFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem5.Numerical = False
        Me.TicItem5.Outer = 0.55R
        Me.TicItem5.StartValue = 10.0R
        Me.TicItem5.StopValue = 90.0R
        Me.TicItem5.Width = 1
        '
        'lblThermometer
        '
        Me.lblThermometer.AutoSize = True
        Me.lblThermometer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThermometer.Location = New System.Drawing.Point(189, 30)
        Me.lblThermometer.Name = "lblThermometer"
        Me.lblThermometer.Size = New System.Drawing.Size(135, 16)
        Me.lblThermometer.TabIndex = 120
        Me.lblThermometer.Text = "Thermometer Demo"
        '
        'Slider12
        '
        Me.Slider12.BackFillEndColor = System.Drawing.Color.Gray
        Me.Slider12.BackFillStartColor = System.Drawing.Color.White
        Me.Slider12.BackGradientMode = 1
        Me.Slider12.BarBorderColor = System.Drawing.Color.Black
        Me.Slider12.BarBorderWidth = 0
        Me.Slider12.BarInner = 0.18R
        Me.Slider12.BarOffColor = System.Drawing.Color.Black
        Me.Slider12.BarOnColor = System.Drawing.Color.Red
        Me.Slider12.BarOnEnabled = False
        Me.Slider12.BarOuter = 0.19R
        Me.Slider12.BarPictureTransColor = System.Drawing.Color.Blue
        Me.Slider12.BarStart = 0.06R
        Me.Slider12.BarStop = 0.93R
        Me.Slider12.BarStyle = ZALVAREX.Win.SliderComponent.BarStyleType.Slide
        Me.Slider12.BorderColor = System.Drawing.Color.DarkGray
        Me.Slider12.BorderGradientMode = ZALVAREX.Win.SliderComponent.RadialGradientModeType.Planar0
        Me.Slider12.BorderLight = System.Drawing.Color.LightGray
        Me.Slider12.BorderMode = ZALVAREX.Win.SliderComponent.BorderModeType.Raised
        Me.Slider12.BorderShadow = System.Drawing.Color.Black
        Me.Slider12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider12.DigitalColor = System.Drawing.Color.Black
        Me.Slider12.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Slider12.Direction = 1
        Me.Slider12.InLineStyle = ZALVAREX.Win.SliderComponent.InLineStyleType.Lowered
        Me.Slider12.InLineWidth = 2
        Me.Slider12.KnobBorderColor = System.Drawing.Color.Black
        Me.Slider12.KnobFillEndColor = System.Drawing.Color.Black
        Me.Slider12.KnobFillStartColor = System.Drawing.Color.Red
        Me.Slider12.KnobInner = 0.0R
        Me.Slider12.KnobLibrary = 5
        Me.Slider12.KnobOuter = 0.43R
        Me.Slider12.KnobPicture = CType(resources.GetObject("Slider12.KnobPicture"), System.Drawing.Image)
        Me.Slider12.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Slider12.KnobWidth = 34
        Me.Slider12.Location = New System.Drawing.Point(480, 326)
        Me.Slider12.Max = 12.0R
        Me.Slider12.Name = "Slider12"
        Me.Slider12.Orientation = ZALVAREX.Win.SliderComponent.OrientationType.Vertical
        Me.Slider12.OutLineStyle = ZALVAREX.Win.SliderComponent.OutLineStyleType.Raised
        Me.Slider12.OutLineWidth = 0
        Me.Slider12.Size = New System.Drawing.Size(94, 232)
        Me.Slider12.SnapEnabled = True
        Me.Slider12.TabIndex = 121
        Me.Slider12.Tics.AddRange(New ZALVAREX.Win.SliderComponent.TicItem() {Me.TicItem6})
        '
        'TicItem6
        '
        Me.TicItem6.BorderColor = System.Drawing.Color.Black
        Me.TicItem6.FillEndColor = System.Drawing.Color.White
        Me.TicItem6.FillStartColor = System.Drawing.Color.Blue
        Me.TicItem6.Inner = 0.09R
        Me.TicItem6.MaxNumber = 39083.5R
        Me.TicItem6.MinNumber = 39083.0R
        Me.TicItem6.Num = 12
        Me.TicItem6.NumberColor = System.Drawing.Color.Black
        Me.TicItem6.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem6.NumberFormat = "HH:mm:ss"
        Me.TicItem6.NumberPosition = 0.74R
        Me.TicItem6.Outer = 0.74R
        Me.TicItem6.Shape = ZALVAREX.Win.[Shared].SymbolType.Star
        Me.TicItem6.StopValue = 12.0R
        Me.TicItem6.Width = 8
        '
        'ctlSliderDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Slider12)
        Me.Controls.Add(Me.lblThermometer)
        Me.Controls.Add(Me.Slider11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Slider3)
        Me.Controls.Add(Me.Slider2)
        Me.Controls.Add(Me.Slider1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlSliderDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Slider1 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents TicItem1 As ZALVAREX.Win.SliderComponent.TicItem
    Friend WithEvents TicItem2 As ZALVAREX.Win.SliderComponent.TicItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.SliderComponent.CaptionItem
    Friend WithEvents Slider2 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents Slider3 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Slider4 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents TicItem3 As ZALVAREX.Win.SliderComponent.TicItem
    Friend WithEvents Slider5 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents Slider6 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents Slider8 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents Slider7 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents Slider9 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents Slider10 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Slider11 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents TicItem4 As ZALVAREX.Win.SliderComponent.TicItem
    Friend WithEvents TicItem5 As ZALVAREX.Win.SliderComponent.TicItem
    Friend WithEvents lblThermometer As System.Windows.Forms.Label
    Friend WithEvents Slider12 As ZALVAREX.Win.SliderComponent.Slider
    Friend WithEvents TicItem6 As ZALVAREX.Win.SliderComponent.TicItem

End Class
