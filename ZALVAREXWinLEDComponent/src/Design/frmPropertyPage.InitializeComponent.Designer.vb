Namespace Design

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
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
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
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
        Me.Label24 = New System.Windows.Forms.Label()
        Me.vscPosY = New System.Windows.Forms.NumericUpDown()
        Me.cmbValueMode = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbSizeMode = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbOrientation = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkMouseControl = New System.Windows.Forms.CheckBox()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.vscPosX = New System.Windows.Forms.NumericUpDown()
        Me.cmbDirection = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tabLED = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.vscLedSeparation = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.vscLedHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.vscLedWidth = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.vscLedStyleID = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lstLEDCollection = New System.Windows.Forms.ListBox()
        Me.cmdLEDRemove = New System.Windows.Forms.Button()
        Me.cmdLEDAdd = New System.Windows.Forms.Button()
        Me.tabLedStyle = New System.Windows.Forms.TabPage()
        Me.chkLEDStylePictureTransparent = New System.Windows.Forms.CheckBox()
        Me.cmdLEDStylePictureTransColor = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.cmbLedStyleLibrary = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbLedStyleShape = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmdLedStyleOffPicture = New System.Windows.Forms.Button()
        Me.cmdLedStyleOffColor = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmdLedStyleOnPicture = New System.Windows.Forms.Button()
        Me.cmdLedStyleOnColor = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lstLedStyleCollection = New System.Windows.Forms.ListBox()
        Me.cmdLedStyleRemove = New System.Windows.Forms.Button()
        Me.cmdLedStyleAdd = New System.Windows.Forms.Button()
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
        Me.GroupBox7.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeneral.SuspendLayout()
        CType(Me.vscPosY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscPosX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLED.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.vscLedSeparation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLedHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLedWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscLedStyleID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLedStyle.SuspendLayout()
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
        Me.tabPropertyPages.Controls.Add(Me.tabLED)
        Me.tabPropertyPages.Controls.Add(Me.tabLedStyle)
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
        Me.lblHomePage.Text = "http://www.zalvarex.com"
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
        Me.lblTitle5.Text = "Please visit Fabrikam Labs web site:"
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
        Me.lblTitle0.Size = New System.Drawing.Size(149, 14)
        Me.lblTitle0.TabIndex = 6
        Me.lblTitle0.Text = "SELVENO LED .NET Component 3.0"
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
        Me.cmbEffect.TabIndex = 163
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
        Me.Label129.TabIndex = 165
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
        Me.tabGeneral.Controls.Add(Me.Label24)
        Me.tabGeneral.Controls.Add(Me.vscPosY)
        Me.tabGeneral.Controls.Add(Me.cmbValueMode)
        Me.tabGeneral.Controls.Add(Me.Label17)
        Me.tabGeneral.Controls.Add(Me.cmbSizeMode)
        Me.tabGeneral.Controls.Add(Me.Label16)
        Me.tabGeneral.Controls.Add(Me.cmbOrientation)
        Me.tabGeneral.Controls.Add(Me.Label13)
        Me.tabGeneral.Controls.Add(Me.chkMouseControl)
        Me.tabGeneral.Controls.Add(Me.txtValue)
        Me.tabGeneral.Controls.Add(Me.Label12)
        Me.tabGeneral.Controls.Add(Me.Label11)
        Me.tabGeneral.Controls.Add(Me.vscPosX)
        Me.tabGeneral.Controls.Add(Me.cmbDirection)
        Me.tabGeneral.Controls.Add(Me.Label10)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 21)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(410, 285)
        Me.tabGeneral.TabIndex = 1
        Me.tabGeneral.Text = "General"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(196, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 14)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "PosY:"
        '
        'vscPosY
        '
        Me.vscPosY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPosY.Location = New System.Drawing.Point(234, 54)
        Me.vscPosY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscPosY.Name = "vscPosY"
        Me.vscPosY.Size = New System.Drawing.Size(42, 20)
        Me.vscPosY.TabIndex = 5
        Me.vscPosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbValueMode
        '
        Me.cmbValueMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbValueMode.Items.AddRange(New Object() {"0-Value", "1-BitWise"})
        Me.cmbValueMode.Location = New System.Drawing.Point(90, 114)
        Me.cmbValueMode.Name = "cmbValueMode"
        Me.cmbValueMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbValueMode.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(24, 116)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(64, 14)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "ValueMode:"
        '
        'cmbSizeMode
        '
        Me.cmbSizeMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSizeMode.Items.AddRange(New Object() {"0-None", "1-LED", "2-Control"})
        Me.cmbSizeMode.Location = New System.Drawing.Point(90, 84)
        Me.cmbSizeMode.Name = "cmbSizeMode"
        Me.cmbSizeMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbSizeMode.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(24, 86)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(57, 14)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "SizeMode:"
        '
        'cmbOrientation
        '
        Me.cmbOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrientation.Items.AddRange(New Object() {"0-Horizontal", "1-Vertical"})
        Me.cmbOrientation.Location = New System.Drawing.Point(90, 24)
        Me.cmbOrientation.Name = "cmbOrientation"
        Me.cmbOrientation.Size = New System.Drawing.Size(81, 22)
        Me.cmbOrientation.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(24, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(62, 14)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "Orientation:"
        '
        'chkMouseControl
        '
        Me.chkMouseControl.Location = New System.Drawing.Point(198, 116)
        Me.chkMouseControl.Name = "chkMouseControl"
        Me.chkMouseControl.Size = New System.Drawing.Size(98, 16)
        Me.chkMouseControl.TabIndex = 7
        Me.chkMouseControl.Text = "MouseControl"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(234, 84)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(42, 20)
        Me.txtValue.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(196, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(38, 14)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "Value:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(196, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 14)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "PosX:"
        '
        'vscPosX
        '
        Me.vscPosX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPosX.Location = New System.Drawing.Point(234, 24)
        Me.vscPosX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscPosX.Name = "vscPosX"
        Me.vscPosX.Size = New System.Drawing.Size(42, 20)
        Me.vscPosX.TabIndex = 4
        Me.vscPosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbDirection
        '
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.Items.AddRange(New Object() {"0-Forward", "1-Backward"})
        Me.cmbDirection.Location = New System.Drawing.Point(90, 54)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.Size = New System.Drawing.Size(81, 22)
        Me.cmbDirection.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(24, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(52, 14)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Direction:"
        '
        'tabLED
        '
        Me.tabLED.Controls.Add(Me.GroupBox1)
        Me.tabLED.Controls.Add(Me.lstLEDCollection)
        Me.tabLED.Controls.Add(Me.cmdLEDRemove)
        Me.tabLED.Controls.Add(Me.cmdLEDAdd)
        Me.tabLED.Location = New System.Drawing.Point(4, 21)
        Me.tabLED.Name = "tabLED"
        Me.tabLED.Size = New System.Drawing.Size(410, 285)
        Me.tabLED.TabIndex = 5
        Me.tabLED.Text = "LED"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.vscLedSeparation)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.vscLedHeight)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.vscLedWidth)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.vscLedStyleID)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Location = New System.Drawing.Point(159, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 71)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "LED:"
        '
        'vscLedSeparation
        '
        Me.vscLedSeparation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLedSeparation.Location = New System.Drawing.Point(72, 42)
        Me.vscLedSeparation.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscLedSeparation.Name = "vscLedSeparation"
        Me.vscLedSeparation.Size = New System.Drawing.Size(42, 20)
        Me.vscLedSeparation.TabIndex = 1
        Me.vscLedSeparation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(62, 14)
        Me.Label18.TabIndex = 113
        Me.Label18.Text = "Separation:"
        '
        'vscLedHeight
        '
        Me.vscLedHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLedHeight.Location = New System.Drawing.Point(174, 42)
        Me.vscLedHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscLedHeight.Name = "vscLedHeight"
        Me.vscLedHeight.Size = New System.Drawing.Size(42, 20)
        Me.vscLedHeight.TabIndex = 3
        Me.vscLedHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(132, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(40, 14)
        Me.Label15.TabIndex = 111
        Me.Label15.Text = "Height:"
        '
        'vscLedWidth
        '
        Me.vscLedWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLedWidth.Location = New System.Drawing.Point(174, 14)
        Me.vscLedWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscLedWidth.Name = "vscLedWidth"
        Me.vscLedWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscLedWidth.TabIndex = 2
        Me.vscLedWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(132, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(37, 14)
        Me.Label14.TabIndex = 109
        Me.Label14.Text = "Width:"
        '
        'vscLedStyleID
        '
        Me.vscLedStyleID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLedStyleID.Location = New System.Drawing.Point(72, 14)
        Me.vscLedStyleID.Name = "vscLedStyleID"
        Me.vscLedStyleID.Size = New System.Drawing.Size(42, 20)
        Me.vscLedStyleID.TabIndex = 0
        Me.vscLedStyleID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(43, 14)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "StyleID:"
        '
        'lstLEDCollection
        '
        Me.lstLEDCollection.ItemHeight = 14
        Me.lstLEDCollection.Location = New System.Drawing.Point(7, 6)
        Me.lstLEDCollection.Name = "lstLEDCollection"
        Me.lstLEDCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstLEDCollection.TabIndex = 0
        '
        'cmdLEDRemove
        '
        Me.cmdLEDRemove.Location = New System.Drawing.Point(77, 254)
        Me.cmdLEDRemove.Name = "cmdLEDRemove"
        Me.cmdLEDRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdLEDRemove.TabIndex = 2
        Me.cmdLEDRemove.Text = "Remove"
        '
        'cmdLEDAdd
        '
        Me.cmdLEDAdd.Location = New System.Drawing.Point(7, 254)
        Me.cmdLEDAdd.Name = "cmdLEDAdd"
        Me.cmdLEDAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdLEDAdd.TabIndex = 1
        Me.cmdLEDAdd.Text = "Add"
        '
        'tabLedStyle
        '
        Me.tabLedStyle.Controls.Add(Me.chkLEDStylePictureTransparent)
        Me.tabLedStyle.Controls.Add(Me.cmdLEDStylePictureTransColor)
        Me.tabLedStyle.Controls.Add(Me.Label70)
        Me.tabLedStyle.Controls.Add(Me.cmbLedStyleLibrary)
        Me.tabLedStyle.Controls.Add(Me.Label23)
        Me.tabLedStyle.Controls.Add(Me.cmbLedStyleShape)
        Me.tabLedStyle.Controls.Add(Me.Label21)
        Me.tabLedStyle.Controls.Add(Me.cmdLedStyleOffPicture)
        Me.tabLedStyle.Controls.Add(Me.cmdLedStyleOffColor)
        Me.tabLedStyle.Controls.Add(Me.Label20)
        Me.tabLedStyle.Controls.Add(Me.cmdLedStyleOnPicture)
        Me.tabLedStyle.Controls.Add(Me.cmdLedStyleOnColor)
        Me.tabLedStyle.Controls.Add(Me.Label19)
        Me.tabLedStyle.Controls.Add(Me.lstLedStyleCollection)
        Me.tabLedStyle.Controls.Add(Me.cmdLedStyleRemove)
        Me.tabLedStyle.Controls.Add(Me.cmdLedStyleAdd)
        Me.tabLedStyle.Location = New System.Drawing.Point(4, 21)
        Me.tabLedStyle.Name = "tabLedStyle"
        Me.tabLedStyle.Size = New System.Drawing.Size(410, 285)
        Me.tabLedStyle.TabIndex = 7
        Me.tabLedStyle.Text = "LEDStyle"
        '
        'chkLEDStylePictureTransparent
        '
        Me.chkLEDStylePictureTransparent.AutoSize = True
        Me.chkLEDStylePictureTransparent.Location = New System.Drawing.Point(156, 127)
        Me.chkLEDStylePictureTransparent.Name = "chkLEDStylePictureTransparent"
        Me.chkLEDStylePictureTransparent.Size = New System.Drawing.Size(118, 18)
        Me.chkLEDStylePictureTransparent.TabIndex = 9
        Me.chkLEDStylePictureTransparent.Text = "PictureTransparent"
        Me.chkLEDStylePictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdLEDStylePictureTransColor
        '
        Me.cmdLEDStylePictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLEDStylePictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLEDStylePictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLEDStylePictureTransColor.Location = New System.Drawing.Point(281, 146)
        Me.cmdLEDStylePictureTransColor.Name = "cmdLEDStylePictureTransColor"
        Me.cmdLEDStylePictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLEDStylePictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLEDStylePictureTransColor.TabIndex = 10
        Me.cmdLEDStylePictureTransColor.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(154, 150)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(127, 14)
        Me.Label70.TabIndex = 200
        Me.Label70.Text = "PictureTransparentColor:"
        '
        'cmbLedStyleLibrary
        '
        Me.cmbLedStyleLibrary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLedStyleLibrary.Items.AddRange(New Object() {"0-Custom", "1-RedLamp1", "2-GreenLamp1", "3-BlueLamp1", "4-YellowLamp1", "5-RedLamp2", "6-GreenLamp2", "7-BlueLamp2", "8-RedLED1", "9-GreenLED1", "10-BlueLED1", "11-YellowLED1", "12-RedLED2", "13-GreenLED2", "14-BlueLED2", "15-YellowLED2", "16-Switich1", "17-Switich2"})
        Me.cmbLedStyleLibrary.Location = New System.Drawing.Point(208, 36)
        Me.cmbLedStyleLibrary.Name = "cmbLedStyleLibrary"
        Me.cmbLedStyleLibrary.Size = New System.Drawing.Size(124, 22)
        Me.cmbLedStyleLibrary.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(156, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(44, 14)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Library:"
        '
        'cmbLedStyleShape
        '
        Me.cmbLedStyleShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLedStyleShape.Items.AddRange(New Object() {"0-Rectangle", "1-Ellipse", "2-RoundRectangle"})
        Me.cmbLedStyleShape.Location = New System.Drawing.Point(208, 8)
        Me.cmbLedStyleShape.Name = "cmbLedStyleShape"
        Me.cmbLedStyleShape.Size = New System.Drawing.Size(124, 22)
        Me.cmbLedStyleShape.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(156, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(41, 14)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Shape:"
        '
        'cmdLedStyleOffPicture
        '
        Me.cmdLedStyleOffPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLedStyleOffPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLedStyleOffPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLedStyleOffPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLedStyleOffPicture.Location = New System.Drawing.Point(156, 93)
        Me.cmdLedStyleOffPicture.Name = "cmdLedStyleOffPicture"
        Me.cmdLedStyleOffPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLedStyleOffPicture.Size = New System.Drawing.Size(80, 23)
        Me.cmdLedStyleOffPicture.TabIndex = 7
        Me.cmdLedStyleOffPicture.Text = "OffPicture"
        Me.cmdLedStyleOffPicture.UseVisualStyleBackColor = False
        '
        'cmdLedStyleOffColor
        '
        Me.cmdLedStyleOffColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLedStyleOffColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLedStyleOffColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLedStyleOffColor.Location = New System.Drawing.Point(208, 64)
        Me.cmdLedStyleOffColor.Name = "cmdLedStyleOffColor"
        Me.cmdLedStyleOffColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLedStyleOffColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLedStyleOffColor.TabIndex = 5
        Me.cmdLedStyleOffColor.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(156, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(51, 14)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "OffColor:"
        '
        'cmdLedStyleOnPicture
        '
        Me.cmdLedStyleOnPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLedStyleOnPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLedStyleOnPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLedStyleOnPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLedStyleOnPicture.Location = New System.Drawing.Point(252, 93)
        Me.cmdLedStyleOnPicture.Name = "cmdLedStyleOnPicture"
        Me.cmdLedStyleOnPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLedStyleOnPicture.Size = New System.Drawing.Size(80, 23)
        Me.cmdLedStyleOnPicture.TabIndex = 8
        Me.cmdLedStyleOnPicture.Text = "OnPicture"
        Me.cmdLedStyleOnPicture.UseVisualStyleBackColor = False
        '
        'cmdLedStyleOnColor
        '
        Me.cmdLedStyleOnColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLedStyleOnColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLedStyleOnColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLedStyleOnColor.Location = New System.Drawing.Point(306, 64)
        Me.cmdLedStyleOnColor.Name = "cmdLedStyleOnColor"
        Me.cmdLedStyleOnColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLedStyleOnColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLedStyleOnColor.TabIndex = 6
        Me.cmdLedStyleOnColor.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(255, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(49, 14)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "OnColor:"
        '
        'lstLedStyleCollection
        '
        Me.lstLedStyleCollection.ItemHeight = 14
        Me.lstLedStyleCollection.Location = New System.Drawing.Point(6, 8)
        Me.lstLedStyleCollection.Name = "lstLedStyleCollection"
        Me.lstLedStyleCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstLedStyleCollection.TabIndex = 0
        '
        'cmdLedStyleRemove
        '
        Me.cmdLedStyleRemove.Location = New System.Drawing.Point(76, 256)
        Me.cmdLedStyleRemove.Name = "cmdLedStyleRemove"
        Me.cmdLedStyleRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdLedStyleRemove.TabIndex = 2
        Me.cmdLedStyleRemove.Text = "Remove"
        '
        'cmdLedStyleAdd
        '
        Me.cmdLedStyleAdd.Location = New System.Drawing.Point(6, 256)
        Me.cmdLedStyleAdd.Name = "cmdLedStyleAdd"
        Me.cmdLedStyleAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdLedStyleAdd.TabIndex = 1
        Me.cmdLedStyleAdd.Text = "Add"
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
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.vscPosY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPosX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLED.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.vscLedSeparation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLedHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLedWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLedStyleID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLedStyle.ResumeLayout(False)
        Me.tabLedStyle.PerformLayout()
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

#End Region

End Class

End Namespace
