<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiscontinuous
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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
        Me.CtlTrendDiscontinuousCurveDemo1 = New WindowsApplication1.ctlTrendDiscontinuousCurveDemo
        Me.SuspendLayout()
        '
        'CtlTrendDiscontinuousCurveDemo1
        '
        Me.CtlTrendDiscontinuousCurveDemo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtlTrendDiscontinuousCurveDemo1.Location = New System.Drawing.Point(0, 0)
        Me.CtlTrendDiscontinuousCurveDemo1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CtlTrendDiscontinuousCurveDemo1.Name = "CtlTrendDiscontinuousCurveDemo1"
        Me.CtlTrendDiscontinuousCurveDemo1.Size = New System.Drawing.Size(621, 607)
        Me.CtlTrendDiscontinuousCurveDemo1.TabIndex = 0
        '
        'frmDiscontinuous
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 609)
        Me.Controls.Add(Me.CtlTrendDiscontinuousCurveDemo1)
        Me.Name = "frmDiscontinuous"
        Me.Text = "Discontinuous Demo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CtlTrendDiscontinuousCurveDemo1 As WindowsApplication1.ctlTrendDiscontinuousCurveDemo
End Class
