<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlMain))
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.icoTrend = New System.Windows.Forms.PictureBox
        Me.icoSlider = New System.Windows.Forms.PictureBox
        Me.icoToggle = New System.Windows.Forms.PictureBox
        Me.icoMeter = New System.Windows.Forms.PictureBox
        Me.icoNumberLed = New System.Windows.Forms.PictureBox
        Me.icoOdometer = New System.Windows.Forms.PictureBox
        Me.icoPercent = New System.Windows.Forms.PictureBox
        Me.icoSelector = New System.Windows.Forms.PictureBox
        Me.icoAnnunciator = New System.Windows.Forms.PictureBox
        Me.icoIndicator = New System.Windows.Forms.PictureBox
        Me.icoKnob = New System.Windows.Forms.PictureBox
        Me.icoLed = New System.Windows.Forms.PictureBox
        Me.icoGauge = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoTrend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoToggle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoNumberLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoOdometer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoAnnunciator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoIndicator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoKnob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icoGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(22, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(288, 15)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Email: sales@northwind.example   support@northwind.example"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(22, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 15)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "http://www.northwind.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(22, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 15)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "All copyrights reserved 2003-2007"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(22, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 15)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Northwind Instruments Limited"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(23, 24)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(352, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 66
        Me.PictureBox1.TabStop = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.White
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.Black
        Me.Text1.Location = New System.Drawing.Point(0, 190)
        Me.Text1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(620, 413)
        Me.Text1.TabIndex = 52
        Me.Text1.TabStop = False
        Me.Text1.Text = resources.GetString("Text1.Text")
        '
        'icoTrend
        '
        Me.icoTrend.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoTrend.Image = CType(resources.GetObject("icoTrend.Image"), System.Drawing.Image)
        Me.icoTrend.Location = New System.Drawing.Point(408, 55)
        Me.icoTrend.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoTrend.Name = "icoTrend"
        Me.icoTrend.Size = New System.Drawing.Size(32, 32)
        Me.icoTrend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoTrend.TabIndex = 53
        Me.icoTrend.TabStop = False
        '
        'icoSlider
        '
        Me.icoSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoSlider.Image = CType(resources.GetObject("icoSlider.Image"), System.Drawing.Image)
        Me.icoSlider.Location = New System.Drawing.Point(344, 55)
        Me.icoSlider.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoSlider.Name = "icoSlider"
        Me.icoSlider.Size = New System.Drawing.Size(32, 32)
        Me.icoSlider.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoSlider.TabIndex = 54
        Me.icoSlider.TabStop = False
        '
        'icoToggle
        '
        Me.icoToggle.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoToggle.Image = CType(resources.GetObject("icoToggle.Image"), System.Drawing.Image)
        Me.icoToggle.Location = New System.Drawing.Point(376, 55)
        Me.icoToggle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoToggle.Name = "icoToggle"
        Me.icoToggle.Size = New System.Drawing.Size(32, 32)
        Me.icoToggle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoToggle.TabIndex = 55
        Me.icoToggle.TabStop = False
        '
        'icoMeter
        '
        Me.icoMeter.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoMeter.Image = CType(resources.GetObject("icoMeter.Image"), System.Drawing.Image)
        Me.icoMeter.Location = New System.Drawing.Point(184, 55)
        Me.icoMeter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoMeter.Name = "icoMeter"
        Me.icoMeter.Size = New System.Drawing.Size(32, 32)
        Me.icoMeter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoMeter.TabIndex = 56
        Me.icoMeter.TabStop = False
        '
        'icoNumberLed
        '
        Me.icoNumberLed.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoNumberLed.Image = CType(resources.GetObject("icoNumberLed.Image"), System.Drawing.Image)
        Me.icoNumberLed.Location = New System.Drawing.Point(216, 55)
        Me.icoNumberLed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoNumberLed.Name = "icoNumberLed"
        Me.icoNumberLed.Size = New System.Drawing.Size(32, 32)
        Me.icoNumberLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoNumberLed.TabIndex = 57
        Me.icoNumberLed.TabStop = False
        '
        'icoOdometer
        '
        Me.icoOdometer.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoOdometer.Image = CType(resources.GetObject("icoOdometer.Image"), System.Drawing.Image)
        Me.icoOdometer.Location = New System.Drawing.Point(248, 55)
        Me.icoOdometer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoOdometer.Name = "icoOdometer"
        Me.icoOdometer.Size = New System.Drawing.Size(32, 32)
        Me.icoOdometer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoOdometer.TabIndex = 58
        Me.icoOdometer.TabStop = False
        '
        'icoPercent
        '
        Me.icoPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoPercent.Image = CType(resources.GetObject("icoPercent.Image"), System.Drawing.Image)
        Me.icoPercent.Location = New System.Drawing.Point(280, 55)
        Me.icoPercent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoPercent.Name = "icoPercent"
        Me.icoPercent.Size = New System.Drawing.Size(32, 32)
        Me.icoPercent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoPercent.TabIndex = 59
        Me.icoPercent.TabStop = False
        '
        'icoSelector
        '
        Me.icoSelector.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoSelector.Image = CType(resources.GetObject("icoSelector.Image"), System.Drawing.Image)
        Me.icoSelector.Location = New System.Drawing.Point(312, 55)
        Me.icoSelector.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoSelector.Name = "icoSelector"
        Me.icoSelector.Size = New System.Drawing.Size(32, 32)
        Me.icoSelector.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoSelector.TabIndex = 60
        Me.icoSelector.TabStop = False
        '
        'icoAnnunciator
        '
        Me.icoAnnunciator.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoAnnunciator.Image = CType(resources.GetObject("icoAnnunciator.Image"), System.Drawing.Image)
        Me.icoAnnunciator.Location = New System.Drawing.Point(24, 55)
        Me.icoAnnunciator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoAnnunciator.Name = "icoAnnunciator"
        Me.icoAnnunciator.Size = New System.Drawing.Size(32, 32)
        Me.icoAnnunciator.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoAnnunciator.TabIndex = 61
        Me.icoAnnunciator.TabStop = False
        '
        'icoIndicator
        '
        Me.icoIndicator.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoIndicator.Image = CType(resources.GetObject("icoIndicator.Image"), System.Drawing.Image)
        Me.icoIndicator.Location = New System.Drawing.Point(88, 55)
        Me.icoIndicator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoIndicator.Name = "icoIndicator"
        Me.icoIndicator.Size = New System.Drawing.Size(32, 32)
        Me.icoIndicator.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoIndicator.TabIndex = 62
        Me.icoIndicator.TabStop = False
        '
        'icoKnob
        '
        Me.icoKnob.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoKnob.Image = CType(resources.GetObject("icoKnob.Image"), System.Drawing.Image)
        Me.icoKnob.Location = New System.Drawing.Point(120, 55)
        Me.icoKnob.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoKnob.Name = "icoKnob"
        Me.icoKnob.Size = New System.Drawing.Size(32, 32)
        Me.icoKnob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoKnob.TabIndex = 63
        Me.icoKnob.TabStop = False
        '
        'icoLed
        '
        Me.icoLed.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoLed.Image = CType(resources.GetObject("icoLed.Image"), System.Drawing.Image)
        Me.icoLed.Location = New System.Drawing.Point(152, 55)
        Me.icoLed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoLed.Name = "icoLed"
        Me.icoLed.Size = New System.Drawing.Size(32, 32)
        Me.icoLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoLed.TabIndex = 64
        Me.icoLed.TabStop = False
        '
        'icoGauge
        '
        Me.icoGauge.Cursor = System.Windows.Forms.Cursors.Default
        Me.icoGauge.Image = CType(resources.GetObject("icoGauge.Image"), System.Drawing.Image)
        Me.icoGauge.Location = New System.Drawing.Point(56, 55)
        Me.icoGauge.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.icoGauge.Name = "icoGauge"
        Me.icoGauge.Size = New System.Drawing.Size(32, 32)
        Me.icoGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icoGauge.TabIndex = 65
        Me.icoGauge.TabStop = False
        '
        'ctlMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.icoTrend)
        Me.Controls.Add(Me.icoSlider)
        Me.Controls.Add(Me.icoToggle)
        Me.Controls.Add(Me.icoMeter)
        Me.Controls.Add(Me.icoNumberLed)
        Me.Controls.Add(Me.icoOdometer)
        Me.Controls.Add(Me.icoPercent)
        Me.Controls.Add(Me.icoSelector)
        Me.Controls.Add(Me.icoAnnunciator)
        Me.Controls.Add(Me.icoIndicator)
        Me.Controls.Add(Me.icoKnob)
        Me.Controls.Add(Me.icoLed)
        Me.Controls.Add(Me.icoGauge)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlMain"
        Me.Size = New System.Drawing.Size(621, 603)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoTrend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoSlider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoToggle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoMeter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoNumberLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoOdometer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoAnnunciator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoIndicator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoKnob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icoGauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents icoTrend As System.Windows.Forms.PictureBox
    Public WithEvents icoSlider As System.Windows.Forms.PictureBox
    Public WithEvents icoToggle As System.Windows.Forms.PictureBox
    Public WithEvents icoMeter As System.Windows.Forms.PictureBox
    Public WithEvents icoNumberLed As System.Windows.Forms.PictureBox
    Public WithEvents icoOdometer As System.Windows.Forms.PictureBox
    Public WithEvents icoPercent As System.Windows.Forms.PictureBox
    Public WithEvents icoSelector As System.Windows.Forms.PictureBox
    Public WithEvents icoAnnunciator As System.Windows.Forms.PictureBox
    Public WithEvents icoIndicator As System.Windows.Forms.PictureBox
    Public WithEvents icoKnob As System.Windows.Forms.PictureBox
    Public WithEvents icoLed As System.Windows.Forms.PictureBox
    Public WithEvents icoGauge As System.Windows.Forms.PictureBox

End Class
