Namespace Design
Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'tabPanel
        '
        Me.tabPanel.Controls.Add(Me.cmdPanelAdd)
        Me.tabPanel.Location = New System.Drawing.Point(4, 21)
        Me.tabPanel.Name = "tabPanel"
        Me.tabPanel.Size = New System.Drawing.Size(410, 285)
        Me.tabPanel.TabIndex = 9
        Me.tabPanel.Text = "Panel"
        Me.tabPanel.UseVisualStyleBackColor = True
        '
        'tabPanelProperty
        '
        Me.tabPanelProperty.Controls.Add(Me.pagPanelGeneral)
        Me.tabPanelProperty.Controls.Add(Me.pagPanelBack)
        Me.tabPanelProperty.Location = New System.Drawing.Point(148, 6)
        Me.tabPanelProperty.Name = "tabPanelProperty"
        Me.tabPanelProperty.SelectedIndex = 0
        Me.tabPanelProperty.Size = New System.Drawing.Size(262, 270)
        Me.tabPanelProperty.TabIndex = 3
        '
        'pagPanelGeneral
        '
        Me.pagPanelGeneral.Controls.Add(Me.vscPanelHeight)
        Me.pagPanelGeneral.Controls.Add(Me.Label96)
        Me.pagPanelGeneral.Controls.Add(Me.vscPanelWidth)
        Me.pagPanelGeneral.Controls.Add(Me.Label95)
        Me.pagPanelGeneral.Controls.Add(Me.vscPanelTop)
        Me.pagPanelGeneral.Controls.Add(Me.Label94)
        Me.pagPanelGeneral.Controls.Add(Me.vscPanelOriginX)
        Me.pagPanelGeneral.Controls.Add(Me.chkPanelVisible)
        Me.pagPanelGeneral.Controls.Add(Me.Label68)
        Me.pagPanelGeneral.Controls.Add(Me.cmbPanelEffect)
        Me.pagPanelGeneral.Controls.Add(Me.vscPanelOriginY)
        Me.pagPanelGeneral.Controls.Add(Me.Label24)
        Me.pagPanelGeneral.Controls.Add(Me.Label67)
        Me.pagPanelGeneral.Controls.Add(Me.vscPanelLeft)
        Me.pagPanelGeneral.Controls.Add(Me.Label72)
        Me.pagPanelGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagPanelGeneral.Name = "pagPanelGeneral"
        Me.pagPanelGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagPanelGeneral.Size = New System.Drawing.Size(254, 243)
        Me.pagPanelGeneral.TabIndex = 0
        Me.pagPanelGeneral.Text = "General"
        Me.pagPanelGeneral.UseVisualStyleBackColor = True
        '
        'vscPanelHeight
        '
        Me.vscPanelHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelHeight.Location = New System.Drawing.Point(49, 111)
        Me.vscPanelHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscPanelHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPanelHeight.Name = "vscPanelHeight"
        Me.vscPanelHeight.Size = New System.Drawing.Size(42, 20)
        Me.vscPanelHeight.TabIndex = 5
        Me.vscPanelHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPanelHeight.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(9, 113)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(40, 14)
        Me.Label96.TabIndex = 87
        Me.Label96.Text = "Height:"
        '
        'vscPanelWidth
        '
        Me.vscPanelWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelWidth.Location = New System.Drawing.Point(49, 89)
        Me.vscPanelWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscPanelWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPanelWidth.Name = "vscPanelWidth"
        Me.vscPanelWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscPanelWidth.TabIndex = 4
        Me.vscPanelWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPanelWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(9, 91)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(37, 14)
        Me.Label95.TabIndex = 85
        Me.Label95.Text = "Width:"
        '
        'vscPanelTop
        '
        Me.vscPanelTop.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelTop.Location = New System.Drawing.Point(49, 67)
        Me.vscPanelTop.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscPanelTop.Name = "vscPanelTop"
        Me.vscPanelTop.Size = New System.Drawing.Size(42, 20)
        Me.vscPanelTop.TabIndex = 3
        Me.vscPanelTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(9, 69)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(28, 14)
        Me.Label94.TabIndex = 83
        Me.Label94.Text = "Top:"
        '
        'vscPanelOriginX
        '
        Me.vscPanelOriginX.DecimalPlaces = 2
        Me.vscPanelOriginX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelOriginX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPanelOriginX.Location = New System.Drawing.Point(158, 45)
        Me.vscPanelOriginX.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPanelOriginX.Name = "vscPanelOriginX"
        Me.vscPanelOriginX.Size = New System.Drawing.Size(44, 20)
        Me.vscPanelOriginX.TabIndex = 6
        Me.vscPanelOriginX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPanelOriginX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'chkPanelVisible
        '
        Me.chkPanelVisible.Location = New System.Drawing.Point(11, 9)
        Me.chkPanelVisible.Name = "chkPanelVisible"
        Me.chkPanelVisible.Size = New System.Drawing.Size(60, 24)
        Me.chkPanelVisible.TabIndex = 0
        Me.chkPanelVisible.Text = "Visible"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.SystemColors.Control
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(112, 47)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(45, 14)
        Me.Label68.TabIndex = 60
        Me.Label68.Text = "OriginX:"
        '
        'cmbPanelEffect
        '
        Me.cmbPanelEffect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPanelEffect.Items.AddRange(New Object() {"0-None", "1-Glass"})
        Me.cmbPanelEffect.Location = New System.Drawing.Point(158, 11)
        Me.cmbPanelEffect.Name = "cmbPanelEffect"
        Me.cmbPanelEffect.Size = New System.Drawing.Size(78, 22)
        Me.cmbPanelEffect.TabIndex = 1
        '
        'vscPanelOriginY
        '
        Me.vscPanelOriginY.DecimalPlaces = 2
        Me.vscPanelOriginY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelOriginY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPanelOriginY.Location = New System.Drawing.Point(158, 67)
        Me.vscPanelOriginY.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPanelOriginY.Name = "vscPanelOriginY"
        Me.vscPanelOriginY.Size = New System.Drawing.Size(44, 20)
        Me.vscPanelOriginY.TabIndex = 7
        Me.vscPanelOriginY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPanelOriginY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(112, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(39, 14)
        Me.Label24.TabIndex = 76
        Me.Label24.Text = "Effect:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.SystemColors.Control
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(112, 69)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(46, 14)
        Me.Label67.TabIndex = 61
        Me.Label67.Text = "OriginY:"
        '
        'vscPanelLeft
        '
        Me.vscPanelLeft.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelLeft.Location = New System.Drawing.Point(49, 45)
        Me.vscPanelLeft.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscPanelLeft.Name = "vscPanelLeft"
        Me.vscPanelLeft.Size = New System.Drawing.Size(42, 20)
        Me.vscPanelLeft.TabIndex = 2
        Me.vscPanelLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(9, 47)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(29, 14)
        Me.Label72.TabIndex = 70
        Me.Label72.Text = "Left:"
        '
        'pagPanelBack
        '
        Me.pagPanelBack.Controls.Add(Me.chkPanelBackPictureTransparent)
        Me.pagPanelBack.Controls.Add(Me.cmdPanelBackPictureTransColor)
        Me.pagPanelBack.Controls.Add(Me.Label70)
        Me.pagPanelBack.Controls.Add(Me.GroupBox7)
        Me.pagPanelBack.Controls.Add(Me.Label71)
        Me.pagPanelBack.Controls.Add(Me.cmbPanelGradientMode)
        Me.pagPanelBack.Controls.Add(Me.cmdPanelBackPicture)
        Me.pagPanelBack.Controls.Add(Me.Label43)
        Me.pagPanelBack.Controls.Add(Me.cmdPanelFillStartColor)
        Me.pagPanelBack.Controls.Add(Me.cmdPanelFillEndColor)
        Me.pagPanelBack.Controls.Add(Me.Label25)
        Me.pagPanelBack.Location = New System.Drawing.Point(4, 23)
        Me.pagPanelBack.Name = "pagPanelBack"
        Me.pagPanelBack.Padding = New System.Windows.Forms.Padding(3)
        Me.pagPanelBack.Size = New System.Drawing.Size(254, 243)
        Me.pagPanelBack.TabIndex = 1
        Me.pagPanelBack.Text = "Appearance"
        Me.pagPanelBack.UseVisualStyleBackColor = True
        '
        'chkPanelBackPictureTransparent
        '
        Me.chkPanelBackPictureTransparent.AutoSize = True
        Me.chkPanelBackPictureTransparent.Location = New System.Drawing.Point(99, 97)
        Me.chkPanelBackPictureTransparent.Name = "chkPanelBackPictureTransparent"
        Me.chkPanelBackPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkPanelBackPictureTransparent.TabIndex = 4
        Me.chkPanelBackPictureTransparent.Text = "Transparent"
        Me.chkPanelBackPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdPanelBackPictureTransColor
        '
        Me.cmdPanelBackPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPanelBackPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPanelBackPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPanelBackPictureTransColor.Location = New System.Drawing.Point(217, 95)
        Me.cmdPanelBackPictureTransColor.Name = "cmdPanelBackPictureTransColor"
        Me.cmdPanelBackPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPanelBackPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPanelBackPictureTransColor.TabIndex = 5
        Me.cmdPanelBackPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(183, 99)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(35, 14)
        Me.Label70.TabIndex = 82
        Me.Label70.Text = "Color:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmbPanelBorderShape)
        Me.GroupBox7.Controls.Add(Me.Label88)
        Me.GroupBox7.Controls.Add(Me.vscPanelBorderInnerWidth)
        Me.GroupBox7.Controls.Add(Me.Label62)
        Me.GroupBox7.Controls.Add(Me.cmbPanelBorderGradientMode)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Controls.Add(Me.cmdPanelBorderFillEndColor)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.vscPanelBorderOuterWidth)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.cmdPanelBorderFillStartColor)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.cmbPanelBorderMode)
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 124)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(242, 113)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Border:"
        '
        'cmbPanelBorderShape
        '
        Me.cmbPanelBorderShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPanelBorderShape.Items.AddRange(New Object() {"0-Rectangle", "1-Circular", "2-RoundRectangle"})
        Me.cmbPanelBorderShape.Location = New System.Drawing.Point(55, 37)
        Me.cmbPanelBorderShape.Name = "cmbPanelBorderShape"
        Me.cmbPanelBorderShape.Size = New System.Drawing.Size(73, 22)
        Me.cmbPanelBorderShape.TabIndex = 1
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.SystemColors.Control
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(6, 40)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(41, 14)
        Me.Label88.TabIndex = 83
        Me.Label88.Text = "Shape:"
        '
        'vscPanelBorderInnerWidth
        '
        Me.vscPanelBorderInnerWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelBorderInnerWidth.Location = New System.Drawing.Point(192, 15)
        Me.vscPanelBorderInnerWidth.Name = "vscPanelBorderInnerWidth"
        Me.vscPanelBorderInnerWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscPanelBorderInnerWidth.TabIndex = 3
        Me.vscPanelBorderInnerWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(131, 17)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(61, 14)
        Me.Label62.TabIndex = 84
        Me.Label62.Text = "InnerWidth:"
        '
        'cmbPanelBorderGradientMode
        '
        Me.cmbPanelBorderGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPanelBorderGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbPanelBorderGradientMode.Location = New System.Drawing.Point(55, 60)
        Me.cmbPanelBorderGradientMode.Name = "cmbPanelBorderGradientMode"
        Me.cmbPanelBorderGradientMode.Size = New System.Drawing.Size(73, 22)
        Me.cmbPanelBorderGradientMode.TabIndex = 2
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(6, 62)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(51, 14)
        Me.Label60.TabIndex = 82
        Me.Label60.Text = "Gradient:"
        '
        'cmdPanelBorderFillEndColor
        '
        Me.cmdPanelBorderFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPanelBorderFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPanelBorderFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPanelBorderFillEndColor.Location = New System.Drawing.Point(207, 82)
        Me.cmdPanelBorderFillEndColor.Name = "cmdPanelBorderFillEndColor"
        Me.cmdPanelBorderFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPanelBorderFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPanelBorderFillEndColor.TabIndex = 6
        Me.cmdPanelBorderFillEndColor.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(131, 84)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(65, 14)
        Me.Label59.TabIndex = 80
        Me.Label59.Text = "FillEndColor:"
        '
        'vscPanelBorderOuterWidth
        '
        Me.vscPanelBorderOuterWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPanelBorderOuterWidth.Location = New System.Drawing.Point(192, 36)
        Me.vscPanelBorderOuterWidth.Name = "vscPanelBorderOuterWidth"
        Me.vscPanelBorderOuterWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscPanelBorderOuterWidth.TabIndex = 4
        Me.vscPanelBorderOuterWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(131, 38)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(64, 14)
        Me.Label77.TabIndex = 78
        Me.Label77.Text = "OuterWidth:"
        '
        'cmdPanelBorderFillStartColor
        '
        Me.cmdPanelBorderFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPanelBorderFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPanelBorderFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPanelBorderFillStartColor.Location = New System.Drawing.Point(207, 59)
        Me.cmdPanelBorderFillStartColor.Name = "cmdPanelBorderFillStartColor"
        Me.cmdPanelBorderFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPanelBorderFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPanelBorderFillStartColor.TabIndex = 5
        Me.cmdPanelBorderFillStartColor.UseVisualStyleBackColor = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(131, 60)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(70, 14)
        Me.Label76.TabIndex = 76
        Me.Label76.Text = "FillStartColor:"
        '
        'cmbPanelBorderMode
        '
        Me.cmbPanelBorderMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPanelBorderMode.Items.AddRange(New Object() {"0-None", "1-Simple", "2-Edged"})
        Me.cmbPanelBorderMode.Location = New System.Drawing.Point(55, 14)
        Me.cmbPanelBorderMode.Name = "cmbPanelBorderMode"
        Me.cmbPanelBorderMode.Size = New System.Drawing.Size(73, 22)
        Me.cmbPanelBorderMode.TabIndex = 0
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(6, 17)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(36, 14)
        Me.Label75.TabIndex = 74
        Me.Label75.Text = "Mode:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(4, 18)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(70, 14)
        Me.Label71.TabIndex = 68
        Me.Label71.Text = "FillStartColor:"
        '
        'cmbPanelGradientMode
        '
        Me.cmbPanelGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPanelGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbPanelGradientMode.Location = New System.Drawing.Point(75, 62)
        Me.cmbPanelGradientMode.Name = "cmbPanelGradientMode"
        Me.cmbPanelGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbPanelGradientMode.TabIndex = 2
        '
        'cmdPanelBackPicture
        '
        Me.cmdPanelBackPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPanelBackPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPanelBackPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPanelBackPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPanelBackPicture.Location = New System.Drawing.Point(3, 94)
        Me.cmdPanelBackPicture.Name = "cmdPanelBackPicture"
        Me.cmdPanelBackPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPanelBackPicture.Size = New System.Drawing.Size(86, 23)
        Me.cmdPanelBackPicture.TabIndex = 3
        Me.cmdPanelBackPicture.Text = "BackPicture"
        Me.cmdPanelBackPicture.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(4, 65)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(51, 14)
        Me.Label43.TabIndex = 80
        Me.Label43.Text = "Gradient:"
        '
        'cmdPanelFillStartColor
        '
        Me.cmdPanelFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPanelFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPanelFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPanelFillStartColor.Location = New System.Drawing.Point(75, 14)
        Me.cmdPanelFillStartColor.Name = "cmdPanelFillStartColor"
        Me.cmdPanelFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPanelFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPanelFillStartColor.TabIndex = 0
        Me.cmdPanelFillStartColor.UseVisualStyleBackColor = False
        '
        'cmdPanelFillEndColor
        '
        Me.cmdPanelFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPanelFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPanelFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPanelFillEndColor.Location = New System.Drawing.Point(75, 38)
        Me.cmdPanelFillEndColor.Name = "cmdPanelFillEndColor"
        Me.cmdPanelFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPanelFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPanelFillEndColor.TabIndex = 1
        Me.cmdPanelFillEndColor.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(4, 41)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(65, 14)
        Me.Label25.TabIndex = 78
        Me.Label25.Text = "FillEndColor:"
        '
        'lstPanelCollection
        '
        Me.lstPanelCollection.ItemHeight = 14
        Me.lstPanelCollection.Location = New System.Drawing.Point(6, 6)
        Me.lstPanelCollection.Name = "lstPanelCollection"
        Me.lstPanelCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstPanelCollection.TabIndex = 0
        '
        'cmdPanelRemove
        '
        Me.cmdPanelRemove.Location = New System.Drawing.Point(76, 254)
        Me.cmdPanelRemove.Name = "cmdPanelRemove"
        Me.cmdPanelRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdPanelRemove.TabIndex = 2
        Me.cmdPanelRemove.Text = "Remove"
        '
        'cmdPanelAdd
        '
        Me.cmdPanelAdd.Location = New System.Drawing.Point(6, 254)
        Me.cmdPanelAdd.Name = "cmdPanelAdd"
        Me.cmdPanelAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdPanelAdd.TabIndex = 1
        Me.cmdPanelAdd.Text = "Add"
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
        Me.tabTic.UseVisualStyleBackColor = True
        '
        'tabTicProperty
        '
        Me.tabTicProperty.Controls.Add(Me.pagTicGeneral)
        Me.tabTicProperty.Controls.Add(Me.pagTicTic)
        Me.tabTicProperty.Controls.Add(Me.tabTicAppearance)
        Me.tabTicProperty.Controls.Add(Me.tabTicNumber)
        Me.tabTicProperty.Location = New System.Drawing.Point(150, 5)
        Me.tabTicProperty.Name = "tabTicProperty"
        Me.tabTicProperty.SelectedIndex = 0
        Me.tabTicProperty.Size = New System.Drawing.Size(260, 271)
        Me.tabTicProperty.TabIndex = 3
        '
        'pagTicGeneral
        '
        Me.pagTicGeneral.Controls.Add(Me.vscTicPanelID)
        Me.pagTicGeneral.Controls.Add(Me.Label23)
        Me.pagTicGeneral.Controls.Add(Me.cmbTicDirection)
        Me.pagTicGeneral.Controls.Add(Me.Label63)
        Me.pagTicGeneral.Controls.Add(Me.txtTicMax)
        Me.pagTicGeneral.Controls.Add(Me.Label20)
        Me.pagTicGeneral.Controls.Add(Me.vscTicSpanAngle)
        Me.pagTicGeneral.Controls.Add(Me.Label52)
        Me.pagTicGeneral.Controls.Add(Me.Label21)
        Me.pagTicGeneral.Controls.Add(Me.vscTicStartAngle)
        Me.pagTicGeneral.Controls.Add(Me.txtTicMin)
        Me.pagTicGeneral.Controls.Add(Me.Label27)
        Me.pagTicGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagTicGeneral.Name = "pagTicGeneral"
        Me.pagTicGeneral.Size = New System.Drawing.Size(252, 244)
        Me.pagTicGeneral.TabIndex = 0
        Me.pagTicGeneral.Text = "General"
        Me.pagTicGeneral.UseVisualStyleBackColor = True
        '
        'vscTicPanelID
        '
        Me.vscTicPanelID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicPanelID.Location = New System.Drawing.Point(76, 11)
        Me.vscTicPanelID.Name = "vscTicPanelID"
        Me.vscTicPanelID.Size = New System.Drawing.Size(42, 20)
        Me.vscTicPanelID.TabIndex = 0
        Me.vscTicPanelID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(12, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(45, 14)
        Me.Label23.TabIndex = 99
        Me.Label23.Text = "PanelID:"
        '
        'cmbTicDirection
        '
        Me.cmbTicDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTicDirection.Items.AddRange(New Object() {"0-Clockwise", "1-Counterclockwise"})
        Me.cmbTicDirection.Location = New System.Drawing.Point(76, 131)
        Me.cmbTicDirection.Name = "cmbTicDirection"
        Me.cmbTicDirection.Size = New System.Drawing.Size(108, 22)
        Me.cmbTicDirection.TabIndex = 5
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(12, 134)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(52, 14)
        Me.Label63.TabIndex = 137
        Me.Label63.Text = "Direction:"
        '
        'txtTicMax
        '
        Me.txtTicMax.Location = New System.Drawing.Point(76, 59)
        Me.txtTicMax.Name = "txtTicMax"
        Me.txtTicMax.Size = New System.Drawing.Size(42, 20)
        Me.txtTicMax.TabIndex = 2
        Me.txtTicMax.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(12, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(30, 14)
        Me.Label20.TabIndex = 93
        Me.Label20.Text = "Max:"
        '
        'vscTicSpanAngle
        '
        Me.vscTicSpanAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicSpanAngle.Location = New System.Drawing.Point(76, 107)
        Me.vscTicSpanAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscTicSpanAngle.Name = "vscTicSpanAngle"
        Me.vscTicSpanAngle.Size = New System.Drawing.Size(42, 20)
        Me.vscTicSpanAngle.TabIndex = 4
        Me.vscTicSpanAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(12, 109)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(63, 14)
        Me.Label52.TabIndex = 97
        Me.Label52.Text = "SpanAngle:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(12, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(26, 14)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "Min:"
        '
        'vscTicStartAngle
        '
        Me.vscTicStartAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicStartAngle.Location = New System.Drawing.Point(76, 83)
        Me.vscTicStartAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscTicStartAngle.Name = "vscTicStartAngle"
        Me.vscTicStartAngle.Size = New System.Drawing.Size(42, 20)
        Me.vscTicStartAngle.TabIndex = 3
        Me.vscTicStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTicMin
        '
        Me.txtTicMin.Location = New System.Drawing.Point(76, 35)
        Me.txtTicMin.Name = "txtTicMin"
        Me.txtTicMin.Size = New System.Drawing.Size(42, 20)
        Me.txtTicMin.TabIndex = 1
        Me.txtTicMin.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(12, 85)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(61, 14)
        Me.Label27.TabIndex = 95
        Me.Label27.Text = "StartAngle:"
        '
        'pagTicTic
        '
        Me.pagTicTic.Controls.Add(Me.chkTicMajorTicVisible)
        Me.pagTicTic.Controls.Add(Me.vscTicMajorTicNum)
        Me.pagTicTic.Controls.Add(Me.Label64)
        Me.pagTicTic.Controls.Add(Me.vscTicLineLength)
        Me.pagTicTic.Controls.Add(Me.Label22)
        Me.pagTicTic.Controls.Add(Me.vscTicLineWidth)
        Me.pagTicTic.Controls.Add(Me.Label18)
        Me.pagTicTic.Controls.Add(Me.cmbTicLineShape)
        Me.pagTicTic.Controls.Add(Me.Label39)
        Me.pagTicTic.Controls.Add(Me.txtTicLineNum)
        Me.pagTicTic.Controls.Add(Me.Label46)
        Me.pagTicTic.Controls.Add(Me.Label50)
        Me.pagTicTic.Controls.Add(Me.vscTicLineRadius)
        Me.pagTicTic.Location = New System.Drawing.Point(4, 23)
        Me.pagTicTic.Name = "pagTicTic"
        Me.pagTicTic.Size = New System.Drawing.Size(252, 244)
        Me.pagTicTic.TabIndex = 1
        Me.pagTicTic.Text = "Tic"
        Me.pagTicTic.UseVisualStyleBackColor = True
        '
        'chkTicMajorTicVisible
        '
        Me.chkTicMajorTicVisible.Location = New System.Drawing.Point(138, 34)
        Me.chkTicMajorTicVisible.Name = "chkTicMajorTicVisible"
        Me.chkTicMajorTicVisible.Size = New System.Drawing.Size(102, 24)
        Me.chkTicMajorTicVisible.TabIndex = 6
        Me.chkTicMajorTicVisible.Text = "MajorTicVisible"
        '
        'vscTicMajorTicNum
        '
        Me.vscTicMajorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicMajorTicNum.Location = New System.Drawing.Point(204, 10)
        Me.vscTicMajorTicNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscTicMajorTicNum.Name = "vscTicMajorTicNum"
        Me.vscTicMajorTicNum.Size = New System.Drawing.Size(42, 20)
        Me.vscTicMajorTicNum.TabIndex = 5
        Me.vscTicMajorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicMajorTicNum.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(135, 12)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(71, 14)
        Me.Label64.TabIndex = 98
        Me.Label64.Text = "MajorTicNum:"
        '
        'vscTicLineLength
        '
        Me.vscTicLineLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicLineLength.Location = New System.Drawing.Point(56, 84)
        Me.vscTicLineLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscTicLineLength.Name = "vscTicLineLength"
        Me.vscTicLineLength.Size = New System.Drawing.Size(42, 20)
        Me.vscTicLineLength.TabIndex = 3
        Me.vscTicLineLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicLineLength.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(12, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(43, 14)
        Me.Label22.TabIndex = 96
        Me.Label22.Text = "Length:"
        '
        'vscTicLineWidth
        '
        Me.vscTicLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicLineWidth.Location = New System.Drawing.Point(56, 60)
        Me.vscTicLineWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscTicLineWidth.Name = "vscTicLineWidth"
        Me.vscTicLineWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscTicLineWidth.TabIndex = 2
        Me.vscTicLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicLineWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(12, 62)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(37, 14)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "Width:"
        '
        'cmbTicLineShape
        '
        Me.cmbTicLineShape.BackColor = System.Drawing.SystemColors.Window
        Me.cmbTicLineShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbTicLineShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTicLineShape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbTicLineShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Diamond", "3-Ellipse", "4-Triangle1", "5-Triangle2", "6-Trapezoid1", "7-Trapezoid2", "8-Wedge1", "9-Wedge2", "10-Star"})
        Me.cmbTicLineShape.Location = New System.Drawing.Point(56, 34)
        Me.cmbTicLineShape.Name = "cmbTicLineShape"
        Me.cmbTicLineShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbTicLineShape.Size = New System.Drawing.Size(74, 22)
        Me.cmbTicLineShape.TabIndex = 1
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(12, 36)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(41, 14)
        Me.Label39.TabIndex = 94
        Me.Label39.Text = "Shape:"
        '
        'txtTicLineNum
        '
        Me.txtTicLineNum.Location = New System.Drawing.Point(56, 10)
        Me.txtTicLineNum.Name = "txtTicLineNum"
        Me.txtTicLineNum.Size = New System.Drawing.Size(42, 20)
        Me.txtTicLineNum.TabIndex = 0
        Me.txtTicLineNum.Text = "0"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(12, 12)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(31, 14)
        Me.Label46.TabIndex = 93
        Me.Label46.Text = "Num:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(12, 110)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(43, 14)
        Me.Label50.TabIndex = 92
        Me.Label50.Text = "Radius:"
        '
        'vscTicLineRadius
        '
        Me.vscTicLineRadius.DecimalPlaces = 2
        Me.vscTicLineRadius.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicLineRadius.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscTicLineRadius.Location = New System.Drawing.Point(56, 108)
        Me.vscTicLineRadius.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscTicLineRadius.Name = "vscTicLineRadius"
        Me.vscTicLineRadius.Size = New System.Drawing.Size(44, 20)
        Me.vscTicLineRadius.TabIndex = 4
        Me.vscTicLineRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicLineRadius.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'tabTicAppearance
        '
        Me.tabTicAppearance.Controls.Add(Me.Label48)
        Me.tabTicAppearance.Controls.Add(Me.vscTicShadowWidth)
        Me.tabTicAppearance.Controls.Add(Me.cmbTicGradientMode)
        Me.tabTicAppearance.Controls.Add(Me.Label51)
        Me.tabTicAppearance.Controls.Add(Me.cmdTicFillEndColor)
        Me.tabTicAppearance.Controls.Add(Me.Label57)
        Me.tabTicAppearance.Controls.Add(Me.cmdTicFillStartColor)
        Me.tabTicAppearance.Controls.Add(Me.Label85)
        Me.tabTicAppearance.Controls.Add(Me.GroupBox1)
        Me.tabTicAppearance.Location = New System.Drawing.Point(4, 23)
        Me.tabTicAppearance.Name = "tabTicAppearance"
        Me.tabTicAppearance.Size = New System.Drawing.Size(252, 244)
        Me.tabTicAppearance.TabIndex = 3
        Me.tabTicAppearance.Text = "Appearance"
        Me.tabTicAppearance.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(13, 167)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(78, 14)
        Me.Label48.TabIndex = 147
        Me.Label48.Text = "ShadowWidth:"
        '
        'vscTicShadowWidth
        '
        Me.vscTicShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicShadowWidth.Location = New System.Drawing.Point(92, 165)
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
        Me.cmbTicGradientMode.Location = New System.Drawing.Point(81, 70)
        Me.cmbTicGradientMode.Name = "cmbTicGradientMode"
        Me.cmbTicGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbTicGradientMode.TabIndex = 2
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
End Namespace
