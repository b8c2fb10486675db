<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlLEDDemo
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlLEDDemo))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LedItem1 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem2 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedStyleItem14 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem13 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem12 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem11 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedItem41 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedStyleItem15 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedItem42 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedStyleItem16 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem10 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem9 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem8 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem7 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem4 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedStyleItem6 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedItem3 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem4 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedStyleItem5 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedItem5 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem6 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem7 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem8 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem9 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem10 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem11 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem12 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem13 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem14 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem15 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem16 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem17 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem18 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem19 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem20 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem21 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem22 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem23 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem24 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem25 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem26 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem27 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem28 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem29 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem30 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem31 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem32 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedStyleItem3 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.LedItem33 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem34 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem35 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem36 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem37 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem38 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem39 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedItem40 = New ZALVAREX.Win.LEDComponent.LedItem(Me.components)
        Me.LedStyleItem1 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.CaptionItem1 = New ZALVAREX.Win.LEDComponent.CaptionItem(Me.components)
        Me.LedStyleItem2 = New ZALVAREX.Win.LEDComponent.LedStyleItem(Me.components)
        Me.Led34 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led35 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led36 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led37 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Led31 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led32 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led33 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Led30 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led29 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led28 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led27 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led26 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led25 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led24 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led23 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led22 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led21 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led20 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led19 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led18 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led17 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led16 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led15 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led14 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led13 = New ZALVAREX.Win.LEDComponent.Led()
        Me.lblBinary = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Led12 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led11 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led10 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led9 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led8 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led7 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led6 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led5 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led4 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led3 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led2 = New ZALVAREX.Win.LEDComponent.Led()
        Me.Led1 = New ZALVAREX.Win.LEDComponent.Led()
        Me.chkGlassEffect = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'LedStyleItem14
        '
        Me.LedStyleItem14.Library = 15
        Me.LedStyleItem14.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem14.OffPicture = CType(resources.GetObject("LedStyleItem14.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem14.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem14.OnPicture = CType(resources.GetObject("LedStyleItem14.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem14.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem13
        '
        Me.LedStyleItem13.Library = 14
        Me.LedStyleItem13.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem13.OffPicture = CType(resources.GetObject("LedStyleItem13.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem13.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem13.OnPicture = CType(resources.GetObject("LedStyleItem13.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem13.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem12
        '
        Me.LedStyleItem12.Library = 13
        Me.LedStyleItem12.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem12.OffPicture = CType(resources.GetObject("LedStyleItem12.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem12.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem12.OnPicture = CType(resources.GetObject("LedStyleItem12.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem12.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem11
        '
        Me.LedStyleItem11.Library = 12
        Me.LedStyleItem11.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem11.OffPicture = CType(resources.GetObject("LedStyleItem11.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem11.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem11.OnPicture = CType(resources.GetObject("LedStyleItem11.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem11.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem15
        '
        Me.LedStyleItem15.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem15.OffPicture = CType(resources.GetObject("LedStyleItem15.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem15.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem15.OnPicture = CType(resources.GetObject("LedStyleItem15.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem15.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem16
        '
        Me.LedStyleItem16.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem16.OffPicture = CType(resources.GetObject("LedStyleItem16.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem16.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem16.OnPicture = CType(resources.GetObject("LedStyleItem16.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem16.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem10
        '
        Me.LedStyleItem10.Library = 4
        Me.LedStyleItem10.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem10.OffPicture = CType(resources.GetObject("LedStyleItem10.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem10.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem10.OnPicture = CType(resources.GetObject("LedStyleItem10.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem10.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem9
        '
        Me.LedStyleItem9.Library = 3
        Me.LedStyleItem9.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem9.OffPicture = CType(resources.GetObject("LedStyleItem9.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem9.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem9.OnPicture = CType(resources.GetObject("LedStyleItem9.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem9.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem8
        '
        Me.LedStyleItem8.Library = 2
        Me.LedStyleItem8.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem8.OffPicture = CType(resources.GetObject("LedStyleItem8.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem8.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem8.OnPicture = CType(resources.GetObject("LedStyleItem8.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem8.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem7
        '
        Me.LedStyleItem7.Library = 1
        Me.LedStyleItem7.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem7.OffPicture = CType(resources.GetObject("LedStyleItem7.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem7.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem7.OnPicture = CType(resources.GetObject("LedStyleItem7.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem7.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem4
        '
        Me.LedStyleItem4.Library = 5
        Me.LedStyleItem4.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem4.OffPicture = CType(resources.GetObject("LedStyleItem4.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem4.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem4.OnPicture = CType(resources.GetObject("LedStyleItem4.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem4.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem6
        '
        Me.LedStyleItem6.Library = 7
        Me.LedStyleItem6.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem6.OffPicture = CType(resources.GetObject("LedStyleItem6.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem6.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem6.OnPicture = CType(resources.GetObject("LedStyleItem6.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem6.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem5
        '
        Me.LedStyleItem5.Library = 6
        Me.LedStyleItem5.OffColor = System.Drawing.Color.Black
        Me.LedStyleItem5.OffPicture = CType(resources.GetObject("LedStyleItem5.OffPicture"), System.Drawing.Image)
        Me.LedStyleItem5.OnColor = System.Drawing.Color.Red
        Me.LedStyleItem5.OnPicture = CType(resources.GetObject("LedStyleItem5.OnPicture"), System.Drawing.Image)
        Me.LedStyleItem5.PictureTransColor = System.Drawing.Color.Blue
        '
        'LedStyleItem3
        '
        Me.LedStyleItem3.OffColor = System.Drawing.Color.FromArgb(64, 0, 0)
        Me.LedStyleItem3.OnColor = System.Drawing.Color.Yellow
        Me.LedStyleItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.LedStyleItem3.Shape = 1
        '
        'LedStyleItem1
        '
        Me.LedStyleItem1.OffColor = System.Drawing.Color.FromArgb(128, 64, 0)
        Me.LedStyleItem1.OnColor = System.Drawing.Color.Lime
        Me.LedStyleItem1.PictureTransColor = System.Drawing.Color.Blue
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = 4
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(0, 128, 128, 128)
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(0, 211, 211, 211)
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.BorderWidth = 0
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Text = "Loading..."
        Me.CaptionItem1.X = 67
        Me.CaptionItem1.Y = 6
        '
        'LedStyleItem2
        '
        Me.LedStyleItem2.OffColor = System.Drawing.Color.FromArgb(64, 0, 0)
        Me.LedStyleItem2.OnColor = System.Drawing.Color.Yellow
        Me.LedStyleItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.LedStyleItem2.Shape = 2
        '
        'Led34
        '
        Me.Led34.BackFillEndColor = System.Drawing.Color.Black
        Me.Led34.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led34.BackGradientMode = 0
        Me.Led34.BorderColor = System.Drawing.SystemColors.Control
        Me.Led34.BorderLight = System.Drawing.Color.White
        Me.Led34.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Led34.InLineWidth = 0
        Me.Led34.LedHeight = 24
        Me.Led34.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led34.LedSeparation = 8
        Me.Led34.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem14})
        Me.Led34.LedWidth = 22
        Me.Led34.Location = New System.Drawing.Point(510, 287)
        Me.Led34.MouseControl = 1
        Me.Led34.Name = "Led34"
        Me.Led34.OutLineWidth = 0
        Me.Led34.PosX = 2
        Me.Led34.PosY = 2
        Me.Led34.Size = New System.Drawing.Size(56, 28)
        Me.Led34.TabIndex = 130
        Me.Led34.Value = 2
        Me.Led34.ValueMode = 1
        '
        'Led35
        '
        Me.Led35.BackFillEndColor = System.Drawing.Color.Black
        Me.Led35.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led35.BackGradientMode = 0
        Me.Led35.BorderColor = System.Drawing.SystemColors.Control
        Me.Led35.BorderLight = System.Drawing.Color.White
        Me.Led35.BorderMode = 0
        Me.Led35.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Led35.InLineWidth = 0
        Me.Led35.LedHeight = 24
        Me.Led35.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led35.LedSeparation = 8
        Me.Led35.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem13})
        Me.Led35.LedWidth = 22
        Me.Led35.Location = New System.Drawing.Point(450, 287)
        Me.Led35.MouseControl = 1
        Me.Led35.Name = "Led35"
        Me.Led35.OutLineWidth = 0
        Me.Led35.PosX = 2
        Me.Led35.PosY = 2
        Me.Led35.Size = New System.Drawing.Size(56, 28)
        Me.Led35.TabIndex = 129
        Me.Led35.Value = 2
        Me.Led35.ValueMode = 1
        '
        'Led36
        '
        Me.Led36.BackFillEndColor = System.Drawing.Color.Black
        Me.Led36.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led36.BackGradientMode = 0
        Me.Led36.BorderColor = System.Drawing.SystemColors.Control
        Me.Led36.BorderLight = System.Drawing.Color.White
        Me.Led36.BorderMode = 0
        Me.Led36.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Led36.InLineWidth = 0
        Me.Led36.LedHeight = 24
        Me.Led36.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led36.LedSeparation = 8
        Me.Led36.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem12})
        Me.Led36.LedWidth = 22
        Me.Led36.Location = New System.Drawing.Point(390, 287)
        Me.Led36.MouseControl = 1
        Me.Led36.Name = "Led36"
        Me.Led36.OutLineWidth = 0
        Me.Led36.PosX = 2
        Me.Led36.PosY = 2
        Me.Led36.Size = New System.Drawing.Size(56, 28)
        Me.Led36.TabIndex = 128
        Me.Led36.Value = 2
        Me.Led36.ValueMode = 1
        '
        'Led37
        '
        Me.Led37.BackFillEndColor = System.Drawing.Color.Black
        Me.Led37.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led37.BackGradientMode = 0
        Me.Led37.BorderColor = System.Drawing.SystemColors.Control
        Me.Led37.BorderLight = System.Drawing.Color.White
        Me.Led37.BorderMode = 0
        Me.Led37.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Led37.InLineWidth = 0
        Me.Led37.LedHeight = 24
        Me.Led37.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led37.LedSeparation = 8
        Me.Led37.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem11})
        Me.Led37.LedWidth = 22
        Me.Led37.Location = New System.Drawing.Point(330, 287)
        Me.Led37.MouseControl = 1
        Me.Led37.Name = "Led37"
        Me.Led37.OutLineWidth = 0
        Me.Led37.PosX = 2
        Me.Led37.PosY = 2
        Me.Led37.Size = New System.Drawing.Size(56, 28)
        Me.Led37.TabIndex = 127
        Me.Led37.Value = 2
        Me.Led37.ValueMode = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(273, 441)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 15)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "Warning"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(273, 420)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 15)
        Me.Label9.TabIndex = 125
        Me.Label9.Text = "Low"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(273, 399)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 15)
        Me.Label10.TabIndex = 124
        Me.Label10.Text = "High"
        '
        'Led31
        '
        Me.Led31.BackFillEndColor = System.Drawing.Color.Black
        Me.Led31.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led31.BackGradientMode = 0
        Me.Led31.BorderColor = System.Drawing.SystemColors.Control
        Me.Led31.BorderGradientMode = 0
        Me.Led31.BorderLight = System.Drawing.Color.White
        Me.Led31.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Led31.GraphicSmooth = 1
        Me.Led31.InLineWidth = 0
        Me.Led31.LedHeight = 12
        Me.Led31.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem41})
        Me.Led31.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem15})
        Me.Led31.LedWidth = 12
        Me.Led31.Location = New System.Drawing.Point(253, 441)
        Me.Led31.MouseControl = 1
        Me.Led31.Name = "Led31"
        Me.Led31.OutLineStyle = 2
        Me.Led31.OutLineWidth = 1
        Me.Led31.PosX = 0
        Me.Led31.PosY = 0
        Me.Led31.Size = New System.Drawing.Size(14, 14)
        Me.Led31.TabIndex = 123
        Me.Led31.ValueMode = 1
        '
        'Led32
        '
        Me.Led32.BackFillEndColor = System.Drawing.Color.Black
        Me.Led32.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led32.BackGradientMode = 0
        Me.Led32.BorderColor = System.Drawing.SystemColors.Control
        Me.Led32.BorderGradientMode = 0
        Me.Led32.BorderLight = System.Drawing.Color.White
        Me.Led32.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Led32.GraphicSmooth = 1
        Me.Led32.InLineWidth = 0
        Me.Led32.LedHeight = 12
        Me.Led32.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem41})
        Me.Led32.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem15})
        Me.Led32.LedWidth = 12
        Me.Led32.Location = New System.Drawing.Point(253, 420)
        Me.Led32.MouseControl = 1
        Me.Led32.Name = "Led32"
        Me.Led32.OutLineStyle = 2
        Me.Led32.OutLineWidth = 1
        Me.Led32.PosX = 0
        Me.Led32.PosY = 0
        Me.Led32.Size = New System.Drawing.Size(14, 14)
        Me.Led32.TabIndex = 122
        Me.Led32.ValueMode = 1
        '
        'Led33
        '
        Me.Led33.BackFillEndColor = System.Drawing.Color.Black
        Me.Led33.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led33.BackGradientMode = 0
        Me.Led33.BorderColor = System.Drawing.SystemColors.Control
        Me.Led33.BorderGradientMode = 0
        Me.Led33.BorderLight = System.Drawing.Color.White
        Me.Led33.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Led33.GraphicSmooth = 1
        Me.Led33.InLineWidth = 0
        Me.Led33.LedHeight = 12
        Me.Led33.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem41})
        Me.Led33.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem15})
        Me.Led33.LedWidth = 12
        Me.Led33.Location = New System.Drawing.Point(253, 399)
        Me.Led33.MouseControl = 1
        Me.Led33.Name = "Led33"
        Me.Led33.OutLineStyle = 2
        Me.Led33.OutLineWidth = 1
        Me.Led33.PosX = 0
        Me.Led33.PosY = 0
        Me.Led33.Size = New System.Drawing.Size(14, 14)
        Me.Led33.TabIndex = 121
        Me.Led33.Value = 1
        Me.Led33.ValueMode = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(179, 441)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 15)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "Warning"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(179, 420)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 15)
        Me.Label6.TabIndex = 119
        Me.Label6.Text = "Low"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(179, 399)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 15)
        Me.Label7.TabIndex = 118
        Me.Label7.Text = "High"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(83, 441)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 15)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "Warning"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(83, 420)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 15)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "Low"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(83, 399)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 15)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "High"
        '
        'Led30
        '
        Me.Led30.BackFillEndColor = System.Drawing.Color.Black
        Me.Led30.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led30.BackGradientMode = 0
        Me.Led30.BorderColor = System.Drawing.SystemColors.Control
        Me.Led30.BorderGradientMode = 0
        Me.Led30.BorderLight = System.Drawing.Color.White
        Me.Led30.BorderMode = 0
        Me.Led30.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led30.GraphicSmooth = 1
        Me.Led30.InLineWidth = 0
        Me.Led30.LedHeight = 15
        Me.Led30.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem42})
        Me.Led30.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem16})
        Me.Led30.LedWidth = 15
        Me.Led30.Location = New System.Drawing.Point(157, 441)
        Me.Led30.Name = "Led30"
        Me.Led30.OutLineWidth = 0
        Me.Led30.PosX = 0
        Me.Led30.PosY = 0
        Me.Led30.Size = New System.Drawing.Size(15, 15)
        Me.Led30.TabIndex = 114
        Me.Led30.Value = 1
        Me.Led30.ValueMode = 1
        '
        'Led29
        '
        Me.Led29.BackFillEndColor = System.Drawing.Color.Black
        Me.Led29.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led29.BorderColor = System.Drawing.SystemColors.Control
        Me.Led29.BorderLight = System.Drawing.Color.White
        Me.Led29.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led29.GraphicSmooth = 1
        Me.Led29.InLineWidth = 0
        Me.Led29.LedHeight = 15
        Me.Led29.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem42})
        Me.Led29.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem16})
        Me.Led29.LedWidth = 15
        Me.Led29.Location = New System.Drawing.Point(157, 420)
        Me.Led29.Name = "Led29"
        Me.Led29.OutLineWidth = 0
        Me.Led29.PosX = 0
        Me.Led29.PosY = 0
        Me.Led29.Size = New System.Drawing.Size(15, 15)
        Me.Led29.TabIndex = 113
        Me.Led29.Value = 1
        Me.Led29.ValueMode = 1
        '
        'Led28
        '
        Me.Led28.BackFillEndColor = System.Drawing.Color.Black
        Me.Led28.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led28.BackGradientMode = 0
        Me.Led28.BorderColor = System.Drawing.SystemColors.Control
        Me.Led28.BorderGradientMode = 0
        Me.Led28.BorderLight = System.Drawing.Color.White
        Me.Led28.BorderMode = 0
        Me.Led28.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led28.GraphicSmooth = 1
        Me.Led28.InLineWidth = 0
        Me.Led28.LedHeight = 15
        Me.Led28.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem42})
        Me.Led28.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem16})
        Me.Led28.LedWidth = 15
        Me.Led28.Location = New System.Drawing.Point(157, 399)
        Me.Led28.Name = "Led28"
        Me.Led28.OutLineWidth = 0
        Me.Led28.PosX = 0
        Me.Led28.PosY = 0
        Me.Led28.Size = New System.Drawing.Size(15, 15)
        Me.Led28.TabIndex = 112
        Me.Led28.Value = 1
        Me.Led28.ValueMode = 1
        '
        'Led27
        '
        Me.Led27.BackFillEndColor = System.Drawing.Color.Black
        Me.Led27.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led27.BackGradientMode = 0
        Me.Led27.BorderColor = System.Drawing.SystemColors.Control
        Me.Led27.BorderGradientMode = 0
        Me.Led27.BorderLight = System.Drawing.Color.White
        Me.Led27.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led27.GraphicSmooth = 1
        Me.Led27.InLineWidth = 0
        Me.Led27.LedHeight = 12
        Me.Led27.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem41})
        Me.Led27.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem15})
        Me.Led27.LedWidth = 12
        Me.Led27.Location = New System.Drawing.Point(63, 441)
        Me.Led27.Name = "Led27"
        Me.Led27.OutLineStyle = 2
        Me.Led27.OutLineWidth = 1
        Me.Led27.PosX = 0
        Me.Led27.PosY = 0
        Me.Led27.Size = New System.Drawing.Size(14, 14)
        Me.Led27.TabIndex = 111
        Me.Led27.ValueMode = 1
        '
        'Led26
        '
        Me.Led26.BackFillEndColor = System.Drawing.Color.Black
        Me.Led26.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led26.BackGradientMode = 0
        Me.Led26.BorderColor = System.Drawing.SystemColors.Control
        Me.Led26.BorderGradientMode = 0
        Me.Led26.BorderLight = System.Drawing.Color.White
        Me.Led26.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led26.GraphicSmooth = 1
        Me.Led26.InLineWidth = 0
        Me.Led26.LedHeight = 12
        Me.Led26.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem41})
        Me.Led26.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem15})
        Me.Led26.LedWidth = 12
        Me.Led26.Location = New System.Drawing.Point(63, 420)
        Me.Led26.Name = "Led26"
        Me.Led26.OutLineStyle = 2
        Me.Led26.OutLineWidth = 1
        Me.Led26.PosX = 0
        Me.Led26.PosY = 0
        Me.Led26.Size = New System.Drawing.Size(14, 14)
        Me.Led26.TabIndex = 110
        Me.Led26.ValueMode = 1
        '
        'Led25
        '
        Me.Led25.BackFillEndColor = System.Drawing.Color.Black
        Me.Led25.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led25.BackGradientMode = 0
        Me.Led25.BorderColor = System.Drawing.SystemColors.Control
        Me.Led25.BorderGradientMode = 0
        Me.Led25.BorderLight = System.Drawing.Color.White
        Me.Led25.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led25.GraphicSmooth = 1
        Me.Led25.InLineWidth = 0
        Me.Led25.LedHeight = 12
        Me.Led25.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem41})
        Me.Led25.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem15})
        Me.Led25.LedWidth = 12
        Me.Led25.Location = New System.Drawing.Point(63, 399)
        Me.Led25.Name = "Led25"
        Me.Led25.OutLineStyle = 2
        Me.Led25.OutLineWidth = 1
        Me.Led25.PosX = 0
        Me.Led25.PosY = 0
        Me.Led25.Size = New System.Drawing.Size(14, 14)
        Me.Led25.TabIndex = 109
        Me.Led25.Value = 1
        Me.Led25.ValueMode = 1
        '
        'Led24
        '
        Me.Led24.BackFillEndColor = System.Drawing.Color.Black
        Me.Led24.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led24.BackGradientMode = 0
        Me.Led24.BorderColor = System.Drawing.SystemColors.Control
        Me.Led24.BorderLight = System.Drawing.Color.White
        Me.Led24.BorderMode = 0
        Me.Led24.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led24.InLineWidth = 0
        Me.Led24.LedHeight = 24
        Me.Led24.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led24.LedSeparation = 8
        Me.Led24.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem14})
        Me.Led24.LedWidth = 22
        Me.Led24.Location = New System.Drawing.Point(510, 251)
        Me.Led24.Name = "Led24"
        Me.Led24.OutLineWidth = 0
        Me.Led24.PosX = 2
        Me.Led24.PosY = 2
        Me.Led24.Size = New System.Drawing.Size(56, 28)
        Me.Led24.TabIndex = 108
        Me.Led24.Value = 2
        Me.Led24.ValueMode = 1
        '
        'Led23
        '
        Me.Led23.BackFillEndColor = System.Drawing.Color.Black
        Me.Led23.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led23.BackGradientMode = 0
        Me.Led23.BorderColor = System.Drawing.SystemColors.Control
        Me.Led23.BorderLight = System.Drawing.Color.White
        Me.Led23.BorderMode = 0
        Me.Led23.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led23.InLineWidth = 0
        Me.Led23.LedHeight = 24
        Me.Led23.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led23.LedSeparation = 8
        Me.Led23.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem13})
        Me.Led23.LedWidth = 22
        Me.Led23.Location = New System.Drawing.Point(450, 251)
        Me.Led23.Name = "Led23"
        Me.Led23.OutLineWidth = 0
        Me.Led23.PosX = 2
        Me.Led23.PosY = 2
        Me.Led23.Size = New System.Drawing.Size(56, 28)
        Me.Led23.TabIndex = 107
        Me.Led23.Value = 2
        Me.Led23.ValueMode = 1
        '
        'Led22
        '
        Me.Led22.BackFillEndColor = System.Drawing.Color.Black
        Me.Led22.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led22.BackGradientMode = 0
        Me.Led22.BorderColor = System.Drawing.SystemColors.Control
        Me.Led22.BorderLight = System.Drawing.Color.White
        Me.Led22.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led22.InLineWidth = 0
        Me.Led22.LedHeight = 24
        Me.Led22.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led22.LedSeparation = 8
        Me.Led22.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem12})
        Me.Led22.LedWidth = 22
        Me.Led22.Location = New System.Drawing.Point(390, 251)
        Me.Led22.Name = "Led22"
        Me.Led22.OutLineWidth = 0
        Me.Led22.PosX = 2
        Me.Led22.PosY = 2
        Me.Led22.Size = New System.Drawing.Size(56, 28)
        Me.Led22.TabIndex = 106
        Me.Led22.Value = 2
        Me.Led22.ValueMode = 1
        '
        'Led21
        '
        Me.Led21.BackFillEndColor = System.Drawing.Color.Black
        Me.Led21.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led21.BackGradientMode = 0
        Me.Led21.BorderColor = System.Drawing.SystemColors.Control
        Me.Led21.BorderLight = System.Drawing.Color.White
        Me.Led21.BorderMode = 0
        Me.Led21.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led21.InLineWidth = 0
        Me.Led21.LedHeight = 24
        Me.Led21.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led21.LedSeparation = 8
        Me.Led21.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem11})
        Me.Led21.LedWidth = 22
        Me.Led21.Location = New System.Drawing.Point(330, 251)
        Me.Led21.Name = "Led21"
        Me.Led21.OutLineWidth = 0
        Me.Led21.PosX = 2
        Me.Led21.PosY = 2
        Me.Led21.Size = New System.Drawing.Size(56, 28)
        Me.Led21.TabIndex = 105
        Me.Led21.Value = 2
        Me.Led21.ValueMode = 1
        '
        'Led20
        '
        Me.Led20.BackFillEndColor = System.Drawing.Color.Black
        Me.Led20.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led20.BackGradientMode = 0
        Me.Led20.BorderColor = System.Drawing.SystemColors.Control
        Me.Led20.BorderLight = System.Drawing.Color.White
        Me.Led20.BorderMode = 0
        Me.Led20.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led20.InLineWidth = 0
        Me.Led20.LedHeight = 24
        Me.Led20.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led20.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem10})
        Me.Led20.Location = New System.Drawing.Point(510, 127)
        Me.Led20.Name = "Led20"
        Me.Led20.OutLineWidth = 0
        Me.Led20.PosY = 0
        Me.Led20.Size = New System.Drawing.Size(56, 26)
        Me.Led20.TabIndex = 104
        Me.Led20.Value = 2
        '
        'Led19
        '
        Me.Led19.BackFillEndColor = System.Drawing.Color.Black
        Me.Led19.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led19.BackGradientMode = 0
        Me.Led19.BorderColor = System.Drawing.SystemColors.Control
        Me.Led19.BorderLight = System.Drawing.Color.White
        Me.Led19.BorderMode = 0
        Me.Led19.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led19.InLineWidth = 0
        Me.Led19.LedHeight = 24
        Me.Led19.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led19.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem9})
        Me.Led19.Location = New System.Drawing.Point(450, 127)
        Me.Led19.Name = "Led19"
        Me.Led19.OutLineWidth = 0
        Me.Led19.PosY = 0
        Me.Led19.Size = New System.Drawing.Size(56, 26)
        Me.Led19.TabIndex = 103
        Me.Led19.Value = 2
        '
        'Led18
        '
        Me.Led18.BackFillEndColor = System.Drawing.Color.Black
        Me.Led18.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led18.BackGradientMode = 0
        Me.Led18.BorderColor = System.Drawing.SystemColors.Control
        Me.Led18.BorderLight = System.Drawing.Color.White
        Me.Led18.BorderMode = 0
        Me.Led18.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led18.InLineWidth = 0
        Me.Led18.LedHeight = 24
        Me.Led18.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led18.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem8})
        Me.Led18.Location = New System.Drawing.Point(390, 127)
        Me.Led18.Name = "Led18"
        Me.Led18.OutLineWidth = 0
        Me.Led18.PosY = 0
        Me.Led18.Size = New System.Drawing.Size(56, 26)
        Me.Led18.TabIndex = 102
        Me.Led18.Value = 2
        '
        'Led17
        '
        Me.Led17.BackFillEndColor = System.Drawing.Color.Black
        Me.Led17.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led17.BackGradientMode = 0
        Me.Led17.BorderColor = System.Drawing.SystemColors.Control
        Me.Led17.BorderLight = System.Drawing.Color.White
        Me.Led17.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led17.InLineWidth = 0
        Me.Led17.LedHeight = 24
        Me.Led17.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led17.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem7})
        Me.Led17.Location = New System.Drawing.Point(330, 127)
        Me.Led17.Name = "Led17"
        Me.Led17.OutLineWidth = 0
        Me.Led17.PosY = 0
        Me.Led17.Size = New System.Drawing.Size(56, 26)
        Me.Led17.TabIndex = 101
        Me.Led17.Value = 2
        '
        'Led16
        '
        Me.Led16.BackFillEndColor = System.Drawing.Color.Black
        Me.Led16.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led16.BackGradientMode = 0
        Me.Led16.BorderColor = System.Drawing.SystemColors.Control
        Me.Led16.BorderLight = System.Drawing.Color.White
        Me.Led16.BorderMode = 0
        Me.Led16.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led16.InLineWidth = 0
        Me.Led16.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led16.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem4})
        Me.Led16.Location = New System.Drawing.Point(510, 88)
        Me.Led16.Name = "Led16"
        Me.Led16.OutLineWidth = 0
        Me.Led16.PosX = 3
        Me.Led16.PosY = 3
        Me.Led16.Size = New System.Drawing.Size(56, 24)
        Me.Led16.TabIndex = 100
        Me.Led16.Value = 2
        '
        'Led15
        '
        Me.Led15.BackFillEndColor = System.Drawing.Color.Black
        Me.Led15.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led15.BackGradientMode = 0
        Me.Led15.BorderColor = System.Drawing.SystemColors.Control
        Me.Led15.BorderLight = System.Drawing.Color.White
        Me.Led15.BorderMode = 0
        Me.Led15.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led15.InLineWidth = 0
        Me.Led15.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led15.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem6})
        Me.Led15.Location = New System.Drawing.Point(450, 88)
        Me.Led15.Name = "Led15"
        Me.Led15.OutLineWidth = 0
        Me.Led15.PosX = 3
        Me.Led15.PosY = 3
        Me.Led15.Size = New System.Drawing.Size(56, 24)
        Me.Led15.TabIndex = 99
        Me.Led15.Value = 1
        '
        'Led14
        '
        Me.Led14.BackFillEndColor = System.Drawing.Color.Black
        Me.Led14.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led14.BackGradientMode = 0
        Me.Led14.BorderColor = System.Drawing.SystemColors.Control
        Me.Led14.BorderLight = System.Drawing.Color.White
        Me.Led14.BorderMode = 0
        Me.Led14.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led14.InLineWidth = 0
        Me.Led14.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem3, Me.LedItem4})
        Me.Led14.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem5})
        Me.Led14.Location = New System.Drawing.Point(390, 88)
        Me.Led14.Name = "Led14"
        Me.Led14.OutLineWidth = 0
        Me.Led14.PosX = 3
        Me.Led14.PosY = 3
        Me.Led14.Size = New System.Drawing.Size(56, 24)
        Me.Led14.TabIndex = 98
        Me.Led14.Value = 1
        '
        'Led13
        '
        Me.Led13.BackFillEndColor = System.Drawing.Color.Black
        Me.Led13.BackFillStartColor = System.Drawing.SystemColors.Control
        Me.Led13.BackGradientMode = 0
        Me.Led13.BorderColor = System.Drawing.SystemColors.Control
        Me.Led13.BorderLight = System.Drawing.Color.White
        Me.Led13.BorderMode = 0
        Me.Led13.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led13.InLineWidth = 0
        Me.Led13.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2})
        Me.Led13.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem4})
        Me.Led13.Location = New System.Drawing.Point(330, 88)
        Me.Led13.Name = "Led13"
        Me.Led13.OutLineWidth = 0
        Me.Led13.PosX = 3
        Me.Led13.PosY = 3
        Me.Led13.Size = New System.Drawing.Size(56, 24)
        Me.Led13.TabIndex = 97
        Me.Led13.Value = 1
        '
        'lblBinary
        '
        Me.lblBinary.AutoSize = True
        Me.lblBinary.Location = New System.Drawing.Point(368, 530)
        Me.lblBinary.Name = "lblBinary"
        Me.lblBinary.Size = New System.Drawing.Size(14, 15)
        Me.lblBinary.TabIndex = 96
        Me.lblBinary.Text = "3"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(59, 508)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 16)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Binary Mode:"
        '
        'Led12
        '
        Me.Led12.BackColor = System.Drawing.Color.Black
        Me.Led12.BackFillEndColor = System.Drawing.Color.Blue
        Me.Led12.BackFillStartColor = System.Drawing.Color.FromArgb(0, 128, 255)
        Me.Led12.BackGradientMode = 0
        Me.Led12.BorderColor = System.Drawing.Color.White
        Me.Led12.BorderGradientMode = 0
        Me.Led12.BorderLight = System.Drawing.Color.White
        Me.Led12.BorderShadow = System.Drawing.Color.Black
        Me.Led12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Led12.InLineWidth = 0
        Me.Led12.LedHeight = 7
        Me.Led12.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32})
        Me.Led12.LedSeparation = 2
        Me.Led12.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem3})
        Me.Led12.LedWidth = 7
        Me.Led12.Location = New System.Drawing.Point(62, 527)
        Me.Led12.MouseControl = 1
        Me.Led12.Name = "Led12"
        Me.Led12.OutLineWidth = 3
        Me.Led12.PosX = 4
        Me.Led12.PosY = 4
        Me.Led12.Size = New System.Drawing.Size(302, 23)
        Me.Led12.TabIndex = 94
        Me.Led12.Value = 3
        Me.Led12.ValueMode = 1
        '
        'Led11
        '
        Me.Led11.BackColor = System.Drawing.Color.Black
        Me.Led11.BackFillEndColor = System.Drawing.Color.Black
        Me.Led11.BackFillStartColor = System.Drawing.Color.Black
        Me.Led11.BackGradientMode = 0
        Me.Led11.BorderColor = System.Drawing.SystemColors.Control
        Me.Led11.BorderGradientMode = 0
        Me.Led11.BorderLight = System.Drawing.Color.White
        Me.Led11.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led11.GraphicSmooth = 1
        Me.Led11.InLineWidth = 0
        Me.Led11.LedHeight = 8
        Me.Led11.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led11.LedSeparation = 2
        Me.Led11.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led11.LedWidth = 3
        Me.Led11.Location = New System.Drawing.Point(390, 527)
        Me.Led11.Name = "Led11"
        Me.Led11.OutLineStyle = 2
        Me.Led11.OutLineWidth = 1
        Me.Led11.PosX = 3
        Me.Led11.PosY = 5
        Me.Led11.Size = New System.Drawing.Size(208, 21)
        Me.Led11.TabIndex = 93
        Me.Led11.Value = 20
        '
        'Led10
        '
        Me.Led10.BackColor = System.Drawing.Color.Black
        Me.Led10.BackFillEndColor = System.Drawing.Color.Black
        Me.Led10.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led10.BorderColor = System.Drawing.SystemColors.Control
        Me.Led10.BorderGradientMode = 0
        Me.Led10.BorderLight = System.Drawing.Color.White
        Me.Led10.BorderShadow = System.Drawing.Color.Gray
        Me.Led10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led10.Direction = 1
        Me.Led10.GraphicSmooth = 1
        Me.Led10.InLineStyle = 1
        Me.Led10.InLineWidth = 0
        Me.Led10.LedHeight = 7
        Me.Led10.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10})
        Me.Led10.LedSeparation = 2
        Me.Led10.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led10.LedWidth = 8
        Me.Led10.Location = New System.Drawing.Point(477, 385)
        Me.Led10.Name = "Led10"
        Me.Led10.Orientation = 1
        Me.Led10.OutLineWidth = 1
        Me.Led10.PosX = 5
        Me.Led10.PosY = 8
        Me.Led10.Size = New System.Drawing.Size(20, 102)
        Me.Led10.TabIndex = 92
        Me.Led10.Value = 6
        '
        'Led9
        '
        Me.Led9.BackColor = System.Drawing.Color.Black
        Me.Led9.BackFillEndColor = System.Drawing.Color.Black
        Me.Led9.BackFillStartColor = System.Drawing.Color.FromArgb(0, 128, 255)
        Me.Led9.BackGradientMode = 0
        Me.Led9.BorderColor = System.Drawing.SystemColors.Control
        Me.Led9.BorderGradientMode = 6
        Me.Led9.BorderLight = System.Drawing.Color.Silver
        Me.Led9.BorderShadow = System.Drawing.Color.Black
        Me.Led9.Captions.AddRange(New ZALVAREX.Win.LEDComponent.CaptionItem() {Me.CaptionItem1})
        Me.Led9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led9.Effect = 1
        Me.Led9.InLineWidth = 3
        Me.Led9.LedHeight = 26
        Me.Led9.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10})
        Me.Led9.LedSeparation = 4
        Me.Led9.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem2})
        Me.Led9.LedWidth = 15
        Me.Led9.Location = New System.Drawing.Point(62, 251)
        Me.Led9.Name = "Led9"
        Me.Led9.OutLineWidth = 4
        Me.Led9.PosX = 2
        Me.Led9.PosY = 19
        Me.Led9.Size = New System.Drawing.Size(208, 64)
        Me.Led9.TabIndex = 91
        Me.Led9.Value = 3
        '
        'Led8
        '
        Me.Led8.BackColor = System.Drawing.Color.Black
        Me.Led8.BackFillEndColor = System.Drawing.Color.Black
        Me.Led8.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led8.BorderColor = System.Drawing.SystemColors.Control
        Me.Led8.BorderGradientMode = 0
        Me.Led8.BorderLight = System.Drawing.Color.White
        Me.Led8.BorderMode = 0
        Me.Led8.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led8.Direction = 1
        Me.Led8.GraphicSmooth = 1
        Me.Led8.InLineWidth = 0
        Me.Led8.LedHeight = 1
        Me.Led8.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led8.LedSeparation = 2
        Me.Led8.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led8.LedWidth = 16
        Me.Led8.Location = New System.Drawing.Point(216, 55)
        Me.Led8.Name = "Led8"
        Me.Led8.Orientation = 1
        Me.Led8.OutLineWidth = 0
        Me.Led8.PosX = 3
        Me.Led8.PosY = 4
        Me.Led8.Size = New System.Drawing.Size(22, 126)
        Me.Led8.TabIndex = 90
        Me.Led8.Value = 10
        '
        'Led7
        '
        Me.Led7.BackColor = System.Drawing.Color.Black
        Me.Led7.BackFillEndColor = System.Drawing.Color.Black
        Me.Led7.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led7.BorderColor = System.Drawing.SystemColors.Control
        Me.Led7.BorderGradientMode = 0
        Me.Led7.BorderLight = System.Drawing.Color.White
        Me.Led7.BorderMode = 0
        Me.Led7.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led7.Direction = 1
        Me.Led7.GraphicSmooth = 1
        Me.Led7.InLineWidth = 0
        Me.Led7.LedHeight = 1
        Me.Led7.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led7.LedSeparation = 2
        Me.Led7.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led7.LedWidth = 16
        Me.Led7.Location = New System.Drawing.Point(194, 55)
        Me.Led7.Name = "Led7"
        Me.Led7.Orientation = 1
        Me.Led7.OutLineWidth = 0
        Me.Led7.PosX = 3
        Me.Led7.PosY = 4
        Me.Led7.Size = New System.Drawing.Size(22, 126)
        Me.Led7.TabIndex = 89
        Me.Led7.Value = 36
        '
        'Led6
        '
        Me.Led6.BackColor = System.Drawing.Color.Black
        Me.Led6.BackFillEndColor = System.Drawing.Color.Black
        Me.Led6.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led6.BorderColor = System.Drawing.SystemColors.Control
        Me.Led6.BorderGradientMode = 0
        Me.Led6.BorderLight = System.Drawing.Color.White
        Me.Led6.BorderMode = 0
        Me.Led6.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led6.Direction = 1
        Me.Led6.GraphicSmooth = 1
        Me.Led6.InLineWidth = 0
        Me.Led6.LedHeight = 1
        Me.Led6.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led6.LedSeparation = 2
        Me.Led6.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led6.LedWidth = 16
        Me.Led6.Location = New System.Drawing.Point(172, 55)
        Me.Led6.Name = "Led6"
        Me.Led6.Orientation = 1
        Me.Led6.OutLineWidth = 0
        Me.Led6.PosX = 3
        Me.Led6.PosY = 4
        Me.Led6.Size = New System.Drawing.Size(22, 126)
        Me.Led6.TabIndex = 88
        Me.Led6.Value = 28
        '
        'Led5
        '
        Me.Led5.BackColor = System.Drawing.Color.Black
        Me.Led5.BackFillEndColor = System.Drawing.Color.Black
        Me.Led5.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led5.BorderColor = System.Drawing.SystemColors.Control
        Me.Led5.BorderGradientMode = 0
        Me.Led5.BorderLight = System.Drawing.Color.White
        Me.Led5.BorderMode = 0
        Me.Led5.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led5.Direction = 1
        Me.Led5.GraphicSmooth = 1
        Me.Led5.InLineWidth = 0
        Me.Led5.LedHeight = 1
        Me.Led5.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led5.LedSeparation = 2
        Me.Led5.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led5.LedWidth = 16
        Me.Led5.Location = New System.Drawing.Point(150, 55)
        Me.Led5.Name = "Led5"
        Me.Led5.Orientation = 1
        Me.Led5.OutLineWidth = 0
        Me.Led5.PosX = 3
        Me.Led5.PosY = 4
        Me.Led5.Size = New System.Drawing.Size(22, 126)
        Me.Led5.TabIndex = 87
        Me.Led5.Value = 18
        '
        'Led4
        '
        Me.Led4.BackColor = System.Drawing.Color.Black
        Me.Led4.BackFillEndColor = System.Drawing.Color.Black
        Me.Led4.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led4.BorderColor = System.Drawing.SystemColors.Control
        Me.Led4.BorderGradientMode = 0
        Me.Led4.BorderLight = System.Drawing.Color.White
        Me.Led4.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led4.Direction = 1
        Me.Led4.GraphicSmooth = 1
        Me.Led4.InLineWidth = 0
        Me.Led4.LedHeight = 1
        Me.Led4.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led4.LedSeparation = 2
        Me.Led4.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led4.LedWidth = 16
        Me.Led4.Location = New System.Drawing.Point(128, 55)
        Me.Led4.Name = "Led4"
        Me.Led4.Orientation = 1
        Me.Led4.OutLineWidth = 0
        Me.Led4.PosX = 3
        Me.Led4.PosY = 4
        Me.Led4.Size = New System.Drawing.Size(22, 126)
        Me.Led4.TabIndex = 86
        Me.Led4.Value = 19
        '
        'Led3
        '
        Me.Led3.BackColor = System.Drawing.Color.Black
        Me.Led3.BackFillEndColor = System.Drawing.Color.Black
        Me.Led3.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led3.BorderColor = System.Drawing.SystemColors.Control
        Me.Led3.BorderGradientMode = 0
        Me.Led3.BorderLight = System.Drawing.Color.White
        Me.Led3.BorderMode = 0
        Me.Led3.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led3.Direction = 1
        Me.Led3.GraphicSmooth = 1
        Me.Led3.InLineWidth = 0
        Me.Led3.LedHeight = 1
        Me.Led3.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led3.LedSeparation = 2
        Me.Led3.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led3.LedWidth = 16
        Me.Led3.Location = New System.Drawing.Point(106, 55)
        Me.Led3.Name = "Led3"
        Me.Led3.Orientation = 1
        Me.Led3.OutLineWidth = 0
        Me.Led3.PosX = 3
        Me.Led3.PosY = 4
        Me.Led3.Size = New System.Drawing.Size(22, 126)
        Me.Led3.TabIndex = 85
        Me.Led3.Value = 16
        '
        'Led2
        '
        Me.Led2.BackColor = System.Drawing.Color.Black
        Me.Led2.BackFillEndColor = System.Drawing.Color.Black
        Me.Led2.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led2.BorderColor = System.Drawing.SystemColors.Control
        Me.Led2.BorderGradientMode = 0
        Me.Led2.BorderLight = System.Drawing.Color.White
        Me.Led2.BorderMode = 0
        Me.Led2.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led2.Direction = 1
        Me.Led2.GraphicSmooth = 1
        Me.Led2.InLineWidth = 0
        Me.Led2.LedHeight = 1
        Me.Led2.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led2.LedSeparation = 2
        Me.Led2.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led2.LedWidth = 16
        Me.Led2.Location = New System.Drawing.Point(84, 55)
        Me.Led2.Name = "Led2"
        Me.Led2.Orientation = 1
        Me.Led2.OutLineWidth = 0
        Me.Led2.PosX = 3
        Me.Led2.PosY = 4
        Me.Led2.Size = New System.Drawing.Size(22, 126)
        Me.Led2.TabIndex = 84
        Me.Led2.Value = 25
        '
        'Led1
        '
        Me.Led1.BackColor = System.Drawing.Color.Black
        Me.Led1.BackFillEndColor = System.Drawing.Color.Black
        Me.Led1.BackFillStartColor = System.Drawing.Color.Gray
        Me.Led1.BorderColor = System.Drawing.SystemColors.Control
        Me.Led1.BorderGradientMode = 0
        Me.Led1.BorderLight = System.Drawing.Color.White
        Me.Led1.BorderMode = 0
        Me.Led1.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Led1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Led1.Direction = 1
        Me.Led1.GraphicSmooth = 1
        Me.Led1.InLineWidth = 0
        Me.Led1.LedHeight = 1
        Me.Led1.Leds.AddRange(New ZALVAREX.Win.LEDComponent.LedItem() {Me.LedItem1, Me.LedItem2, Me.LedItem3, Me.LedItem4, Me.LedItem5, Me.LedItem6, Me.LedItem7, Me.LedItem8, Me.LedItem9, Me.LedItem10,
            Me.LedItem11, Me.LedItem12, Me.LedItem13, Me.LedItem14, Me.LedItem15, Me.LedItem16, Me.LedItem17, Me.LedItem18, Me.LedItem19, Me.LedItem20,
            Me.LedItem21, Me.LedItem22, Me.LedItem23, Me.LedItem24, Me.LedItem25, Me.LedItem26, Me.LedItem27, Me.LedItem28, Me.LedItem29, Me.LedItem30,
            Me.LedItem31, Me.LedItem32, Me.LedItem33, Me.LedItem34, Me.LedItem35, Me.LedItem36, Me.LedItem37, Me.LedItem38, Me.LedItem39, Me.LedItem40})
        Me.Led1.LedSeparation = 2
        Me.Led1.LedStyles.AddRange(New ZALVAREX.Win.LEDComponent.LedStyleItem() {Me.LedStyleItem1})
        Me.Led1.LedWidth = 16
        Me.Led1.Location = New System.Drawing.Point(62, 55)
        Me.Led1.Name = "Led1"
        Me.Led1.Orientation = 1
        Me.Led1.OutLineWidth = 0
        Me.Led1.PosX = 3
        Me.Led1.PosY = 4
        Me.Led1.Size = New System.Drawing.Size(22, 126)
        Me.Led1.TabIndex = 83
        Me.Led1.Value = 15
        '
        'chkGlassEffect
        '
        Me.chkGlassEffect.AutoSize = True
        Me.chkGlassEffect.Checked = True
        Me.chkGlassEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGlassEffect.Location = New System.Drawing.Point(120, 334)
        Me.chkGlassEffect.Name = "chkGlassEffect"
        Me.chkGlassEffect.Size = New System.Drawing.Size(92, 19)
        Me.chkGlassEffect.TabIndex = 199
        Me.chkGlassEffect.Text = "Glass Effect"
        Me.chkGlassEffect.UseVisualStyleBackColor = True
        '
        'ctlLEDDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkGlassEffect)
        Me.Controls.Add(Me.Led34)
        Me.Controls.Add(Me.Led35)
        Me.Controls.Add(Me.Led36)
        Me.Controls.Add(Me.Led37)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Led31)
        Me.Controls.Add(Me.Led32)
        Me.Controls.Add(Me.Led33)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Led30)
        Me.Controls.Add(Me.Led29)
        Me.Controls.Add(Me.Led28)
        Me.Controls.Add(Me.Led27)
        Me.Controls.Add(Me.Led26)
        Me.Controls.Add(Me.Led25)
        Me.Controls.Add(Me.Led24)
        Me.Controls.Add(Me.Led23)
        Me.Controls.Add(Me.Led22)
        Me.Controls.Add(Me.Led21)
        Me.Controls.Add(Me.Led20)
        Me.Controls.Add(Me.Led19)
        Me.Controls.Add(Me.Led18)
        Me.Controls.Add(Me.Led17)
        Me.Controls.Add(Me.Led16)
        Me.Controls.Add(Me.Led15)
        Me.Controls.Add(Me.Led14)
        Me.Controls.Add(Me.Led13)
        Me.Controls.Add(Me.lblBinary)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Led12)
        Me.Controls.Add(Me.Led11)
        Me.Controls.Add(Me.Led10)
        Me.Controls.Add(Me.Led9)
        Me.Controls.Add(Me.Led8)
        Me.Controls.Add(Me.Led7)
        Me.Controls.Add(Me.Led6)
        Me.Controls.Add(Me.Led5)
        Me.Controls.Add(Me.Led4)
        Me.Controls.Add(Me.Led3)
        Me.Controls.Add(Me.Led2)
        Me.Controls.Add(Me.Led1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlLEDDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LedItem1 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem2 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem3 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem4 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem5 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem6 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem7 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem8 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem9 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem10 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem11 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem12 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem13 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem14 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem15 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem16 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem17 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem18 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem19 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem20 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem21 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem22 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem23 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem24 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem25 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem26 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem27 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem28 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem29 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem30 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem31 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem32 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem33 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem34 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem35 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem36 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem37 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem38 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem39 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedItem40 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.LEDComponent.CaptionItem
    Friend WithEvents LedStyleItem2 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem1 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem3 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem4 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem5 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem6 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem7 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem8 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem9 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem10 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem11 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem12 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem13 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem14 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedStyleItem15 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedItem41 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents LedStyleItem16 As ZALVAREX.Win.LEDComponent.LedStyleItem
    Friend WithEvents LedItem42 As ZALVAREX.Win.LEDComponent.LedItem
    Friend WithEvents Led34 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led35 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led36 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led37 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Led31 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led32 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led33 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Led30 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led29 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led28 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led27 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led26 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led25 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led24 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led23 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led22 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led21 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led20 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led19 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led18 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led17 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led16 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led15 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led14 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led13 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents lblBinary As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Led12 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led11 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led10 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led9 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led8 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led7 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led6 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led5 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led4 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led3 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led2 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents Led1 As ZALVAREX.Win.LEDComponent.Led
    Friend WithEvents chkGlassEffect As System.Windows.Forms.CheckBox
End Class
