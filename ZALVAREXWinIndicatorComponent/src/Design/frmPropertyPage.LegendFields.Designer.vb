Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Public WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdCaptionBorderColor As System.Windows.Forms.Button
    Public WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbCaptionStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label139 As System.Windows.Forms.Label
    Public WithEvents cmdCaptionColor As System.Windows.Forms.Button
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents lstCaptionCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdCaptionRemove As System.Windows.Forms.Button
    Friend WithEvents cmdCaptionAdd As System.Windows.Forms.Button
    Friend WithEvents lstLegendCollection As System.Windows.Forms.ListBox
    Friend WithEvents tabLegendPage As System.Windows.Forms.TabControl
    Friend WithEvents pagLegendGeneral As System.Windows.Forms.TabPage
    Friend WithEvents grpLegendText As System.Windows.Forms.GroupBox
    Public WithEvents cmdLegendTextColor As System.Windows.Forms.Button
    Public WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents vscLegendTextYOffset As System.Windows.Forms.NumericUpDown
    Public WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents vscLegendTextXOffset As System.Windows.Forms.NumericUpDown
    Public WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents cmdLegendTextFont As System.Windows.Forms.Button
    Public WithEvents cmbLegendTextAlign As System.Windows.Forms.ComboBox
    Public WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents txtLegendText As System.Windows.Forms.TextBox
    Friend WithEvents vscLegendHeight As System.Windows.Forms.NumericUpDown
    Public WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents vscLegendX As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscLegendWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscLegendY As System.Windows.Forms.NumericUpDown
    Public WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents pagLegendAppearance As System.Windows.Forms.TabPage
    Friend WithEvents chkLegendPictureTransparent As System.Windows.Forms.CheckBox
    Public WithEvents cmdLegendPictureTransColor As System.Windows.Forms.Button
    Public WithEvents Label141 As System.Windows.Forms.Label
    Public WithEvents cmdLegendPicture As System.Windows.Forms.Button
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents vscLegendFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents vscLegendFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents vscLegendShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbLegendGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label145 As System.Windows.Forms.Label
    Public WithEvents cmdLegendFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label146 As System.Windows.Forms.Label
    Public WithEvents cmdLegendFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents vscLegendBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdLegendBorderColor As System.Windows.Forms.Button
    Public WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents vscLegendBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdLegendAdd As System.Windows.Forms.Button
    Friend WithEvents cmdLegendRemove As System.Windows.Forms.Button

End Class
End Namespace
