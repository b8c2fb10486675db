Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents vscAnnotationBackShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbAnnotationBackGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents cmdAnnotationBackFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label167 As System.Windows.Forms.Label
    Public WithEvents cmdAnnotationBackFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents vscAnnotationBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdAnnotationBorderColor As System.Windows.Forms.Button
    Public WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents vscAnnotationBorderWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdAnnotationTextColor As System.Windows.Forms.Button
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents txtVarDigitalFormat As System.Windows.Forms.TextBox
    Public WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents cmbTrackBackGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents cmdTrackBackFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label169 As System.Windows.Forms.Label
    Public WithEvents cmdTrackBackFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents chkVarVisible As System.Windows.Forms.CheckBox
    Friend WithEvents cmbEffect As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBackGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cmdBackPicture As System.Windows.Forms.Button
    Public WithEvents cmdBackFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents cmdBackFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cmbGraphicSmooth As System.Windows.Forms.ComboBox
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBorderMode As System.Windows.Forms.ComboBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbBorderShape As System.Windows.Forms.ComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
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
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label175 As System.Windows.Forms.Label
    Public WithEvents Label176 As System.Windows.Forms.Label
    Public WithEvents Label177 As System.Windows.Forms.Label
    Public WithEvents Label178 As System.Windows.Forms.Label
    Public WithEvents Label179 As System.Windows.Forms.Label
    Public WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents chkGridFore As System.Windows.Forms.CheckBox
    Friend WithEvents tabDataCursor As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents vscDataCursorWindowShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label187 As System.Windows.Forms.Label

End Class
End Namespace
