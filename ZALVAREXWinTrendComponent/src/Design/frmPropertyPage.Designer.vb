Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Public WithEvents cmbVarDigitalStyle As ComboBox
    Public WithEvents Label72 As Label
    Friend WithEvents cmdVarDigitalFont As Button
    Public WithEvents Label74 As Label
    Friend WithEvents vscVarDigitalX As NumericUpDown
    Public WithEvents Label75 As Label
    Public WithEvents Label76 As Label
    Friend WithEvents vscVarDigitalY As NumericUpDown
    Friend WithEvents lstVarCollection As ListBox
    Friend WithEvents cmdVarRemove As Button
    Friend WithEvents cmdVarAdd As Button
    Public WithEvents cmdVarDigitalColor As Button
    Friend WithEvents tabSELVENO As TabPage
    Friend WithEvents tabGeneral As TabPage
    Friend WithEvents tabBackground As TabPage
    Friend WithEvents tabTrack As TabPage
    Friend WithEvents tabVar As TabPage
    Friend WithEvents tabCaption As TabPage
    Friend WithEvents tabMark As TabPage
    Friend WithEvents lstMarkCollection As ListBox
    Friend WithEvents cmdMarkRemove As Button
    Friend WithEvents cmdMarkAdd As Button
    Friend WithEvents vscMarkScaleID As NumericUpDown
    Public WithEvents Label77 As Label
    Friend WithEvents vscMarkTrackID As NumericUpDown
    Public WithEvents Label78 As Label
    Friend WithEvents vscMarkHeight As NumericUpDown
    Public WithEvents Label79 As Label
    Friend WithEvents vscMarkWidth As NumericUpDown
    Public WithEvents Label80 As Label
    Friend WithEvents vscMarkXOffset As NumericUpDown
    Public WithEvents Label81 As Label
    Friend WithEvents vscMarkYOffset As NumericUpDown
    Public WithEvents Label82 As Label
    Public WithEvents cmbMarkShape As ComboBox
    Public WithEvents Label83 As Label
    Public WithEvents Label85 As Label
    Public WithEvents Label86 As Label
    Public WithEvents Label87 As Label
    Public WithEvents Label88 As Label
    Friend WithEvents txtMarkYValue As TextBox
    Friend WithEvents txtMarkXValue As TextBox
    Public WithEvents cmbMarkXAlignMode As ComboBox
    Public WithEvents cmbMarkYAlignMode As ComboBox
    Friend WithEvents tabAnnotation As TabPage
    Public WithEvents Label89 As Label
    Public WithEvents Label90 As Label
    Public WithEvents Label91 As Label
    Public WithEvents Label92 As Label
    Public WithEvents Label95 As Label
    Public WithEvents Label96 As Label
    Public WithEvents Label99 As Label
    Public WithEvents Label100 As Label
    Public WithEvents cmbAnnotationYAlignMode As ComboBox
    Public WithEvents cmbAnnotationXAlignMode As ComboBox
    Friend WithEvents txtAnnotationYValue As TextBox
    Friend WithEvents txtAnnotationXValue As TextBox
    Friend WithEvents vscAnnotationYOffset As NumericUpDown
    Friend WithEvents vscAnnotationXOffset As NumericUpDown
    Friend WithEvents lstAnnotationCollection As ListBox
    Friend WithEvents cmdAnnotationRemove As Button
    Friend WithEvents cmdAnnotationAdd As Button
    Friend WithEvents vscAnnotationScaleID As NumericUpDown
    Friend WithEvents vscAnnotationTrackID As NumericUpDown
    Friend WithEvents txtAnnotationText As TextBox
    Public WithEvents Label103 As Label

End Class
End Namespace
