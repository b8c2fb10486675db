<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlSelectorDemo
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlSelectorDemo))
        Me.cmbMouseControl = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.Selector4 = New ZALVAREX.Win.SelectorComponent.Selector()
        Me.CaptionItem1 = New ZALVAREX.Win.SelectorComponent.CaptionItem(Me.components)
        Me.SelectionItem17 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem18 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem19 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem20 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem21 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem22 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem23 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.Selector3 = New ZALVAREX.Win.SelectorComponent.Selector()
        Me.SelectionItem14 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem15 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem16 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.Selector2 = New ZALVAREX.Win.SelectorComponent.Selector()
        Me.SelectionItem4 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem5 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem6 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem7 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem8 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem9 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem10 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem11 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem12 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem13 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.Selector1 = New ZALVAREX.Win.SelectorComponent.Selector()
        Me.SelectionItem1 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem2 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem3 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.lblWasher = New System.Windows.Forms.Label()
        Me.Selector5 = New ZALVAREX.Win.SelectorComponent.Selector()
        Me.SelectionItem24 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem25 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem26 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem27 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem28 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem29 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem30 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem31 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Selector6 = New ZALVAREX.Win.SelectorComponent.Selector()
        Me.SelectionItem32 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem33 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem34 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem35 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem36 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem37 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem38 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem39 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem40 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.SelectionItem41 = New ZALVAREX.Win.SelectorComponent.SelectionItem(Me.components)
        Me.picSelectorItem0 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem1 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem2 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem3 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem4 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem5 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem6 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem7 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem8 = New System.Windows.Forms.PictureBox()
        Me.picSelectorItem9 = New System.Windows.Forms.PictureBox()
        Me.lblPictureSelector = New System.Windows.Forms.Label()
        CType(Me.picSelectorItem0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectorItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbMouseControl
        '
        Me.cmbMouseControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMouseControl.Items.AddRange(New Object() {"0-None", "1-Relative", "2-SnapTo", "3-Click"})
        Me.cmbMouseControl.Location = New System.Drawing.Point(177, 176)
        Me.cmbMouseControl.Name = "cmbMouseControl"
        Me.cmbMouseControl.Size = New System.Drawing.Size(81, 23)
        Me.cmbMouseControl.TabIndex = 114
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(84, 179)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(87, 15)
        Me.Label44.TabIndex = 115
        Me.Label44.Text = "MouseControl:"
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.BackColor = System.Drawing.SystemColors.Control
        Me.lblValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValue.Location = New System.Drawing.Point(31, 472)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblValue.Size = New System.Drawing.Size(21, 22)
        Me.lblValue.TabIndex = 118
        Me.lblValue.Text = "0"
        '
        'Selector4
        '
        Me.Selector4.BackFillEndColor = System.Drawing.Color.Black
        Me.Selector4.BackFillStartColor = System.Drawing.Color.Gray
        Me.Selector4.BackPicture = CType(resources.GetObject("Selector4.BackPicture"), System.Drawing.Image)
        Me.Selector4.BorderColor = System.Drawing.Color.DarkGray
        Me.Selector4.BorderLight = System.Drawing.Color.White
        Me.Selector4.BorderMode = 1
        Me.Selector4.BorderShadow = System.Drawing.Color.Gray
        Me.Selector4.Captions.AddRange(New ZALVAREX.Win.SelectorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Selector4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selector4.HighLight = True
        Me.Selector4.HighLightColor = System.Drawing.Color.Red
        Me.Selector4.HighLightFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selector4.InLineWidth = 4
        Me.Selector4.KnobBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector4.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Selector4.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Selector4.KnobGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.VerticalEx
        Me.Selector4.KnobGradientRotated = True
        Me.Selector4.KnobLength = 97
        Me.Selector4.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Selector4.KnobShadowWidth = 1
        Me.Selector4.KnobShape = ZALVAREX.Win.SelectorComponent.KnobShape.Barrel
        Me.Selector4.KnobWidth = 16
        Me.Selector4.Location = New System.Drawing.Point(341, 369)
        Me.Selector4.MarkBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector4.MarkFillEndColor = System.Drawing.Color.Red
        Me.Selector4.MarkFillStartColor = System.Drawing.Color.White
        Me.Selector4.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Selector4.MarkShape = ZALVAREX.Win.SelectorComponent.MarkShape.Triangle
        Me.Selector4.MarkWidth = 2
        Me.Selector4.MouseControl = 3
        Me.Selector4.Name = "Selector4"
        Me.Selector4.OriginX = 0.49R
        Me.Selector4.OriginY = 0.48R
        Me.Selector4.OutLineWidth = 6
        Me.Selector4.RotorFillEndColor = System.Drawing.Color.Black
        Me.Selector4.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.Selector4.RotorVisible = False
        Me.Selector4.SelectionRadius = 0.73R
        Me.Selector4.Selections.AddRange(New ZALVAREX.Win.SelectorComponent.SelectionItem() {Me.SelectionItem17, Me.SelectionItem18, Me.SelectionItem19, Me.SelectionItem20, Me.SelectionItem21, Me.SelectionItem22, Me.SelectionItem23})
        Me.Selector4.Size = New System.Drawing.Size(224, 224)
        Me.Selector4.SpanAngle = 270.0R
        Me.Selector4.StartAngle = 135.0R
        Me.Selector4.TabIndex = 37
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.SelectorComponent.CaptionAlignMode.Center
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.Gray
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.LightGray
        Me.CaptionItem1.BackShadowWidth = 4
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Style = ZALVAREX.Win.SelectorComponent.CaptionStyle.RaisedPanel
        Me.CaptionItem1.Text = "Switch Demo"
        Me.CaptionItem1.Width = 82
        Me.CaptionItem1.X = 74
        Me.CaptionItem1.Y = 178
        '
        'SelectionItem17
        '
        Me.SelectionItem17.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem17.Caption = "OFF"
        Me.SelectionItem17.CaptionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SelectionItem17.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem17.CaptionOffsetX = -7
        Me.SelectionItem17.CaptionOffsetY = 14
        Me.SelectionItem17.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.RaisedPanel
        Me.SelectionItem17.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem17.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem17.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.DiagonalFront
        Me.SelectionItem17.Length = 12
        Me.SelectionItem17.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem17.WaveFile = Nothing
        '
        'SelectionItem18
        '
        Me.SelectionItem18.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem18.Caption = "Test 1"
        Me.SelectionItem18.CaptionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SelectionItem18.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem18.CaptionLinePoint1OffsetsetX = -6
        Me.SelectionItem18.CaptionLinePoint3OffsetsetX = -2
        Me.SelectionItem18.CaptionOffsetX = -19
        Me.SelectionItem18.CaptionOffsetY = -11
        Me.SelectionItem18.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.RaisedPanel
        Me.SelectionItem18.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem18.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem18.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.DiagonalFront
        Me.SelectionItem18.Length = 12
        Me.SelectionItem18.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem18.WaveFile = Nothing
        '
        'SelectionItem19
        '
        Me.SelectionItem19.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem19.Caption = "Test 2"
        Me.SelectionItem19.CaptionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SelectionItem19.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem19.CaptionOffsetX = -24
        Me.SelectionItem19.CaptionOffsetY = -13
        Me.SelectionItem19.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.RaisedPanel
        Me.SelectionItem19.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem19.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem19.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.DiagonalFront
        Me.SelectionItem19.Length = 12
        Me.SelectionItem19.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem19.WaveFile = Nothing
        '
        'SelectionItem20
        '
        Me.SelectionItem20.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem20.Caption = "Standard"
        Me.SelectionItem20.CaptionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SelectionItem20.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem20.CaptionOffsetX = -27
        Me.SelectionItem20.CaptionOffsetY = -14
        Me.SelectionItem20.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.RaisedPanel
        Me.SelectionItem20.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem20.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem20.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.DiagonalFront
        Me.SelectionItem20.Length = 12
        Me.SelectionItem20.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem20.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Ellipse
        Me.SelectionItem20.WaveFile = Nothing
        Me.SelectionItem20.Width = 10
        '
        'SelectionItem21
        '
        Me.SelectionItem21.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem21.Caption = "Mode 1"
        Me.SelectionItem21.CaptionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SelectionItem21.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem21.CaptionOffsetX = 6
        Me.SelectionItem21.CaptionOffsetY = -11
        Me.SelectionItem21.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.RaisedPanel
        Me.SelectionItem21.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem21.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem21.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.DiagonalFront
        Me.SelectionItem21.Length = 12
        Me.SelectionItem21.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem21.WaveFile = Nothing
        '
        'SelectionItem22
        '
        Me.SelectionItem22.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem22.Caption = "Mode 2"
        Me.SelectionItem22.CaptionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SelectionItem22.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem22.CaptionOffsetX = -15
        Me.SelectionItem22.CaptionOffsetY = -11
        Me.SelectionItem22.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.RaisedPanel
        Me.SelectionItem22.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem22.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem22.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.DiagonalFront
        Me.SelectionItem22.Length = 12
        Me.SelectionItem22.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem22.WaveFile = Nothing
        '
        'SelectionItem23
        '
        Me.SelectionItem23.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem23.Caption = "Auto"
        Me.SelectionItem23.CaptionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SelectionItem23.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem23.CaptionOffsetX = 4
        Me.SelectionItem23.CaptionOffsetY = 11
        Me.SelectionItem23.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.RaisedPanel
        Me.SelectionItem23.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem23.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem23.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.DiagonalFront
        Me.SelectionItem23.Length = 12
        Me.SelectionItem23.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem23.WaveFile = Nothing
        '
        'Selector3
        '
        Me.Selector3.BackFillEndColor = System.Drawing.Color.Black
        Me.Selector3.BackFillStartColor = System.Drawing.Color.Gray
        Me.Selector3.BackGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector3.BorderColor = System.Drawing.Color.DarkGray
        Me.Selector3.BorderLight = System.Drawing.Color.LightGray
        Me.Selector3.BorderMode = 1
        Me.Selector3.BorderShadow = System.Drawing.Color.Black
        Me.Selector3.BorderShape = ZALVAREX.Win.SelectorComponent.SelectorShape.Arc
        Me.Selector3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selector3.Direction = 1
        Me.Selector3.HighLight = True
        Me.Selector3.HighLightColor = System.Drawing.Color.Yellow
        Me.Selector3.HighLightFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selector3.InLineWidth = 4
        Me.Selector3.KnobBorderColor = System.Drawing.Color.Black
        Me.Selector3.KnobFillEndColor = System.Drawing.Color.DarkGray
        Me.Selector3.KnobFillStartColor = System.Drawing.Color.White
        Me.Selector3.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Selector3.KnobShadowWidth = 2
        Me.Selector3.Location = New System.Drawing.Point(369, 14)
        Me.Selector3.MarkBorderColor = System.Drawing.Color.Black
        Me.Selector3.MarkFillEndColor = System.Drawing.Color.Red
        Me.Selector3.MarkFillStartColor = System.Drawing.Color.White
        Me.Selector3.MarkLength = 7
        Me.Selector3.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Selector3.MarkRadius = 0.51R
        Me.Selector3.MarkWidth = 8
        Me.Selector3.Name = "Selector3"
        Me.Selector3.OriginY = 0.59R
        Me.Selector3.OutLineWidth = 3
        Me.Selector3.RotorFillEndColor = System.Drawing.Color.Black
        Me.Selector3.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.Selector3.SelectionRadius = 0.9R
        Me.Selector3.Selections.AddRange(New ZALVAREX.Win.SelectorComponent.SelectionItem() {Me.SelectionItem14, Me.SelectionItem15, Me.SelectionItem16})
        Me.Selector3.Size = New System.Drawing.Size(177, 155)
        Me.Selector3.SpanAngle = 90.0R
        Me.Selector3.StartAngle = 315.0R
        Me.Selector3.TabIndex = 36
        '
        'SelectionItem14
        '
        Me.SelectionItem14.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem14.Caption = "Off"
        Me.SelectionItem14.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem14.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem14.CaptionOffsetX = 2
        Me.SelectionItem14.CaptionOffsetY = -10
        Me.SelectionItem14.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem14.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem14.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem14.ShadowWidth = 3
        Me.SelectionItem14.WaveFile = Nothing
        '
        'SelectionItem15
        '
        Me.SelectionItem15.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem15.Caption = "On"
        Me.SelectionItem15.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem15.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem15.CaptionOffsetX = 3
        Me.SelectionItem15.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem15.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem15.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem15.ShadowWidth = 3
        Me.SelectionItem15.WaveFile = Nothing
        '
        'SelectionItem16
        '
        Me.SelectionItem16.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem16.Caption = "Manual"
        Me.SelectionItem16.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem16.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem16.CaptionOffsetX = -8
        Me.SelectionItem16.CaptionOffsetY = -11
        Me.SelectionItem16.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem16.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem16.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem16.ShadowWidth = 3
        Me.SelectionItem16.WaveFile = Nothing
        '
        'Selector2
        '
        Me.Selector2.BackFillEndColor = System.Drawing.Color.Black
        Me.Selector2.BackFillStartColor = System.Drawing.Color.Gray
        Me.Selector2.BackGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector2.BorderColor = System.Drawing.Color.DarkGray
        Me.Selector2.BorderLight = System.Drawing.Color.LightGray
        Me.Selector2.BorderMode = 1
        Me.Selector2.BorderShadow = System.Drawing.Color.Black
        Me.Selector2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selector2.HighLightColor = System.Drawing.Color.Yellow
        Me.Selector2.HighLightFont = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Selector2.InLineWidth = 4
        Me.Selector2.KnobBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector2.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector2.KnobFillStartColor = System.Drawing.Color.White
        Me.Selector2.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Selector2.KnobShadowWidth = 2
        Me.Selector2.KnobShape = ZALVAREX.Win.SelectorComponent.KnobShape.Spade
        Me.Selector2.Location = New System.Drawing.Point(58, 369)
        Me.Selector2.MarkBorderColor = System.Drawing.Color.Black
        Me.Selector2.MarkBorderWidth = 0
        Me.Selector2.MarkFillEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Selector2.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector2.MarkLength = 8
        Me.Selector2.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Selector2.MarkRadius = 0.38R
        Me.Selector2.MarkShape = ZALVAREX.Win.SelectorComponent.MarkShape.Rectangle
        Me.Selector2.MarkWidth = 8
        Me.Selector2.MouseControl = 2
        Me.Selector2.Name = "Selector2"
        Me.Selector2.OutLineWidth = 7
        Me.Selector2.RotorFillEndColor = System.Drawing.Color.Black
        Me.Selector2.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.Selector2.RotorVisible = False
        Me.Selector2.Selections.AddRange(New ZALVAREX.Win.SelectorComponent.SelectionItem() {Me.SelectionItem4, Me.SelectionItem5, Me.SelectionItem6, Me.SelectionItem7, Me.SelectionItem8, Me.SelectionItem9, Me.SelectionItem10, Me.SelectionItem11, Me.SelectionItem12, Me.SelectionItem13})
        Me.Selector2.Size = New System.Drawing.Size(247, 224)
        Me.Selector2.SpanAngle = 360.0R
        Me.Selector2.StartAngle = 270.0R
        Me.Selector2.TabIndex = 35
        '
        'SelectionItem4
        '
        Me.SelectionItem4.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem4.Caption = "Stop"
        Me.SelectionItem4.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem4.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem4.CaptionOffsetX = -13
        Me.SelectionItem4.CaptionOffsetY = -14
        Me.SelectionItem4.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem4.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem4.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem4.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectangle
        Me.SelectionItem4.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\ding.wav"
        Me.SelectionItem4.Width = 10
        '
        'SelectionItem5
        '
        Me.SelectionItem5.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem5.BorderWidth = 0
        Me.SelectionItem5.Caption = "Quick Wash"
        Me.SelectionItem5.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem5.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem5.CaptionOffsetX = 1
        Me.SelectionItem5.CaptionOffsetY = -6
        Me.SelectionItem5.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem5.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem5.Length = 2
        Me.SelectionItem5.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem5.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem5.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem5.Width = 36
        '
        'SelectionItem6
        '
        Me.SelectionItem6.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem6.BorderWidth = 0
        Me.SelectionItem6.Caption = "60"
        Me.SelectionItem6.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem6.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem6.CaptionOffsetX = 3
        Me.SelectionItem6.CaptionOffsetY = -1
        Me.SelectionItem6.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem6.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem6.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem6.Length = 2
        Me.SelectionItem6.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem6.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem6.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem6.Width = 36
        '
        'SelectionItem7
        '
        Me.SelectionItem7.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem7.BorderWidth = 0
        Me.SelectionItem7.Caption = "90"
        Me.SelectionItem7.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem7.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem7.CaptionOffsetX = 4
        Me.SelectionItem7.CaptionOffsetY = 1
        Me.SelectionItem7.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem7.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem7.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem7.Length = 2
        Me.SelectionItem7.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem7.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem7.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem7.Width = 36
        '
        'SelectionItem8
        '
        Me.SelectionItem8.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem8.BorderWidth = 0
        Me.SelectionItem8.Caption = "Dry"
        Me.SelectionItem8.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem8.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem8.CaptionOffsetX = 3
        Me.SelectionItem8.CaptionOffsetY = 6
        Me.SelectionItem8.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem8.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem8.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem8.Length = 2
        Me.SelectionItem8.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem8.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem8.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem8.Width = 24
        '
        'SelectionItem9
        '
        Me.SelectionItem9.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem9.BorderWidth = 0
        Me.SelectionItem9.Caption = "Cotton"
        Me.SelectionItem9.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem9.CaptionLineColor = System.Drawing.Color.White
        Me.SelectionItem9.CaptionLinePoint1OffsetsetX = 1
        Me.SelectionItem9.CaptionLinePoint1OffsetsetY = 2
        Me.SelectionItem9.CaptionLinePoint2OffsetsetY = 14
        Me.SelectionItem9.CaptionLinePoint3OffsetsetX = 40
        Me.SelectionItem9.CaptionLineWidth = 1
        Me.SelectionItem9.CaptionOffsetX = -108
        Me.SelectionItem9.CaptionOffsetY = 16
        Me.SelectionItem9.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem9.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem9.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem9.Length = 2
        Me.SelectionItem9.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem9.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem9.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem9.Width = 24
        '
        'SelectionItem10
        '
        Me.SelectionItem10.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem10.BorderWidth = 0
        Me.SelectionItem10.Caption = "Wool"
        Me.SelectionItem10.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem10.CaptionLineColor = System.Drawing.Color.White
        Me.SelectionItem10.CaptionLinePoint1OffsetsetX = -2
        Me.SelectionItem10.CaptionLinePoint1OffsetsetY = 1
        Me.SelectionItem10.CaptionLinePoint2OffsetsetY = 11
        Me.SelectionItem10.CaptionLinePoint3OffsetsetX = 34
        Me.SelectionItem10.CaptionLinePoint3OffsetsetY = -1
        Me.SelectionItem10.CaptionLineWidth = 1
        Me.SelectionItem10.CaptionOffsetX = -65
        Me.SelectionItem10.CaptionOffsetY = 13
        Me.SelectionItem10.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem10.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem10.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem10.Length = 2
        Me.SelectionItem10.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem10.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem10.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem10.Width = 24
        '
        'SelectionItem11
        '
        Me.SelectionItem11.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem11.BorderWidth = 0
        Me.SelectionItem11.Caption = "Water"
        Me.SelectionItem11.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem11.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem11.CaptionOffsetX = -39
        Me.SelectionItem11.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem11.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem11.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem11.Length = 2
        Me.SelectionItem11.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem11.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem11.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem11.Width = 24
        '
        'SelectionItem12
        '
        Me.SelectionItem12.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem12.BorderWidth = 0
        Me.SelectionItem12.Caption = "60"
        Me.SelectionItem12.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem12.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem12.CaptionOffsetX = -17
        Me.SelectionItem12.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem12.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem12.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem12.Length = 2
        Me.SelectionItem12.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem12.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem12.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem12.Width = 36
        '
        'SelectionItem13
        '
        Me.SelectionItem13.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem13.BorderWidth = 0
        Me.SelectionItem13.Caption = "40"
        Me.SelectionItem13.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem13.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem13.CaptionOffsetX = -14
        Me.SelectionItem13.CaptionOffsetY = -6
        Me.SelectionItem13.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem13.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelectionItem13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem13.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.None
        Me.SelectionItem13.Length = 2
        Me.SelectionItem13.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem13.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Rectarc
        Me.SelectionItem13.WaveFile = "C:\Program Files\ZALVAREXINCDemoData\kaka.wav"
        Me.SelectionItem13.Width = 36
        '
        'Selector1
        '
        Me.Selector1.BackFillEndColor = System.Drawing.Color.Gray
        Me.Selector1.BackFillStartColor = System.Drawing.Color.White
        Me.Selector1.BorderColor = System.Drawing.Color.DarkGray
        Me.Selector1.BorderLight = System.Drawing.Color.LightGray
        Me.Selector1.BorderShadow = System.Drawing.Color.Black
        Me.Selector1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selector1.HighLightColor = System.Drawing.Color.Yellow
        Me.Selector1.HighLightFont = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Selector1.InLineWidth = 3
        Me.Selector1.KnobBorderColor = System.Drawing.Color.Black
        Me.Selector1.KnobFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector1.KnobFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Selector1.KnobGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.Horizontal
        Me.Selector1.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Selector1.KnobShape = ZALVAREX.Win.SelectorComponent.KnobShape.ColorfulFlyer
        Me.Selector1.Location = New System.Drawing.Point(76, 14)
        Me.Selector1.MarkBorderColor = System.Drawing.Color.Black
        Me.Selector1.MarkFillEndColor = System.Drawing.Color.Red
        Me.Selector1.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector1.MarkGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector1.MarkLength = 8
        Me.Selector1.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Selector1.MarkRadius = 0.38R
        Me.Selector1.MarkShape = ZALVAREX.Win.SelectorComponent.MarkShape.Rectangle
        Me.Selector1.MarkWidth = 8
        Me.Selector1.Name = "Selector1"
        Me.Selector1.OriginX = 0.34R
        Me.Selector1.OutLineWidth = 6
        Me.Selector1.RotorFillEndColor = System.Drawing.Color.Black
        Me.Selector1.RotorFillStartColor = System.Drawing.Color.DarkGray
        Me.Selector1.RotorVisible = False
        Me.Selector1.SelectionRadius = 0.78R
        Me.Selector1.SelectionRotated = False
        Me.Selector1.Selections.AddRange(New ZALVAREX.Win.SelectorComponent.SelectionItem() {Me.SelectionItem1, Me.SelectionItem2, Me.SelectionItem3})
        Me.Selector1.Size = New System.Drawing.Size(193, 155)
        Me.Selector1.SpanAngle = 120.0R
        Me.Selector1.StartAngle = 300.0R
        Me.Selector1.TabIndex = 34
        '
        'SelectionItem1
        '
        Me.SelectionItem1.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem1.Caption = "Bicycle"
        Me.SelectionItem1.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem1.CaptionLineColor = System.Drawing.Color.White
        Me.SelectionItem1.CaptionOffsetX = 11
        Me.SelectionItem1.CaptionOffsetY = -1
        Me.SelectionItem1.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.ClippedRectArc
        Me.SelectionItem1.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem1.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem1.Length = 24
        Me.SelectionItem1.Picture = CType(resources.GetObject("SelectionItem1.Picture"), System.Drawing.Image)
        Me.SelectionItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem1.WaveFile = Nothing
        Me.SelectionItem1.Width = 24
        '
        'SelectionItem2
        '
        Me.SelectionItem2.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem2.Caption = "Car"
        Me.SelectionItem2.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem2.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem2.CaptionOffsetX = 18
        Me.SelectionItem2.CaptionOffsetY = 1
        Me.SelectionItem2.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.ClippedRectArc
        Me.SelectionItem2.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem2.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem2.Length = 32
        Me.SelectionItem2.Picture = CType(resources.GetObject("SelectionItem2.Picture"), System.Drawing.Image)
        Me.SelectionItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem2.WaveFile = Nothing
        Me.SelectionItem2.Width = 32
        '
        'SelectionItem3
        '
        Me.SelectionItem3.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem3.Caption = "Plane"
        Me.SelectionItem3.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem3.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem3.CaptionOffsetX = 13
        Me.SelectionItem3.CaptionOffsetY = 2
        Me.SelectionItem3.CaptionStyle = ZALVAREX.Win.SelectorComponent.CaptionStyle.ClippedRectArc
        Me.SelectionItem3.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem3.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem3.Length = 24
        Me.SelectionItem3.Picture = CType(resources.GetObject("SelectionItem3.Picture"), System.Drawing.Image)
        Me.SelectionItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem3.WaveFile = Nothing
        Me.SelectionItem3.Width = 24
        '
        'lblWasher
        '
        Me.lblWasher.AutoSize = True
        Me.lblWasher.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWasher.Location = New System.Drawing.Point(96, 351)
        Me.lblWasher.Name = "lblWasher"
        Me.lblWasher.Size = New System.Drawing.Size(173, 16)
        Me.lblWasher.TabIndex = 119
        Me.lblWasher.Text = "Washer Demo with Sound"
        '
        'Selector5
        '
        Me.Selector5.BackFillEndColor = System.Drawing.Color.Black
        Me.Selector5.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Selector5.BackGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector5.BorderColor = System.Drawing.Color.DarkGray
        Me.Selector5.BorderLight = System.Drawing.Color.White
        Me.Selector5.BorderShadow = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Selector5.BorderShape = ZALVAREX.Win.SelectorComponent.SelectorShape.Ellipse
        Me.Selector5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Selector5.Direction = 1
        Me.Selector5.Effect = 1
        Me.Selector5.HighLightColor = System.Drawing.Color.Yellow
        Me.Selector5.HighLightFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selector5.InLineWidth = 4
        Me.Selector5.KnobBorderColor = System.Drawing.Color.Black
        Me.Selector5.KnobFillEndColor = System.Drawing.Color.DarkGray
        Me.Selector5.KnobFillStartColor = System.Drawing.Color.White
        Me.Selector5.KnobGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector5.KnobLength = 96
        Me.Selector5.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Selector5.KnobShadowWidth = 3
        Me.Selector5.KnobShape = ZALVAREX.Win.SelectorComponent.KnobShape.Bar
        Me.Selector5.KnobWidth = 16
        Me.Selector5.Location = New System.Drawing.Point(369, 183)
        Me.Selector5.MarkBorderColor = System.Drawing.Color.Black
        Me.Selector5.MarkBorderWidth = 0
        Me.Selector5.MarkFillEndColor = System.Drawing.Color.Red
        Me.Selector5.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector5.MarkGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector5.MarkLength = 43
        Me.Selector5.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Selector5.MarkRadius = 0.51R
        Me.Selector5.MarkWidth = 16
        Me.Selector5.MouseControl = 0
        Me.Selector5.Name = "Selector5"
        Me.Selector5.OutLineWidth = 7
        Me.Selector5.RotorFillEndColor = System.Drawing.Color.Black
        Me.Selector5.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector5.RotorReflectionStyle = ZALVAREX.Win.SelectorComponent.GradientStyle.Vertical
        Me.Selector5.RotorVisible = False
        Me.Selector5.RotorWidth = 7
        Me.Selector5.SelectionRadius = 0.8R
        Me.Selector5.Selections.AddRange(New ZALVAREX.Win.SelectorComponent.SelectionItem() {Me.SelectionItem24, Me.SelectionItem25, Me.SelectionItem26, Me.SelectionItem27, Me.SelectionItem28, Me.SelectionItem29, Me.SelectionItem30, Me.SelectionItem31})
        Me.Selector5.Size = New System.Drawing.Size(170, 170)
        Me.Selector5.SpanAngle = 360.0R
        Me.Selector5.StartAngle = 270.0R
        Me.Selector5.TabIndex = 120
        '
        'SelectionItem24
        '
        Me.SelectionItem24.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem24.Caption = "N"
        Me.SelectionItem24.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem24.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem24.CaptionOffsetX = -5
        Me.SelectionItem24.CaptionOffsetY = 12
        Me.SelectionItem24.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.SelectionItem24.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectionItem24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem24.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.Horizontal
        Me.SelectionItem24.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem24.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Histogram
        Me.SelectionItem24.WaveFile = Nothing
        Me.SelectionItem24.Width = 10
        '
        'SelectionItem25
        '
        Me.SelectionItem25.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem25.Caption = ""
        Me.SelectionItem25.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem25.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem25.CaptionOffsetX = 6
        Me.SelectionItem25.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.SelectionItem25.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem25.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.Horizontal
        Me.SelectionItem25.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem25.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Histogram
        Me.SelectionItem25.WaveFile = Nothing
        Me.SelectionItem25.Width = 10
        '
        'SelectionItem26
        '
        Me.SelectionItem26.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem26.Caption = "W"
        Me.SelectionItem26.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem26.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem26.CaptionOffsetX = 6
        Me.SelectionItem26.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.SelectionItem26.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem26.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.Horizontal
        Me.SelectionItem26.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem26.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Histogram
        Me.SelectionItem26.WaveFile = Nothing
        Me.SelectionItem26.Width = 10
        '
        'SelectionItem27
        '
        Me.SelectionItem27.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem27.Caption = ""
        Me.SelectionItem27.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem27.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem27.CaptionOffsetX = -14
        Me.SelectionItem27.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.SelectionItem27.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem27.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.Horizontal
        Me.SelectionItem27.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem27.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Histogram
        Me.SelectionItem27.WaveFile = Nothing
        Me.SelectionItem27.Width = 10
        '
        'SelectionItem28
        '
        Me.SelectionItem28.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem28.Caption = "S"
        Me.SelectionItem28.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem28.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem28.CaptionOffsetX = -4
        Me.SelectionItem28.CaptionOffsetY = -11
        Me.SelectionItem28.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.SelectionItem28.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem28.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.Horizontal
        Me.SelectionItem28.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem28.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Histogram
        Me.SelectionItem28.WaveFile = Nothing
        Me.SelectionItem28.Width = 10
        '
        'SelectionItem29
        '
        Me.SelectionItem29.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem29.Caption = ""
        Me.SelectionItem29.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem29.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem29.CaptionOffsetX = 2
        Me.SelectionItem29.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.SelectionItem29.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem29.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem29.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.Horizontal
        Me.SelectionItem29.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem29.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Histogram
        Me.SelectionItem29.WaveFile = Nothing
        Me.SelectionItem29.Width = 10
        '
        'SelectionItem30
        '
        Me.SelectionItem30.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem30.Caption = "E"
        Me.SelectionItem30.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem30.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem30.CaptionOffsetX = -14
        Me.SelectionItem30.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.SelectionItem30.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionItem30.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.Horizontal
        Me.SelectionItem30.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem30.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Histogram
        Me.SelectionItem30.WaveFile = Nothing
        Me.SelectionItem30.Width = 10
        '
        'SelectionItem31
        '
        Me.SelectionItem31.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem31.Caption = ""
        Me.SelectionItem31.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem31.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem31.CaptionOffsetX = 2
        Me.SelectionItem31.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.SelectionItem31.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem31.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem31.GradientMode = ZALVAREX.Win.SelectorComponent.SelectionItemGradient.Horizontal
        Me.SelectionItem31.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem31.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Histogram
        Me.SelectionItem31.WaveFile = Nothing
        Me.SelectionItem31.Width = 10
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 800
        '
        'Selector6
        '
        Me.Selector6.BackFillEndColor = System.Drawing.Color.Black
        Me.Selector6.BackFillStartColor = System.Drawing.SystemColors.ButtonShadow
        Me.Selector6.BackGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector6.BackPicture = CType(resources.GetObject("Selector6.BackPicture"), System.Drawing.Image)
        Me.Selector6.BorderColor = System.Drawing.Color.DarkGray
        Me.Selector6.BorderLight = System.Drawing.Color.White
        Me.Selector6.BorderMode = 0
        Me.Selector6.BorderShadow = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Selector6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Selector6.HighLightColor = System.Drawing.Color.Yellow
        Me.Selector6.HighLightFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selector6.InLineWidth = 4
        Me.Selector6.KnobBorderColor = System.Drawing.Color.Black
        Me.Selector6.KnobFillEndColor = System.Drawing.Color.DarkGray
        Me.Selector6.KnobFillStartColor = System.Drawing.Color.White
        Me.Selector6.KnobGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector6.KnobLength = 96
        Me.Selector6.KnobPictureTransColor = System.Drawing.Color.Blue
        Me.Selector6.KnobShadowWidth = 3
        Me.Selector6.KnobShape = ZALVAREX.Win.SelectorComponent.KnobShape.Needle
        Me.Selector6.KnobWidth = 16
        Me.Selector6.Location = New System.Drawing.Point(132, 249)
        Me.Selector6.MarkBorderColor = System.Drawing.Color.Black
        Me.Selector6.MarkBorderWidth = 0
        Me.Selector6.MarkFillEndColor = System.Drawing.Color.Red
        Me.Selector6.MarkFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector6.MarkGradientMode = ZALVAREX.Win.SelectorComponent.GradientStyle.None
        Me.Selector6.MarkLength = 45
        Me.Selector6.MarkPictureTransColor = System.Drawing.Color.Blue
        Me.Selector6.MarkRadius = 0.51R
        Me.Selector6.MarkShape = ZALVAREX.Win.SelectorComponent.MarkShape.Line
        Me.Selector6.MarkWidth = 16
        Me.Selector6.Name = "Selector6"
        Me.Selector6.OriginX = 0.45R
        Me.Selector6.OriginY = 0.59R
        Me.Selector6.OutLineWidth = 7
        Me.Selector6.RotorFillEndColor = System.Drawing.Color.Black
        Me.Selector6.RotorFillStartColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Selector6.RotorReflectionStyle = ZALVAREX.Win.SelectorComponent.GradientStyle.Vertical
        Me.Selector6.RotorVisible = False
        Me.Selector6.RotorWidth = 7
        Me.Selector6.SelectionRadius = 0.59R
        Me.Selector6.Selections.AddRange(New ZALVAREX.Win.SelectorComponent.SelectionItem() {Me.SelectionItem32, Me.SelectionItem33, Me.SelectionItem34, Me.SelectionItem35, Me.SelectionItem36, Me.SelectionItem37, Me.SelectionItem38, Me.SelectionItem39, Me.SelectionItem40, Me.SelectionItem41})
        Me.Selector6.Size = New System.Drawing.Size(106, 71)
        Me.Selector6.SpanAngle = 262.0R
        Me.Selector6.StartAngle = 139.0R
        Me.Selector6.TabIndex = 121
        '
        'SelectionItem32
        '
        Me.SelectionItem32.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem32.Caption = ""
        Me.SelectionItem32.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem32.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem32.CaptionOffsetX = 2
        Me.SelectionItem32.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem32.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem32.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem32.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem32.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem32.WaveFile = Nothing
        '
        'SelectionItem33
        '
        Me.SelectionItem33.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem33.Caption = ""
        Me.SelectionItem33.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem33.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem33.CaptionOffsetX = 2
        Me.SelectionItem33.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem33.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem33.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem33.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem33.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem33.WaveFile = Nothing
        '
        'SelectionItem34
        '
        Me.SelectionItem34.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem34.Caption = ""
        Me.SelectionItem34.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem34.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem34.CaptionOffsetX = 2
        Me.SelectionItem34.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem34.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem34.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem34.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem34.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem34.WaveFile = Nothing
        '
        'SelectionItem35
        '
        Me.SelectionItem35.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem35.Caption = ""
        Me.SelectionItem35.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem35.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem35.CaptionOffsetX = 2
        Me.SelectionItem35.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem35.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem35.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem35.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem35.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem35.WaveFile = Nothing
        '
        'SelectionItem36
        '
        Me.SelectionItem36.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem36.Caption = ""
        Me.SelectionItem36.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem36.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem36.CaptionOffsetX = 2
        Me.SelectionItem36.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem36.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem36.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem36.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem36.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem36.WaveFile = Nothing
        '
        'SelectionItem37
        '
        Me.SelectionItem37.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem37.Caption = ""
        Me.SelectionItem37.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem37.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem37.CaptionOffsetX = 2
        Me.SelectionItem37.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem37.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem37.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem37.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem37.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem37.WaveFile = Nothing
        '
        'SelectionItem38
        '
        Me.SelectionItem38.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem38.Caption = ""
        Me.SelectionItem38.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem38.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem38.CaptionOffsetX = 2
        Me.SelectionItem38.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem38.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem38.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem38.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem38.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem38.WaveFile = Nothing
        '
        'SelectionItem39
        '
        Me.SelectionItem39.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem39.Caption = ""
        Me.SelectionItem39.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem39.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem39.CaptionOffsetX = 2
        Me.SelectionItem39.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem39.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem39.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem39.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem39.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem39.WaveFile = Nothing
        '
        'SelectionItem40
        '
        Me.SelectionItem40.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem40.Caption = ""
        Me.SelectionItem40.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem40.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem40.CaptionOffsetX = 2
        Me.SelectionItem40.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem40.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem40.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem40.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem40.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem40.WaveFile = Nothing
        '
        'SelectionItem41
        '
        Me.SelectionItem41.BorderColor = System.Drawing.Color.Black
        Me.SelectionItem41.Caption = ""
        Me.SelectionItem41.CaptionColor = System.Drawing.Color.White
        Me.SelectionItem41.CaptionLineColor = System.Drawing.Color.Black
        Me.SelectionItem41.CaptionOffsetX = 2
        Me.SelectionItem41.FillEndColor = System.Drawing.Color.DarkGray
        Me.SelectionItem41.FillStartColor = System.Drawing.Color.White
        Me.SelectionItem41.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SelectionItem41.PictureTransColor = System.Drawing.Color.Blue
        Me.SelectionItem41.Shape = ZALVAREX.Win.SelectorComponent.SelectionItemShape.Line
        Me.SelectionItem41.WaveFile = Nothing
        '
        'picSelectorItem0
        '
        Me.picSelectorItem0.Image = CType(resources.GetObject("picSelectorItem0.Image"), System.Drawing.Image)
        Me.picSelectorItem0.Location = New System.Drawing.Point(512, 0)
        Me.picSelectorItem0.Name = "picSelectorItem0"
        Me.picSelectorItem0.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem0.TabIndex = 122
        Me.picSelectorItem0.TabStop = False
        Me.picSelectorItem0.Visible = False
        '
        'picSelectorItem1
        '
        Me.picSelectorItem1.Image = CType(resources.GetObject("picSelectorItem1.Image"), System.Drawing.Image)
        Me.picSelectorItem1.Location = New System.Drawing.Point(512, 68)
        Me.picSelectorItem1.Name = "picSelectorItem1"
        Me.picSelectorItem1.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem1.TabIndex = 123
        Me.picSelectorItem1.TabStop = False
        Me.picSelectorItem1.Visible = False
        '
        'picSelectorItem2
        '
        Me.picSelectorItem2.Image = CType(resources.GetObject("picSelectorItem2.Image"), System.Drawing.Image)
        Me.picSelectorItem2.Location = New System.Drawing.Point(512, 135)
        Me.picSelectorItem2.Name = "picSelectorItem2"
        Me.picSelectorItem2.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem2.TabIndex = 124
        Me.picSelectorItem2.TabStop = False
        Me.picSelectorItem2.Visible = False
        '
        'picSelectorItem3
        '
        Me.picSelectorItem3.Image = CType(resources.GetObject("picSelectorItem3.Image"), System.Drawing.Image)
        Me.picSelectorItem3.Location = New System.Drawing.Point(512, 203)
        Me.picSelectorItem3.Name = "picSelectorItem3"
        Me.picSelectorItem3.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem3.TabIndex = 125
        Me.picSelectorItem3.TabStop = False
        Me.picSelectorItem3.Visible = False
        '
        'picSelectorItem4
        '
        Me.picSelectorItem4.Image = CType(resources.GetObject("picSelectorItem4.Image"), System.Drawing.Image)
        Me.picSelectorItem4.Location = New System.Drawing.Point(512, 271)
        Me.picSelectorItem4.Name = "picSelectorItem4"
        Me.picSelectorItem4.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem4.TabIndex = 126
        Me.picSelectorItem4.TabStop = False
        Me.picSelectorItem4.Visible = False
        '
        'picSelectorItem5
        '
        Me.picSelectorItem5.Image = CType(resources.GetObject("picSelectorItem5.Image"), System.Drawing.Image)
        Me.picSelectorItem5.Location = New System.Drawing.Point(512, 341)
        Me.picSelectorItem5.Name = "picSelectorItem5"
        Me.picSelectorItem5.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem5.TabIndex = 127
        Me.picSelectorItem5.TabStop = False
        Me.picSelectorItem5.Visible = False
        '
        'picSelectorItem6
        '
        Me.picSelectorItem6.Image = CType(resources.GetObject("picSelectorItem6.Image"), System.Drawing.Image)
        Me.picSelectorItem6.Location = New System.Drawing.Point(512, 409)
        Me.picSelectorItem6.Name = "picSelectorItem6"
        Me.picSelectorItem6.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem6.TabIndex = 128
        Me.picSelectorItem6.TabStop = False
        Me.picSelectorItem6.Visible = False
        '
        'picSelectorItem7
        '
        Me.picSelectorItem7.Image = CType(resources.GetObject("picSelectorItem7.Image"), System.Drawing.Image)
        Me.picSelectorItem7.Location = New System.Drawing.Point(512, 480)
        Me.picSelectorItem7.Name = "picSelectorItem7"
        Me.picSelectorItem7.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem7.TabIndex = 129
        Me.picSelectorItem7.TabStop = False
        Me.picSelectorItem7.Visible = False
        '
        'picSelectorItem8
        '
        Me.picSelectorItem8.Image = CType(resources.GetObject("picSelectorItem8.Image"), System.Drawing.Image)
        Me.picSelectorItem8.Location = New System.Drawing.Point(512, 551)
        Me.picSelectorItem8.Name = "picSelectorItem8"
        Me.picSelectorItem8.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem8.TabIndex = 130
        Me.picSelectorItem8.TabStop = False
        Me.picSelectorItem8.Visible = False
        '
        'picSelectorItem9
        '
        Me.picSelectorItem9.Image = CType(resources.GetObject("picSelectorItem9.Image"), System.Drawing.Image)
        Me.picSelectorItem9.Location = New System.Drawing.Point(318, 533)
        Me.picSelectorItem9.Name = "picSelectorItem9"
        Me.picSelectorItem9.Size = New System.Drawing.Size(106, 71)
        Me.picSelectorItem9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSelectorItem9.TabIndex = 131
        Me.picSelectorItem9.TabStop = False
        Me.picSelectorItem9.Visible = False
        '
        'lblPictureSelector
        '
        Me.lblPictureSelector.AutoSize = True
        Me.lblPictureSelector.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPictureSelector.Location = New System.Drawing.Point(128, 230)
        Me.lblPictureSelector.Name = "lblPictureSelector"
        Me.lblPictureSelector.Size = New System.Drawing.Size(110, 16)
        Me.lblPictureSelector.TabIndex = 132
        Me.lblPictureSelector.Text = "Picture Selector"
        '
        'ctlSelectorDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblPictureSelector)
        Me.Controls.Add(Me.Selector5)
        Me.Controls.Add(Me.Selector3)
        Me.Controls.Add(Me.Selector4)
        Me.Controls.Add(Me.picSelectorItem9)
        Me.Controls.Add(Me.picSelectorItem8)
        Me.Controls.Add(Me.picSelectorItem7)
        Me.Controls.Add(Me.picSelectorItem4)
        Me.Controls.Add(Me.picSelectorItem3)
        Me.Controls.Add(Me.picSelectorItem2)
        Me.Controls.Add(Me.picSelectorItem1)
        Me.Controls.Add(Me.picSelectorItem0)
        Me.Controls.Add(Me.Selector6)
        Me.Controls.Add(Me.lblWasher)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.cmbMouseControl)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Selector2)
        Me.Controls.Add(Me.Selector1)
        Me.Controls.Add(Me.picSelectorItem6)
        Me.Controls.Add(Me.picSelectorItem5)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlSelectorDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        CType(Me.picSelectorItem0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectorItem9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Selector1 As ZALVAREX.Win.SelectorComponent.Selector
    Friend WithEvents SelectionItem1 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem2 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem3 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents Selector2 As ZALVAREX.Win.SelectorComponent.Selector
    Friend WithEvents SelectionItem4 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem5 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem6 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem7 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem8 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem9 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem10 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem11 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem12 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem13 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents Selector3 As ZALVAREX.Win.SelectorComponent.Selector
    Friend WithEvents SelectionItem14 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem15 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem16 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents Selector4 As ZALVAREX.Win.SelectorComponent.Selector
    Friend WithEvents SelectionItem17 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem18 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem19 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem20 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem21 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem22 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem23 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.SelectorComponent.CaptionItem
    Friend WithEvents cmbMouseControl As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblWasher As System.Windows.Forms.Label
    Friend WithEvents Selector5 As ZALVAREX.Win.SelectorComponent.Selector
    Friend WithEvents SelectionItem24 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem25 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem26 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem27 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem28 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem29 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem30 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem31 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Selector6 As ZALVAREX.Win.SelectorComponent.Selector
    Friend WithEvents SelectionItem32 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem33 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem34 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem35 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem36 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem37 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem38 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem39 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem40 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents SelectionItem41 As ZALVAREX.Win.SelectorComponent.SelectionItem
    Friend WithEvents picSelectorItem0 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem1 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem3 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem4 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem5 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem6 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem7 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem8 As System.Windows.Forms.PictureBox
    Friend WithEvents picSelectorItem9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPictureSelector As System.Windows.Forms.Label

End Class
