Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Friend WithEvents txtYMax As System.Windows.Forms.TextBox
    Public WithEvents Label112 As System.Windows.Forms.Label
    Public WithEvents Label113 As System.Windows.Forms.Label
    Public WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents txtBandStopValue As System.Windows.Forms.TextBox
    Friend WithEvents txtBandStartValue As System.Windows.Forms.TextBox
    Public WithEvents cmdBandPicture As System.Windows.Forms.Button
    Public WithEvents cmdBandColor As System.Windows.Forms.Button
    Friend WithEvents tabBar As System.Windows.Forms.TabPage
    Friend WithEvents lstBarCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdBarRemove As System.Windows.Forms.Button
    Friend WithEvents cmdBarAdd As System.Windows.Forms.Button
    Friend WithEvents vscBarStart As System.Windows.Forms.NumericUpDown
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbBarStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtBarValue As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents vscBarWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtBarTag As System.Windows.Forms.TextBox
    Friend WithEvents grpVarDigital As System.Windows.Forms.GroupBox
    Public WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents vscBarDigitalY As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdBarDigitalColor As System.Windows.Forms.Button
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents vscBarDigitalX As System.Windows.Forms.NumericUpDown
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents vscBarDigitalOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdBarDigitalFont As System.Windows.Forms.Button
    Friend WithEvents tabCaptionPage As System.Windows.Forms.TabControl
    Friend WithEvents pagCaptionGeneral As System.Windows.Forms.TabPage
    Friend WithEvents cmbCaptionAlignMode As System.Windows.Forms.ComboBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscCaptionWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscCaptionY As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpCaptionFont As System.Windows.Forms.GroupBox
    Friend WithEvents lblCaptionFontExample As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents cmdCaptionFont As System.Windows.Forms.Button
    Friend WithEvents txtCaptionText As System.Windows.Forms.TextBox
    Friend WithEvents vscCaptionX As System.Windows.Forms.NumericUpDown
    Friend WithEvents pagCaptionAppearance As System.Windows.Forms.TabPage
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBackFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBackFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBackShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbCaptionBackGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label132 As System.Windows.Forms.Label
    Public WithEvents cmdCaptionBackFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label133 As System.Windows.Forms.Label
    Public WithEvents cmdCaptionBackFillStartColor As System.Windows.Forms.Button
#End Region
End Class
End Namespace
