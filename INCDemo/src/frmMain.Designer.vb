<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public MainMenu1 As System.Windows.Forms.MainMenu
    Public WithEvents menuFile As System.Windows.Forms.MenuItem
    Public WithEvents menuExit As System.Windows.Forms.MenuItem

    Friend WithEvents treINC As System.Windows.Forms.TreeView
    Friend WithEvents panMain As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Annunciator", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gauge", 2, 2, New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Indicator", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Knob", 4, 4, New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11})
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LED", 5, 5, New System.Windows.Forms.TreeNode() {TreeNode13, TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Meter", 6, 6, New System.Windows.Forms.TreeNode() {TreeNode16, TreeNode17})
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NumberLED", 7, 7, New System.Windows.Forms.TreeNode() {TreeNode19, TreeNode20})
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Odometer", 8, 8, New System.Windows.Forms.TreeNode() {TreeNode22, TreeNode23})
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Percent", 9, 9, New System.Windows.Forms.TreeNode() {TreeNode25, TreeNode26})
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Selector", 10, 10, New System.Windows.Forms.TreeNode() {TreeNode28, TreeNode29})
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Slider", 11, 11, New System.Windows.Forms.TreeNode() {TreeNode31, TreeNode32})
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demo", 15, 15)
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Toggle", 12, 12, New System.Windows.Forms.TreeNode() {TreeNode34, TreeNode35})
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Very fast application", 15, 15)
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Time application", 15, 15)
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("How to add a array", 15, 15)
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Logarithm application", 15, 15)
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("How to write and read history data", 15, 15)
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("How to draw a discontinuous curve", 15, 15)
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Demos", 15, 15, New System.Windows.Forms.TreeNode() {TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42})
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help", 16, 16)
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Trend", 13, 13, New System.Windows.Forms.TreeNode() {TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Instrumentation Studio for .NET", 14, 14, New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode6, TreeNode9, TreeNode12, TreeNode15, TreeNode18, TreeNode21, TreeNode24, TreeNode27, TreeNode30, TreeNode33, TreeNode36, TreeNode45})
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.menuFile = New System.Windows.Forms.MenuItem
        Me.menuExit = New System.Windows.Forms.MenuItem
        Me.treINC = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.panMain = New System.Windows.Forms.Panel
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Image1
        '
        Me.Image1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(58, 18)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(70, 84)
        Me.Image1.TabIndex = 28
        Me.Image1.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuFile})
        '
        'menuFile
        '
        Me.menuFile.Index = 0
        Me.menuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuExit})
        Me.menuFile.Text = "File(&F)"
        '
        'menuExit
        '
        Me.menuExit.Index = 0
        Me.menuExit.Text = "Exit(&X)"
        '
        'treINC
        '
        Me.treINC.ImageIndex = 0
        Me.treINC.ImageList = Me.ImageList1
        Me.treINC.Location = New System.Drawing.Point(0, 0)
        Me.treINC.Name = "treINC"
        TreeNode1.ForeColor = System.Drawing.Color.Purple
        TreeNode1.ImageIndex = 15
        TreeNode1.Name = "nodAnnunciatorDemo"
        TreeNode1.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode1.SelectedImageIndex = 15
        TreeNode1.Text = "Demo"
        TreeNode2.ForeColor = System.Drawing.Color.Purple
        TreeNode2.ImageIndex = 16
        TreeNode2.Name = "nodAnnunciatorHelp"
        TreeNode2.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode2.SelectedImageIndex = 16
        TreeNode2.Text = "Help"
        TreeNode3.ForeColor = System.Drawing.Color.Purple
        TreeNode3.ImageIndex = 1
        TreeNode3.Name = "nodAnnunciator"
        TreeNode3.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode3.SelectedImageIndex = 1
        TreeNode3.Text = "Annunciator"
        TreeNode4.ForeColor = System.Drawing.Color.Purple
        TreeNode4.ImageIndex = 15
        TreeNode4.Name = "nodGaugeDemo"
        TreeNode4.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode4.SelectedImageIndex = 15
        TreeNode4.Text = "Demo"
        TreeNode5.ForeColor = System.Drawing.Color.Purple
        TreeNode5.ImageIndex = 16
        TreeNode5.Name = "nodGaugeHelp"
        TreeNode5.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode5.SelectedImageIndex = 16
        TreeNode5.Text = "Help"
        TreeNode6.ForeColor = System.Drawing.Color.Purple
        TreeNode6.ImageIndex = 2
        TreeNode6.Name = "nodGauge"
        TreeNode6.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode6.SelectedImageIndex = 2
        TreeNode6.Text = "Gauge"
        TreeNode7.ForeColor = System.Drawing.Color.Purple
        TreeNode7.ImageIndex = 15
        TreeNode7.Name = "nodIndicatorDemo"
        TreeNode7.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode7.SelectedImageIndex = 15
        TreeNode7.Text = "Demo"
        TreeNode8.ForeColor = System.Drawing.Color.Purple
        TreeNode8.ImageIndex = 16
        TreeNode8.Name = "nodIndicatorHelp"
        TreeNode8.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode8.SelectedImageIndex = 16
        TreeNode8.Text = "Help"
        TreeNode9.ForeColor = System.Drawing.Color.Purple
        TreeNode9.ImageIndex = 3
        TreeNode9.Name = "nodIndicator"
        TreeNode9.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode9.SelectedImageIndex = 3
        TreeNode9.Text = "Indicator"
        TreeNode10.ForeColor = System.Drawing.Color.Purple
        TreeNode10.ImageIndex = 15
        TreeNode10.Name = "nodKnobDemo"
        TreeNode10.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode10.SelectedImageIndex = 15
        TreeNode10.Text = "Demo"
        TreeNode11.ForeColor = System.Drawing.Color.Purple
        TreeNode11.ImageIndex = 16
        TreeNode11.Name = "nodKnobHelp"
        TreeNode11.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode11.SelectedImageIndex = 16
        TreeNode11.Text = "Help"
        TreeNode12.ForeColor = System.Drawing.Color.Purple
        TreeNode12.ImageIndex = 4
        TreeNode12.Name = "nodKnob"
        TreeNode12.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode12.SelectedImageIndex = 4
        TreeNode12.Text = "Knob"
        TreeNode13.ForeColor = System.Drawing.Color.Purple
        TreeNode13.ImageIndex = 15
        TreeNode13.Name = "nodLEDDemo"
        TreeNode13.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode13.SelectedImageIndex = 15
        TreeNode13.Text = "Demo"
        TreeNode14.ForeColor = System.Drawing.Color.Purple
        TreeNode14.ImageIndex = 16
        TreeNode14.Name = "nodLEDHelp"
        TreeNode14.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode14.SelectedImageIndex = 16
        TreeNode14.Text = "Help"
        TreeNode15.ForeColor = System.Drawing.Color.Purple
        TreeNode15.ImageIndex = 5
        TreeNode15.Name = "nodLED"
        TreeNode15.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode15.SelectedImageIndex = 5
        TreeNode15.Text = "LED"
        TreeNode16.ForeColor = System.Drawing.Color.Purple
        TreeNode16.ImageIndex = 15
        TreeNode16.Name = "nodMeterDemo"
        TreeNode16.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode16.SelectedImageIndex = 15
        TreeNode16.Text = "Demo"
        TreeNode17.ForeColor = System.Drawing.Color.Purple
        TreeNode17.ImageIndex = 16
        TreeNode17.Name = "nodMeterHelp"
        TreeNode17.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode17.SelectedImageIndex = 16
        TreeNode17.Text = "Help"
        TreeNode18.ForeColor = System.Drawing.Color.Purple
        TreeNode18.ImageIndex = 6
        TreeNode18.Name = "nodMeter"
        TreeNode18.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode18.SelectedImageIndex = 6
        TreeNode18.Text = "Meter"
        TreeNode19.ForeColor = System.Drawing.Color.Purple
        TreeNode19.ImageIndex = 15
        TreeNode19.Name = "nodNumberLEDDemo"
        TreeNode19.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode19.SelectedImageIndex = 15
        TreeNode19.Text = "Demo"
        TreeNode20.ForeColor = System.Drawing.Color.Purple
        TreeNode20.ImageIndex = 16
        TreeNode20.Name = "nodNumberLEDHelp"
        TreeNode20.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode20.SelectedImageIndex = 16
        TreeNode20.Text = "Help"
        TreeNode21.ForeColor = System.Drawing.Color.Purple
        TreeNode21.ImageIndex = 7
        TreeNode21.Name = "nodNumberLED"
        TreeNode21.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode21.SelectedImageIndex = 7
        TreeNode21.Text = "NumberLED"
        TreeNode22.ForeColor = System.Drawing.Color.Purple
        TreeNode22.ImageIndex = 15
        TreeNode22.Name = "nodOdometerDemo"
        TreeNode22.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode22.SelectedImageIndex = 15
        TreeNode22.Text = "Demo"
        TreeNode23.ForeColor = System.Drawing.Color.Purple
        TreeNode23.ImageIndex = 16
        TreeNode23.Name = "nodOdometerHelp"
        TreeNode23.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode23.SelectedImageIndex = 16
        TreeNode23.Text = "Help"
        TreeNode24.ForeColor = System.Drawing.Color.Purple
        TreeNode24.ImageIndex = 8
        TreeNode24.Name = "nodOdometer"
        TreeNode24.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode24.SelectedImageIndex = 8
        TreeNode24.Text = "Odometer"
        TreeNode25.ForeColor = System.Drawing.Color.Purple
        TreeNode25.ImageIndex = 15
        TreeNode25.Name = "nodPercentDemo"
        TreeNode25.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode25.SelectedImageIndex = 15
        TreeNode25.Text = "Demo"
        TreeNode26.ForeColor = System.Drawing.Color.Purple
        TreeNode26.ImageIndex = 16
        TreeNode26.Name = "nodPercentHelp"
        TreeNode26.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode26.SelectedImageIndex = 16
        TreeNode26.Text = "Help"
        TreeNode27.ForeColor = System.Drawing.Color.Purple
        TreeNode27.ImageIndex = 9
        TreeNode27.Name = "nodPercent"
        TreeNode27.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode27.SelectedImageIndex = 9
        TreeNode27.Text = "Percent"
        TreeNode28.ForeColor = System.Drawing.Color.Purple
        TreeNode28.ImageIndex = 15
        TreeNode28.Name = "nodSelectorDemo"
        TreeNode28.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode28.SelectedImageIndex = 15
        TreeNode28.Text = "Demo"
        TreeNode29.ForeColor = System.Drawing.Color.Purple
        TreeNode29.ImageIndex = 16
        TreeNode29.Name = "nodSelectorHelp"
        TreeNode29.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode29.SelectedImageIndex = 16
        TreeNode29.Text = "Help"
        TreeNode30.ForeColor = System.Drawing.Color.Purple
        TreeNode30.ImageIndex = 10
        TreeNode30.Name = "nodSelector"
        TreeNode30.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode30.SelectedImageIndex = 10
        TreeNode30.Text = "Selector"
        TreeNode31.ForeColor = System.Drawing.Color.Purple
        TreeNode31.ImageIndex = 15
        TreeNode31.Name = "nodSliderDemo"
        TreeNode31.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode31.SelectedImageIndex = 15
        TreeNode31.Text = "Demo"
        TreeNode32.ForeColor = System.Drawing.Color.Purple
        TreeNode32.ImageIndex = 16
        TreeNode32.Name = "nodSliderHelp"
        TreeNode32.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode32.SelectedImageIndex = 16
        TreeNode32.Text = "Help"
        TreeNode33.ForeColor = System.Drawing.Color.Purple
        TreeNode33.ImageIndex = 11
        TreeNode33.Name = "nodSlider"
        TreeNode33.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode33.SelectedImageIndex = 11
        TreeNode33.Text = "Slider"
        TreeNode34.ForeColor = System.Drawing.Color.Purple
        TreeNode34.ImageIndex = 15
        TreeNode34.Name = "nodToggleDemo"
        TreeNode34.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode34.SelectedImageIndex = 15
        TreeNode34.Text = "Demo"
        TreeNode35.ForeColor = System.Drawing.Color.Purple
        TreeNode35.ImageIndex = 16
        TreeNode35.Name = "nodToggleHelp"
        TreeNode35.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode35.SelectedImageIndex = 16
        TreeNode35.Text = "Help"
        TreeNode36.ForeColor = System.Drawing.Color.Purple
        TreeNode36.ImageIndex = 12
        TreeNode36.Name = "nodToggle"
        TreeNode36.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode36.SelectedImageIndex = 12
        TreeNode36.Text = "Toggle"
        TreeNode37.ForeColor = System.Drawing.Color.Purple
        TreeNode37.ImageIndex = 15
        TreeNode37.Name = "nodTrendChartDemo"
        TreeNode37.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode37.SelectedImageIndex = 15
        TreeNode37.Text = "Very fast application"
        TreeNode38.ForeColor = System.Drawing.Color.Purple
        TreeNode38.ImageIndex = 15
        TreeNode38.Name = "nodTrendTimeDemo"
        TreeNode38.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode38.SelectedImageIndex = 15
        TreeNode38.Text = "Time application"
        TreeNode39.ForeColor = System.Drawing.Color.Purple
        TreeNode39.ImageIndex = 15
        TreeNode39.Name = "nodTrendAddArrayDemo"
        TreeNode39.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode39.SelectedImageIndex = 15
        TreeNode39.Text = "How to add a array"
        TreeNode40.ForeColor = System.Drawing.Color.Purple
        TreeNode40.ImageIndex = 15
        TreeNode40.Name = "nodTrendLogDemo"
        TreeNode40.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode40.SelectedImageIndex = 15
        TreeNode40.Text = "Logarithm application"
        TreeNode41.ForeColor = System.Drawing.Color.Purple
        TreeNode41.ImageIndex = 15
        TreeNode41.Name = "nodTrendHistoryDataDemo"
        TreeNode41.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode41.SelectedImageIndex = 15
        TreeNode41.Text = "How to write and read history data"
        TreeNode42.ForeColor = System.Drawing.Color.Purple
        TreeNode42.ImageIndex = 15
        TreeNode42.Name = "nodTrendDiscontinuousCurveDemo"
        TreeNode42.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode42.SelectedImageIndex = 15
        TreeNode42.Text = "How to draw a discontinuous curve"
        TreeNode43.ForeColor = System.Drawing.Color.Purple
        TreeNode43.ImageIndex = 15
        TreeNode43.Name = "nodTrendDemos"
        TreeNode43.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode43.SelectedImageIndex = 15
        TreeNode43.Text = "Demos"
        TreeNode44.ForeColor = System.Drawing.Color.Purple
        TreeNode44.ImageIndex = 16
        TreeNode44.Name = "nodTrendHelp"
        TreeNode44.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode44.SelectedImageIndex = 16
        TreeNode44.Text = "Help"
        TreeNode45.ForeColor = System.Drawing.Color.Purple
        TreeNode45.ImageIndex = 13
        TreeNode45.Name = "nodTrend"
        TreeNode45.NodeFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode45.SelectedImageIndex = 13
        TreeNode45.Text = "Trend"
        TreeNode46.ForeColor = System.Drawing.Color.Purple
        TreeNode46.ImageIndex = 14
        TreeNode46.Name = "nodRoot"
        TreeNode46.NodeFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode46.SelectedImageIndex = 14
        TreeNode46.Text = "Instrumentation Studio for .NET"
        Me.treINC.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode46})
        Me.treINC.SelectedImageIndex = 0
        Me.treINC.Size = New System.Drawing.Size(223, 607)
        Me.treINC.TabIndex = 29
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "blank.bmp")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        Me.ImageList1.Images.SetKeyName(5, "")
        Me.ImageList1.Images.SetKeyName(6, "")
        Me.ImageList1.Images.SetKeyName(7, "")
        Me.ImageList1.Images.SetKeyName(8, "")
        Me.ImageList1.Images.SetKeyName(9, "")
        Me.ImageList1.Images.SetKeyName(10, "")
        Me.ImageList1.Images.SetKeyName(11, "")
        Me.ImageList1.Images.SetKeyName(12, "")
        Me.ImageList1.Images.SetKeyName(13, "")
        Me.ImageList1.Images.SetKeyName(14, "cst_ico.bmp")
        Me.ImageList1.Images.SetKeyName(15, "app_ico.bmp")
        Me.ImageList1.Images.SetKeyName(16, "introduction_ico24.bmp")
        Me.ImageList1.Images.SetKeyName(17, "Overview_ico.bmp")
        '
        'panMain
        '
        Me.panMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panMain.Location = New System.Drawing.Point(224, 0)
        Me.panMain.Name = "panMain"
        Me.panMain.Size = New System.Drawing.Size(621, 607)
        Me.panMain.TabIndex = 30
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(845, 607)
        Me.Controls.Add(Me.panMain)
        Me.Controls.Add(Me.treINC)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 41)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CST Instrumentation Studio for .NET Demo"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
