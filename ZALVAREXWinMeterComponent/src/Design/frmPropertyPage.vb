' Holds the fields of a Windows Forms property page for a Meter: the meter instance being edited,
' the input controls, and one Boolean flag for each settings area. The controls fall into tab
' pages for background, panel, hand, tic marks, annular bands and captions. Each area with several
' entries has a ListBox and Add/Remove buttons beside it. The Imports line lets types from
' System.Drawing.Drawing2D be named without qualification anywhere in this class.
Imports System.Drawing.Drawing2D

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container typed only as the IContainer interface; it stays Nothing until something assigns
    ''' it.
    ''' </summary>
    Dim components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The Meter instance this page reads and edits; it starts as Nothing, so it must be set before
    ''' any member is read through it.
    ''' </summary>
    Private defMyControl As Meter
    ''' <summary>
    ''' WithEvents lets any method declared with a Handles clause for these controls receive their
    ''' events, and assigning a new control instance moves those handlers to the new one.
    ''' NumericUpDown holds a Decimal Value kept within its Minimum and Maximum.
    ''' </summary>
    Friend WithEvents vscBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscInLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscOutLineWidth As System.Windows.Forms.NumericUpDown

    Friend WithEvents cmdCaptionRemove As System.Windows.Forms.Button
    Friend WithEvents cmdCaptionAdd As System.Windows.Forms.Button
    ''' <summary>
    ''' Each collection ListBox lists the entries of one meter collection, and the buttons below
    ''' each one are its Add and Remove commands.
    ''' </summary>
    Friend WithEvents lstCaptionCollection As System.Windows.Forms.ListBox
    Friend WithEvents tabCST As System.Windows.Forms.TabPage
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Friend WithEvents tabCaption As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The outer TabControl; tabCST, tabBackground, tabCaption, tabTic, tabAnnular, tabHand and
    ''' tabPanel are the TabPage fields declared for it.
    ''' </summary>
    Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
    Friend WithEvents lstTicCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdTicRemove As System.Windows.Forms.Button
    Friend WithEvents cmdTicAdd As System.Windows.Forms.Button
    Friend WithEvents vscTicStartAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscTicSpanAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabTic As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Unlike most numeric settings on this page, the tic range uses free-text TextBoxes, so their
    ''' Text has no numeric limits the way a NumericUpDown Value does.
    ''' </summary>
    Friend WithEvents txtTicMax As System.Windows.Forms.TextBox
    Friend WithEvents txtTicMin As System.Windows.Forms.TextBox
    Friend WithEvents tabAnnular As System.Windows.Forms.TabPage
    Friend WithEvents lstAnnularCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdAnnularRemove As System.Windows.Forms.Button
    Friend WithEvents cmdAnnularAdd As System.Windows.Forms.Button
    Friend WithEvents vscAnnularSpanAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscAnnularStartAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscAnnularRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscAnnularStartWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabHand As System.Windows.Forms.TabPage
    Friend WithEvents tabPanel As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lstPanelCollection As System.Windows.Forms.ListBox
    Friend WithEvents vscPanelOriginY As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscPanelOriginX As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscPanelLeft As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' ComboBox fields such as this one expose a selected item or index, not a typed enumeration
    ''' value.
    ''' </summary>
    Friend WithEvents cmbPanelBorderMode As System.Windows.Forms.ComboBox


    Friend WithEvents cmdPanelRemove As System.Windows.Forms.Button
    Friend WithEvents cmdPanelAdd As System.Windows.Forms.Button
    ''' <summary>
    ''' The panel ID chooser appears on the tic, annular and hand tabs, next to the panel
    ''' collection's own list.
    ''' </summary>
    Friend WithEvents vscTicPanelID As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscAnnularPanelID As System.Windows.Forms.NumericUpDown
    Friend WithEvents lstHandCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdHandRemove As System.Windows.Forms.Button
    Friend WithEvents cmdHandAdd As System.Windows.Forms.Button
    Friend WithEvents tabHandDigital As System.Windows.Forms.TabPage
    Friend WithEvents chkHandDigitalVisible As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cmdHandDigitalFont As System.Windows.Forms.Button
    Friend WithEvents vscHandDigitalY As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscHandDigitalX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tabHandNeedle As System.Windows.Forms.TabPage
    Friend WithEvents tabHandRotor As System.Windows.Forms.TabPage
    Friend WithEvents tabHandGeneral As System.Windows.Forms.TabPage
    Friend WithEvents vscHandPanelID As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbHandMouseControl As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtHandValue As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents vscHandWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents vscHandRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents vscHandPictureOriginX As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscHandPictureOriginY As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkHandRotorVisible As System.Windows.Forms.CheckBox
    Friend WithEvents chkHandRotorOnTop As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents vscHandRotorWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second TabControl; the tabHandGeneral, tabHandNeedle, tabHandRotor and tabHandDigital
    ''' pages are its candidate pages.
    ''' </summary>
    Friend WithEvents tabHandProperty As System.Windows.Forms.TabControl
    Friend WithEvents cmbPanelEffect As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPanelGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents vscPanelBorderOuterWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbPanelBorderGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents vscPanelBorderInnerWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents chkPanelVisible As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Written with the short type name but the same NumericUpDown type as the fully qualified
    ''' declarations above.
    ''' </summary>
    Friend WithEvents vscHandShadowWidth As NumericUpDown

    ''' <summary>
    ''' Private Boolean that holds a saved value; like the flags below it starts as False until code
    ''' assigns it.
    ''' </summary>
    Private m_SaveAutoRedraw As Boolean
    ''' <summary>
    ''' One flag per settings area (background, panel, hand, tic, annular, caption), each False by
    ''' default as a Boolean field.
    ''' </summary>
    Private m_BackgroundInitFlag As Boolean
    Private m_PanelInitFlag As Boolean

    Private m_HandInitFlag As Boolean
    Private m_TicInitFlag As Boolean
    Private m_AnnularInitFlag As Boolean
    Private m_CaptionInitFlag As Boolean

End Class
End Namespace
