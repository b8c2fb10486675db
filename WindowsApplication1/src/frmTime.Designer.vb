<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTime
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
        Me.CtlTrendTimeDemo1 = New WindowsApplication1.ctlTrendTimeDemo
        Me.SuspendLayout()
        '
        'CtlTrendTimeDemo1
        '
        Me.CtlTrendTimeDemo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtlTrendTimeDemo1.Location = New System.Drawing.Point(0, 0)
        Me.CtlTrendTimeDemo1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CtlTrendTimeDemo1.Name = "CtlTrendTimeDemo1"
        Me.CtlTrendTimeDemo1.Size = New System.Drawing.Size(621, 607)
        Me.CtlTrendTimeDemo1.TabIndex = 0
        '
        'frmTime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 609)
        Me.Controls.Add(Me.CtlTrendTimeDemo1)
        Me.Name = "frmTime"
        Me.Text = "Time Demo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CtlTrendTimeDemo1 As WindowsApplication1.ctlTrendTimeDemo
End Class
