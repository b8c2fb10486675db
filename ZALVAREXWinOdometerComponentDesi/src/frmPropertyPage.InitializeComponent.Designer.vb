Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropertyPage))
        Me.tabPropertyPages = New System.Windows.Forms.TabControl
        Me.tabSELVENO = New System.Windows.Forms.TabPage
        Me.lblHomePage = New System.Windows.Forms.LinkLabel
        Me.lblTitle5 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.lblTitle0 = New System.Windows.Forms.Label
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.imgIcon = New System.Windows.Forms.PictureBox
        Me.tabBackground = New System.Windows.Forms.TabPage
        Me.cmbEffect = New System.Windows.Forms.ComboBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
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
        Me.tabGeneral = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.chkResetPictureTransparent = New System.Windows.Forms.CheckBox
        Me.cmdResetPictureTransColor = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmdResetPicture = New System.Windows.Forms.Button
        Me.vscResetButtonWidth = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.chkResetButton = New System.Windows.Forms.CheckBox
        Me.cmdResetColor = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdDecimalBackColor = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmdDecimalColor = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.vscDecimals = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.chkDecayEnabled = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdFont = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.vscDigitSeparation = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.cmdDigitColor = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbDigitStyle = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.vscDigitNum = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.tabWheel = New System.Windows.Forms.TabPage
        Me.chkWheelPictureTransparent = New System.Windows.Forms.CheckBox
        Me.cmdWheelPictureTransColor = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.cmdWheelPicture = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.vscWheelFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.vscWheelFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.vscWheelShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbWheelGradientMode = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.cmdWheelFillEndColor = New System.Windows.Forms.Button
        Me.Label71 = New System.Windows.Forms.Label
        Me.cmdWheelFillStartColor = New System.Windows.Forms.Button
        Me.Label72 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.vscWheelBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdWheelBorderColor = New System.Windows.Forms.Button
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.vscWheelBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbWheelShape = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.vscWheelHeight = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.vscWheelWidth = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.tabPropertyPages.SuspendLayout()
        Me.tabSELVENO.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBackground.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeneral.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.vscResetButtonWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.vscDecimals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.vscDigitSeparation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscDigitNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWheel.SuspendLayout()
        CType(Me.vscWheelFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscWheelFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscWheelShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.vscWheelBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscWheelBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscWheelHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscWheelWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabPropertyPages
        '
        Me.tabPropertyPages.Controls.Add(Me.tabSELVENO)
        Me.tabPropertyPages.Controls.Add(Me.tabBackground)
        Me.tabPropertyPages.Controls.Add(Me.tabGeneral)
        Me.tabPropertyPages.Controls.Add(Me.tabWheel)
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
        Me.lblHomePage.Location = New System.Drawing.Point(136, 148)
        Me.lblHomePage.Name = "lblHomePage"
        Me.lblHomePage.Size = New System.Drawing.Size(139, 15)
        Me.lblHomePage.TabIndex = 12
        Me.lblHomePage.TabStop = True
        Me.lblHomePage.Text = "http://www.zalvarex.example"
        '
        'lblTitle5
        '
        Me.lblTitle5.AutoSize = True
        Me.lblTitle5.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle5.Location = New System.Drawing.Point(117, 131)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle5.Size = New System.Drawing.Size(176, 14)
        Me.lblTitle5.TabIndex = 11
        Me.lblTitle5.Text = "Please visit Example Vendor web site:"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.lblTitle0)
        Me.Frame2.Controls.Add(Me.lblTitle1)
        Me.Frame2.Controls.Add(Me.lblTitle2)
        Me.Frame2.Controls.Add(Me.imgIcon)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(38, 26)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(334, 102)
        Me.Frame2.TabIndex = 10
        Me.Frame2.TabStop = False
        '
        'lblTitle0
        '
        Me.lblTitle0.AutoSize = True
        Me.lblTitle0.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle0.Location = New System.Drawing.Point(52, 16)
        Me.lblTitle0.Name = "lblTitle0"
        Me.lblTitle0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle0.Size = New System.Drawing.Size(177, 14)
        Me.lblTitle0.TabIndex = 4
        Me.lblTitle0.Text = "SELVENO Odometer .NET Component 3.0"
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
        'imgIcon
        '
        Me.imgIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgIcon.Image = CType(resources.GetObject("imgIcon.Image"), System.Drawing.Image)
        Me.imgIcon.Location = New System.Drawing.Point(12, 16)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(32, 32)
        Me.imgIcon.TabIndex = 5
        Me.imgIcon.TabStop = False
        '
        'tabBackground
        '
        Me.tabBackground.Controls.Add(Me.cmbEffect)
        Me.tabBackground.Controls.Add(Me.Label129)
        Me.tabBackground.Controls.Add(Me.GroupBox1)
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbBackGradientMode)
        Me.GroupBox1.Controls.Add(Me.Label89)
        Me.GroupBox1.Controls.Add(Me.cmdBackPicture)
        Me.GroupBox1.Controls.Add(Me.cmdBackFillEndColor)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.cmdBackFillStartColor)
        Me.GroupBox1.Controls.Add(Me.Label91)
        Me.GroupBox1.Location = New System.Drawing.Point(49, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(316, 70)
        Me.GroupBox1.TabIndex = 160
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Background:"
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
        Me.tabGeneral.Controls.Add(Me.GroupBox6)
        Me.tabGeneral.Controls.Add(Me.GroupBox5)
        Me.tabGeneral.Controls.Add(Me.chkDecayEnabled)
        Me.tabGeneral.Controls.Add(Me.GroupBox3)
        Me.tabGeneral.Controls.Add(Me.txtValue)
        Me.tabGeneral.Controls.Add(Me.Label15)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 21)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(410, 285)
        Me.tabGeneral.TabIndex = 1
        Me.tabGeneral.Text = "General"
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkResetPictureTransparent)
        Me.GroupBox6.Controls.Add(Me.cmdResetPictureTransColor)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.cmdResetPicture)
        Me.GroupBox6.Controls.Add(Me.vscResetButtonWidth)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.chkResetButton)
        Me.GroupBox6.Controls.Add(Me.cmdResetColor)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Location = New System.Drawing.Point(23, 124)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(241, 74)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Reset:"
        '
        'chkResetPictureTransparent
        '
        Me.chkResetPictureTransparent.AutoSize = True
        Me.chkResetPictureTransparent.Location = New System.Drawing.Point(86, 46)
        Me.chkResetPictureTransparent.Name = "chkResetPictureTransparent"
        Me.chkResetPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkResetPictureTransparent.TabIndex = 4
        Me.chkResetPictureTransparent.Text = "Transparent"
        Me.chkResetPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdResetPictureTransColor
        '
        Me.cmdResetPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdResetPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdResetPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdResetPictureTransColor.Location = New System.Drawing.Point(206, 44)
        Me.cmdResetPictureTransColor.Name = "cmdResetPictureTransColor"
        Me.cmdResetPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdResetPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdResetPictureTransColor.TabIndex = 5
        Me.cmdResetPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(170, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(35, 14)
        Me.Label10.TabIndex = 219
        Me.Label10.Text = "Color:"
        '
        'cmdResetPicture
        '
        Me.cmdResetPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdResetPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdResetPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResetPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdResetPicture.Location = New System.Drawing.Point(9, 42)
        Me.cmdResetPicture.Name = "cmdResetPicture"
        Me.cmdResetPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdResetPicture.Size = New System.Drawing.Size(65, 24)
        Me.cmdResetPicture.TabIndex = 3
        Me.cmdResetPicture.Text = "Picture"
        Me.cmdResetPicture.UseVisualStyleBackColor = False
        '
        'vscResetButtonWidth
        '
        Me.vscResetButtonWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscResetButtonWidth.Location = New System.Drawing.Point(122, 15)
        Me.vscResetButtonWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscResetButtonWidth.Name = "vscResetButtonWidth"
        Me.vscResetButtonWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscResetButtonWidth.TabIndex = 1
        Me.vscResetButtonWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscResetButtonWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(84, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(37, 14)
        Me.Label19.TabIndex = 80
        Me.Label19.Text = "Width:"
        '
        'chkResetButton
        '
        Me.chkResetButton.BackColor = System.Drawing.SystemColors.Control
        Me.chkResetButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkResetButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkResetButton.Location = New System.Drawing.Point(9, 15)
        Me.chkResetButton.Name = "chkResetButton"
        Me.chkResetButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkResetButton.Size = New System.Drawing.Size(62, 18)
        Me.chkResetButton.TabIndex = 0
        Me.chkResetButton.Text = "Button"
        Me.chkResetButton.UseVisualStyleBackColor = False
        '
        'cmdResetColor
        '
        Me.cmdResetColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdResetColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdResetColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdResetColor.Location = New System.Drawing.Point(206, 14)
        Me.cmdResetColor.Name = "cmdResetColor"
        Me.cmdResetColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdResetColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdResetColor.TabIndex = 2
        Me.cmdResetColor.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(170, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(35, 14)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "Color:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdDecimalBackColor)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.cmdDecimalColor)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.vscDecimals)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(273, 22)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(116, 93)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Decimals:"
        '
        'cmdDecimalBackColor
        '
        Me.cmdDecimalBackColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDecimalBackColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDecimalBackColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDecimalBackColor.Location = New System.Drawing.Point(82, 62)
        Me.cmdDecimalBackColor.Name = "cmdDecimalBackColor"
        Me.cmdDecimalBackColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDecimalBackColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdDecimalBackColor.TabIndex = 2
        Me.cmdDecimalBackColor.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(10, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(59, 14)
        Me.Label16.TabIndex = 79
        Me.Label16.Text = "BackColor:"
        '
        'cmdDecimalColor
        '
        Me.cmdDecimalColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDecimalColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDecimalColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDecimalColor.Location = New System.Drawing.Point(82, 38)
        Me.cmdDecimalColor.Name = "cmdDecimalColor"
        Me.cmdDecimalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDecimalColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdDecimalColor.TabIndex = 1
        Me.cmdDecimalColor.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(10, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(35, 14)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = "Color:"
        '
        'vscDecimals
        '
        Me.vscDecimals.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDecimals.Location = New System.Drawing.Point(66, 14)
        Me.vscDecimals.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscDecimals.Name = "vscDecimals"
        Me.vscDecimals.Size = New System.Drawing.Size(42, 20)
        Me.vscDecimals.TabIndex = 0
        Me.vscDecimals.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(10, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(53, 14)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Decimals:"
        '
        'chkDecayEnabled
        '
        Me.chkDecayEnabled.BackColor = System.Drawing.SystemColors.Control
        Me.chkDecayEnabled.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDecayEnabled.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDecayEnabled.Location = New System.Drawing.Point(26, 209)
        Me.chkDecayEnabled.Name = "chkDecayEnabled"
        Me.chkDecayEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDecayEnabled.Size = New System.Drawing.Size(100, 18)
        Me.chkDecayEnabled.TabIndex = 3
        Me.chkDecayEnabled.Text = "DecayEnabled"
        Me.chkDecayEnabled.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdFont)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.vscDigitSeparation)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.cmdDigitColor)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.cmbDigitStyle)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.vscDigitNum)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Location = New System.Drawing.Point(23, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(241, 93)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Digit:"
        '
        'cmdFont
        '
        Me.cmdFont.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFont.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFont.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFont.Location = New System.Drawing.Point(164, 37)
        Me.cmdFont.Name = "cmdFont"
        Me.cmdFont.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFont.Size = New System.Drawing.Size(26, 22)
        Me.cmdFont.TabIndex = 4
        Me.cmdFont.Text = "..."
        Me.cmdFont.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(122, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(31, 14)
        Me.Label17.TabIndex = 88
        Me.Label17.Text = "Font:"
        '
        'vscDigitSeparation
        '
        Me.vscDigitSeparation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitSeparation.Location = New System.Drawing.Point(72, 38)
        Me.vscDigitSeparation.Name = "vscDigitSeparation"
        Me.vscDigitSeparation.Size = New System.Drawing.Size(42, 20)
        Me.vscDigitSeparation.TabIndex = 1
        Me.vscDigitSeparation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(10, 40)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(62, 14)
        Me.Label35.TabIndex = 86
        Me.Label35.Text = "Separation:"
        '
        'cmdDigitColor
        '
        Me.cmdDigitColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDigitColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDigitColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDigitColor.Location = New System.Drawing.Point(72, 62)
        Me.cmdDigitColor.Name = "cmdDigitColor"
        Me.cmdDigitColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDigitColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdDigitColor.TabIndex = 2
        Me.cmdDigitColor.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(10, 66)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(35, 14)
        Me.Label14.TabIndex = 84
        Me.Label14.Text = "Color:"
        '
        'cmbDigitStyle
        '
        Me.cmbDigitStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDigitStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDigitStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDigitStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDigitStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised-1", "2-Raised-2", "3-Raised-3", "4-Lowed-1", "5-Lowed-2", "6-Lowed-3"})
        Me.cmbDigitStyle.Location = New System.Drawing.Point(164, 13)
        Me.cmbDigitStyle.Name = "cmbDigitStyle"
        Me.cmbDigitStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDigitStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbDigitStyle.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(122, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(34, 14)
        Me.Label33.TabIndex = 82
        Me.Label33.Text = "Style:"
        '
        'vscDigitNum
        '
        Me.vscDigitNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitNum.Location = New System.Drawing.Point(72, 14)
        Me.vscDigitNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscDigitNum.Name = "vscDigitNum"
        Me.vscDigitNum.Size = New System.Drawing.Size(42, 20)
        Me.vscDigitNum.TabIndex = 0
        Me.vscDigitNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscDigitNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(10, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(31, 14)
        Me.Label29.TabIndex = 74
        Me.Label29.Text = "Num:"
        '
        'txtValue
        '
        Me.txtValue.AcceptsReturn = True
        Me.txtValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue.Location = New System.Drawing.Point(63, 231)
        Me.txtValue.MaxLength = 0
        Me.txtValue.Name = "txtValue"
        Me.txtValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue.Size = New System.Drawing.Size(58, 20)
        Me.txtValue.TabIndex = 4
        Me.txtValue.Text = "0"
        Me.txtValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(25, 234)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(38, 14)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "Value:"
        '
        'tabWheel
        '
        Me.tabWheel.Controls.Add(Me.chkWheelPictureTransparent)
        Me.tabWheel.Controls.Add(Me.cmdWheelPictureTransColor)
        Me.tabWheel.Controls.Add(Me.Label41)
        Me.tabWheel.Controls.Add(Me.cmdWheelPicture)
        Me.tabWheel.Controls.Add(Me.Label45)
        Me.tabWheel.Controls.Add(Me.vscWheelFillEndColorAlpha)
        Me.tabWheel.Controls.Add(Me.Label47)
        Me.tabWheel.Controls.Add(Me.vscWheelFillStartColorAlpha)
        Me.tabWheel.Controls.Add(Me.Label57)
        Me.tabWheel.Controls.Add(Me.vscWheelShadowWidth)
        Me.tabWheel.Controls.Add(Me.cmbWheelGradientMode)
        Me.tabWheel.Controls.Add(Me.Label69)
        Me.tabWheel.Controls.Add(Me.cmdWheelFillEndColor)
        Me.tabWheel.Controls.Add(Me.Label71)
        Me.tabWheel.Controls.Add(Me.cmdWheelFillStartColor)
        Me.tabWheel.Controls.Add(Me.Label72)
        Me.tabWheel.Controls.Add(Me.GroupBox2)
        Me.tabWheel.Controls.Add(Me.cmbWheelShape)
        Me.tabWheel.Controls.Add(Me.Label32)
        Me.tabWheel.Controls.Add(Me.vscWheelHeight)
        Me.tabWheel.Controls.Add(Me.Label31)
        Me.tabWheel.Controls.Add(Me.vscWheelWidth)
        Me.tabWheel.Controls.Add(Me.Label30)
        Me.tabWheel.Location = New System.Drawing.Point(4, 21)
        Me.tabWheel.Name = "tabWheel"
        Me.tabWheel.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWheel.Size = New System.Drawing.Size(410, 285)
        Me.tabWheel.TabIndex = 3
        Me.tabWheel.Text = "Wheel"
        Me.tabWheel.UseVisualStyleBackColor = True
        '
        'chkWheelPictureTransparent
        '
        Me.chkWheelPictureTransparent.AutoSize = True
        Me.chkWheelPictureTransparent.Location = New System.Drawing.Point(118, 140)
        Me.chkWheelPictureTransparent.Name = "chkWheelPictureTransparent"
        Me.chkWheelPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkWheelPictureTransparent.TabIndex = 9
        Me.chkWheelPictureTransparent.Text = "Transparent"
        Me.chkWheelPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdWheelPictureTransColor
        '
        Me.cmdWheelPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWheelPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWheelPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWheelPictureTransColor.Location = New System.Drawing.Point(236, 138)
        Me.cmdWheelPictureTransColor.Name = "cmdWheelPictureTransColor"
        Me.cmdWheelPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWheelPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdWheelPictureTransColor.TabIndex = 10
        Me.cmdWheelPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(202, 142)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(35, 14)
        Me.Label41.TabIndex = 215
        Me.Label41.Text = "Color:"
        '
        'cmdWheelPicture
        '
        Me.cmdWheelPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWheelPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWheelPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWheelPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWheelPicture.Location = New System.Drawing.Point(30, 135)
        Me.cmdWheelPicture.Name = "cmdWheelPicture"
        Me.cmdWheelPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWheelPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdWheelPicture.TabIndex = 8
        Me.cmdWheelPicture.Text = "Picture"
        Me.cmdWheelPicture.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(132, 84)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(38, 14)
        Me.Label45.TabIndex = 214
        Me.Label45.Text = "Alpha:"
        '
        'vscWheelFillEndColorAlpha
        '
        Me.vscWheelFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscWheelFillEndColorAlpha.Location = New System.Drawing.Point(172, 82)
        Me.vscWheelFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscWheelFillEndColorAlpha.Name = "vscWheelFillEndColorAlpha"
        Me.vscWheelFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscWheelFillEndColorAlpha.TabIndex = 6
        Me.vscWheelFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(132, 57)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(38, 14)
        Me.Label47.TabIndex = 213
        Me.Label47.Text = "Alpha:"
        '
        'vscWheelFillStartColorAlpha
        '
        Me.vscWheelFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscWheelFillStartColorAlpha.Location = New System.Drawing.Point(172, 55)
        Me.vscWheelFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscWheelFillStartColorAlpha.Name = "vscWheelFillStartColorAlpha"
        Me.vscWheelFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscWheelFillStartColorAlpha.TabIndex = 4
        Me.vscWheelFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(30, 245)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(78, 14)
        Me.Label57.TabIndex = 212
        Me.Label57.Text = "ShadowWidth:"
        '
        'vscWheelShadowWidth
        '
        Me.vscWheelShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscWheelShadowWidth.Location = New System.Drawing.Point(109, 243)
        Me.vscWheelShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscWheelShadowWidth.Name = "vscWheelShadowWidth"
        Me.vscWheelShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscWheelShadowWidth.TabIndex = 12
        Me.vscWheelShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbWheelGradientMode
        '
        Me.cmbWheelGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWheelGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbWheelGradientMode.Location = New System.Drawing.Point(95, 108)
        Me.cmbWheelGradientMode.Name = "cmbWheelGradientMode"
        Me.cmbWheelGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbWheelGradientMode.TabIndex = 7
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(27, 110)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(51, 14)
        Me.Label69.TabIndex = 211
        Me.Label69.Text = "Gradient:"
        '
        'cmdWheelFillEndColor
        '
        Me.cmdWheelFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWheelFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWheelFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWheelFillEndColor.Location = New System.Drawing.Point(95, 81)
        Me.cmdWheelFillEndColor.Name = "cmdWheelFillEndColor"
        Me.cmdWheelFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWheelFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdWheelFillEndColor.TabIndex = 5
        Me.cmdWheelFillEndColor.UseVisualStyleBackColor = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(27, 84)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(65, 14)
        Me.Label71.TabIndex = 210
        Me.Label71.Text = "FillEndColor:"
        '
        'cmdWheelFillStartColor
        '
        Me.cmdWheelFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWheelFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWheelFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWheelFillStartColor.Location = New System.Drawing.Point(95, 54)
        Me.cmdWheelFillStartColor.Name = "cmdWheelFillStartColor"
        Me.cmdWheelFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWheelFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdWheelFillStartColor.TabIndex = 3
        Me.cmdWheelFillStartColor.UseVisualStyleBackColor = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(27, 57)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(70, 14)
        Me.Label72.TabIndex = 208
        Me.Label72.Text = "FillStartColor:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.vscWheelBorderColorAlpha)
        Me.GroupBox2.Controls.Add(Me.cmdWheelBorderColor)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.vscWheelBorderWidth)
        Me.GroupBox2.Location = New System.Drawing.Point(30, 167)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Border:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(85, 16)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(38, 14)
        Me.Label73.TabIndex = 161
        Me.Label73.Text = "Alpha:"
        '
        'vscWheelBorderColorAlpha
        '
        Me.vscWheelBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscWheelBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscWheelBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscWheelBorderColorAlpha.Name = "vscWheelBorderColorAlpha"
        Me.vscWheelBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscWheelBorderColorAlpha.TabIndex = 1
        Me.vscWheelBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdWheelBorderColor
        '
        Me.cmdWheelBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWheelBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWheelBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWheelBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdWheelBorderColor.Name = "cmdWheelBorderColor"
        Me.cmdWheelBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWheelBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdWheelBorderColor.TabIndex = 0
        Me.cmdWheelBorderColor.UseVisualStyleBackColor = False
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
        Me.Label76.Location = New System.Drawing.Point(7, 42)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(37, 14)
        Me.Label76.TabIndex = 130
        Me.Label76.Text = "Width:"
        '
        'vscWheelBorderWidth
        '
        Me.vscWheelBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscWheelBorderWidth.Location = New System.Drawing.Point(44, 40)
        Me.vscWheelBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscWheelBorderWidth.Name = "vscWheelBorderWidth"
        Me.vscWheelBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscWheelBorderWidth.TabIndex = 2
        Me.vscWheelBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscWheelBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbWheelShape
        '
        Me.cmbWheelShape.BackColor = System.Drawing.SystemColors.Window
        Me.cmbWheelShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbWheelShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWheelShape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbWheelShape.Items.AddRange(New Object() {"0-Rectangle", "1-Ellipse", "2-RoundRectangle"})
        Me.cmbWheelShape.Location = New System.Drawing.Point(260, 21)
        Me.cmbWheelShape.Name = "cmbWheelShape"
        Me.cmbWheelShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbWheelShape.Size = New System.Drawing.Size(81, 22)
        Me.cmbWheelShape.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(219, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(41, 14)
        Me.Label32.TabIndex = 86
        Me.Label32.Text = "Shape:"
        '
        'vscWheelHeight
        '
        Me.vscWheelHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscWheelHeight.Location = New System.Drawing.Point(161, 21)
        Me.vscWheelHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscWheelHeight.Name = "vscWheelHeight"
        Me.vscWheelHeight.Size = New System.Drawing.Size(42, 20)
        Me.vscWheelHeight.TabIndex = 1
        Me.vscWheelHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscWheelHeight.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(122, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(40, 14)
        Me.Label31.TabIndex = 85
        Me.Label31.Text = "Height:"
        '
        'vscWheelWidth
        '
        Me.vscWheelWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscWheelWidth.Location = New System.Drawing.Point(61, 21)
        Me.vscWheelWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscWheelWidth.Name = "vscWheelWidth"
        Me.vscWheelWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscWheelWidth.TabIndex = 0
        Me.vscWheelWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscWheelWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(25, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(37, 14)
        Me.Label30.TabIndex = 84
        Me.Label30.Text = "Width:"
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
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.vscResetButtonWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.vscDecimals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.vscDigitSeparation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscDigitNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWheel.ResumeLayout(False)
        Me.tabWheel.PerformLayout()
        CType(Me.vscWheelFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscWheelFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscWheelShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.vscWheelBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscWheelBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscWheelHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscWheelWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
