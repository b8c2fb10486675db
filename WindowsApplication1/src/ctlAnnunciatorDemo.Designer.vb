<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlAnnunciatorDemo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlAnnunciatorDemo))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmbAlarmBlinkMode = New System.Windows.Forms.ComboBox
        Me.lblBlinkMode = New System.Windows.Forms.Label
        Me.Ann4 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.AlarmItem1 = New ZALVAREX.Win.AnnunciatorComponent.AlarmItem(Me.components)
        Me.AlarmItem2 = New ZALVAREX.Win.AnnunciatorComponent.AlarmItem(Me.components)
        Me.AlarmItem3 = New ZALVAREX.Win.AnnunciatorComponent.AlarmItem(Me.components)
        Me.AlarmItem4 = New ZALVAREX.Win.AnnunciatorComponent.AlarmItem(Me.components)
        Me.CaptionItem1 = New ZALVAREX.Win.AnnunciatorComponent.CaptionItem(Me.components)
        Me.Ann3 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.Ann2 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.Ann1 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.Ann5 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.Ann6 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.Ann9 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.Ann8 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.AlarmItem5 = New ZALVAREX.Win.AnnunciatorComponent.AlarmItem(Me.components)
        Me.Ann7 = New ZALVAREX.Win.AnnunciatorComponent.Annunciator
        Me.chkGlassEffect = New System.Windows.Forms.CheckBox
        Me.lblSound = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 400
        '
        'cmbAlarmBlinkMode
        '
        Me.cmbAlarmBlinkMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlarmBlinkMode.Items.AddRange(New Object() {"0-Disabled", "1-ColorBlinked", "2-PictureBlinked", "3-TextBlinked", "4-Text and Picture Blinked"})
        Me.cmbAlarmBlinkMode.Location = New System.Drawing.Point(359, 575)
        Me.cmbAlarmBlinkMode.Name = "cmbAlarmBlinkMode"
        Me.cmbAlarmBlinkMode.Size = New System.Drawing.Size(125, 23)
        Me.cmbAlarmBlinkMode.TabIndex = 191
        '
        'lblBlinkMode
        '
        Me.lblBlinkMode.AutoSize = True
        Me.lblBlinkMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblBlinkMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBlinkMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBlinkMode.Location = New System.Drawing.Point(260, 580)
        Me.lblBlinkMode.Name = "lblBlinkMode"
        Me.lblBlinkMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBlinkMode.Size = New System.Drawing.Size(99, 15)
        Me.lblBlinkMode.TabIndex = 192
        Me.lblBlinkMode.Text = "AlarmBlinkMode:"
        '
        'Ann4
        '
        Me.Ann4.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4})
        Me.Ann4.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann4.BackFillStartColor = System.Drawing.Color.Gray
        Me.Ann4.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann4.BlinkRate = 250
        Me.Ann4.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann4.BorderLight = System.Drawing.Color.Silver
        Me.Ann4.BorderShadow = System.Drawing.Color.Black
        Me.Ann4.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann4.DigitalColor = System.Drawing.Color.White
        Me.Ann4.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann4.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann4.InLineWidth = 5
        Me.Ann4.Location = New System.Drawing.Point(43, 215)
        Me.Ann4.Name = "Ann4"
        Me.Ann4.OutLineWidth = 7
        Me.Ann4.Size = New System.Drawing.Size(166, 164)
        Me.Ann4.TabIndex = 37
        Me.Ann4.Value = 800
        '
        'AlarmItem1
        '
        Me.AlarmItem1.FillEndColor = System.Drawing.Color.Black
        Me.AlarmItem1.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AlarmItem1.GradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.AlarmItem1.PictureTransColor = System.Drawing.Color.Blue
        Me.AlarmItem1.Sound = Nothing
        Me.AlarmItem1.Text = "OK"
        Me.AlarmItem1.TextColor = System.Drawing.Color.White
        Me.AlarmItem1.TextFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmItem1.TextY = 0.68!
        '
        'AlarmItem2
        '
        Me.AlarmItem2.FillEndColor = System.Drawing.Color.Black
        Me.AlarmItem2.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlarmItem2.GradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.AlarmItem2.PictureTransColor = System.Drawing.Color.Blue
        Me.AlarmItem2.Sound = Nothing
        Me.AlarmItem2.StartValue = 250
        Me.AlarmItem2.Text = "Low Alarm"
        Me.AlarmItem2.TextColor = System.Drawing.Color.White
        Me.AlarmItem2.TextFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmItem2.TextY = 0.68!
        '
        'AlarmItem3
        '
        Me.AlarmItem3.FillEndColor = System.Drawing.Color.Black
        Me.AlarmItem3.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlarmItem3.GradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.AlarmItem3.PictureTransColor = System.Drawing.Color.Blue
        Me.AlarmItem3.Sound = Nothing
        Me.AlarmItem3.StartValue = 500
        Me.AlarmItem3.Text = "Middle Alarm"
        Me.AlarmItem3.TextColor = System.Drawing.Color.White
        Me.AlarmItem3.TextFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmItem3.TextY = 0.68!
        '
        'AlarmItem4
        '
        Me.AlarmItem4.FillEndColor = System.Drawing.Color.Black
        Me.AlarmItem4.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlarmItem4.GradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.AlarmItem4.PictureTransColor = System.Drawing.Color.Blue
        Me.AlarmItem4.Sound = Nothing
        Me.AlarmItem4.StartValue = 750
        Me.AlarmItem4.Text = "High Alarm"
        Me.AlarmItem4.TextColor = System.Drawing.Color.White
        Me.AlarmItem4.TextFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmItem4.TextY = 0.68!
        '
        'CaptionItem1
        '
        Me.CaptionItem1.AlignMode = CType(4, ZALVAREX.Win.PainterComponent.AlignEnum)
        Me.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.CaptionItem1.BorderColor = System.Drawing.Color.Black
        Me.CaptionItem1.BorderWidth = 0
        Me.CaptionItem1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionItem1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionItem1.Text = "Presure"
        Me.CaptionItem1.X = 41
        Me.CaptionItem1.Y = 38
        '
        'Ann3
        '
        Me.Ann3.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4})
        Me.Ann3.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann3.BackFillStartColor = System.Drawing.Color.White
        Me.Ann3.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann3.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann3.BorderLight = System.Drawing.Color.White
        Me.Ann3.BorderShadow = System.Drawing.Color.Black
        Me.Ann3.BorderShape = CType(2, ZALVAREX.Win.AnnunciatorComponent.BorderShapeEnum)
        Me.Ann3.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann3.DigitalColor = System.Drawing.Color.White
        Me.Ann3.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann3.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann3.InLineWidth = 4
        Me.Ann3.Location = New System.Drawing.Point(414, 30)
        Me.Ann3.Name = "Ann3"
        Me.Ann3.OutLineWidth = 7
        Me.Ann3.Size = New System.Drawing.Size(166, 164)
        Me.Ann3.TabIndex = 36
        Me.Ann3.Value = 800
        '
        'Ann2
        '
        Me.Ann2.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4})
        Me.Ann2.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann2.BackFillStartColor = System.Drawing.Color.Silver
        Me.Ann2.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann2.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann2.BorderLight = System.Drawing.Color.White
        Me.Ann2.BorderShadow = System.Drawing.Color.Black
        Me.Ann2.BorderShape = CType(2, ZALVAREX.Win.AnnunciatorComponent.BorderShapeEnum)
        Me.Ann2.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann2.DigitalColor = System.Drawing.Color.White
        Me.Ann2.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann2.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann2.InLineWidth = 4
        Me.Ann2.Location = New System.Drawing.Point(230, 30)
        Me.Ann2.Name = "Ann2"
        Me.Ann2.OutLineWidth = 7
        Me.Ann2.Size = New System.Drawing.Size(166, 164)
        Me.Ann2.TabIndex = 35
        Me.Ann2.Value = 300
        '
        'Ann1
        '
        Me.Ann1.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4})
        Me.Ann1.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann1.BackFillStartColor = System.Drawing.Color.Silver
        Me.Ann1.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann1.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann1.BorderLight = System.Drawing.Color.White
        Me.Ann1.BorderShadow = System.Drawing.Color.Black
        Me.Ann1.BorderShape = CType(2, ZALVAREX.Win.AnnunciatorComponent.BorderShapeEnum)
        Me.Ann1.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann1.DigitalColor = System.Drawing.Color.White
        Me.Ann1.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann1.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann1.InLineWidth = 4
        Me.Ann1.Location = New System.Drawing.Point(43, 30)
        Me.Ann1.Name = "Ann1"
        Me.Ann1.OutLineWidth = 7
        Me.Ann1.Size = New System.Drawing.Size(166, 164)
        Me.Ann1.TabIndex = 34
        '
        'Ann5
        '
        Me.Ann5.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4})
        Me.Ann5.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann5.BackFillStartColor = System.Drawing.Color.Gray
        Me.Ann5.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann5.BlinkRate = 250
        Me.Ann5.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann5.BorderLight = System.Drawing.Color.Silver
        Me.Ann5.BorderShadow = System.Drawing.Color.Black
        Me.Ann5.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann5.DigitalColor = System.Drawing.Color.White
        Me.Ann5.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann5.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann5.InLineWidth = 5
        Me.Ann5.Location = New System.Drawing.Point(230, 215)
        Me.Ann5.Name = "Ann5"
        Me.Ann5.OutLineWidth = 7
        Me.Ann5.Size = New System.Drawing.Size(166, 164)
        Me.Ann5.TabIndex = 193
        Me.Ann5.Value = 300
        '
        'Ann6
        '
        Me.Ann6.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4})
        Me.Ann6.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann6.BackFillStartColor = System.Drawing.Color.Gray
        Me.Ann6.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann6.BlinkRate = 250
        Me.Ann6.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann6.BorderLight = System.Drawing.Color.Silver
        Me.Ann6.BorderShadow = System.Drawing.Color.Black
        Me.Ann6.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann6.DigitalColor = System.Drawing.Color.White
        Me.Ann6.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann6.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann6.InLineWidth = 5
        Me.Ann6.Location = New System.Drawing.Point(414, 215)
        Me.Ann6.Name = "Ann6"
        Me.Ann6.OutLineWidth = 7
        Me.Ann6.Size = New System.Drawing.Size(166, 164)
        Me.Ann6.TabIndex = 194
        '
        'Ann9
        '
        Me.Ann9.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4})
        Me.Ann9.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann9.BackFillStartColor = System.Drawing.Color.Silver
        Me.Ann9.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann9.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann9.BorderLight = System.Drawing.Color.White
        Me.Ann9.BorderShadow = System.Drawing.Color.Gray
        Me.Ann9.BorderShape = CType(1, ZALVAREX.Win.AnnunciatorComponent.BorderShapeEnum)
        Me.Ann9.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann9.DigitalColor = System.Drawing.Color.White
        Me.Ann9.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann9.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann9.InLineWidth = 1
        Me.Ann9.Location = New System.Drawing.Point(414, 409)
        Me.Ann9.Name = "Ann9"
        Me.Ann9.OutLineWidth = 5
        Me.Ann9.Size = New System.Drawing.Size(166, 164)
        Me.Ann9.TabIndex = 197
        '
        'Ann8
        '
        Me.Ann8.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4, Me.AlarmItem5})
        Me.Ann8.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann8.BackFillStartColor = System.Drawing.Color.Gray
        Me.Ann8.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann8.BlinkMode = ZALVAREX.Win.AnnunciatorComponent.BlinkModeEnum.Text_AND_Picture_Blinked
        Me.Ann8.BlinkRate = 400
        Me.Ann8.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann8.BorderLight = System.Drawing.Color.White
        Me.Ann8.BorderShadow = System.Drawing.Color.Gray
        Me.Ann8.BorderShape = CType(1, ZALVAREX.Win.AnnunciatorComponent.BorderShapeEnum)
        Me.Ann8.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann8.DigitalColor = System.Drawing.Color.White
        Me.Ann8.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann8.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann8.InLineWidth = 1
        Me.Ann8.Location = New System.Drawing.Point(230, 409)
        Me.Ann8.Name = "Ann8"
        Me.Ann8.OutLineWidth = 5
        Me.Ann8.Size = New System.Drawing.Size(166, 164)
        Me.Ann8.TabIndex = 196
        Me.Ann8.Value = 800
        '
        'AlarmItem5
        '
        Me.AlarmItem5.FillEndColor = System.Drawing.Color.Black
        Me.AlarmItem5.FillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlarmItem5.Picture = CType(resources.GetObject("AlarmItem5.Picture"), System.Drawing.Image)
        Me.AlarmItem5.PictureTransColor = System.Drawing.Color.Blue
        Me.AlarmItem5.Sound = "C:\Program Files\ZALVAREXINCDemoData\warning.wav"
        Me.AlarmItem5.StartValue = 1000
        Me.AlarmItem5.Text = "Warning"
        Me.AlarmItem5.TextColor = System.Drawing.Color.White
        Me.AlarmItem5.TextFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmItem5.TextY = 0.68!
        '
        'Ann7
        '
        Me.Ann7.Alarms.AddRange(New ZALVAREX.Win.AnnunciatorComponent.AlarmItem() {Me.AlarmItem1, Me.AlarmItem2, Me.AlarmItem3, Me.AlarmItem4})
        Me.Ann7.BackFillEndColor = System.Drawing.Color.Black
        Me.Ann7.BackFillStartColor = System.Drawing.Color.White
        Me.Ann7.BackGradientMode = CType(0, ZALVAREX.Win.PainterComponent.GradientModeEnum)
        Me.Ann7.BorderColor = System.Drawing.Color.DarkGray
        Me.Ann7.BorderLight = System.Drawing.Color.White
        Me.Ann7.BorderShadow = System.Drawing.Color.Gray
        Me.Ann7.BorderShape = CType(1, ZALVAREX.Win.AnnunciatorComponent.BorderShapeEnum)
        Me.Ann7.Captions.AddRange(New ZALVAREX.Win.AnnunciatorComponent.CaptionItem() {Me.CaptionItem1})
        Me.Ann7.DigitalColor = System.Drawing.Color.White
        Me.Ann7.DigitalFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ann7.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.RoundGlass
        Me.Ann7.InLineWidth = 1
        Me.Ann7.Location = New System.Drawing.Point(43, 409)
        Me.Ann7.Name = "Ann7"
        Me.Ann7.OutLineWidth = 5
        Me.Ann7.Size = New System.Drawing.Size(166, 164)
        Me.Ann7.TabIndex = 195
        Me.Ann7.Value = 300
        '
        'chkGlassEffect
        '
        Me.chkGlassEffect.AutoSize = True
        Me.chkGlassEffect.Checked = True
        Me.chkGlassEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGlassEffect.Location = New System.Drawing.Point(151, 580)
        Me.chkGlassEffect.Name = "chkGlassEffect"
        Me.chkGlassEffect.Size = New System.Drawing.Size(92, 19)
        Me.chkGlassEffect.TabIndex = 198
        Me.chkGlassEffect.Text = "Glass Effect"
        Me.chkGlassEffect.UseVisualStyleBackColor = True
        '
        'lblSound
        '
        Me.lblSound.AutoSize = True
        Me.lblSound.BackColor = System.Drawing.SystemColors.Control
        Me.lblSound.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSound.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSound.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSound.Location = New System.Drawing.Point(217, 389)
        Me.lblSound.Name = "lblSound"
        Me.lblSound.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSound.Size = New System.Drawing.Size(199, 15)
        Me.lblSound.TabIndex = 199
        Me.lblSound.Text = "Sound, Picture and Blinking Alarm"
        '
        'Timer2
        '
        Me.Timer2.Interval = 1600
        '
        'ctlAnnunciatorDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblSound)
        Me.Controls.Add(Me.chkGlassEffect)
        Me.Controls.Add(Me.Ann9)
        Me.Controls.Add(Me.Ann8)
        Me.Controls.Add(Me.Ann7)
        Me.Controls.Add(Me.Ann6)
        Me.Controls.Add(Me.Ann5)
        Me.Controls.Add(Me.cmbAlarmBlinkMode)
        Me.Controls.Add(Me.lblBlinkMode)
        Me.Controls.Add(Me.Ann4)
        Me.Controls.Add(Me.Ann3)
        Me.Controls.Add(Me.Ann2)
        Me.Controls.Add(Me.Ann1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlAnnunciatorDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Ann1 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents AlarmItem1 As ZALVAREX.Win.AnnunciatorComponent.AlarmItem
    Friend WithEvents AlarmItem2 As ZALVAREX.Win.AnnunciatorComponent.AlarmItem
    Friend WithEvents AlarmItem3 As ZALVAREX.Win.AnnunciatorComponent.AlarmItem
    Friend WithEvents AlarmItem4 As ZALVAREX.Win.AnnunciatorComponent.AlarmItem
    Friend WithEvents CaptionItem1 As ZALVAREX.Win.AnnunciatorComponent.CaptionItem
    Friend WithEvents Ann2 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents Ann3 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents Ann4 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents cmbAlarmBlinkMode As System.Windows.Forms.ComboBox
    Public WithEvents lblBlinkMode As System.Windows.Forms.Label
    Friend WithEvents Ann5 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents Ann6 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents Ann9 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents Ann8 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents Ann7 As ZALVAREX.Win.AnnunciatorComponent.Annunciator
    Friend WithEvents chkGlassEffect As System.Windows.Forms.CheckBox
    Public WithEvents lblSound As System.Windows.Forms.Label
    Friend WithEvents AlarmItem5 As ZALVAREX.Win.AnnunciatorComponent.AlarmItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

End Class
