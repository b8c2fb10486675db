''' <summary>
''' The page's fields, constructor and Dispose. Each field holds a control that InitializeComponent
''' (in five parts) creates; the handlers in frmPropertyPage.BackgroundKnobTabs.vb, .MarkTicTabs.vb
''' and .AnnularCaptionTabs.vb edit the Knob through them. The init flags keep each tab's handlers
''' from writing back while the tab is being filled.
''' </summary>
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private defMyControl As Knob
    Private m_SaveAutoRedraw As Boolean
    Private m_BackgroundInitFlag As Boolean
    Private m_KnobInitFlag As Boolean
    Private m_MarkInitFlag As Boolean
    Private m_TicInitFlag As Boolean
    Private m_AnnularInitFlag As Boolean
    Private m_CaptionInitFlag As Boolean

    Public Sub New(ByVal component As Knob)
        MyBase.New()
        m_BackgroundInitFlag = True
        m_KnobInitFlag = True
        m_MarkInitFlag = True
        m_TicInitFlag = True
        m_AnnularInitFlag = True
        m_CaptionInitFlag = True
        defMyControl = component
        InitializeComponent()
        AllPages_InitValues()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


    Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
    Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
    Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTitle5 As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents imgIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle0 As System.Windows.Forms.Label
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Friend WithEvents cmbEffect As System.Windows.Forms.ComboBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBackGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents cmdBackPicture As System.Windows.Forms.Button
    Friend WithEvents cmdBackFillEndColor As System.Windows.Forms.Button
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents cmdBackFillStartColor As System.Windows.Forms.Button
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents cmbGraphicSmooth As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBorderMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents cmbBorderShape As System.Windows.Forms.ComboBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents cmbBorderGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents vscBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscInLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscOutLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdBorderColor As System.Windows.Forms.Button
    Friend WithEvents cmdBorderShadow As System.Windows.Forms.Button
    Friend WithEvents cmdBorderLight As System.Windows.Forms.Button
    Friend WithEvents cmbInlineStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cmbOutLineStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tabKnob As System.Windows.Forms.TabPage
    Friend WithEvents tabKnobProperty As System.Windows.Forms.TabControl
    Friend WithEvents pagKnobGeneral As System.Windows.Forms.TabPage
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents vscKnobLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbDirection As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtValuePerTurn As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMax As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents vscStartAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents vscOriginY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents vscOriginX As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbKnobShape As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtSnapValue As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents vscKnobWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkSnapEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents cmbMouseControl As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents pagKnobAppearance As System.Windows.Forms.TabPage
    Friend WithEvents chkKnobGradientRotated As System.Windows.Forms.CheckBox
    Friend WithEvents chkKnobPictureTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents cmdKnobPictureTransColor As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cmdKnobPicture As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents vscKnobFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents vscKnobFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents vscKnobShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbKnobGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents cmdKnobFillEndColor As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents cmdKnobFillStartColor As System.Windows.Forms.Button
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents vscKnobBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdKnobBorderColor As System.Windows.Forms.Button
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents vscKnobBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents pagRotor As System.Windows.Forms.TabPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents vscRotorShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbRotorReflectionStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents vscRotorFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents vscRotorFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbRotorGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents cmdRotorFillEndColor As System.Windows.Forms.Button
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents cmdRotorFillStartColor As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents vscRotorWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkRotorVisible As System.Windows.Forms.CheckBox
    Friend WithEvents pagDigital As System.Windows.Forms.TabPage
    Friend WithEvents txtDigitalFormat As System.Windows.Forms.TextBox
    Friend WithEvents chkDigitalVisible As System.Windows.Forms.CheckBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents cmdDigitalFont As System.Windows.Forms.Button
    Friend WithEvents cmdDigitalColor As System.Windows.Forms.Button
    Friend WithEvents vscDigitalY As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscDigitalX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents tabMark As System.Windows.Forms.TabPage
    Friend WithEvents tabMarkProperty As System.Windows.Forms.TabControl
    Friend WithEvents tabMarkGeneral As System.Windows.Forms.TabPage
    Friend WithEvents cmbMarkShape As System.Windows.Forms.ComboBox
    Friend WithEvents vscMarkLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents vscMarkWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents vscMarkRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tabMarkApearance As System.Windows.Forms.TabPage
    Friend WithEvents chkMarkGradientRotated As System.Windows.Forms.CheckBox
    Friend WithEvents chkMarkPictureTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents cmdMarkPictureTransColor As System.Windows.Forms.Button
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cmdMarkPicture As System.Windows.Forms.Button
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents vscMarkFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents vscMarkFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents vscMarkShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbMarkGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents cmdMarkFillEndColor As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents cmdMarkFillStartColor As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents vscMarkBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdMarkBorderColor As System.Windows.Forms.Button
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents vscMarkBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabTic As System.Windows.Forms.TabPage
    Friend WithEvents tabTicProperty As System.Windows.Forms.TabControl
    Friend WithEvents pagTicGeneral As System.Windows.Forms.TabPage
    Friend WithEvents txtTicMax As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents vscTicSpanAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents vscTicStartAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtTicMin As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents pagTicTic As System.Windows.Forms.TabPage
    Friend WithEvents chkTicMajorTicVisible As System.Windows.Forms.CheckBox
    Friend WithEvents vscTicMajorTicNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents vscTicLineLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents vscTicLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmbTicLineShape As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtTicLineNum As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents vscTicLineRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabTicAppearance As System.Windows.Forms.TabPage
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents vscTicShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTicGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cmdTicFillEndColor As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents cmdTicFillStartColor As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTicBorderColor As System.Windows.Forms.Button
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents vscTicBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents tabTicNumber As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkTicNumberRotateEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents txtTicNumberFormat As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents cmdTicNumberFont As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents vscTicNumberRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdTicNumberColor As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents chkTicNumerical As System.Windows.Forms.CheckBox
    Friend WithEvents lstTicCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdTicRemove As System.Windows.Forms.Button
    Friend WithEvents cmdTicAdd As System.Windows.Forms.Button
    Friend WithEvents tabAnnular As System.Windows.Forms.TabPage
    Friend WithEvents vscAnnularEndWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblEndWidth As System.Windows.Forms.Label
    Friend WithEvents vscAnnularStartWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblStartWidth As System.Windows.Forms.Label
    Friend WithEvents vscAnnularRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularFillEndColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularFillStartColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbAnnularGradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents cmdAnnularFillEndColor As System.Windows.Forms.Button
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents cmdAnnularFillStartColor As System.Windows.Forms.Button
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdAnnularBorderColor As System.Windows.Forms.Button
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularSpanAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents vscAnnularStartAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lstAnnularCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdAnnularRemove As System.Windows.Forms.Button
    Friend WithEvents cmdAnnularAdd As System.Windows.Forms.Button
    Friend WithEvents tabCaption As System.Windows.Forms.TabPage
    Friend WithEvents tabCaptionPage As System.Windows.Forms.TabControl
    Friend WithEvents pagCaptionGeneral As System.Windows.Forms.TabPage
    Friend WithEvents cmbCaptionAlignMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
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
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents cmdCaptionBackFillEndColor As System.Windows.Forms.Button
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents cmdCaptionBackFillStartColor As System.Windows.Forms.Button
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionShadowWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBorderColorAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdCaptionBorderColor As System.Windows.Forms.Button
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents vscCaptionBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbCaptionStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents cmdCaptionColor As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lstCaptionCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdCaptionRemove As System.Windows.Forms.Button
    Friend WithEvents cmdCaptionAdd As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
End Class
