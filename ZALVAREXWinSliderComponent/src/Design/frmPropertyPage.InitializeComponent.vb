Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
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
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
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
        Me.tabBar = New System.Windows.Forms.TabPage
        Me.tabBarPage = New System.Windows.Forms.TabControl
        Me.pagBarGeneral = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbBarStyle = New System.Windows.Forms.ComboBox
        Me.vscBarOuter = New System.Windows.Forms.NumericUpDown
        Me.vscBarInner = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbDirection = New System.Windows.Forms.ComboBox
        Me.cmbBarShape = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.vscBarStart = New System.Windows.Forms.NumericUpDown
        Me.txtMin = New System.Windows.Forms.TextBox
        Me.cmbOrientation = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtMax = New System.Windows.Forms.TextBox
        Me.vscBarStop = New System.Windows.Forms.NumericUpDown
        Me.pagBarAppearance = New System.Windows.Forms.TabPage
        Me.chkBarOnEnabled = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.vscBarBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdBarBorderColor = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.vscBarBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmbBarOnLibrary = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.cmdBarOnPicture = New System.Windows.Forms.Button
        Me.cmdBarOnColor = New System.Windows.Forms.Button
        Me.Label60 = New System.Windows.Forms.Label
        Me.chkBarPictureTransparent = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmbBarOffLibrary = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.cmdBarOffPicture = New System.Windows.Forms.Button
        Me.cmdBarOffColor = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.cmdBarPictureTransColor = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.tabTic = New System.Windows.Forms.TabPage
        Me.tabTicProperty = New System.Windows.Forms.TabControl
        Me.pagTicGeneral = New System.Windows.Forms.TabPage
        Me.txtTicMinNumber = New System.Windows.Forms.TextBox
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdTicBorderColor = New System.Windows.Forms.Button
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.vscTicBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.lstTicCollection = New System.Windows.Forms.ListBox
        Me.cmdTicRemove = New System.Windows.Forms.Button
        Me.cmdTicAdd = New System.Windows.Forms.Button
        Me.tabKnob = New System.Windows.Forms.TabPage
        Me.tabKnobPage = New System.Windows.Forms.TabControl
        Me.pagKnobGeneral = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmbMouseControl = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.vscKnobWidth = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.cmbKnobLibrary = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.cmbKnobShape = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.vscKnobOuter = New System.Windows.Forms.NumericUpDown
        Me.vscKnobInner = New System.Windows.Forms.NumericUpDown
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtDigitalFormat = New System.Windows.Forms.TextBox
        Me.cmbDigitalStyle = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.cmdDigitalFont = New System.Windows.Forms.Button
        Me.cmdDigitalColor = New System.Windows.Forms.Button
        Me.vscDigitalY = New System.Windows.Forms.NumericUpDown
        Me.vscDigitalX = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.chkSnapEnabled = New System.Windows.Forms.CheckBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtSnapValue = New System.Windows.Forms.TextBox
        Me.pagKnobAppearance = New System.Windows.Forms.TabPage
        Me.chkKnobPictureTransparent = New System.Windows.Forms.CheckBox
        Me.cmdKnobPictureTransColor = New System.Windows.Forms.Button
        Me.Label70 = New System.Windows.Forms.Label
        Me.cmdKnobPicture = New System.Windows.Forms.Button
        Me.Label120 = New System.Windows.Forms.Label
        Me.vscKnobFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label119 = New System.Windows.Forms.Label
        Me.vscKnobFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.vscKnobShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbKnobGradientMode = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.cmdKnobFillEndColor = New System.Windows.Forms.Button
        Me.Label81 = New System.Windows.Forms.Label
        Me.cmdKnobFillStartColor = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.vscKnobBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdKnobBorderColor = New System.Windows.Forms.Button
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.vscKnobBorderWidth = New System.Windows.Forms.NumericUpDown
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
        Me.Label50 = New System.Windows.Forms.Label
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
        Me.Label51 = New System.Windows.Forms.Label
        Me.vscCaptionBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdCaptionBorderColor = New System.Windows.Forms.Button
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.vscCaptionBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbCaptionStyle = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.cmdCaptionColor = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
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
        Me.GroupBox7.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBar.SuspendLayout()
        Me.tabBarPage.SuspendLayout()
        Me.pagBarGeneral.SuspendLayout()
        CType(Me.vscBarOuter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarInner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarStop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagBarAppearance.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.vscBarBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscBarBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tabTic.SuspendLayout()
        Me.tabTicProperty.SuspendLayout()
        Me.pagTicGeneral.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.vscTicNumberPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagTicTic.SuspendLayout()
        CType(Me.vscTicMajorTicNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTicWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTicInner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTicOuter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagTicAppearance.SuspendLayout()
        CType(Me.vscTicShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.vscTicBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKnob.SuspendLayout()
        Me.tabKnobPage.SuspendLayout()
        Me.pagKnobGeneral.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.vscKnobWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscKnobOuter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscKnobInner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.vscDigitalY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscDigitalX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagKnobAppearance.SuspendLayout()
        CType(Me.vscKnobFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscKnobFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscKnobShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.vscKnobBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscKnobBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tabPropertyPages.Controls.Add(Me.tabBar)
        Me.tabPropertyPages.Controls.Add(Me.tabTic)
        Me.tabPropertyPages.Controls.Add(Me.tabKnob)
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
        Me.lblHomePage.Text = "http://www.slidercontrols.example"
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
        Me.lblTitle5.Text = "Please visit Bluefield Labs web site:"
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
        Me.lblTitle0.Size = New System.Drawing.Size(157, 14)
        Me.lblTitle0.TabIndex = 6
        Me.lblTitle0.Text = "SELVENO Slider .NET Component 3.0"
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
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmbBackGradientMode)
        Me.GroupBox7.Controls.Add(Me.Label89)
        Me.GroupBox7.Controls.Add(Me.cmdBackPicture)
        Me.GroupBox7.Controls.Add(Me.cmdBackFillEndColor)
        Me.GroupBox7.Controls.Add(Me.Label90)
        Me.GroupBox7.Controls.Add(Me.cmdBackFillStartColor)
        Me.GroupBox7.Controls.Add(Me.Label91)
        Me.GroupBox7.Location = New System.Drawing.Point(49, 15)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(316, 70)
        Me.GroupBox7.TabIndex = 154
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
        'tabBar
        '
        Me.tabBar.Controls.Add(Me.tabBarPage)
        Me.tabBar.Location = New System.Drawing.Point(4, 21)
        Me.tabBar.Name = "tabBar"
        Me.tabBar.Size = New System.Drawing.Size(410, 285)
        Me.tabBar.TabIndex = 1
        Me.tabBar.Text = "Bar"
        '
        'tabBarPage
        '
        Me.tabBarPage.Controls.Add(Me.pagBarGeneral)
        Me.tabBarPage.Controls.Add(Me.pagBarAppearance)
        Me.tabBarPage.Location = New System.Drawing.Point(13, 16)
        Me.tabBarPage.Name = "tabBarPage"
        Me.tabBarPage.SelectedIndex = 0
        Me.tabBarPage.Size = New System.Drawing.Size(384, 248)
        Me.tabBarPage.TabIndex = 202
        '
        'pagBarGeneral
        '
        Me.pagBarGeneral.Controls.Add(Me.Label10)
        Me.pagBarGeneral.Controls.Add(Me.cmbBarStyle)
        Me.pagBarGeneral.Controls.Add(Me.vscBarOuter)
        Me.pagBarGeneral.Controls.Add(Me.vscBarInner)
        Me.pagBarGeneral.Controls.Add(Me.Label59)
        Me.pagBarGeneral.Controls.Add(Me.Label17)
        Me.pagBarGeneral.Controls.Add(Me.Label14)
        Me.pagBarGeneral.Controls.Add(Me.cmbDirection)
        Me.pagBarGeneral.Controls.Add(Me.cmbBarShape)
        Me.pagBarGeneral.Controls.Add(Me.Label16)
        Me.pagBarGeneral.Controls.Add(Me.Label15)
        Me.pagBarGeneral.Controls.Add(Me.Label58)
        Me.pagBarGeneral.Controls.Add(Me.vscBarStart)
        Me.pagBarGeneral.Controls.Add(Me.txtMin)
        Me.pagBarGeneral.Controls.Add(Me.cmbOrientation)
        Me.pagBarGeneral.Controls.Add(Me.Label57)
        Me.pagBarGeneral.Controls.Add(Me.Label56)
        Me.pagBarGeneral.Controls.Add(Me.Label11)
        Me.pagBarGeneral.Controls.Add(Me.txtMax)
        Me.pagBarGeneral.Controls.Add(Me.vscBarStop)
        Me.pagBarGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagBarGeneral.Name = "pagBarGeneral"
        Me.pagBarGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagBarGeneral.Size = New System.Drawing.Size(376, 221)
        Me.pagBarGeneral.TabIndex = 0
        Me.pagBarGeneral.Text = "General"
        Me.pagBarGeneral.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(15, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(26, 14)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "Min:"
        '
        'cmbBarStyle
        '
        Me.cmbBarStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBarStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised", "2-Lowed"})
        Me.cmbBarStyle.Location = New System.Drawing.Point(189, 88)
        Me.cmbBarStyle.Name = "cmbBarStyle"
        Me.cmbBarStyle.Size = New System.Drawing.Size(84, 22)
        Me.cmbBarStyle.TabIndex = 9
        '
        'vscBarOuter
        '
        Me.vscBarOuter.DecimalPlaces = 2
        Me.vscBarOuter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarOuter.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscBarOuter.Location = New System.Drawing.Point(53, 84)
        Me.vscBarOuter.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscBarOuter.Name = "vscBarOuter"
        Me.vscBarOuter.Size = New System.Drawing.Size(44, 20)
        Me.vscBarOuter.TabIndex = 5
        Me.vscBarOuter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscBarOuter.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscBarInner
        '
        Me.vscBarInner.DecimalPlaces = 2
        Me.vscBarInner.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarInner.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscBarInner.Location = New System.Drawing.Point(53, 62)
        Me.vscBarInner.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscBarInner.Name = "vscBarInner"
        Me.vscBarInner.Size = New System.Drawing.Size(44, 20)
        Me.vscBarInner.TabIndex = 4
        Me.vscBarInner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscBarInner.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(123, 90)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(34, 14)
        Me.Label59.TabIndex = 107
        Me.Label59.Text = "Style:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 14)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "Inner:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(123, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(62, 14)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "Orientation:"
        '
        'cmbDirection
        '
        Me.cmbDirection.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDirection.Items.AddRange(New Object() {"0-Forward", "1-Backward"})
        Me.cmbDirection.Location = New System.Drawing.Point(189, 40)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDirection.Size = New System.Drawing.Size(83, 22)
        Me.cmbDirection.TabIndex = 3
        '
        'cmbBarShape
        '
        Me.cmbBarShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBarShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-RoundRect", "4-Triangle", "5-Thermometer"})
        Me.cmbBarShape.Location = New System.Drawing.Point(189, 64)
        Me.cmbBarShape.Name = "cmbBarShape"
        Me.cmbBarShape.Size = New System.Drawing.Size(84, 22)
        Me.cmbBarShape.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 86)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 14)
        Me.Label16.TabIndex = 82
        Me.Label16.Text = "Outer:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(123, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(52, 14)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "Direction:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(123, 66)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(41, 14)
        Me.Label58.TabIndex = 105
        Me.Label58.Text = "Shape:"
        '
        'vscBarStart
        '
        Me.vscBarStart.DecimalPlaces = 2
        Me.vscBarStart.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarStart.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscBarStart.Location = New System.Drawing.Point(53, 106)
        Me.vscBarStart.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscBarStart.Name = "vscBarStart"
        Me.vscBarStart.Size = New System.Drawing.Size(44, 20)
        Me.vscBarStart.TabIndex = 6
        Me.vscBarStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscBarStart.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'txtMin
        '
        Me.txtMin.Location = New System.Drawing.Point(53, 18)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(42, 20)
        Me.txtMin.TabIndex = 0
        Me.txtMin.Text = "0"
        '
        'cmbOrientation
        '
        Me.cmbOrientation.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOrientation.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrientation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOrientation.Items.AddRange(New Object() {"0-Horizontal", "1-Vertical"})
        Me.cmbOrientation.Location = New System.Drawing.Point(189, 16)
        Me.cmbOrientation.Name = "cmbOrientation"
        Me.cmbOrientation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOrientation.Size = New System.Drawing.Size(83, 22)
        Me.cmbOrientation.TabIndex = 2
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(15, 130)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(32, 14)
        Me.Label57.TabIndex = 86
        Me.Label57.Text = "Stop:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(15, 108)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(33, 14)
        Me.Label56.TabIndex = 84
        Me.Label56.Text = "Start:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(15, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(30, 14)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "Max:"
        '
        'txtMax
        '
        Me.txtMax.Location = New System.Drawing.Point(53, 40)
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(42, 20)
        Me.txtMax.TabIndex = 1
        Me.txtMax.Text = "0"
        '
        'vscBarStop
        '
        Me.vscBarStop.DecimalPlaces = 2
        Me.vscBarStop.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarStop.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscBarStop.Location = New System.Drawing.Point(53, 128)
        Me.vscBarStop.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscBarStop.Name = "vscBarStop"
        Me.vscBarStop.Size = New System.Drawing.Size(44, 20)
        Me.vscBarStop.TabIndex = 7
        Me.vscBarStop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscBarStop.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'pagBarAppearance
        '
        Me.pagBarAppearance.Controls.Add(Me.chkBarOnEnabled)
        Me.pagBarAppearance.Controls.Add(Me.GroupBox11)
        Me.pagBarAppearance.Controls.Add(Me.GroupBox4)
        Me.pagBarAppearance.Controls.Add(Me.chkBarPictureTransparent)
        Me.pagBarAppearance.Controls.Add(Me.GroupBox5)
        Me.pagBarAppearance.Controls.Add(Me.cmdBarPictureTransColor)
        Me.pagBarAppearance.Controls.Add(Me.Label27)
        Me.pagBarAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagBarAppearance.Name = "pagBarAppearance"
        Me.pagBarAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagBarAppearance.Size = New System.Drawing.Size(376, 221)
        Me.pagBarAppearance.TabIndex = 1
        Me.pagBarAppearance.Text = "Appearance"
        Me.pagBarAppearance.UseVisualStyleBackColor = True
        '
        'chkBarOnEnabled
        '
        Me.chkBarOnEnabled.AutoSize = True
        Me.chkBarOnEnabled.Location = New System.Drawing.Point(16, 65)
        Me.chkBarOnEnabled.Name = "chkBarOnEnabled"
        Me.chkBarOnEnabled.Size = New System.Drawing.Size(78, 18)
        Me.chkBarOnEnabled.TabIndex = 1
        Me.chkBarOnEnabled.Text = "OnEnabled"
        Me.chkBarOnEnabled.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Controls.Add(Me.vscBarBorderColorAlpha)
        Me.GroupBox11.Controls.Add(Me.cmdBarBorderColor)
        Me.GroupBox11.Controls.Add(Me.Label53)
        Me.GroupBox11.Controls.Add(Me.Label54)
        Me.GroupBox11.Controls.Add(Me.vscBarBorderWidth)
        Me.GroupBox11.Location = New System.Drawing.Point(16, 166)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(276, 43)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Border:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(85, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(38, 14)
        Me.Label38.TabIndex = 161
        Me.Label38.Text = "Alpha:"
        '
        'vscBarBorderColorAlpha
        '
        Me.vscBarBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscBarBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscBarBorderColorAlpha.Name = "vscBarBorderColorAlpha"
        Me.vscBarBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscBarBorderColorAlpha.TabIndex = 1
        Me.vscBarBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdBarBorderColor
        '
        Me.cmdBarBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBarBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBarBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBarBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdBarBorderColor.Name = "cmdBarBorderColor"
        Me.cmdBarBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBarBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdBarBorderColor.TabIndex = 0
        Me.cmdBarBorderColor.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(7, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(35, 14)
        Me.Label53.TabIndex = 132
        Me.Label53.Text = "Color:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(187, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(37, 14)
        Me.Label54.TabIndex = 130
        Me.Label54.Text = "Width:"
        '
        'vscBarBorderWidth
        '
        Me.vscBarBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarBorderWidth.Location = New System.Drawing.Point(224, 14)
        Me.vscBarBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscBarBorderWidth.Name = "vscBarBorderWidth"
        Me.vscBarBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscBarBorderWidth.TabIndex = 2
        Me.vscBarBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscBarBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmbBarOnLibrary)
        Me.GroupBox4.Controls.Add(Me.Label61)
        Me.GroupBox4.Controls.Add(Me.cmdBarOnPicture)
        Me.GroupBox4.Controls.Add(Me.cmdBarOnColor)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 83)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(309, 45)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "On:"
        '
        'cmbBarOnLibrary
        '
        Me.cmbBarOnLibrary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBarOnLibrary.Items.AddRange(New Object() {"0-Custom", "1-Black1", "2-Black2", "3-Blue1", "4-Blue2", "5-Red1", "6-Red2", "7-Yellow1", "8-Yellow2", "9-Thermometer1", "10-Thermometer2"})
        Me.cmbBarOnLibrary.Location = New System.Drawing.Point(52, 14)
        Me.cmbBarOnLibrary.Name = "cmbBarOnLibrary"
        Me.cmbBarOnLibrary.Size = New System.Drawing.Size(80, 22)
        Me.cmbBarOnLibrary.TabIndex = 0
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(8, 18)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(44, 14)
        Me.Label61.TabIndex = 109
        Me.Label61.Text = "Library:"
        '
        'cmdBarOnPicture
        '
        Me.cmdBarOnPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBarOnPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBarOnPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBarOnPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBarOnPicture.Location = New System.Drawing.Point(224, 14)
        Me.cmdBarOnPicture.Name = "cmdBarOnPicture"
        Me.cmdBarOnPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBarOnPicture.Size = New System.Drawing.Size(77, 23)
        Me.cmdBarOnPicture.TabIndex = 2
        Me.cmdBarOnPicture.Text = "Picture"
        Me.cmdBarOnPicture.UseVisualStyleBackColor = False
        '
        'cmdBarOnColor
        '
        Me.cmdBarOnColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBarOnColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBarOnColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBarOnColor.Location = New System.Drawing.Point(177, 14)
        Me.cmdBarOnColor.Name = "cmdBarOnColor"
        Me.cmdBarOnColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBarOnColor.Size = New System.Drawing.Size(26, 23)
        Me.cmdBarOnColor.TabIndex = 1
        Me.cmdBarOnColor.UseVisualStyleBackColor = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(141, 18)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(35, 14)
        Me.Label60.TabIndex = 66
        Me.Label60.Text = "Color:"
        '
        'chkBarPictureTransparent
        '
        Me.chkBarPictureTransparent.AutoSize = True
        Me.chkBarPictureTransparent.Location = New System.Drawing.Point(16, 140)
        Me.chkBarPictureTransparent.Name = "chkBarPictureTransparent"
        Me.chkBarPictureTransparent.Size = New System.Drawing.Size(118, 18)
        Me.chkBarPictureTransparent.TabIndex = 3
        Me.chkBarPictureTransparent.Text = "PictureTransparent"
        Me.chkBarPictureTransparent.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmbBarOffLibrary)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.cmdBarOffPicture)
        Me.GroupBox5.Controls.Add(Me.cmdBarOffColor)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(309, 45)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Off:"
        '
        'cmbBarOffLibrary
        '
        Me.cmbBarOffLibrary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBarOffLibrary.Items.AddRange(New Object() {"0-Custom", "1-Black1", "2-Black2", "3-Blue1", "4-Blue2", "5-Red1", "6-Red2", "7-Yellow1", "8-Yellow2", "9-Thermometer1", "10-Thermometer2"})
        Me.cmbBarOffLibrary.Location = New System.Drawing.Point(52, 14)
        Me.cmbBarOffLibrary.Name = "cmbBarOffLibrary"
        Me.cmbBarOffLibrary.Size = New System.Drawing.Size(80, 22)
        Me.cmbBarOffLibrary.TabIndex = 0
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(8, 18)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(44, 14)
        Me.Label62.TabIndex = 109
        Me.Label62.Text = "Library:"
        '
        'cmdBarOffPicture
        '
        Me.cmdBarOffPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBarOffPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBarOffPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBarOffPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBarOffPicture.Location = New System.Drawing.Point(224, 14)
        Me.cmdBarOffPicture.Name = "cmdBarOffPicture"
        Me.cmdBarOffPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBarOffPicture.Size = New System.Drawing.Size(77, 23)
        Me.cmdBarOffPicture.TabIndex = 2
        Me.cmdBarOffPicture.Text = "Picture"
        Me.cmdBarOffPicture.UseVisualStyleBackColor = False
        '
        'cmdBarOffColor
        '
        Me.cmdBarOffColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBarOffColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBarOffColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBarOffColor.Location = New System.Drawing.Point(177, 14)
        Me.cmdBarOffColor.Name = "cmdBarOffColor"
        Me.cmdBarOffColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBarOffColor.Size = New System.Drawing.Size(26, 23)
        Me.cmdBarOffColor.TabIndex = 1
        Me.cmdBarOffColor.UseVisualStyleBackColor = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(141, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(35, 14)
        Me.Label63.TabIndex = 66
        Me.Label63.Text = "Color:"
        '
        'cmdBarPictureTransColor
        '
        Me.cmdBarPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBarPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBarPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBarPictureTransColor.Location = New System.Drawing.Point(247, 138)
        Me.cmdBarPictureTransColor.Name = "cmdBarPictureTransColor"
        Me.cmdBarPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBarPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdBarPictureTransColor.TabIndex = 4
        Me.cmdBarPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(147, 142)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(96, 14)
        Me.Label27.TabIndex = 200
        Me.Label27.Text = "PictureTransColor:"
        '
        'tabTic
        '
        Me.tabTic.Controls.Add(Me.tabTicProperty)
        Me.tabTic.Controls.Add(Me.lstTicCollection)
        Me.tabTic.Controls.Add(Me.cmdTicRemove)
        Me.tabTic.Controls.Add(Me.cmdTicAdd)
        Me.tabTic.Location = New System.Drawing.Point(4, 21)
        Me.tabTic.Name = "tabTic"
        Me.tabTic.Size = New System.Drawing.Size(410, 285)
        Me.tabTic.TabIndex = 5
        Me.tabTic.Text = "Tic"
        '
        'tabTicProperty
        '
        Me.tabTicProperty.Controls.Add(Me.pagTicGeneral)
        Me.tabTicProperty.Controls.Add(Me.pagTicTic)
        Me.tabTicProperty.Controls.Add(Me.pagTicAppearance)
        Me.tabTicProperty.Location = New System.Drawing.Point(145, 6)
        Me.tabTicProperty.Name = "tabTicProperty"
        Me.tabTicProperty.SelectedIndex = 0
        Me.tabTicProperty.Size = New System.Drawing.Size(262, 270)
        Me.tabTicProperty.TabIndex = 85
        '
        'pagTicGeneral
        '
        Me.pagTicGeneral.Controls.Add(Me.txtTicMinNumber)
        Me.pagTicGeneral.Controls.Add(Me.Label21)
        Me.pagTicGeneral.Controls.Add(Me.GroupBox1)
        Me.pagTicGeneral.Controls.Add(Me.chkTicNumerical)
        Me.pagTicGeneral.Controls.Add(Me.txtTicMaxNumber)
        Me.pagTicGeneral.Controls.Add(Me.txtTicStopValue)
        Me.pagTicGeneral.Controls.Add(Me.Label23)
        Me.pagTicGeneral.Controls.Add(Me.txtTicStartValue)
        Me.pagTicGeneral.Controls.Add(Me.Label20)
        Me.pagTicGeneral.Controls.Add(Me.Label22)
        Me.pagTicGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagTicGeneral.Name = "pagTicGeneral"
        Me.pagTicGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagTicGeneral.Size = New System.Drawing.Size(254, 243)
        Me.pagTicGeneral.TabIndex = 1
        Me.pagTicGeneral.Text = "General"
        Me.pagTicGeneral.UseVisualStyleBackColor = True
        '
        'txtTicMinNumber
        '
        Me.txtTicMinNumber.Location = New System.Drawing.Point(77, 17)
        Me.txtTicMinNumber.Name = "txtTicMinNumber"
        Me.txtTicMinNumber.Size = New System.Drawing.Size(42, 20)
        Me.txtTicMinNumber.TabIndex = 0
        Me.txtTicMinNumber.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(11, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(63, 14)
        Me.Label21.TabIndex = 70
        Me.Label21.Text = "MinNumber:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTicNumberFormat)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.cmdTicNumberFont)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.vscTicNumberPosition)
        Me.GroupBox1.Controls.Add(Me.cmdTicNumberColor)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 86)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(185, 70)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Number:"
        '
        'txtTicNumberFormat
        '
        Me.txtTicNumberFormat.Location = New System.Drawing.Point(134, 40)
        Me.txtTicNumberFormat.Name = "txtTicNumberFormat"
        Me.txtTicNumberFormat.Size = New System.Drawing.Size(44, 20)
        Me.txtTicNumberFormat.TabIndex = 3
        Me.txtTicNumberFormat.Text = "#0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(84, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(43, 14)
        Me.Label19.TabIndex = 86
        Me.Label19.Text = "Format:"
        '
        'cmdTicNumberFont
        '
        Me.cmdTicNumberFont.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTicNumberFont.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTicNumberFont.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTicNumberFont.Location = New System.Drawing.Point(9, 39)
        Me.cmdTicNumberFont.Name = "cmdTicNumberFont"
        Me.cmdTicNumberFont.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicNumberFont.Size = New System.Drawing.Size(61, 23)
        Me.cmdTicNumberFont.TabIndex = 1
        Me.cmdTicNumberFont.Text = "Font..."
        Me.cmdTicNumberFont.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(84, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(47, 14)
        Me.Label35.TabIndex = 67
        Me.Label35.Text = "Position:"
        '
        'vscTicNumberPosition
        '
        Me.vscTicNumberPosition.DecimalPlaces = 2
        Me.vscTicNumberPosition.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicNumberPosition.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscTicNumberPosition.Location = New System.Drawing.Point(134, 14)
        Me.vscTicNumberPosition.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscTicNumberPosition.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscTicNumberPosition.Name = "vscTicNumberPosition"
        Me.vscTicNumberPosition.Size = New System.Drawing.Size(44, 20)
        Me.vscTicNumberPosition.TabIndex = 2
        Me.vscTicNumberPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicNumberPosition.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdTicNumberColor
        '
        Me.cmdTicNumberColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTicNumberColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTicNumberColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTicNumberColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdTicNumberColor.Name = "cmdTicNumberColor"
        Me.cmdTicNumberColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicNumberColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdTicNumberColor.TabIndex = 0
        Me.cmdTicNumberColor.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(8, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(35, 14)
        Me.Label36.TabIndex = 65
        Me.Label36.Text = "Color:"
        '
        'chkTicNumerical
        '
        Me.chkTicNumerical.Location = New System.Drawing.Point(15, 70)
        Me.chkTicNumerical.Name = "chkTicNumerical"
        Me.chkTicNumerical.Size = New System.Drawing.Size(74, 18)
        Me.chkTicNumerical.TabIndex = 4
        Me.chkTicNumerical.Text = "Numerical"
        '
        'txtTicMaxNumber
        '
        Me.txtTicMaxNumber.Location = New System.Drawing.Point(77, 39)
        Me.txtTicMaxNumber.Name = "txtTicMaxNumber"
        Me.txtTicMaxNumber.Size = New System.Drawing.Size(42, 20)
        Me.txtTicMaxNumber.TabIndex = 1
        Me.txtTicMaxNumber.Text = "0"
        '
        'txtTicStopValue
        '
        Me.txtTicStopValue.Location = New System.Drawing.Point(187, 39)
        Me.txtTicStopValue.Name = "txtTicStopValue"
        Me.txtTicStopValue.Size = New System.Drawing.Size(42, 20)
        Me.txtTicStopValue.TabIndex = 3
        Me.txtTicStopValue.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(127, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(60, 14)
        Me.Label23.TabIndex = 76
        Me.Label23.Text = "StopValue:"
        '
        'txtTicStartValue
        '
        Me.txtTicStartValue.Location = New System.Drawing.Point(187, 17)
        Me.txtTicStartValue.Name = "txtTicStartValue"
        Me.txtTicStartValue.Size = New System.Drawing.Size(42, 20)
        Me.txtTicStartValue.TabIndex = 2
        Me.txtTicStartValue.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(11, 41)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(67, 14)
        Me.Label20.TabIndex = 72
        Me.Label20.Text = "MaxNumber:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(127, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(61, 14)
        Me.Label22.TabIndex = 74
        Me.Label22.Text = "StartValue:"
        '
        'pagTicTic
        '
        Me.pagTicTic.Controls.Add(Me.chkTicMajorTicVisible)
        Me.pagTicTic.Controls.Add(Me.vscTicMajorTicNum)
        Me.pagTicTic.Controls.Add(Me.Label77)
        Me.pagTicTic.Controls.Add(Me.vscTicWidth)
        Me.pagTicTic.Controls.Add(Me.Label26)
        Me.pagTicTic.Controls.Add(Me.vscTicInner)
        Me.pagTicTic.Controls.Add(Me.cmbTicShape)
        Me.pagTicTic.Controls.Add(Me.Label18)
        Me.pagTicTic.Controls.Add(Me.Label25)
        Me.pagTicTic.Controls.Add(Me.vscTicOuter)
        Me.pagTicTic.Controls.Add(Me.txtTicNum)
        Me.pagTicTic.Controls.Add(Me.Label12)
        Me.pagTicTic.Controls.Add(Me.Label24)
        Me.pagTicTic.Location = New System.Drawing.Point(4, 23)
        Me.pagTicTic.Name = "pagTicTic"
        Me.pagTicTic.Padding = New System.Windows.Forms.Padding(3)
        Me.pagTicTic.Size = New System.Drawing.Size(254, 243)
        Me.pagTicTic.TabIndex = 3
        Me.pagTicTic.Text = "Tic"
        Me.pagTicTic.UseVisualStyleBackColor = True
        '
        'chkTicMajorTicVisible
        '
        Me.chkTicMajorTicVisible.Location = New System.Drawing.Point(12, 113)
        Me.chkTicMajorTicVisible.Name = "chkTicMajorTicVisible"
        Me.chkTicMajorTicVisible.Size = New System.Drawing.Size(102, 24)
        Me.chkTicMajorTicVisible.TabIndex = 6
        Me.chkTicMajorTicVisible.Text = "MajorTicVisible"
        '
        'vscTicMajorTicNum
        '
        Me.vscTicMajorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicMajorTicNum.Location = New System.Drawing.Point(78, 89)
        Me.vscTicMajorTicNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscTicMajorTicNum.Name = "vscTicMajorTicNum"
        Me.vscTicMajorTicNum.Size = New System.Drawing.Size(42, 20)
        Me.vscTicMajorTicNum.TabIndex = 5
        Me.vscTicMajorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicMajorTicNum.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(9, 91)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(71, 14)
        Me.Label77.TabIndex = 101
        Me.Label77.Text = "MajorTicNum:"
        '
        'vscTicWidth
        '
        Me.vscTicWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicWidth.Location = New System.Drawing.Point(51, 32)
        Me.vscTicWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscTicWidth.Name = "vscTicWidth"
        Me.vscTicWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscTicWidth.TabIndex = 1
        Me.vscTicWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(9, 34)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(37, 14)
        Me.Label26.TabIndex = 82
        Me.Label26.Text = "Width:"
        '
        'vscTicInner
        '
        Me.vscTicInner.DecimalPlaces = 2
        Me.vscTicInner.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicInner.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscTicInner.Location = New System.Drawing.Point(166, 9)
        Me.vscTicInner.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscTicInner.Name = "vscTicInner"
        Me.vscTicInner.Size = New System.Drawing.Size(44, 20)
        Me.vscTicInner.TabIndex = 3
        Me.vscTicInner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicInner.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmbTicShape
        '
        Me.cmbTicShape.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTicShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTicShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTicShape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTicShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-Triangle", "4-Diamond", "5-Trapezoid", "6-Wedge", "7-Star"})
        Me.cmbTicShape.Location = New System.Drawing.Point(51, 54)
        Me.cmbTicShape.Name = "cmbTicShape"
        Me.cmbTicShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTicShape.Size = New System.Drawing.Size(83, 22)
        Me.cmbTicShape.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(124, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(34, 14)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "Inner:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(9, 57)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(41, 14)
        Me.Label25.TabIndex = 80
        Me.Label25.Text = "Shape:"
        '
        'vscTicOuter
        '
        Me.vscTicOuter.DecimalPlaces = 2
        Me.vscTicOuter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicOuter.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscTicOuter.Location = New System.Drawing.Point(166, 31)
        Me.vscTicOuter.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscTicOuter.Name = "vscTicOuter"
        Me.vscTicOuter.Size = New System.Drawing.Size(44, 20)
        Me.vscTicOuter.TabIndex = 4
        Me.vscTicOuter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicOuter.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'txtTicNum
        '
        Me.txtTicNum.Location = New System.Drawing.Point(51, 10)
        Me.txtTicNum.Name = "txtTicNum"
        Me.txtTicNum.Size = New System.Drawing.Size(42, 20)
        Me.txtTicNum.TabIndex = 0
        Me.txtTicNum.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(124, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(37, 14)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "Outer:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(9, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(31, 14)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "Num:"
        '
        'pagTicAppearance
        '
        Me.pagTicAppearance.Controls.Add(Me.Label69)
        Me.pagTicAppearance.Controls.Add(Me.vscTicShadowWidth)
        Me.pagTicAppearance.Controls.Add(Me.cmbTicGradientMode)
        Me.pagTicAppearance.Controls.Add(Me.Label71)
        Me.pagTicAppearance.Controls.Add(Me.cmdTicFillEndColor)
        Me.pagTicAppearance.Controls.Add(Me.Label72)
        Me.pagTicAppearance.Controls.Add(Me.cmdTicFillStartColor)
        Me.pagTicAppearance.Controls.Add(Me.Label73)
        Me.pagTicAppearance.Controls.Add(Me.GroupBox2)
        Me.pagTicAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagTicAppearance.Name = "pagTicAppearance"
        Me.pagTicAppearance.Size = New System.Drawing.Size(254, 243)
        Me.pagTicAppearance.TabIndex = 2
        Me.pagTicAppearance.Text = "Appearance"
        Me.pagTicAppearance.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(14, 160)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(78, 14)
        Me.Label69.TabIndex = 187
        Me.Label69.Text = "ShadowWidth:"
        '
        'vscTicShadowWidth
        '
        Me.vscTicShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicShadowWidth.Location = New System.Drawing.Point(93, 158)
        Me.vscTicShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscTicShadowWidth.Name = "vscTicShadowWidth"
        Me.vscTicShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscTicShadowWidth.TabIndex = 4
        Me.vscTicShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbTicGradientMode
        '
        Me.cmbTicGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTicGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbTicGradientMode.Location = New System.Drawing.Point(80, 66)
        Me.cmbTicGradientMode.Name = "cmbTicGradientMode"
        Me.cmbTicGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbTicGradientMode.TabIndex = 2
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(12, 68)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(51, 14)
        Me.Label71.TabIndex = 186
        Me.Label71.Text = "Gradient:"
        '
        'cmdTicFillEndColor
        '
        Me.cmdTicFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTicFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTicFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTicFillEndColor.Location = New System.Drawing.Point(80, 39)
        Me.cmdTicFillEndColor.Name = "cmdTicFillEndColor"
        Me.cmdTicFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdTicFillEndColor.TabIndex = 1
        Me.cmdTicFillEndColor.UseVisualStyleBackColor = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(12, 42)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(65, 14)
        Me.Label72.TabIndex = 185
        Me.Label72.Text = "FillEndColor:"
        '
        'cmdTicFillStartColor
        '
        Me.cmdTicFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTicFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTicFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTicFillStartColor.Location = New System.Drawing.Point(80, 12)
        Me.cmdTicFillStartColor.Name = "cmdTicFillStartColor"
        Me.cmdTicFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdTicFillStartColor.TabIndex = 0
        Me.cmdTicFillStartColor.UseVisualStyleBackColor = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(12, 15)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(70, 14)
        Me.Label73.TabIndex = 184
        Me.Label73.Text = "FillStartColor:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdTicBorderColor)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.vscTicBorderWidth)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 99)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 44)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Border:"
        '
        'cmdTicBorderColor
        '
        Me.cmdTicBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTicBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTicBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTicBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdTicBorderColor.Name = "cmdTicBorderColor"
        Me.cmdTicBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdTicBorderColor.TabIndex = 0
        Me.cmdTicBorderColor.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(7, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(35, 14)
        Me.Label75.TabIndex = 132
        Me.Label75.Text = "Color:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(85, 17)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(37, 14)
        Me.Label76.TabIndex = 130
        Me.Label76.Text = "Width:"
        '
        'vscTicBorderWidth
        '
        Me.vscTicBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicBorderWidth.Location = New System.Drawing.Point(122, 15)
        Me.vscTicBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscTicBorderWidth.Name = "vscTicBorderWidth"
        Me.vscTicBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscTicBorderWidth.TabIndex = 1
        Me.vscTicBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lstTicCollection
        '
        Me.lstTicCollection.ItemHeight = 14
        Me.lstTicCollection.Location = New System.Drawing.Point(3, 6)
        Me.lstTicCollection.Name = "lstTicCollection"
        Me.lstTicCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstTicCollection.TabIndex = 82
        '
        'cmdTicRemove
        '
        Me.cmdTicRemove.Location = New System.Drawing.Point(73, 254)
        Me.cmdTicRemove.Name = "cmdTicRemove"
        Me.cmdTicRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdTicRemove.TabIndex = 84
        Me.cmdTicRemove.Text = "Remove"
        '
        'cmdTicAdd
        '
        Me.cmdTicAdd.Location = New System.Drawing.Point(3, 254)
        Me.cmdTicAdd.Name = "cmdTicAdd"
        Me.cmdTicAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdTicAdd.TabIndex = 83
        Me.cmdTicAdd.Text = "Add"
        '
        'tabKnob
        '
        Me.tabKnob.Controls.Add(Me.tabKnobPage)
        Me.tabKnob.Location = New System.Drawing.Point(4, 21)
        Me.tabKnob.Name = "tabKnob"
        Me.tabKnob.Size = New System.Drawing.Size(410, 285)
        Me.tabKnob.TabIndex = 6
        Me.tabKnob.Text = "Knob"
        '
        'tabKnobPage
        '
        Me.tabKnobPage.Controls.Add(Me.pagKnobGeneral)
        Me.tabKnobPage.Controls.Add(Me.pagKnobAppearance)
        Me.tabKnobPage.Location = New System.Drawing.Point(10, 12)
        Me.tabKnobPage.Name = "tabKnobPage"
        Me.tabKnobPage.SelectedIndex = 0
        Me.tabKnobPage.Size = New System.Drawing.Size(391, 261)
        Me.tabKnobPage.TabIndex = 122
        '
        'pagKnobGeneral
        '
        Me.pagKnobGeneral.Controls.Add(Me.GroupBox6)
        Me.pagKnobGeneral.Controls.Add(Me.txtValue)
        Me.pagKnobGeneral.Controls.Add(Me.GroupBox3)
        Me.pagKnobGeneral.Controls.Add(Me.Label48)
        Me.pagKnobGeneral.Controls.Add(Me.chkSnapEnabled)
        Me.pagKnobGeneral.Controls.Add(Me.Label49)
        Me.pagKnobGeneral.Controls.Add(Me.txtSnapValue)
        Me.pagKnobGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagKnobGeneral.Name = "pagKnobGeneral"
        Me.pagKnobGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagKnobGeneral.Size = New System.Drawing.Size(383, 234)
        Me.pagKnobGeneral.TabIndex = 0
        Me.pagKnobGeneral.Text = "General"
        Me.pagKnobGeneral.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmbMouseControl)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.vscKnobWidth)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.cmbKnobLibrary)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.cmbKnobShape)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.vscKnobOuter)
        Me.GroupBox6.Controls.Add(Me.vscKnobInner)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(260, 97)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Knob:"
        '
        'cmbMouseControl
        '
        Me.cmbMouseControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMouseControl.Items.AddRange(New Object() {"0-None", "1-Relative", "2-SnapTo"})
        Me.cmbMouseControl.Location = New System.Drawing.Point(86, 66)
        Me.cmbMouseControl.Name = "cmbMouseControl"
        Me.cmbMouseControl.Size = New System.Drawing.Size(70, 22)
        Me.cmbMouseControl.TabIndex = 2
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(8, 70)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(76, 14)
        Me.Label47.TabIndex = 128
        Me.Label47.Text = "MouseControl:"
        '
        'vscKnobWidth
        '
        Me.vscKnobWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobWidth.Location = New System.Drawing.Point(208, 68)
        Me.vscKnobWidth.Name = "vscKnobWidth"
        Me.vscKnobWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobWidth.TabIndex = 5
        Me.vscKnobWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(170, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(37, 14)
        Me.Label46.TabIndex = 126
        Me.Label46.Text = "Width:"
        '
        'cmbKnobLibrary
        '
        Me.cmbKnobLibrary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKnobLibrary.Items.AddRange(New Object() {"0-Custom", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28"})
        Me.cmbKnobLibrary.Location = New System.Drawing.Point(86, 15)
        Me.cmbKnobLibrary.Name = "cmbKnobLibrary"
        Me.cmbKnobLibrary.Size = New System.Drawing.Size(70, 22)
        Me.cmbKnobLibrary.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(8, 18)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(44, 14)
        Me.Label40.TabIndex = 124
        Me.Label40.Text = "Library:"
        '
        'cmbKnobShape
        '
        Me.cmbKnobShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKnobShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-Triangle", "4-Diamond", "5-Trapezoid", "6-Wedge", "7-Star"})
        Me.cmbKnobShape.Location = New System.Drawing.Point(86, 40)
        Me.cmbKnobShape.Name = "cmbKnobShape"
        Me.cmbKnobShape.Size = New System.Drawing.Size(70, 22)
        Me.cmbKnobShape.TabIndex = 1
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(8, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(41, 14)
        Me.Label39.TabIndex = 122
        Me.Label39.Text = "Shape:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(170, 43)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 14)
        Me.Label28.TabIndex = 117
        Me.Label28.Text = "Outer:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(170, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 14)
        Me.Label37.TabIndex = 116
        Me.Label37.Text = "Inner:"
        '
        'vscKnobOuter
        '
        Me.vscKnobOuter.DecimalPlaces = 2
        Me.vscKnobOuter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobOuter.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscKnobOuter.Location = New System.Drawing.Point(208, 41)
        Me.vscKnobOuter.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscKnobOuter.Name = "vscKnobOuter"
        Me.vscKnobOuter.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobOuter.TabIndex = 4
        Me.vscKnobOuter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscKnobOuter.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscKnobInner
        '
        Me.vscKnobInner.DecimalPlaces = 2
        Me.vscKnobInner.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobInner.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscKnobInner.Location = New System.Drawing.Point(208, 14)
        Me.vscKnobInner.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscKnobInner.Name = "vscKnobInner"
        Me.vscKnobInner.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobInner.TabIndex = 3
        Me.vscKnobInner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscKnobInner.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(44, 205)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(42, 20)
        Me.txtValue.TabIndex = 4
        Me.txtValue.Text = "0"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtDigitalFormat)
        Me.GroupBox3.Controls.Add(Me.cmbDigitalStyle)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.cmdDigitalFont)
        Me.GroupBox3.Controls.Add(Me.cmdDigitalColor)
        Me.GroupBox3.Controls.Add(Me.vscDigitalY)
        Me.GroupBox3.Controls.Add(Me.vscDigitalX)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 106)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(229, 93)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Digital:"
        '
        'txtDigitalFormat
        '
        Me.txtDigitalFormat.Location = New System.Drawing.Point(150, 38)
        Me.txtDigitalFormat.Name = "txtDigitalFormat"
        Me.txtDigitalFormat.Size = New System.Drawing.Size(70, 20)
        Me.txtDigitalFormat.TabIndex = 4
        '
        'cmbDigitalStyle
        '
        Me.cmbDigitalStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDigitalStyle.Items.AddRange(New Object() {"0-None", "1-Fixed", "2-Floating"})
        Me.cmbDigitalStyle.Location = New System.Drawing.Point(150, 14)
        Me.cmbDigitalStyle.Name = "cmbDigitalStyle"
        Me.cmbDigitalStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbDigitalStyle.TabIndex = 3
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(105, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(34, 14)
        Me.Label41.TabIndex = 48
        Me.Label41.Text = "Style:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 66)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 14)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "Color:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(10, 40)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 14)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Y:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 14)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "X:"
        '
        'cmdDigitalFont
        '
        Me.cmdDigitalFont.Location = New System.Drawing.Point(108, 62)
        Me.cmdDigitalFont.Name = "cmdDigitalFont"
        Me.cmdDigitalFont.Size = New System.Drawing.Size(68, 23)
        Me.cmdDigitalFont.TabIndex = 5
        Me.cmdDigitalFont.Text = "Font..."
        '
        'cmdDigitalColor
        '
        Me.cmdDigitalColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDigitalColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDigitalColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDigitalColor.Location = New System.Drawing.Point(47, 62)
        Me.cmdDigitalColor.Name = "cmdDigitalColor"
        Me.cmdDigitalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDigitalColor.Size = New System.Drawing.Size(26, 23)
        Me.cmdDigitalColor.TabIndex = 2
        Me.cmdDigitalColor.UseVisualStyleBackColor = False
        '
        'vscDigitalY
        '
        Me.vscDigitalY.DecimalPlaces = 2
        Me.vscDigitalY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitalY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscDigitalY.Location = New System.Drawing.Point(47, 38)
        Me.vscDigitalY.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscDigitalY.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscDigitalY.Name = "vscDigitalY"
        Me.vscDigitalY.Size = New System.Drawing.Size(44, 20)
        Me.vscDigitalY.TabIndex = 1
        Me.vscDigitalY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscDigitalY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscDigitalX
        '
        Me.vscDigitalX.DecimalPlaces = 2
        Me.vscDigitalX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitalX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscDigitalX.Location = New System.Drawing.Point(47, 14)
        Me.vscDigitalX.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscDigitalX.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscDigitalX.Name = "vscDigitalX"
        Me.vscDigitalX.Size = New System.Drawing.Size(44, 20)
        Me.vscDigitalX.TabIndex = 0
        Me.vscDigitalX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscDigitalX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(105, 41)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 14)
        Me.Label43.TabIndex = 46
        Me.Label43.Text = "Format:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(5, 206)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(38, 14)
        Me.Label48.TabIndex = 121
        Me.Label48.Text = "Value:"
        '
        'chkSnapEnabled
        '
        Me.chkSnapEnabled.Location = New System.Drawing.Point(272, 46)
        Me.chkSnapEnabled.Name = "chkSnapEnabled"
        Me.chkSnapEnabled.Size = New System.Drawing.Size(94, 22)
        Me.chkSnapEnabled.TabIndex = 2
        Me.chkSnapEnabled.Text = "SnapEnabled"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(270, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(63, 14)
        Me.Label49.TabIndex = 118
        Me.Label49.Text = "SnapValue:"
        '
        'txtSnapValue
        '
        Me.txtSnapValue.Location = New System.Drawing.Point(336, 20)
        Me.txtSnapValue.Name = "txtSnapValue"
        Me.txtSnapValue.Size = New System.Drawing.Size(42, 20)
        Me.txtSnapValue.TabIndex = 1
        Me.txtSnapValue.Text = "0"
        '
        'pagKnobAppearance
        '
        Me.pagKnobAppearance.Controls.Add(Me.chkKnobPictureTransparent)
        Me.pagKnobAppearance.Controls.Add(Me.cmdKnobPictureTransColor)
        Me.pagKnobAppearance.Controls.Add(Me.Label70)
        Me.pagKnobAppearance.Controls.Add(Me.cmdKnobPicture)
        Me.pagKnobAppearance.Controls.Add(Me.Label120)
        Me.pagKnobAppearance.Controls.Add(Me.vscKnobFillEndColorAlpha)
        Me.pagKnobAppearance.Controls.Add(Me.Label119)
        Me.pagKnobAppearance.Controls.Add(Me.vscKnobFillStartColorAlpha)
        Me.pagKnobAppearance.Controls.Add(Me.Label13)
        Me.pagKnobAppearance.Controls.Add(Me.vscKnobShadowWidth)
        Me.pagKnobAppearance.Controls.Add(Me.cmbKnobGradientMode)
        Me.pagKnobAppearance.Controls.Add(Me.Label82)
        Me.pagKnobAppearance.Controls.Add(Me.cmdKnobFillEndColor)
        Me.pagKnobAppearance.Controls.Add(Me.Label81)
        Me.pagKnobAppearance.Controls.Add(Me.cmdKnobFillStartColor)
        Me.pagKnobAppearance.Controls.Add(Me.Label80)
        Me.pagKnobAppearance.Controls.Add(Me.GroupBox10)
        Me.pagKnobAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagKnobAppearance.Name = "pagKnobAppearance"
        Me.pagKnobAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagKnobAppearance.Size = New System.Drawing.Size(383, 234)
        Me.pagKnobAppearance.TabIndex = 1
        Me.pagKnobAppearance.Text = "Appearance"
        Me.pagKnobAppearance.UseVisualStyleBackColor = True
        '
        'chkKnobPictureTransparent
        '
        Me.chkKnobPictureTransparent.AutoSize = True
        Me.chkKnobPictureTransparent.Location = New System.Drawing.Point(97, 97)
        Me.chkKnobPictureTransparent.Name = "chkKnobPictureTransparent"
        Me.chkKnobPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkKnobPictureTransparent.TabIndex = 187
        Me.chkKnobPictureTransparent.Text = "Transparent"
        Me.chkKnobPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdKnobPictureTransColor
        '
        Me.cmdKnobPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobPictureTransColor.Location = New System.Drawing.Point(215, 95)
        Me.cmdKnobPictureTransColor.Name = "cmdKnobPictureTransColor"
        Me.cmdKnobPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdKnobPictureTransColor.TabIndex = 188
        Me.cmdKnobPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(181, 99)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(35, 14)
        Me.Label70.TabIndex = 197
        Me.Label70.Text = "Color:"
        '
        'cmdKnobPicture
        '
        Me.cmdKnobPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKnobPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobPicture.Location = New System.Drawing.Point(9, 92)
        Me.cmdKnobPicture.Name = "cmdKnobPicture"
        Me.cmdKnobPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdKnobPicture.TabIndex = 186
        Me.cmdKnobPicture.Text = "Picture"
        Me.cmdKnobPicture.UseVisualStyleBackColor = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(111, 41)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(38, 14)
        Me.Label120.TabIndex = 196
        Me.Label120.Text = "Alpha:"
        '
        'vscKnobFillEndColorAlpha
        '
        Me.vscKnobFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobFillEndColorAlpha.Location = New System.Drawing.Point(151, 39)
        Me.vscKnobFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscKnobFillEndColorAlpha.Name = "vscKnobFillEndColorAlpha"
        Me.vscKnobFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobFillEndColorAlpha.TabIndex = 184
        Me.vscKnobFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(111, 14)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(38, 14)
        Me.Label119.TabIndex = 195
        Me.Label119.Text = "Alpha:"
        '
        'vscKnobFillStartColorAlpha
        '
        Me.vscKnobFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobFillStartColorAlpha.Location = New System.Drawing.Point(151, 12)
        Me.vscKnobFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscKnobFillStartColorAlpha.Name = "vscKnobFillStartColorAlpha"
        Me.vscKnobFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobFillStartColorAlpha.TabIndex = 182
        Me.vscKnobFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(9, 202)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(78, 14)
        Me.Label13.TabIndex = 194
        Me.Label13.Text = "ShadowWidth:"
        '
        'vscKnobShadowWidth
        '
        Me.vscKnobShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobShadowWidth.Location = New System.Drawing.Point(88, 200)
        Me.vscKnobShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscKnobShadowWidth.Name = "vscKnobShadowWidth"
        Me.vscKnobShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobShadowWidth.TabIndex = 190
        Me.vscKnobShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKnobGradientMode
        '
        Me.cmbKnobGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKnobGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbKnobGradientMode.Location = New System.Drawing.Point(74, 65)
        Me.cmbKnobGradientMode.Name = "cmbKnobGradientMode"
        Me.cmbKnobGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbKnobGradientMode.TabIndex = 185
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(6, 67)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(51, 14)
        Me.Label82.TabIndex = 193
        Me.Label82.Text = "Gradient:"
        '
        'cmdKnobFillEndColor
        '
        Me.cmdKnobFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobFillEndColor.Location = New System.Drawing.Point(74, 38)
        Me.cmdKnobFillEndColor.Name = "cmdKnobFillEndColor"
        Me.cmdKnobFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdKnobFillEndColor.TabIndex = 183
        Me.cmdKnobFillEndColor.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(6, 41)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(65, 14)
        Me.Label81.TabIndex = 192
        Me.Label81.Text = "FillEndColor:"
        '
        'cmdKnobFillStartColor
        '
        Me.cmdKnobFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobFillStartColor.Location = New System.Drawing.Point(74, 11)
        Me.cmdKnobFillStartColor.Name = "cmdKnobFillStartColor"
        Me.cmdKnobFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdKnobFillStartColor.TabIndex = 181
        Me.cmdKnobFillStartColor.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 14)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(70, 14)
        Me.Label80.TabIndex = 191
        Me.Label80.Text = "FillStartColor:"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label121)
        Me.GroupBox10.Controls.Add(Me.vscKnobBorderColorAlpha)
        Me.GroupBox10.Controls.Add(Me.cmdKnobBorderColor)
        Me.GroupBox10.Controls.Add(Me.Label79)
        Me.GroupBox10.Controls.Add(Me.Label78)
        Me.GroupBox10.Controls.Add(Me.vscKnobBorderWidth)
        Me.GroupBox10.Location = New System.Drawing.Point(9, 124)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox10.TabIndex = 189
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Border:"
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
        'vscKnobBorderColorAlpha
        '
        Me.vscKnobBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscKnobBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscKnobBorderColorAlpha.Name = "vscKnobBorderColorAlpha"
        Me.vscKnobBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobBorderColorAlpha.TabIndex = 1
        Me.vscKnobBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdKnobBorderColor
        '
        Me.cmdKnobBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdKnobBorderColor.Name = "cmdKnobBorderColor"
        Me.cmdKnobBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdKnobBorderColor.TabIndex = 0
        Me.cmdKnobBorderColor.UseVisualStyleBackColor = False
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
        'vscKnobBorderWidth
        '
        Me.vscKnobBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobBorderWidth.Location = New System.Drawing.Point(44, 40)
        Me.vscKnobBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscKnobBorderWidth.Name = "vscKnobBorderWidth"
        Me.vscKnobBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobBorderWidth.TabIndex = 2
        Me.vscKnobBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscKnobBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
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
        '
        'tabCaptionPage
        '
        Me.tabCaptionPage.Controls.Add(Me.pagCaptionGeneral)
        Me.tabCaptionPage.Controls.Add(Me.pagCaptionAppearance)
        Me.tabCaptionPage.Location = New System.Drawing.Point(144, 6)
        Me.tabCaptionPage.Name = "tabCaptionPage"
        Me.tabCaptionPage.SelectedIndex = 0
        Me.tabCaptionPage.Size = New System.Drawing.Size(264, 270)
        Me.tabCaptionPage.TabIndex = 15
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
        Me.pagCaptionAppearance.Controls.Add(Me.GroupBox8)
        Me.pagCaptionAppearance.Controls.Add(Me.cmbCaptionStyle)
        Me.pagCaptionAppearance.Controls.Add(Me.Label122)
        Me.pagCaptionAppearance.Controls.Add(Me.cmdCaptionColor)
        Me.pagCaptionAppearance.Controls.Add(Me.Label52)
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
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackFillEndColorAlpha)
        Me.GroupBox9.Controls.Add(Me.Label50)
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
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(120, 39)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(38, 14)
        Me.Label33.TabIndex = 159
        Me.Label33.Text = "Alpha:"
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
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(120, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(38, 14)
        Me.Label50.TabIndex = 157
        Me.Label50.Text = "Alpha:"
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
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Controls.Add(Me.vscCaptionBorderColorAlpha)
        Me.GroupBox8.Controls.Add(Me.cmdCaptionBorderColor)
        Me.GroupBox8.Controls.Add(Me.Label106)
        Me.GroupBox8.Controls.Add(Me.Label107)
        Me.GroupBox8.Controls.Add(Me.vscCaptionBorderWidth)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 172)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(174, 66)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Border:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(82, 15)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(38, 14)
        Me.Label51.TabIndex = 159
        Me.Label51.Text = "Alpha:"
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
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(9, 11)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(35, 14)
        Me.Label52.TabIndex = 42
        Me.Label52.Text = "Color:"
        '
        'lstCaptionCollection
        '
        Me.lstCaptionCollection.ItemHeight = 14
        Me.lstCaptionCollection.Location = New System.Drawing.Point(2, 6)
        Me.lstCaptionCollection.Name = "lstCaptionCollection"
        Me.lstCaptionCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstCaptionCollection.TabIndex = 12
        '
        'cmdCaptionRemove
        '
        Me.cmdCaptionRemove.Location = New System.Drawing.Point(72, 254)
        Me.cmdCaptionRemove.Name = "cmdCaptionRemove"
        Me.cmdCaptionRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionRemove.TabIndex = 14
        Me.cmdCaptionRemove.Text = "Remove"
        '
        'cmdCaptionAdd
        '
        Me.cmdCaptionAdd.Location = New System.Drawing.Point(2, 254)
        Me.cmdCaptionAdd.Name = "cmdCaptionAdd"
        Me.cmdCaptionAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionAdd.TabIndex = 13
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
        Me.ClientSize = New System.Drawing.Size(441, 353)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.tabPropertyPages)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPropertyPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PropertyPage"
        Me.tabPropertyPages.ResumeLayout(False)
        Me.tabSELVENO.ResumeLayout(False)
        Me.tabSELVENO.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBackground.ResumeLayout(False)
        Me.tabBackground.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBar.ResumeLayout(False)
        Me.tabBarPage.ResumeLayout(False)
        Me.pagBarGeneral.ResumeLayout(False)
        Me.pagBarGeneral.PerformLayout()
        CType(Me.vscBarOuter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarInner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarStop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagBarAppearance.ResumeLayout(False)
        Me.pagBarAppearance.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.vscBarBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tabTic.ResumeLayout(False)
        Me.tabTicProperty.ResumeLayout(False)
        Me.pagTicGeneral.ResumeLayout(False)
        Me.pagTicGeneral.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.vscTicNumberPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagTicTic.ResumeLayout(False)
        Me.pagTicTic.PerformLayout()
        CType(Me.vscTicMajorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicInner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicOuter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagTicAppearance.ResumeLayout(False)
        Me.pagTicAppearance.PerformLayout()
        CType(Me.vscTicShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.vscTicBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKnob.ResumeLayout(False)
        Me.tabKnobPage.ResumeLayout(False)
        Me.pagKnobGeneral.ResumeLayout(False)
        Me.pagKnobGeneral.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.vscKnobWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobOuter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobInner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.vscDigitalY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscDigitalX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagKnobAppearance.ResumeLayout(False)
        Me.pagKnobAppearance.PerformLayout()
        CType(Me.vscKnobFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.vscKnobBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.vscCaptionBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
