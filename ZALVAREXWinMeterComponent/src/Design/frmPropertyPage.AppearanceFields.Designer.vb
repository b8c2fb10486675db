Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbTicGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents cmdTicFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents cmdTicFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdTicBorderColor As System.Windows.Forms.Button
    Public WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents vscTicBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents cmbPanelBorderShape As System.Windows.Forms.ComboBox
    Public WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents cmdBackFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label90 As System.Windows.Forms.Label
    Public WithEvents cmdBackFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents cmbBackGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents cmdBackPicture As System.Windows.Forms.Button
    Friend WithEvents cmbBorderShape As System.Windows.Forms.ComboBox
    Public WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents cmbBorderGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbBorderMode As System.Windows.Forms.ComboBox
    Public WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents tabPanelProperty As System.Windows.Forms.TabControl
    Friend WithEvents pagPanelGeneral As System.Windows.Forms.TabPage
    Friend WithEvents pagPanelBack As System.Windows.Forms.TabPage
    Public WithEvents cmdPanelBackPictureTransColor As System.Windows.Forms.Button
    Public WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents chkPanelBackPictureTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents vscPanelHeight As System.Windows.Forms.NumericUpDown
    Public WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents vscPanelWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents vscPanelTop As System.Windows.Forms.NumericUpDown
    Public WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbAnnularGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label97 As System.Windows.Forms.Label
    Public WithEvents cmdAnnularFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label98 As System.Windows.Forms.Label
    Public WithEvents cmdAnnularFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents cmdAnnularBorderColor As System.Windows.Forms.Button
    Public WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtHandDigitalFormat As System.Windows.Forms.TextBox
    Friend WithEvents tabCaptionPage As System.Windows.Forms.TabControl
    Friend WithEvents pagCaptionGeneral As System.Windows.Forms.TabPage
    Friend WithEvents pagCaptionAppearance As System.Windows.Forms.TabPage
    Friend WithEvents grpCaptionFont As System.Windows.Forms.GroupBox
    Friend WithEvents lblCaptionFontExample As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cmdCaptionFont As System.Windows.Forms.Button
    Friend WithEvents txtCaptionText As System.Windows.Forms.TextBox
    Friend WithEvents vscCaptionX As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbCaptionStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label122 As System.Windows.Forms.Label
    Public WithEvents cmdCaptionColor As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label

End Class
End Namespace
