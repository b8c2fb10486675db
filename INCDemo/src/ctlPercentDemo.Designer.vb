<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlPercentDemo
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlPercentDemo))
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.PortionItem1 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.chkGrid = New System.Windows.Forms.CheckBox
    Me.Percent14 = New ZALVAREX.Win.PercentComponent.Percent
    Me.CaptionItem6 = New ZALVAREX.Win.PercentComponent.CaptionItem(Me.components)
    Me.PortionItem4 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.Percent13 = New ZALVAREX.Win.PercentComponent.Percent
    Me.CaptionItem5 = New ZALVAREX.Win.PercentComponent.CaptionItem(Me.components)
    Me.PortionItem7 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.PortionItem8 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.PortionItem9 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.PortionItem10 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.PortionItem11 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.Percent12 = New ZALVAREX.Win.PercentComponent.Percent
    Me.CaptionItem4 = New ZALVAREX.Win.PercentComponent.CaptionItem(Me.components)
    Me.LegendItem1 = New ZALVAREX.Win.PercentComponent.LegendItem(Me.components)
    Me.LegendItem2 = New ZALVAREX.Win.PercentComponent.LegendItem(Me.components)
    Me.LegendItem3 = New ZALVAREX.Win.PercentComponent.LegendItem(Me.components)
    Me.LegendItem4 = New ZALVAREX.Win.PercentComponent.LegendItem(Me.components)
    Me.LegendItem5 = New ZALVAREX.Win.PercentComponent.LegendItem(Me.components)
    Me.Percent11 = New ZALVAREX.Win.PercentComponent.Percent
    Me.CaptionItem3 = New ZALVAREX.Win.PercentComponent.CaptionItem(Me.components)
    Me.Percent10 = New ZALVAREX.Win.PercentComponent.Percent
    Me.CaptionItem2 = New ZALVAREX.Win.PercentComponent.CaptionItem(Me.components)
    Me.Percent9 = New ZALVAREX.Win.PercentComponent.Percent
    Me.CaptionItem1 = New ZALVAREX.Win.PercentComponent.CaptionItem(Me.components)
    Me.Percent8 = New ZALVAREX.Win.PercentComponent.Percent
    Me.PortionItem6 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.Percent7 = New ZALVAREX.Win.PercentComponent.Percent
    Me.PortionItem5 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.Percent6 = New ZALVAREX.Win.PercentComponent.Percent
    Me.Percent4 = New ZALVAREX.Win.PercentComponent.Percent
    Me.Percent3 = New ZALVAREX.Win.PercentComponent.Percent
    Me.PortionItem3 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.Percent2 = New ZALVAREX.Win.PercentComponent.Percent
    Me.PortionItem2 = New ZALVAREX.Win.PercentComponent.PortionItem(Me.components)
    Me.Percent1 = New ZALVAREX.Win.PercentComponent.Percent
    Me.SuspendLayout()
    '
    'Timer1
    '
    Me.Timer1.Enabled = True
    Me.Timer1.Interval = 400
    '
    'PortionItem1
    '
    Me.PortionItem1.DigitalColor = System.Drawing.Color.White
    Me.PortionItem1.DigitalFont = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem1.FillEndColor = System.Drawing.Color.Black
    Me.PortionItem1.FillStartColor = System.Drawing.Color.Red
    Me.PortionItem1.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem1.Tag = Nothing
    Me.PortionItem1.Value = 50
    '
    'chkGrid
    '
    Me.chkGrid.Checked = True
    Me.chkGrid.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkGrid.Location = New System.Drawing.Point(348, 174)
    Me.chkGrid.Name = "chkGrid"
    Me.chkGrid.Size = New System.Drawing.Size(52, 18)
    Me.chkGrid.TabIndex = 59
    Me.chkGrid.Text = "Grid"
    '
    'Percent14
    '
    Me.Percent14.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent14.BackFillStartColor = System.Drawing.Color.Black
    Me.Percent14.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.vert2
    Me.Percent14.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent14.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.vert2
    Me.Percent14.BorderLight = System.Drawing.Color.Yellow
    Me.Percent14.BorderShadow = System.Drawing.Color.Black
    Me.Percent14.Captions.AddRange(New ZALVAREX.Win.PercentComponent.CaptionItem() {Me.CaptionItem6})
    Me.Percent14.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Percent14.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent14.DigitalFormat = "##0%"
    Me.Percent14.DigitalPosition = 0.45
    Me.Percent14.DigitalStyle = ZALVAREX.Win.PercentComponent.Percent.DigitalStyles.Convex
    Me.Percent14.DisplayMode = ZALVAREX.Win.PercentComponent.Percent.PercentModes.Portion
    Me.Percent14.FrameBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent14.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent14.FrameFillStartColor = System.Drawing.Color.Yellow
    Me.Percent14.FrameHeight = 0.75
    Me.Percent14.FrameLeft = 0.06
    Me.Percent14.FramePicture = CType(resources.GetObject("Percent14.FramePicture"), System.Drawing.Image)
    Me.Percent14.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent14.FrameShape = ZALVAREX.Win.PercentComponent.Percent.FrameShapes.Round
    Me.Percent14.FrameTop = 0.18
    Me.Percent14.FrameWidth = 0.87
    Me.Percent14.InLineWidth = 3
    Me.Percent14.Location = New System.Drawing.Point(407, 436)
    Me.Percent14.Max = 200
    Me.Percent14.MouseControl = ZALVAREX.Win.PercentComponent.Percent.MouseControls.UsePortion
    Me.Percent14.Name = "Percent14"
    Me.Percent14.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent14.OutLineWidth = 4
    Me.Percent14.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem4})
    Me.Percent14.Size = New System.Drawing.Size(184, 142)
    Me.Percent14.StartAngle = 0
    Me.Percent14.TabIndex = 65
    '
    'CaptionItem6
    '
    Me.CaptionItem6.AlignMode = 4
    Me.CaptionItem6.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.CaptionItem6.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
    Me.CaptionItem6.BackGradientMode = 0
    Me.CaptionItem6.BorderColor = System.Drawing.Color.Black
    Me.CaptionItem6.BorderWidth = 0
    Me.CaptionItem6.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.CaptionItem6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CaptionItem6.Height = 15
    Me.CaptionItem6.Style = 2
    Me.CaptionItem6.Text = "Radial Example"
    Me.CaptionItem6.Width = 97
    Me.CaptionItem6.X = 40
    Me.CaptionItem6.Y = 8
    '
    'PortionItem4
    '
    Me.PortionItem4.DigitalColor = System.Drawing.Color.White
    Me.PortionItem4.DigitalFont = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem4.FillEndColor = System.Drawing.Color.Black
    Me.PortionItem4.FillStartColor = System.Drawing.Color.Red
    Me.PortionItem4.Picture = CType(resources.GetObject("PortionItem4.Picture"), System.Drawing.Image)
    Me.PortionItem4.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem4.Tag = Nothing
    Me.PortionItem4.Value = 25
    '
    'Percent13
    '
    Me.Percent13.BackFillEndColor = System.Drawing.Color.Gray
    Me.Percent13.BackFillStartColor = System.Drawing.Color.White
    Me.Percent13.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.round
    Me.Percent13.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent13.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.horz
    Me.Percent13.BorderLight = System.Drawing.Color.White
    Me.Percent13.BorderShadow = System.Drawing.Color.Black
    Me.Percent13.Captions.AddRange(New ZALVAREX.Win.PercentComponent.CaptionItem() {Me.CaptionItem5})
    Me.Percent13.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent13.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent13.DigitalFormat = "##0%"
    Me.Percent13.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent13.FrameBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Percent13.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent13.FrameFillStartColor = System.Drawing.Color.Yellow
    Me.Percent13.FrameHeight = 0.75
    Me.Percent13.FrameLeft = 0.1
    Me.Percent13.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent13.FrameShape = ZALVAREX.Win.PercentComponent.Percent.FrameShapes.round_cornor
    Me.Percent13.FrameTop = 0.17
    Me.Percent13.FrameWidth = 0.8
    Me.Percent13.InLineWidth = 3
    Me.Percent13.Location = New System.Drawing.Point(218, 436)
    Me.Percent13.Max = 200
    Me.Percent13.Name = "Percent13"
    Me.Percent13.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent13.OutLineWidth = 4
    Me.Percent13.PercentMode = ZALVAREX.Win.PercentComponent.Percent.PercentModes.Portion
    Me.Percent13.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem7, Me.PortionItem8, Me.PortionItem9, Me.PortionItem10, Me.PortionItem11})
    Me.Percent13.Size = New System.Drawing.Size(182, 142)
    Me.Percent13.StartAngle = 0
    Me.Percent13.TabIndex = 64
    '
    'CaptionItem5
    '
    Me.CaptionItem5.AlignMode = 4
    Me.CaptionItem5.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.CaptionItem5.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
    Me.CaptionItem5.BackGradientMode = 0
    Me.CaptionItem5.BorderColor = System.Drawing.Color.Black
    Me.CaptionItem5.BorderWidth = 0
    Me.CaptionItem5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.CaptionItem5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CaptionItem5.ShadowWidth = 2
    Me.CaptionItem5.Text = "Linear Example"
    Me.CaptionItem5.Width = 96
    Me.CaptionItem5.X = 40
    Me.CaptionItem5.Y = 5
    '
    'PortionItem7
    '
    Me.PortionItem7.DigitalColor = System.Drawing.Color.Black
    Me.PortionItem7.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem7.FillEndColor = System.Drawing.Color.Black
    Me.PortionItem7.FillStartColor = System.Drawing.Color.Red
    Me.PortionItem7.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem7.Tag = Nothing
    Me.PortionItem7.Value = 50
    '
    'PortionItem8
    '
    Me.PortionItem8.DigitalColor = System.Drawing.Color.Black
    Me.PortionItem8.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem8.FillEndColor = System.Drawing.Color.Black
    Me.PortionItem8.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.PortionItem8.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem8.Tag = Nothing
    Me.PortionItem8.Value = 50
    '
    'PortionItem9
    '
    Me.PortionItem9.DigitalColor = System.Drawing.Color.Black
    Me.PortionItem9.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem9.FillEndColor = System.Drawing.Color.Black
    Me.PortionItem9.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PortionItem9.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem9.Tag = Nothing
    Me.PortionItem9.Value = 50
    '
    'PortionItem10
    '
    Me.PortionItem10.DigitalColor = System.Drawing.Color.Black
    Me.PortionItem10.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem10.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.PortionItem10.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.PortionItem10.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem10.Tag = Nothing
    Me.PortionItem10.Value = 50
    '
    'PortionItem11
    '
    Me.PortionItem11.DigitalColor = System.Drawing.Color.Black
    Me.PortionItem11.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem11.FillEndColor = System.Drawing.Color.Black
    Me.PortionItem11.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PortionItem11.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem11.Tag = Nothing
    Me.PortionItem11.Value = 100
    '
    'Percent12
    '
    Me.Percent12.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent12.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent12.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.vert
    Me.Percent12.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent12.BorderLight = System.Drawing.Color.White
    Me.Percent12.BorderShadow = System.Drawing.Color.Black
    Me.Percent12.Captions.AddRange(New ZALVAREX.Win.PercentComponent.CaptionItem() {Me.CaptionItem4})
    Me.Percent12.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent12.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent12.DigitalFormat = "##0%"
    Me.Percent12.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent12.DisplayMode = ZALVAREX.Win.PercentComponent.Percent.PercentModes.Portion
    Me.Percent12.Effect = ZALVAREX.Win.PercentComponent.Percent.EffectStyles.bevel
    Me.Percent12.FrameBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent12.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent12.FrameFillStartColor = System.Drawing.Color.Yellow
    Me.Percent12.FrameHeight = 0.75
    Me.Percent12.FrameLeft = 0.29
    Me.Percent12.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent12.FrameShape = ZALVAREX.Win.PercentComponent.Percent.FrameShapes.Round
    Me.Percent12.FrameTop = 0.18
    Me.Percent12.FrameWidth = 0.6
    Me.Percent12.InLineWidth = 3
    Me.Percent12.Legends.AddRange(New ZALVAREX.Win.PercentComponent.LegendItem() {Me.LegendItem1, Me.LegendItem2, Me.LegendItem3, Me.LegendItem4, Me.LegendItem5})
    Me.Percent12.Location = New System.Drawing.Point(28, 436)
    Me.Percent12.Max = 200
    Me.Percent12.Name = "Percent12"
    Me.Percent12.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent12.OutLineWidth = 5
    Me.Percent12.PercentMode = ZALVAREX.Win.PercentComponent.Percent.PercentModes.Portion
    Me.Percent12.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem7, Me.PortionItem8, Me.PortionItem9, Me.PortionItem10, Me.PortionItem11})
    Me.Percent12.Size = New System.Drawing.Size(182, 142)
    Me.Percent12.StartAngle = 0
    Me.Percent12.TabIndex = 63
    '
    'CaptionItem4
    '
    Me.CaptionItem4.AlignMode = 4
    Me.CaptionItem4.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.CaptionItem4.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
    Me.CaptionItem4.BackGradientMode = 0
    Me.CaptionItem4.BorderColor = System.Drawing.Color.Black
    Me.CaptionItem4.BorderWidth = 0
    Me.CaptionItem4.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.CaptionItem4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CaptionItem4.Style = 2
    Me.CaptionItem4.Text = "Pie Example"
    Me.CaptionItem4.X = 48
    Me.CaptionItem4.Y = 6
    '
    'LegendItem1
    '
    Me.LegendItem1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.LegendItem1.FillEndColor = System.Drawing.Color.Black
    Me.LegendItem1.FillStartColor = System.Drawing.Color.Red
    Me.LegendItem1.Height = 7
    Me.LegendItem1.PictureTransColor = System.Drawing.Color.Blue
    Me.LegendItem1.Text = "1#"
    Me.LegendItem1.TextColor = System.Drawing.Color.White
    Me.LegendItem1.TextFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LegendItem1.TextYOffset = -1
    Me.LegendItem1.Width = 14
    Me.LegendItem1.X = 0.08
    Me.LegendItem1.Y = 0.23
    '
    'LegendItem2
    '
    Me.LegendItem2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.LegendItem2.FillEndColor = System.Drawing.Color.Black
    Me.LegendItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.LegendItem2.Height = 7
    Me.LegendItem2.PictureTransColor = System.Drawing.Color.Blue
    Me.LegendItem2.Text = "2#"
    Me.LegendItem2.TextColor = System.Drawing.Color.White
    Me.LegendItem2.TextFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LegendItem2.TextYOffset = -1
    Me.LegendItem2.Width = 14
    Me.LegendItem2.X = 0.08
    Me.LegendItem2.Y = 0.38
    '
    'LegendItem3
    '
    Me.LegendItem3.BorderColor = System.Drawing.Color.Black
    Me.LegendItem3.FillEndColor = System.Drawing.Color.Black
    Me.LegendItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LegendItem3.Height = 7
    Me.LegendItem3.PictureTransColor = System.Drawing.Color.Blue
    Me.LegendItem3.Text = "3#"
    Me.LegendItem3.TextColor = System.Drawing.Color.White
    Me.LegendItem3.TextFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LegendItem3.TextYOffset = -1
    Me.LegendItem3.Width = 14
    Me.LegendItem3.X = 0.08
    Me.LegendItem3.Y = 0.53
    '
    'LegendItem4
    '
    Me.LegendItem4.BorderColor = System.Drawing.Color.Black
    Me.LegendItem4.FillEndColor = System.Drawing.Color.Black
    Me.LegendItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.LegendItem4.Height = 7
    Me.LegendItem4.PictureTransColor = System.Drawing.Color.Blue
    Me.LegendItem4.Text = "4#"
    Me.LegendItem4.TextColor = System.Drawing.Color.White
    Me.LegendItem4.TextFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LegendItem4.TextYOffset = -1
    Me.LegendItem4.Width = 14
    Me.LegendItem4.X = 0.08
    Me.LegendItem4.Y = 0.67
    '
    'LegendItem5
    '
    Me.LegendItem5.BorderColor = System.Drawing.Color.Black
    Me.LegendItem5.FillEndColor = System.Drawing.Color.Black
    Me.LegendItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.LegendItem5.Height = 7
    Me.LegendItem5.PictureTransColor = System.Drawing.Color.Blue
    Me.LegendItem5.Text = "5#"
    Me.LegendItem5.TextColor = System.Drawing.Color.White
    Me.LegendItem5.TextFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LegendItem5.TextYOffset = -1
    Me.LegendItem5.Width = 14
    Me.LegendItem5.X = 0.08
    Me.LegendItem5.Y = 0.82
    '
    'Percent11
    '
    Me.Percent11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent11.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent11.BackFillStartColor = System.Drawing.Color.Silver
    Me.Percent11.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent11.BorderLight = System.Drawing.Color.White
    Me.Percent11.BorderMode = ZALVAREX.Win.PercentComponent.Percent.BorderAperances.Plane
    Me.Percent11.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent11.Captions.AddRange(New ZALVAREX.Win.PercentComponent.CaptionItem() {Me.CaptionItem3})
    Me.Percent11.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent11.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent11.DigitalFormat = "##0"
    Me.Percent11.DigitalMode = ZALVAREX.Win.PercentComponent.Percent.DigitalTypes.Calc
    Me.Percent11.DigitalPosition = 0.65
    Me.Percent11.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent11.FrameBorderColor = System.Drawing.Color.Black
    Me.Percent11.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent11.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent11.FrameHeight = 0.72
    Me.Percent11.FrameLeft = 0.42
    Me.Percent11.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent11.FrameShape = ZALVAREX.Win.PercentComponent.Percent.FrameShapes.Rectangle
    Me.Percent11.FrameTop = 0.2
    Me.Percent11.FrameWidth = 0.13
    Me.Percent11.InLineWidth = 2
    Me.Percent11.Location = New System.Drawing.Point(407, 284)
    Me.Percent11.Max = 200
    Me.Percent11.Name = "Percent11"
    Me.Percent11.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent11.OutLineWidth = 3
    Me.Percent11.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem1})
    Me.Percent11.Size = New System.Drawing.Size(182, 122)
    Me.Percent11.StartAngle = 0
    Me.Percent11.TabIndex = 62
    '
    'CaptionItem3
    '
    Me.CaptionItem3.AlignMode = 4
    Me.CaptionItem3.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.CaptionItem3.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
    Me.CaptionItem3.BackGradientMode = 0
    Me.CaptionItem3.BorderColor = System.Drawing.Color.Black
    Me.CaptionItem3.BorderWidth = 0
    Me.CaptionItem3.Color = System.Drawing.Color.White
    Me.CaptionItem3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CaptionItem3.Style = 2
    Me.CaptionItem3.Text = "Thormometer"
    Me.CaptionItem3.Width = 85
    Me.CaptionItem3.X = 48
    Me.CaptionItem3.Y = 4
    '
    'Percent10
    '
    Me.Percent10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent10.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent10.BackFillStartColor = System.Drawing.Color.Silver
    Me.Percent10.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent10.BorderLight = System.Drawing.Color.White
    Me.Percent10.BorderMode = ZALVAREX.Win.PercentComponent.Percent.BorderAperances.Plane
    Me.Percent10.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent10.Captions.AddRange(New ZALVAREX.Win.PercentComponent.CaptionItem() {Me.CaptionItem2})
    Me.Percent10.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent10.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent10.DigitalFormat = "##0.0"
    Me.Percent10.DigitalMode = ZALVAREX.Win.PercentComponent.Percent.DigitalTypes.Calc
    Me.Percent10.DigitalPosition = 0.68
    Me.Percent10.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent10.FrameBorderColor = System.Drawing.Color.Black
    Me.Percent10.FrameFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent10.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Percent10.FrameGradientMode = 6
    Me.Percent10.FrameHeight = 0.72
    Me.Percent10.FrameLeft = 0.28
    Me.Percent10.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent10.FrameShape = ZALVAREX.Win.PercentComponent.Percent.FrameShapes.bottom_round
    Me.Percent10.FrameTop = 0.2
    Me.Percent10.FrameWidth = 0.44
    Me.Percent10.InLineWidth = 2
    Me.Percent10.Location = New System.Drawing.Point(218, 284)
    Me.Percent10.Max = 200
    Me.Percent10.Name = "Percent10"
    Me.Percent10.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent10.OutLineWidth = 3
    Me.Percent10.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem1})
    Me.Percent10.Size = New System.Drawing.Size(182, 122)
    Me.Percent10.StartAngle = 0
    Me.Percent10.TabIndex = 61
    '
    'CaptionItem2
    '
    Me.CaptionItem2.AlignMode = 4
    Me.CaptionItem2.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.CaptionItem2.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
    Me.CaptionItem2.BackGradientMode = 0
    Me.CaptionItem2.BorderColor = System.Drawing.Color.Black
    Me.CaptionItem2.BorderWidth = 0
    Me.CaptionItem2.Color = System.Drawing.Color.White
    Me.CaptionItem2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CaptionItem2.Style = 2
    Me.CaptionItem2.Text = "Funnel"
    Me.CaptionItem2.X = 51
    Me.CaptionItem2.Y = 5
    '
    'Percent9
    '
    Me.Percent9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent9.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent9.BackFillStartColor = System.Drawing.Color.Silver
    Me.Percent9.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent9.BorderLight = System.Drawing.Color.White
    Me.Percent9.BorderMode = ZALVAREX.Win.PercentComponent.Percent.BorderAperances.Plane
    Me.Percent9.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent9.Captions.AddRange(New ZALVAREX.Win.PercentComponent.CaptionItem() {Me.CaptionItem1})
    Me.Percent9.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent9.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent9.DigitalFormat = "##0%"
    Me.Percent9.DigitalStyle = ZALVAREX.Win.PercentComponent.Percent.DigitalStyles.Convex
    Me.Percent9.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent9.FrameBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Percent9.FrameFillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent9.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Percent9.FrameGradientMode = 6
    Me.Percent9.FrameHeight = 0.72
    Me.Percent9.FrameLeft = 0.1
    Me.Percent9.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent9.FrameShape = ZALVAREX.Win.PercentComponent.Percent.FrameShapes.straight_cornor
    Me.Percent9.FrameTop = 0.2
    Me.Percent9.FrameWidth = 0.8
    Me.Percent9.InLineWidth = 2
    Me.Percent9.Location = New System.Drawing.Point(28, 284)
    Me.Percent9.Max = 200
    Me.Percent9.Name = "Percent9"
    Me.Percent9.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent9.OutLineWidth = 3
    Me.Percent9.PercentStyle = ZALVAREX.Win.PercentComponent.Percent.PercentStyles.GradientSwap
    Me.Percent9.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem1})
    Me.Percent9.Size = New System.Drawing.Size(182, 122)
    Me.Percent9.StartAngle = 0
    Me.Percent9.TabIndex = 60
    '
    'CaptionItem1
    '
    Me.CaptionItem1.AlignMode = 4
    Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
    Me.CaptionItem1.BackGradientMode = 0
    Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
    Me.CaptionItem1.BorderWidth = 0
    Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CaptionItem1.Style = 2
    Me.CaptionItem1.Text = "Tank"
    Me.CaptionItem1.X = 49
    Me.CaptionItem1.Y = 4
    '
    'Percent8
    '
    Me.Percent8.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent8.BackFillStartColor = System.Drawing.Color.Gray
    Me.Percent8.BorderColor = System.Drawing.Color.White
    Me.Percent8.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.vert
    Me.Percent8.BorderLight = System.Drawing.Color.White
    Me.Percent8.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent8.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Percent8.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent8.DigitalStyle = ZALVAREX.Win.PercentComponent.Percent.DigitalStyles.Sink
    Me.Percent8.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent8.FrameBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent8.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent8.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent8.FrameHeight = 1
    Me.Percent8.FrameLeft = 0
    Me.Percent8.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent8.FrameTop = 0
    Me.Percent8.FrameWidth = 1
    Me.Percent8.GridHeight = 54
    Me.Percent8.GridWidth = 6
    Me.Percent8.InLineWidth = 0
    Me.Percent8.Location = New System.Drawing.Point(348, 198)
    Me.Percent8.Max = 200
    Me.Percent8.MouseControl = ZALVAREX.Win.PercentComponent.Percent.MouseControls.UsePortion
    Me.Percent8.Name = "Percent8"
    Me.Percent8.OutLineWidth = 0
    Me.Percent8.PercentStyle = ZALVAREX.Win.PercentComponent.Percent.PercentStyles.Grid
    Me.Percent8.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem6})
    Me.Percent8.Size = New System.Drawing.Size(243, 54)
    Me.Percent8.StartAngle = 0
    Me.Percent8.TabIndex = 58
    '
    'PortionItem6
    '
    Me.PortionItem6.DigitalColor = System.Drawing.Color.White
    Me.PortionItem6.DigitalFont = New System.Drawing.Font("Arial", 9.0!)
    Me.PortionItem6.FillEndColor = System.Drawing.Color.Black
    Me.PortionItem6.FillStartColor = System.Drawing.Color.Red
    Me.PortionItem6.Picture = CType(resources.GetObject("PortionItem6.Picture"), System.Drawing.Image)
    Me.PortionItem6.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem6.Tag = Nothing
    Me.PortionItem6.Value = 170
    '
    'Percent7
    '
    Me.Percent7.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent7.BackFillStartColor = System.Drawing.Color.Gray
    Me.Percent7.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.vert
    Me.Percent7.BorderColor = System.Drawing.Color.White
    Me.Percent7.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.vert
    Me.Percent7.BorderLight = System.Drawing.Color.White
    Me.Percent7.BorderMode = ZALVAREX.Win.PercentComponent.Percent.BorderAperances.Normal
    Me.Percent7.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent7.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent7.DigitalBackColor = System.Drawing.Color.Red
    Me.Percent7.DigitalStyle = ZALVAREX.Win.PercentComponent.Percent.DigitalStyles.Convex
    Me.Percent7.FrameBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent7.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent7.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Percent7.FrameHeight = 0.97
    Me.Percent7.FrameLeft = 0
    Me.Percent7.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent7.FrameTop = 0
    Me.Percent7.FrameWidth = 0.995
    Me.Percent7.GridHeight = 90
    Me.Percent7.InLineWidth = 0
    Me.Percent7.Location = New System.Drawing.Point(348, 132)
    Me.Percent7.Max = 200
    Me.Percent7.Name = "Percent7"
    Me.Percent7.OutLineWidth = 0
    Me.Percent7.PercentStyle = ZALVAREX.Win.PercentComponent.Percent.PercentStyles.GradientSwap
    Me.Percent7.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem5})
    Me.Percent7.Size = New System.Drawing.Size(243, 24)
    Me.Percent7.StartAngle = 0
    Me.Percent7.TabIndex = 57
    '
    'PortionItem5
    '
    Me.PortionItem5.DigitalColor = System.Drawing.Color.White
    Me.PortionItem5.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem5.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
    Me.PortionItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.PortionItem5.GradientMode = ZALVAREX.Win.PercentComponent.PortionItem.PortionGradientMode.fore_back_cross
    Me.PortionItem5.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem5.Tag = "Installing..."
    Me.PortionItem5.Value = 150
    '
    'Percent6
    '
    Me.Percent6.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent6.BackFillStartColor = System.Drawing.Color.Silver
    Me.Percent6.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.vert
    Me.Percent6.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent6.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.vert
    Me.Percent6.BorderLight = System.Drawing.Color.White
    Me.Percent6.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent6.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Percent6.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent6.DigitalFormat = "##0%"
    Me.Percent6.DigitalStyle = ZALVAREX.Win.PercentComponent.Percent.DigitalStyles.Convex
    Me.Percent6.FrameBorderColor = System.Drawing.Color.Black
    Me.Percent6.FrameBorderWidth = 0
    Me.Percent6.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent6.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Percent6.FrameHeight = 0.86
    Me.Percent6.FrameLeft = 0.01
    Me.Percent6.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent6.FrameTop = 0.09
    Me.Percent6.FrameWidth = 0.98
    Me.Percent6.GraphicSmooth = ZALVAREX.Win.PercentComponent.Percent.Smooth.high
    Me.Percent6.InLineStyle = ZALVAREX.Win.PercentComponent.Percent.OutLineStyles.line_slot
    Me.Percent6.InLineWidth = 0
    Me.Percent6.Location = New System.Drawing.Point(348, 67)
    Me.Percent6.Max = 200
    Me.Percent6.MouseControl = ZALVAREX.Win.PercentComponent.Percent.MouseControls.UsePortion
    Me.Percent6.Name = "Percent6"
    Me.Percent6.OutLineStyle = ZALVAREX.Win.PercentComponent.Percent.OutLineStyles.round_shadow
    Me.Percent6.OutLineWidth = 1
    Me.Percent6.PercentStyle = ZALVAREX.Win.PercentComponent.Percent.PercentStyles.GradientSwap
    Me.Percent6.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem4})
    Me.Percent6.Size = New System.Drawing.Size(241, 26)
    Me.Percent6.StartAngle = 0
    Me.Percent6.TabIndex = 56
    '
    'Percent4
    '
    Me.Percent4.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent4.BackFillStartColor = System.Drawing.Color.Silver
    Me.Percent4.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.vert
    Me.Percent4.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent4.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.vert
    Me.Percent4.BorderLight = System.Drawing.Color.White
    Me.Percent4.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent4.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Percent4.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent4.DigitalFormat = "##0%"
    Me.Percent4.DigitalStyle = ZALVAREX.Win.PercentComponent.Percent.DigitalStyles.Convex
    Me.Percent4.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent4.FrameBorderColor = System.Drawing.Color.Black
    Me.Percent4.FrameBorderWidth = 0
    Me.Percent4.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent4.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Percent4.FrameHeight = 1
    Me.Percent4.FrameLeft = 0.05
    Me.Percent4.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent4.FrameTop = 0.01
    Me.Percent4.FrameWidth = 0.93
    Me.Percent4.GraphicSmooth = ZALVAREX.Win.PercentComponent.Percent.Smooth.high
    Me.Percent4.InLineStyle = ZALVAREX.Win.PercentComponent.Percent.OutLineStyles.line_slot
    Me.Percent4.InLineWidth = 0
    Me.Percent4.Location = New System.Drawing.Point(245, 28)
    Me.Percent4.Max = 200
    Me.Percent4.MouseControl = ZALVAREX.Win.PercentComponent.Percent.MouseControls.UsePortion
    Me.Percent4.Name = "Percent4"
    Me.Percent4.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent4.OutLineWidth = 1
    Me.Percent4.PercentStyle = ZALVAREX.Win.PercentComponent.Percent.PercentStyles.GradientSwap
    Me.Percent4.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem4})
    Me.Percent4.Size = New System.Drawing.Size(37, 224)
    Me.Percent4.StartAngle = 0
    Me.Percent4.TabIndex = 55
    '
    'Percent3
    '
    Me.Percent3.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent3.BackFillStartColor = System.Drawing.Color.Black
    Me.Percent3.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.vert
    Me.Percent3.BorderColor = System.Drawing.Color.White
    Me.Percent3.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.vert
    Me.Percent3.BorderLight = System.Drawing.Color.White
    Me.Percent3.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent3.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent3.DigitalFormat = "##0"
    Me.Percent3.DigitalMode = ZALVAREX.Win.PercentComponent.Percent.DigitalTypes.Calc
    Me.Percent3.DigitalTextStyle = ZALVAREX.Win.PercentComponent.Percent.DigitalTextStyles.Monitor
    Me.Percent3.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent3.FrameBorderColor = System.Drawing.Color.Black
    Me.Percent3.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent3.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Percent3.FrameHeight = 0.983
    Me.Percent3.FrameLeft = 0.06
    Me.Percent3.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent3.FrameTop = 0.01
    Me.Percent3.FrameWidth = 0.87
    Me.Percent3.InLineWidth = 0
    Me.Percent3.Location = New System.Drawing.Point(174, 28)
    Me.Percent3.Max = 200
    Me.Percent3.Name = "Percent3"
    Me.Percent3.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent3.OutLineStyle = ZALVAREX.Win.PercentComponent.Percent.OutLineStyles.round_shadow
    Me.Percent3.OutLineWidth = 1
    Me.Percent3.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem3})
    Me.Percent3.Size = New System.Drawing.Size(41, 226)
    Me.Percent3.StartAngle = 0
    Me.Percent3.TabIndex = 54
    '
    'PortionItem3
    '
    Me.PortionItem3.DigitalColor = System.Drawing.Color.Blue
    Me.PortionItem3.DigitalFont = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem3.FillEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.PortionItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.PortionItem3.GradientMode = ZALVAREX.Win.PercentComponent.PortionItem.PortionGradientMode.cross
    Me.PortionItem3.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem3.Tag = Nothing
    Me.PortionItem3.Value = 100
    '
    'Percent2
    '
    Me.Percent2.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent2.BackFillStartColor = System.Drawing.Color.Gray
    Me.Percent2.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.vert
    Me.Percent2.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent2.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.vert
    Me.Percent2.BorderLight = System.Drawing.Color.White
    Me.Percent2.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent2.BorderWidth = 1
    Me.Percent2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent2.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent2.DigitalFormat = "##0%"
    Me.Percent2.DigitalStyle = ZALVAREX.Win.PercentComponent.Percent.DigitalStyles.Convex
    Me.Percent2.Direction = ZALVAREX.Win.PercentComponent.Percent.Directions.Backward
    Me.Percent2.FrameBorderColor = System.Drawing.Color.Black
    Me.Percent2.FrameBorderWidth = 0
    Me.Percent2.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent2.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Percent2.FrameHeight = 0.98
    Me.Percent2.FrameLeft = 0.06
    Me.Percent2.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent2.FrameTop = 0.01
    Me.Percent2.FrameWidth = 0.88
    Me.Percent2.GraphicSmooth = ZALVAREX.Win.PercentComponent.Percent.Smooth.high
    Me.Percent2.GridHeight = 8
    Me.Percent2.GridWidth = 28
    Me.Percent2.InLineWidth = 1
    Me.Percent2.Location = New System.Drawing.Point(99, 28)
    Me.Percent2.Max = 200
    Me.Percent2.Name = "Percent2"
    Me.Percent2.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent2.OutLineWidth = 1
    Me.Percent2.PercentStyle = ZALVAREX.Win.PercentComponent.Percent.PercentStyles.Grid
    Me.Percent2.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem2})
    Me.Percent2.Size = New System.Drawing.Size(46, 226)
    Me.Percent2.StartAngle = 0
    Me.Percent2.TabIndex = 53
    '
    'PortionItem2
    '
    Me.PortionItem2.DigitalColor = System.Drawing.Color.Black
    Me.PortionItem2.DigitalFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PortionItem2.FillEndColor = System.Drawing.Color.Black
    Me.PortionItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.PortionItem2.PictureTransColor = System.Drawing.Color.Blue
    Me.PortionItem2.Tag = Nothing
    Me.PortionItem2.Value = 50
    '
    'Percent1
    '
    Me.Percent1.BackFillEndColor = System.Drawing.Color.Black
    Me.Percent1.BackFillStartColor = System.Drawing.Color.Silver
    Me.Percent1.BackGradientMode = ZALVAREX.Win.PercentComponent.Percent.BackFaceStyle.vert
    Me.Percent1.BorderColor = System.Drawing.SystemColors.Control
    Me.Percent1.BorderGradientMode = ZALVAREX.Win.PercentComponent.Percent.BorderStyle.vert
    Me.Percent1.BorderLight = System.Drawing.Color.White
    Me.Percent1.BorderShadow = System.Drawing.SystemColors.ControlDark
    Me.Percent1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Percent1.DigitalBackColor = System.Drawing.Color.Black
    Me.Percent1.DigitalFormat = "##0"
    Me.Percent1.DigitalMode = ZALVAREX.Win.PercentComponent.Percent.DigitalTypes.Calc
    Me.Percent1.FrameBorderColor = System.Drawing.Color.Black
    Me.Percent1.FrameBorderWidth = 0
    Me.Percent1.FrameFillEndColor = System.Drawing.Color.Black
    Me.Percent1.FrameFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Percent1.FrameHeight = 0.975
    Me.Percent1.FrameLeft = 0.04
    Me.Percent1.FramePictureTransColor = System.Drawing.Color.Blue
    Me.Percent1.FrameTop = 0.01
    Me.Percent1.FrameWidth = 0.91
    Me.Percent1.GraphicSmooth = ZALVAREX.Win.PercentComponent.Percent.Smooth.high
    Me.Percent1.InLineWidth = 1
    Me.Percent1.Location = New System.Drawing.Point(30, 28)
    Me.Percent1.Max = 200
    Me.Percent1.Name = "Percent1"
    Me.Percent1.Orientation = ZALVAREX.Win.PercentComponent.Percent.OrientationStyles.Vertical
    Me.Percent1.OutLineWidth = 1
    Me.Percent1.Portions.AddRange(New ZALVAREX.Win.PercentComponent.PortionItem() {Me.PortionItem1})
    Me.Percent1.Size = New System.Drawing.Size(40, 226)
    Me.Percent1.StartAngle = 0
    Me.Percent1.TabIndex = 52
    '
    'ctlPercentDemo
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.Percent14)
    Me.Controls.Add(Me.Percent13)
    Me.Controls.Add(Me.Percent12)
    Me.Controls.Add(Me.Percent11)
    Me.Controls.Add(Me.Percent10)
    Me.Controls.Add(Me.Percent9)
    Me.Controls.Add(Me.chkGrid)
    Me.Controls.Add(Me.Percent8)
    Me.Controls.Add(Me.Percent7)
    Me.Controls.Add(Me.Percent6)
    Me.Controls.Add(Me.Percent4)
    Me.Controls.Add(Me.Percent3)
    Me.Controls.Add(Me.Percent2)
    Me.Controls.Add(Me.Percent1)
    Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Name = "ctlPercentDemo"
    Me.Size = New System.Drawing.Size(621, 607)
    Me.ResumeLayout(False)

  End Sub
    Friend WithEvents PortionItem1 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents PortionItem2 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PortionItem3 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents PortionItem4 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents PortionItem5 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents PortionItem6 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.PercentComponent.CaptionItem
    Friend WithEvents CaptionItem2 As ZALVAREX.Win.PercentComponent.CaptionItem
    Friend WithEvents CaptionItem3 As ZALVAREX.Win.PercentComponent.CaptionItem
    Friend WithEvents CaptionItem4 As ZALVAREX.Win.PercentComponent.CaptionItem
    Friend WithEvents PortionItem7 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents PortionItem8 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents PortionItem9 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents PortionItem10 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents PortionItem11 As ZALVAREX.Win.PercentComponent.PortionItem
    Friend WithEvents CaptionItem5 As ZALVAREX.Win.PercentComponent.CaptionItem
    Friend WithEvents CaptionItem6 As ZALVAREX.Win.PercentComponent.CaptionItem
    Friend WithEvents LegendItem1 As ZALVAREX.Win.PercentComponent.LegendItem
    Friend WithEvents LegendItem2 As ZALVAREX.Win.PercentComponent.LegendItem
    Friend WithEvents LegendItem3 As ZALVAREX.Win.PercentComponent.LegendItem
    Friend WithEvents LegendItem4 As ZALVAREX.Win.PercentComponent.LegendItem
    Friend WithEvents LegendItem5 As ZALVAREX.Win.PercentComponent.LegendItem
    Friend WithEvents Percent14 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent13 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent12 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent11 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent10 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent9 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents chkGrid As System.Windows.Forms.CheckBox
    Friend WithEvents Percent8 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent7 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent6 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent4 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent3 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent2 As ZALVAREX.Win.PercentComponent.Percent
    Friend WithEvents Percent1 As ZALVAREX.Win.PercentComponent.Percent

End Class
