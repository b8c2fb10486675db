Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    'NOTE: Do not modify this method's contents using the code editor. Use the Windows Forms Designer or an XML editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropertyPage))
        Me.tabPropertyPages = New System.Windows.Forms.TabControl
        Me.tabSELVENO = New System.Windows.Forms.TabPage
        Me.lblHomePage = New System.Windows.Forms.LinkLabel
        Me.lblTitle5 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.lblTitle0 = New System.Windows.Forms.Label
        Me.imgIcon = New System.Windows.Forms.PictureBox
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.tabBackground = New System.Windows.Forms.TabPage
        Me.cmbEffect = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.cmbBackGradientMode = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdBackPicture = New System.Windows.Forms.Button
        Me.cmdBackFillEndColor = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdBackFillStartColor = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbGraphicSmooth = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.cmbBorderMode = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbBorderShape = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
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
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.tabGeneral = New System.Windows.Forms.TabPage
        Me.chkStatEnabled = New System.Windows.Forms.CheckBox
        Me.chkEnablePanning = New System.Windows.Forms.CheckBox
        Me.chkEnableTrackSizing = New System.Windows.Forms.CheckBox
        Me.grpSweepLine = New System.Windows.Forms.GroupBox
        Me.vscSweepLineWidth = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmdSweepLineColor = New System.Windows.Forms.Button
        Me.grpGrid = New System.Windows.Forms.GroupBox
        Me.chkGridFore = New System.Windows.Forms.CheckBox
        Me.chkGridMove = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmdGridColor = New System.Windows.Forms.Button
        Me.cmbGridStyle = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.grpArea = New System.Windows.Forms.GroupBox
        Me.vscAreaWidth = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.vscAreaHeight = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.vscAreaTop = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.vscAreaLeft = New System.Windows.Forms.NumericUpDown
        Me.cmbDisplayMode = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbDirection = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbOrientation = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtBufferSize = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tabTrack = New System.Windows.Forms.TabPage
        Me.grpScale = New System.Windows.Forms.GroupBox
        Me.vscScaleLabelOffset = New System.Windows.Forms.NumericUpDown
        Me.cmbScaleTicLineStyle = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.cmbScaleTicMode = New System.Windows.Forms.ComboBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.vscScaleTicOffset = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.cmdScaleTicColor = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.vscScaleMinorTicNum = New System.Windows.Forms.NumericUpDown
        Me.Label53 = New System.Windows.Forms.Label
        Me.vscScaleMajorTicNum = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.chkScaleSliderVisible = New System.Windows.Forms.CheckBox
        Me.chkScaleGridVisible = New System.Windows.Forms.CheckBox
        Me.chkScaleVisible = New System.Windows.Forms.CheckBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.vscScaleStopPos = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.vscScaleStartPos = New System.Windows.Forms.NumericUpDown
        Me.chkScaleLabelVisible = New System.Windows.Forms.CheckBox
        Me.txtScaleLabelFormat = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.cmbScaleLabelAlignMode = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.cmdScaleLabelFont = New System.Windows.Forms.Button
        Me.chkScaleInvert = New System.Windows.Forms.CheckBox
        Me.cmdScaleLabelColor = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtScaleDisplayMax = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtScaleDisplayMin = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtScaleMax = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtScaleMin = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.cmbScaleDataType = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.grpTrack = New System.Windows.Forms.GroupBox
        Me.cmbTrackXTicLineStyle = New System.Windows.Forms.ComboBox
        Me.lblXTicLineStyle = New System.Windows.Forms.Label
        Me.cmbTrackBackGradientMode = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmdTrackBackFillEndColor = New System.Windows.Forms.Button
        Me.Label169 = New System.Windows.Forms.Label
        Me.cmdTrackBackFillStartColor = New System.Windows.Forms.Button
        Me.Label173 = New System.Windows.Forms.Label
        Me.cmdTrackXTicColor = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.vscTrackXTicOffset = New System.Windows.Forms.NumericUpDown
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmbTrackXTicMode = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.vscTrackStopPos = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.vscTrackStartPos = New System.Windows.Forms.NumericUpDown
        Me.cmdTrackBackPicture = New System.Windows.Forms.Button
        Me.cmdTrackRemove = New System.Windows.Forms.Button
        Me.grpTrackBand = New System.Windows.Forms.GroupBox
        Me.txtTrackBandStopValue = New System.Windows.Forms.TextBox
        Me.txtTrackBandStartValue = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.cmdTrackBandPicture = New System.Windows.Forms.Button
        Me.cmdTrackBandColor = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.grpMisc = New System.Windows.Forms.GroupBox
        Me.chkTrackBorder = New System.Windows.Forms.CheckBox
        Me.vscMinorTicLen = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.vscMajorTicLen = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.vscTrackSeparation = New System.Windows.Forms.NumericUpDown
        Me.lblTrackSeparation = New System.Windows.Forms.Label
        Me.cmdTrackAdd = New System.Windows.Forms.Button
        Me.cmbTrackAddType = New System.Windows.Forms.ComboBox
        Me.treTrack = New System.Windows.Forms.TreeView
        Me.tabVar = New System.Windows.Forms.TabPage
        Me.tabVariablePage = New System.Windows.Forms.TabControl
        Me.pagVaraibleGeneral = New System.Windows.Forms.TabPage
        Me.chkVarVisible = New System.Windows.Forms.CheckBox
        Me.grpVarDigital = New System.Windows.Forms.GroupBox
        Me.txtVarDigitalFormat = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.vscVarDigitalY = New System.Windows.Forms.NumericUpDown
        Me.cmdVarDigitalColor = New System.Windows.Forms.Button
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.vscVarDigitalX = New System.Windows.Forms.NumericUpDown
        Me.cmdVarDigitalFont = New System.Windows.Forms.Button
        Me.cmbVarDigitalStyle = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.vscVarTrackID = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.vscVarLineWidth = New System.Windows.Forms.NumericUpDown
        Me.vscVarScaleID = New System.Windows.Forms.NumericUpDown
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.cmdVarLineColor = New System.Windows.Forms.Button
        Me.cmbVarGraphType = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtVarSetPointValue = New System.Windows.Forms.TextBox
        Me.chkVarAreaFill = New System.Windows.Forms.CheckBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtVarLastX = New System.Windows.Forms.TextBox
        Me.txtVarDeltaX = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.pagVariablePoint = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.vscVarPointBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdVarPointBorderColor = New System.Windows.Forms.Button
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.vscVarPointBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.Label155 = New System.Windows.Forms.Label
        Me.vscVarPointShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.vscVarPointFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label151 = New System.Windows.Forms.Label
        Me.vscVarPointFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmbVarPointGradientMode = New System.Windows.Forms.ComboBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.cmdVarPointFillEndColor = New System.Windows.Forms.Button
        Me.Label153 = New System.Windows.Forms.Label
        Me.cmdVarPointFillStartColor = New System.Windows.Forms.Button
        Me.Label154 = New System.Windows.Forms.Label
        Me.cmbVarPointShape = New System.Windows.Forms.ComboBox
        Me.vscVarPointSize = New System.Windows.Forms.NumericUpDown
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.lstVarCollection = New System.Windows.Forms.ListBox
        Me.cmdVarRemove = New System.Windows.Forms.Button
        Me.cmdVarAdd = New System.Windows.Forms.Button
        Me.tabXAxis = New System.Windows.Forms.TabPage
        Me.cmdXLabelColor = New System.Windows.Forms.Button
        Me.chkXGridVisible = New System.Windows.Forms.CheckBox
        Me.vscXMinorTicNum = New System.Windows.Forms.NumericUpDown
        Me.Label115 = New System.Windows.Forms.Label
        Me.vscXMajorTicNum = New System.Windows.Forms.NumericUpDown
        Me.Label116 = New System.Windows.Forms.Label
        Me.chkXSliderVisible = New System.Windows.Forms.CheckBox
        Me.txtXDisplayMax = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.txtXDisplayMin = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.txtXMax = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.txtXMin = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.cmbXDataType = New System.Windows.Forms.ComboBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.chkXLabelVisible = New System.Windows.Forms.CheckBox
        Me.txtXLabelFormat = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.cmbXLabelAlign = New System.Windows.Forms.ComboBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.vscXLabelOffset = New System.Windows.Forms.NumericUpDown
        Me.Label105 = New System.Windows.Forms.Label
        Me.cmdXLabelFont = New System.Windows.Forms.Button
        Me.Label106 = New System.Windows.Forms.Label
        Me.tabDataCursor = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmdDataCursorColor = New System.Windows.Forms.Button
        Me.cmbDataCursorWidth = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmbDataCursorStyle = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmbDataCursorMode = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.cmdDataCursorWindowTextColor = New System.Windows.Forms.Button
        Me.Label190 = New System.Windows.Forms.Label
        Me.cmdDataCursorWindowTextFont = New System.Windows.Forms.Button
        Me.Label191 = New System.Windows.Forms.Label
        Me.txtDataCursorWindowText = New System.Windows.Forms.TextBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.vscDataCursorWindowShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.vscDataCursorWindowBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdDataCursorWindowBorderColor = New System.Windows.Forms.Button
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.vscDataCursorWindowBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.Label181 = New System.Windows.Forms.Label
        Me.vscDataCursorWindowBackFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label182 = New System.Windows.Forms.Label
        Me.vscDataCursorWindowBackFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmbDataCursorWindowBackGradientMode = New System.Windows.Forms.ComboBox
        Me.Label183 = New System.Windows.Forms.Label
        Me.cmdDataCursorWindowBackFillEndColor = New System.Windows.Forms.Button
        Me.Label184 = New System.Windows.Forms.Label
        Me.cmdDataCursorWindowBackFillStartColor = New System.Windows.Forms.Button
        Me.Label185 = New System.Windows.Forms.Label
        Me.tabXBand = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtXBandStopValue = New System.Windows.Forms.TextBox
        Me.txtXBandStartValue = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.cmdXBandPicture = New System.Windows.Forms.Button
        Me.cmdXBandColor = New System.Windows.Forms.Button
        Me.Label114 = New System.Windows.Forms.Label
        Me.lstXBandCollection = New System.Windows.Forms.ListBox
        Me.cmdXBandRemove = New System.Windows.Forms.Button
        Me.cmdXBandAdd = New System.Windows.Forms.Button
        Me.tabCaption = New System.Windows.Forms.TabPage
        Me.tabCaptionPage = New System.Windows.Forms.TabControl
        Me.pagCaptionGeneral = New System.Windows.Forms.TabPage
        Me.cmbCaptionAlignMode = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.vscCaptionAngle = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.vscCaptionHeight = New System.Windows.Forms.NumericUpDown
        Me.vscCaptionWidth = New System.Windows.Forms.NumericUpDown
        Me.vscCaptionY = New System.Windows.Forms.NumericUpDown
        Me.grpCaptionFont = New System.Windows.Forms.GroupBox
        Me.lblCaptionFontExample = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.cmdCaptionFont = New System.Windows.Forms.Button
        Me.txtCaptionText = New System.Windows.Forms.TextBox
        Me.vscCaptionX = New System.Windows.Forms.NumericUpDown
        Me.pagCaptionAppearance = New System.Windows.Forms.TabPage
        Me.Label128 = New System.Windows.Forms.Label
        Me.vscCaptionColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.vscCaptionBackFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label130 = New System.Windows.Forms.Label
        Me.vscCaptionBackFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label131 = New System.Windows.Forms.Label
        Me.vscCaptionBackShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbCaptionBackGradientMode = New System.Windows.Forms.ComboBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.cmdCaptionBackFillEndColor = New System.Windows.Forms.Button
        Me.Label133 = New System.Windows.Forms.Label
        Me.cmdCaptionBackFillStartColor = New System.Windows.Forms.Button
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.vscCaptionShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.vscCaptionBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdCaptionBorderColor = New System.Windows.Forms.Button
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.vscCaptionBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbCaptionStyle = New System.Windows.Forms.ComboBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.cmdCaptionColor = New System.Windows.Forms.Button
        Me.Label140 = New System.Windows.Forms.Label
        Me.lstCaptionCollection = New System.Windows.Forms.ListBox
        Me.cmdCaptionRemove = New System.Windows.Forms.Button
        Me.cmdCaptionAdd = New System.Windows.Forms.Button
        Me.tabLegend = New System.Windows.Forms.TabPage
        Me.lstLegendCollection = New System.Windows.Forms.ListBox
        Me.tabLegendPage = New System.Windows.Forms.TabControl
        Me.pagLegendGeneral = New System.Windows.Forms.TabPage
        Me.grpLegendText = New System.Windows.Forms.GroupBox
        Me.cmdLegendTextColor = New System.Windows.Forms.Button
        Me.Label117 = New System.Windows.Forms.Label
        Me.vscLegendTextYOffset = New System.Windows.Forms.NumericUpDown
        Me.Label125 = New System.Windows.Forms.Label
        Me.vscLegendTextXOffset = New System.Windows.Forms.NumericUpDown
        Me.Label126 = New System.Windows.Forms.Label
        Me.cmdLegendTextFont = New System.Windows.Forms.Button
        Me.cmbLegendTextAlign = New System.Windows.Forms.ComboBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.txtLegendText = New System.Windows.Forms.TextBox
        Me.vscLegendHeight = New System.Windows.Forms.NumericUpDown
        Me.Label120 = New System.Windows.Forms.Label
        Me.vscLegendX = New System.Windows.Forms.NumericUpDown
        Me.vscLegendWidth = New System.Windows.Forms.NumericUpDown
        Me.vscLegendY = New System.Windows.Forms.NumericUpDown
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.pagLegendAppearance = New System.Windows.Forms.TabPage
        Me.chkLegendPictureTransparent = New System.Windows.Forms.CheckBox
        Me.cmdLegendPictureTransColor = New System.Windows.Forms.Button
        Me.Label141 = New System.Windows.Forms.Label
        Me.cmdLegendPicture = New System.Windows.Forms.Button
        Me.Label142 = New System.Windows.Forms.Label
        Me.vscLegendFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label143 = New System.Windows.Forms.Label
        Me.vscLegendFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label144 = New System.Windows.Forms.Label
        Me.vscLegendShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbLegendGradientMode = New System.Windows.Forms.ComboBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.cmdLegendFillEndColor = New System.Windows.Forms.Button
        Me.Label146 = New System.Windows.Forms.Label
        Me.cmdLegendFillStartColor = New System.Windows.Forms.Button
        Me.Label147 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.vscLegendBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdLegendBorderColor = New System.Windows.Forms.Button
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.vscLegendBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.cmdLegendAdd = New System.Windows.Forms.Button
        Me.cmdLegendRemove = New System.Windows.Forms.Button
        Me.tabAnnotation = New System.Windows.Forms.TabPage
        Me.tabAnnotationPage = New System.Windows.Forms.TabControl
        Me.pagAnnotationGeneral = New System.Windows.Forms.TabPage
        Me.vscAnnotationTrackID = New System.Windows.Forms.NumericUpDown
        Me.cmdAnnotationFont = New System.Windows.Forms.Button
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.vscAnnotationScaleID = New System.Windows.Forms.NumericUpDown
        Me.txtAnnotationText = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.vscAnnotationXOffset = New System.Windows.Forms.NumericUpDown
        Me.vscAnnotationYOffset = New System.Windows.Forms.NumericUpDown
        Me.cmbAnnotationYAlignMode = New System.Windows.Forms.ComboBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.cmbAnnotationXAlignMode = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtAnnotationXValue = New System.Windows.Forms.TextBox
        Me.txtAnnotationYValue = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.pagAnnotationAppearance = New System.Windows.Forms.TabPage
        Me.Label93 = New System.Windows.Forms.Label
        Me.vscAnnotationTextColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.vscAnnotationBackFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label101 = New System.Windows.Forms.Label
        Me.vscAnnotationBackFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label102 = New System.Windows.Forms.Label
        Me.vscAnnotationBackShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbAnnotationBackGradientMode = New System.Windows.Forms.ComboBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.cmdAnnotationBackFillEndColor = New System.Windows.Forms.Button
        Me.Label167 = New System.Windows.Forms.Label
        Me.cmdAnnotationBackFillStartColor = New System.Windows.Forms.Button
        Me.Label168 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.vscAnnotationBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdAnnotationBorderColor = New System.Windows.Forms.Button
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.vscAnnotationBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.cmdAnnotationTextColor = New System.Windows.Forms.Button
        Me.Label174 = New System.Windows.Forms.Label
        Me.lstAnnotationCollection = New System.Windows.Forms.ListBox
        Me.cmdAnnotationRemove = New System.Windows.Forms.Button
        Me.cmdAnnotationAdd = New System.Windows.Forms.Button
        Me.tabMark = New System.Windows.Forms.TabPage
        Me.tabMarkPage = New System.Windows.Forms.TabControl
        Me.pagMarkGeneral = New System.Windows.Forms.TabPage
        Me.vscMarkTrackID = New System.Windows.Forms.NumericUpDown
        Me.cmbMarkYAlignMode = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.cmbMarkXAlignMode = New System.Windows.Forms.ComboBox
        Me.vscMarkScaleID = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtMarkYValue = New System.Windows.Forms.TextBox
        Me.vscMarkWidth = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtMarkXValue = New System.Windows.Forms.TextBox
        Me.vscMarkHeight = New System.Windows.Forms.NumericUpDown
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.cmbMarkShape = New System.Windows.Forms.ComboBox
        Me.vscMarkXOffset = New System.Windows.Forms.NumericUpDown
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.vscMarkYOffset = New System.Windows.Forms.NumericUpDown
        Me.pagMarkAppearance = New System.Windows.Forms.TabPage
        Me.chkMarkPictureTransparent = New System.Windows.Forms.CheckBox
        Me.cmdMarkPictureTransColor = New System.Windows.Forms.Button
        Me.Label84 = New System.Windows.Forms.Label
        Me.cmdMarkPicture = New System.Windows.Forms.Button
        Me.Label158 = New System.Windows.Forms.Label
        Me.vscMarkFillEndColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label159 = New System.Windows.Forms.Label
        Me.vscMarkFillStartColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.Label160 = New System.Windows.Forms.Label
        Me.vscMarkShadowWidth = New System.Windows.Forms.NumericUpDown
        Me.cmbMarkGradientMode = New System.Windows.Forms.ComboBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.cmdMarkFillEndColor = New System.Windows.Forms.Button
        Me.Label162 = New System.Windows.Forms.Label
        Me.cmdMarkFillStartColor = New System.Windows.Forms.Button
        Me.Label163 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.vscMarkBorderColorAlpha = New System.Windows.Forms.NumericUpDown
        Me.cmdMarkBorderColor = New System.Windows.Forms.Button
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.vscMarkBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.lstMarkCollection = New System.Windows.Forms.ListBox
        Me.cmdMarkRemove = New System.Windows.Forms.Button
        Me.cmdMarkAdd = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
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
        Me.grpSweepLine.SuspendLayout()
        CType(Me.vscSweepLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGrid.SuspendLayout()
        Me.grpArea.SuspendLayout()
        CType(Me.vscAreaWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAreaHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAreaTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAreaLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTrack.SuspendLayout()
        Me.grpScale.SuspendLayout()
        CType(Me.vscScaleLabelOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscScaleTicOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscScaleMinorTicNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscScaleMajorTicNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscScaleStopPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscScaleStartPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTrack.SuspendLayout()
        CType(Me.vscTrackXTicOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTrackStopPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTrackStartPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTrackBand.SuspendLayout()
        Me.grpMisc.SuspendLayout()
        CType(Me.vscMinorTicLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMajorTicLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscTrackSeparation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabVar.SuspendLayout()
        Me.tabVariablePage.SuspendLayout()
        Me.pagVaraibleGeneral.SuspendLayout()
        Me.grpVarDigital.SuspendLayout()
        CType(Me.vscVarDigitalY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarDigitalX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarTrackID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarScaleID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagVariablePoint.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.vscVarPointBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarPointBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarPointShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarPointFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarPointFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscVarPointSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabXAxis.SuspendLayout()
        CType(Me.vscXMinorTicNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscXMajorTicNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscXLabelOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDataCursor.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.vscDataCursorWindowShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.vscDataCursorWindowBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscDataCursorWindowBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscDataCursorWindowBackFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscDataCursorWindowBackFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabXBand.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        Me.tabAnnotation.SuspendLayout()
        Me.tabAnnotationPage.SuspendLayout()
        Me.pagAnnotationGeneral.SuspendLayout()
        CType(Me.vscAnnotationTrackID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAnnotationScaleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAnnotationXOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAnnotationYOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagAnnotationAppearance.SuspendLayout()
        CType(Me.vscAnnotationTextColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.vscAnnotationBackFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAnnotationBackFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAnnotationBackShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.vscAnnotationBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscAnnotationBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMark.SuspendLayout()
        Me.tabMarkPage.SuspendLayout()
        Me.pagMarkGeneral.SuspendLayout()
        CType(Me.vscMarkTrackID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMarkScaleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMarkWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMarkHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMarkXOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMarkYOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagMarkAppearance.SuspendLayout()
        CType(Me.vscMarkFillEndColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMarkFillStartColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMarkShadowWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.vscMarkBorderColorAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vscMarkBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabPropertyPages
        '
        Me.tabPropertyPages.Controls.Add(Me.tabSELVENO)
        Me.tabPropertyPages.Controls.Add(Me.tabBackground)
        Me.tabPropertyPages.Controls.Add(Me.tabGeneral)
        Me.tabPropertyPages.Controls.Add(Me.tabTrack)
        Me.tabPropertyPages.Controls.Add(Me.tabVar)
        Me.tabPropertyPages.Controls.Add(Me.tabXAxis)
        Me.tabPropertyPages.Controls.Add(Me.tabDataCursor)
        Me.tabPropertyPages.Controls.Add(Me.tabXBand)
        Me.tabPropertyPages.Controls.Add(Me.tabCaption)
        Me.tabPropertyPages.Controls.Add(Me.tabLegend)
        Me.tabPropertyPages.Controls.Add(Me.tabAnnotation)
        Me.tabPropertyPages.Controls.Add(Me.tabMark)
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
        Me.lblTitle5.Location = New System.Drawing.Point(107, 132)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle5.Size = New System.Drawing.Size(176, 14)
        Me.lblTitle5.TabIndex = 28
        Me.lblTitle5.Text = "Please visit Northwind Labs web site:"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.lblTitle0)
        Me.Frame2.Controls.Add(Me.imgIcon)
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
        'lblTitle0
        '
        Me.lblTitle0.AutoSize = True
        Me.lblTitle0.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle0.Location = New System.Drawing.Point(51, 16)
        Me.lblTitle0.Name = "lblTitle0"
        Me.lblTitle0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle0.Size = New System.Drawing.Size(158, 14)
        Me.lblTitle0.TabIndex = 6
        Me.lblTitle0.Text = "SELVENO Trend .NET Component 3.0"
        '
        'imgIcon
        '
        Me.imgIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgIcon.Image = CType(resources.GetObject("imgIcon.Image"), System.Drawing.Image)
        Me.imgIcon.Location = New System.Drawing.Point(11, 18)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(32, 32)
        Me.imgIcon.TabIndex = 7
        Me.imgIcon.TabStop = False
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
        Me.Label1.TabIndex = 159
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
End Namespace
