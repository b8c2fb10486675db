' Declares the fields of a Windows Forms property page: a tab control with pages for general,
' background, caption, band, legend and Y-axis settings, plus the list, combo, check, text, spin
' and button controls placed on them. Controls are declared Friend WithEvents, so event handlers
' in the class can attach to them with Handles clauses, and code in the same assembly can reach
' them.
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Note： defMyControl是比例控件的定义，用作初始化的时候所用比例控件。
    Private defMyControl As ZALVAREX.Win.IndicatorComponent.Indicator
#Region "窗体控件"
    Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Friend WithEvents tabCaption As System.Windows.Forms.TabPage
    Friend WithEvents tabBand As System.Windows.Forms.TabPage
    Friend WithEvents tabLegend As System.Windows.Forms.TabPage
    Friend WithEvents lstBandCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdBandRemove As System.Windows.Forms.Button
    Friend WithEvents cmdBandAdd As System.Windows.Forms.Button
    ''' <summary>
    ''' Container for the tab pages declared here; each page groups one area of the indicator's
    ''' settings.
    ''' </summary>
    Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents cmbDirection As System.Windows.Forms.ComboBox
    Friend WithEvents cmbOrientation As System.Windows.Forms.ComboBox
    Friend WithEvents grpArea As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown keeps its Decimal Value within Minimum and Maximum, so area sizes and offsets
    ''' arrive already bounded, unlike the TextBox entries below.
    ''' </summary>
    Friend WithEvents vscAreaHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscAreaWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscAreaTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscAreaLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpGrid As System.Windows.Forms.GroupBox
    Friend WithEvents cmbGridStyle As System.Windows.Forms.ComboBox
    Friend WithEvents chkAreaBorder As System.Windows.Forms.CheckBox
    Friend WithEvents chkSlider As System.Windows.Forms.CheckBox
    Friend WithEvents chkBandFore As System.Windows.Forms.CheckBox
    Friend WithEvents tabYAxis As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Y minimum, display range and set point are plain TextBox fields, so their values arrive
    ''' as unchecked strings and must be parsed before use.
    ''' </summary>
    Friend WithEvents txtYMin As System.Windows.Forms.TextBox
    Friend WithEvents chkYLabel As System.Windows.Forms.CheckBox
    Friend WithEvents txtYLabelFormat As System.Windows.Forms.TextBox
    Friend WithEvents cmbYLabelAlign As System.Windows.Forms.ComboBox
    Friend WithEvents vscYLabelOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdYLabelFont As System.Windows.Forms.Button
    Friend WithEvents cmbYTicMode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbYTicStyle As System.Windows.Forms.ComboBox
    Friend WithEvents vscYMinorTicNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscYMajorTicNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscYMinorTicLen As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscYMajorTicLen As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtSetPointValue As System.Windows.Forms.TextBox
    Friend WithEvents txtYDisplayMax As System.Windows.Forms.TextBox
    Friend WithEvents txtYDisplayMin As System.Windows.Forms.TextBox
#End Region

    ''' <summary>
    ''' Boolean field that starts as False until assigned.
    ''' </summary>
    Private m_SaveAutoRedraw As Boolean
    '初始化标记
    '背景
    '进度条基本设置
    'y轴
    '柱
    '带
    '图例
    '标题

End Class
End Namespace
