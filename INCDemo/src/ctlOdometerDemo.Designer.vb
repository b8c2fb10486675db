<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlOdometerDemo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlOdometerDemo))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.btnReset = New System.Windows.Forms.Button
        Me.Odometer6 = New ZALVAREX.Win.OdometerComponent.Odometer
        Me.Odometer5 = New ZALVAREX.Win.OdometerComponent.Odometer
        Me.Odometer4 = New ZALVAREX.Win.OdometerComponent.Odometer
        Me.Odometer3 = New ZALVAREX.Win.OdometerComponent.Odometer
        Me.Odometer2 = New ZALVAREX.Win.OdometerComponent.Odometer
        Me.Odometer1 = New ZALVAREX.Win.OdometerComponent.Odometer
        Me.lblResetPicture = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 400
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 150
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(56, 279)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(48, 24)
        Me.btnReset.TabIndex = 16
        Me.btnReset.Text = "Reset"
        '
        'Odometer6
        '
        Me.Odometer6.BackFillEndColor = System.Drawing.Color.Black
        Me.Odometer6.BackFillStartColor = System.Drawing.Color.Silver
        Me.Odometer6.BorderColor = System.Drawing.SystemColors.Control
        Me.Odometer6.BorderGradientMode = ZALVAREX.Win.OdometerComponent.LinearGradientMode.Vertical
        Me.Odometer6.BorderLight = System.Drawing.Color.White
        Me.Odometer6.BorderShadow = System.Drawing.Color.Black
        Me.Odometer6.DecayEnabled = False
        Me.Odometer6.DecimalBackColor = System.Drawing.Color.Yellow
        Me.Odometer6.DecimalColor = System.Drawing.Color.Black
        Me.Odometer6.Decimals = 0
        Me.Odometer6.DigitColor = System.Drawing.Color.Blue
        Me.Odometer6.DigitNum = 6
        Me.Odometer6.DigitStyle = ZALVAREX.Win.OdometerComponent.OdometerDigitStyleEnum.LCD
        Me.Odometer6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Odometer6.InLineWidth = 0
        Me.Odometer6.Location = New System.Drawing.Point(402, 157)
        Me.Odometer6.Name = "Odometer6"
        Me.Odometer6.OutLineWidth = 3
        Me.Odometer6.ResetColor = System.Drawing.Color.Red
        Me.Odometer6.ResetPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer6.Size = New System.Drawing.Size(102, 26)
        Me.Odometer6.TabIndex = 17
        Me.Odometer6.Value = 12876
        Me.Odometer6.WheelBorderColor = System.Drawing.Color.Black
        Me.Odometer6.WheelFillEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Odometer6.WheelFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Odometer6.WheelHeight = 20
        Me.Odometer6.WheelPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer6.WheelWidth = 16
        '
        'Odometer5
        '
        Me.Odometer5.BackColor = System.Drawing.Color.Black
        Me.Odometer5.BackFillEndColor = System.Drawing.Color.Black
        Me.Odometer5.BackFillStartColor = System.Drawing.Color.Gray
        Me.Odometer5.BorderColor = System.Drawing.SystemColors.Control
        Me.Odometer5.BorderLight = System.Drawing.Color.White
        Me.Odometer5.BorderShadow = System.Drawing.Color.Gray
        Me.Odometer5.DecimalBackColor = System.Drawing.Color.Yellow
        Me.Odometer5.DecimalColor = System.Drawing.Color.Red
        Me.Odometer5.Decimals = 0
        Me.Odometer5.DigitColor = System.Drawing.Color.Black
        Me.Odometer5.DigitNum = 6
        Me.Odometer5.DigitSeparation = 2
        Me.Odometer5.DigitStyle = ZALVAREX.Win.OdometerComponent.OdometerDigitStyleEnum.LCD
        Me.Odometer5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Odometer5.InLineWidth = 6
        Me.Odometer5.Location = New System.Drawing.Point(347, 262)
        Me.Odometer5.Name = "Odometer5"
        Me.Odometer5.OutLineWidth = 3
        Me.Odometer5.ResetColor = System.Drawing.Color.Red
        Me.Odometer5.ResetPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer5.Size = New System.Drawing.Size(158, 53)
        Me.Odometer5.TabIndex = 15
        Me.Odometer5.Value = 98196
        Me.Odometer5.WheelBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Odometer5.WheelFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Odometer5.WheelFillStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Odometer5.WheelHeight = 31
        Me.Odometer5.WheelPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer5.WheelWidth = 21
        '
        'Odometer4
        '
        Me.Odometer4.BackColor = System.Drawing.Color.Black
        Me.Odometer4.BackFillEndColor = System.Drawing.Color.Black
        Me.Odometer4.BackFillStartColor = System.Drawing.Color.Gray
        Me.Odometer4.BorderColor = System.Drawing.SystemColors.Control
        Me.Odometer4.BorderLight = System.Drawing.Color.Silver
        Me.Odometer4.BorderShadow = System.Drawing.Color.Black
        Me.Odometer4.DecimalBackColor = System.Drawing.Color.Yellow
        Me.Odometer4.DecimalColor = System.Drawing.Color.Red
        Me.Odometer4.Decimals = 0
        Me.Odometer4.DigitColor = System.Drawing.Color.Blue
        Me.Odometer4.DigitNum = 6
        Me.Odometer4.DigitSeparation = 2
        Me.Odometer4.DigitStyle = ZALVAREX.Win.OdometerComponent.OdometerDigitStyleEnum.LCD3
        Me.Odometer4.Effect = 1
        Me.Odometer4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Odometer4.InLineWidth = 2
        Me.Odometer4.Location = New System.Drawing.Point(126, 262)
        Me.Odometer4.Name = "Odometer4"
        Me.Odometer4.OutLineWidth = 6
        Me.Odometer4.ResetColor = System.Drawing.Color.Red
        Me.Odometer4.ResetPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer4.Size = New System.Drawing.Size(150, 57)
        Me.Odometer4.TabIndex = 14
        Me.Odometer4.Value = 0
        Me.Odometer4.WheelBorderColor = System.Drawing.Color.White
        Me.Odometer4.WheelFillEndColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Odometer4.WheelFillStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Odometer4.WheelGradientMode = ZALVAREX.Win.OdometerComponent.LinearGradientMode.ForwardDiagonal
        Me.Odometer4.WheelHeight = 37
        Me.Odometer4.WheelPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer4.WheelShape = ZALVAREX.Win.OdometerComponent.WheelShape.Convex
        '
        'Odometer3
        '
        Me.Odometer3.BackFillEndColor = System.Drawing.Color.Black
        Me.Odometer3.BackFillStartColor = System.Drawing.Color.Black
        Me.Odometer3.BackGradientMode = ZALVAREX.Win.OdometerComponent.LinearGradientMode.Horizontal
        Me.Odometer3.BorderColor = System.Drawing.SystemColors.Control
        Me.Odometer3.BorderLight = System.Drawing.Color.White
        Me.Odometer3.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Odometer3.DecimalBackColor = System.Drawing.Color.Yellow
        Me.Odometer3.DecimalColor = System.Drawing.Color.Black
        Me.Odometer3.Decimals = 0
        Me.Odometer3.DigitColor = System.Drawing.Color.Black
        Me.Odometer3.DigitNum = 6
        Me.Odometer3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Odometer3.InLineWidth = 0
        Me.Odometer3.Location = New System.Drawing.Point(264, 157)
        Me.Odometer3.Name = "Odometer3"
        Me.Odometer3.OutLineWidth = 3
        Me.Odometer3.ResetColor = System.Drawing.Color.Red
        Me.Odometer3.ResetPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer3.Size = New System.Drawing.Size(108, 26)
        Me.Odometer3.TabIndex = 13
        Me.Odometer3.Value = 12876
        Me.Odometer3.WheelBorderColor = System.Drawing.Color.Black
        Me.Odometer3.WheelFillEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Odometer3.WheelFillStartColor = System.Drawing.Color.White
        Me.Odometer3.WheelHeight = 20
        Me.Odometer3.WheelPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer3.WheelWidth = 17
        '
        'Odometer2
        '
        Me.Odometer2.BackColor = System.Drawing.Color.Black
        Me.Odometer2.BackFillEndColor = System.Drawing.Color.Black
        Me.Odometer2.BackFillStartColor = System.Drawing.Color.Gray
        Me.Odometer2.BorderColor = System.Drawing.SystemColors.Control
        Me.Odometer2.BorderLight = System.Drawing.Color.White
        Me.Odometer2.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Odometer2.DecimalBackColor = System.Drawing.Color.Red
        Me.Odometer2.DecimalColor = System.Drawing.Color.White
        Me.Odometer2.DigitColor = System.Drawing.Color.White
        Me.Odometer2.DigitSeparation = 2
        Me.Odometer2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Odometer2.InLineWidth = 3
        Me.Odometer2.Location = New System.Drawing.Point(126, 396)
        Me.Odometer2.Name = "Odometer2"
        Me.Odometer2.OutLineWidth = 4
        Me.Odometer2.ResetButton = True
        Me.Odometer2.ResetButtonWidth = 25
        Me.Odometer2.ResetColor = System.Drawing.Color.Red
        Me.Odometer2.ResetPicture = CType(resources.GetObject("Odometer2.ResetPicture"), System.Drawing.Image)
        Me.Odometer2.ResetPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer2.Size = New System.Drawing.Size(158, 43)
        Me.Odometer2.TabIndex = 12
        Me.Odometer2.Value = 123.5
        Me.Odometer2.WheelBorderColor = System.Drawing.Color.White
        Me.Odometer2.WheelFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Odometer2.WheelFillStartColor = System.Drawing.Color.White
        Me.Odometer2.WheelHeight = 25
        Me.Odometer2.WheelPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer2.WheelWidth = 21
        '
        'Odometer1
        '
        Me.Odometer1.BackFillEndColor = System.Drawing.Color.Black
        Me.Odometer1.BackFillStartColor = System.Drawing.Color.Gray
        Me.Odometer1.BackGradientMode = ZALVAREX.Win.OdometerComponent.LinearGradientMode.Horizontal
        Me.Odometer1.BorderColor = System.Drawing.Color.White
        Me.Odometer1.BorderLight = System.Drawing.Color.Silver
        Me.Odometer1.BorderMode = ZALVAREX.Win.OdometerComponent.OdometerBorderMode.XP
        Me.Odometer1.BorderShadow = System.Drawing.Color.Black
        Me.Odometer1.DecimalBackColor = System.Drawing.Color.Yellow
        Me.Odometer1.DecimalColor = System.Drawing.Color.Black
        Me.Odometer1.Decimals = 2
        Me.Odometer1.DigitColor = System.Drawing.Color.White
        Me.Odometer1.DigitNum = 6
        Me.Odometer1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Odometer1.InLineWidth = 0
        Me.Odometer1.Location = New System.Drawing.Point(124, 157)
        Me.Odometer1.Name = "Odometer1"
        Me.Odometer1.OutLineWidth = 3
        Me.Odometer1.ResetColor = System.Drawing.Color.Red
        Me.Odometer1.ResetPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer1.Size = New System.Drawing.Size(108, 28)
        Me.Odometer1.TabIndex = 11
        Me.Odometer1.Value = 128.9
        Me.Odometer1.WheelBorderColor = System.Drawing.Color.White
        Me.Odometer1.WheelFillEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Odometer1.WheelFillStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Odometer1.WheelHeight = 22
        Me.Odometer1.WheelPictureTransColor = System.Drawing.Color.Blue
        Me.Odometer1.WheelWidth = 17
        '
        'lblResetPicture
        '
        Me.lblResetPicture.AutoSize = True
        Me.lblResetPicture.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResetPicture.Location = New System.Drawing.Point(139, 375)
        Me.lblResetPicture.Name = "lblResetPicture"
        Me.lblResetPicture.Size = New System.Drawing.Size(133, 16)
        Me.lblResetPicture.TabIndex = 18
        Me.lblResetPicture.Text = "Reset Picture Demo"
        '
        'ctlOdometerDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblResetPicture)
        Me.Controls.Add(Me.Odometer6)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.Odometer5)
        Me.Controls.Add(Me.Odometer4)
        Me.Controls.Add(Me.Odometer3)
        Me.Controls.Add(Me.Odometer1)
        Me.Controls.Add(Me.Odometer2)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlOdometerDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Odometer6 As ZALVAREX.Win.OdometerComponent.Odometer
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents Odometer5 As ZALVAREX.Win.OdometerComponent.Odometer
    Friend WithEvents Odometer4 As ZALVAREX.Win.OdometerComponent.Odometer
    Friend WithEvents Odometer3 As ZALVAREX.Win.OdometerComponent.Odometer
    Friend WithEvents Odometer2 As ZALVAREX.Win.OdometerComponent.Odometer
    Friend WithEvents Odometer1 As ZALVAREX.Win.OdometerComponent.Odometer
    Friend WithEvents lblResetPicture As System.Windows.Forms.Label
End Class
