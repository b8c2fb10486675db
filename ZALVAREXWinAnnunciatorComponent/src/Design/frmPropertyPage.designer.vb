Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码"


    Friend WithEvents lstAlarmCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdAlarmRemove As System.Windows.Forms.Button
    Friend WithEvents cmdAlarmAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents vscAlarmTextY As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscAlarmTextX As System.Windows.Forms.NumericUpDown
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAlarmText As System.Windows.Forms.TextBox
    Public WithEvents cmdAlarmPicture As System.Windows.Forms.Button
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmdAlarmSound As System.Windows.Forms.Button
    Friend WithEvents txtAlarmSound As System.Windows.Forms.TextBox
    Public WithEvents cmdAlarmTextColor As System.Windows.Forms.Button
    Friend WithEvents cmdAlarmTextFont As System.Windows.Forms.Button
    Friend WithEvents chkAlarmTextVisible As System.Windows.Forms.CheckBox
    Friend WithEvents txtAlarmStartValue As System.Windows.Forms.TextBox
    Friend WithEvents chkAlarmEventEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents vscAlarmFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents vscAlarmFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbAlarmGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents cmdAlarmFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents cmdAlarmFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents tabCaptionPage As System.Windows.Forms.TabControl
    Friend WithEvents pagCaptionGeneral As System.Windows.Forms.TabPage
    Friend WithEvents cmbCaptionAlignMode As System.Windows.Forms.ComboBox
    Public WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscCaptionWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscCaptionY As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpCaptionFont As System.Windows.Forms.GroupBox
    Friend WithEvents lblCaptionFontExample As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cmdCaptionFont As System.Windows.Forms.Button
    Friend WithEvents txtCaptionText As System.Windows.Forms.TextBox
    Friend WithEvents vscCaptionX As System.Windows.Forms.NumericUpDown
    Friend WithEvents pagCaptionAppearance As System.Windows.Forms.TabPage
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBackFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBackFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBackShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbCaptionBackGradientMode As System.Windows.Forms.ComboBox
    Public WithEvents Label108 As System.Windows.Forms.Label
    Public WithEvents cmdCaptionBackFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label109 As System.Windows.Forms.Label
#End Region
End Class
End Namespace
