' Declares the fields of a partial Windows Forms dialog for editing a Slider's settings. A
' top-level TabControl holds pages for background, caption, tic, bar, knob and tabSELVENO. Nested
' TabControls split the bar and knob pages into general and appearance pages, and the caption page
' into a general page. The controls are Friend WithEvents, so any method of this class can bind to
' their events with a Handles clause. Beside the controls, the class keeps a Slider reference, a
' saved Boolean and one load flag for each of five tabs.
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Windows Form 设计器生成的代码 "

    ''' <summary>
    ''' Typed as Slider, so only that class or a subclass can be assigned. Like any reference field
    ''' it is Nothing until assigned, so code that reads it must run after assignment.
    ''' </summary>
    Private defMyControl As Slider

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A LinkLabel raises LinkClicked rather than showing a plain label, so any click behaviour
    ''' must be bound to that event.
    ''' </summary>
    Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Friend WithEvents tabCaption As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tabTic As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' The outer TabControl. Each tab page here has its own flag among the Boolean fields below,
    ''' except tabSELVENO.
    ''' </summary>
    Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
    Friend WithEvents tabBar As System.Windows.Forms.TabPage
    ''' <summary>
    ''' NumericUpDown exposes Value as a Decimal kept within its Minimum and Maximum. Assigning an
    ''' out-of-range Value throws, so a maintainer copying a property into a spinner must respect
    ''' those bounds.
    ''' </summary>
    Friend WithEvents vscBarOuter As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscBarInner As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents vscBarStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents vscBarStop As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbBarShape As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBarStyle As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' txtMin, txtMax and txtValue are plain TextBoxes that accept any text, so numeric use needs
    ''' parsing and must cope with empty or non-numeric input.
    ''' </summary>
    Friend WithEvents txtMax As System.Windows.Forms.TextBox
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents cmbBarOnLibrary As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBarOffLibrary As System.Windows.Forms.ComboBox
    Friend WithEvents tabKnob As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The snap value sits in a free-text box beside chkSnapEnabled.
    ''' </summary>
    Friend WithEvents txtSnapValue As System.Windows.Forms.TextBox
    Friend WithEvents chkSnapEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cmbMouseControl As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cmbDigitalStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cmdDigitalFont As System.Windows.Forms.Button
    Friend WithEvents vscDigitalY As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscDigitalX As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscKnobWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbKnobLibrary As System.Windows.Forms.ComboBox
    Friend WithEvents cmbKnobShape As System.Windows.Forms.ComboBox
    Friend WithEvents vscKnobOuter As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscKnobInner As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Nested TabControl for the caption tab. Unlike tabBarPage and tabKnobPage, it declares only a
    ''' general page here.
    ''' </summary>
    Friend WithEvents tabCaptionPage As System.Windows.Forms.TabControl
    Friend WithEvents pagCaptionGeneral As System.Windows.Forms.TabPage
    Friend WithEvents txtDigitalFormat As System.Windows.Forms.TextBox
    Friend WithEvents tabKnobPage As System.Windows.Forms.TabControl
    Friend WithEvents pagKnobGeneral As System.Windows.Forms.TabPage
    Friend WithEvents pagKnobAppearance As System.Windows.Forms.TabPage
    Friend WithEvents chkKnobPictureTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    ''' <summary>
    ''' Color.FromArgb throws for an alpha outside 0 to 255, so these alpha spinners must stay
    ''' within that range if their values feed a colour.
    ''' </summary>
    Friend WithEvents vscKnobFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents vscKnobFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents vscKnobShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbKnobGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents vscKnobBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents vscKnobBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkBarPictureTransparent As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Nested TabControl for the bar tab, split into pagBarGeneral and pagBarAppearance to match
    ''' the knob tab's layout.
    ''' </summary>
    Friend WithEvents tabBarPage As System.Windows.Forms.TabControl
    Friend WithEvents pagBarGeneral As System.Windows.Forms.TabPage
    Friend WithEvents pagBarAppearance As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents vscBarBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents vscBarBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkBarOnEnabled As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Cancel button declared WithEvents, so a Handles clause can attach a Click handler to it.
    ''' </summary>
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtValue As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A Boolean field that starts False on every new instance of the form, like the tab flags
    ''' below.
    ''' </summary>
    Private m_SaveAutoRedraw As Boolean
    ''' <summary>
    ''' These per-tab flags start False on every new instance of the form, as all Boolean fields do,
    ''' so a freshly opened dialog treats each tab as not yet loaded. There is one flag each for
    ''' background, bar, tic, knob and caption, and none for tabSELVENO.
    ''' </summary>
    Private m_BackgroundInitFlag As Boolean
    Private m_BarInitFlag As Boolean
    Private m_TicInitFlag As Boolean
    Private m_KnobInitFlag As Boolean
    Private m_CaptionInitFlag As Boolean

#End Region

End Class
End Namespace
