Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents vscCaptionShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdCaptionBorderColor As System.Windows.Forms.Button
    Public WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbCaptionStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label122 As System.Windows.Forms.Label
    Public WithEvents cmdCaptionColor As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lstCaptionCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdCaptionRemove As System.Windows.Forms.Button
    Friend WithEvents cmdCaptionAdd As System.Windows.Forms.Button
    Friend WithEvents cmbEffect As System.Windows.Forms.ComboBox
    Public WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBackGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents cmdBackPicture As System.Windows.Forms.Button
    Public WithEvents cmdBackFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label90 As System.Windows.Forms.Label
    Public WithEvents cmdBackFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents cmbGraphicSmooth As System.Windows.Forms.ComboBox
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBorderMode As System.Windows.Forms.ComboBox
    Public WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents cmbBorderShape As System.Windows.Forms.ComboBox
    Public WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents cmbBorderGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents vscBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscInLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscOutLineWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdBorderColor As System.Windows.Forms.Button
    Public WithEvents cmdBorderShadow As System.Windows.Forms.Button
    Public WithEvents cmdBorderLight As System.Windows.Forms.Button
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
    Friend WithEvents chkLEDStylePictureTransparent As System.Windows.Forms.CheckBox
    Public WithEvents cmdLEDStylePictureTransColor As System.Windows.Forms.Button
    Public WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents cmdLedStyleOnColor As System.Windows.Forms.Button
End Class
End Namespace
