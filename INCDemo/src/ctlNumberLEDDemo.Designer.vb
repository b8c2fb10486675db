<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlNumberLEDDemo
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NumberLed1 = New ZALVAREX.Win.NumberLedComponent.NumberLed
        Me.NumberLed2 = New ZALVAREX.Win.NumberLedComponent.NumberLed
        Me.NumberLed3 = New ZALVAREX.Win.NumberLedComponent.NumberLed
        Me.lblCounter = New System.Windows.Forms.Label
        Me.lblNegative = New System.Windows.Forms.Label
        Me.lblClock = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'NumberLed1
        '
        Me.NumberLed1.Format = "0.00"
        Me.NumberLed1.LedOffColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumberLed1.LedOnColor = System.Drawing.Color.Lime
        Me.NumberLed1.Location = New System.Drawing.Point(56, 64)
        Me.NumberLed1.Name = "NumberLed1"
        Me.NumberLed1.Size = New System.Drawing.Size(320, 80)
        Me.NumberLed1.TabIndex = 0
        Me.NumberLed1.Value = 123.45
        '
        'NumberLed2
        '
        Me.NumberLed2.LedOffColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumberLed2.LedOnColor = System.Drawing.Color.Red
        Me.NumberLed2.LedType = 1
        Me.NumberLed2.Location = New System.Drawing.Point(56, 216)
        Me.NumberLed2.Name = "NumberLed2"
        Me.NumberLed2.Size = New System.Drawing.Size(320, 80)
        Me.NumberLed2.TabIndex = 1
        Me.NumberLed2.Value = 500
        '
        'NumberLed3
        '
        Me.NumberLed3.Format = "00:00:00"
        Me.NumberLed3.LedOffColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumberLed3.LedOnColor = System.Drawing.Color.Yellow
        Me.NumberLed3.LedType = 2
        Me.NumberLed3.Location = New System.Drawing.Point(56, 368)
        Me.NumberLed3.Name = "NumberLed3"
        Me.NumberLed3.Size = New System.Drawing.Size(320, 80)
        Me.NumberLed3.TabIndex = 2
        '
        'lblCounter
        '
        Me.lblCounter.AutoSize = True
        Me.lblCounter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.Location = New System.Drawing.Point(56, 40)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.TabIndex = 3
        Me.lblCounter.Text = "Counter with two decimals"
        '
        'lblNegative
        '
        Me.lblNegative.AutoSize = True
        Me.lblNegative.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNegative.Location = New System.Drawing.Point(56, 192)
        Me.lblNegative.Name = "lblNegative"
        Me.lblNegative.TabIndex = 4
        Me.lblNegative.Text = "Slanted digits, falling below zero"
        '
        'lblClock
        '
        Me.lblClock.AutoSize = True
        Me.lblClock.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClock.Location = New System.Drawing.Point(56, 344)
        Me.lblClock.Name = "lblClock"
        Me.lblClock.TabIndex = 5
        Me.lblClock.Text = "Clock with colons"
        '
        'ctlNumberLEDDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblClock)
        Me.Controls.Add(Me.lblNegative)
        Me.Controls.Add(Me.lblCounter)
        Me.Controls.Add(Me.NumberLed3)
        Me.Controls.Add(Me.NumberLed2)
        Me.Controls.Add(Me.NumberLed1)
        Me.Name = "ctlNumberLEDDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NumberLed1 As ZALVAREX.Win.NumberLedComponent.NumberLed
    Friend WithEvents NumberLed2 As ZALVAREX.Win.NumberLedComponent.NumberLed
    Friend WithEvents NumberLed3 As ZALVAREX.Win.NumberLedComponent.NumberLed
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents lblNegative As System.Windows.Forms.Label
    Friend WithEvents lblClock As System.Windows.Forms.Label

End Class
