<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlTrendDiscontinuousCurveDemo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlTrendDiscontinuousCurveDemo))
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.btnPause = New System.Windows.Forms.Button
        Me.Trend6 = New ZALVAREX.Win.TrendComponent.Trend
        Me.CaptionItem1 = New ZALVAREX.Win.TrendComponent.CaptionItem(Me.components)
        Me.TrackItem1 = New ZALVAREX.Win.TrendComponent.TrackItem(Me.components)
        Me.ScaleItem1 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.VarItem1 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.btnClearAllBrokenPoints = New System.Windows.Forms.Button
        Me.cmbGraphType = New System.Windows.Forms.ComboBox
        Me.lblGraphType = New System.Windows.Forms.Label
        Me.chkAreaFill = New System.Windows.Forms.CheckBox
        Me.lblDemonstrate = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Timer6
        '
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 1000
        '
        'btnPause
        '
        Me.btnPause.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.Location = New System.Drawing.Point(68, 55)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(63, 25)
        Me.btnPause.TabIndex = 44
        Me.btnPause.Text = "Pause"
        '
        'Trend6
        '
        Me.Trend6.AreaHeight = 0.79
        Me.Trend6.AreaLeft = 0.09
        Me.Trend6.AreaTop = 0.11
        Me.Trend6.AreaWidth = 0.85
        Me.Trend6.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Trend6.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Trend6.BackGradientMode = ZALVAREX.Win.TrendComponent.DrawGradientFillModeEnum.GradientOnHV
        Me.Trend6.BorderColor = System.Drawing.SystemColors.Control
        Me.Trend6.BorderLight = System.Drawing.Color.White
        Me.Trend6.BorderMode = ZALVAREX.Win.TrendComponent.DrawBorderModeEnum.PerspexBorder
        Me.Trend6.BorderShadow = System.Drawing.Color.Black
        Me.Trend6.BorderShape = ZALVAREX.Win.TrendComponent.BorderShapeEnum.BorderRectangle
        Me.Trend6.BorderWidth = 2
        Me.Trend6.BufferSize = 500
        Me.Trend6.Captions.AddRange(New ZALVAREX.Win.TrendComponent.CaptionItem() {Me.CaptionItem1})
        Me.Trend6.DataCursorColor = System.Drawing.Color.White
        Me.Trend6.DataCursorMode = ZALVAREX.Win.TrendComponent.DataCursorModeEnum.DataCursorWindow
        Me.Trend6.DataCursorWindowBackFillEndColor = System.Drawing.Color.Black
        Me.Trend6.DataCursorWindowBackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Trend6.DataCursorWindowBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Trend6.DataCursorWindowShadowWidth = 3
        Me.Trend6.DataCursorWindowtext = "Cursor Window"
        Me.Trend6.DataCursorWindowTextColor = System.Drawing.Color.White
        Me.Trend6.DataCursorWindowtextFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend6.DataCursorX = 10
        Me.Trend6.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend6.EnableTrackSizing = False
        Me.Trend6.GridColor = System.Drawing.Color.Silver
        Me.Trend6.GridFore = True
        Me.Trend6.GridStyle = ZALVAREX.Win.TrendComponent.GridStyleEnum.GridDotLine
        Me.Trend6.InLineWidth = 2
        Me.Trend6.Location = New System.Drawing.Point(69, 91)
        Me.Trend6.Name = "Trend6"
        Me.Trend6.OutLineWidth = 4
        Me.Trend6.Size = New System.Drawing.Size(482, 324)
        Me.Trend6.SweepLineColor = System.Drawing.Color.Black
        Me.Trend6.TabIndex = 43
        Me.Trend6.TrackBorder = ZALVAREX.Win.TrendComponent.TrackBorderModeEnum.LeftAndBottom
        Me.Trend6.Tracks.AddRange(New ZALVAREX.Win.TrendComponent.TrackItem() {Me.TrackItem1})
        Me.Trend6.Vars.AddRange(New ZALVAREX.Win.TrendComponent.VarItem() {Me.VarItem1})
        Me.Trend6.XDisplayMax = 60
        Me.Trend6.XLabelColor = System.Drawing.Color.White
        Me.Trend6.XLabelFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend6.XLabelFormat = "##0"
        Me.Trend6.XLabelOffset = -2
        Me.Trend6.XMajorTicNum = 7
        Me.Trend6.XMax = 60
        Me.Trend6.XMinorTicNum = 9
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.CaptionAlignModeEnum.CaptionHCenter
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CaptionItem1.BackShadowWidth = 4
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Text = "Discontinuous Curve Example "
        Me.CaptionItem1.Width = 118
        Me.CaptionItem1.X = 110
        Me.CaptionItem1.Y = 6
        '
        'TrackItem1
        '
        Me.TrackItem1.BackFillEndColor = System.Drawing.Color.Black
        Me.TrackItem1.BackFillStartColor = System.Drawing.Color.Black
        Me.TrackItem1.Scales.AddRange(New ZALVAREX.Win.TrendComponent.ScaleItem() {Me.ScaleItem1})
        Me.TrackItem1.XTicColor = System.Drawing.Color.White
        Me.TrackItem1.XTicLineStyle = ZALVAREX.Win.TrendComponent.LineStyleEnum.DotLine
        Me.TrackItem1.XTicMode = ZALVAREX.Win.TrendComponent.XTicModeEnum.XTicOutside
        Me.TrackItem1.XTicOffset = 7
        '
        'ScaleItem1
        '
        Me.ScaleItem1.LabelColor = System.Drawing.Color.Black
        Me.ScaleItem1.LabelFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleItem1.LabelFormat = "##0"
        Me.ScaleItem1.LabelOffset = 2
        Me.ScaleItem1.TicColor = System.Drawing.Color.Black
        Me.ScaleItem1.TicLineStyle = ZALVAREX.Win.TrendComponent.LineStyleEnum.FullLine
        Me.ScaleItem1.TicOffset = 7
        '
        'VarItem1
        '
        Me.VarItem1.DigitalColor = System.Drawing.Color.Black
        Me.VarItem1.DigitalX = 0.24
        Me.VarItem1.DigitalY = 0.07
        Me.VarItem1.LineColor = System.Drawing.Color.Yellow
        Me.VarItem1.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem1.PointFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem1.PointGradientMode = ZALVAREX.Win.TrendComponent.DrawGradientFillModeEnum.GradientNone
        Me.VarItem1.PointShape = ZALVAREX.Win.TrendComponent.PointShapeEnum.PointRectangle
        '
        'btnClearAllBrokenPoints
        '
        Me.btnClearAllBrokenPoints.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearAllBrokenPoints.Location = New System.Drawing.Point(151, 55)
        Me.btnClearAllBrokenPoints.Name = "btnClearAllBrokenPoints"
        Me.btnClearAllBrokenPoints.Size = New System.Drawing.Size(168, 25)
        Me.btnClearAllBrokenPoints.TabIndex = 45
        Me.btnClearAllBrokenPoints.Text = "Clear All Broken Points"
        '
        'cmbGraphType
        '
        Me.cmbGraphType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraphType.FormattingEnabled = True
        Me.cmbGraphType.Items.AddRange(New Object() {"0-Analog", "1-Discrete", "2-Logic", "3-Bar"})
        Me.cmbGraphType.Location = New System.Drawing.Point(142, 427)
        Me.cmbGraphType.Name = "cmbGraphType"
        Me.cmbGraphType.Size = New System.Drawing.Size(79, 23)
        Me.cmbGraphType.TabIndex = 46
        '
        'lblGraphType
        '
        Me.lblGraphType.AutoSize = True
        Me.lblGraphType.Location = New System.Drawing.Point(69, 430)
        Me.lblGraphType.Name = "lblGraphType"
        Me.lblGraphType.Size = New System.Drawing.Size(70, 15)
        Me.lblGraphType.TabIndex = 47
        Me.lblGraphType.Text = "GraphType:"
        '
        'chkAreaFill
        '
        Me.chkAreaFill.AutoSize = True
        Me.chkAreaFill.Location = New System.Drawing.Point(252, 430)
        Me.chkAreaFill.Name = "chkAreaFill"
        Me.chkAreaFill.Size = New System.Drawing.Size(67, 19)
        Me.chkAreaFill.TabIndex = 48
        Me.chkAreaFill.Text = "AreaFill"
        Me.chkAreaFill.UseVisualStyleBackColor = True
        '
        'lblDemonstrate
        '
        Me.lblDemonstrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDemonstrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemonstrate.ForeColor = System.Drawing.Color.Purple
        Me.lblDemonstrate.Location = New System.Drawing.Point(66, 471)
        Me.lblDemonstrate.Name = "lblDemonstrate"
        Me.lblDemonstrate.Size = New System.Drawing.Size(485, 71)
        Me.lblDemonstrate.TabIndex = 51
        Me.lblDemonstrate.Text = resources.GetString("lblDemonstrate.Text")
        '
        'ctlTrendDiscontinuousCurveDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblDemonstrate)
        Me.Controls.Add(Me.chkAreaFill)
        Me.Controls.Add(Me.lblGraphType)
        Me.Controls.Add(Me.cmbGraphType)
        Me.Controls.Add(Me.btnClearAllBrokenPoints)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.Trend6)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlTrendDiscontinuousCurveDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TrackItem1 As ZALVAREX.Win.TrendComponent.TrackItem
    Friend WithEvents ScaleItem1 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.TrendComponent.CaptionItem
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents VarItem1 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents Trend6 As ZALVAREX.Win.TrendComponent.Trend
    Friend WithEvents btnClearAllBrokenPoints As System.Windows.Forms.Button
    Friend WithEvents cmbGraphType As System.Windows.Forms.ComboBox
    Friend WithEvents lblGraphType As System.Windows.Forms.Label
    Friend WithEvents chkAreaFill As System.Windows.Forms.CheckBox
    Friend WithEvents lblDemonstrate As System.Windows.Forms.Label

End Class
