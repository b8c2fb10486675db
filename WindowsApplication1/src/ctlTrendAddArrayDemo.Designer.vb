<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlTrendAddArrayDemo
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
        components = New System.ComponentModel.Container
        Me.grpDirection = New System.Windows.Forms.GroupBox
        Me.radBackward = New System.Windows.Forms.RadioButton
        Me.radForward = New System.Windows.Forms.RadioButton
        Me.grpOrientation = New System.Windows.Forms.GroupBox
        Me.radVertical = New System.Windows.Forms.RadioButton
        Me.radHorizontal = New System.Windows.Forms.RadioButton
        Me.cmbPointShape = New System.Windows.Forms.ComboBox
        Me.lblPointShape = New System.Windows.Forms.Label
        Me.btnLoadData = New System.Windows.Forms.Button
        Me.Trend2 = New ZALVAREX.Win.TrendComponent.Trend
        Me.AnnotationItem1 = New ZALVAREX.Win.TrendComponent.AnnotationItem(Me.components)
        Me.AnnotationItem2 = New ZALVAREX.Win.TrendComponent.AnnotationItem(Me.components)
        Me.CaptionItem1 = New ZALVAREX.Win.TrendComponent.CaptionItem(Me.components)
        Me.MarkItem1 = New ZALVAREX.Win.TrendComponent.MarkItem(Me.components)
        Me.MarkItem2 = New ZALVAREX.Win.TrendComponent.MarkItem(Me.components)
        Me.TrackItem1 = New ZALVAREX.Win.TrendComponent.TrackItem(Me.components)
        Me.ScaleItem1 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.VarItem1 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.chkAreaFill = New System.Windows.Forms.CheckBox
        Me.grpGraphType = New System.Windows.Forms.GroupBox
        Me.radBar = New System.Windows.Forms.RadioButton
        Me.radPoint = New System.Windows.Forms.RadioButton
        Me.cmbPointSize = New System.Windows.Forms.ComboBox
        Me.lblPointSize = New System.Windows.Forms.Label
        Me.cmbLineWidth = New System.Windows.Forms.ComboBox
        Me.lblLineWidth = New System.Windows.Forms.Label
        Me.cmbPointGradientMode = New System.Windows.Forms.ComboBox
        Me.lblGradient = New System.Windows.Forms.Label
        Me.cmbPointShadowWidth = New System.Windows.Forms.ComboBox
        Me.lblPointShadowWidth = New System.Windows.Forms.Label
        Me.chkSmooth = New System.Windows.Forms.CheckBox
        Me.lblKeyBoard = New System.Windows.Forms.Label
        Me.chkGridFore = New System.Windows.Forms.CheckBox
        Me.grpDirection.SuspendLayout()
        Me.grpOrientation.SuspendLayout()
        Me.grpGraphType.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpDirection
        '
        Me.grpDirection.Controls.Add(Me.radBackward)
        Me.grpDirection.Controls.Add(Me.radForward)
        Me.grpDirection.Location = New System.Drawing.Point(368, 39)
        Me.grpDirection.Name = "grpDirection"
        Me.grpDirection.Size = New System.Drawing.Size(161, 43)
        Me.grpDirection.TabIndex = 30
        Me.grpDirection.TabStop = False
        Me.grpDirection.Text = "Direction:"
        '
        'radBackward
        '
        Me.radBackward.Location = New System.Drawing.Point(79, 18)
        Me.radBackward.Name = "radBackward"
        Me.radBackward.Size = New System.Drawing.Size(79, 17)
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
        'grpOrientation
        '
        Me.grpOrientation.Controls.Add(Me.radVertical)
        Me.grpOrientation.Controls.Add(Me.radHorizontal)
        Me.grpOrientation.Location = New System.Drawing.Point(198, 38)
        Me.grpOrientation.Name = "grpOrientation"
        Me.grpOrientation.Size = New System.Drawing.Size(161, 44)
        Me.grpOrientation.TabIndex = 29
        Me.grpOrientation.TabStop = False
        Me.grpOrientation.Text = "Orientation:"
        '
        'radVertical
        '
        Me.radVertical.Location = New System.Drawing.Point(89, 18)
        Me.radVertical.Name = "radVertical"
        Me.radVertical.Size = New System.Drawing.Size(69, 17)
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
        'cmbPointShape
        '
        Me.cmbPointShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointShape.Items.AddRange(New Object() {"None", "Rectangle", "Circle", "Diamond", "Cross1", "Cross2"})
        Me.cmbPointShape.Location = New System.Drawing.Point(236, 462)
        Me.cmbPointShape.Name = "cmbPointShape"
        Me.cmbPointShape.Size = New System.Drawing.Size(80, 23)
        Me.cmbPointShape.TabIndex = 28
        '
        'lblPointShape
        '
        Me.lblPointShape.Location = New System.Drawing.Point(148, 465)
        Me.lblPointShape.Name = "lblPointShape"
        Me.lblPointShape.Size = New System.Drawing.Size(72, 18)
        Me.lblPointShape.TabIndex = 27
        Me.lblPointShape.Text = "PointShape:"
        '
        'btnLoadData
        '
        Me.btnLoadData.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadData.Location = New System.Drawing.Point(55, 50)
        Me.btnLoadData.Name = "btnLoadData"
        Me.btnLoadData.Size = New System.Drawing.Size(112, 30)
        Me.btnLoadData.TabIndex = 22
        Me.btnLoadData.Text = "Load Data"
        '
        'Trend2
        '
        Me.Trend2.Annotations.AddRange(New ZALVAREX.Win.TrendComponent.AnnotationItem() {Me.AnnotationItem1, Me.AnnotationItem2})
        Me.Trend2.AreaHeight = 0.78R
        Me.Trend2.AreaLeft = 0.09R
        Me.Trend2.AreaTop = 0.12R
        Me.Trend2.AreaWidth = 0.86R
        Me.Trend2.BackFillEndColor = System.Drawing.Color.Gray
        Me.Trend2.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Trend2.BorderColor = System.Drawing.SystemColors.Control
        Me.Trend2.BorderLight = System.Drawing.Color.White
        Me.Trend2.BorderMode = ZALVAREX.Win.TrendComponent.BoxModeType.[External]
        Me.Trend2.BorderShadow = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Trend2.BorderShape = ZALVAREX.Win.TrendComponent.BorderShapeType.Inlay
        Me.Trend2.BufferSize = 200
        Me.Trend2.Captions.AddRange(New ZALVAREX.Win.TrendComponent.CaptionItem() {Me.CaptionItem1})
        Me.Trend2.DataCursorColor = System.Drawing.Color.Red
        Me.Trend2.DataCursorMode = ZALVAREX.Win.TrendComponent.cstDataCursor.Bound
        Me.Trend2.DataCursorWidth = 2
        Me.Trend2.DataCursorWindowBackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Trend2.DataCursorWindowBackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Trend2.DataCursorWindowBackGradientMode = ZALVAREX.Win.TrendComponent.cstGradientMode.DiagonalLeft
        Me.Trend2.DataCursorWindowBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Trend2.DataCursorWindowShadowWidth = 0
        Me.Trend2.DataCursorWindowtext = Nothing
        Me.Trend2.DataCursorWindowTextColor = System.Drawing.Color.Black
        Me.Trend2.DataCursorWindowtextFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend2.DigitalFont = New System.Drawing.Font("Arial", 10.0!)
        Me.Trend2.EnablePanning = False
        Me.Trend2.EnableTrackSizing = False
        Me.Trend2.GridColor = System.Drawing.Color.White
        Me.Trend2.GridMove = False
        Me.Trend2.InLineWidth = 2
        Me.Trend2.Location = New System.Drawing.Point(52, 91)
        Me.Trend2.Marks.AddRange(New ZALVAREX.Win.TrendComponent.MarkItem() {Me.MarkItem1, Me.MarkItem2})
        Me.Trend2.Name = "Trend2"
        Me.Trend2.OutLineWidth = 4
        Me.Trend2.Size = New System.Drawing.Size(516, 360)
        Me.Trend2.StatEnabled = True
        Me.Trend2.SweepLineColor = System.Drawing.Color.Black
        Me.Trend2.TabIndex = 21
        Me.Trend2.TrackBorder = ZALVAREX.Win.TrendComponent.cstTrackBorder.All
        Me.Trend2.Tracks.AddRange(New ZALVAREX.Win.TrendComponent.TrackItem() {Me.TrackItem1})
        Me.Trend2.Vars.AddRange(New ZALVAREX.Win.TrendComponent.VarItem() {Me.VarItem1})
        Me.Trend2.XDisplayMax = 100.0R
        Me.Trend2.XLabelColor = System.Drawing.Color.Black
        Me.Trend2.XLabelFont = New System.Drawing.Font("Arial", 10.0!)
        Me.Trend2.XLabelFormat = "##0"
        Me.Trend2.XMajorTicNum = 11
        Me.Trend2.XMax = 100.0R
        '
        'AnnotationItem1
        '
        Me.AnnotationItem1.BackFillEndColor = System.Drawing.Color.Gray
        Me.AnnotationItem1.BackFillStartColor = System.Drawing.Color.LightGray
        Me.AnnotationItem1.BackShadowWidth = 3
        Me.AnnotationItem1.BorderColor = System.Drawing.Color.Black
        Me.AnnotationItem1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnotationItem1.Text = "Annotation1"
        Me.AnnotationItem1.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AnnotationItem1.XOffset = 9
        Me.AnnotationItem1.XValue = 20.0R
        Me.AnnotationItem1.YAlignMode = ZALVAREX.Win.TrendComponent.cstAlignModeY.ValueBottom
        Me.AnnotationItem1.YOffset = -7
        '
        'AnnotationItem2
        '
        Me.AnnotationItem2.BackFillEndColor = System.Drawing.Color.Gray
        Me.AnnotationItem2.BackFillStartColor = System.Drawing.Color.LightGray
        Me.AnnotationItem2.BackShadowWidth = 3
        Me.AnnotationItem2.BorderColor = System.Drawing.Color.Black
        Me.AnnotationItem2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnotationItem2.Text = "Annotation2"
        Me.AnnotationItem2.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AnnotationItem2.XAlignMode = ZALVAREX.Win.TrendComponent.cstAlignModeX.ValueRight
        Me.AnnotationItem2.XOffset = -10
        Me.AnnotationItem2.XValue = 30.0R
        Me.AnnotationItem2.YOffset = 7
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.cstTextAlign.BottomCenter
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.Gray
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.LightGray
        Me.CaptionItem1.BackShadowWidth = 4
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Height = 23
        Me.CaptionItem1.Style = ZALVAREX.Win.TrendComponent.cstPosition.Free
        Me.CaptionItem1.Text = "Array and Mark Example"
        Me.CaptionItem1.Width = 188
        Me.CaptionItem1.X = 160
        Me.CaptionItem1.Y = 14
        '
        'MarkItem1
        '
        Me.MarkItem1.BorderColor = System.Drawing.Color.Black
        Me.MarkItem1.FillEndColor = System.Drawing.Color.Black
        Me.MarkItem1.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkItem1.Height = 24
        Me.MarkItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.MarkItem1.ShadowWidth = 2
        Me.MarkItem1.Shape = ZALVAREX.Win.TrendComponent.cstMarkShape.DownArrow
        Me.MarkItem1.Width = 12
        Me.MarkItem1.XAlignMode = ZALVAREX.Win.TrendComponent.cstAlignModeX.ValueCenter
        Me.MarkItem1.XValue = 10.0R
        Me.MarkItem1.YAlignMode = ZALVAREX.Win.TrendComponent.cstAlignModeY.ValueCenter
        Me.MarkItem1.YOffset = -15
        Me.MarkItem1.YValue = 1.0R
        '
        'MarkItem2
        '
        Me.MarkItem2.BorderColor = System.Drawing.Color.Black
        Me.MarkItem2.FillEndColor = System.Drawing.Color.Black
        Me.MarkItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkItem2.Height = 24
        Me.MarkItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.MarkItem2.ShadowWidth = 2
        Me.MarkItem2.Shape = ZALVAREX.Win.TrendComponent.cstMarkShape.UpArrow
        Me.MarkItem2.Width = 12
        Me.MarkItem2.XAlignMode = ZALVAREX.Win.TrendComponent.cstAlignModeX.ValueCenter
        Me.MarkItem2.XValue = 8.0R
        Me.MarkItem2.YAlignMode = ZALVAREX.Win.TrendComponent.cstAlignModeY.ValueCenter
        Me.MarkItem2.YOffset = 16
        '
        'TrackItem1
        '
        Me.TrackItem1.BackFillEndColor = System.Drawing.Color.Black
        Me.TrackItem1.BackFillStartColor = System.Drawing.Color.SpringGreen
        Me.TrackItem1.BackGradientMode = ZALVAREX.Win.TrendComponent.cstGradientMode.DiagonalLeft
        Me.TrackItem1.Scales.AddRange(New ZALVAREX.Win.TrendComponent.ScaleItem() {Me.ScaleItem1})
        Me.TrackItem1.XTicColor = System.Drawing.Color.Black
        Me.TrackItem1.XTicMode = ZALVAREX.Win.TrendComponent.cstDigitalMode.Inside
        '
        'ScaleItem1
        '
        Me.ScaleItem1.DisplayMax = 15.0R
        Me.ScaleItem1.LabelColor = System.Drawing.Color.Black
        Me.ScaleItem1.LabelFont = New System.Drawing.Font("Arial", 10.0!)
        Me.ScaleItem1.LabelFormat = "##0"
        Me.ScaleItem1.MajorTicNum = 6
        Me.ScaleItem1.Max = 15.0R
        Me.ScaleItem1.TicColor = System.Drawing.Color.Black
        '
        'VarItem1
        '
        Me.VarItem1.DigitalColor = System.Drawing.Color.Black
        Me.VarItem1.GraphType = ZALVAREX.Win.TrendComponent.cstGraphType.Bar
        Me.VarItem1.LineColor = System.Drawing.Color.Yellow
        Me.VarItem1.LineWidth = 0
        Me.VarItem1.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem1.PointBorderWidth = 1
        Me.VarItem1.PointFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem1.PointGradientMode = ZALVAREX.Win.TrendComponent.cstGradientMode.DiagonalLeft
        '
        'chkAreaFill
        '
        Me.chkAreaFill.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreaFill.Location = New System.Drawing.Point(480, 456)
        Me.chkAreaFill.Name = "chkAreaFill"
        Me.chkAreaFill.Size = New System.Drawing.Size(71, 24)
        Me.chkAreaFill.TabIndex = 32
        Me.chkAreaFill.Text = "AreaFill"
        '
        'grpGraphType
        '
        Me.grpGraphType.Controls.Add(Me.radBar)
        Me.grpGraphType.Controls.Add(Me.radPoint)
        Me.grpGraphType.Location = New System.Drawing.Point(55, 462)
        Me.grpGraphType.Name = "grpGraphType"
        Me.grpGraphType.Size = New System.Drawing.Size(88, 76)
        Me.grpGraphType.TabIndex = 33
        Me.grpGraphType.TabStop = False
        Me.grpGraphType.Text = "GraphType:"
        '
        'radBar
        '
        Me.radBar.AutoSize = True
        Me.radBar.Checked = True
        Me.radBar.Location = New System.Drawing.Point(11, 45)
        Me.radBar.Name = "radBar"
        Me.radBar.Size = New System.Drawing.Size(44, 19)
        Me.radBar.TabIndex = 2
        Me.radBar.TabStop = True
        Me.radBar.Text = "Bar"
        '
        'radPoint
        '
        Me.radPoint.AutoSize = True
        Me.radPoint.Location = New System.Drawing.Point(11, 20)
        Me.radPoint.Name = "radPoint"
        Me.radPoint.Size = New System.Drawing.Size(53, 19)
        Me.radPoint.TabIndex = 1
        Me.radPoint.Text = "Point"
        '
        'cmbPointSize
        '
        Me.cmbPointSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointSize.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbPointSize.Location = New System.Drawing.Point(236, 487)
        Me.cmbPointSize.Name = "cmbPointSize"
        Me.cmbPointSize.Size = New System.Drawing.Size(80, 23)
        Me.cmbPointSize.TabIndex = 35
        '
        'lblPointSize
        '
        Me.lblPointSize.Location = New System.Drawing.Point(148, 490)
        Me.lblPointSize.Name = "lblPointSize"
        Me.lblPointSize.Size = New System.Drawing.Size(72, 18)
        Me.lblPointSize.TabIndex = 34
        Me.lblPointSize.Text = "PointSize:"
        '
        'cmbLineWidth
        '
        Me.cmbLineWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLineWidth.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cmbLineWidth.Location = New System.Drawing.Point(390, 460)
        Me.cmbLineWidth.Name = "cmbLineWidth"
        Me.cmbLineWidth.Size = New System.Drawing.Size(81, 23)
        Me.cmbLineWidth.TabIndex = 37
        '
        'lblLineWidth
        '
        Me.lblLineWidth.Location = New System.Drawing.Point(322, 463)
        Me.lblLineWidth.Name = "lblLineWidth"
        Me.lblLineWidth.Size = New System.Drawing.Size(72, 18)
        Me.lblLineWidth.TabIndex = 36
        Me.lblLineWidth.Text = "LineWidth:"
        '
        'cmbPointGradientMode
        '
        Me.cmbPointGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbPointGradientMode.Location = New System.Drawing.Point(390, 485)
        Me.cmbPointGradientMode.Name = "cmbPointGradientMode"
        Me.cmbPointGradientMode.Size = New System.Drawing.Size(81, 23)
        Me.cmbPointGradientMode.TabIndex = 205
        '
        'lblGradient
        '
        Me.lblGradient.AutoSize = True
        Me.lblGradient.BackColor = System.Drawing.SystemColors.Control
        Me.lblGradient.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGradient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGradient.Location = New System.Drawing.Point(322, 488)
        Me.lblGradient.Name = "lblGradient"
        Me.lblGradient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGradient.Size = New System.Drawing.Size(57, 15)
        Me.lblGradient.TabIndex = 206
        Me.lblGradient.Text = "Gradient:"
        '
        'cmbPointShadowWidth
        '
        Me.cmbPointShadowWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointShadowWidth.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cmbPointShadowWidth.Location = New System.Drawing.Point(236, 512)
        Me.cmbPointShadowWidth.Name = "cmbPointShadowWidth"
        Me.cmbPointShadowWidth.Size = New System.Drawing.Size(80, 23)
        Me.cmbPointShadowWidth.TabIndex = 208
        '
        'lblPointShadowWidth
        '
        Me.lblPointShadowWidth.AutoSize = True
        Me.lblPointShadowWidth.Location = New System.Drawing.Point(149, 515)
        Me.lblPointShadowWidth.Name = "lblPointShadowWidth"
        Me.lblPointShadowWidth.Size = New System.Drawing.Size(86, 15)
        Me.lblPointShadowWidth.TabIndex = 207
        Me.lblPointShadowWidth.Text = "ShadowWidth:"
        '
        'chkSmooth
        '
        Me.chkSmooth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSmooth.Location = New System.Drawing.Point(480, 481)
        Me.chkSmooth.Name = "chkSmooth"
        Me.chkSmooth.Size = New System.Drawing.Size(83, 24)
        Me.chkSmooth.TabIndex = 209
        Me.chkSmooth.Text = "Smooth"
        '
        'lblKeyBoard
        '
        Me.lblKeyBoard.AutoSize = True
        Me.lblKeyBoard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeyBoard.Location = New System.Drawing.Point(49, 544)
        Me.lblKeyBoard.Name = "lblKeyBoard"
        Me.lblKeyBoard.Size = New System.Drawing.Size(536, 16)
        Me.lblKeyBoard.TabIndex = 210
        Me.lblKeyBoard.Text = "Support KeyBoard to Move Data Cursor: --> , <-- , PageUp , PageDown , Home , End"
        '
        'chkGridFore
        '
        Me.chkGridFore.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGridFore.Location = New System.Drawing.Point(480, 506)
        Me.chkGridFore.Name = "chkGridFore"
        Me.chkGridFore.Size = New System.Drawing.Size(83, 24)
        Me.chkGridFore.TabIndex = 211
        Me.chkGridFore.Text = "GridFore"
        '
        'ctlTrendAddArrayDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkGridFore)
        Me.Controls.Add(Me.lblKeyBoard)
        Me.Controls.Add(Me.chkSmooth)
        Me.Controls.Add(Me.cmbPointShadowWidth)
        Me.Controls.Add(Me.lblPointShadowWidth)
        Me.Controls.Add(Me.cmbPointGradientMode)
        Me.Controls.Add(Me.lblGradient)
        Me.Controls.Add(Me.cmbLineWidth)
        Me.Controls.Add(Me.lblLineWidth)
        Me.Controls.Add(Me.cmbPointSize)
        Me.Controls.Add(Me.lblPointSize)
        Me.Controls.Add(Me.grpGraphType)
        Me.Controls.Add(Me.chkAreaFill)
        Me.Controls.Add(Me.grpDirection)
        Me.Controls.Add(Me.Trend2)
        Me.Controls.Add(Me.grpOrientation)
        Me.Controls.Add(Me.btnLoadData)
        Me.Controls.Add(Me.cmbPointShape)
        Me.Controls.Add(Me.lblPointShape)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlTrendAddArrayDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.grpDirection.ResumeLayout(False)
        Me.grpOrientation.ResumeLayout(False)
        Me.grpGraphType.ResumeLayout(False)
        Me.grpGraphType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TrackItem1 As ZALVAREX.Win.TrendComponent.TrackItem
    Friend WithEvents ScaleItem1 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents VarItem1 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.TrendComponent.CaptionItem
    Friend WithEvents AnnotationItem1 As ZALVAREX.Win.TrendComponent.AnnotationItem
    Friend WithEvents AnnotationItem2 As ZALVAREX.Win.TrendComponent.AnnotationItem
    Friend WithEvents MarkItem1 As ZALVAREX.Win.TrendComponent.MarkItem
    Friend WithEvents MarkItem2 As ZALVAREX.Win.TrendComponent.MarkItem
    Friend WithEvents cmbPointShape As System.Windows.Forms.ComboBox
    Friend WithEvents lblPointShape As System.Windows.Forms.Label
    Friend WithEvents btnLoadData As System.Windows.Forms.Button
    Friend WithEvents Trend2 As ZALVAREX.Win.TrendComponent.Trend
    Friend WithEvents grpDirection As System.Windows.Forms.GroupBox
    Friend WithEvents radBackward As System.Windows.Forms.RadioButton
    Friend WithEvents radForward As System.Windows.Forms.RadioButton
    Friend WithEvents grpOrientation As System.Windows.Forms.GroupBox
    Friend WithEvents radVertical As System.Windows.Forms.RadioButton
    Friend WithEvents radHorizontal As System.Windows.Forms.RadioButton
    Friend WithEvents chkAreaFill As System.Windows.Forms.CheckBox
    Friend WithEvents grpGraphType As System.Windows.Forms.GroupBox
    Friend WithEvents radBar As System.Windows.Forms.RadioButton
    Friend WithEvents radPoint As System.Windows.Forms.RadioButton
    Friend WithEvents cmbPointSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblPointSize As System.Windows.Forms.Label
    Friend WithEvents cmbLineWidth As System.Windows.Forms.ComboBox
    Friend WithEvents lblLineWidth As System.Windows.Forms.Label
    Friend WithEvents cmbPointGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents lblGradient As System.Windows.Forms.Label
    Friend WithEvents cmbPointShadowWidth As System.Windows.Forms.ComboBox
    Friend WithEvents lblPointShadowWidth As System.Windows.Forms.Label
    Friend WithEvents chkSmooth As System.Windows.Forms.CheckBox
    Friend WithEvents lblKeyBoard As System.Windows.Forms.Label
    Friend WithEvents chkGridFore As System.Windows.Forms.CheckBox

End Class
