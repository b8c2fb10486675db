<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlKnobDemo
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlKnobDemo))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.panContainer = New System.Windows.Forms.Panel()
        Me.picCursor = New System.Windows.Forms.PictureBox()
        Me.Knob4 = New ZALVAREX.Win.KnobComponent.Knob()
        Me.TicItem2 = New ZALVAREX.Win.KnobComponent.TicItem(Me.components)
        Me.Knob3 = New ZALVAREX.Win.KnobComponent.Knob()
        Me.Knob2 = New ZALVAREX.Win.KnobComponent.Knob()
        Me.Knob1 = New ZALVAREX.Win.KnobComponent.Knob()
        Me.AnnularItem1 = New ZALVAREX.Win.KnobComponent.AnnularItem(Me.components)
        Me.CaptionItem1 = New ZALVAREX.Win.KnobComponent.CaptionItem(Me.components)
        Me.TicItem1 = New ZALVAREX.Win.KnobComponent.TicItem(Me.components)
        Me.Knob5 = New ZALVAREX.Win.KnobComponent.Knob()
        Me.AnnularItem2 = New ZALVAREX.Win.KnobComponent.AnnularItem(Me.components)
        Me.Knob6 = New ZALVAREX.Win.KnobComponent.Knob()
        Me.btnStoporRun = New System.Windows.Forms.Button()
        Me.radFast = New System.Windows.Forms.RadioButton()
        Me.radSlow = New System.Windows.Forms.RadioButton()
        Me.cmbDirection = New System.Windows.Forms.ComboBox()
        Me.lblDirection = New System.Windows.Forms.Label()
        Me.lblPictureDemo = New System.Windows.Forms.Label()
        Me.lblKnobDemo1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkGlassEffect = New System.Windows.Forms.CheckBox()
        Me.panContainer.SuspendLayout()
        CType(Me.picCursor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'panContainer
        '
        Me.panContainer.BackColor = System.Drawing.Color.Blue
        Me.panContainer.Controls.Add(Me.picCursor)
        Me.panContainer.Location = New System.Drawing.Point(152, 314)
        Me.panContainer.Name = "panContainer"
        Me.panContainer.Size = New System.Drawing.Size(228, 228)
        Me.panContainer.TabIndex = 37
        '
        'picCursor
        '
        Me.picCursor.ErrorImage = CType(resources.GetObject("picCursor.ErrorImage"), System.Drawing.Image)
        Me.picCursor.Image = CType(resources.GetObject("picCursor.Image"), System.Drawing.Image)
        Me.picCursor.Location = New System.Drawing.Point(0, 0)
        Me.picCursor.Name = "picCursor"
        Me.picCursor.Size = New System.Drawing.Size(28, 28)
        Me.picCursor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCursor.TabIndex = 38
        Me.picCursor.TabStop = False
        '
        'Knob4
        '
        Me.Knob4.BackFillEndColor = System.Drawing.Color.Black
        Me.Knob4.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Knob4.BackGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.Knob4.BorderColor = System.Drawing.Color.DarkGray
        Me.Knob4.BorderLight = System.Drawing.Color.LightGray
        Me.Knob4.BorderMode = ZALVAREX.Win.KnobComponent.BorderModeType.All
        Me.Knob4.BorderShadow = System.Drawing.Color.Black
        Me.Knob4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Knob4.DigitalColor = System.Drawing.Color.White
        Me.Knob4.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Knob4.DigitalFormat = "##0"
        Me.Knob4.DigitalVisible = True
        Me.Knob4.Direction = ZALVAREX.Win.KnobComponent.DirectionType.Counterclockwise
        Me.Knob4.KnobBorderColor = System.Drawing.Color.Black
        Me.Knob4.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob4.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob4.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Knob4.KnobShadowWidth = 1
        Me.Knob4.Location = New System.Drawing.Point(234, 73)
        Me.Knob4.MarkBorderColor = System.Drawing.Color.Black
        Me.Knob4.MarkFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob4.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob4.MarkGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.Angular
        Me.Knob4.MarkGradientRotated = True
        Me.Knob4.MarkLength = 13
        Me.Knob4.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Knob4.MarkRadius = 0.53R
        Me.Knob4.MarkShape = ZALVAREX.Win.KnobComponent.MarkShapeType.TriangleLeft
        Me.Knob4.MarkWidth = 8
        Me.Knob4.Name = "Knob4"
        Me.Knob4.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Knob4.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob4.RotorShadowWidth = 1
        Me.Knob4.RotorWidth = 70
        Me.Knob4.Size = New System.Drawing.Size(181, 181)
        Me.Knob4.StartAngle = 60.0R
        Me.Knob4.TabIndex = 39
        Me.Knob4.Tics.AddRange(New ZALVAREX.Win.KnobComponent.TicItem() {Me.TicItem2})
        Me.Knob4.ValuePerTurn = 120.0R
        '
        'TicItem2
        '
        Me.TicItem2.BorderColor = System.Drawing.Color.Black
        Me.TicItem2.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem2.FillStartColor = System.Drawing.Color.Black
        Me.TicItem2.NumberColor = System.Drawing.Color.Black
        Me.TicItem2.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem2.NumberRadius = 0.8R
        Me.TicItem2.Radius = 0.7R
        Me.TicItem2.SpanAngle = 300.0R
        Me.TicItem2.StartAngle = 60.0R
        '
        'Knob3
        '
        Me.Knob3.BackFillEndColor = System.Drawing.Color.Black
        Me.Knob3.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Knob3.BackGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.Knob3.BorderColor = System.Drawing.Color.DarkGray
        Me.Knob3.BorderLight = System.Drawing.Color.LightGray
        Me.Knob3.BorderMode = ZALVAREX.Win.KnobComponent.BorderModeType.All
        Me.Knob3.BorderShadow = System.Drawing.Color.Black
        Me.Knob3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Knob3.DigitalColor = System.Drawing.Color.White
        Me.Knob3.DigitalFont = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Knob3.DigitalFormat = "##0"
        Me.Knob3.DigitalVisible = True
        Me.Knob3.KnobBorderColor = System.Drawing.Color.Black
        Me.Knob3.KnobBorderWidth = 0
        Me.Knob3.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob3.KnobFillStartColor = System.Drawing.Color.White
        Me.Knob3.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Knob3.KnobShadowWidth = 2
        Me.Knob3.KnobShape = ZALVAREX.Win.KnobComponent.ShapeType.Rectangle
        Me.Knob3.Location = New System.Drawing.Point(34, 435)
        Me.Knob3.MarkBorderColor = System.Drawing.Color.Black
        Me.Knob3.MarkBorderWidth = 0
        Me.Knob3.MarkFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob3.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob3.MarkLength = 16
        Me.Knob3.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Knob3.MarkRadius = 0.69R
        Me.Knob3.MarkShape = ZALVAREX.Win.KnobComponent.MarkShapeType.TriangleUp
        Me.Knob3.MarkWidth = 16
        Me.Knob3.Max = 200.0R
        Me.Knob3.Name = "Knob3"
        Me.Knob3.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob3.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Knob3.RotorVisible = False
        Me.Knob3.RotorWidth = 100
        Me.Knob3.Size = New System.Drawing.Size(106, 107)
        Me.Knob3.StartAngle = 270.0R
        Me.Knob3.TabIndex = 38
        Me.Knob3.ValuePerTurn = 50.0R
        '
        'Knob2
        '
        Me.Knob2.BackFillEndColor = System.Drawing.Color.Black
        Me.Knob2.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Knob2.BackGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.Knob2.BorderColor = System.Drawing.Color.DarkGray
        Me.Knob2.BorderLight = System.Drawing.Color.LightGray
        Me.Knob2.BorderMode = ZALVAREX.Win.KnobComponent.BorderModeType.All
        Me.Knob2.BorderShadow = System.Drawing.Color.Black
        Me.Knob2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Knob2.DigitalColor = System.Drawing.Color.White
        Me.Knob2.DigitalFont = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Knob2.DigitalFormat = "##0"
        Me.Knob2.DigitalVisible = True
        Me.Knob2.KnobBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob2.KnobBorderWidth = 0
        Me.Knob2.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob2.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob2.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Knob2.KnobShadowWidth = 2
        Me.Knob2.KnobShape = ZALVAREX.Win.KnobComponent.ShapeType.Rectangle
        Me.Knob2.Location = New System.Drawing.Point(34, 314)
        Me.Knob2.MarkBorderColor = System.Drawing.Color.Black
        Me.Knob2.MarkBorderWidth = 0
        Me.Knob2.MarkFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob2.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob2.MarkLength = 16
        Me.Knob2.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Knob2.MarkRadius = 0.69R
        Me.Knob2.MarkShape = ZALVAREX.Win.KnobComponent.MarkShapeType.TriangleUp
        Me.Knob2.MarkWidth = 16
        Me.Knob2.Max = 200.0R
        Me.Knob2.Name = "Knob2"
        Me.Knob2.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob2.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Knob2.RotorVisible = False
        Me.Knob2.RotorWidth = 100
        Me.Knob2.Size = New System.Drawing.Size(106, 107)
        Me.Knob2.StartAngle = 270.0R
        Me.Knob2.TabIndex = 35
        Me.Knob2.ValuePerTurn = 50.0R
        '
        'Knob1
        '
        Me.Knob1.Annulars.AddRange(New ZALVAREX.Win.KnobComponent.AnnularItem() {Me.AnnularItem1})
        Me.Knob1.BackFillEndColor = System.Drawing.Color.Black
        Me.Knob1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob1.BackGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.Knob1.BorderColor = System.Drawing.Color.DarkGray
        Me.Knob1.BorderLight = System.Drawing.Color.LightGray
        Me.Knob1.BorderShadow = System.Drawing.Color.Black
        Me.Knob1.Captions.AddRange(New ZALVAREX.Win.KnobComponent.CaptionItem() {Me.CaptionItem1})
        Me.Knob1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Knob1.DigitalColor = System.Drawing.Color.Black
        Me.Knob1.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Knob1.DigitalVisible = True
        Me.Knob1.DigitalY = 0.73R
        Me.Knob1.Effect = ZALVAREX.Win.KnobComponent.EffectType.Glass
        Me.Knob1.InLineWidth = 6
        Me.Knob1.KnobBorderColor = System.Drawing.Color.Black
        Me.Knob1.KnobFillEndColor = System.Drawing.Color.DarkGray
        Me.Knob1.KnobFillStartColor = System.Drawing.Color.White
        Me.Knob1.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Knob1.KnobShape = ZALVAREX.Win.KnobComponent.ShapeType.Ellipse
        Me.Knob1.Location = New System.Drawing.Point(37, 59)
        Me.Knob1.MarkBorderColor = System.Drawing.Color.Black
        Me.Knob1.MarkFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob1.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob1.MarkLength = 51
        Me.Knob1.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Knob1.MarkRadius = 0.55R
        Me.Knob1.MarkWidth = 12
        Me.Knob1.MouseControl = ZALVAREX.Win.KnobComponent.MouseControlType.Linear
        Me.Knob1.Name = "Knob1"
        Me.Knob1.OriginY = 0.61R
        Me.Knob1.OutLineWidth = 10
        Me.Knob1.RotorFillEndColor = System.Drawing.Color.Black
        Me.Knob1.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.Knob1.RotorVisible = False
        Me.Knob1.RotorWidth = 16
        Me.Knob1.Size = New System.Drawing.Size(187, 182)
        Me.Knob1.StartAngle = 135.0R
        Me.Knob1.TabIndex = 34
        Me.Knob1.Tics.AddRange(New ZALVAREX.Win.KnobComponent.TicItem() {Me.TicItem1})
        Me.Knob1.Value = 50.0R
        Me.Knob1.ValuePerTurn = 133.33R
        '
        'AnnularItem1
        '
        Me.AnnularItem1.BorderColor = System.Drawing.Color.Black
        Me.AnnularItem1.EndWidth = 16
        Me.AnnularItem1.FillEndColor = System.Drawing.Color.Red
        Me.AnnularItem1.FillStartColor = System.Drawing.Color.White
        Me.AnnularItem1.GradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.Radial
        Me.AnnularItem1.Radius = 0.48R
        Me.AnnularItem1.SpanAngle = 81.0R
        Me.AnnularItem1.StartAngle = 324.0R
        Me.AnnularItem1.StartWidth = 6
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.KnobComponent.AlignModeType.MiddleCenter
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.Gray
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.LightGray
        Me.CaptionItem1.BackShadowWidth = 5
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.Color = System.Drawing.Color.Black
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Height = 17
        Me.CaptionItem1.Style = ZALVAREX.Win.KnobComponent.CaptionStyleType.Rectangle
        Me.CaptionItem1.Text = "Gauge Demo"
        Me.CaptionItem1.X = 50
        Me.CaptionItem1.Y = 18
        '
        'TicItem1
        '
        Me.TicItem1.BorderColor = System.Drawing.Color.Black
        Me.TicItem1.FillEndColor = System.Drawing.Color.LightGray
        Me.TicItem1.FillStartColor = System.Drawing.Color.Black
        Me.TicItem1.NumberColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TicItem1.NumberFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicItem1.NumberRadius = 0.75R
        Me.TicItem1.Radius = 0.66R
        Me.TicItem1.SpanAngle = 270.0R
        Me.TicItem1.StartAngle = 135.0R
        Me.TicItem1.Width = 6
        '
        'Knob5
        '
        Me.Knob5.Annulars.AddRange(New ZALVAREX.Win.KnobComponent.AnnularItem() {Me.AnnularItem2})
        Me.Knob5.BackFillEndColor = System.Drawing.Color.Black
        Me.Knob5.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Knob5.BackGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.Knob5.BorderColor = System.Drawing.Color.DarkGray
        Me.Knob5.BorderLight = System.Drawing.Color.LightGray
        Me.Knob5.BorderMode = ZALVAREX.Win.KnobComponent.BorderModeType.All
        Me.Knob5.BorderShadow = System.Drawing.Color.Black
        Me.Knob5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Knob5.DigitalColor = System.Drawing.Color.White
        Me.Knob5.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Knob5.DigitalFormat = "##0"
        Me.Knob5.Direction = ZALVAREX.Win.KnobComponent.DirectionType.Counterclockwise
        Me.Knob5.KnobBorderColor = System.Drawing.Color.Black
        Me.Knob5.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob5.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob5.KnobGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.ForwardWardous
        Me.Knob5.KnobGradientRotated = True
        Me.Knob5.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Knob5.KnobShadowWidth = 1
        Me.Knob5.KnobShape = ZALVAREX.Win.KnobComponent.ShapeType.Triangle
        Me.Knob5.KnobWidth = 16
        Me.Knob5.Location = New System.Drawing.Point(417, 73)
        Me.Knob5.MarkBorderColor = System.Drawing.Color.Black
        Me.Knob5.MarkFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob5.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob5.MarkGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.Knob5.MarkGradientRotated = True
        Me.Knob5.MarkLength = 13
        Me.Knob5.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Knob5.MarkRadius = 0.52R
        Me.Knob5.MarkWidth = 8
        Me.Knob5.Name = "Knob5"
        Me.Knob5.RotorFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob5.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Knob5.RotorReflectionStyle = ZALVAREX.Win.KnobComponent.ReflectionStyleType.SemiCircle
        Me.Knob5.RotorShadowWidth = 1
        Me.Knob5.RotorVisible = False
        Me.Knob5.RotorWidth = 10
        Me.Knob5.Size = New System.Drawing.Size(181, 181)
        Me.Knob5.SnapEnabled = True
        Me.Knob5.SnapValue = 10.0R
        Me.Knob5.StartAngle = 60.0R
        Me.Knob5.TabIndex = 40
        Me.Knob5.Tics.AddRange(New ZALVAREX.Win.KnobComponent.TicItem() {Me.TicItem2})
        Me.Knob5.ValuePerTurn = 120.0R
        '
        'AnnularItem2
        '
        Me.AnnularItem2.BorderColor = System.Drawing.Color.Black
        Me.AnnularItem2.EndWidth = 11
        Me.AnnularItem2.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AnnularItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AnnularItem2.GradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.AnnularItem2.Radius = 0.7R
        Me.AnnularItem2.SpanAngle = 300.0R
        Me.AnnularItem2.StartAngle = 120.0R
        Me.AnnularItem2.StartWidth = 11
        '
        'Knob6
        '
        Me.Knob6.BackFillEndColor = System.Drawing.Color.White
        Me.Knob6.BackFillStartColor = System.Drawing.Color.White
        Me.Knob6.BackGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.Knob6.BorderColor = System.Drawing.Color.DarkGray
        Me.Knob6.BorderLight = System.Drawing.Color.LightGray
        Me.Knob6.BorderShadow = System.Drawing.Color.Black
        Me.Knob6.BorderShape = ZALVAREX.Win.KnobComponent.BorderShapeType.Picture
        Me.Knob6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Knob6.DigitalColor = System.Drawing.Color.Black
        Me.Knob6.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
        Me.Knob6.DigitalFormat = "##0"
        Me.Knob6.InLineWidth = 6
        Me.Knob6.KnobBorderColor = System.Drawing.Color.Black
        Me.Knob6.KnobFillEndColor = System.Drawing.Color.DarkGray
        Me.Knob6.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Knob6.KnobLength = 110
        Me.Knob6.KnobPicture = CType(resources.GetObject("Knob6.KnobPicture"), System.Drawing.Image)
        Me.Knob6.KnobPictureTransColor = System.Drawing.Color.White
        Me.Knob6.KnobShape = ZALVAREX.Win.KnobComponent.ShapeType.Pie
        Me.Knob6.KnobWidth = 114
        Me.Knob6.Location = New System.Drawing.Point(400, 314)
        Me.Knob6.MarkBorderColor = System.Drawing.Color.Black
        Me.Knob6.MarkFillEndColor = System.Drawing.Color.Red
        Me.Knob6.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Knob6.MarkGradientMode = ZALVAREX.Win.KnobComponent.GradientModeType.None
        Me.Knob6.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Knob6.MarkRadius = 0.57R
        Me.Knob6.MarkShape = ZALVAREX.Win.KnobComponent.MarkShapeType.Rectangle
        Me.Knob6.MarkWidth = 6
        Me.Knob6.Max = 70.0R
        Me.Knob6.Name = "Knob6"
        Me.Knob6.OutLineWidth = 10
        Me.Knob6.RotorFillEndColor = System.Drawing.Color.Black
        Me.Knob6.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.Knob6.RotorVisible = False
        Me.Knob6.Size = New System.Drawing.Size(190, 197)
        Me.Knob6.StartAngle = 270.0R
        Me.Knob6.TabIndex = 41
        Me.Knob6.Value = 1.0R
        Me.Knob6.ValuePerTurn = 70.0R
        '
        'btnStoporRun
        '
        Me.btnStoporRun.Location = New System.Drawing.Point(416, 521)
        Me.btnStoporRun.Name = "btnStoporRun"
        Me.btnStoporRun.Size = New System.Drawing.Size(58, 23)
        Me.btnStoporRun.TabIndex = 42
        Me.btnStoporRun.Text = "Stop"
        Me.btnStoporRun.UseVisualStyleBackColor = True
        '
        'radFast
        '
        Me.radFast.AutoSize = True
        Me.radFast.Location = New System.Drawing.Point(479, 524)
        Me.radFast.Name = "radFast"
        Me.radFast.Size = New System.Drawing.Size(49, 19)
        Me.radFast.TabIndex = 43
        Me.radFast.Text = "Fast"
        Me.radFast.UseVisualStyleBackColor = True
        '
        'radSlow
        '
        Me.radSlow.AutoSize = True
        Me.radSlow.Checked = True
        Me.radSlow.Location = New System.Drawing.Point(529, 524)
        Me.radSlow.Name = "radSlow"
        Me.radSlow.Size = New System.Drawing.Size(52, 19)
        Me.radSlow.TabIndex = 44
        Me.radSlow.TabStop = True
        Me.radSlow.Text = "Slow"
        Me.radSlow.UseVisualStyleBackColor = True
        '
        'cmbDirection
        '
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.Items.AddRange(New Object() {"0-Clockwise", "1-Counterclockwise"})
        Me.cmbDirection.Location = New System.Drawing.Point(478, 549)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.Size = New System.Drawing.Size(103, 23)
        Me.cmbDirection.TabIndex = 140
        '
        'lblDirection
        '
        Me.lblDirection.AutoSize = True
        Me.lblDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDirection.Location = New System.Drawing.Point(414, 552)
        Me.lblDirection.Name = "lblDirection"
        Me.lblDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDirection.Size = New System.Drawing.Size(59, 15)
        Me.lblDirection.TabIndex = 141
        Me.lblDirection.Text = "Direction:"
        '
        'lblPictureDemo
        '
        Me.lblPictureDemo.AutoSize = True
        Me.lblPictureDemo.BackColor = System.Drawing.SystemColors.Control
        Me.lblPictureDemo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPictureDemo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPictureDemo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPictureDemo.Location = New System.Drawing.Point(411, 285)
        Me.lblPictureDemo.Name = "lblPictureDemo"
        Me.lblPictureDemo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPictureDemo.Size = New System.Drawing.Size(170, 19)
        Me.lblPictureDemo.TabIndex = 142
        Me.lblPictureDemo.Text = "Cooler Control Demo"
        '
        'lblKnobDemo1
        '
        Me.lblKnobDemo1.AutoSize = True
        Me.lblKnobDemo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblKnobDemo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKnobDemo1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKnobDemo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKnobDemo1.Location = New System.Drawing.Point(450, 61)
        Me.lblKnobDemo1.Name = "lblKnobDemo1"
        Me.lblKnobDemo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKnobDemo1.Size = New System.Drawing.Size(109, 19)
        Me.lblKnobDemo1.TabIndex = 143
        Me.lblKnobDemo1.Text = "Knob Demo2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(268, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(109, 19)
        Me.Label1.TabIndex = 144
        Me.Label1.Text = "Knob Demo1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(166, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(172, 19)
        Me.Label2.TabIndex = 145
        Me.Label2.Text = "Cursor Control Demo"
        '
        'chkGlassEffect
        '
        Me.chkGlassEffect.AutoSize = True
        Me.chkGlassEffect.Checked = True
        Me.chkGlassEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGlassEffect.Location = New System.Drawing.Point(86, 250)
        Me.chkGlassEffect.Name = "chkGlassEffect"
        Me.chkGlassEffect.Size = New System.Drawing.Size(92, 19)
        Me.chkGlassEffect.TabIndex = 199
        Me.chkGlassEffect.Text = "Glass Effect"
        Me.chkGlassEffect.UseVisualStyleBackColor = True
        '
        'ctlKnobDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkGlassEffect)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblKnobDemo1)
        Me.Controls.Add(Me.lblPictureDemo)
        Me.Controls.Add(Me.cmbDirection)
        Me.Controls.Add(Me.lblDirection)
        Me.Controls.Add(Me.radSlow)
        Me.Controls.Add(Me.radFast)
        Me.Controls.Add(Me.btnStoporRun)
        Me.Controls.Add(Me.Knob6)
        Me.Controls.Add(Me.Knob5)
        Me.Controls.Add(Me.Knob4)
        Me.Controls.Add(Me.Knob3)
        Me.Controls.Add(Me.panContainer)
        Me.Controls.Add(Me.Knob2)
        Me.Controls.Add(Me.Knob1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlKnobDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.panContainer.ResumeLayout(False)
        Me.panContainer.PerformLayout()
        CType(Me.picCursor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Knob1 As ZALVAREX.Win.KnobComponent.Knob
    Friend WithEvents TicItem1 As ZALVAREX.Win.KnobComponent.TicItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.KnobComponent.CaptionItem
    Friend WithEvents AnnularItem1 As ZALVAREX.Win.KnobComponent.AnnularItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Knob2 As ZALVAREX.Win.KnobComponent.Knob
    Friend WithEvents panContainer As System.Windows.Forms.Panel
    Friend WithEvents picCursor As System.Windows.Forms.PictureBox
    Friend WithEvents Knob3 As ZALVAREX.Win.KnobComponent.Knob
    Friend WithEvents Knob4 As ZALVAREX.Win.KnobComponent.Knob
    Friend WithEvents TicItem2 As ZALVAREX.Win.KnobComponent.TicItem
    Friend WithEvents Knob5 As ZALVAREX.Win.KnobComponent.Knob
    Friend WithEvents AnnularItem2 As ZALVAREX.Win.KnobComponent.AnnularItem
    Friend WithEvents Knob6 As ZALVAREX.Win.KnobComponent.Knob
    Friend WithEvents btnStoporRun As System.Windows.Forms.Button
    Friend WithEvents radFast As System.Windows.Forms.RadioButton
    Friend WithEvents radSlow As System.Windows.Forms.RadioButton
    Friend WithEvents cmbDirection As System.Windows.Forms.ComboBox
    Public WithEvents lblDirection As System.Windows.Forms.Label
    Public WithEvents lblPictureDemo As System.Windows.Forms.Label
    Public WithEvents lblKnobDemo1 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkGlassEffect As System.Windows.Forms.CheckBox

End Class
