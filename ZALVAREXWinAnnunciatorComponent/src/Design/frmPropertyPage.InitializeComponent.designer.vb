Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbBlinkMode = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtBlinkRate = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.chkAlarmEventEnabled = New System.Windows.Forms.CheckBox
        Me.grpVarDigital = New System.Windows.Forms.GroupBox
        Me.txtDigitalFormat = New System.Windows.Forms.TextBox
        Me.chkDigitalVisible = New System.Windows.Forms.CheckBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.vscDigitalY = New System.Windows.Forms.NumericUpDown
        Me.cmdDigitalColor = New System.Windows.Forms.Button
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.vscDigitalX = New System.Windows.Forms.NumericUpDown
        Me.Label73 = New System.Windows.Forms.Label
        Me.cmdDigitalFont = New System.Windows.Forms.Button
        Me.tabAlarm = New System.Windows.Forms.TabPage
        Me.chkAlarmPictureTransparent = New System.Windows.Forms.CheckBox
        Me.cmdAlarmPictureTransColor = New System.Windows.Forms.Button
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.vscAlarmFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label119 = New System.Windows.Forms.Label
        Me.vscAlarmFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmbAlarmGradientMode = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.cmdAlarmFillEndColor = New System.Windows.Forms.Button
        Me.Label81 = New System.Windows.Forms.Label
        Me.cmdAlarmFillStartColor = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtAlarmSound = New System.Windows.Forms.TextBox
        Me.cmdAlarmSound = New System.Windows.Forms.Button
        Me.txtAlarmStartValue = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmdAlarmPicture = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtAlarmText = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.chkAlarmTextVisible = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.vscAlarmTextY = New System.Windows.Forms.NumericUpDown
        Me.cmdAlarmTextColor = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.vscAlarmTextX = New System.Windows.Forms.NumericUpDown
        Me.cmdAlarmTextFont = New System.Windows.Forms.Button
        Me.lstAlarmCollection = New System.Windows.Forms.ListBox
        Me.cmdAlarmRemove = New System.Windows.Forms.Button
        Me.cmdAlarmAdd = New System.Windows.Forms.Button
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
        Me.Label113 = New System.Windows.Forms.Label
        Me.vscCaptionBackFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label112 = New System.Windows.Forms.Label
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
        Me.Label114 = New System.Windows.Forms.Label
        Me.vscCaptionBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdCaptionBorderColor = New System.Windows.Forms.Button
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.vscCaptionBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbCaptionStyle = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.cmdCaptionColor = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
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
        Me.GroupBox5.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeneral.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpVarDigital.SuspendLayout()
        CType(Me.vscDigitalY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscDigitalX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAlarm.SuspendLayout()
        CType(Me.vscAlarmFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAlarmFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.vscAlarmTextY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAlarmTextX, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tabPropertyPages.Controls.Add(Me.tabGeneral)
        Me.tabPropertyPages.Controls.Add(Me.tabAlarm)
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
        Me.lblHomePage.Text = "http://www.contoso.example"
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
        Me.lblTitle5.Text = "Please visit Contoso web site:"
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
        Me.imgIcon.Location = New System.Drawing.Point(10, 16)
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
        Me.lblTitle0.Size = New System.Drawing.Size(189, 14)
        Me.lblTitle0.TabIndex = 6
        Me.lblTitle0.Text = "SELVENO Annunciator .NET Component 3.0"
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
        Me.tabBackground.Controls.Add(Me.GroupBox5)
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
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmbBackGradientMode)
        Me.GroupBox5.Controls.Add(Me.Label89)
        Me.GroupBox5.Controls.Add(Me.cmdBackPicture)
        Me.GroupBox5.Controls.Add(Me.cmdBackFillEndColor)
        Me.GroupBox5.Controls.Add(Me.Label90)
        Me.GroupBox5.Controls.Add(Me.cmdBackFillStartColor)
        Me.GroupBox5.Controls.Add(Me.Label91)
        Me.GroupBox5.Location = New System.Drawing.Point(49, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(316, 70)
        Me.GroupBox5.TabIndex = 148
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Background:"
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
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.GroupBox1)
        Me.tabGeneral.Controls.Add(Me.txtValue)
        Me.tabGeneral.Controls.Add(Me.Label22)
        Me.tabGeneral.Controls.Add(Me.chkAlarmEventEnabled)
        Me.tabGeneral.Controls.Add(Me.grpVarDigital)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 23)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(410, 283)
        Me.tabGeneral.TabIndex = 1
        Me.tabGeneral.Text = "General"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbBlinkMode)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtBlinkRate)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 126)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(191, 69)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Blink:"
        '
        'cmbBlinkMode
        '
        Me.cmbBlinkMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBlinkMode.Items.AddRange(New Object() {"0-Disabled", "1-ColorBlinked", "2-PictureBlinked", "3-TextBlinked", "4-Text and Picture Blinked"})
        Me.cmbBlinkMode.Location = New System.Drawing.Point(44, 13)
        Me.cmbBlinkMode.Name = "cmbBlinkMode"
        Me.cmbBlinkMode.Size = New System.Drawing.Size(139, 22)
        Me.cmbBlinkMode.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(36, 14)
        Me.Label11.TabIndex = 190
        Me.Label11.Text = "Mode:"
        '
        'txtBlinkRate
        '
        Me.txtBlinkRate.Location = New System.Drawing.Point(44, 40)
        Me.txtBlinkRate.Name = "txtBlinkRate"
        Me.txtBlinkRate.Size = New System.Drawing.Size(49, 20)
        Me.txtBlinkRate.TabIndex = 1
        Me.txtBlinkRate.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(32, 14)
        Me.Label10.TabIndex = 188
        Me.Label10.Text = "Rate:"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(272, 53)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(49, 20)
        Me.txtValue.TabIndex = 3
        Me.txtValue.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(234, 55)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(38, 14)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Value:"
        '
        'chkAlarmEventEnabled
        '
        Me.chkAlarmEventEnabled.AutoSize = True
        Me.chkAlarmEventEnabled.Location = New System.Drawing.Point(235, 29)
        Me.chkAlarmEventEnabled.Name = "chkAlarmEventEnabled"
        Me.chkAlarmEventEnabled.Size = New System.Drawing.Size(119, 18)
        Me.chkAlarmEventEnabled.TabIndex = 2
        Me.chkAlarmEventEnabled.Text = "AlarmEventEnabled"
        '
        'grpVarDigital
        '
        Me.grpVarDigital.Controls.Add(Me.txtDigitalFormat)
        Me.grpVarDigital.Controls.Add(Me.chkDigitalVisible)
        Me.grpVarDigital.Controls.Add(Me.Label76)
        Me.grpVarDigital.Controls.Add(Me.vscDigitalY)
        Me.grpVarDigital.Controls.Add(Me.cmdDigitalColor)
        Me.grpVarDigital.Controls.Add(Me.Label75)
        Me.grpVarDigital.Controls.Add(Me.Label74)
        Me.grpVarDigital.Controls.Add(Me.vscDigitalX)
        Me.grpVarDigital.Controls.Add(Me.Label73)
        Me.grpVarDigital.Controls.Add(Me.cmdDigitalFont)
        Me.grpVarDigital.Location = New System.Drawing.Point(26, 26)
        Me.grpVarDigital.Name = "grpVarDigital"
        Me.grpVarDigital.Size = New System.Drawing.Size(191, 94)
        Me.grpVarDigital.TabIndex = 0
        Me.grpVarDigital.TabStop = False
        Me.grpVarDigital.Text = "Digital:"
        '
        'txtDigitalFormat
        '
        Me.txtDigitalFormat.Location = New System.Drawing.Point(59, 65)
        Me.txtDigitalFormat.Name = "txtDigitalFormat"
        Me.txtDigitalFormat.Size = New System.Drawing.Size(44, 20)
        Me.txtDigitalFormat.TabIndex = 2
        Me.txtDigitalFormat.Text = "##0.0"
        '
        'chkDigitalVisible
        '
        Me.chkDigitalVisible.Location = New System.Drawing.Point(115, 68)
        Me.chkDigitalVisible.Name = "chkDigitalVisible"
        Me.chkDigitalVisible.Size = New System.Drawing.Size(64, 22)
        Me.chkDigitalVisible.TabIndex = 5
        Me.chkDigitalVisible.Text = "Visible"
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
        Me.Label76.Size = New System.Drawing.Size(18, 14)
        Me.Label76.TabIndex = 67
        Me.Label76.Text = "Y:"
        '
        'vscDigitalY
        '
        Me.vscDigitalY.DecimalPlaces = 2
        Me.vscDigitalY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitalY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscDigitalY.Location = New System.Drawing.Point(59, 40)
        Me.vscDigitalY.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscDigitalY.Name = "vscDigitalY"
        Me.vscDigitalY.Size = New System.Drawing.Size(44, 20)
        Me.vscDigitalY.TabIndex = 1
        Me.vscDigitalY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscDigitalY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdDigitalColor
        '
        Me.cmdDigitalColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDigitalColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDigitalColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDigitalColor.Location = New System.Drawing.Point(157, 14)
        Me.cmdDigitalColor.Name = "cmdDigitalColor"
        Me.cmdDigitalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDigitalColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdDigitalColor.TabIndex = 3
        Me.cmdDigitalColor.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(114, 18)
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
        Me.Label74.Location = New System.Drawing.Point(7, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(17, 14)
        Me.Label74.TabIndex = 58
        Me.Label74.Text = "X:"
        '
        'vscDigitalX
        '
        Me.vscDigitalX.DecimalPlaces = 2
        Me.vscDigitalX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitalX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscDigitalX.Location = New System.Drawing.Point(59, 14)
        Me.vscDigitalX.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscDigitalX.Name = "vscDigitalX"
        Me.vscDigitalX.Size = New System.Drawing.Size(44, 20)
        Me.vscDigitalX.TabIndex = 0
        Me.vscDigitalX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscDigitalX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(7, 68)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(43, 14)
        Me.Label73.TabIndex = 56
        Me.Label73.Text = "Format:"
        '
        'cmdDigitalFont
        '
        Me.cmdDigitalFont.Location = New System.Drawing.Point(115, 42)
        Me.cmdDigitalFont.Name = "cmdDigitalFont"
        Me.cmdDigitalFont.Size = New System.Drawing.Size(68, 24)
        Me.cmdDigitalFont.TabIndex = 4
        Me.cmdDigitalFont.Text = "Font..."
        '
        'tabAlarm
        '
        Me.tabAlarm.Controls.Add(Me.chkAlarmPictureTransparent)
        Me.tabAlarm.Controls.Add(Me.cmdAlarmPictureTransColor)
        Me.tabAlarm.Controls.Add(Me.Label70)
        Me.tabAlarm.Controls.Add(Me.Label120)
        Me.tabAlarm.Controls.Add(Me.vscAlarmFillEndColorAlpha)
        Me.tabAlarm.Controls.Add(Me.Label119)
        Me.tabAlarm.Controls.Add(Me.vscAlarmFillStartColorAlpha)
        Me.tabAlarm.Controls.Add(Me.cmbAlarmGradientMode)
        Me.tabAlarm.Controls.Add(Me.Label82)
        Me.tabAlarm.Controls.Add(Me.cmdAlarmFillEndColor)
        Me.tabAlarm.Controls.Add(Me.Label81)
        Me.tabAlarm.Controls.Add(Me.cmdAlarmFillStartColor)
        Me.tabAlarm.Controls.Add(Me.Label80)
        Me.tabAlarm.Controls.Add(Me.txtAlarmSound)
        Me.tabAlarm.Controls.Add(Me.cmdAlarmSound)
        Me.tabAlarm.Controls.Add(Me.txtAlarmStartValue)
        Me.tabAlarm.Controls.Add(Me.Label21)
        Me.tabAlarm.Controls.Add(Me.cmdAlarmPicture)
        Me.tabAlarm.Controls.Add(Me.GroupBox2)
        Me.tabAlarm.Controls.Add(Me.lstAlarmCollection)
        Me.tabAlarm.Controls.Add(Me.cmdAlarmRemove)
        Me.tabAlarm.Controls.Add(Me.cmdAlarmAdd)
        Me.tabAlarm.Location = New System.Drawing.Point(4, 21)
        Me.tabAlarm.Name = "tabAlarm"
        Me.tabAlarm.Size = New System.Drawing.Size(410, 285)
        Me.tabAlarm.TabIndex = 5
        Me.tabAlarm.Text = "Alarm"
        '
        'chkAlarmPictureTransparent
        '
        Me.chkAlarmPictureTransparent.AutoSize = True
        Me.chkAlarmPictureTransparent.Location = New System.Drawing.Point(247, 93)
        Me.chkAlarmPictureTransparent.Name = "chkAlarmPictureTransparent"
        Me.chkAlarmPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkAlarmPictureTransparent.TabIndex = 9
        Me.chkAlarmPictureTransparent.Text = "Transparent"
        Me.chkAlarmPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdAlarmPictureTransColor
        '
        Me.cmdAlarmPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlarmPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlarmPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlarmPictureTransColor.Location = New System.Drawing.Point(365, 91)
        Me.cmdAlarmPictureTransColor.Name = "cmdAlarmPictureTransColor"
        Me.cmdAlarmPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlarmPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAlarmPictureTransColor.TabIndex = 10
        Me.cmdAlarmPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(331, 95)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(35, 14)
        Me.Label70.TabIndex = 176
        Me.Label70.Text = "Color:"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(261, 36)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(38, 14)
        Me.Label120.TabIndex = 173
        Me.Label120.Text = "Alpha:"
        '
        'vscAlarmFillEndColorAlpha
        '
        Me.vscAlarmFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAlarmFillEndColorAlpha.Location = New System.Drawing.Point(301, 34)
        Me.vscAlarmFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAlarmFillEndColorAlpha.Name = "vscAlarmFillEndColorAlpha"
        Me.vscAlarmFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAlarmFillEndColorAlpha.TabIndex = 6
        Me.vscAlarmFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(261, 9)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(38, 14)
        Me.Label119.TabIndex = 172
        Me.Label119.Text = "Alpha:"
        '
        'vscAlarmFillStartColorAlpha
        '
        Me.vscAlarmFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAlarmFillStartColorAlpha.Location = New System.Drawing.Point(301, 7)
        Me.vscAlarmFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAlarmFillStartColorAlpha.Name = "vscAlarmFillStartColorAlpha"
        Me.vscAlarmFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAlarmFillStartColorAlpha.TabIndex = 4
        Me.vscAlarmFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbAlarmGradientMode
        '
        Me.cmbAlarmGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlarmGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbAlarmGradientMode.Location = New System.Drawing.Point(224, 60)
        Me.cmbAlarmGradientMode.Name = "cmbAlarmGradientMode"
        Me.cmbAlarmGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbAlarmGradientMode.TabIndex = 7
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(156, 62)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(51, 14)
        Me.Label82.TabIndex = 171
        Me.Label82.Text = "Gradient:"
        '
        'cmdAlarmFillEndColor
        '
        Me.cmdAlarmFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlarmFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlarmFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlarmFillEndColor.Location = New System.Drawing.Point(224, 33)
        Me.cmdAlarmFillEndColor.Name = "cmdAlarmFillEndColor"
        Me.cmdAlarmFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlarmFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAlarmFillEndColor.TabIndex = 5
        Me.cmdAlarmFillEndColor.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(156, 36)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(65, 14)
        Me.Label81.TabIndex = 170
        Me.Label81.Text = "FillEndColor:"
        '
        'cmdAlarmFillStartColor
        '
        Me.cmdAlarmFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlarmFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlarmFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlarmFillStartColor.Location = New System.Drawing.Point(224, 6)
        Me.cmdAlarmFillStartColor.Name = "cmdAlarmFillStartColor"
        Me.cmdAlarmFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlarmFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAlarmFillStartColor.TabIndex = 3
        Me.cmdAlarmFillStartColor.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(156, 9)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(70, 14)
        Me.Label80.TabIndex = 169
        Me.Label80.Text = "FillStartColor:"
        '
        'txtAlarmSound
        '
        Me.txtAlarmSound.Location = New System.Drawing.Point(223, 155)
        Me.txtAlarmSound.Name = "txtAlarmSound"
        Me.txtAlarmSound.Size = New System.Drawing.Size(169, 20)
        Me.txtAlarmSound.TabIndex = 12
        '
        'cmdAlarmSound
        '
        Me.cmdAlarmSound.Location = New System.Drawing.Point(159, 152)
        Me.cmdAlarmSound.Name = "cmdAlarmSound"
        Me.cmdAlarmSound.Size = New System.Drawing.Size(65, 24)
        Me.cmdAlarmSound.TabIndex = 6
        Me.cmdAlarmSound.Text = "Sound..."
        '
        'txtAlarmStartValue
        '
        Me.txtAlarmStartValue.Location = New System.Drawing.Point(223, 127)
        Me.txtAlarmStartValue.Name = "txtAlarmStartValue"
        Me.txtAlarmStartValue.Size = New System.Drawing.Size(52, 20)
        Me.txtAlarmStartValue.TabIndex = 11
        Me.txtAlarmStartValue.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(157, 130)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(61, 14)
        Me.Label21.TabIndex = 70
        Me.Label21.Text = "StartValue:"
        '
        'cmdAlarmPicture
        '
        Me.cmdAlarmPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlarmPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlarmPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAlarmPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlarmPicture.Location = New System.Drawing.Point(159, 88)
        Me.cmdAlarmPicture.Name = "cmdAlarmPicture"
        Me.cmdAlarmPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlarmPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdAlarmPicture.TabIndex = 8
        Me.cmdAlarmPicture.Text = "Picture"
        Me.cmdAlarmPicture.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtAlarmText)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.chkAlarmTextVisible)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.vscAlarmTextY)
        Me.GroupBox2.Controls.Add(Me.cmdAlarmTextColor)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.vscAlarmTextX)
        Me.GroupBox2.Controls.Add(Me.cmdAlarmTextFont)
        Me.GroupBox2.Location = New System.Drawing.Point(159, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(204, 94)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Text:"
        '
        'txtAlarmText
        '
        Me.txtAlarmText.Location = New System.Drawing.Point(40, 66)
        Me.txtAlarmText.Name = "txtAlarmText"
        Me.txtAlarmText.Size = New System.Drawing.Size(80, 20)
        Me.txtAlarmText.TabIndex = 2
        Me.txtAlarmText.Text = "Alarm"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(10, 68)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(31, 14)
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "Text:"
        '
        'chkAlarmTextVisible
        '
        Me.chkAlarmTextVisible.Location = New System.Drawing.Point(127, 68)
        Me.chkAlarmTextVisible.Name = "chkAlarmTextVisible"
        Me.chkAlarmTextVisible.Size = New System.Drawing.Size(64, 22)
        Me.chkAlarmTextVisible.TabIndex = 5
        Me.chkAlarmTextVisible.Text = "Visible"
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
        Me.Label12.Size = New System.Drawing.Size(18, 14)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "Y:"
        '
        'vscAlarmTextY
        '
        Me.vscAlarmTextY.DecimalPlaces = 2
        Me.vscAlarmTextY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAlarmTextY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAlarmTextY.Location = New System.Drawing.Point(40, 40)
        Me.vscAlarmTextY.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAlarmTextY.Name = "vscAlarmTextY"
        Me.vscAlarmTextY.Size = New System.Drawing.Size(44, 20)
        Me.vscAlarmTextY.TabIndex = 1
        Me.vscAlarmTextY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAlarmTextY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdAlarmTextColor
        '
        Me.cmdAlarmTextColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAlarmTextColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAlarmTextColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAlarmTextColor.Location = New System.Drawing.Point(169, 14)
        Me.cmdAlarmTextColor.Name = "cmdAlarmTextColor"
        Me.cmdAlarmTextColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAlarmTextColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAlarmTextColor.TabIndex = 3
        Me.cmdAlarmTextColor.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(123, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(35, 14)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "Color:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(10, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(17, 14)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "X:"
        '
        'vscAlarmTextX
        '
        Me.vscAlarmTextX.DecimalPlaces = 2
        Me.vscAlarmTextX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAlarmTextX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAlarmTextX.Location = New System.Drawing.Point(40, 14)
        Me.vscAlarmTextX.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAlarmTextX.Name = "vscAlarmTextX"
        Me.vscAlarmTextX.Size = New System.Drawing.Size(44, 20)
        Me.vscAlarmTextX.TabIndex = 0
        Me.vscAlarmTextX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAlarmTextX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdAlarmTextFont
        '
        Me.cmdAlarmTextFont.Location = New System.Drawing.Point(126, 40)
        Me.cmdAlarmTextFont.Name = "cmdAlarmTextFont"
        Me.cmdAlarmTextFont.Size = New System.Drawing.Size(69, 24)
        Me.cmdAlarmTextFont.TabIndex = 4
        Me.cmdAlarmTextFont.Text = "Font..."
        '
        'lstAlarmCollection
        '
        Me.lstAlarmCollection.ItemHeight = 14
        Me.lstAlarmCollection.Location = New System.Drawing.Point(10, 6)
        Me.lstAlarmCollection.Name = "lstAlarmCollection"
        Me.lstAlarmCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstAlarmCollection.TabIndex = 0
        '
        'cmdAlarmRemove
        '
        Me.cmdAlarmRemove.Location = New System.Drawing.Point(80, 254)
        Me.cmdAlarmRemove.Name = "cmdAlarmRemove"
        Me.cmdAlarmRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdAlarmRemove.TabIndex = 2
        Me.cmdAlarmRemove.Text = "Remove"
        '
        'cmdAlarmAdd
        '
        Me.cmdAlarmAdd.Location = New System.Drawing.Point(10, 254)
        Me.cmdAlarmAdd.Name = "cmdAlarmAdd"
        Me.cmdAlarmAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdAlarmAdd.TabIndex = 1
        Me.cmdAlarmAdd.Text = "Add"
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
        Me.tabCaptionPage.TabIndex = 7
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
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label114)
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
        Me.lstCaptionCollection.TabIndex = 4
        '
        'cmdCaptionRemove
        '
        Me.cmdCaptionRemove.Location = New System.Drawing.Point(72, 254)
        Me.cmdCaptionRemove.Name = "cmdCaptionRemove"
        Me.cmdCaptionRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionRemove.TabIndex = 6
        Me.cmdCaptionRemove.Text = "Remove"
        '
        'cmdCaptionAdd
        '
        Me.cmdCaptionAdd.Location = New System.Drawing.Point(2, 254)
        Me.cmdCaptionAdd.Name = "cmdCaptionAdd"
        Me.cmdCaptionAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionAdd.TabIndex = 5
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
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpVarDigital.ResumeLayout(False)
        Me.grpVarDigital.PerformLayout()
        CType(Me.vscDigitalY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscDigitalX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAlarm.ResumeLayout(False)
        Me.tabAlarm.PerformLayout()
        CType(Me.vscAlarmFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAlarmFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.vscAlarmTextY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAlarmTextX, System.ComponentModel.ISupportInitialize).EndInit()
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
