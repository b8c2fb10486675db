Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Public WithEvents cmbInlineStyle As System.Windows.Forms.ComboBox
    Public WithEvents cmbOutLineStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tabFrame As System.Windows.Forms.TabPage
    Friend WithEvents cmbFrameShape As System.Windows.Forms.ComboBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents vscFrameWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscFrameLeft As System.Windows.Forms.NumericUpDown
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents vscFrameTop As System.Windows.Forms.NumericUpDown
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents vscFrameHeight As System.Windows.Forms.NumericUpDown
    Public WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents chkFramePictureTransparent As System.Windows.Forms.CheckBox
    Public WithEvents cmdFramePictureTransColor As System.Windows.Forms.Button
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents cmdFramePicture As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents vscFrameFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents vscFrameFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbFrameGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents cmdFrameFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents cmdFrameFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents vscFrameBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdFrameBorderColor As System.Windows.Forms.Button
    Public WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents vscFrameBorderWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdLegendTextColor As System.Windows.Forms.Button
    Public WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents tabPortion As System.Windows.Forms.TabPage
End Class
End Namespace
