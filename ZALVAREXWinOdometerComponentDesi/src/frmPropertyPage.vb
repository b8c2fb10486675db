' A property-editing dialog for an Odometer control, with tabbed pages and groups of up-down
' boxes, checkboxes, colour and font buttons, a style combo and a value text box. The constructor
' keeps a reference to the Odometer, builds the designer controls, and then calls
' AllPages_InitValues to fill them. That order matters, because the controls must exist before
' they can be filled and the reference must be set before it can be read. The disposing path
' releases the designer's component container before the base form is disposed.
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Reference to the Odometer being edited, assigned once in the constructor before anything
    ''' else runs, so the page-initialisation step can read its current settings.
    ''' </summary>
    Private defMyControl As Odometer

    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
    Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
    Public WithEvents lblTitle5 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lblTitle0 As System.Windows.Forms.Label
    Public WithEvents lblTitle1 As System.Windows.Forms.Label
    Public WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
    Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents vscDecimals As System.Windows.Forms.NumericUpDown
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents vscResetButtonWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents chkResetButton As System.Windows.Forms.CheckBox
    Public WithEvents cmdResetColor As System.Windows.Forms.Button
    Public WithEvents cmdDecimalBackColor As System.Windows.Forms.Button
    Public WithEvents cmdDecimalColor As System.Windows.Forms.Button
    Public WithEvents chkDecayEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents vscDigitSeparation As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdDigitColor As System.Windows.Forms.Button
    Public WithEvents cmbDigitStyle As System.Windows.Forms.ComboBox
    Friend WithEvents vscDigitNum As System.Windows.Forms.NumericUpDown
    Public WithEvents txtValue As System.Windows.Forms.TextBox
    Public WithEvents cmdFont As System.Windows.Forms.Button

    Private m_SaveAutoRedraw As Boolean
    ''' <summary>
    ''' These three flags all start True when the form is created.
    ''' </summary>
    Private m_BackgroundInitFlag As Boolean = True
    Private m_GeneralInitFlag As Boolean = True
    Private m_WheelInitFlag As Boolean = True

    Public Sub New(ByVal component As Odometer)
        MyBase.New()

        ' This is assigned ahead of InitializeComponent and AllPages_InitValues, so later steps
        ' have a control to read values from.
        defMyControl = component
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Initialize the page controls to the current values
        AllPages_InitValues()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components field stays Nothing when the designer adds no container-owned components,
        ' so it is checked first; when disposing is False, managed children are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not the container existed, so the form's own handle and
        ' child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

End Class
