' A dialog form that edits one Led instance, which is passed to its constructor. It declares tab
' pages, list boxes, combo boxes, numeric spinners, check boxes and buttons as WithEvents fields,
' so handlers with Handles clauses can attach to them. Construction stores the Led first and then
' runs InitializeComponent and AllPages_InitValues in that order, so both can rely on that
' reference being set. The form keeps a set of Boolean flags, one per tab page, and each starts as
' True. Dispose releases the components container together with the base form.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Diagnostics.Debug

Namespace Design
    Partial Public Class frmPropertyPage : Inherits Form

#Region "Attributes"
        ''' <summary>
        ''' Holds the components that must be disposed with the form. It may remain Nothing, which
        ''' is why Dispose tests it before calling into it.
        ''' </summary>
        Private components As System.ComponentModel.IContainer
        ''' <summary>
        ''' The Led being edited. The constructor assigns it before any other setup call, so later
        ''' code in the form can read it from the start.
        ''' </summary>
        Private defMyControl As ZALVAREX.Win.LEDComponent.Led
        ''' <summary>
        ''' Each control is declared WithEvents so that methods with Handles clauses on it receive
        ''' its events. The mix of Public and Friend access sets how far outside the form each
        ''' control can be reached.
        ''' </summary>
        Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
        Public WithEvents lblTitle5 As System.Windows.Forms.Label
        Public WithEvents Frame2 As System.Windows.Forms.GroupBox
        Public WithEvents lblTitle1 As System.Windows.Forms.Label
        Public WithEvents lblTitle2 As System.Windows.Forms.Label
        Public WithEvents lblTitle0 As System.Windows.Forms.Label
        Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
        Friend WithEvents tabBackground As System.Windows.Forms.TabPage
        Friend WithEvents tabCaption As System.Windows.Forms.TabPage
        Public WithEvents imgIcon As System.Windows.Forms.PictureBox
        Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
        Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
        Friend WithEvents cmbDirection As System.Windows.Forms.ComboBox
        Public WithEvents Label10 As System.Windows.Forms.Label
        Public WithEvents Label12 As System.Windows.Forms.Label
        Public WithEvents Label11 As System.Windows.Forms.Label
        Public WithEvents Label13 As System.Windows.Forms.Label
        Public WithEvents Label16 As System.Windows.Forms.Label
        Public WithEvents Label17 As System.Windows.Forms.Label
        Friend WithEvents txtValue As System.Windows.Forms.TextBox
        ''' <summary>
        ''' Every field with the vsc prefix is a NumericUpDown, not a scroll bar. Its Value is
        ''' therefore a Decimal and is held within the control's Minimum and Maximum.
        ''' </summary>
        Friend WithEvents vscPosX As System.Windows.Forms.NumericUpDown
        Friend WithEvents chkMouseControl As System.Windows.Forms.CheckBox
        Friend WithEvents cmbOrientation As System.Windows.Forms.ComboBox
        Friend WithEvents cmbSizeMode As System.Windows.Forms.ComboBox
        Friend WithEvents cmbValueMode As System.Windows.Forms.ComboBox
        Friend WithEvents vscPosY As System.Windows.Forms.NumericUpDown
        Friend WithEvents lstLEDCollection As System.Windows.Forms.ListBox
        Friend WithEvents cmdLEDRemove As System.Windows.Forms.Button
        Friend WithEvents cmdLEDAdd As System.Windows.Forms.Button
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents vscLedSeparation As System.Windows.Forms.NumericUpDown
        Friend WithEvents vscLedHeight As System.Windows.Forms.NumericUpDown
        Friend WithEvents vscLedWidth As System.Windows.Forms.NumericUpDown
        Friend WithEvents vscLedStyleID As System.Windows.Forms.NumericUpDown
        Friend WithEvents tabLED As System.Windows.Forms.TabPage
        Friend WithEvents tabLedStyle As System.Windows.Forms.TabPage
        Friend WithEvents lstLedStyleCollection As System.Windows.Forms.ListBox
        Friend WithEvents cmdLedStyleRemove As System.Windows.Forms.Button
        Friend WithEvents cmdLedStyleAdd As System.Windows.Forms.Button
        Friend WithEvents cmbLedStyleLibrary As System.Windows.Forms.ComboBox
        Friend WithEvents cmbLedStyleShape As System.Windows.Forms.ComboBox
        Friend WithEvents tabCaptionPage As System.Windows.Forms.TabControl
        Friend WithEvents pagCaptionGeneral As System.Windows.Forms.TabPage
        Friend WithEvents cmbCaptionAlignMode As System.Windows.Forms.ComboBox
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
        Friend WithEvents Label105 As System.Windows.Forms.Label
        ''' <summary>
        ''' Has no initializer, so it starts as False, the Boolean default.
        ''' </summary>
        Private m_SaveAutoRedraw As Boolean
        ''' <summary>
        ''' These flags, one per page, are field initializers. They are set to True right after
        ''' MyBase.New runs, before defMyControl is assigned in the constructor body.
        ''' </summary>
        Private m_BackgroundInitFlag As Boolean = True
        Private m_GeneralInitFlag As Boolean = True
        Private m_LEDInitFlag As Boolean = True
        Private m_LEDStyleInitFlag As Boolean = True
        Private m_CaptionInitFlag As Boolean = True

#End Region

        ''' <summary>
        ''' The order of steps matters here. MyBase.New sets up the Form, then the field
        ''' initializers run, then the Led is stored. Only after that do InitializeComponent and
        ''' AllPages_InitValues run, so code in either call that reads defMyControl sees the
        ''' instance passed in.
        ''' </summary>
        Public Sub New(ByVal component As Led)
            MyBase.New()
            defMyControl = component
            InitializeComponent()
            AllPages_InitValues()
        End Sub

        ''' <summary>
        ''' On an explicit Dispose, where disposing is True, the components container is released if
        ''' it exists. During finalization, where disposing is False, only the base cleanup runs,
        ''' because other managed objects may already be gone.
        ''' </summary>
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso (Not (components Is Nothing)) Then
                components.Dispose()
            End If
            ' Runs in both cases and runs last, so the base form's own cleanup follows the release
            ' of the container.
            MyBase.Dispose(disposing)
        End Sub

    End Class
End Namespace
