Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Me.Label129 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbBackGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.cmdBackPicture = New System.Windows.Forms.Button()
        Me.cmdBackFillEndColor = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.cmdBackFillStartColor = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.cmbGraphicSmooth = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.cmbBorderMode = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.cmbBorderShape = New System.Windows.Forms.ComboBox()
        Me.Label92 = New System.Windows.Forms.Label()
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tabGeneral = New System.Windows.Forms.TabPage()
        Me.chkMouseControl = New System.Windows.Forms.CheckBox()
        Me.vscStartAngle = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.vscGridHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.vscGridWidth = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtMax = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtMin = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cmbPercentMode = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmbDisplayMode = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbPercentStyle = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbDirection = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbOrientation = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tabFrame = New System.Windows.Forms.TabPage()
        Me.chkFramePictureTransparent = New System.Windows.Forms.CheckBox()
        Me.cmdFramePictureTransColor = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cmdFramePicture = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.vscFrameFillEndColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.vscFrameFillStartColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmbFrameGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.cmdFrameFillEndColor = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cmdFrameFillStartColor = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.vscFrameBorderColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmdFrameBorderColor = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.vscFrameBorderWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmbFrameShape = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.vscFrameWidth = New System.Windows.Forms.NumericUpDown()
        Me.vscFrameLeft = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.vscFrameTop = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.vscFrameHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tabPortion = New System.Windows.Forms.TabPage()
        Me.tabPortionPage = New System.Windows.Forms.TabControl()
        Me.pagPortionAppearance = New System.Windows.Forms.TabPage()
        Me.chkPortionPictureTransparent = New System.Windows.Forms.CheckBox()
        Me.cmdPortionPictureTransColor = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmdPortionPicture = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.vscPortionFillEndColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.vscPortionFillStartColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmbPortionGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cmdPortionFillEndColor = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.cmdPortionFillStartColor = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.pagPortionDigital = New System.Windows.Forms.TabPage()
        Me.grpVarDigital = New System.Windows.Forms.GroupBox()
        Me.txtPortionTag = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cmbDigitalTextStyle = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmdDigitalBackColor = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtDigitalFormat = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.vscDigitalPosition = New System.Windows.Forms.NumericUpDown()
        Me.cmbDigitalMode = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.vscPortionDigitalY = New System.Windows.Forms.NumericUpDown()
        Me.cmdPortionDigitalColor = New System.Windows.Forms.Button()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.vscPortionDigitalX = New System.Windows.Forms.NumericUpDown()
        Me.cmdPortionDigitalFont = New System.Windows.Forms.Button()
        Me.cmbDigitalStyle = New System.Windows.Forms.ComboBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtPortionValue = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lstPortionCollection = New System.Windows.Forms.ListBox()
        Me.cmdPortionRemove = New System.Windows.Forms.Button()
        Me.cmdPortionAdd = New System.Windows.Forms.Button()
        Me.tabLegend = New System.Windows.Forms.TabPage()
        Me.lstLegendCollection = New System.Windows.Forms.ListBox()
        Me.tabLegendPage = New System.Windows.Forms.TabControl()
        Me.pagLegendGeneral = New System.Windows.Forms.TabPage()
        Me.grpLegendText = New System.Windows.Forms.GroupBox()
        Me.cmdLegendTextColor = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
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
        Me.Label117 = New System.Windows.Forms.Label()
        Me.pagLegendAppearance = New System.Windows.Forms.TabPage()
        Me.chkLegendPictureTransparent = New System.Windows.Forms.CheckBox()
        Me.cmdLegendPictureTransColor = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.cmdLegendPicture = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.vscLegendFillEndColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.vscLegendFillStartColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.vscLegendShadowWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmbLegendGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.cmdLegendFillEndColor = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.cmdLegendFillStartColor = New System.Windows.Forms.Button()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.vscLegendBorderColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmdLegendBorderColor = New System.Windows.Forms.Button()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.vscLegendBorderWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmdLegendAdd = New System.Windows.Forms.Button()
        Me.cmdLegendRemove = New System.Windows.Forms.Button()
        Me.tabCaption = New System.Windows.Forms.TabPage()
        Me.tabCaptionPage = New System.Windows.Forms.TabControl()
        Me.pagCaptionGeneral = New System.Windows.Forms.TabPage()
        Me.cmbCaptionAlignMode = New System.Windows.Forms.ComboBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.vscCaptionAngle = New System.Windows.Forms.NumericUpDown()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.vscCaptionHeight = New System.Windows.Forms.NumericUpDown()
        Me.vscCaptionWidth = New System.Windows.Forms.NumericUpDown()
        Me.vscCaptionY = New System.Windows.Forms.NumericUpDown()
        Me.grpCaptionFont = New System.Windows.Forms.GroupBox()
        Me.lblCaptionFontExample = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmdCaptionFont = New System.Windows.Forms.Button()
        Me.txtCaptionText = New System.Windows.Forms.TextBox()
        Me.vscCaptionX = New System.Windows.Forms.NumericUpDown()
        Me.pagCaptionAppearance = New System.Windows.Forms.TabPage()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.vscCaptionColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.vscCaptionBackFillEndColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.vscCaptionBackFillStartColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.vscCaptionBackShadowWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmbCaptionBackGradientMode = New System.Windows.Forms.ComboBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.cmdCaptionBackFillEndColor = New System.Windows.Forms.Button()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.cmdCaptionBackFillStartColor = New System.Windows.Forms.Button()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.vscCaptionShadowWidth = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.vscCaptionBorderColorAlpha = New System.Windows.Forms.NumericUpDown()
        Me.cmdCaptionBorderColor = New System.Windows.Forms.Button()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.vscCaptionBorderWidth = New System.Windows.Forms.NumericUpDown()
        Me.cmbCaptionStyle = New System.Windows.Forms.ComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.cmdCaptionColor = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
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
        Me.GroupBox6.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeneral.SuspendLayout()
        CType(Me.vscStartAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscGridHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscGridWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFrame.SuspendLayout()
        CType(Me.vscFrameFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscFrameFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.vscFrameBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscFrameBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscFrameWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscFrameLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscFrameTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscFrameHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPortion.SuspendLayout()
        Me.tabPortionPage.SuspendLayout()
        Me.pagPortionAppearance.SuspendLayout()
        CType(Me.vscPortionFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPortionFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagPortionDigital.SuspendLayout()
        Me.grpVarDigital.SuspendLayout()
        CType(Me.vscDigitalPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPortionDigitalY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPortionDigitalX, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tabPropertyPages.Controls.Add(Me.tabFrame)
        Me.tabPropertyPages.Controls.Add(Me.tabPortion)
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
        Me.lblTitle5.Text = "Please visit Brightline Gauges web site:"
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
        Me.lblTitle0.Size = New System.Drawing.Size(167, 14)
        Me.lblTitle0.TabIndex = 6
        Me.lblTitle0.Text = "SELVENO Percent .NET Component 3.0"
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
        Me.cmbEffect.TabIndex = 157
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
        Me.Label129.TabIndex = 159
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
        Me.GroupBox6.TabIndex = 154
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
        Me.cmbGraphicSmooth.TabIndex = 156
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
        Me.Label34.TabIndex = 158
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
        Me.Frame1.TabIndex = 155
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
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.chkMouseControl)
        Me.tabGeneral.Controls.Add(Me.vscStartAngle)
        Me.tabGeneral.Controls.Add(Me.Label46)
        Me.tabGeneral.Controls.Add(Me.vscGridHeight)
        Me.tabGeneral.Controls.Add(Me.Label39)
        Me.tabGeneral.Controls.Add(Me.vscGridWidth)
        Me.tabGeneral.Controls.Add(Me.Label35)
        Me.tabGeneral.Controls.Add(Me.txtMax)
        Me.tabGeneral.Controls.Add(Me.Label26)
        Me.tabGeneral.Controls.Add(Me.txtMin)
        Me.tabGeneral.Controls.Add(Me.Label27)
        Me.tabGeneral.Controls.Add(Me.cmbPercentMode)
        Me.tabGeneral.Controls.Add(Me.Label25)
        Me.tabGeneral.Controls.Add(Me.cmbDisplayMode)
        Me.tabGeneral.Controls.Add(Me.Label24)
        Me.tabGeneral.Controls.Add(Me.cmbPercentStyle)
        Me.tabGeneral.Controls.Add(Me.Label13)
        Me.tabGeneral.Controls.Add(Me.cmbDirection)
        Me.tabGeneral.Controls.Add(Me.Label10)
        Me.tabGeneral.Controls.Add(Me.cmbOrientation)
        Me.tabGeneral.Controls.Add(Me.Label11)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 21)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(410, 285)
        Me.tabGeneral.TabIndex = 1
        Me.tabGeneral.Text = "General"
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'chkMouseControl
        '
        Me.chkMouseControl.Location = New System.Drawing.Point(33, 157)
        Me.chkMouseControl.Name = "chkMouseControl"
        Me.chkMouseControl.Size = New System.Drawing.Size(94, 24)
        Me.chkMouseControl.TabIndex = 10
        Me.chkMouseControl.Text = "MouseControl"
        '
        'vscStartAngle
        '
        Me.vscStartAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscStartAngle.Location = New System.Drawing.Point(282, 131)
        Me.vscStartAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscStartAngle.Name = "vscStartAngle"
        Me.vscStartAngle.Size = New System.Drawing.Size(44, 20)
        Me.vscStartAngle.TabIndex = 9
        Me.vscStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(218, 133)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(61, 14)
        Me.Label46.TabIndex = 78
        Me.Label46.Text = "StartAngle:"
        '
        'vscGridHeight
        '
        Me.vscGridHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscGridHeight.Location = New System.Drawing.Point(282, 105)
        Me.vscGridHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscGridHeight.Name = "vscGridHeight"
        Me.vscGridHeight.Size = New System.Drawing.Size(44, 20)
        Me.vscGridHeight.TabIndex = 8
        Me.vscGridHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscGridHeight.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(218, 107)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(60, 14)
        Me.Label39.TabIndex = 76
        Me.Label39.Text = "GridHeight:"
        '
        'vscGridWidth
        '
        Me.vscGridWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscGridWidth.Location = New System.Drawing.Point(282, 79)
        Me.vscGridWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscGridWidth.Name = "vscGridWidth"
        Me.vscGridWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscGridWidth.TabIndex = 7
        Me.vscGridWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscGridWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(218, 81)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(57, 14)
        Me.Label35.TabIndex = 74
        Me.Label35.Text = "GridWidth:"
        '
        'txtMax
        '
        Me.txtMax.Location = New System.Drawing.Point(282, 53)
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(43, 20)
        Me.txtMax.TabIndex = 6
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(218, 55)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(30, 14)
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "Max:"
        '
        'txtMin
        '
        Me.txtMin.Location = New System.Drawing.Point(282, 27)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(43, 20)
        Me.txtMin.TabIndex = 5
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(218, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(26, 14)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "Min:"
        '
        'cmbPercentMode
        '
        Me.cmbPercentMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPercentMode.Items.AddRange(New Object() {"0-Percent", "1-Ratio"})
        Me.cmbPercentMode.Location = New System.Drawing.Point(108, 131)
        Me.cmbPercentMode.Name = "cmbPercentMode"
        Me.cmbPercentMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbPercentMode.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(30, 133)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(73, 14)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "PercentMode:"
        '
        'cmbDisplayMode
        '
        Me.cmbDisplayMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDisplayMode.Items.AddRange(New Object() {"0-Linear", "1-Radial"})
        Me.cmbDisplayMode.Location = New System.Drawing.Point(108, 105)
        Me.cmbDisplayMode.Name = "cmbDisplayMode"
        Me.cmbDisplayMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbDisplayMode.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(30, 107)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(71, 14)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "DisplayMode:"
        '
        'cmbPercentStyle
        '
        Me.cmbPercentStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPercentStyle.Items.AddRange(New Object() {"0-Pies", "1-Bar", "2-Grid"})
        Me.cmbPercentStyle.Location = New System.Drawing.Point(108, 27)
        Me.cmbPercentStyle.Name = "cmbPercentStyle"
        Me.cmbPercentStyle.Size = New System.Drawing.Size(81, 22)
        Me.cmbPercentStyle.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(30, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(71, 14)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "PercentStyle:"
        '
        'cmbDirection
        '
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.Items.AddRange(New Object() {"0-Forward", "1-Backward"})
        Me.cmbDirection.Location = New System.Drawing.Point(108, 79)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.Size = New System.Drawing.Size(81, 22)
        Me.cmbDirection.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(30, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(52, 14)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Direction:"
        '
        'cmbOrientation
        '
        Me.cmbOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrientation.Items.AddRange(New Object() {"0-Horizontal", "1-Vertical"})
        Me.cmbOrientation.Location = New System.Drawing.Point(108, 53)
        Me.cmbOrientation.Name = "cmbOrientation"
        Me.cmbOrientation.Size = New System.Drawing.Size(81, 22)
        Me.cmbOrientation.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(30, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(62, 14)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Orientation:"
        '
        'tabFrame
        '
        Me.tabFrame.Controls.Add(Me.chkFramePictureTransparent)
        Me.tabFrame.Controls.Add(Me.cmdFramePictureTransColor)
        Me.tabFrame.Controls.Add(Me.Label47)
        Me.tabFrame.Controls.Add(Me.cmdFramePicture)
        Me.tabFrame.Controls.Add(Me.Label48)
        Me.tabFrame.Controls.Add(Me.vscFrameFillEndColorAlpha)
        Me.tabFrame.Controls.Add(Me.Label49)
        Me.tabFrame.Controls.Add(Me.vscFrameFillStartColorAlpha)
        Me.tabFrame.Controls.Add(Me.cmbFrameGradientMode)
        Me.tabFrame.Controls.Add(Me.Label50)
        Me.tabFrame.Controls.Add(Me.cmdFrameFillEndColor)
        Me.tabFrame.Controls.Add(Me.Label51)
        Me.tabFrame.Controls.Add(Me.cmdFrameFillStartColor)
        Me.tabFrame.Controls.Add(Me.Label52)
        Me.tabFrame.Controls.Add(Me.GroupBox1)
        Me.tabFrame.Controls.Add(Me.cmbFrameShape)
        Me.tabFrame.Controls.Add(Me.Label12)
        Me.tabFrame.Controls.Add(Me.vscFrameWidth)
        Me.tabFrame.Controls.Add(Me.vscFrameLeft)
        Me.tabFrame.Controls.Add(Me.Label14)
        Me.tabFrame.Controls.Add(Me.vscFrameTop)
        Me.tabFrame.Controls.Add(Me.Label17)
        Me.tabFrame.Controls.Add(Me.Label15)
        Me.tabFrame.Controls.Add(Me.vscFrameHeight)
        Me.tabFrame.Controls.Add(Me.Label16)
        Me.tabFrame.Location = New System.Drawing.Point(4, 21)
        Me.tabFrame.Name = "tabFrame"
        Me.tabFrame.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFrame.Size = New System.Drawing.Size(410, 285)
        Me.tabFrame.TabIndex = 9
        Me.tabFrame.Text = "Frame"
        Me.tabFrame.UseVisualStyleBackColor = True
        '
        'chkFramePictureTransparent
        '
        Me.chkFramePictureTransparent.AutoSize = True
        Me.chkFramePictureTransparent.Location = New System.Drawing.Point(247, 113)
        Me.chkFramePictureTransparent.Name = "chkFramePictureTransparent"
        Me.chkFramePictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkFramePictureTransparent.TabIndex = 11
        Me.chkFramePictureTransparent.Text = "Transparent"
        Me.chkFramePictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdFramePictureTransColor
        '
        Me.cmdFramePictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFramePictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFramePictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFramePictureTransColor.Location = New System.Drawing.Point(365, 111)
        Me.cmdFramePictureTransColor.Name = "cmdFramePictureTransColor"
        Me.cmdFramePictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFramePictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdFramePictureTransColor.TabIndex = 12
        Me.cmdFramePictureTransColor.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(331, 115)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(35, 14)
        Me.Label47.TabIndex = 212
        Me.Label47.Text = "Color:"
        '
        'cmdFramePicture
        '
        Me.cmdFramePicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFramePicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFramePicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFramePicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFramePicture.Location = New System.Drawing.Point(159, 108)
        Me.cmdFramePicture.Name = "cmdFramePicture"
        Me.cmdFramePicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFramePicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdFramePicture.TabIndex = 10
        Me.cmdFramePicture.Text = "Picture"
        Me.cmdFramePicture.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(261, 57)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(38, 14)
        Me.Label48.TabIndex = 211
        Me.Label48.Text = "Alpha:"
        '
        'vscFrameFillEndColorAlpha
        '
        Me.vscFrameFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscFrameFillEndColorAlpha.Location = New System.Drawing.Point(301, 55)
        Me.vscFrameFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscFrameFillEndColorAlpha.Name = "vscFrameFillEndColorAlpha"
        Me.vscFrameFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscFrameFillEndColorAlpha.TabIndex = 8
        Me.vscFrameFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(261, 30)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(38, 14)
        Me.Label49.TabIndex = 210
        Me.Label49.Text = "Alpha:"
        '
        'vscFrameFillStartColorAlpha
        '
        Me.vscFrameFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscFrameFillStartColorAlpha.Location = New System.Drawing.Point(301, 28)
        Me.vscFrameFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscFrameFillStartColorAlpha.Name = "vscFrameFillStartColorAlpha"
        Me.vscFrameFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscFrameFillStartColorAlpha.TabIndex = 6
        Me.vscFrameFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbFrameGradientMode
        '
        Me.cmbFrameGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFrameGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbFrameGradientMode.Location = New System.Drawing.Point(224, 81)
        Me.cmbFrameGradientMode.Name = "cmbFrameGradientMode"
        Me.cmbFrameGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbFrameGradientMode.TabIndex = 9
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(156, 83)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(51, 14)
        Me.Label50.TabIndex = 209
        Me.Label50.Text = "Gradient:"
        '
        'cmdFrameFillEndColor
        '
        Me.cmdFrameFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFrameFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFrameFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFrameFillEndColor.Location = New System.Drawing.Point(224, 54)
        Me.cmdFrameFillEndColor.Name = "cmdFrameFillEndColor"
        Me.cmdFrameFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFrameFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdFrameFillEndColor.TabIndex = 7
        Me.cmdFrameFillEndColor.UseVisualStyleBackColor = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(156, 57)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(65, 14)
        Me.Label51.TabIndex = 208
        Me.Label51.Text = "FillEndColor:"
        '
        'cmdFrameFillStartColor
        '
        Me.cmdFrameFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFrameFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFrameFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFrameFillStartColor.Location = New System.Drawing.Point(224, 27)
        Me.cmdFrameFillStartColor.Name = "cmdFrameFillStartColor"
        Me.cmdFrameFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFrameFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdFrameFillStartColor.TabIndex = 5
        Me.cmdFrameFillStartColor.UseVisualStyleBackColor = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(156, 30)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(70, 14)
        Me.Label52.TabIndex = 207
        Me.Label52.Text = "FillStartColor:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.vscFrameBorderColorAlpha)
        Me.GroupBox1.Controls.Add(Me.cmdFrameBorderColor)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.vscFrameBorderWidth)
        Me.GroupBox1.Location = New System.Drawing.Point(159, 135)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Border:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(85, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(38, 14)
        Me.Label53.TabIndex = 161
        Me.Label53.Text = "Alpha:"
        '
        'vscFrameBorderColorAlpha
        '
        Me.vscFrameBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscFrameBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscFrameBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscFrameBorderColorAlpha.Name = "vscFrameBorderColorAlpha"
        Me.vscFrameBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscFrameBorderColorAlpha.TabIndex = 1
        Me.vscFrameBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdFrameBorderColor
        '
        Me.cmdFrameBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFrameBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFrameBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFrameBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdFrameBorderColor.Name = "cmdFrameBorderColor"
        Me.cmdFrameBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFrameBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdFrameBorderColor.TabIndex = 0
        Me.cmdFrameBorderColor.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(7, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(35, 14)
        Me.Label54.TabIndex = 132
        Me.Label54.Text = "Color:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(7, 42)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(37, 14)
        Me.Label55.TabIndex = 130
        Me.Label55.Text = "Width:"
        '
        'vscFrameBorderWidth
        '
        Me.vscFrameBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscFrameBorderWidth.Location = New System.Drawing.Point(44, 40)
        Me.vscFrameBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscFrameBorderWidth.Name = "vscFrameBorderWidth"
        Me.vscFrameBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscFrameBorderWidth.TabIndex = 2
        Me.vscFrameBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscFrameBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbFrameShape
        '
        Me.cmbFrameShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFrameShape.Items.AddRange(New Object() {"0-Rectangle", "1-Ellipse", "2-RoundRectangle", "3-Tank", "4-Funnel", "5-Thermometer"})
        Me.cmbFrameShape.Location = New System.Drawing.Point(68, 140)
        Me.cmbFrameShape.Name = "cmbFrameShape"
        Me.cmbFrameShape.Size = New System.Drawing.Size(81, 22)
        Me.cmbFrameShape.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(26, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(41, 14)
        Me.Label12.TabIndex = 47
        Me.Label12.Text = "Shape:"
        '
        'vscFrameWidth
        '
        Me.vscFrameWidth.DecimalPlaces = 2
        Me.vscFrameWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscFrameWidth.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscFrameWidth.Location = New System.Drawing.Point(68, 84)
        Me.vscFrameWidth.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscFrameWidth.Name = "vscFrameWidth"
        Me.vscFrameWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscFrameWidth.TabIndex = 2
        Me.vscFrameWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscFrameWidth.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscFrameLeft
        '
        Me.vscFrameLeft.DecimalPlaces = 2
        Me.vscFrameLeft.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscFrameLeft.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscFrameLeft.Location = New System.Drawing.Point(68, 28)
        Me.vscFrameLeft.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscFrameLeft.Name = "vscFrameLeft"
        Me.vscFrameLeft.Size = New System.Drawing.Size(44, 20)
        Me.vscFrameLeft.TabIndex = 0
        Me.vscFrameLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscFrameLeft.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(26, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(29, 14)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Left:"
        '
        'vscFrameTop
        '
        Me.vscFrameTop.DecimalPlaces = 2
        Me.vscFrameTop.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscFrameTop.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscFrameTop.Location = New System.Drawing.Point(68, 56)
        Me.vscFrameTop.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscFrameTop.Name = "vscFrameTop"
        Me.vscFrameTop.Size = New System.Drawing.Size(44, 20)
        Me.vscFrameTop.TabIndex = 1
        Me.vscFrameTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscFrameTop.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(26, 114)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(40, 14)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Height:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(25, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(28, 14)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Top:"
        '
        'vscFrameHeight
        '
        Me.vscFrameHeight.DecimalPlaces = 2
        Me.vscFrameHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscFrameHeight.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscFrameHeight.Location = New System.Drawing.Point(68, 112)
        Me.vscFrameHeight.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscFrameHeight.Name = "vscFrameHeight"
        Me.vscFrameHeight.Size = New System.Drawing.Size(44, 20)
        Me.vscFrameHeight.TabIndex = 3
        Me.vscFrameHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscFrameHeight.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(26, 86)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(37, 14)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Width:"
        '
        'tabPortion
        '
        Me.tabPortion.Controls.Add(Me.tabPortionPage)
        Me.tabPortion.Controls.Add(Me.lstPortionCollection)
        Me.tabPortion.Controls.Add(Me.cmdPortionRemove)
        Me.tabPortion.Controls.Add(Me.cmdPortionAdd)
        Me.tabPortion.Location = New System.Drawing.Point(4, 21)
        Me.tabPortion.Name = "tabPortion"
        Me.tabPortion.Size = New System.Drawing.Size(410, 285)
        Me.tabPortion.TabIndex = 5
        Me.tabPortion.Text = "Portion"
        Me.tabPortion.UseVisualStyleBackColor = True
        '
        'tabPortionPage
        '
        Me.tabPortionPage.Controls.Add(Me.pagPortionAppearance)
        Me.tabPortionPage.Controls.Add(Me.pagPortionDigital)
        Me.tabPortionPage.Location = New System.Drawing.Point(147, 6)
        Me.tabPortionPage.Name = "tabPortionPage"
        Me.tabPortionPage.SelectedIndex = 0
        Me.tabPortionPage.Size = New System.Drawing.Size(263, 270)
        Me.tabPortionPage.TabIndex = 123
        '
        'pagPortionAppearance
        '
        Me.pagPortionAppearance.Controls.Add(Me.chkPortionPictureTransparent)
        Me.pagPortionAppearance.Controls.Add(Me.cmdPortionPictureTransColor)
        Me.pagPortionAppearance.Controls.Add(Me.Label18)
        Me.pagPortionAppearance.Controls.Add(Me.cmdPortionPicture)
        Me.pagPortionAppearance.Controls.Add(Me.Label41)
        Me.pagPortionAppearance.Controls.Add(Me.vscPortionFillEndColorAlpha)
        Me.pagPortionAppearance.Controls.Add(Me.Label42)
        Me.pagPortionAppearance.Controls.Add(Me.vscPortionFillStartColorAlpha)
        Me.pagPortionAppearance.Controls.Add(Me.cmbPortionGradientMode)
        Me.pagPortionAppearance.Controls.Add(Me.Label43)
        Me.pagPortionAppearance.Controls.Add(Me.cmdPortionFillEndColor)
        Me.pagPortionAppearance.Controls.Add(Me.Label44)
        Me.pagPortionAppearance.Controls.Add(Me.cmdPortionFillStartColor)
        Me.pagPortionAppearance.Controls.Add(Me.Label45)
        Me.pagPortionAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagPortionAppearance.Name = "pagPortionAppearance"
        Me.pagPortionAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagPortionAppearance.Size = New System.Drawing.Size(255, 243)
        Me.pagPortionAppearance.TabIndex = 0
        Me.pagPortionAppearance.Text = "Appearance"
        Me.pagPortionAppearance.UseVisualStyleBackColor = True
        '
        'chkPortionPictureTransparent
        '
        Me.chkPortionPictureTransparent.AutoSize = True
        Me.chkPortionPictureTransparent.Location = New System.Drawing.Point(98, 101)
        Me.chkPortionPictureTransparent.Name = "chkPortionPictureTransparent"
        Me.chkPortionPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkPortionPictureTransparent.TabIndex = 6
        Me.chkPortionPictureTransparent.Text = "Transparent"
        Me.chkPortionPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdPortionPictureTransColor
        '
        Me.cmdPortionPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPortionPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPortionPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPortionPictureTransColor.Location = New System.Drawing.Point(216, 99)
        Me.cmdPortionPictureTransColor.Name = "cmdPortionPictureTransColor"
        Me.cmdPortionPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPortionPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPortionPictureTransColor.TabIndex = 7
        Me.cmdPortionPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(182, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(35, 14)
        Me.Label18.TabIndex = 213
        Me.Label18.Text = "Color:"
        '
        'cmdPortionPicture
        '
        Me.cmdPortionPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPortionPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPortionPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPortionPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPortionPicture.Location = New System.Drawing.Point(12, 97)
        Me.cmdPortionPicture.Name = "cmdPortionPicture"
        Me.cmdPortionPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPortionPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdPortionPicture.TabIndex = 5
        Me.cmdPortionPicture.Text = "Picture"
        Me.cmdPortionPicture.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(114, 46)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(38, 14)
        Me.Label41.TabIndex = 210
        Me.Label41.Text = "Alpha:"
        '
        'vscPortionFillEndColorAlpha
        '
        Me.vscPortionFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPortionFillEndColorAlpha.Location = New System.Drawing.Point(154, 44)
        Me.vscPortionFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscPortionFillEndColorAlpha.Name = "vscPortionFillEndColorAlpha"
        Me.vscPortionFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscPortionFillEndColorAlpha.TabIndex = 3
        Me.vscPortionFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(114, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(38, 14)
        Me.Label42.TabIndex = 209
        Me.Label42.Text = "Alpha:"
        '
        'vscPortionFillStartColorAlpha
        '
        Me.vscPortionFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPortionFillStartColorAlpha.Location = New System.Drawing.Point(154, 17)
        Me.vscPortionFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscPortionFillStartColorAlpha.Name = "vscPortionFillStartColorAlpha"
        Me.vscPortionFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscPortionFillStartColorAlpha.TabIndex = 1
        Me.vscPortionFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbPortionGradientMode
        '
        Me.cmbPortionGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPortionGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbPortionGradientMode.Location = New System.Drawing.Point(77, 70)
        Me.cmbPortionGradientMode.Name = "cmbPortionGradientMode"
        Me.cmbPortionGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbPortionGradientMode.TabIndex = 4
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(9, 72)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(51, 14)
        Me.Label43.TabIndex = 208
        Me.Label43.Text = "Gradient:"
        '
        'cmdPortionFillEndColor
        '
        Me.cmdPortionFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPortionFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPortionFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPortionFillEndColor.Location = New System.Drawing.Point(77, 43)
        Me.cmdPortionFillEndColor.Name = "cmdPortionFillEndColor"
        Me.cmdPortionFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPortionFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPortionFillEndColor.TabIndex = 2
        Me.cmdPortionFillEndColor.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(9, 46)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(65, 14)
        Me.Label44.TabIndex = 207
        Me.Label44.Text = "FillEndColor:"
        '
        'cmdPortionFillStartColor
        '
        Me.cmdPortionFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPortionFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPortionFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPortionFillStartColor.Location = New System.Drawing.Point(77, 16)
        Me.cmdPortionFillStartColor.Name = "cmdPortionFillStartColor"
        Me.cmdPortionFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPortionFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPortionFillStartColor.TabIndex = 0
        Me.cmdPortionFillStartColor.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(9, 19)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(70, 14)
        Me.Label45.TabIndex = 206
        Me.Label45.Text = "FillStartColor:"
        '
        'pagPortionDigital
        '
        Me.pagPortionDigital.Controls.Add(Me.grpVarDigital)
        Me.pagPortionDigital.Controls.Add(Me.txtPortionValue)
        Me.pagPortionDigital.Controls.Add(Me.Label21)
        Me.pagPortionDigital.Location = New System.Drawing.Point(4, 23)
        Me.pagPortionDigital.Name = "pagPortionDigital"
        Me.pagPortionDigital.Padding = New System.Windows.Forms.Padding(3)
        Me.pagPortionDigital.Size = New System.Drawing.Size(255, 243)
        Me.pagPortionDigital.TabIndex = 1
        Me.pagPortionDigital.Text = "Digital"
        Me.pagPortionDigital.UseVisualStyleBackColor = True
        '
        'grpVarDigital
        '
        Me.grpVarDigital.Controls.Add(Me.txtPortionTag)
        Me.grpVarDigital.Controls.Add(Me.Label36)
        Me.grpVarDigital.Controls.Add(Me.cmbDigitalTextStyle)
        Me.grpVarDigital.Controls.Add(Me.Label28)
        Me.grpVarDigital.Controls.Add(Me.cmdDigitalBackColor)
        Me.grpVarDigital.Controls.Add(Me.Label23)
        Me.grpVarDigital.Controls.Add(Me.txtDigitalFormat)
        Me.grpVarDigital.Controls.Add(Me.Label22)
        Me.grpVarDigital.Controls.Add(Me.Label20)
        Me.grpVarDigital.Controls.Add(Me.vscDigitalPosition)
        Me.grpVarDigital.Controls.Add(Me.cmbDigitalMode)
        Me.grpVarDigital.Controls.Add(Me.Label19)
        Me.grpVarDigital.Controls.Add(Me.Label76)
        Me.grpVarDigital.Controls.Add(Me.vscPortionDigitalY)
        Me.grpVarDigital.Controls.Add(Me.cmdPortionDigitalColor)
        Me.grpVarDigital.Controls.Add(Me.Label75)
        Me.grpVarDigital.Controls.Add(Me.Label74)
        Me.grpVarDigital.Controls.Add(Me.vscPortionDigitalX)
        Me.grpVarDigital.Controls.Add(Me.cmdPortionDigitalFont)
        Me.grpVarDigital.Controls.Add(Me.cmbDigitalStyle)
        Me.grpVarDigital.Controls.Add(Me.Label72)
        Me.grpVarDigital.Location = New System.Drawing.Point(6, 9)
        Me.grpVarDigital.Name = "grpVarDigital"
        Me.grpVarDigital.Size = New System.Drawing.Size(226, 172)
        Me.grpVarDigital.TabIndex = 0
        Me.grpVarDigital.TabStop = False
        Me.grpVarDigital.Text = "Digital:"
        '
        'txtPortionTag
        '
        Me.txtPortionTag.Location = New System.Drawing.Point(143, 135)
        Me.txtPortionTag.Name = "txtPortionTag"
        Me.txtPortionTag.Size = New System.Drawing.Size(62, 20)
        Me.txtPortionTag.TabIndex = 10
        Me.txtPortionTag.Text = "Tag"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(142, 118)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(28, 14)
        Me.Label36.TabIndex = 130
        Me.Label36.Text = "Tag:"
        '
        'cmbDigitalTextStyle
        '
        Me.cmbDigitalTextStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDigitalTextStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised-1", "2-Raised-2", "3-Raised-3", "4-Lowed-1", "5-Lowed-2", "6-Lowed-3"})
        Me.cmbDigitalTextStyle.Location = New System.Drawing.Point(60, 66)
        Me.cmbDigitalTextStyle.Name = "cmbDigitalTextStyle"
        Me.cmbDigitalTextStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbDigitalTextStyle.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(8, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(55, 14)
        Me.Label28.TabIndex = 128
        Me.Label28.Text = "TextStyle:"
        '
        'cmdDigitalBackColor
        '
        Me.cmdDigitalBackColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDigitalBackColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDigitalBackColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDigitalBackColor.Location = New System.Drawing.Point(70, 142)
        Me.cmdDigitalBackColor.Name = "cmdDigitalBackColor"
        Me.cmdDigitalBackColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDigitalBackColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdDigitalBackColor.TabIndex = 5
        Me.cmdDigitalBackColor.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(10, 146)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(59, 14)
        Me.Label23.TabIndex = 126
        Me.Label23.Text = "BackColor:"
        '
        'txtDigitalFormat
        '
        Me.txtDigitalFormat.Location = New System.Drawing.Point(60, 116)
        Me.txtDigitalFormat.Name = "txtDigitalFormat"
        Me.txtDigitalFormat.Size = New System.Drawing.Size(44, 20)
        Me.txtDigitalFormat.TabIndex = 4
        Me.txtDigitalFormat.Text = "#0.0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(10, 118)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(43, 14)
        Me.Label22.TabIndex = 124
        Me.Label22.Text = "Format:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(10, 94)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(47, 14)
        Me.Label20.TabIndex = 71
        Me.Label20.Text = "Position:"
        '
        'vscDigitalPosition
        '
        Me.vscDigitalPosition.DecimalPlaces = 2
        Me.vscDigitalPosition.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitalPosition.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscDigitalPosition.Location = New System.Drawing.Point(60, 92)
        Me.vscDigitalPosition.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscDigitalPosition.Name = "vscDigitalPosition"
        Me.vscDigitalPosition.Size = New System.Drawing.Size(44, 20)
        Me.vscDigitalPosition.TabIndex = 3
        Me.vscDigitalPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscDigitalPosition.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmbDigitalMode
        '
        Me.cmbDigitalMode.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDigitalMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDigitalMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDigitalMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDigitalMode.Items.AddRange(New Object() {"0-Percent", "1-Value"})
        Me.cmbDigitalMode.Location = New System.Drawing.Point(60, 40)
        Me.cmbDigitalMode.Name = "cmbDigitalMode"
        Me.cmbDigitalMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDigitalMode.Size = New System.Drawing.Size(70, 22)
        Me.cmbDigitalMode.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(36, 14)
        Me.Label19.TabIndex = 69
        Me.Label19.Text = "Mode:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(140, 40)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(18, 14)
        Me.Label76.TabIndex = 67
        Me.Label76.Text = "Y:"
        '
        'vscPortionDigitalY
        '
        Me.vscPortionDigitalY.DecimalPlaces = 2
        Me.vscPortionDigitalY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPortionDigitalY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPortionDigitalY.Location = New System.Drawing.Point(174, 38)
        Me.vscPortionDigitalY.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPortionDigitalY.Name = "vscPortionDigitalY"
        Me.vscPortionDigitalY.Size = New System.Drawing.Size(44, 20)
        Me.vscPortionDigitalY.TabIndex = 7
        Me.vscPortionDigitalY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPortionDigitalY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdPortionDigitalColor
        '
        Me.cmdPortionDigitalColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPortionDigitalColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPortionDigitalColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPortionDigitalColor.Location = New System.Drawing.Point(174, 62)
        Me.cmdPortionDigitalColor.Name = "cmdPortionDigitalColor"
        Me.cmdPortionDigitalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPortionDigitalColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPortionDigitalColor.TabIndex = 8
        Me.cmdPortionDigitalColor.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(140, 66)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(35, 14)
        Me.Label75.TabIndex = 65
        Me.Label75.Text = "Color:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(140, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(17, 14)
        Me.Label74.TabIndex = 58
        Me.Label74.Text = "X:"
        '
        'vscPortionDigitalX
        '
        Me.vscPortionDigitalX.DecimalPlaces = 2
        Me.vscPortionDigitalX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPortionDigitalX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPortionDigitalX.Location = New System.Drawing.Point(174, 14)
        Me.vscPortionDigitalX.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPortionDigitalX.Name = "vscPortionDigitalX"
        Me.vscPortionDigitalX.Size = New System.Drawing.Size(44, 20)
        Me.vscPortionDigitalX.TabIndex = 6
        Me.vscPortionDigitalX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPortionDigitalX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdPortionDigitalFont
        '
        Me.cmdPortionDigitalFont.Location = New System.Drawing.Point(143, 89)
        Me.cmdPortionDigitalFont.Name = "cmdPortionDigitalFont"
        Me.cmdPortionDigitalFont.Size = New System.Drawing.Size(57, 23)
        Me.cmdPortionDigitalFont.TabIndex = 9
        Me.cmdPortionDigitalFont.Text = "Font..."
        '
        'cmbDigitalStyle
        '
        Me.cmbDigitalStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDigitalStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDigitalStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDigitalStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDigitalStyle.Items.AddRange(New Object() {"0-None", "1-Fixed", "2-Floating"})
        Me.cmbDigitalStyle.Location = New System.Drawing.Point(60, 14)
        Me.cmbDigitalStyle.Name = "cmbDigitalStyle"
        Me.cmbDigitalStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDigitalStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbDigitalStyle.TabIndex = 0
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(8, 18)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(34, 14)
        Me.Label72.TabIndex = 53
        Me.Label72.Text = "Style:"
        '
        'txtPortionValue
        '
        Me.txtPortionValue.Location = New System.Drawing.Point(42, 187)
        Me.txtPortionValue.Name = "txtPortionValue"
        Me.txtPortionValue.Size = New System.Drawing.Size(44, 20)
        Me.txtPortionValue.TabIndex = 1
        Me.txtPortionValue.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(4, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(38, 14)
        Me.Label21.TabIndex = 122
        Me.Label21.Text = "Value:"
        '
        'lstPortionCollection
        '
        Me.lstPortionCollection.ItemHeight = 14
        Me.lstPortionCollection.Location = New System.Drawing.Point(6, 6)
        Me.lstPortionCollection.Name = "lstPortionCollection"
        Me.lstPortionCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstPortionCollection.TabIndex = 0
        '
        'cmdPortionRemove
        '
        Me.cmdPortionRemove.Location = New System.Drawing.Point(76, 254)
        Me.cmdPortionRemove.Name = "cmdPortionRemove"
        Me.cmdPortionRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdPortionRemove.TabIndex = 2
        Me.cmdPortionRemove.Text = "Remove"
        '
        'cmdPortionAdd
        '
        Me.cmdPortionAdd.Location = New System.Drawing.Point(6, 254)
        Me.cmdPortionAdd.Name = "cmdPortionAdd"
        Me.cmdPortionAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdPortionAdd.TabIndex = 1
        Me.cmdPortionAdd.Text = "Add"
        '
        'tabLegend
        '
        Me.tabLegend.Controls.Add(Me.lstLegendCollection)
        Me.tabLegend.Controls.Add(Me.tabLegendPage)
        Me.tabLegend.Controls.Add(Me.cmdLegendAdd)
        Me.tabLegend.Controls.Add(Me.cmdLegendRemove)
        Me.tabLegend.Location = New System.Drawing.Point(4, 21)
        Me.tabLegend.Name = "tabLegend"
        Me.tabLegend.Size = New System.Drawing.Size(410, 285)
        Me.tabLegend.TabIndex = 8
        Me.tabLegend.Text = "Legend"
        Me.tabLegend.UseVisualStyleBackColor = True
        '
        'lstLegendCollection
        '
        Me.lstLegendCollection.ItemHeight = 14
        Me.lstLegendCollection.Location = New System.Drawing.Point(2, 6)
        Me.lstLegendCollection.Name = "lstLegendCollection"
        Me.lstLegendCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstLegendCollection.TabIndex = 80
        '
        'tabLegendPage
        '
        Me.tabLegendPage.Controls.Add(Me.pagLegendGeneral)
        Me.tabLegendPage.Controls.Add(Me.pagLegendAppearance)
        Me.tabLegendPage.Location = New System.Drawing.Point(144, 6)
        Me.tabLegendPage.Name = "tabLegendPage"
        Me.tabLegendPage.SelectedIndex = 0
        Me.tabLegendPage.Size = New System.Drawing.Size(264, 270)
        Me.tabLegendPage.TabIndex = 94
        '
        'pagLegendGeneral
        '
        Me.pagLegendGeneral.Controls.Add(Me.grpLegendText)
        Me.pagLegendGeneral.Controls.Add(Me.vscLegendHeight)
        Me.pagLegendGeneral.Controls.Add(Me.Label120)
        Me.pagLegendGeneral.Controls.Add(Me.vscLegendX)
        Me.pagLegendGeneral.Controls.Add(Me.vscLegendWidth)
        Me.pagLegendGeneral.Controls.Add(Me.vscLegendY)
        Me.pagLegendGeneral.Controls.Add(Me.Label119)
        Me.pagLegendGeneral.Controls.Add(Me.Label118)
        Me.pagLegendGeneral.Controls.Add(Me.Label117)
        Me.pagLegendGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagLegendGeneral.Name = "pagLegendGeneral"
        Me.pagLegendGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagLegendGeneral.Size = New System.Drawing.Size(256, 243)
        Me.pagLegendGeneral.TabIndex = 0
        Me.pagLegendGeneral.Text = "General"
        Me.pagLegendGeneral.UseVisualStyleBackColor = True
        '
        'grpLegendText
        '
        Me.grpLegendText.Controls.Add(Me.cmdLegendTextColor)
        Me.grpLegendText.Controls.Add(Me.Label56)
        Me.grpLegendText.Controls.Add(Me.vscLegendTextYOffset)
        Me.grpLegendText.Controls.Add(Me.Label125)
        Me.grpLegendText.Controls.Add(Me.vscLegendTextXOffset)
        Me.grpLegendText.Controls.Add(Me.Label126)
        Me.grpLegendText.Controls.Add(Me.cmdLegendTextFont)
        Me.grpLegendText.Controls.Add(Me.cmbLegendTextAlign)
        Me.grpLegendText.Controls.Add(Me.Label124)
        Me.grpLegendText.Controls.Add(Me.Label123)
        Me.grpLegendText.Controls.Add(Me.txtLegendText)
        Me.grpLegendText.Location = New System.Drawing.Point(103, 12)
        Me.grpLegendText.Name = "grpLegendText"
        Me.grpLegendText.Size = New System.Drawing.Size(126, 180)
        Me.grpLegendText.TabIndex = 4
        Me.grpLegendText.TabStop = False
        Me.grpLegendText.Text = "Text:"
        '
        'cmdLegendTextColor
        '
        Me.cmdLegendTextColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendTextColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendTextColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendTextColor.Location = New System.Drawing.Point(77, 150)
        Me.cmdLegendTextColor.Name = "cmdLegendTextColor"
        Me.cmdLegendTextColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendTextColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendTextColor.TabIndex = 5
        Me.cmdLegendTextColor.UseVisualStyleBackColor = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(10, 154)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(35, 14)
        Me.Label56.TabIndex = 199
        Me.Label56.Text = "Color:"
        '
        'vscLegendTextYOffset
        '
        Me.vscLegendTextYOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendTextYOffset.Location = New System.Drawing.Point(77, 124)
        Me.vscLegendTextYOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscLegendTextYOffset.Name = "vscLegendTextYOffset"
        Me.vscLegendTextYOffset.Size = New System.Drawing.Size(42, 20)
        Me.vscLegendTextYOffset.TabIndex = 4
        Me.vscLegendTextYOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.SystemColors.Control
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(10, 126)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(49, 14)
        Me.Label125.TabIndex = 82
        Me.Label125.Text = "YOffset:"
        '
        'vscLegendTextXOffset
        '
        Me.vscLegendTextXOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendTextXOffset.Location = New System.Drawing.Point(77, 98)
        Me.vscLegendTextXOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscLegendTextXOffset.Name = "vscLegendTextXOffset"
        Me.vscLegendTextXOffset.Size = New System.Drawing.Size(42, 20)
        Me.vscLegendTextXOffset.TabIndex = 3
        Me.vscLegendTextXOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.SystemColors.Control
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(10, 100)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(48, 14)
        Me.Label126.TabIndex = 81
        Me.Label126.Text = "XOffset:"
        '
        'cmdLegendTextFont
        '
        Me.cmdLegendTextFont.Location = New System.Drawing.Point(9, 69)
        Me.cmdLegendTextFont.Name = "cmdLegendTextFont"
        Me.cmdLegendTextFont.Size = New System.Drawing.Size(109, 23)
        Me.cmdLegendTextFont.TabIndex = 2
        Me.cmdLegendTextFont.Text = "Font..."
        '
        'cmbLegendTextAlign
        '
        Me.cmbLegendTextAlign.BackColor = System.Drawing.SystemColors.Window
        Me.cmbLegendTextAlign.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbLegendTextAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLegendTextAlign.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbLegendTextAlign.Items.AddRange(New Object() {"0-Right", "1-Left"})
        Me.cmbLegendTextAlign.Location = New System.Drawing.Point(42, 40)
        Me.cmbLegendTextAlign.Name = "cmbLegendTextAlign"
        Me.cmbLegendTextAlign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbLegendTextAlign.Size = New System.Drawing.Size(76, 22)
        Me.cmbLegendTextAlign.TabIndex = 1
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.SystemColors.Control
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(8, 42)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(34, 14)
        Me.Label124.TabIndex = 77
        Me.Label124.Text = "Align:"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(8, 16)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(31, 14)
        Me.Label123.TabIndex = 11
        Me.Label123.Text = "Text:"
        '
        'txtLegendText
        '
        Me.txtLegendText.Location = New System.Drawing.Point(42, 14)
        Me.txtLegendText.Name = "txtLegendText"
        Me.txtLegendText.Size = New System.Drawing.Size(76, 20)
        Me.txtLegendText.TabIndex = 0
        '
        'vscLegendHeight
        '
        Me.vscLegendHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendHeight.Location = New System.Drawing.Point(50, 89)
        Me.vscLegendHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscLegendHeight.Name = "vscLegendHeight"
        Me.vscLegendHeight.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendHeight.TabIndex = 3
        Me.vscLegendHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendHeight.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(10, 91)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(40, 14)
        Me.Label120.TabIndex = 93
        Me.Label120.Text = "Height:"
        '
        'vscLegendX
        '
        Me.vscLegendX.DecimalPlaces = 2
        Me.vscLegendX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscLegendX.Location = New System.Drawing.Point(50, 17)
        Me.vscLegendX.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscLegendX.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscLegendX.Name = "vscLegendX"
        Me.vscLegendX.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendX.TabIndex = 0
        Me.vscLegendX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscLegendWidth
        '
        Me.vscLegendWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendWidth.Location = New System.Drawing.Point(50, 65)
        Me.vscLegendWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscLegendWidth.Name = "vscLegendWidth"
        Me.vscLegendWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendWidth.TabIndex = 2
        Me.vscLegendWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'vscLegendY
        '
        Me.vscLegendY.DecimalPlaces = 2
        Me.vscLegendY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscLegendY.Location = New System.Drawing.Point(50, 41)
        Me.vscLegendY.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscLegendY.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscLegendY.Name = "vscLegendY"
        Me.vscLegendY.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendY.TabIndex = 1
        Me.vscLegendY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(10, 67)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(37, 14)
        Me.Label119.TabIndex = 92
        Me.Label119.Text = "Width:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(10, 19)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(17, 14)
        Me.Label118.TabIndex = 90
        Me.Label118.Text = "X:"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(10, 43)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(18, 14)
        Me.Label117.TabIndex = 91
        Me.Label117.Text = "Y:"
        '
        'pagLegendAppearance
        '
        Me.pagLegendAppearance.Controls.Add(Me.chkLegendPictureTransparent)
        Me.pagLegendAppearance.Controls.Add(Me.cmdLegendPictureTransColor)
        Me.pagLegendAppearance.Controls.Add(Me.Label70)
        Me.pagLegendAppearance.Controls.Add(Me.cmdLegendPicture)
        Me.pagLegendAppearance.Controls.Add(Me.Label37)
        Me.pagLegendAppearance.Controls.Add(Me.vscLegendFillEndColorAlpha)
        Me.pagLegendAppearance.Controls.Add(Me.Label38)
        Me.pagLegendAppearance.Controls.Add(Me.vscLegendFillStartColorAlpha)
        Me.pagLegendAppearance.Controls.Add(Me.Label40)
        Me.pagLegendAppearance.Controls.Add(Me.vscLegendShadowWidth)
        Me.pagLegendAppearance.Controls.Add(Me.cmbLegendGradientMode)
        Me.pagLegendAppearance.Controls.Add(Me.Label82)
        Me.pagLegendAppearance.Controls.Add(Me.cmdLegendFillEndColor)
        Me.pagLegendAppearance.Controls.Add(Me.Label81)
        Me.pagLegendAppearance.Controls.Add(Me.cmdLegendFillStartColor)
        Me.pagLegendAppearance.Controls.Add(Me.Label80)
        Me.pagLegendAppearance.Controls.Add(Me.GroupBox4)
        Me.pagLegendAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagLegendAppearance.Name = "pagLegendAppearance"
        Me.pagLegendAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagLegendAppearance.Size = New System.Drawing.Size(256, 243)
        Me.pagLegendAppearance.TabIndex = 1
        Me.pagLegendAppearance.Text = "Appearance"
        Me.pagLegendAppearance.UseVisualStyleBackColor = True
        '
        'chkLegendPictureTransparent
        '
        Me.chkLegendPictureTransparent.AutoSize = True
        Me.chkLegendPictureTransparent.Location = New System.Drawing.Point(102, 103)
        Me.chkLegendPictureTransparent.Name = "chkLegendPictureTransparent"
        Me.chkLegendPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkLegendPictureTransparent.TabIndex = 6
        Me.chkLegendPictureTransparent.Text = "Transparent"
        Me.chkLegendPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdLegendPictureTransColor
        '
        Me.cmdLegendPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendPictureTransColor.Location = New System.Drawing.Point(220, 101)
        Me.cmdLegendPictureTransColor.Name = "cmdLegendPictureTransColor"
        Me.cmdLegendPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendPictureTransColor.TabIndex = 7
        Me.cmdLegendPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(186, 105)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(35, 14)
        Me.Label70.TabIndex = 197
        Me.Label70.Text = "Color:"
        '
        'cmdLegendPicture
        '
        Me.cmdLegendPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLegendPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendPicture.Location = New System.Drawing.Point(14, 98)
        Me.cmdLegendPicture.Name = "cmdLegendPicture"
        Me.cmdLegendPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdLegendPicture.TabIndex = 5
        Me.cmdLegendPicture.Text = "Picture"
        Me.cmdLegendPicture.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(116, 47)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(38, 14)
        Me.Label37.TabIndex = 196
        Me.Label37.Text = "Alpha:"
        '
        'vscLegendFillEndColorAlpha
        '
        Me.vscLegendFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendFillEndColorAlpha.Location = New System.Drawing.Point(156, 45)
        Me.vscLegendFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscLegendFillEndColorAlpha.Name = "vscLegendFillEndColorAlpha"
        Me.vscLegendFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendFillEndColorAlpha.TabIndex = 3
        Me.vscLegendFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(116, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(38, 14)
        Me.Label38.TabIndex = 195
        Me.Label38.Text = "Alpha:"
        '
        'vscLegendFillStartColorAlpha
        '
        Me.vscLegendFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendFillStartColorAlpha.Location = New System.Drawing.Point(156, 18)
        Me.vscLegendFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscLegendFillStartColorAlpha.Name = "vscLegendFillStartColorAlpha"
        Me.vscLegendFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendFillStartColorAlpha.TabIndex = 1
        Me.vscLegendFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(14, 208)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(78, 14)
        Me.Label40.TabIndex = 194
        Me.Label40.Text = "ShadowWidth:"
        '
        'vscLegendShadowWidth
        '
        Me.vscLegendShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendShadowWidth.Location = New System.Drawing.Point(93, 206)
        Me.vscLegendShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscLegendShadowWidth.Name = "vscLegendShadowWidth"
        Me.vscLegendShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendShadowWidth.TabIndex = 9
        Me.vscLegendShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbLegendGradientMode
        '
        Me.cmbLegendGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLegendGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbLegendGradientMode.Location = New System.Drawing.Point(79, 71)
        Me.cmbLegendGradientMode.Name = "cmbLegendGradientMode"
        Me.cmbLegendGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbLegendGradientMode.TabIndex = 4
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(11, 73)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(51, 14)
        Me.Label82.TabIndex = 193
        Me.Label82.Text = "Gradient:"
        '
        'cmdLegendFillEndColor
        '
        Me.cmdLegendFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendFillEndColor.Location = New System.Drawing.Point(79, 44)
        Me.cmdLegendFillEndColor.Name = "cmdLegendFillEndColor"
        Me.cmdLegendFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendFillEndColor.TabIndex = 2
        Me.cmdLegendFillEndColor.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(11, 47)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(65, 14)
        Me.Label81.TabIndex = 192
        Me.Label81.Text = "FillEndColor:"
        '
        'cmdLegendFillStartColor
        '
        Me.cmdLegendFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendFillStartColor.Location = New System.Drawing.Point(79, 17)
        Me.cmdLegendFillStartColor.Name = "cmdLegendFillStartColor"
        Me.cmdLegendFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendFillStartColor.TabIndex = 0
        Me.cmdLegendFillStartColor.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(11, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(70, 14)
        Me.Label80.TabIndex = 191
        Me.Label80.Text = "FillStartColor:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label121)
        Me.GroupBox4.Controls.Add(Me.vscLegendBorderColorAlpha)
        Me.GroupBox4.Controls.Add(Me.cmdLegendBorderColor)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.vscLegendBorderWidth)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 130)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Border:"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.SystemColors.Control
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(85, 16)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(38, 14)
        Me.Label121.TabIndex = 161
        Me.Label121.Text = "Alpha:"
        '
        'vscLegendBorderColorAlpha
        '
        Me.vscLegendBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscLegendBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscLegendBorderColorAlpha.Name = "vscLegendBorderColorAlpha"
        Me.vscLegendBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendBorderColorAlpha.TabIndex = 1
        Me.vscLegendBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdLegendBorderColor
        '
        Me.cmdLegendBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdLegendBorderColor.Name = "cmdLegendBorderColor"
        Me.cmdLegendBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendBorderColor.TabIndex = 0
        Me.cmdLegendBorderColor.UseVisualStyleBackColor = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.SystemColors.Control
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(7, 16)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(35, 14)
        Me.Label79.TabIndex = 132
        Me.Label79.Text = "Color:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.SystemColors.Control
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(7, 42)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(37, 14)
        Me.Label78.TabIndex = 130
        Me.Label78.Text = "Width:"
        '
        'vscLegendBorderWidth
        '
        Me.vscLegendBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendBorderWidth.Location = New System.Drawing.Point(44, 40)
        Me.vscLegendBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscLegendBorderWidth.Name = "vscLegendBorderWidth"
        Me.vscLegendBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendBorderWidth.TabIndex = 2
        Me.vscLegendBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdLegendAdd
        '
        Me.cmdLegendAdd.Location = New System.Drawing.Point(2, 254)
        Me.cmdLegendAdd.Name = "cmdLegendAdd"
        Me.cmdLegendAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdLegendAdd.TabIndex = 81
        Me.cmdLegendAdd.Text = "Add"
        '
        'cmdLegendRemove
        '
        Me.cmdLegendRemove.Location = New System.Drawing.Point(72, 254)
        Me.cmdLegendRemove.Name = "cmdLegendRemove"
        Me.cmdLegendRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdLegendRemove.TabIndex = 82
        Me.cmdLegendRemove.Text = "Remove"
        '
        'tabCaption
        '
        Me.tabCaption.Controls.Add(Me.tabCaptionPage)
        Me.tabCaption.Controls.Add(Me.lstCaptionCollection)
        Me.tabCaption.Controls.Add(Me.cmdCaptionRemove)
        Me.tabCaption.Controls.Add(Me.cmdCaptionAdd)
        Me.tabCaption.Location = New System.Drawing.Point(4, 21)
        Me.tabCaption.Name = "tabCaption"
        Me.tabCaption.Size = New System.Drawing.Size(410, 285)
        Me.tabCaption.TabIndex = 4
        Me.tabCaption.Text = "Caption"
        Me.tabCaption.UseVisualStyleBackColor = True
        '
        'tabCaptionPage
        '
        Me.tabCaptionPage.Controls.Add(Me.pagCaptionGeneral)
        Me.tabCaptionPage.Controls.Add(Me.pagCaptionAppearance)
        Me.tabCaptionPage.Location = New System.Drawing.Point(143, 6)
        Me.tabCaptionPage.Name = "tabCaptionPage"
        Me.tabCaptionPage.SelectedIndex = 0
        Me.tabCaptionPage.Size = New System.Drawing.Size(264, 270)
        Me.tabCaptionPage.TabIndex = 11
        '
        'pagCaptionGeneral
        '
        Me.pagCaptionGeneral.Controls.Add(Me.cmbCaptionAlignMode)
        Me.pagCaptionGeneral.Controls.Add(Me.Label104)
        Me.pagCaptionGeneral.Controls.Add(Me.Label32)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionAngle)
        Me.pagCaptionGeneral.Controls.Add(Me.Label103)
        Me.pagCaptionGeneral.Controls.Add(Me.Label102)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionHeight)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionWidth)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionY)
        Me.pagCaptionGeneral.Controls.Add(Me.grpCaptionFont)
        Me.pagCaptionGeneral.Controls.Add(Me.Label31)
        Me.pagCaptionGeneral.Controls.Add(Me.Label30)
        Me.pagCaptionGeneral.Controls.Add(Me.Label29)
        Me.pagCaptionGeneral.Controls.Add(Me.cmdCaptionFont)
        Me.pagCaptionGeneral.Controls.Add(Me.txtCaptionText)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionX)
        Me.pagCaptionGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagCaptionGeneral.Name = "pagCaptionGeneral"
        Me.pagCaptionGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagCaptionGeneral.Size = New System.Drawing.Size(256, 243)
        Me.pagCaptionGeneral.TabIndex = 0
        Me.pagCaptionGeneral.Text = "General"
        Me.pagCaptionGeneral.UseVisualStyleBackColor = True
        '
        'cmbCaptionAlignMode
        '
        Me.cmbCaptionAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionAlignMode.Items.AddRange(New Object() {"0-TopLeft", "1-TopCenter", "2-TopRight", "3-MiddleLeft", "4-MiddleCenter", "5-MiddleRight", "6-BottomLeft", "7-BottomCenter", "8-BottomRight"})
        Me.cmbCaptionAlignMode.Location = New System.Drawing.Point(137, 86)
        Me.cmbCaptionAlignMode.Name = "cmbCaptionAlignMode"
        Me.cmbCaptionAlignMode.Size = New System.Drawing.Size(89, 22)
        Me.cmbCaptionAlignMode.TabIndex = 6
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(97, 89)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(34, 14)
        Me.Label104.TabIndex = 45
        Me.Label104.Text = "Align:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(7, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 14)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Angle:"
        '
        'vscCaptionAngle
        '
        Me.vscCaptionAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionAngle.Location = New System.Drawing.Point(45, 86)
        Me.vscCaptionAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscCaptionAngle.Name = "vscCaptionAngle"
        Me.vscCaptionAngle.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionAngle.TabIndex = 5
        Me.vscCaptionAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(97, 64)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(40, 14)
        Me.Label103.TabIndex = 27
        Me.Label103.Text = "Height:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(7, 64)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(37, 14)
        Me.Label102.TabIndex = 26
        Me.Label102.Text = "Width:"
        '
        'vscCaptionHeight
        '
        Me.vscCaptionHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionHeight.Location = New System.Drawing.Point(137, 62)
        Me.vscCaptionHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionHeight.Name = "vscCaptionHeight"
        Me.vscCaptionHeight.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionHeight.TabIndex = 4
        Me.vscCaptionHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscCaptionWidth
        '
        Me.vscCaptionWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionWidth.Location = New System.Drawing.Point(45, 62)
        Me.vscCaptionWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionWidth.Name = "vscCaptionWidth"
        Me.vscCaptionWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionWidth.TabIndex = 3
        Me.vscCaptionWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscCaptionY
        '
        Me.vscCaptionY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionY.Location = New System.Drawing.Point(137, 38)
        Me.vscCaptionY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionY.Name = "vscCaptionY"
        Me.vscCaptionY.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionY.TabIndex = 2
        Me.vscCaptionY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpCaptionFont
        '
        Me.grpCaptionFont.Controls.Add(Me.lblCaptionFontExample)
        Me.grpCaptionFont.Location = New System.Drawing.Point(10, 145)
        Me.grpCaptionFont.Name = "grpCaptionFont"
        Me.grpCaptionFont.Size = New System.Drawing.Size(171, 87)
        Me.grpCaptionFont.TabIndex = 22
        Me.grpCaptionFont.TabStop = False
        Me.grpCaptionFont.Text = "Font Example"
        '
        'lblCaptionFontExample
        '
        Me.lblCaptionFontExample.AutoSize = True
        Me.lblCaptionFontExample.Location = New System.Drawing.Point(7, 20)
        Me.lblCaptionFontExample.Name = "lblCaptionFontExample"
        Me.lblCaptionFontExample.Size = New System.Drawing.Size(0, 14)
        Me.lblCaptionFontExample.TabIndex = 9
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(97, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 14)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Y:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(7, 40)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 14)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "X:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(7, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 14)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "Text:"
        '
        'cmdCaptionFont
        '
        Me.cmdCaptionFont.Location = New System.Drawing.Point(10, 120)
        Me.cmdCaptionFont.Name = "cmdCaptionFont"
        Me.cmdCaptionFont.Size = New System.Drawing.Size(58, 23)
        Me.cmdCaptionFont.TabIndex = 7
        Me.cmdCaptionFont.Text = "Font..."
        '
        'txtCaptionText
        '
        Me.txtCaptionText.Location = New System.Drawing.Point(45, 14)
        Me.txtCaptionText.Name = "txtCaptionText"
        Me.txtCaptionText.Size = New System.Drawing.Size(136, 20)
        Me.txtCaptionText.TabIndex = 1
        '
        'vscCaptionX
        '
        Me.vscCaptionX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionX.Location = New System.Drawing.Point(45, 38)
        Me.vscCaptionX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionX.Name = "vscCaptionX"
        Me.vscCaptionX.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionX.TabIndex = 1
        Me.vscCaptionX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pagCaptionAppearance
        '
        Me.pagCaptionAppearance.Controls.Add(Me.Label115)
        Me.pagCaptionAppearance.Controls.Add(Me.vscCaptionColorAlpha)
        Me.pagCaptionAppearance.Controls.Add(Me.GroupBox9)
        Me.pagCaptionAppearance.Controls.Add(Me.Label105)
        Me.pagCaptionAppearance.Controls.Add(Me.vscCaptionShadowWidth)
        Me.pagCaptionAppearance.Controls.Add(Me.GroupBox10)
        Me.pagCaptionAppearance.Controls.Add(Me.cmbCaptionStyle)
        Me.pagCaptionAppearance.Controls.Add(Me.Label122)
        Me.pagCaptionAppearance.Controls.Add(Me.cmdCaptionColor)
        Me.pagCaptionAppearance.Controls.Add(Me.Label33)
        Me.pagCaptionAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagCaptionAppearance.Name = "pagCaptionAppearance"
        Me.pagCaptionAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagCaptionAppearance.Size = New System.Drawing.Size(256, 243)
        Me.pagCaptionAppearance.TabIndex = 1
        Me.pagCaptionAppearance.Text = "Appearance"
        Me.pagCaptionAppearance.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.SystemColors.Control
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(85, 11)
        Me.Label115.Name = "Label115"
        Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label115.Size = New System.Drawing.Size(38, 14)
        Me.Label115.TabIndex = 161
        Me.Label115.Text = "Alpha:"
        '
        'vscCaptionColorAlpha
        '
        Me.vscCaptionColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionColorAlpha.Location = New System.Drawing.Point(126, 8)
        Me.vscCaptionColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionColorAlpha.Name = "vscCaptionColorAlpha"
        Me.vscCaptionColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionColorAlpha.TabIndex = 1
        Me.vscCaptionColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label113)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackFillEndColorAlpha)
        Me.GroupBox9.Controls.Add(Me.Label112)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackFillStartColorAlpha)
        Me.GroupBox9.Controls.Add(Me.Label111)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackShadowWidth)
        Me.GroupBox9.Controls.Add(Me.cmbCaptionBackGradientMode)
        Me.GroupBox9.Controls.Add(Me.Label108)
        Me.GroupBox9.Controls.Add(Me.cmdCaptionBackFillEndColor)
        Me.GroupBox9.Controls.Add(Me.Label109)
        Me.GroupBox9.Controls.Add(Me.cmdCaptionBackFillStartColor)
        Me.GroupBox9.Controls.Add(Me.Label110)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(210, 112)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Back:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(120, 39)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(38, 14)
        Me.Label113.TabIndex = 159
        Me.Label113.Text = "Alpha:"
        '
        'vscCaptionBackFillEndColorAlpha
        '
        Me.vscCaptionBackFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackFillEndColorAlpha.Location = New System.Drawing.Point(158, 37)
        Me.vscCaptionBackFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBackFillEndColorAlpha.Name = "vscCaptionBackFillEndColorAlpha"
        Me.vscCaptionBackFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackFillEndColorAlpha.TabIndex = 3
        Me.vscCaptionBackFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.SystemColors.Control
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(120, 16)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(38, 14)
        Me.Label112.TabIndex = 157
        Me.Label112.Text = "Alpha:"
        '
        'vscCaptionBackFillStartColorAlpha
        '
        Me.vscCaptionBackFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackFillStartColorAlpha.Location = New System.Drawing.Point(158, 14)
        Me.vscCaptionBackFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBackFillStartColorAlpha.Name = "vscCaptionBackFillStartColorAlpha"
        Me.vscCaptionBackFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackFillStartColorAlpha.TabIndex = 1
        Me.vscCaptionBackFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.SystemColors.Control
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(7, 86)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(78, 14)
        Me.Label111.TabIndex = 155
        Me.Label111.Text = "ShadowWidth:"
        '
        'vscCaptionBackShadowWidth
        '
        Me.vscCaptionBackShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackShadowWidth.Location = New System.Drawing.Point(85, 84)
        Me.vscCaptionBackShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionBackShadowWidth.Name = "vscCaptionBackShadowWidth"
        Me.vscCaptionBackShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackShadowWidth.TabIndex = 5
        Me.vscCaptionBackShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbCaptionBackGradientMode
        '
        Me.cmbCaptionBackGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionBackGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbCaptionBackGradientMode.Location = New System.Drawing.Point(85, 61)
        Me.cmbCaptionBackGradientMode.Name = "cmbCaptionBackGradientMode"
        Me.cmbCaptionBackGradientMode.Size = New System.Drawing.Size(76, 22)
        Me.cmbCaptionBackGradientMode.TabIndex = 4
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.SystemColors.Control
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(6, 65)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(51, 14)
        Me.Label108.TabIndex = 153
        Me.Label108.Text = "Gradient:"
        '
        'cmdCaptionBackFillEndColor
        '
        Me.cmdCaptionBackFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBackFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBackFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBackFillEndColor.Location = New System.Drawing.Point(85, 38)
        Me.cmdCaptionBackFillEndColor.Name = "cmdCaptionBackFillEndColor"
        Me.cmdCaptionBackFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBackFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBackFillEndColor.TabIndex = 2
        Me.cmdCaptionBackFillEndColor.UseVisualStyleBackColor = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.SystemColors.Control
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(7, 43)
        Me.Label109.Name = "Label109"
        Me.Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label109.Size = New System.Drawing.Size(65, 14)
        Me.Label109.TabIndex = 151
        Me.Label109.Text = "FillEndColor:"
        '
        'cmdCaptionBackFillStartColor
        '
        Me.cmdCaptionBackFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBackFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBackFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBackFillStartColor.Location = New System.Drawing.Point(85, 14)
        Me.cmdCaptionBackFillStartColor.Name = "cmdCaptionBackFillStartColor"
        Me.cmdCaptionBackFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBackFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBackFillStartColor.TabIndex = 0
        Me.cmdCaptionBackFillStartColor.UseVisualStyleBackColor = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.SystemColors.Control
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(6, 18)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(70, 14)
        Me.Label110.TabIndex = 149
        Me.Label110.Text = "FillStartColor:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.SystemColors.Control
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(124, 35)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(78, 14)
        Me.Label105.TabIndex = 143
        Me.Label105.Text = "ShadowWidth:"
        '
        'vscCaptionShadowWidth
        '
        Me.vscCaptionShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionShadowWidth.Location = New System.Drawing.Point(203, 33)
        Me.vscCaptionShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionShadowWidth.Name = "vscCaptionShadowWidth"
        Me.vscCaptionShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionShadowWidth.TabIndex = 3
        Me.vscCaptionShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label114)
        Me.GroupBox10.Controls.Add(Me.vscCaptionBorderColorAlpha)
        Me.GroupBox10.Controls.Add(Me.cmdCaptionBorderColor)
        Me.GroupBox10.Controls.Add(Me.Label106)
        Me.GroupBox10.Controls.Add(Me.Label107)
        Me.GroupBox10.Controls.Add(Me.vscCaptionBorderWidth)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 172)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(174, 66)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Border:"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(82, 15)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(38, 14)
        Me.Label114.TabIndex = 159
        Me.Label114.Text = "Alpha:"
        '
        'vscCaptionBorderColorAlpha
        '
        Me.vscCaptionBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBorderColorAlpha.Location = New System.Drawing.Point(123, 13)
        Me.vscCaptionBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBorderColorAlpha.Name = "vscCaptionBorderColorAlpha"
        Me.vscCaptionBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBorderColorAlpha.TabIndex = 1
        Me.vscCaptionBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdCaptionBorderColor
        '
        Me.cmdCaptionBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBorderColor.Location = New System.Drawing.Point(44, 13)
        Me.cmdCaptionBorderColor.Name = "cmdCaptionBorderColor"
        Me.cmdCaptionBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBorderColor.TabIndex = 0
        Me.cmdCaptionBorderColor.UseVisualStyleBackColor = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.SystemColors.Control
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(6, 17)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(35, 14)
        Me.Label106.TabIndex = 132
        Me.Label106.Text = "Color:"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.SystemColors.Control
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(7, 39)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(37, 14)
        Me.Label107.TabIndex = 130
        Me.Label107.Text = "Width:"
        '
        'vscCaptionBorderWidth
        '
        Me.vscCaptionBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBorderWidth.Location = New System.Drawing.Point(44, 37)
        Me.vscCaptionBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionBorderWidth.Name = "vscCaptionBorderWidth"
        Me.vscCaptionBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBorderWidth.TabIndex = 2
        Me.vscCaptionBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscCaptionBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbCaptionStyle
        '
        Me.cmbCaptionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised-1", "2-Raised-2", "3-Raised-3", "4-Lowed-1", "5-Lowed-2", "6-Lowed-3"})
        Me.cmbCaptionStyle.Location = New System.Drawing.Point(48, 32)
        Me.cmbCaptionStyle.Name = "cmbCaptionStyle"
        Me.cmbCaptionStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbCaptionStyle.TabIndex = 2
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.SystemColors.Control
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(10, 36)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(34, 14)
        Me.Label122.TabIndex = 43
        Me.Label122.Text = "Style:"
        '
        'cmdCaptionColor
        '
        Me.cmdCaptionColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionColor.Location = New System.Drawing.Point(48, 8)
        Me.cmdCaptionColor.Name = "cmdCaptionColor"
        Me.cmdCaptionColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionColor.TabIndex = 0
        Me.cmdCaptionColor.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(9, 11)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 14)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "Color:"
        '
        'lstCaptionCollection
        '
        Me.lstCaptionCollection.ItemHeight = 14
        Me.lstCaptionCollection.Location = New System.Drawing.Point(2, 6)
        Me.lstCaptionCollection.Name = "lstCaptionCollection"
        Me.lstCaptionCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstCaptionCollection.TabIndex = 8
        '
        'cmdCaptionRemove
        '
        Me.cmdCaptionRemove.Location = New System.Drawing.Point(72, 254)
        Me.cmdCaptionRemove.Name = "cmdCaptionRemove"
        Me.cmdCaptionRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionRemove.TabIndex = 10
        Me.cmdCaptionRemove.Text = "Remove"
        '
        'cmdCaptionAdd
        '
        Me.cmdCaptionAdd.Location = New System.Drawing.Point(2, 254)
        Me.cmdCaptionAdd.Name = "cmdCaptionAdd"
        Me.cmdCaptionAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionAdd.TabIndex = 9
        Me.cmdCaptionAdd.Text = "Add"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(372, 327)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(58, 22)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(309, 327)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(58, 22)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        '
        'frmPropertyPage
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(439, 353)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.tabPropertyPages)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPropertyPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PropertyPage"
        Me.tabPropertyPages.ResumeLayout(False)
        Me.tabSELVENO.ResumeLayout(False)
        Me.tabSELVENO.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBackground.ResumeLayout(False)
        Me.tabBackground.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.vscStartAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscGridHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscGridWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFrame.ResumeLayout(False)
        Me.tabFrame.PerformLayout()
        CType(Me.vscFrameFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscFrameFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.vscFrameBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscFrameBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscFrameWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscFrameLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscFrameTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscFrameHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPortion.ResumeLayout(False)
        Me.tabPortionPage.ResumeLayout(False)
        Me.pagPortionAppearance.ResumeLayout(False)
        Me.pagPortionAppearance.PerformLayout()
        CType(Me.vscPortionFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPortionFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagPortionDigital.ResumeLayout(False)
        Me.pagPortionDigital.PerformLayout()
        Me.grpVarDigital.ResumeLayout(False)
        Me.grpVarDigital.PerformLayout()
        CType(Me.vscDigitalPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPortionDigitalY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPortionDigitalX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLegend.ResumeLayout(False)
        Me.tabLegendPage.ResumeLayout(False)
        Me.pagLegendGeneral.ResumeLayout(False)
        Me.pagLegendGeneral.PerformLayout()
        Me.grpLegendText.ResumeLayout(False)
        Me.grpLegendText.PerformLayout()
        CType(Me.vscLegendTextYOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendTextXOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagLegendAppearance.ResumeLayout(False)
        Me.pagLegendAppearance.PerformLayout()
        CType(Me.vscLegendFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.vscLegendBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCaption.ResumeLayout(False)
        Me.tabCaptionPage.ResumeLayout(False)
        Me.pagCaptionGeneral.ResumeLayout(False)
        Me.pagCaptionGeneral.PerformLayout()
        CType(Me.vscCaptionAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCaptionFont.ResumeLayout(False)
        Me.grpCaptionFont.PerformLayout()
        CType(Me.vscCaptionX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagCaptionAppearance.ResumeLayout(False)
        Me.pagCaptionAppearance.PerformLayout()
        CType(Me.vscCaptionColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.vscCaptionBackFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionBackFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionBackShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.vscCaptionBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
