Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
    Public WithEvents lblTitle5 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lblTitle1 As System.Windows.Forms.Label
    Public WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents vscBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscInLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscOutLineWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdBorderColor As System.Windows.Forms.Button
    Public WithEvents cmdBorderShadow As System.Windows.Forms.Button
    Public WithEvents cmdBorderLight As System.Windows.Forms.Button
    Public WithEvents cmbInlineStyle As System.Windows.Forms.ComboBox
    Public WithEvents cmbOutLineStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents cmbGraphicSmooth As System.Windows.Forms.ComboBox
    Public WithEvents lblTitle0 As System.Windows.Forms.Label
    Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
    Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents cmdOffPicture As System.Windows.Forms.Button
    Friend WithEvents tabOnOff As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents chkMouseControl As System.Windows.Forms.CheckBox
    Friend WithEvents cmbClickMode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBlinkMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtBlinkRate As System.Windows.Forms.TextBox
    Friend WithEvents chkValue As System.Windows.Forms.CheckBox
    Friend WithEvents chkStretch As System.Windows.Forms.CheckBox
    Friend WithEvents chkSoundEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOnSound As System.Windows.Forms.Button
    Friend WithEvents cmdOffSound As System.Windows.Forms.Button
    Friend WithEvents txtOnSound As System.Windows.Forms.TextBox
    Friend WithEvents txtOffSound As System.Windows.Forms.TextBox
    Friend WithEvents txtOnCaption As System.Windows.Forms.TextBox
    Public WithEvents cmdOnBackColor As System.Windows.Forms.Button
    Friend WithEvents vscOnCaptionY As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscOnCaptionX As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdOnPicture As System.Windows.Forms.Button
    Public WithEvents cmdOnForeColor As System.Windows.Forms.Button
    Friend WithEvents txtOffCaption As System.Windows.Forms.TextBox
    Public WithEvents cmdOffBackColor As System.Windows.Forms.Button
    Friend WithEvents vscOffCaptionY As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscOffCaptionX As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbLibrary As System.Windows.Forms.ComboBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents chkOnOffPictureTransparent As System.Windows.Forms.CheckBox
    Public WithEvents cmdOnOffPictureTransColor As System.Windows.Forms.Button
    Public WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents cmdFont As System.Windows.Forms.Button
    Public WithEvents cmdOffForeColor As System.Windows.Forms.Button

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
        Me.cmbGraphicSmooth = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBlinkRate = New System.Windows.Forms.TextBox()
        Me.cmbBlinkMode = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmbClickMode = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.chkMouseControl = New System.Windows.Forms.CheckBox()
        Me.tabOnOff = New System.Windows.Forms.TabPage()
        Me.cmdFont = New System.Windows.Forms.Button()
        Me.chkOnOffPictureTransparent = New System.Windows.Forms.CheckBox()
        Me.cmdOnOffPictureTransColor = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cmbLibrary = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.chkValue = New System.Windows.Forms.CheckBox()
        Me.chkStretch = New System.Windows.Forms.CheckBox()
        Me.chkSoundEnabled = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdOnSound = New System.Windows.Forms.Button()
        Me.cmdOffSound = New System.Windows.Forms.Button()
        Me.txtOnSound = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtOffSound = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtOnCaption = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmdOnBackColor = New System.Windows.Forms.Button()
        Me.vscOnCaptionY = New System.Windows.Forms.NumericUpDown()
        Me.vscOnCaptionX = New System.Windows.Forms.NumericUpDown()
        Me.cmdOnPicture = New System.Windows.Forms.Button()
        Me.cmdOnForeColor = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtOffCaption = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmdOffBackColor = New System.Windows.Forms.Button()
        Me.vscOffCaptionY = New System.Windows.Forms.NumericUpDown()
        Me.vscOffCaptionX = New System.Windows.Forms.NumericUpDown()
        Me.cmdOffPicture = New System.Windows.Forms.Button()
        Me.cmdOffForeColor = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.tabPropertyPages.SuspendLayout()
        Me.tabSELVENO.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBackground.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeneral.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tabOnOff.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.vscOnCaptionY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOnCaptionX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.vscOffCaptionY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscOffCaptionX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabPropertyPages
        '
        Me.tabPropertyPages.Controls.Add(Me.tabSELVENO)
        Me.tabPropertyPages.Controls.Add(Me.tabBackground)
        Me.tabPropertyPages.Controls.Add(Me.tabGeneral)
        Me.tabPropertyPages.Controls.Add(Me.tabOnOff)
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
        Me.lblHomePage.Text = "http://www.togglevendor.example"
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
        Me.lblTitle5.Text = "Please visit Example Components web site:"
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
        Me.lblTitle0.Text = "SELVENO Toggle .NET Component 3.0"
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
        Me.lblTitle2.Text = "This is an evaluation version of this software. If you would like to continue using this software, please purchase the licensed version"
        '
        'tabBackground
        '
        Me.tabBackground.Controls.Add(Me.cmbGraphicSmooth)
        Me.tabBackground.Controls.Add(Me.Label34)
        Me.tabBackground.Controls.Add(Me.Frame1)
        Me.tabBackground.Location = New System.Drawing.Point(4, 21)
        Me.tabBackground.Name = "tabBackground"
        Me.tabBackground.Size = New System.Drawing.Size(410, 285)
        Me.tabBackground.TabIndex = 2
        Me.tabBackground.Text = "Background"
        '
        'cmbGraphicSmooth
        '
        Me.cmbGraphicSmooth.BackColor = System.Drawing.SystemColors.Window
        Me.cmbGraphicSmooth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbGraphicSmooth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGraphicSmooth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbGraphicSmooth.Items.AddRange(New Object() {"0-HighSpeed", "1-Default", "2-AntiAlias"})
        Me.cmbGraphicSmooth.Location = New System.Drawing.Point(124, 170)
        Me.cmbGraphicSmooth.Name = "cmbGraphicSmooth"
        Me.cmbGraphicSmooth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbGraphicSmooth.Size = New System.Drawing.Size(83, 22)
        Me.cmbGraphicSmooth.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(36, 172)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(84, 14)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "GraphicSmooth:"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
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
        Me.Frame1.Location = New System.Drawing.Point(34, 30)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(338, 132)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Border:"
        '
        'vscBorderWidth
        '
        Me.vscBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBorderWidth.Location = New System.Drawing.Point(86, 70)
        Me.vscBorderWidth.Name = "vscBorderWidth"
        Me.vscBorderWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscBorderWidth.TabIndex = 2
        Me.vscBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscInLineWidth
        '
        Me.vscInLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscInLineWidth.Location = New System.Drawing.Point(86, 42)
        Me.vscInLineWidth.Name = "vscInLineWidth"
        Me.vscInLineWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscInLineWidth.TabIndex = 1
        Me.vscInLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscOutLineWidth
        '
        Me.vscOutLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOutLineWidth.Location = New System.Drawing.Point(86, 14)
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
        Me.cmdBorderColor.Location = New System.Drawing.Point(258, 68)
        Me.cmdBorderColor.Name = "cmdBorderColor"
        Me.cmdBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderColor.Size = New System.Drawing.Size(30, 25)
        Me.cmdBorderColor.TabIndex = 6
        Me.cmdBorderColor.UseVisualStyleBackColor = False
        '
        'cmdBorderShadow
        '
        Me.cmdBorderShadow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBorderShadow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBorderShadow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderShadow.Location = New System.Drawing.Point(258, 98)
        Me.cmdBorderShadow.Name = "cmdBorderShadow"
        Me.cmdBorderShadow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderShadow.Size = New System.Drawing.Size(30, 25)
        Me.cmdBorderShadow.TabIndex = 7
        Me.cmdBorderShadow.UseVisualStyleBackColor = False
        '
        'cmdBorderLight
        '
        Me.cmdBorderLight.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBorderLight.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBorderLight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderLight.Location = New System.Drawing.Point(86, 98)
        Me.cmdBorderLight.Name = "cmdBorderLight"
        Me.cmdBorderLight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderLight.Size = New System.Drawing.Size(30, 25)
        Me.cmdBorderLight.TabIndex = 3
        Me.cmdBorderLight.UseVisualStyleBackColor = False
        '
        'cmbInlineStyle
        '
        Me.cmbInlineStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbInlineStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbInlineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInlineStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInlineStyle.Items.AddRange(New Object() {"1-Raised", "2-Lowed"})
        Me.cmbInlineStyle.Location = New System.Drawing.Point(246, 42)
        Me.cmbInlineStyle.Name = "cmbInlineStyle"
        Me.cmbInlineStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbInlineStyle.Size = New System.Drawing.Size(83, 22)
        Me.cmbInlineStyle.TabIndex = 5
        '
        'cmbOutLineStyle
        '
        Me.cmbOutLineStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutLineStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutLineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutLineStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutLineStyle.Items.AddRange(New Object() {"1-Raised", "2-Lowed"})
        Me.cmbOutLineStyle.Location = New System.Drawing.Point(246, 14)
        Me.cmbOutLineStyle.Name = "cmbOutLineStyle"
        Me.cmbOutLineStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutLineStyle.Size = New System.Drawing.Size(83, 22)
        Me.cmbOutLineStyle.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(170, 72)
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
        Me.Label3.Location = New System.Drawing.Point(170, 100)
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
        Me.Label1.Location = New System.Drawing.Point(8, 104)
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
        Me.Label2.Location = New System.Drawing.Point(8, 72)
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
        Me.Label7.Location = New System.Drawing.Point(8, 44)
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
        Me.Label6.Location = New System.Drawing.Point(170, 44)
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
        Me.Label5.Location = New System.Drawing.Point(170, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(71, 14)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "OutLineStyle:"
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.GroupBox3)
        Me.tabGeneral.Controls.Add(Me.cmbClickMode)
        Me.tabGeneral.Controls.Add(Me.Label20)
        Me.tabGeneral.Controls.Add(Me.chkMouseControl)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 21)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(410, 285)
        Me.tabGeneral.TabIndex = 6
        Me.tabGeneral.Text = "General"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.txtBlinkRate)
        Me.GroupBox3.Controls.Add(Me.cmbBlinkMode)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Location = New System.Drawing.Point(21, 87)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(164, 72)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Timer:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 14)
        Me.Label22.TabIndex = 130
        Me.Label22.Text = "BlinkRate:"
        '
        'txtBlinkRate
        '
        Me.txtBlinkRate.Location = New System.Drawing.Point(70, 42)
        Me.txtBlinkRate.Name = "txtBlinkRate"
        Me.txtBlinkRate.Size = New System.Drawing.Size(86, 20)
        Me.txtBlinkRate.TabIndex = 1
        '
        'cmbBlinkMode
        '
        Me.cmbBlinkMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBlinkMode.Items.AddRange(New Object() {"0-None", "1-Always", "2-WhenOn", "3-WhenOff"})
        Me.cmbBlinkMode.Location = New System.Drawing.Point(70, 14)
        Me.cmbBlinkMode.Name = "cmbBlinkMode"
        Me.cmbBlinkMode.Size = New System.Drawing.Size(86, 22)
        Me.cmbBlinkMode.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(8, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(58, 14)
        Me.Label21.TabIndex = 128
        Me.Label21.Text = "BlinkMode:"
        '
        'cmbClickMode
        '
        Me.cmbClickMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClickMode.Items.AddRange(New Object() {"0-SingleState", "1-TwoState", "2-Pressed"})
        Me.cmbClickMode.Location = New System.Drawing.Point(83, 21)
        Me.cmbClickMode.Name = "cmbClickMode"
        Me.cmbClickMode.Size = New System.Drawing.Size(102, 22)
        Me.cmbClickMode.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(21, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(58, 14)
        Me.Label20.TabIndex = 128
        Me.Label20.Text = "ClickMode:"
        '
        'chkMouseControl
        '
        Me.chkMouseControl.Location = New System.Drawing.Point(23, 51)
        Me.chkMouseControl.Name = "chkMouseControl"
        Me.chkMouseControl.Size = New System.Drawing.Size(94, 22)
        Me.chkMouseControl.TabIndex = 1
        Me.chkMouseControl.Text = "MouseControl"
        '
        'tabOnOff
        '
        Me.tabOnOff.Controls.Add(Me.cmdFont)
        Me.tabOnOff.Controls.Add(Me.chkOnOffPictureTransparent)
        Me.tabOnOff.Controls.Add(Me.cmdOnOffPictureTransColor)
        Me.tabOnOff.Controls.Add(Me.Label27)
        Me.tabOnOff.Controls.Add(Me.cmbLibrary)
        Me.tabOnOff.Controls.Add(Me.Label40)
        Me.tabOnOff.Controls.Add(Me.chkValue)
        Me.tabOnOff.Controls.Add(Me.chkStretch)
        Me.tabOnOff.Controls.Add(Me.chkSoundEnabled)
        Me.tabOnOff.Controls.Add(Me.GroupBox2)
        Me.tabOnOff.Controls.Add(Me.GroupBox1)
        Me.tabOnOff.Controls.Add(Me.GroupBox5)
        Me.tabOnOff.Location = New System.Drawing.Point(4, 21)
        Me.tabOnOff.Name = "tabOnOff"
        Me.tabOnOff.Size = New System.Drawing.Size(410, 285)
        Me.tabOnOff.TabIndex = 1
        Me.tabOnOff.Text = "On/Off"
        '
        'cmdFont
        '
        Me.cmdFont.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFont.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFont.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFont.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFont.Location = New System.Drawing.Point(286, 183)
        Me.cmdFont.Name = "cmdFont"
        Me.cmdFont.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFont.Size = New System.Drawing.Size(118, 24)
        Me.cmdFont.TabIndex = 9
        Me.cmdFont.Text = "Font"
        Me.cmdFont.UseVisualStyleBackColor = False
        '
        'chkOnOffPictureTransparent
        '
        Me.chkOnOffPictureTransparent.AutoSize = True
        Me.chkOnOffPictureTransparent.Location = New System.Drawing.Point(286, 135)
        Me.chkOnOffPictureTransparent.Name = "chkOnOffPictureTransparent"
        Me.chkOnOffPictureTransparent.Size = New System.Drawing.Size(118, 18)
        Me.chkOnOffPictureTransparent.TabIndex = 7
        Me.chkOnOffPictureTransparent.Text = "PictureTransparent"
        Me.chkOnOffPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdOnOffPictureTransColor
        '
        Me.cmdOnOffPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOnOffPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOnOffPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOnOffPictureTransColor.Location = New System.Drawing.Point(379, 159)
        Me.cmdOnOffPictureTransColor.Name = "cmdOnOffPictureTransColor"
        Me.cmdOnOffPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOnOffPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdOnOffPictureTransColor.TabIndex = 8
        Me.cmdOnOffPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(284, 163)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(96, 14)
        Me.Label27.TabIndex = 203
        Me.Label27.Text = "PictureTransColor:"
        '
        'cmbLibrary
        '
        Me.cmbLibrary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLibrary.Items.AddRange(New Object() {"0-Custom", "1-Text", "2-RedLamp", "3-GreenLamp", "4-BlueLamp", "5-YellowLamp", "6-RedLED1", "7-RedLED2", "8-GreenLED1", "9-GreenLED2", "10-BlueLED1", "11-BlueLED2", "12-YellowLED1", "13-YellowLED2", "14-Switch1", "15-Switch2", "16-Switch3", "17-Switch4", "18-Switch5", "19-RedLamp1", "20-GreenLamp1", "21-BlueLamp1", "22-KnobSwitch1", "23-KnobSwitch2", "24-KnobSwitch3", "25-ButtonSwitch", "26-ToggleSwitch1", "27-ToggleSwitch2", "28-PowerSwitch"})
        Me.cmbLibrary.Location = New System.Drawing.Point(74, 6)
        Me.cmbLibrary.Name = "cmbLibrary"
        Me.cmbLibrary.Size = New System.Drawing.Size(92, 22)
        Me.cmbLibrary.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(26, 9)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(44, 14)
        Me.Label40.TabIndex = 128
        Me.Label40.Text = "Library:"
        '
        'chkValue
        '
        Me.chkValue.Location = New System.Drawing.Point(286, 85)
        Me.chkValue.Name = "chkValue"
        Me.chkValue.Size = New System.Drawing.Size(98, 16)
        Me.chkValue.TabIndex = 6
        Me.chkValue.Text = "On/Off"
        '
        'chkStretch
        '
        Me.chkStretch.Location = New System.Drawing.Point(286, 63)
        Me.chkStretch.Name = "chkStretch"
        Me.chkStretch.Size = New System.Drawing.Size(98, 16)
        Me.chkStretch.TabIndex = 5
        Me.chkStretch.Text = "Stretch"
        '
        'chkSoundEnabled
        '
        Me.chkSoundEnabled.Location = New System.Drawing.Point(286, 41)
        Me.chkSoundEnabled.Name = "chkSoundEnabled"
        Me.chkSoundEnabled.Size = New System.Drawing.Size(98, 16)
        Me.chkSoundEnabled.TabIndex = 4
        Me.chkSoundEnabled.Text = "SoundEnabled"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdOnSound)
        Me.GroupBox2.Controls.Add(Me.cmdOffSound)
        Me.GroupBox2.Controls.Add(Me.txtOnSound)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.txtOffSound)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 215)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(263, 67)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sound:"
        '
        'cmdOnSound
        '
        Me.cmdOnSound.Location = New System.Drawing.Point(232, 38)
        Me.cmdOnSound.Name = "cmdOnSound"
        Me.cmdOnSound.Size = New System.Drawing.Size(22, 20)
        Me.cmdOnSound.TabIndex = 3
        Me.cmdOnSound.Text = "..."
        '
        'cmdOffSound
        '
        Me.cmdOffSound.Location = New System.Drawing.Point(232, 14)
        Me.cmdOffSound.Name = "cmdOffSound"
        Me.cmdOffSound.Size = New System.Drawing.Size(22, 20)
        Me.cmdOffSound.TabIndex = 1
        Me.cmdOffSound.Text = "..."
        '
        'txtOnSound
        '
        Me.txtOnSound.Location = New System.Drawing.Point(68, 38)
        Me.txtOnSound.Name = "txtOnSound"
        Me.txtOnSound.Size = New System.Drawing.Size(165, 20)
        Me.txtOnSound.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 14)
        Me.Label19.TabIndex = 69
        Me.Label19.Text = "OnSound:"
        '
        'txtOffSound
        '
        Me.txtOffSound.Location = New System.Drawing.Point(68, 14)
        Me.txtOffSound.Name = "txtOffSound"
        Me.txtOffSound.Size = New System.Drawing.Size(165, 20)
        Me.txtOffSound.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 14)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "OffSound:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtOnCaption)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.cmdOnBackColor)
        Me.GroupBox1.Controls.Add(Me.vscOnCaptionY)
        Me.GroupBox1.Controls.Add(Me.vscOnCaptionX)
        Me.GroupBox1.Controls.Add(Me.cmdOnPicture)
        Me.GroupBox1.Controls.Add(Me.cmdOnForeColor)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 121)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 94)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "On:"
        '
        'txtOnCaption
        '
        Me.txtOnCaption.Location = New System.Drawing.Point(56, 14)
        Me.txtOnCaption.Name = "txtOnCaption"
        Me.txtOnCaption.Size = New System.Drawing.Size(92, 20)
        Me.txtOnCaption.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(166, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 14)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "BackColor:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 14)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Y:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 14)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "X:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 14)
        Me.Label16.TabIndex = 72
        Me.Label16.Text = "Caption:"
        '
        'cmdOnBackColor
        '
        Me.cmdOnBackColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOnBackColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOnBackColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOnBackColor.Location = New System.Drawing.Point(228, 38)
        Me.cmdOnBackColor.Name = "cmdOnBackColor"
        Me.cmdOnBackColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOnBackColor.Size = New System.Drawing.Size(26, 23)
        Me.cmdOnBackColor.TabIndex = 4
        Me.cmdOnBackColor.UseVisualStyleBackColor = False
        '
        'vscOnCaptionY
        '
        Me.vscOnCaptionY.DecimalPlaces = 2
        Me.vscOnCaptionY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOnCaptionY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscOnCaptionY.Location = New System.Drawing.Point(56, 66)
        Me.vscOnCaptionY.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscOnCaptionY.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscOnCaptionY.Name = "vscOnCaptionY"
        Me.vscOnCaptionY.Size = New System.Drawing.Size(44, 20)
        Me.vscOnCaptionY.TabIndex = 2
        Me.vscOnCaptionY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOnCaptionY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscOnCaptionX
        '
        Me.vscOnCaptionX.DecimalPlaces = 2
        Me.vscOnCaptionX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOnCaptionX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscOnCaptionX.Location = New System.Drawing.Point(56, 40)
        Me.vscOnCaptionX.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscOnCaptionX.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscOnCaptionX.Name = "vscOnCaptionX"
        Me.vscOnCaptionX.Size = New System.Drawing.Size(44, 20)
        Me.vscOnCaptionX.TabIndex = 1
        Me.vscOnCaptionX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOnCaptionX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdOnPicture
        '
        Me.cmdOnPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOnPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOnPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOnPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOnPicture.Location = New System.Drawing.Point(168, 62)
        Me.cmdOnPicture.Name = "cmdOnPicture"
        Me.cmdOnPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOnPicture.Size = New System.Drawing.Size(86, 24)
        Me.cmdOnPicture.TabIndex = 5
        Me.cmdOnPicture.Text = "Picture"
        Me.cmdOnPicture.UseVisualStyleBackColor = False
        '
        'cmdOnForeColor
        '
        Me.cmdOnForeColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOnForeColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOnForeColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOnForeColor.Location = New System.Drawing.Point(228, 14)
        Me.cmdOnForeColor.Name = "cmdOnForeColor"
        Me.cmdOnForeColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOnForeColor.Size = New System.Drawing.Size(26, 23)
        Me.cmdOnForeColor.TabIndex = 3
        Me.cmdOnForeColor.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(166, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(57, 14)
        Me.Label17.TabIndex = 66
        Me.Label17.Text = "ForeColor:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtOffCaption)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.cmdOffBackColor)
        Me.GroupBox5.Controls.Add(Me.vscOffCaptionY)
        Me.GroupBox5.Controls.Add(Me.vscOffCaptionX)
        Me.GroupBox5.Controls.Add(Me.cmdOffPicture)
        Me.GroupBox5.Controls.Add(Me.cmdOffForeColor)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Location = New System.Drawing.Point(18, 27)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(263, 94)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Off:"
        '
        'txtOffCaption
        '
        Me.txtOffCaption.Location = New System.Drawing.Point(56, 14)
        Me.txtOffCaption.Name = "txtOffCaption"
        Me.txtOffCaption.Size = New System.Drawing.Size(92, 20)
        Me.txtOffCaption.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(166, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 14)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "BackColor:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 14)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "Y:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 14)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "X:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 14)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = "Caption:"
        '
        'cmdOffBackColor
        '
        Me.cmdOffBackColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOffBackColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOffBackColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOffBackColor.Location = New System.Drawing.Point(228, 38)
        Me.cmdOffBackColor.Name = "cmdOffBackColor"
        Me.cmdOffBackColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOffBackColor.Size = New System.Drawing.Size(26, 23)
        Me.cmdOffBackColor.TabIndex = 4
        Me.cmdOffBackColor.UseVisualStyleBackColor = False
        '
        'vscOffCaptionY
        '
        Me.vscOffCaptionY.DecimalPlaces = 2
        Me.vscOffCaptionY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOffCaptionY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscOffCaptionY.Location = New System.Drawing.Point(56, 66)
        Me.vscOffCaptionY.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscOffCaptionY.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscOffCaptionY.Name = "vscOffCaptionY"
        Me.vscOffCaptionY.Size = New System.Drawing.Size(44, 20)
        Me.vscOffCaptionY.TabIndex = 2
        Me.vscOffCaptionY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOffCaptionY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscOffCaptionX
        '
        Me.vscOffCaptionX.DecimalPlaces = 2
        Me.vscOffCaptionX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOffCaptionX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscOffCaptionX.Location = New System.Drawing.Point(56, 40)
        Me.vscOffCaptionX.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscOffCaptionX.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscOffCaptionX.Name = "vscOffCaptionX"
        Me.vscOffCaptionX.Size = New System.Drawing.Size(44, 20)
        Me.vscOffCaptionX.TabIndex = 1
        Me.vscOffCaptionX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOffCaptionX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdOffPicture
        '
        Me.cmdOffPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOffPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOffPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOffPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOffPicture.Location = New System.Drawing.Point(168, 62)
        Me.cmdOffPicture.Name = "cmdOffPicture"
        Me.cmdOffPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOffPicture.Size = New System.Drawing.Size(86, 24)
        Me.cmdOffPicture.TabIndex = 5
        Me.cmdOffPicture.Text = "Picture"
        Me.cmdOffPicture.UseVisualStyleBackColor = False
        '
        'cmdOffForeColor
        '
        Me.cmdOffForeColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOffForeColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOffForeColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOffForeColor.Location = New System.Drawing.Point(228, 14)
        Me.cmdOffForeColor.Name = "cmdOffForeColor"
        Me.cmdOffForeColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOffForeColor.Size = New System.Drawing.Size(26, 23)
        Me.cmdOffForeColor.TabIndex = 3
        Me.cmdOffForeColor.UseVisualStyleBackColor = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(166, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(57, 14)
        Me.Label63.TabIndex = 66
        Me.Label63.Text = "ForeColor:"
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
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tabOnOff.ResumeLayout(False)
        Me.tabOnOff.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.vscOnCaptionY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOnCaptionX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.vscOffCaptionY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOffCaptionX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
