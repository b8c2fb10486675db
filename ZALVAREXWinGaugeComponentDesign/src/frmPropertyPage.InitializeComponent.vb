Imports System
Imports System.ComponentModel
Imports System.ComponentModel.Design

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropertyPage))
        Me.tabPropertyPages = New System.Windows.Forms.TabControl
        Me.tabSELVENO = New System.Windows.Forms.TabPage
        Me.lblHomePage = New System.Windows.Forms.LinkLabel
        Me.lblTitle5 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.imgIcon = New System.Windows.Forms.PictureBox
        Me.lblTitle0 = New System.Windows.Forms.Label
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.tabBackground = New System.Windows.Forms.TabPage
        Me.cmbEffect = New System.Windows.Forms.ComboBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmbBackGradientMode = New System.Windows.Forms.ComboBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.cmdBackPicture = New System.Windows.Forms.Button
        Me.cmdBackFillEndColor = New System.Windows.Forms.Button
        Me.Label90 = New System.Windows.Forms.Label
        Me.cmdBackFillStartColor = New System.Windows.Forms.Button
        Me.Label91 = New System.Windows.Forms.Label
        Me.cmbGraphicSmooth = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.cmbBorderMode = New System.Windows.Forms.ComboBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.cmbBorderShape = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.cmbBorderGradientMode = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.vscBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.vscInLineWidth = New System.Windows.Forms.NumericUpDown
        Me.vscOutLineWidth = New System.Windows.Forms.NumericUpDown
        Me.cmdBorderColor = New System.Windows.Forms.Button
        Me.cmdBorderShadow = New System.Windows.Forms.Button
        Me.cmdBorderLight = New System.Windows.Forms.Button
        Me.cmbInlineStyle = New System.Windows.Forms.ComboBox
        Me.cmbOutLineStyle = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tabPanel = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.vscPanelStopPos = New System.Windows.Forms.NumericUpDown
        Me.vscPanelStartPos = New System.Windows.Forms.NumericUpDown
        Me.cmbPanelDirection = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbPanelOrientation = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtPanelMax = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtPanelMin = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lstPanelCollection = New System.Windows.Forms.ListBox
        Me.cmdPanelRemove = New System.Windows.Forms.Button
        Me.cmdPanelAdd = New System.Windows.Forms.Button
        Me.tabBand = New System.Windows.Forms.TabPage
        Me.chkBandPictureTransparent = New System.Windows.Forms.CheckBox
        Me.cmdBandPictureTransColor = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.vscBandShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.vscBandBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdBandBorderColor = New System.Windows.Forms.Button
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.vscBandBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.vscBandFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.vscBandFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmbBandGradientMode = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.cmdBandFillEndColor = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.cmdBandFillStartColor = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.vscBandOuter = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.vscBandInner = New System.Windows.Forms.NumericUpDown
        Me.cmbBandShape = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.vscBandPanelID = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtBandStopValue = New System.Windows.Forms.TextBox
        Me.txtBandStartValue = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.cmdBandPicture = New System.Windows.Forms.Button
        Me.lstBandCollection = New System.Windows.Forms.ListBox
        Me.cmdBandRemove = New System.Windows.Forms.Button
        Me.cmdBandAdd = New System.Windows.Forms.Button
        Me.tabTic = New System.Windows.Forms.TabPage
        Me.tabTicProperty = New System.Windows.Forms.TabControl
        Me.pagTicGeneral = New System.Windows.Forms.TabPage
        Me.txtTicMinNumber = New System.Windows.Forms.TextBox
        Me.vscTicPanelID = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTicNumberFormat = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmdTicNumberFont = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.vscTicNumberPosition = New System.Windows.Forms.NumericUpDown
        Me.cmdTicNumberColor = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.chkTicNumerical = New System.Windows.Forms.CheckBox
        Me.txtTicMaxNumber = New System.Windows.Forms.TextBox
        Me.txtTicStopValue = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtTicStartValue = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.pagTicTic = New System.Windows.Forms.TabPage
        Me.chkTicMajorTicVisible = New System.Windows.Forms.CheckBox
        Me.vscTicMajorTicNum = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.vscTicWidth = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.vscTicInner = New System.Windows.Forms.NumericUpDown
        Me.cmbTicShape = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.vscTicOuter = New System.Windows.Forms.NumericUpDown
        Me.txtTicNum = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.pagTicAppearance = New System.Windows.Forms.TabPage
        Me.Label69 = New System.Windows.Forms.Label
        Me.vscTicShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbTicGradientMode = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.cmdTicFillEndColor = New System.Windows.Forms.Button
        Me.Label72 = New System.Windows.Forms.Label
        Me.cmdTicFillStartColor = New System.Windows.Forms.Button
        Me.Label73 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdTicBorderColor = New System.Windows.Forms.Button
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.vscTicBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.lstTicCollection = New System.Windows.Forms.ListBox
        Me.cmdTicRemove = New System.Windows.Forms.Button
        Me.cmdTicAdd = New System.Windows.Forms.Button
        Me.tabPointer = New System.Windows.Forms.TabPage
        Me.tabPointerPage = New System.Windows.Forms.TabControl
        Me.pagPointerGeneral = New System.Windows.Forms.TabPage
        Me.vscPointerPanelID = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.vscPointerOuter = New System.Windows.Forms.NumericUpDown
        Me.txtPointerStartValue = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.vscPointerInner = New System.Windows.Forms.NumericUpDown
        Me.txtPointerStopValue = New System.Windows.Forms.TextBox
        Me.txtPointerValue = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.vscPointerWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbPointerMouseControl = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.cmbPointerDataType = New System.Windows.Forms.ComboBox
        Me.cmbPointerShape = New System.Windows.Forms.ComboBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.pagPointerAppearance = New System.Windows.Forms.TabPage
        Me.chkPointerPictureTransparent = New System.Windows.Forms.CheckBox
        Me.cmdPointerPictureTransColor = New System.Windows.Forms.Button
        Me.Label70 = New System.Windows.Forms.Label
        Me.cmdPointerPicture = New System.Windows.Forms.Button
        Me.Label120 = New System.Windows.Forms.Label
        Me.vscPointerFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label119 = New System.Windows.Forms.Label
        Me.vscPointerFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.vscPointerShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbPointerGradientMode = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.cmdPointerFillEndColor = New System.Windows.Forms.Button
        Me.Label81 = New System.Windows.Forms.Label
        Me.cmdPointerFillStartColor = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.vscPointerBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdPointerBorderColor = New System.Windows.Forms.Button
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.vscPointerBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.tabPointerDigital = New System.Windows.Forms.TabPage
        Me.txtPointerDigitalFormat = New System.Windows.Forms.TextBox
        Me.cmbPointerDigitalStyle = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.vscPointerDigitalX = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.vscPointerDigitalY = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.cmdPointerDigitalColor = New System.Windows.Forms.Button
        Me.cmdPointerDigitalFont = New System.Windows.Forms.Button
        Me.lstPointerCollection = New System.Windows.Forms.ListBox
        Me.cmdPointerRemove = New System.Windows.Forms.Button
        Me.cmdPointerAdd = New System.Windows.Forms.Button
        Me.tabCaption = New System.Windows.Forms.TabPage
        Me.tabCaptionPage = New System.Windows.Forms.TabControl
        Me.pagCaptionGeneral = New System.Windows.Forms.TabPage
        Me.cmbCaptionAlignMode = New System.Windows.Forms.ComboBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.vscCaptionAngle = New System.Windows.Forms.NumericUpDown
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.vscCaptionHeight = New System.Windows.Forms.NumericUpDown
        Me.vscCaptionWidth = New System.Windows.Forms.NumericUpDown
        Me.vscCaptionY = New System.Windows.Forms.NumericUpDown
        Me.grpCaptionFont = New System.Windows.Forms.GroupBox
        Me.lblCaptionFontExample = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.cmdCaptionFont = New System.Windows.Forms.Button
        Me.txtCaptionText = New System.Windows.Forms.TextBox
        Me.vscCaptionX = New System.Windows.Forms.NumericUpDown
        Me.pagCaptionAppearance = New System.Windows.Forms.TabPage
        Me.Label115 = New System.Windows.Forms.Label
        Me.vscCaptionColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.vscCaptionBackFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New System.Windows.Forms.Label
        Me.vscCaptionBackFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label111 = New System.Windows.Forms.Label
        Me.vscCaptionBackShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbCaptionBackGradientMode = New System.Windows.Forms.ComboBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.cmdCaptionBackFillEndColor = New System.Windows.Forms.Button
        Me.Label109 = New System.Windows.Forms.Label
        Me.cmdCaptionBackFillStartColor = New System.Windows.Forms.Button
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.vscCaptionShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.vscCaptionBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdCaptionBorderColor = New System.Windows.Forms.Button
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.vscCaptionBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbCaptionStyle = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.cmdCaptionColor = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.lstCaptionCollection = New System.Windows.Forms.ListBox
        Me.cmdCaptionRemove = New System.Windows.Forms.Button
        Me.cmdCaptionAdd = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.tabPropertyPages.SuspendLayout()
        Me.tabSELVENO.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBackground.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPanel.SuspendLayout()
        CType(Me.vscPanelStopPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPanelStartPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBand.SuspendLayout()
        CType(Me.vscBandShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.vscBandBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBandBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBandFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBandFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBandOuter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBandInner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBandPanelID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTic.SuspendLayout()
        Me.tabTicProperty.SuspendLayout()
        Me.pagTicGeneral.SuspendLayout()
        CType(Me.vscTicPanelID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.vscTicNumberPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagTicTic.SuspendLayout()
        CType(Me.vscTicMajorTicNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTicWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTicInner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTicOuter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagTicAppearance.SuspendLayout()
        CType(Me.vscTicShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.vscTicBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPointer.SuspendLayout()
        Me.tabPointerPage.SuspendLayout()
        Me.pagPointerGeneral.SuspendLayout()
        CType(Me.vscPointerPanelID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPointerOuter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPointerInner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPointerWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagPointerAppearance.SuspendLayout()
        CType(Me.vscPointerFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPointerFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPointerShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.vscPointerBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPointerBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPointerDigital.SuspendLayout()
        CType(Me.vscPointerDigitalX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPointerDigitalY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCaption.SuspendLayout()
        Me.tabCaptionPage.SuspendLayout()
        Me.pagCaptionGeneral.SuspendLayout()
        CType(Me.vscCaptionAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscCaptionHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscCaptionWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscCaptionY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCaptionFont.SuspendLayout()
        CType(Me.vscCaptionX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagCaptionAppearance.SuspendLayout()
        CType(Me.vscCaptionColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.vscCaptionBackFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscCaptionBackFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscCaptionBackShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscCaptionShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.vscCaptionBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscCaptionBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabPropertyPages
        '
        Me.tabPropertyPages.Controls.Add(Me.tabSELVENO)
        Me.tabPropertyPages.Controls.Add(Me.tabBackground)
        Me.tabPropertyPages.Controls.Add(Me.tabPanel)
        Me.tabPropertyPages.Controls.Add(Me.tabBand)
        Me.tabPropertyPages.Controls.Add(Me.tabTic)
        Me.tabPropertyPages.Controls.Add(Me.tabPointer)
        Me.tabPropertyPages.Controls.Add(Me.tabCaption)
        Me.tabPropertyPages.Location = New System.Drawing.Point(12, 12)
        Me.tabPropertyPages.Name = "tabPropertyPages"
        Me.tabPropertyPages.SelectedIndex = 0
        Me.tabPropertyPages.Size = New System.Drawing.Size(418, 310)
        Me.tabPropertyPages.TabIndex = 0
        '
        'tabSELVENO
        '
        Me.tabSELVENO.Controls.Add(Me.lblHomePage)
        Me.tabSELVENO.Controls.Add(Me.lblTitle5)
        Me.tabSELVENO.Controls.Add(Me.Frame2)
        Me.tabSELVENO.Location = New System.Drawing.Point(4, 23)
        Me.tabSELVENO.Name = "tabSELVENO"
        Me.tabSELVENO.Size = New System.Drawing.Size(410, 283)
        Me.tabSELVENO.TabIndex = 0
        Me.tabSELVENO.Text = "ZALVAREX"
        Me.tabSELVENO.UseVisualStyleBackColor = True
        '
        'lblHomePage
        '
        Me.lblHomePage.AutoSize = True
        Me.lblHomePage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomePage.LinkColor = System.Drawing.Color.Blue
        Me.lblHomePage.Location = New System.Drawing.Point(136, 150)
        Me.lblHomePage.Name = "lblHomePage"
        Me.lblHomePage.Size = New System.Drawing.Size(139, 15)
        Me.lblHomePage.TabIndex = 29
        Me.lblHomePage.TabStop = True
        Me.lblHomePage.Text = "http://www.zalvarex.example"
        '
        'lblTitle5
        '
        Me.lblTitle5.AutoSize = True
        Me.lblTitle5.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle5.Location = New System.Drawing.Point(118, 134)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle5.Size = New System.Drawing.Size(176, 14)
        Me.lblTitle5.TabIndex = 28
        Me.lblTitle5.Text = "Please visit Fabrikam Widgets web site:"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.imgIcon)
        Me.Frame2.Controls.Add(Me.lblTitle0)
        Me.Frame2.Controls.Add(Me.lblTitle1)
        Me.Frame2.Controls.Add(Me.lblTitle2)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(38, 26)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(334, 102)
        Me.Frame2.TabIndex = 25
        Me.Frame2.TabStop = False
        '
        'imgIcon
        '
        Me.imgIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgIcon.Image = CType(resources.GetObject("imgIcon.Image"), System.Drawing.Image)
        Me.imgIcon.Location = New System.Drawing.Point(12, 16)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(32, 32)
        Me.imgIcon.TabIndex = 7
        Me.imgIcon.TabStop = False
        '
        'lblTitle0
        '
        Me.lblTitle0.AutoSize = True
        Me.lblTitle0.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle0.Location = New System.Drawing.Point(51, 16)
        Me.lblTitle0.Name = "lblTitle0"
        Me.lblTitle0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle0.Size = New System.Drawing.Size(162, 14)
        Me.lblTitle0.TabIndex = 6
        Me.lblTitle0.Text = "SELVENO Gauge .NET Component 3.0"
        '
        'lblTitle1
        '
        Me.lblTitle1.AutoSize = True
        Me.lblTitle1.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle1.Location = New System.Drawing.Point(52, 32)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle1.Size = New System.Drawing.Size(169, 14)
        Me.lblTitle1.TabIndex = 3
        Me.lblTitle1.Text = "All copyright reserved 2003-2007"
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle2.Location = New System.Drawing.Point(10, 52)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle2.Size = New System.Drawing.Size(320, 44)
        Me.lblTitle2.TabIndex = 2
        Me.lblTitle2.Text = "This is an evaluation version of this software. If you would like to continue usi" & _
            "ng this software, please purchase the licensed version"
        '
        'tabBackground
        '
        Me.tabBackground.Controls.Add(Me.cmbEffect)
        Me.tabBackground.Controls.Add(Me.Label129)
        Me.tabBackground.Controls.Add(Me.GroupBox6)
        Me.tabBackground.Controls.Add(Me.cmbGraphicSmooth)
        Me.tabBackground.Controls.Add(Me.Label34)
        Me.tabBackground.Controls.Add(Me.Frame1)
        Me.tabBackground.Location = New System.Drawing.Point(4, 21)
        Me.tabBackground.Name = "tabBackground"
        Me.tabBackground.Size = New System.Drawing.Size(410, 285)
        Me.tabBackground.TabIndex = 2
        Me.tabBackground.Text = "Background"
        Me.tabBackground.UseVisualStyleBackColor = True
        '
        'cmbEffect
        '
        Me.cmbEffect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEffect.Items.AddRange(New Object() {"0-None", "1-Glass"})
        Me.cmbEffect.Location = New System.Drawing.Point(287, 245)
        Me.cmbEffect.Name = "cmbEffect"
        Me.cmbEffect.Size = New System.Drawing.Size(78, 22)
        Me.cmbEffect.TabIndex = 151
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.SystemColors.Control
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(244, 247)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(39, 14)
        Me.Label129.TabIndex = 153
        Me.Label129.Text = "Effect:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmbBackGradientMode)
        Me.GroupBox6.Controls.Add(Me.Label89)
        Me.GroupBox6.Controls.Add(Me.cmdBackPicture)
        Me.GroupBox6.Controls.Add(Me.cmdBackFillEndColor)
        Me.GroupBox6.Controls.Add(Me.Label90)
        Me.GroupBox6.Controls.Add(Me.cmdBackFillStartColor)
        Me.GroupBox6.Controls.Add(Me.Label91)
        Me.GroupBox6.Location = New System.Drawing.Point(49, 15)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(316, 70)
        Me.GroupBox6.TabIndex = 148
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Background:"
        '
        'cmbBackGradientMode
        '
        Me.cmbBackGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBackGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbBackGradientMode.Location = New System.Drawing.Point(227, 14)
        Me.cmbBackGradientMode.Name = "cmbBackGradientMode"
        Me.cmbBackGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbBackGradientMode.TabIndex = 2
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.SystemColors.Control
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(170, 16)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(51, 14)
        Me.Label89.TabIndex = 149
        Me.Label89.Text = "Gradient:"
        '
        'cmdBackPicture
        '
        Me.cmdBackPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBackPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBackPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBackPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBackPicture.Location = New System.Drawing.Point(173, 39)
        Me.cmdBackPicture.Name = "cmdBackPicture"
        Me.cmdBackPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBackPicture.Size = New System.Drawing.Size(135, 23)
        Me.cmdBackPicture.TabIndex = 3
        Me.cmdBackPicture.Text = "BackPicture"
        Me.cmdBackPicture.UseVisualStyleBackColor = False
        '
        'cmdBackFillEndColor
        '
        Me.cmdBackFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBackFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBackFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBackFillEndColor.Location = New System.Drawing.Point(86, 40)
        Me.cmdBackFillEndColor.Name = "cmdBackFillEndColor"
        Me.cmdBackFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBackFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdBackFillEndColor.TabIndex = 1
        Me.cmdBackFillEndColor.UseVisualStyleBackColor = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.SystemColors.Control
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(8, 44)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(65, 14)
        Me.Label90.TabIndex = 146
        Me.Label90.Text = "FillEndColor:"
        '
        'cmdBackFillStartColor
        '
        Me.cmdBackFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBackFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBackFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBackFillStartColor.Location = New System.Drawing.Point(86, 14)
        Me.cmdBackFillStartColor.Name = "cmdBackFillStartColor"
        Me.cmdBackFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBackFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdBackFillStartColor.TabIndex = 0
        Me.cmdBackFillStartColor.UseVisualStyleBackColor = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.SystemColors.Control
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(8, 17)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(70, 14)
        Me.Label91.TabIndex = 144
        Me.Label91.Text = "FillStartColor:"
        '
        'cmbGraphicSmooth
        '
        Me.cmbGraphicSmooth.BackColor = System.Drawing.SystemColors.Window
        Me.cmbGraphicSmooth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbGraphicSmooth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraphicSmooth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbGraphicSmooth.Items.AddRange(New Object() {"0-HighSpeed", "1-Default", "2-AntiAlias"})
        Me.cmbGraphicSmooth.Location = New System.Drawing.Point(134, 245)
        Me.cmbGraphicSmooth.Name = "cmbGraphicSmooth"
        Me.cmbGraphicSmooth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbGraphicSmooth.Size = New System.Drawing.Size(83, 22)
        Me.cmbGraphicSmooth.TabIndex = 150
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(46, 247)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(84, 14)
        Me.Label34.TabIndex = 152
        Me.Label34.Text = "GraphicSmooth:"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.cmbBorderMode)
        Me.Frame1.Controls.Add(Me.Label93)
        Me.Frame1.Controls.Add(Me.cmbBorderShape)
        Me.Frame1.Controls.Add(Me.Label92)
        Me.Frame1.Controls.Add(Me.cmbBorderGradientMode)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.vscBorderWidth)
        Me.Frame1.Controls.Add(Me.vscInLineWidth)
        Me.Frame1.Controls.Add(Me.vscOutLineWidth)
        Me.Frame1.Controls.Add(Me.cmdBorderColor)
        Me.Frame1.Controls.Add(Me.cmdBorderShadow)
        Me.Frame1.Controls.Add(Me.cmdBorderLight)
        Me.Frame1.Controls.Add(Me.cmbInlineStyle)
        Me.Frame1.Controls.Add(Me.cmbOutLineStyle)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(49, 89)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(316, 150)
        Me.Frame1.TabIndex = 149
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Border:"
        '
        'cmbBorderMode
        '
        Me.cmbBorderMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBorderMode.Items.AddRange(New Object() {"0-None", "1-Simple", "2-Edged"})
        Me.cmbBorderMode.Location = New System.Drawing.Point(227, 93)
        Me.cmbBorderMode.Name = "cmbBorderMode"
        Me.cmbBorderMode.Size = New System.Drawing.Size(82, 22)
        Me.cmbBorderMode.TabIndex = 9
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.SystemColors.Control
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(151, 96)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(36, 14)
        Me.Label93.TabIndex = 155
        Me.Label93.Text = "Mode:"
        '
        'cmbBorderShape
        '
        Me.cmbBorderShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBorderShape.Items.AddRange(New Object() {"0-Rectangle", "1-Circular", "2-RoundRectangle"})
        Me.cmbBorderShape.Location = New System.Drawing.Point(227, 67)
        Me.cmbBorderShape.Name = "cmbBorderShape"
        Me.cmbBorderShape.Size = New System.Drawing.Size(82, 22)
        Me.cmbBorderShape.TabIndex = 8
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.SystemColors.Control
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(151, 70)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(41, 14)
        Me.Label92.TabIndex = 153
        Me.Label92.Text = "Shape:"
        '
        'cmbBorderGradientMode
        '
        Me.cmbBorderGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBorderGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbBorderGradientMode.Location = New System.Drawing.Point(227, 120)
        Me.cmbBorderGradientMode.Name = "cmbBorderGradientMode"
        Me.cmbBorderGradientMode.Size = New System.Drawing.Size(82, 22)
        Me.cmbBorderGradientMode.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(151, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(51, 14)
        Me.Label9.TabIndex = 151
        Me.Label9.Text = "Gradient:"
        '
        'vscBorderWidth
        '
        Me.vscBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBorderWidth.Location = New System.Drawing.Point(95, 53)
        Me.vscBorderWidth.Name = "vscBorderWidth"
        Me.vscBorderWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscBorderWidth.TabIndex = 4
        Me.vscBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscInLineWidth
        '
        Me.vscInLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscInLineWidth.Location = New System.Drawing.Point(95, 33)
        Me.vscInLineWidth.Name = "vscInLineWidth"
        Me.vscInLineWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscInLineWidth.TabIndex = 2
        Me.vscInLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscOutLineWidth
        '
        Me.vscOutLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOutLineWidth.Location = New System.Drawing.Point(95, 13)
        Me.vscOutLineWidth.Name = "vscOutLineWidth"
        Me.vscOutLineWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscOutLineWidth.TabIndex = 0
        Me.vscOutLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdBorderColor
        '
        Me.cmdBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderColor.Location = New System.Drawing.Point(95, 120)
        Me.cmdBorderColor.Name = "cmdBorderColor"
        Me.cmdBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdBorderColor.TabIndex = 7
        Me.cmdBorderColor.UseVisualStyleBackColor = False
        '
        'cmdBorderShadow
        '
        Me.cmdBorderShadow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBorderShadow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBorderShadow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderShadow.Location = New System.Drawing.Point(95, 97)
        Me.cmdBorderShadow.Name = "cmdBorderShadow"
        Me.cmdBorderShadow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderShadow.Size = New System.Drawing.Size(26, 22)
        Me.cmdBorderShadow.TabIndex = 6
        Me.cmdBorderShadow.UseVisualStyleBackColor = False
        '
        'cmdBorderLight
        '
        Me.cmdBorderLight.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBorderLight.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBorderLight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderLight.Location = New System.Drawing.Point(95, 74)
        Me.cmdBorderLight.Name = "cmdBorderLight"
        Me.cmdBorderLight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderLight.Size = New System.Drawing.Size(26, 22)
        Me.cmdBorderLight.TabIndex = 5
        Me.cmdBorderLight.UseVisualStyleBackColor = False
        '
        'cmbInlineStyle
        '
        Me.cmbInlineStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbInlineStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbInlineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInlineStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInlineStyle.Items.AddRange(New Object() {"1-Raised", "2-Lowed"})
        Me.cmbInlineStyle.Location = New System.Drawing.Point(227, 40)
        Me.cmbInlineStyle.Name = "cmbInlineStyle"
        Me.cmbInlineStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbInlineStyle.Size = New System.Drawing.Size(82, 22)
        Me.cmbInlineStyle.TabIndex = 3
        '
        'cmbOutLineStyle
        '
        Me.cmbOutLineStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutLineStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutLineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutLineStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutLineStyle.Items.AddRange(New Object() {"1-Raised", "2-Lowed"})
        Me.cmbOutLineStyle.Location = New System.Drawing.Point(227, 13)
        Me.cmbOutLineStyle.Name = "cmbOutLineStyle"
        Me.cmbOutLineStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutLineStyle.Size = New System.Drawing.Size(82, 22)
        Me.cmbOutLineStyle.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(68, 14)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "BorderColor:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(84, 14)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "BorderShadow:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(66, 14)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "BorderLight:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(70, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "BorderWidth:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(74, 14)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "OutLineWidth:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(65, 14)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "InLineWidth:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(151, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(62, 14)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "InLineStyle:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(151, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(71, 14)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "OutLineStyle:"
        '
        'tabPanel
        '
        Me.tabPanel.Controls.Add(Me.Label16)
        Me.tabPanel.Controls.Add(Me.Label17)
        Me.tabPanel.Controls.Add(Me.vscPanelStopPos)
        Me.tabPanel.Controls.Add(Me.vscPanelStartPos)
        Me.tabPanel.Controls.Add(Me.cmbPanelDirection)
        Me.tabPanel.Controls.Add(Me.Label15)
        Me.tabPanel.Controls.Add(Me.cmbPanelOrientation)
        Me.tabPanel.Controls.Add(Me.Label14)
        Me.tabPanel.Controls.Add(Me.txtPanelMax)
        Me.tabPanel.Controls.Add(Me.Label11)
        Me.tabPanel.Controls.Add(Me.txtPanelMin)
        Me.tabPanel.Controls.Add(Me.Label10)
        Me.tabPanel.Controls.Add(Me.lstPanelCollection)
        Me.tabPanel.Controls.Add(Me.cmdPanelRemove)
        Me.tabPanel.Controls.Add(Me.cmdPanelAdd)
        Me.tabPanel.Location = New System.Drawing.Point(4, 21)
        Me.tabPanel.Name = "tabPanel"
        Me.tabPanel.Size = New System.Drawing.Size(410, 285)
        Me.tabPanel.TabIndex = 1
        Me.tabPanel.Text = "Panel"
        Me.tabPanel.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(153, 142)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 14)
        Me.Label16.TabIndex = 82
        Me.Label16.Text = "StopPos:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(153, 116)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 14)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "StartPos:"
        '
        'vscPanelStopPos
        '
        Me.vscPanelStopPos.DecimalPlaces = 2
        Me.vscPanelStopPos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelStopPos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPanelStopPos.Location = New System.Drawing.Point(219, 140)
        Me.vscPanelStopPos.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscPanelStopPos.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscPanelStopPos.Name = "vscPanelStopPos"
        Me.vscPanelStopPos.Size = New System.Drawing.Size(44, 20)
        Me.vscPanelStopPos.TabIndex = 8
        Me.vscPanelStopPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPanelStopPos.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscPanelStartPos
        '
        Me.vscPanelStartPos.DecimalPlaces = 2
        Me.vscPanelStartPos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelStartPos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPanelStartPos.Location = New System.Drawing.Point(219, 114)
        Me.vscPanelStartPos.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscPanelStartPos.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscPanelStartPos.Name = "vscPanelStartPos"
        Me.vscPanelStartPos.Size = New System.Drawing.Size(44, 20)
        Me.vscPanelStartPos.TabIndex = 7
        Me.vscPanelStartPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPanelStartPos.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmbPanelDirection
        '
        Me.cmbPanelDirection.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPanelDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPanelDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPanelDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPanelDirection.Items.AddRange(New Object() {"0-Forward", "1-Backward"})
        Me.cmbPanelDirection.Location = New System.Drawing.Point(219, 86)
        Me.cmbPanelDirection.Name = "cmbPanelDirection"
        Me.cmbPanelDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPanelDirection.Size = New System.Drawing.Size(83, 22)
        Me.cmbPanelDirection.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(153, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
#End Region
End Class
