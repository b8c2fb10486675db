Namespace Design
Partial Class frmPropertyPage
	Inherits System.Windows.Forms.Form
	#Region "Windows Form Designer generated code"
	
	Friend WithEvents vscDataCursorWindowBorderColorAlpha As NumericUpDown
	Public WithEvents cmdDataCursorWindowBorderColor As Button
	Public WithEvents Label188 As Label
	Friend WithEvents Label189 As Label
	Friend WithEvents vscDataCursorWindowBorderWidth As NumericUpDown
	Friend WithEvents Label181 As Label
	Friend WithEvents vscDataCursorWindowBackFillEndColorAlpha As NumericUpDown
	Friend WithEvents Label182 As Label
	Friend WithEvents vscDataCursorWindowBackFillStartColorAlpha As NumericUpDown
	Friend WithEvents cmbDataCursorWindowBackGradientMode As ComboBox
	Public WithEvents Label183 As Label
	Public WithEvents cmdDataCursorWindowBackFillEndColor As Button
	Public WithEvents Label184 As Label
	Public WithEvents cmdDataCursorWindowBackFillStartColor As Button
	Public WithEvents Label185 As Label
	Public WithEvents cmdDataCursorWindowTextColor As Button
	Public WithEvents Label190 As Label
	Friend WithEvents cmdDataCursorWindowTextFont As Button
	Friend WithEvents Label191 As Label
	Friend WithEvents txtDataCursorWindowText As TextBox
	Friend WithEvents Label21 As Label
	Public WithEvents cmdDataCursorColor As Button
	Friend WithEvents cmbDataCursorWidth As ComboBox
	Public WithEvents Label20 As Label
	Friend WithEvents cmbDataCursorStyle As ComboBox
	Public WithEvents Label19 As Label
	Friend WithEvents cmbDataCursorMode As ComboBox
	Public WithEvents Label18 As Label
	Friend WithEvents cmdCancel As Button
	Friend WithEvents cmbTrackXTicLineStyle As ComboBox
	Public WithEvents lblXTicLineStyle As Label
	Friend WithEvents cmbScaleTicLineStyle As ComboBox
	Public WithEvents Label59 As Label
	Friend WithEvents tabPropertyPages As TabControl
	#End Region 
End Class
End Namespace
