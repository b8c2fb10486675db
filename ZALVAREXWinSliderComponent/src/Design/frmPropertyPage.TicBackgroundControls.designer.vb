Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtTicStartValue As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pagTicTic As System.Windows.Forms.TabPage
    Friend WithEvents chkTicMajorTicVisible As System.Windows.Forms.CheckBox
    Friend WithEvents vscTicMajorTicNum As System.Windows.Forms.NumericUpDown
    Public WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents vscTicWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents vscTicInner As System.Windows.Forms.NumericUpDown
    Public WithEvents cmbTicShape As System.Windows.Forms.ComboBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents vscTicOuter As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtTicNum As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents pagTicAppearance As System.Windows.Forms.TabPage
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents vscTicShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTicGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents cmdTicFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents cmdTicFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdTicBorderColor As System.Windows.Forms.Button
    Public WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents vscTicBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents lstTicCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdTicRemove As System.Windows.Forms.Button
    Friend WithEvents cmdTicAdd As System.Windows.Forms.Button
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

End Class
End Namespace
