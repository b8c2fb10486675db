Option Strict Off
Option Explicit On
Namespace Design
Partial Class frmPropertyPage
	Inherits System.Windows.Forms.Form
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropertyPage))
        Me.tabPropertyPages = New System.Windows.Forms.TabControl()
        Me.tabSELVENO = New System.Windows.Forms.TabPage()
        Me.lblHomePage = New System.Windows.Forms.LinkLabel()
        Me.lblTitle5 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.imgIcon = New System.Windows.Forms.PictureBox()
        Me.lblTitle0 = New System.Windows.Forms.Label()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.tabBackground = New System.Windows.Forms.TabPage()
        Me.cmbEffect = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cmbBackGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdBackPicture = New System.Windows.Forms.Button()
        Me.cmdBackFillEndColor = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdBackFillStartColor = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbGraphicSmooth = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.cmbBorderMode = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbBorderShape = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbBorderGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.vscBorderWidth = New System.Windows.Forms.NumericUpDown()
        Me.vscInLineWidth = New System.Windows.Forms.NumericUpDown()
        Me.vscOutLineWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmdBorderColor = New System.Windows.Forms.Button()
        Me.cmdBorderShadow = New System.Windows.Forms.Button()
        Me.cmdBorderLight = New System.Windows.Forms.Button()
        Me.cmbInlineStyle = New System.Windows.Forms.ComboBox()
        Me.cmbOutLineStyle = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.tabGeneral = New System.Windows.Forms.TabPage()
        Me.chkSlider = New System.Windows.Forms.CheckBox()
        Me.grpGrid = New System.Windows.Forms.GroupBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cmdGridColor = New System.Windows.Forms.Button()
        Me.cmbGridStyle = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.grpArea = New System.Windows.Forms.GroupBox()
        Me.cmbAreaBackGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cmdAreaBackFillEndColor = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.cmdAreaBackFillStartColor = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.chkAreaBorder = New System.Windows.Forms.CheckBox()
        Me.cmdAreaBackPicture = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.vscAreaHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.vscAreaWidth = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.vscAreaTop = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.vscAreaLeft = New System.Windows.Forms.NumericUpDown()
        Me.cmbDirection = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbOrientation = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tabYAxis = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkYLabel = New System.Windows.Forms.CheckBox()
        Me.txtYLabelFormat = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cmbYLabelAlign = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.vscYLabelOffset = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cmdYLabelFont = New System.Windows.Forms.Button()
        Me.cmbYTicMode = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cmdYTicColor = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cmbYTicStyle = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.vscYMinorTicNum = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.vscYMajorTicNum = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.vscYMinorTicLen = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.vscYMajorTicLen = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtSetPointValue = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtYDisplayMax = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtYDisplayMin = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtYMax = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtYMin = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.tabBar = New System.Windows.Forms.TabPage()
        Me.tabBarPage = New System.Windows.Forms.TabControl()
        Me.pagBarGenral = New System.Windows.Forms.TabPage()
        Me.cmbBarStyle = New System.Windows.Forms.ComboBox()
        Me.grpVarDigital = New System.Windows.Forms.GroupBox()
        Me.txtBarDigitalFormat = New System.Windows.Forms.TextBox()
        Me.vscBarDigitalOffset = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.vscBarDigitalY = New System.Windows.Forms.NumericUpDown()
        Me.cmdBarDigitalColor = New System.Windows.Forms.Button()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.vscBarDigitalX = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.cmdBarDigitalFont = New System.Windows.Forms.Button()
        Me.cmbDigitalStyle = New System.Windows.Forms.ComboBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.vscBarStart = New System.Windows.Forms.NumericUpDown()
        Me.txtBarTag = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.vscBarWidth = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBarValue = New System.Windows.Forms.TextBox()
        Me.pagBarAppearance = New System.Windows.Forms.TabPage()
        Me.chkBarPictureTransparent = New System.Windows.Forms.CheckBox()
        Me.cmdBarPictureTransColor = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmdBarPicture = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.vscBarFillEndColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.vscBarFillStartColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmbBarGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmdBarFillEndColor = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmdBarFillStartColor = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.vscBarBorderColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmdBarBorderColor = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.vscBarBorderWidth = New System.Windows.Forms.NumericUpDown()
        Me.lstBarCollection = New System.Windows.Forms.ListBox()
        Me.cmdBarRemove = New System.Windows.Forms.Button()
        Me.cmdBarAdd = New System.Windows.Forms.Button()
        Me.tabBand = New System.Windows.Forms.TabPage()
        Me.txtBandStopValue = New System.Windows.Forms.TextBox()
        Me.txtBandStartValue = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.cmdBandPicture = New System.Windows.Forms.Button()
        Me.cmdBandColor = New System.Windows.Forms.Button()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.chkBandFore = New System.Windows.Forms.CheckBox()
        Me.lstBandCollection = New System.Windows.Forms.ListBox()
        Me.cmdBandRemove = New System.Windows.Forms.Button()
        Me.cmdBandAdd = New System.Windows.Forms.Button()
        Me.tabLegend = New System.Windows.Forms.TabPage()
        Me.lstLegendCollection = New System.Windows.Forms.ListBox()
        Me.tabLegendPage = New System.Windows.Forms.TabControl()
        Me.pagLegendGeneral = New System.Windows.Forms.TabPage()
        Me.grpLegendText = New System.Windows.Forms.GroupBox()
        Me.cmdLegendTextColor = New System.Windows.Forms.Button()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.vscLegendTextYOffset = New System.Windows.Forms.NumericUpDown()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.vscLegendTextXOffset = New System.Windows.Forms.NumericUpDown()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.cmdLegendTextFont = New System.Windows.Forms.Button()
        Me.cmbLegendTextAlign = New System.Windows.Forms.ComboBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.txtLegendText = New System.Windows.Forms.TextBox()
        Me.vscLegendHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.vscLegendX = New System.Windows.Forms.NumericUpDown()
        Me.vscLegendWidth = New System.Windows.Forms.NumericUpDown()
        Me.vscLegendY = New System.Windows.Forms.NumericUpDown()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.pagLegendAppearance = New System.Windows.Forms.TabPage()
        Me.chkLegendPictureTransparent = New System.Windows.Forms.CheckBox()
        Me.cmdLegendPictureTransColor = New System.Windows.Forms.Button()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.cmdLegendPicture = New System.Windows.Forms.Button()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.vscLegendFillEndColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.vscLegendFillStartColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.vscLegendShadowWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmbLegendGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.cmdLegendFillEndColor = New System.Windows.Forms.Button()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.cmdLegendFillStartColor = New System.Windows.Forms.Button()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.vscLegendBorderColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmdLegendBorderColor = New System.Windows.Forms.Button()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.vscLegendBorderWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmdLegendAdd = New System.Windows.Forms.Button()
        Me.cmdLegendRemove = New System.Windows.Forms.Button()
        Me.tabCaption = New System.Windows.Forms.TabPage()
        Me.tabCaptionPage = New System.Windows.Forms.TabControl()
        Me.pagCaptionGeneral = New System.Windows.Forms.TabPage()
        Me.cmbCaptionAlignMode = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.vscCaptionAngle = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.vscCaptionHeight = New System.Windows.Forms.NumericUpDown()
        Me.vscCaptionWidth = New System.Windows.Forms.NumericUpDown()
        Me.vscCaptionY = New System.Windows.Forms.NumericUpDown()
        Me.grpCaptionFont = New System.Windows.Forms.GroupBox()
        Me.lblCaptionFontExample = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.cmdCaptionFont = New System.Windows.Forms.Button()
        Me.txtCaptionText = New System.Windows.Forms.TextBox()
        Me.vscCaptionX = New System.Windows.Forms.NumericUpDown()
        Me.pagCaptionAppearance = New System.Windows.Forms.TabPage()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.vscCaptionColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.vscCaptionBackFillEndColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.vscCaptionBackFillStartColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.vscCaptionBackShadowWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmbCaptionBackGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.cmdCaptionBackFillEndColor = New System.Windows.Forms.Button()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.cmdCaptionBackFillStartColor = New System.Windows.Forms.Button()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.vscCaptionShadowWidth = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.vscCaptionBorderColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmdCaptionBorderColor = New System.Windows.Forms.Button()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.vscCaptionBorderWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmbCaptionStyle = New System.Windows.Forms.ComboBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.cmdCaptionColor = New System.Windows.Forms.Button()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.lstCaptionCollection = New System.Windows.Forms.ListBox()
        Me.cmdCaptionRemove = New System.Windows.Forms.Button()
        Me.cmdCaptionAdd = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.tabPropertyPages.SuspendLayout()
        Me.tabSELVENO.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBackground.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeneral.SuspendLayout()
        Me.grpGrid.SuspendLayout()
        Me.grpArea.SuspendLayout()
        CType(Me.vscAreaHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAreaWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAreaTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAreaLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabYAxis.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.vscYLabelOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscYMinorTicNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscYMajorTicNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscYMinorTicLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscYMajorTicLen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBar.SuspendLayout()
        Me.tabBarPage.SuspendLayout()
        Me.pagBarGenral.SuspendLayout()
        Me.grpVarDigital.SuspendLayout()
        CType(Me.vscBarDigitalOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarDigitalY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarDigitalX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagBarAppearance.SuspendLayout()
        CType(Me.vscBarFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.vscBarBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBand.SuspendLayout()
        Me.tabLegend.SuspendLayout()
        Me.tabLegendPage.SuspendLayout()
        Me.pagLegendGeneral.SuspendLayout()
        Me.grpLegendText.SuspendLayout()
        CType(Me.vscLegendTextYOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLegendTextXOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLegendHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLegendX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLegendWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLegendY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagLegendAppearance.SuspendLayout()
        CType(Me.vscLegendFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLegendFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLegendShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.vscLegendBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLegendBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox10.SuspendLayout()
        CType(Me.vscCaptionBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscCaptionBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabPropertyPages
        '
        Me.tabPropertyPages.Controls.Add(Me.tabSELVENO)
        Me.tabPropertyPages.Controls.Add(Me.tabBackground)
        Me.tabPropertyPages.Controls.Add(Me.tabGeneral)
        Me.tabPropertyPages.Controls.Add(Me.tabYAxis)
        Me.tabPropertyPages.Controls.Add(Me.tabBar)
        Me.tabPropertyPages.Controls.Add(Me.tabBand)
        Me.tabPropertyPages.Controls.Add(Me.tabLegend)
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
        Me.lblTitle5.Text = "Please visit Northwind Gauge web site:"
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
        Me.lblTitle0.Size = New System.Drawing.Size(171, 14)
        Me.lblTitle0.TabIndex = 6
        Me.lblTitle0.Text = "SELVENO Indicator .NET Component 3.0"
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
        Me.tabBackground.Controls.Add(Me.Label1)
        Me.tabBackground.Controls.Add(Me.GroupBox7)
        Me.tabBackground.Controls.Add(Me.cmbGraphicSmooth)
        Me.tabBackground.Controls.Add(Me.Label34)
        Me.tabBackground.Controls.Add(Me.Frame1)
        Me.tabBackground.Location = New System.Drawing.Point(4, 21)
        Me.tabBackground.Name = "tabBackground"
        Me.tabBackground.Size = New System.Drawing.Size(410, 285)
        Me.tabBackground.TabIndex = 2
        Me.tabBackground.Text = "Background"
        '
        'cmbEffect
        '
        Me.cmbEffect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEffect.Items.AddRange(New Object() {"0-None", "1-Glass"})
        Me.cmbEffect.Location = New System.Drawing.Point(287, 245)
        Me.cmbEffect.Name = "cmbEffect"
        Me.cmbEffect.Size = New System.Drawing.Size(78, 22)
        Me.cmbEffect.TabIndex = 163
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(244, 247)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(39, 14)
        Me.Label1.TabIndex = 165
        Me.Label1.Text = "Effect:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmbBackGradientMode)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.cmdBackPicture)
        Me.GroupBox7.Controls.Add(Me.cmdBackFillEndColor)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.cmdBackFillStartColor)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Location = New System.Drawing.Point(49, 15)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(316, 70)
        Me.GroupBox7.TabIndex = 160
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Background:"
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(170, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(51, 14)
        Me.Label2.TabIndex = 149
        Me.Label2.Text = "Gradient:"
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 14)
        Me.Label3.TabIndex = 146
        Me.Label3.Text = "FillEndColor:"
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(70, 14)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "FillStartColor:"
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
        Me.cmbGraphicSmooth.TabIndex = 162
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
        Me.Label34.TabIndex = 164
        Me.Label34.Text = "GraphicSmooth:"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.cmbBorderMode)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.cmbBorderShape)
        Me.Frame1.Controls.Add(Me.Label6)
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
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label175)
        Me.Frame1.Controls.Add(Me.Label176)
        Me.Frame1.Controls.Add(Me.Label177)
        Me.Frame1.Controls.Add(Me.Label178)
        Me.Frame1.Controls.Add(Me.Label179)
        Me.Frame1.Controls.Add(Me.Label180)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(49, 89)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(316, 150)
        Me.Frame1.TabIndex = 161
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(151, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(36, 14)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "Mode:"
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(151, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(41, 14)
        Me.Label6.TabIndex = 153
        Me.Label6.Text = "Shape:"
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(68, 14)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "BorderColor:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(84, 14)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "BorderShadow:"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.SystemColors.Control
        Me.Label175.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label175.Location = New System.Drawing.Point(8, 78)
        Me.Label175.Name = "Label175"
        Me.Label175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label175.Size = New System.Drawing.Size(66, 14)
        Me.Label175.TabIndex = 18
        Me.Label175.Text = "BorderLight:"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.SystemColors.Control
        Me.Label176.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label176.Location = New System.Drawing.Point(8, 54)
        Me.Label176.Name = "Label176"
        Me.Label176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label176.Size = New System.Drawing.Size(70, 14)
        Me.Label176.TabIndex = 17
        Me.Label176.Text = "BorderWidth:"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.SystemColors.Control
        Me.Label177.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label177.Location = New System.Drawing.Point(8, 16)
        Me.Label177.Name = "Label177"
        Me.Label177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label177.Size = New System.Drawing.Size(74, 14)
        Me.Label177.TabIndex = 15
        Me.Label177.Text = "OutLineWidth:"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.SystemColors.Control
        Me.Label178.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label178.Location = New System.Drawing.Point(8, 35)
        Me.Label178.Name = "Label178"
        Me.Label178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label178.Size = New System.Drawing.Size(65, 14)
        Me.Label178.TabIndex = 14
        Me.Label178.Text = "InLineWidth:"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.SystemColors.Control
        Me.Label179.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label179.Location = New System.Drawing.Point(151, 42)
        Me.Label179.Name = "Label179"
        Me.Label179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label179.Size = New System.Drawing.Size(62, 14)
        Me.Label179.TabIndex = 11
        Me.Label179.Text = "InLineStyle:"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.SystemColors.Control
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label180.Location = New System.Drawing.Point(151, 17)
        Me.Label180.Name = "Label180"
        Me.Label180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label180.Size = New System.Drawing.Size(71, 14)
        Me.Label180.TabIndex = 10
        Me.Label180.Text = "OutLineStyle:"
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.chkSlider)
        Me.tabGeneral.Controls.Add(Me.grpGrid)
        Me.tabGeneral.Controls.Add(Me.grpArea)
        Me.tabGeneral.Controls.Add(Me.cmbDirection)
        Me.tabGeneral.Controls.Add(Me.Label10)
        Me.tabGeneral.Controls.Add(Me.cmbOrientation)
        Me.tabGeneral.Controls.Add(Me.Label11)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 21)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(410, 285)
        Me.tabGeneral.TabIndex = 1
        Me.tabGeneral.Text = "General"
        '
        'chkSlider
        '
        Me.chkSlider.Location = New System.Drawing.Point(247, 160)
        Me.chkSlider.Name = "chkSlider"
        Me.chkSlider.Size = New System.Drawing.Size(60, 16)
        Me.chkSlider.TabIndex = 4
        Me.chkSlider.Text = "Slider"
        '
        'grpGrid
        '
        Me.grpGrid.Controls.Add(Me.Label56)
        Me.grpGrid.Controls.Add(Me.cmdGridColor)
        Me.grpGrid.Controls.Add(Me.cmbGridStyle)
        Me.grpGrid.Controls.Add(Me.Label57)
        Me.grpGrid.Location = New System.Drawing.Point(247, 77)
        Me.grpGrid.Name = "grpGrid"
        Me.grpGrid.Size = New System.Drawing.Size(136, 75)
        Me.grpGrid.TabIndex = 3
        Me.grpGrid.TabStop = False
        Me.grpGrid.Text = "Grid:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(9, 45)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(35, 14)
        Me.Label56.TabIndex = 44
        Me.Label56.Text = "Color:"
        '
        'cmdGridColor
        '
        Me.cmdGridColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGridColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGridColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGridColor.Location = New System.Drawing.Point(47, 41)
        Me.cmdGridColor.Name = "cmdGridColor"
        Me.cmdGridColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGridColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdGridColor.TabIndex = 1
        Me.cmdGridColor.UseVisualStyleBackColor = False
        '
        'cmbGridStyle
        '
        Me.cmbGridStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGridStyle.Items.AddRange(New Object() {"0-None", "1-Solid", "2-Dot", "3-DashDotDot", "4-DashDot", "5-Dash"})
        Me.cmbGridStyle.Location = New System.Drawing.Point(47, 14)
        Me.cmbGridStyle.Name = "cmbGridStyle"
        Me.cmbGridStyle.Size = New System.Drawing.Size(81, 22)
        Me.cmbGridStyle.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(8, 17)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(34, 14)
        Me.Label57.TabIndex = 35
        Me.Label57.Text = "Style:"
        '
        'grpArea
        '
        Me.grpArea.Controls.Add(Me.cmbAreaBackGradientMode)
        Me.grpArea.Controls.Add(Me.Label46)
        Me.grpArea.Controls.Add(Me.cmdAreaBackFillEndColor)
        Me.grpArea.Controls.Add(Me.Label50)
        Me.grpArea.Controls.Add(Me.cmdAreaBackFillStartColor)
        Me.grpArea.Controls.Add(Me.Label51)
        Me.grpArea.Controls.Add(Me.chkAreaBorder)
        Me.grpArea.Controls.Add(Me.cmdAreaBackPicture)
        Me.grpArea.Controls.Add(Me.Label17)
        Me.grpArea.Controls.Add(Me.vscAreaHeight)
        Me.grpArea.Controls.Add(Me.Label16)
        Me.grpArea.Controls.Add(Me.vscAreaWidth)
        Me.grpArea.Controls.Add(Me.Label15)
        Me.grpArea.Controls.Add(Me.vscAreaTop)
        Me.grpArea.Controls.Add(Me.Label14)
        Me.grpArea.Controls.Add(Me.vscAreaLeft)
        Me.grpArea.Location = New System.Drawing.Point(28, 77)
        Me.grpArea.Name = "grpArea"
        Me.grpArea.Size = New System.Drawing.Size(210, 180)
        Me.grpArea.TabIndex = 2
        Me.grpArea.TabStop = False
        Me.grpArea.Text = "Area:"
        '
        'cmbAreaBackGradientMode
        '
        Me.cmbAreaBackGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAreaBackGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
	
End Class
End Namespace
