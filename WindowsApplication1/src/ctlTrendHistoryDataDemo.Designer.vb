<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlTrendHistoryDataDemo
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlTrendHistoryDataDemo))
        Me.btnReadDataFromDatabase = New System.Windows.Forms.Button()
        Me.Trend5 = New ZALVAREX.Win.TrendComponent.Trend()
        Me.CaptionItem1 = New ZALVAREX.Win.TrendComponent.CaptionItem(Me.components)
        Me.TrackItem1 = New ZALVAREX.Win.TrendComponent.TrackItem(Me.components)
        Me.ScaleItem1 = New ZALVAREX.Win.TrendComponent.ScaleItem(Me.components)
        Me.VarItem1 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.VarItem2 = New ZALVAREX.Win.TrendComponent.VarItem(Me.components)
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnWriteDataToDatabase = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.lblDemonstrate = New System.Windows.Forms.Label()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.btnPause = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnLeft = New System.Windows.Forms.Button()
        Me.btnRight = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnReadDataFromDatabase
        '
        Me.btnReadDataFromDatabase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadDataFromDatabase.Location = New System.Drawing.Point(238, 65)
        Me.btnReadDataFromDatabase.Name = "btnReadDataFromDatabase"
        Me.btnReadDataFromDatabase.Size = New System.Drawing.Size(180, 25)
        Me.btnReadDataFromDatabase.TabIndex = 22
        Me.btnReadDataFromDatabase.Text = "Read Data from Database"
        '
        'Trend5
        '
        Me.Trend5.AreaHeight = 0.78
        Me.Trend5.AreaLeft = 0.09
        Me.Trend5.AreaTop = 0.12
        Me.Trend5.AreaWidth = 0.86
        Me.Trend5.BackFillEndColor = System.Drawing.Color.Gray
        Me.Trend5.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Trend5.BorderColor = System.Drawing.SystemColors.Control
        Me.Trend5.BorderLight = System.Drawing.Color.White
        Me.Trend5.BorderMode = ZALVAREX.Win.TrendComponent.BorderModeConstants.cstBorder3D
        Me.Trend5.BorderShadow = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Trend5.BufferSize = 1000
        Me.Trend5.Captions.AddRange(New ZALVAREX.Win.TrendComponent.CaptionItem() {Me.CaptionItem1})
        Me.Trend5.DataCursorColor = System.Drawing.Color.White
        Me.Trend5.DataCursorMode = ZALVAREX.Win.TrendComponent.DataCursorModeConstants.cstXY
        Me.Trend5.DataCursorWidth = 2
        Me.Trend5.DataCursorWindowBackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Trend5.DataCursorWindowBackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Trend5.DataCursorWindowBackGradientMode = ZALVAREX.Win.TrendComponent.BackGradientModeConstants.cstLeftTopCorner
        Me.Trend5.DataCursorWindowBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Trend5.DataCursorWindowShadowWidth = 0
        Me.Trend5.DataCursorWindowtext = Nothing
        Me.Trend5.DataCursorWindowTextColor = System.Drawing.Color.Black
        Me.Trend5.DataCursorWindowtextFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend5.DigitalFont = New System.Drawing.Font("Arial", 10.0!)
        Me.Trend5.EnablePanning = False
        Me.Trend5.EnableTrackSizing = False
        Me.Trend5.GridColor = System.Drawing.Color.White
        Me.Trend5.GridMove = False
        Me.Trend5.InLineWidth = 3
        Me.Trend5.Location = New System.Drawing.Point(52, 96)
        Me.Trend5.Name = "Trend5"
        Me.Trend5.OutLineWidth = 3
        Me.Trend5.Size = New System.Drawing.Size(516, 370)
        Me.Trend5.StatEnabled = True
        Me.Trend5.SweepLineColor = System.Drawing.Color.Black
        Me.Trend5.TabIndex = 21
        Me.Trend5.TrackBorder = 0
        Me.Trend5.Tracks.AddRange(New ZALVAREX.Win.TrendComponent.TrackItem() {Me.TrackItem1})
        Me.Trend5.Vars.AddRange(New ZALVAREX.Win.TrendComponent.VarItem() {Me.VarItem1, Me.VarItem2})
        Me.Trend5.XDisplayMax = 60R
        Me.Trend5.XLabelColor = System.Drawing.Color.Black
        Me.Trend5.XLabelFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trend5.XLabelFormat = "##0"
        Me.Trend5.XMajorTicNum = 7
        Me.Trend5.XMax = 60R
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = ZALVAREX.Win.TrendComponent.CaptionAlignConstants.cstXCenter
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.Gray
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.LightGray
        Me.CaptionItem1.BackShadowWidth = 4
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Height = 23
        Me.CaptionItem1.Style = ZALVAREX.Win.TrendComponent.CaptionStyleConstants.cstBackFillStyle
        Me.CaptionItem1.Text = "History Data Example"
        Me.CaptionItem1.Width = 188
        Me.CaptionItem1.X = 168
        Me.CaptionItem1.Y = 13
        '
        'TrackItem1
        '
        Me.TrackItem1.BackFillEndColor = System.Drawing.Color.Black
        Me.TrackItem1.BackFillStartColor = System.Drawing.Color.SpringGreen
        Me.TrackItem1.BackGradientMode = ZALVAREX.Win.TrendComponent.BackGradientModeConstants.cstLeftTopCorner
        Me.TrackItem1.Scales.AddRange(New ZALVAREX.Win.TrendComponent.ScaleItem() {Me.ScaleItem1})
        Me.TrackItem1.XTicColor = System.Drawing.Color.White
        Me.TrackItem1.XTicLineStyle = ZALVAREX.Win.TrendComponent.TicLineStyleConstants.cstDotStyle
        Me.TrackItem1.XTicMode = ZALVAREX.Win.TrendComponent.XTicModeConstants.cstInTicMode
        '
        'ScaleItem1
        '
        Me.ScaleItem1.DisplayMin = 0R
        Me.ScaleItem1.LabelColor = System.Drawing.Color.Black
        Me.ScaleItem1.LabelFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleItem1.LabelFormat = "##0"
        Me.ScaleItem1.LabelOffset = -3
        Me.ScaleItem1.MajorTicNum = 11
        Me.ScaleItem1.Min = 0R
        Me.ScaleItem1.MinorTicNum = 0
        Me.ScaleItem1.SliderVisible = False
        Me.ScaleItem1.TicColor = System.Drawing.Color.White
        Me.ScaleItem1.TicLineStyle = ZALVAREX.Win.TrendComponent.TicLineStyleConstants.cstDotStyle
        '
        'VarItem1
        '
        Me.VarItem1.DigitalColor = System.Drawing.Color.Black
        Me.VarItem1.LineColor = System.Drawing.Color.Yellow
        Me.VarItem1.LineWidth = 2
        Me.VarItem1.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem1.PointBorderWidth = 1
        Me.VarItem1.PointFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem1.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VarItem1.PointGradientMode = ZALVAREX.Win.TrendComponent.BackGradientModeConstants.cstLeftTopCorner
        Me.VarItem1.PointShadowWidth = 2
        Me.VarItem1.PointShape = ZALVAREX.Win.TrendComponent.VarPointShapeConstants.cstBigDot
        Me.VarItem1.PointSize = 8
        '
        'VarItem2
        '
        Me.VarItem2.AreaFill = True
        Me.VarItem2.DigitalColor = System.Drawing.Color.Black
        Me.VarItem2.LineColor = System.Drawing.Color.White
        Me.VarItem2.PointBorderColor = System.Drawing.Color.Black
        Me.VarItem2.PointFillEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VarItem2.PointFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VarItem2.PointShape = ZALVAREX.Win.TrendComponent.VarPointShapeConstants.cstBar
        Me.VarItem2.PointSize = 6
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(238, 36)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(180, 25)
        Me.btnClear.TabIndex = 23
        Me.btnClear.Text = "Clear"
        '
        'btnWriteDataToDatabase
        '
        Me.btnWriteDataToDatabase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteDataToDatabase.Location = New System.Drawing.Point(52, 65)
        Me.btnWriteDataToDatabase.Name = "btnWriteDataToDatabase"
        Me.btnWriteDataToDatabase.Size = New System.Drawing.Size(181, 25)
        Me.btnWriteDataToDatabase.TabIndex = 26
        Me.btnWriteDataToDatabase.Text = "Write Data to Database"
        '
        'lblDemonstrate
        '
        Me.lblDemonstrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDemonstrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemonstrate.ForeColor = System.Drawing.Color.Purple
        Me.lblDemonstrate.Location = New System.Drawing.Point(50, 495)
        Me.lblDemonstrate.Name = "lblDemonstrate"
        Me.lblDemonstrate.Size = New System.Drawing.Size(527, 71)
        Me.lblDemonstrate.TabIndex = 52
        Me.lblDemonstrate.Text = resources.GetString("lblDemonstrate.Text")
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 2000
        '
        'btnPause
        '
        Me.btnPause.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.Location = New System.Drawing.Point(52, 36)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(180, 25)
        Me.btnPause.TabIndex = 54
        Me.btnPause.Text = "Stop the Realtime Demo"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnLeft
        '
        Me.btnLeft.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLeft.Location = New System.Drawing.Point(77, 470)
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(48, 21)
        Me.btnLeft.TabIndex = 57
        Me.btnLeft.Text = "Left"
        Me.btnLeft.UseVisualStyleBackColor = True
        '
        'btnRight
        '
        Me.btnRight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRight.Location = New System.Drawing.Point(520, 470)
        Me.btnRight.Name = "btnRight"
        Me.btnRight.Size = New System.Drawing.Size(48, 21)
        Me.btnRight.TabIndex = 58
        Me.btnRight.Text = "Right"
        Me.btnRight.UseVisualStyleBackColor = True
        '
        'ctlTrendHistoryDataDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnRight)
        Me.Controls.Add(Me.btnLeft)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.lblDemonstrate)
        Me.Controls.Add(Me.btnWriteDataToDatabase)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.Trend5)
        Me.Controls.Add(Me.btnReadDataFromDatabase)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlTrendHistoryDataDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)

    End Sub

#End Region

#Region " Form Design Definition "
    Friend WithEvents TrackItem1 As ZALVAREX.Win.TrendComponent.TrackItem
    Friend WithEvents ScaleItem1 As ZALVAREX.Win.TrendComponent.ScaleItem
    Friend WithEvents VarItem1 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.TrendComponent.CaptionItem
    Friend WithEvents btnReadDataFromDatabase As System.Windows.Forms.Button
    Friend WithEvents Trend5 As ZALVAREX.Win.TrendComponent.Trend
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnWriteDataToDatabase As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblDemonstrate As System.Windows.Forms.Label
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents VarItem2 As ZALVAREX.Win.TrendComponent.VarItem
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnLeft As System.Windows.Forms.Button
    Friend WithEvents btnRight As System.Windows.Forms.Button

#End Region

End Class
