' Declares the fields of a Windows Forms dialog that edits a Selector: a components container, the
' Selector being edited, the tabbed controls, and private flags, one for each tab. The class is
' Partial, so these fields are shared with the other parts of the class that create the controls
' and handle their events. Because the controls are Friend WithEvents, assigning a control to one
' of these fields attaches any Handles-clause handlers in the class to that control, and detaches
' them from the control it held before.
#Region "Imports statements"

Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Windows.Forms
Imports ZALVAREX.Win.SelectorComponent.Utils
Imports System.Drawing.Design

#End Region

''' -----------------------------------------------------------------------------
''' 工程         : Selector
''' 类名         : frmPropertyPage
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' 属性材料库控件属性设置窗体
''' </summary>
''' -----------------------------------------------------------------------------
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Private components As IContainer
    ''' <summary>
    ''' The Selector being edited is Nothing until some part of the class assigns it, so any handler
    ''' that reads or writes it must run after that assignment.
    ''' </summary>
    Private defMyControl As Selector

    ''' <summary>
    ''' A LinkLabel only raises LinkClicked, so anything that happens on a click depends on a
    ''' handler in the class.
    ''' </summary>
    Friend WithEvents lblHomePage As LinkLabel
    Friend WithEvents tabSELVENO As TabPage
    Friend WithEvents tabBackground As TabPage
    Friend WithEvents tabCaption As TabPage
    Friend WithEvents tabPropertyPages As TabControl
    Friend WithEvents tabGeneral As TabPage
    Friend WithEvents cmbDirection As ComboBox
    ''' <summary>
    ''' NumericUpDown values are Decimal, so the vsc fields need an explicit conversion when their
    ''' values are copied into integer or Single properties.
    ''' </summary>
    Friend WithEvents vscStartAngle As NumericUpDown
    Friend WithEvents txtValue As TextBox
    Friend WithEvents vscSpanAngle As NumericUpDown
    Friend WithEvents vscOriginX As NumericUpDown
    Friend WithEvents vscOriginY As NumericUpDown
    Friend WithEvents tabSelection As TabPage
    ''' <summary>
    ''' SelectedIndex is -1 when no entry is selected, which matters to any code that indexes the
    ''' selection list with it, such as removal through cmdSelectionRemove.
    ''' </summary>
    Friend WithEvents lstSelectionCollection As ListBox
    Friend WithEvents cmbSelectionCaptionStyle As ComboBox
    Friend WithEvents vscSelectionCaptionOffsetY As NumericUpDown
    Friend WithEvents vscSelectionCaptionOffsetX As NumericUpDown
    Friend WithEvents vscSelectionLength As NumericUpDown
    Friend WithEvents vscSelectionRadius As NumericUpDown
    Friend WithEvents cmbSelectionShape As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents chkHighLight As CheckBox
    Friend WithEvents cmdSelectionRemove As Button
    Friend WithEvents cmdSelectionAdd As Button
    Friend WithEvents txtSelectionCaption As TextBox
    Friend WithEvents cmdSelectionFont As Button
    Friend WithEvents vscSelectionWidth As NumericUpDown
    Friend WithEvents cmdHighLightFont As Button
    Friend WithEvents tabKnob As TabPage
    Friend WithEvents tabCaptionPage As TabControl
    Friend WithEvents pagCaptionGeneral As TabPage
    Friend WithEvents cmbCaptionAlignMode As ComboBox
    Friend WithEvents Label32 As Label
    Friend WithEvents vscCaptionAngle As NumericUpDown
    Friend WithEvents Label103 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents vscCaptionHeight As NumericUpDown
    Friend WithEvents vscCaptionWidth As NumericUpDown
    Friend WithEvents vscCaptionY As NumericUpDown
    Friend WithEvents grpCaptionFont As GroupBox
    Friend WithEvents lblCaptionFontExample As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents cmdCaptionFont As Button
    Friend WithEvents txtCaptionText As TextBox
    Friend WithEvents vscSelectionCaptionLinePt2OffsetX As NumericUpDown
    Friend WithEvents vscSelectionCaptionLinePt2OffsetY As NumericUpDown
    Friend WithEvents txtSelectionWaveFile As TextBox
    Friend WithEvents cmdCancel As Button
    ''' <summary>
    ''' Last of the control fields. The private Boolean flags after it start as False, so every tab
    ''' counts as not yet initialized until code sets its flag.
    ''' </summary>
    Friend WithEvents vscMarkBorderWidth As NumericUpDown

#Region "私有变量"

    ''' <summary>
    ''' 保存控件的刷新状态
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SaveAutoRedraw As Boolean
    ''' <summary>
    ''' 设置属性页时，背景标签是否已经初始化过
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BackgroundInitFlag As Boolean
    ''' <summary>
    ''' 设置属性页时，基本标签是否已经初始化过
    ''' </summary>
    ''' <remarks></remarks>
    Private m_GeneralInitFlag As Boolean
    ''' <summary>
    ''' 设置属性页时，选项标签是否已经初始化过
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SelectionInitFlag As Boolean
    ''' <summary>
    ''' 设置属性页时，旋柄标签是否已经初始化过
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KnobInitFlag As Boolean
    ''' <summary>
    ''' 设置属性页时，刻度标签是否已经初始化过
    ''' </summary>
    ''' <remarks></remarks>
    Private m_MarkInitFlag As Boolean
    ''' <summary>
    ''' 设置属性页时，标注标签是否已经初始化过
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CaptionInitFlag As Boolean

#End Region

End Class
