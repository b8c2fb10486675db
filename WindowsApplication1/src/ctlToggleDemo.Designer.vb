<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlToggleDemo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlToggleDemo))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Toggle42 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle41 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle40 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle39 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle38 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle37 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle35 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle33 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle34 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle32 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle31 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle30 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle29 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle28 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle27 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle26 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle25 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle24 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle23 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle22 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle21 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle20 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle19 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle18 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle17 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle16 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle15 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle14 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle13 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle12 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle11 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle10 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle9 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle8 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle7 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle6 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle4 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle5 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle3 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle2 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.Toggle1 = New ZALVAREX.Win.ToggleComponent.Toggle()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(252, 415)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 22)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "Sound Toggle"
        '
        'Toggle42
        '
        Me.Toggle42.BorderColor = System.Drawing.Color.Black
        Me.Toggle42.BorderLight = System.Drawing.Color.White
        Me.Toggle42.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle42.ClickMode = 2
        Me.Toggle42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle42.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle42.GraphicSmooth = 0
        Me.Toggle42.Library = 0
        Me.Toggle42.Location = New System.Drawing.Point(514, 463)
        Me.Toggle42.Name = "Toggle42"
        Me.Toggle42.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle42.OffCaption = "ON"
        Me.Toggle42.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle42.OffPicture = CType(resources.GetObject("Toggle42.OffPicture"), System.Drawing.Image)
        Me.Toggle42.OffSound = Nothing
        Me.Toggle42.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle42.OnCaption = "OFF"
        Me.Toggle42.OnForeColor = System.Drawing.Color.Blue
        Me.Toggle42.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle42.OnPicture = CType(resources.GetObject("Toggle42.OnPicture"), System.Drawing.Image)
        Me.Toggle42.OnSound = Nothing
        Me.Toggle42.OutLineWidth = 0
        Me.Toggle42.Size = New System.Drawing.Size(26, 26)
        Me.Toggle42.TabIndex = 128
        Me.Toggle42.Value = True
        '
        'Toggle41
        '
        Me.Toggle41.BorderColor = System.Drawing.Color.Black
        Me.Toggle41.BorderLight = System.Drawing.Color.White
        Me.Toggle41.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle41.ClickMode = 2
        Me.Toggle41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle41.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle41.GraphicSmooth = 0
        Me.Toggle41.Library = 0
        Me.Toggle41.Location = New System.Drawing.Point(488, 463)
        Me.Toggle41.Name = "Toggle41"
        Me.Toggle41.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle41.OffCaption = "ON"
        Me.Toggle41.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle41.OffPicture = CType(resources.GetObject("Toggle41.OffPicture"), System.Drawing.Image)
        Me.Toggle41.OffSound = Nothing
        Me.Toggle41.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle41.OnCaption = "OFF"
        Me.Toggle41.OnForeColor = System.Drawing.Color.Blue
        Me.Toggle41.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle41.OnPicture = CType(resources.GetObject("Toggle41.OnPicture"), System.Drawing.Image)
        Me.Toggle41.OnSound = Nothing
        Me.Toggle41.OutLineWidth = 0
        Me.Toggle41.Size = New System.Drawing.Size(26, 26)
        Me.Toggle41.TabIndex = 127
        Me.Toggle41.Value = True
        '
        'Toggle40
        '
        Me.Toggle40.BorderColor = System.Drawing.Color.Black
        Me.Toggle40.BorderLight = System.Drawing.Color.White
        Me.Toggle40.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle40.ClickMode = 2
        Me.Toggle40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle40.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle40.GraphicSmooth = 0
        Me.Toggle40.Library = 0
        Me.Toggle40.Location = New System.Drawing.Point(462, 463)
        Me.Toggle40.Name = "Toggle40"
        Me.Toggle40.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle40.OffCaption = "ON"
        Me.Toggle40.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle40.OffPicture = CType(resources.GetObject("Toggle40.OffPicture"), System.Drawing.Image)
        Me.Toggle40.OffSound = Nothing
        Me.Toggle40.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle40.OnCaption = "OFF"
        Me.Toggle40.OnForeColor = System.Drawing.Color.Blue
        Me.Toggle40.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle40.OnPicture = CType(resources.GetObject("Toggle40.OnPicture"), System.Drawing.Image)
        Me.Toggle40.OnSound = Nothing
        Me.Toggle40.OutLineWidth = 0
        Me.Toggle40.Size = New System.Drawing.Size(26, 26)
        Me.Toggle40.TabIndex = 126
        Me.Toggle40.Value = True
        '
        'Toggle39
        '
        Me.Toggle39.BorderColor = System.Drawing.Color.Black
        Me.Toggle39.BorderLight = System.Drawing.Color.White
        Me.Toggle39.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle39.ClickMode = 2
        Me.Toggle39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle39.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle39.GraphicSmooth = 0
        Me.Toggle39.Library = 0
        Me.Toggle39.Location = New System.Drawing.Point(436, 463)
        Me.Toggle39.Name = "Toggle39"
        Me.Toggle39.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle39.OffCaption = "ON"
        Me.Toggle39.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle39.OffPicture = CType(resources.GetObject("Toggle39.OffPicture"), System.Drawing.Image)
        Me.Toggle39.OffSound = Nothing
        Me.Toggle39.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle39.OnCaption = "OFF"
        Me.Toggle39.OnForeColor = System.Drawing.Color.Blue
        Me.Toggle39.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle39.OnPicture = CType(resources.GetObject("Toggle39.OnPicture"), System.Drawing.Image)
        Me.Toggle39.OnSound = Nothing
        Me.Toggle39.OutLineWidth = 0
        Me.Toggle39.Size = New System.Drawing.Size(26, 26)
        Me.Toggle39.TabIndex = 125
        Me.Toggle39.Value = True
        '
        'Toggle38
        '
        Me.Toggle38.BorderColor = System.Drawing.Color.Black
        Me.Toggle38.BorderLight = System.Drawing.Color.White
        Me.Toggle38.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle38.ClickMode = 2
        Me.Toggle38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle38.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle38.GraphicSmooth = 0
        Me.Toggle38.Library = 0
        Me.Toggle38.Location = New System.Drawing.Point(410, 463)
        Me.Toggle38.Name = "Toggle38"
        Me.Toggle38.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle38.OffCaption = "ON"
        Me.Toggle38.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle38.OffPicture = CType(resources.GetObject("Toggle38.OffPicture"), System.Drawing.Image)
        Me.Toggle38.OffSound = Nothing
        Me.Toggle38.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle38.OnCaption = "OFF"
        Me.Toggle38.OnForeColor = System.Drawing.Color.Blue
        Me.Toggle38.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle38.OnPicture = CType(resources.GetObject("Toggle38.OnPicture"), System.Drawing.Image)
        Me.Toggle38.OnSound = Nothing
        Me.Toggle38.OutLineWidth = 0
        Me.Toggle38.Size = New System.Drawing.Size(26, 26)
        Me.Toggle38.TabIndex = 124
        Me.Toggle38.Value = True
        '
        'Toggle37
        '
        Me.Toggle37.BorderColor = System.Drawing.Color.Black
        Me.Toggle37.BorderLight = System.Drawing.Color.White
        Me.Toggle37.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle37.ClickMode = 2
        Me.Toggle37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle37.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle37.GraphicSmooth = 0
        Me.Toggle37.Library = 0
        Me.Toggle37.Location = New System.Drawing.Point(384, 463)
        Me.Toggle37.Name = "Toggle37"
        Me.Toggle37.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle37.OffCaption = "ON"
        Me.Toggle37.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle37.OffPicture = CType(resources.GetObject("Toggle37.OffPicture"), System.Drawing.Image)
        Me.Toggle37.OffSound = Nothing
        Me.Toggle37.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle37.OnCaption = "OFF"
        Me.Toggle37.OnForeColor = System.Drawing.Color.Blue
        Me.Toggle37.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle37.OnPicture = CType(resources.GetObject("Toggle37.OnPicture"), System.Drawing.Image)
        Me.Toggle37.OnSound = Nothing
        Me.Toggle37.OutLineWidth = 0
        Me.Toggle37.Size = New System.Drawing.Size(26, 26)
        Me.Toggle37.TabIndex = 123
        Me.Toggle37.Value = True
        '
        'Toggle35
        '
        Me.Toggle35.BorderColor = System.Drawing.Color.Black
        Me.Toggle35.BorderLight = System.Drawing.Color.White
        Me.Toggle35.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle35.BorderWidth = 0
        Me.Toggle35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle35.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle35.GraphicSmooth = 0
        Me.Toggle35.InLineWidth = 0
        Me.Toggle35.Library = 21
        Me.Toggle35.Location = New System.Drawing.Point(166, 77)
        Me.Toggle35.Name = "Toggle35"
        Me.Toggle35.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle35.OffCaption = "ON"
        Me.Toggle35.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle35.OffPicture = CType(resources.GetObject("Toggle35.OffPicture"), System.Drawing.Image)
        Me.Toggle35.OffSound = Nothing
        Me.Toggle35.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle35.OnCaption = "OFF"
        Me.Toggle35.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle35.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle35.OnPicture = CType(resources.GetObject("Toggle35.OnPicture"), System.Drawing.Image)
        Me.Toggle35.OnSound = Nothing
        Me.Toggle35.OutLineWidth = 0
        Me.Toggle35.Size = New System.Drawing.Size(38, 40)
        Me.Toggle35.TabIndex = 122
        '
        'Toggle33
        '
        Me.Toggle33.BorderColor = System.Drawing.Color.Black
        Me.Toggle33.BorderLight = System.Drawing.Color.White
        Me.Toggle33.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle33.BorderWidth = 0
        Me.Toggle33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle33.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle33.GraphicSmooth = 0
        Me.Toggle33.InLineWidth = 0
        Me.Toggle33.Library = 20
        Me.Toggle33.Location = New System.Drawing.Point(126, 77)
        Me.Toggle33.Name = "Toggle33"
        Me.Toggle33.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle33.OffCaption = "ON"
        Me.Toggle33.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle33.OffPicture = CType(resources.GetObject("Toggle33.OffPicture"), System.Drawing.Image)
        Me.Toggle33.OffSound = Nothing
        Me.Toggle33.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle33.OnCaption = "OFF"
        Me.Toggle33.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle33.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle33.OnPicture = CType(resources.GetObject("Toggle33.OnPicture"), System.Drawing.Image)
        Me.Toggle33.OnSound = Nothing
        Me.Toggle33.OutLineWidth = 0
        Me.Toggle33.Size = New System.Drawing.Size(38, 40)
        Me.Toggle33.TabIndex = 121
        Me.Toggle33.Value = True
        '
        'Toggle34
        '
        Me.Toggle34.BorderColor = System.Drawing.Color.Black
        Me.Toggle34.BorderLight = System.Drawing.Color.White
        Me.Toggle34.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle34.BorderWidth = 0
        Me.Toggle34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle34.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle34.GraphicSmooth = 0
        Me.Toggle34.InLineWidth = 0
        Me.Toggle34.Library = 19
        Me.Toggle34.Location = New System.Drawing.Point(86, 77)
        Me.Toggle34.Name = "Toggle34"
        Me.Toggle34.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle34.OffCaption = "ON"
        Me.Toggle34.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle34.OffPicture = CType(resources.GetObject("Toggle34.OffPicture"), System.Drawing.Image)
        Me.Toggle34.OffSound = Nothing
        Me.Toggle34.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle34.OnCaption = "OFF"
        Me.Toggle34.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle34.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle34.OnPicture = CType(resources.GetObject("Toggle34.OnPicture"), System.Drawing.Image)
        Me.Toggle34.OnSound = Nothing
        Me.Toggle34.OutLineWidth = 0
        Me.Toggle34.Size = New System.Drawing.Size(38, 40)
        Me.Toggle34.TabIndex = 120
        Me.Toggle34.Value = True
        '
        'Toggle32
        '
        Me.Toggle32.BorderColor = System.Drawing.Color.Black
        Me.Toggle32.BorderLight = System.Drawing.Color.White
        Me.Toggle32.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle32.BorderWidth = 0
        Me.Toggle32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle32.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle32.GraphicSmooth = 0
        Me.Toggle32.InLineWidth = 0
        Me.Toggle32.Library = 11
        Me.Toggle32.Location = New System.Drawing.Point(166, 161)
        Me.Toggle32.Name = "Toggle32"
        Me.Toggle32.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle32.OffCaption = "ON"
        Me.Toggle32.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle32.OffPicture = CType(resources.GetObject("Toggle32.OffPicture"), System.Drawing.Image)
        Me.Toggle32.OffSound = Nothing
        Me.Toggle32.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle32.OnCaption = "OFF"
        Me.Toggle32.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle32.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle32.OnPicture = CType(resources.GetObject("Toggle32.OnPicture"), System.Drawing.Image)
        Me.Toggle32.OnSound = Nothing
        Me.Toggle32.OutLineWidth = 0
        Me.Toggle32.Size = New System.Drawing.Size(38, 40)
        Me.Toggle32.TabIndex = 119
        Me.Toggle32.Value = True
        '
        'Toggle31
        '
        Me.Toggle31.BorderColor = System.Drawing.Color.Black
        Me.Toggle31.BorderLight = System.Drawing.Color.White
        Me.Toggle31.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle31.BorderWidth = 0
        Me.Toggle31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle31.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle31.GraphicSmooth = 0
        Me.Toggle31.InLineWidth = 0
        Me.Toggle31.Library = 9
        Me.Toggle31.Location = New System.Drawing.Point(126, 161)
        Me.Toggle31.Name = "Toggle31"
        Me.Toggle31.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle31.OffCaption = "ON"
        Me.Toggle31.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle31.OffPicture = CType(resources.GetObject("Toggle31.OffPicture"), System.Drawing.Image)
        Me.Toggle31.OffSound = Nothing
        Me.Toggle31.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle31.OnCaption = "OFF"
        Me.Toggle31.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle31.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle31.OnPicture = CType(resources.GetObject("Toggle31.OnPicture"), System.Drawing.Image)
        Me.Toggle31.OnSound = Nothing
        Me.Toggle31.OutLineWidth = 0
        Me.Toggle31.Size = New System.Drawing.Size(38, 40)
        Me.Toggle31.TabIndex = 118
        Me.Toggle31.Value = True
        '
        'Toggle30
        '
        Me.Toggle30.BorderColor = System.Drawing.Color.Black
        Me.Toggle30.BorderLight = System.Drawing.Color.White
        Me.Toggle30.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle30.BorderWidth = 0
        Me.Toggle30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle30.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle30.GraphicSmooth = 0
        Me.Toggle30.InLineWidth = 0
        Me.Toggle30.Library = 7
        Me.Toggle30.Location = New System.Drawing.Point(86, 161)
        Me.Toggle30.Name = "Toggle30"
        Me.Toggle30.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle30.OffCaption = "ON"
        Me.Toggle30.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle30.OffPicture = CType(resources.GetObject("Toggle30.OffPicture"), System.Drawing.Image)
        Me.Toggle30.OffSound = Nothing
        Me.Toggle30.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle30.OnCaption = "OFF"
        Me.Toggle30.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle30.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle30.OnPicture = CType(resources.GetObject("Toggle30.OnPicture"), System.Drawing.Image)
        Me.Toggle30.OnSound = Nothing
        Me.Toggle30.OutLineWidth = 0
        Me.Toggle30.Size = New System.Drawing.Size(38, 40)
        Me.Toggle30.TabIndex = 117
        Me.Toggle30.Value = True
        '
        'Toggle29
        '
        Me.Toggle29.BorderColor = System.Drawing.Color.Black
        Me.Toggle29.BorderLight = System.Drawing.Color.White
        Me.Toggle29.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle29.BorderWidth = 0
        Me.Toggle29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle29.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle29.GraphicSmooth = 0
        Me.Toggle29.InLineWidth = 0
        Me.Toggle29.Library = 4
        Me.Toggle29.Location = New System.Drawing.Point(166, 119)
        Me.Toggle29.Name = "Toggle29"
        Me.Toggle29.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle29.OffCaption = "ON"
        Me.Toggle29.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle29.OffPicture = CType(resources.GetObject("Toggle29.OffPicture"), System.Drawing.Image)
        Me.Toggle29.OffSound = Nothing
        Me.Toggle29.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle29.OnCaption = "OFF"
        Me.Toggle29.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle29.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle29.OnPicture = CType(resources.GetObject("Toggle29.OnPicture"), System.Drawing.Image)
        Me.Toggle29.OnSound = Nothing
        Me.Toggle29.OutLineWidth = 0
        Me.Toggle29.Size = New System.Drawing.Size(38, 40)
        Me.Toggle29.TabIndex = 116
        Me.Toggle29.Value = True
        '
        'Toggle28
        '
        Me.Toggle28.BorderColor = System.Drawing.Color.Black
        Me.Toggle28.BorderLight = System.Drawing.Color.White
        Me.Toggle28.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle28.BorderWidth = 0
        Me.Toggle28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle28.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle28.GraphicSmooth = 0
        Me.Toggle28.InLineWidth = 0
        Me.Toggle28.Library = 3
        Me.Toggle28.Location = New System.Drawing.Point(126, 119)
        Me.Toggle28.Name = "Toggle28"
        Me.Toggle28.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle28.OffCaption = "ON"
        Me.Toggle28.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle28.OffPicture = CType(resources.GetObject("Toggle28.OffPicture"), System.Drawing.Image)
        Me.Toggle28.OffSound = Nothing
        Me.Toggle28.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle28.OnCaption = "OFF"
        Me.Toggle28.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle28.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle28.OnPicture = CType(resources.GetObject("Toggle28.OnPicture"), System.Drawing.Image)
        Me.Toggle28.OnSound = Nothing
        Me.Toggle28.OutLineWidth = 0
        Me.Toggle28.Size = New System.Drawing.Size(38, 40)
        Me.Toggle28.TabIndex = 115
        Me.Toggle28.Value = True
        '
        'Toggle27
        '
        Me.Toggle27.BorderColor = System.Drawing.Color.Black
        Me.Toggle27.BorderLight = System.Drawing.Color.White
        Me.Toggle27.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle27.BorderWidth = 0
        Me.Toggle27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle27.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle27.GraphicSmooth = 0
        Me.Toggle27.InLineWidth = 0
        Me.Toggle27.Library = 2
        Me.Toggle27.Location = New System.Drawing.Point(86, 119)
        Me.Toggle27.Name = "Toggle27"
        Me.Toggle27.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle27.OffCaption = "ON"
        Me.Toggle27.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle27.OffPicture = CType(resources.GetObject("Toggle27.OffPicture"), System.Drawing.Image)
        Me.Toggle27.OffSound = Nothing
        Me.Toggle27.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle27.OnCaption = "OFF"
        Me.Toggle27.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle27.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle27.OnPicture = CType(resources.GetObject("Toggle27.OnPicture"), System.Drawing.Image)
        Me.Toggle27.OnSound = Nothing
        Me.Toggle27.OutLineWidth = 0
        Me.Toggle27.Size = New System.Drawing.Size(38, 40)
        Me.Toggle27.TabIndex = 114
        '
        'Toggle26
        '
        Me.Toggle26.BorderColor = System.Drawing.Color.Black
        Me.Toggle26.BorderLight = System.Drawing.Color.White
        Me.Toggle26.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle26.BorderWidth = 0
        Me.Toggle26.ClickMode = 1
        Me.Toggle26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle26.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle26.GraphicSmooth = 0
        Me.Toggle26.InLineWidth = 0
        Me.Toggle26.Library = 25
        Me.Toggle26.Location = New System.Drawing.Point(262, 258)
        Me.Toggle26.Name = "Toggle26"
        Me.Toggle26.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle26.OffCaption = "ON"
        Me.Toggle26.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle26.OffPicture = CType(resources.GetObject("Toggle26.OffPicture"), System.Drawing.Image)
        Me.Toggle26.OffSound = Nothing
        Me.Toggle26.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle26.OnCaption = "OFF"
        Me.Toggle26.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle26.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle26.OnPicture = CType(resources.GetObject("Toggle26.OnPicture"), System.Drawing.Image)
        Me.Toggle26.OnSound = Nothing
        Me.Toggle26.OutLineWidth = 0
        Me.Toggle26.Size = New System.Drawing.Size(38, 80)
        Me.Toggle26.TabIndex = 113
        '
        'Toggle25
        '
        Me.Toggle25.BorderColor = System.Drawing.Color.Black
        Me.Toggle25.BorderLight = System.Drawing.Color.White
        Me.Toggle25.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle25.BorderWidth = 0
        Me.Toggle25.ClickMode = 1
        Me.Toggle25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle25.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle25.GraphicSmooth = 0
        Me.Toggle25.InLineWidth = 0
        Me.Toggle25.Library = 24
        Me.Toggle25.Location = New System.Drawing.Point(454, 260)
        Me.Toggle25.Name = "Toggle25"
        Me.Toggle25.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle25.OffCaption = "ON"
        Me.Toggle25.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle25.OffPicture = CType(resources.GetObject("Toggle25.OffPicture"), System.Drawing.Image)
        Me.Toggle25.OffSound = Nothing
        Me.Toggle25.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle25.OnCaption = "OFF"
        Me.Toggle25.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle25.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle25.OnPicture = CType(resources.GetObject("Toggle25.OnPicture"), System.Drawing.Image)
        Me.Toggle25.OnSound = Nothing
        Me.Toggle25.OutLineWidth = 0
        Me.Toggle25.Size = New System.Drawing.Size(86, 80)
        Me.Toggle25.TabIndex = 112
        Me.Toggle25.Value = True
        '
        'Toggle24
        '
        Me.Toggle24.BorderColor = System.Drawing.Color.Black
        Me.Toggle24.BorderLight = System.Drawing.Color.White
        Me.Toggle24.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle24.BorderWidth = 0
        Me.Toggle24.ClickMode = 1
        Me.Toggle24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle24.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle24.GraphicSmooth = 0
        Me.Toggle24.InLineWidth = 0
        Me.Toggle24.Library = 23
        Me.Toggle24.Location = New System.Drawing.Point(398, 260)
        Me.Toggle24.Name = "Toggle24"
        Me.Toggle24.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle24.OffCaption = "ON"
        Me.Toggle24.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle24.OffPicture = CType(resources.GetObject("Toggle24.OffPicture"), System.Drawing.Image)
        Me.Toggle24.OffSound = Nothing
        Me.Toggle24.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle24.OnCaption = "OFF"
        Me.Toggle24.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle24.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle24.OnPicture = CType(resources.GetObject("Toggle24.OnPicture"), System.Drawing.Image)
        Me.Toggle24.OnSound = Nothing
        Me.Toggle24.OutLineWidth = 0
        Me.Toggle24.Size = New System.Drawing.Size(50, 96)
        Me.Toggle24.TabIndex = 111
        '
        'Toggle23
        '
        Me.Toggle23.BorderColor = System.Drawing.Color.Black
        Me.Toggle23.BorderLight = System.Drawing.Color.White
        Me.Toggle23.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle23.BorderWidth = 0
        Me.Toggle23.ClickMode = 1
        Me.Toggle23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle23.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle23.GraphicSmooth = 0
        Me.Toggle23.InLineWidth = 0
        Me.Toggle23.Library = 22
        Me.Toggle23.Location = New System.Drawing.Point(306, 260)
        Me.Toggle23.Name = "Toggle23"
        Me.Toggle23.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle23.OffCaption = "ON"
        Me.Toggle23.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle23.OffPicture = CType(resources.GetObject("Toggle23.OffPicture"), System.Drawing.Image)
        Me.Toggle23.OffSound = Nothing
        Me.Toggle23.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle23.OnCaption = "OFF"
        Me.Toggle23.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle23.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle23.OnPicture = CType(resources.GetObject("Toggle23.OnPicture"), System.Drawing.Image)
        Me.Toggle23.OnSound = Nothing
        Me.Toggle23.OutLineWidth = 0
        Me.Toggle23.Size = New System.Drawing.Size(86, 80)
        Me.Toggle23.TabIndex = 110
        '
        'Toggle22
        '
        Me.Toggle22.BorderColor = System.Drawing.Color.Black
        Me.Toggle22.BorderLight = System.Drawing.Color.White
        Me.Toggle22.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle22.BorderWidth = 0
        Me.Toggle22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Toggle22.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle22.GraphicSmooth = 0
        Me.Toggle22.InLineWidth = 0
        Me.Toggle22.Library = 17
        Me.Toggle22.Location = New System.Drawing.Point(496, 163)
        Me.Toggle22.MouseControl = False
        Me.Toggle22.Name = "Toggle22"
        Me.Toggle22.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle22.OffCaption = "ON"
        Me.Toggle22.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle22.OffPicture = CType(resources.GetObject("Toggle22.OffPicture"), System.Drawing.Image)
        Me.Toggle22.OffSound = Nothing
        Me.Toggle22.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle22.OnCaption = "OFF"
        Me.Toggle22.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle22.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle22.OnPicture = CType(resources.GetObject("Toggle22.OnPicture"), System.Drawing.Image)
        Me.Toggle22.OnSound = Nothing
        Me.Toggle22.OutLineWidth = 0
        Me.Toggle22.Size = New System.Drawing.Size(38, 40)
        Me.Toggle22.TabIndex = 109
        '
        'Toggle21
        '
        Me.Toggle21.BorderColor = System.Drawing.Color.Black
        Me.Toggle21.BorderLight = System.Drawing.Color.White
        Me.Toggle21.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle21.BorderWidth = 0
        Me.Toggle21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle21.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle21.GraphicSmooth = 0
        Me.Toggle21.InLineWidth = 0
        Me.Toggle21.Library = 17
        Me.Toggle21.Location = New System.Drawing.Point(496, 121)
        Me.Toggle21.Name = "Toggle21"
        Me.Toggle21.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle21.OffCaption = "ON"
        Me.Toggle21.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle21.OffPicture = CType(resources.GetObject("Toggle21.OffPicture"), System.Drawing.Image)
        Me.Toggle21.OffSound = Nothing
        Me.Toggle21.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle21.OnCaption = "OFF"
        Me.Toggle21.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle21.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle21.OnPicture = CType(resources.GetObject("Toggle21.OnPicture"), System.Drawing.Image)
        Me.Toggle21.OnSound = Nothing
        Me.Toggle21.OutLineWidth = 0
        Me.Toggle21.Size = New System.Drawing.Size(38, 40)
        Me.Toggle21.TabIndex = 108
        '
        'Toggle20
        '
        Me.Toggle20.BorderColor = System.Drawing.Color.Black
        Me.Toggle20.BorderLight = System.Drawing.Color.White
        Me.Toggle20.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle20.BorderWidth = 0
        Me.Toggle20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle20.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle20.GraphicSmooth = 0
        Me.Toggle20.InLineWidth = 0
        Me.Toggle20.Library = 17
        Me.Toggle20.Location = New System.Drawing.Point(496, 81)
        Me.Toggle20.Name = "Toggle20"
        Me.Toggle20.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle20.OffCaption = "ON"
        Me.Toggle20.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle20.OffPicture = CType(resources.GetObject("Toggle20.OffPicture"), System.Drawing.Image)
        Me.Toggle20.OffSound = Nothing
        Me.Toggle20.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle20.OnCaption = "OFF"
        Me.Toggle20.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle20.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle20.OnPicture = CType(resources.GetObject("Toggle20.OnPicture"), System.Drawing.Image)
        Me.Toggle20.OnSound = Nothing
        Me.Toggle20.OutLineWidth = 0
        Me.Toggle20.Size = New System.Drawing.Size(38, 40)
        Me.Toggle20.TabIndex = 107
        '
        'Toggle19
        '
        Me.Toggle19.BorderColor = System.Drawing.Color.Black
        Me.Toggle19.BorderLight = System.Drawing.Color.White
        Me.Toggle19.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle19.BorderWidth = 0
        Me.Toggle19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Toggle19.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle19.GraphicSmooth = 0
        Me.Toggle19.InLineWidth = 0
        Me.Toggle19.Library = 18
        Me.Toggle19.Location = New System.Drawing.Point(456, 161)
        Me.Toggle19.MouseControl = False
        Me.Toggle19.Name = "Toggle19"
        Me.Toggle19.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle19.OffCaption = "ON"
        Me.Toggle19.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle19.OffPicture = CType(resources.GetObject("Toggle19.OffPicture"), System.Drawing.Image)
        Me.Toggle19.OffSound = Nothing
        Me.Toggle19.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle19.OnCaption = "OFF"
        Me.Toggle19.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle19.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle19.OnPicture = CType(resources.GetObject("Toggle19.OnPicture"), System.Drawing.Image)
        Me.Toggle19.OnSound = Nothing
        Me.Toggle19.OutLineWidth = 0
        Me.Toggle19.Size = New System.Drawing.Size(38, 40)
        Me.Toggle19.TabIndex = 106
        '
        'Toggle18
        '
        Me.Toggle18.BorderColor = System.Drawing.Color.Black
        Me.Toggle18.BorderLight = System.Drawing.Color.White
        Me.Toggle18.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle18.BorderWidth = 0
        Me.Toggle18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle18.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle18.GraphicSmooth = 0
        Me.Toggle18.InLineWidth = 0
        Me.Toggle18.Library = 18
        Me.Toggle18.Location = New System.Drawing.Point(456, 121)
        Me.Toggle18.Name = "Toggle18"
        Me.Toggle18.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle18.OffCaption = "ON"
        Me.Toggle18.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle18.OffPicture = CType(resources.GetObject("Toggle18.OffPicture"), System.Drawing.Image)
        Me.Toggle18.OffSound = Nothing
        Me.Toggle18.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle18.OnCaption = "OFF"
        Me.Toggle18.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle18.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle18.OnPicture = CType(resources.GetObject("Toggle18.OnPicture"), System.Drawing.Image)
        Me.Toggle18.OnSound = Nothing
        Me.Toggle18.OutLineWidth = 0
        Me.Toggle18.Size = New System.Drawing.Size(38, 40)
        Me.Toggle18.TabIndex = 105
        '
        'Toggle17
        '
        Me.Toggle17.BorderColor = System.Drawing.Color.Black
        Me.Toggle17.BorderLight = System.Drawing.Color.White
        Me.Toggle17.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle17.BorderWidth = 0
        Me.Toggle17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle17.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle17.GraphicSmooth = 0
        Me.Toggle17.InLineWidth = 0
        Me.Toggle17.Library = 18
        Me.Toggle17.Location = New System.Drawing.Point(456, 81)
        Me.Toggle17.Name = "Toggle17"
        Me.Toggle17.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle17.OffCaption = "ON"
        Me.Toggle17.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle17.OffPicture = CType(resources.GetObject("Toggle17.OffPicture"), System.Drawing.Image)
        Me.Toggle17.OffSound = Nothing
        Me.Toggle17.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle17.OnCaption = "OFF"
        Me.Toggle17.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle17.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle17.OnPicture = CType(resources.GetObject("Toggle17.OnPicture"), System.Drawing.Image)
        Me.Toggle17.OnSound = Nothing
        Me.Toggle17.OutLineWidth = 0
        Me.Toggle17.Size = New System.Drawing.Size(38, 40)
        Me.Toggle17.TabIndex = 104
        '
        'Toggle16
        '
        Me.Toggle16.BorderColor = System.Drawing.Color.Black
        Me.Toggle16.BorderLight = System.Drawing.Color.White
        Me.Toggle16.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Toggle16.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle16.GraphicSmooth = 0
        Me.Toggle16.Library = 16
        Me.Toggle16.Location = New System.Drawing.Point(344, 159)
        Me.Toggle16.MouseControl = False
        Me.Toggle16.Name = "Toggle16"
        Me.Toggle16.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle16.OffCaption = "ON"
        Me.Toggle16.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle16.OffPicture = CType(resources.GetObject("Toggle16.OffPicture"), System.Drawing.Image)
        Me.Toggle16.OffSound = Nothing
        Me.Toggle16.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle16.OnCaption = "OFF"
        Me.Toggle16.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle16.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle16.OnPicture = CType(resources.GetObject("Toggle16.OnPicture"), System.Drawing.Image)
        Me.Toggle16.OnSound = Nothing
        Me.Toggle16.OutLineWidth = 0
        Me.Toggle16.Size = New System.Drawing.Size(38, 40)
        Me.Toggle16.TabIndex = 103
        '
        'Toggle15
        '
        Me.Toggle15.BorderColor = System.Drawing.Color.Black
        Me.Toggle15.BorderLight = System.Drawing.Color.White
        Me.Toggle15.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle15.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle15.GraphicSmooth = 0
        Me.Toggle15.Library = 16
        Me.Toggle15.Location = New System.Drawing.Point(306, 159)
        Me.Toggle15.Name = "Toggle15"
        Me.Toggle15.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle15.OffCaption = "ON"
        Me.Toggle15.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle15.OffPicture = CType(resources.GetObject("Toggle15.OffPicture"), System.Drawing.Image)
        Me.Toggle15.OffSound = Nothing
        Me.Toggle15.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle15.OnCaption = "OFF"
        Me.Toggle15.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle15.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle15.OnPicture = CType(resources.GetObject("Toggle15.OnPicture"), System.Drawing.Image)
        Me.Toggle15.OnSound = Nothing
        Me.Toggle15.OutLineWidth = 0
        Me.Toggle15.Size = New System.Drawing.Size(38, 40)
        Me.Toggle15.TabIndex = 102
        '
        'Toggle14
        '
        Me.Toggle14.BorderColor = System.Drawing.Color.Black
        Me.Toggle14.BorderLight = System.Drawing.Color.White
        Me.Toggle14.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle14.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle14.GraphicSmooth = 0
        Me.Toggle14.Library = 16
        Me.Toggle14.Location = New System.Drawing.Point(268, 159)
        Me.Toggle14.Name = "Toggle14"
        Me.Toggle14.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle14.OffCaption = "ON"
        Me.Toggle14.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle14.OffPicture = CType(resources.GetObject("Toggle14.OffPicture"), System.Drawing.Image)
        Me.Toggle14.OffSound = Nothing
        Me.Toggle14.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle14.OnCaption = "OFF"
        Me.Toggle14.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle14.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle14.OnPicture = CType(resources.GetObject("Toggle14.OnPicture"), System.Drawing.Image)
        Me.Toggle14.OnSound = Nothing
        Me.Toggle14.OutLineWidth = 0
        Me.Toggle14.Size = New System.Drawing.Size(38, 40)
        Me.Toggle14.TabIndex = 101
        '
        'Toggle13
        '
        Me.Toggle13.BorderColor = System.Drawing.Color.Black
        Me.Toggle13.BorderLight = System.Drawing.Color.White
        Me.Toggle13.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Toggle13.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle13.GraphicSmooth = 0
        Me.Toggle13.Library = 15
        Me.Toggle13.Location = New System.Drawing.Point(344, 119)
        Me.Toggle13.MouseControl = False
        Me.Toggle13.Name = "Toggle13"
        Me.Toggle13.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle13.OffCaption = "ON"
        Me.Toggle13.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle13.OffPicture = CType(resources.GetObject("Toggle13.OffPicture"), System.Drawing.Image)
        Me.Toggle13.OffSound = Nothing
        Me.Toggle13.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle13.OnCaption = "OFF"
        Me.Toggle13.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle13.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle13.OnPicture = CType(resources.GetObject("Toggle13.OnPicture"), System.Drawing.Image)
        Me.Toggle13.OnSound = Nothing
        Me.Toggle13.OutLineWidth = 0
        Me.Toggle13.Size = New System.Drawing.Size(38, 40)
        Me.Toggle13.TabIndex = 100
        '
        'Toggle12
        '
        Me.Toggle12.BorderColor = System.Drawing.Color.Black
        Me.Toggle12.BorderLight = System.Drawing.Color.White
        Me.Toggle12.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle12.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle12.GraphicSmooth = 0
        Me.Toggle12.Library = 15
        Me.Toggle12.Location = New System.Drawing.Point(306, 119)
        Me.Toggle12.Name = "Toggle12"
        Me.Toggle12.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle12.OffCaption = "ON"
        Me.Toggle12.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle12.OffPicture = CType(resources.GetObject("Toggle12.OffPicture"), System.Drawing.Image)
        Me.Toggle12.OffSound = Nothing
        Me.Toggle12.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle12.OnCaption = "OFF"
        Me.Toggle12.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle12.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle12.OnPicture = CType(resources.GetObject("Toggle12.OnPicture"), System.Drawing.Image)
        Me.Toggle12.OnSound = Nothing
        Me.Toggle12.OutLineWidth = 0
        Me.Toggle12.Size = New System.Drawing.Size(38, 40)
        Me.Toggle12.TabIndex = 99
        '
        'Toggle11
        '
        Me.Toggle11.BorderColor = System.Drawing.Color.Black
        Me.Toggle11.BorderLight = System.Drawing.Color.White
        Me.Toggle11.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle11.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle11.GraphicSmooth = 0
        Me.Toggle11.Library = 15
        Me.Toggle11.Location = New System.Drawing.Point(268, 119)
        Me.Toggle11.Name = "Toggle11"
        Me.Toggle11.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle11.OffCaption = "ON"
        Me.Toggle11.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle11.OffPicture = CType(resources.GetObject("Toggle11.OffPicture"), System.Drawing.Image)
        Me.Toggle11.OffSound = Nothing
        Me.Toggle11.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle11.OnCaption = "OFF"
        Me.Toggle11.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle11.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle11.OnPicture = CType(resources.GetObject("Toggle11.OnPicture"), System.Drawing.Image)
        Me.Toggle11.OnSound = Nothing
        Me.Toggle11.OutLineWidth = 0
        Me.Toggle11.Size = New System.Drawing.Size(38, 40)
        Me.Toggle11.TabIndex = 98
        '
        'Toggle10
        '
        Me.Toggle10.BorderColor = System.Drawing.Color.Black
        Me.Toggle10.BorderLight = System.Drawing.Color.White
        Me.Toggle10.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Toggle10.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle10.GraphicSmooth = 0
        Me.Toggle10.Library = 14
        Me.Toggle10.Location = New System.Drawing.Point(344, 79)
        Me.Toggle10.MouseControl = False
        Me.Toggle10.Name = "Toggle10"
        Me.Toggle10.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle10.OffCaption = "ON"
        Me.Toggle10.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle10.OffPicture = CType(resources.GetObject("Toggle10.OffPicture"), System.Drawing.Image)
        Me.Toggle10.OffSound = Nothing
        Me.Toggle10.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle10.OnCaption = "OFF"
        Me.Toggle10.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle10.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle10.OnPicture = CType(resources.GetObject("Toggle10.OnPicture"), System.Drawing.Image)
        Me.Toggle10.OnSound = Nothing
        Me.Toggle10.OutLineWidth = 0
        Me.Toggle10.Size = New System.Drawing.Size(38, 40)
        Me.Toggle10.TabIndex = 97
        '
        'Toggle9
        '
        Me.Toggle9.BorderColor = System.Drawing.Color.Black
        Me.Toggle9.BorderLight = System.Drawing.Color.White
        Me.Toggle9.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle9.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle9.GraphicSmooth = 0
        Me.Toggle9.Library = 14
        Me.Toggle9.Location = New System.Drawing.Point(306, 79)
        Me.Toggle9.Name = "Toggle9"
        Me.Toggle9.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle9.OffCaption = "ON"
        Me.Toggle9.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle9.OffPicture = CType(resources.GetObject("Toggle9.OffPicture"), System.Drawing.Image)
        Me.Toggle9.OffSound = Nothing
        Me.Toggle9.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle9.OnCaption = "OFF"
        Me.Toggle9.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle9.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle9.OnPicture = CType(resources.GetObject("Toggle9.OnPicture"), System.Drawing.Image)
        Me.Toggle9.OnSound = Nothing
        Me.Toggle9.OutLineWidth = 0
        Me.Toggle9.Size = New System.Drawing.Size(38, 40)
        Me.Toggle9.TabIndex = 96
        '
        'Toggle8
        '
        Me.Toggle8.BorderColor = System.Drawing.Color.Black
        Me.Toggle8.BorderLight = System.Drawing.Color.White
        Me.Toggle8.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle8.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle8.GraphicSmooth = 0
        Me.Toggle8.Library = 14
        Me.Toggle8.Location = New System.Drawing.Point(268, 79)
        Me.Toggle8.Name = "Toggle8"
        Me.Toggle8.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle8.OffCaption = "ON"
        Me.Toggle8.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle8.OffPicture = CType(resources.GetObject("Toggle8.OffPicture"), System.Drawing.Image)
        Me.Toggle8.OffSound = Nothing
        Me.Toggle8.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle8.OnCaption = "OFF"
        Me.Toggle8.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle8.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle8.OnPicture = CType(resources.GetObject("Toggle8.OnPicture"), System.Drawing.Image)
        Me.Toggle8.OnSound = Nothing
        Me.Toggle8.OutLineWidth = 0
        Me.Toggle8.Size = New System.Drawing.Size(38, 40)
        Me.Toggle8.TabIndex = 95
        '
        'Toggle7
        '
        Me.Toggle7.BorderColor = System.Drawing.Color.Black
        Me.Toggle7.BorderLight = System.Drawing.Color.White
        Me.Toggle7.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle7.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle7.GraphicSmooth = 0
        Me.Toggle7.InLineStyle = 2
        Me.Toggle7.Library = 27
        Me.Toggle7.Location = New System.Drawing.Point(334, 461)
        Me.Toggle7.Name = "Toggle7"
        Me.Toggle7.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle7.OffCaption = "ON"
        Me.Toggle7.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle7.OffPicture = CType(resources.GetObject("Toggle7.OffPicture"), System.Drawing.Image)
        Me.Toggle7.OffSound = Nothing
        Me.Toggle7.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle7.OnCaption = "OFF"
        Me.Toggle7.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle7.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle7.OnPicture = CType(resources.GetObject("Toggle7.OnPicture"), System.Drawing.Image)
        Me.Toggle7.OnSound = Nothing
        Me.Toggle7.OutLineWidth = 0
        Me.Toggle7.Size = New System.Drawing.Size(26, 56)
        Me.Toggle7.TabIndex = 94
        '
        'Toggle6
        '
        Me.Toggle6.BorderColor = System.Drawing.Color.Black
        Me.Toggle6.BorderLight = System.Drawing.Color.White
        Me.Toggle6.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle6.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle6.GraphicSmooth = 0
        Me.Toggle6.InLineStyle = 2
        Me.Toggle6.Library = 26
        Me.Toggle6.Location = New System.Drawing.Point(312, 485)
        Me.Toggle6.Name = "Toggle6"
        Me.Toggle6.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle6.OffCaption = "ON"
        Me.Toggle6.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle6.OffPicture = CType(resources.GetObject("Toggle6.OffPicture"), System.Drawing.Image)
        Me.Toggle6.OffSound = Nothing
        Me.Toggle6.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle6.OnCaption = "OFF"
        Me.Toggle6.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle6.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle6.OnPicture = CType(resources.GetObject("Toggle6.OnPicture"), System.Drawing.Image)
        Me.Toggle6.OnSound = Nothing
        Me.Toggle6.OutLineWidth = 0
        Me.Toggle6.Size = New System.Drawing.Size(16, 32)
        Me.Toggle6.TabIndex = 93
        '
        'Toggle4
        '
        Me.Toggle4.BorderColor = System.Drawing.Color.Black
        Me.Toggle4.BorderLight = System.Drawing.Color.White
        Me.Toggle4.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle4.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle4.GraphicSmooth = 0
        Me.Toggle4.Library = 28
        Me.Toggle4.Location = New System.Drawing.Point(270, 439)
        Me.Toggle4.Name = "Toggle4"
        Me.Toggle4.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle4.OffCaption = "ON"
        Me.Toggle4.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle4.OffPicture = CType(resources.GetObject("Toggle4.OffPicture"), System.Drawing.Image)
        Me.Toggle4.OffSound = Nothing
        Me.Toggle4.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle4.OnCaption = "OFF"
        Me.Toggle4.OnForeColor = System.Drawing.SystemColors.Control
        Me.Toggle4.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle4.OnPicture = CType(resources.GetObject("Toggle4.OnPicture"), System.Drawing.Image)
        Me.Toggle4.OnSound = "C:\Program Files\ZALVAREXINCDemoData\chimes.wav"
        Me.Toggle4.OutLineWidth = 0
        Me.Toggle4.Size = New System.Drawing.Size(36, 78)
        Me.Toggle4.SoundEnabled = True
        Me.Toggle4.Stretch = True
        Me.Toggle4.TabIndex = 92
        '
        'Toggle5
        '
        Me.Toggle5.BorderColor = System.Drawing.Color.Black
        Me.Toggle5.BorderLight = System.Drawing.Color.White
        Me.Toggle5.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle5.ClickMode = 2
        Me.Toggle5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle5.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle5.GraphicSmooth = 0
        Me.Toggle5.InLineWidth = 6
        Me.Toggle5.Library = 0
        Me.Toggle5.Location = New System.Drawing.Point(78, 258)
        Me.Toggle5.Name = "Toggle5"
        Me.Toggle5.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle5.OffCaption = "ON"
        Me.Toggle5.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle5.OffPicture = CType(resources.GetObject("Toggle5.OffPicture"), System.Drawing.Image)
        Me.Toggle5.OffSound = Nothing
        Me.Toggle5.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle5.OnCaption = "OFF"
        Me.Toggle5.OnForeColor = System.Drawing.Color.Blue
        Me.Toggle5.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle5.OnPicture = CType(resources.GetObject("Toggle5.OnPicture"), System.Drawing.Image)
        Me.Toggle5.OnSound = Nothing
        Me.Toggle5.OutLineWidth = 0
        Me.Toggle5.Size = New System.Drawing.Size(76, 39)
        Me.Toggle5.TabIndex = 91
        Me.Toggle5.Value = True
        '
        'Toggle3
        '
        Me.Toggle3.BlinkMode = 1
        Me.Toggle3.BorderColor = System.Drawing.Color.Black
        Me.Toggle3.BorderLight = System.Drawing.Color.White
        Me.Toggle3.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle3.ClickMode = 2
        Me.Toggle3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle3.InLineWidth = 5
        Me.Toggle3.Location = New System.Drawing.Point(78, 469)
        Me.Toggle3.Name = "Toggle3"
        Me.Toggle3.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle3.OffCaption = "RESET"
        Me.Toggle3.OffForeColor = System.Drawing.Color.Red
        Me.Toggle3.OffSound = Nothing
        Me.Toggle3.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle3.OnCaption = "RESET"
        Me.Toggle3.OnForeColor = System.Drawing.Color.Red
        Me.Toggle3.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle3.OnSound = Nothing
        Me.Toggle3.OutLineWidth = 0
        Me.Toggle3.Size = New System.Drawing.Size(126, 44)
        Me.Toggle3.TabIndex = 90
        Me.Toggle3.Value = True
        '
        'Toggle2
        '
        Me.Toggle2.BlinkMode = 2
        Me.Toggle2.BorderColor = System.Drawing.Color.Black
        Me.Toggle2.BorderLight = System.Drawing.Color.White
        Me.Toggle2.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle2.ClickMode = 1
        Me.Toggle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle2.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle2.InLineWidth = 3
        Me.Toggle2.Location = New System.Drawing.Point(78, 407)
        Me.Toggle2.Name = "Toggle2"
        Me.Toggle2.OffBackColor = System.Drawing.SystemColors.Control
        Me.Toggle2.OffCaption = "START"
        Me.Toggle2.OffForeColor = System.Drawing.Color.Blue
        Me.Toggle2.OffSound = Nothing
        Me.Toggle2.OnBackColor = System.Drawing.SystemColors.Control
        Me.Toggle2.OnCaption = "STOP"
        Me.Toggle2.OnForeColor = System.Drawing.Color.Red
        Me.Toggle2.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle2.OnSound = Nothing
        Me.Toggle2.OutLineWidth = 0
        Me.Toggle2.Size = New System.Drawing.Size(126, 48)
        Me.Toggle2.TabIndex = 89
        '
        'Toggle1
        '
        Me.Toggle1.BlinkMode = 3
        Me.Toggle1.BorderColor = System.Drawing.SystemColors.Control
        Me.Toggle1.BorderLight = System.Drawing.Color.White
        Me.Toggle1.BorderShadow = System.Drawing.SystemColors.ControlDark
        Me.Toggle1.ClickMode = 1
        Me.Toggle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle1.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toggle1.Location = New System.Drawing.Point(78, 310)
        Me.Toggle1.Name = "Toggle1"
        Me.Toggle1.OffBackColor = System.Drawing.Color.Red
        Me.Toggle1.OffCaption = "YES"
        Me.Toggle1.OffForeColor = System.Drawing.Color.Yellow
        Me.Toggle1.OffSound = Nothing
        Me.Toggle1.OnBackColor = System.Drawing.Color.Blue
        Me.Toggle1.OnCaption = "NO"
        Me.Toggle1.OnForeColor = System.Drawing.Color.Black
        Me.Toggle1.OnOffPictureTransColor = System.Drawing.Color.Blue
        Me.Toggle1.OnSound = Nothing
        Me.Toggle1.Size = New System.Drawing.Size(126, 48)
        Me.Toggle1.TabIndex = 88
        '
        'ctlToggleDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Toggle42)
        Me.Controls.Add(Me.Toggle41)
        Me.Controls.Add(Me.Toggle40)
        Me.Controls.Add(Me.Toggle39)
        Me.Controls.Add(Me.Toggle38)
        Me.Controls.Add(Me.Toggle37)
        Me.Controls.Add(Me.Toggle35)
        Me.Controls.Add(Me.Toggle33)
        Me.Controls.Add(Me.Toggle34)
        Me.Controls.Add(Me.Toggle32)
        Me.Controls.Add(Me.Toggle31)
        Me.Controls.Add(Me.Toggle30)
        Me.Controls.Add(Me.Toggle29)
        Me.Controls.Add(Me.Toggle28)
        Me.Controls.Add(Me.Toggle27)
        Me.Controls.Add(Me.Toggle26)
        Me.Controls.Add(Me.Toggle25)
        Me.Controls.Add(Me.Toggle24)
        Me.Controls.Add(Me.Toggle23)
        Me.Controls.Add(Me.Toggle22)
        Me.Controls.Add(Me.Toggle21)
        Me.Controls.Add(Me.Toggle20)
        Me.Controls.Add(Me.Toggle19)
        Me.Controls.Add(Me.Toggle18)
        Me.Controls.Add(Me.Toggle17)
        Me.Controls.Add(Me.Toggle16)
        Me.Controls.Add(Me.Toggle15)
        Me.Controls.Add(Me.Toggle14)
        Me.Controls.Add(Me.Toggle13)
        Me.Controls.Add(Me.Toggle12)
        Me.Controls.Add(Me.Toggle11)
        Me.Controls.Add(Me.Toggle10)
        Me.Controls.Add(Me.Toggle9)
        Me.Controls.Add(Me.Toggle8)
        Me.Controls.Add(Me.Toggle7)
        Me.Controls.Add(Me.Toggle6)
        Me.Controls.Add(Me.Toggle4)
        Me.Controls.Add(Me.Toggle5)
        Me.Controls.Add(Me.Toggle3)
        Me.Controls.Add(Me.Toggle2)
        Me.Controls.Add(Me.Toggle1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ctlToggleDemo"
        Me.Size = New System.Drawing.Size(621, 607)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Toggle42 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle41 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle40 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle39 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle38 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle37 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle35 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle33 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle34 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle32 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle31 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle30 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle29 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle28 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle27 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle26 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle25 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle24 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle23 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle22 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle21 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle20 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle19 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle18 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle17 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle16 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle15 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle14 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle13 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle12 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle11 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle10 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle9 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle8 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle7 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle6 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle4 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle5 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle3 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle2 As ZALVAREX.Win.ToggleComponent.Toggle
    Friend WithEvents Toggle1 As ZALVAREX.Win.ToggleComponent.Toggle

End Class
