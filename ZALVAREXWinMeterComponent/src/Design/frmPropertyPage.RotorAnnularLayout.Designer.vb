Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        'label79
        Label79.Text = "Color:"
        'label78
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
        'vscHandBorderWidth
        Me.vscHandBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandBorderWidth.Location = New System.Drawing.Point(44, 40)
        Me.vscHandBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscHandBorderWidth.Name = "vscHandBorderWidth"
        Me.vscHandBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscHandBorderWidth.TabIndex = 2
        Me.vscHandBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscHandBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'tabHandRotor
        Me.tabHandRotor.Controls.Add(Me.cmbHandRotorReflectionStyle)
        Me.tabHandRotor.Controls.Add(Me.Label126)
        Me.tabHandRotor.Controls.Add(Me.Label124)
        Me.tabHandRotor.Controls.Add(Me.vscHandRotorFillEndColorAlpha)
        Me.tabHandRotor.Controls.Add(Me.Label123)
        Me.tabHandRotor.Controls.Add(Me.vscHandRotorFillStartColorAlpha)
        Me.tabHandRotor.Controls.Add(Me.cmbHandRotorGradientMode)
        Me.tabHandRotor.Controls.Add(Me.Label26)
        Me.tabHandRotor.Controls.Add(Me.cmdHandRotorFillEndColor)
        Me.tabHandRotor.Controls.Add(Me.Label83)
        Me.tabHandRotor.Controls.Add(Me.cmdHandRotorFillStartColor)
        Me.tabHandRotor.Controls.Add(Me.Label84)
        Me.tabHandRotor.Controls.Add(Me.GroupBox3)
        Me.tabHandRotor.Controls.Add(Me.Label16)
        Me.tabHandRotor.Controls.Add(Me.vscHandRotorWidth)
        Me.tabHandRotor.Controls.Add(Me.chkHandRotorOnTop)
        Me.tabHandRotor.Controls.Add(Me.chkHandRotorVisible)
        Me.tabHandRotor.Location = New System.Drawing.Point(4, 23)
        Me.tabHandRotor.Name = "tabHandRotor"
        Me.tabHandRotor.Size = New System.Drawing.Size(253, 243)
        Me.tabHandRotor.TabIndex = 3
        Me.tabHandRotor.Text = "Rotor"
        'cmbHandRotorReflectionStyle
        Me.cmbHandRotorReflectionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandRotorReflectionStyle.Items.AddRange(New Object() {"0-None", "1-One Side", "2-Two Side"})
        Me.cmbHandRotorReflectionStyle.Location = New System.Drawing.Point(164, 36)
        Me.cmbHandRotorReflectionStyle.Name = "cmbHandRotorReflectionStyle"
        Me.cmbHandRotorReflectionStyle.Size = New System.Drawing.Size(73, 22)
        Me.cmbHandRotorReflectionStyle.TabIndex = 3
        'label126
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.SystemColors.Control
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(106, 39)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(58, 14)
        Me.Label126.TabIndex = 165
        Me.Label126.Text = "Reflection:"
        'label124
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.SystemColors.Control
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(126, 91)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(38, 14)
        Me.Label124.TabIndex = 163
        Me.Label124.Text = "Alpha:"
        'vscHandRotorFillEndColorAlpha
        Me.vscHandRotorFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandRotorFillEndColorAlpha.Location = New System.Drawing.Point(164, 89)
        Me.vscHandRotorFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscHandRotorFillEndColorAlpha.Name = "vscHandRotorFillEndColorAlpha"
        Me.vscHandRotorFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscHandRotorFillEndColorAlpha.TabIndex = 7
        Me.vscHandRotorFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'label123
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.SystemColors.Control
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(126, 66)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(38, 14)
        Me.Label123.TabIndex = 161
        Me.Label123.Text = "Alpha:"
        'vscHandRotorFillStartColorAlpha
        Me.vscHandRotorFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandRotorFillStartColorAlpha.Location = New System.Drawing.Point(164, 64)
        Me.vscHandRotorFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscHandRotorFillStartColorAlpha.Name = "vscHandRotorFillStartColorAlpha"
        Me.vscHandRotorFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscHandRotorFillStartColorAlpha.TabIndex = 5
        Me.vscHandRotorFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbHandRotorGradientMode
        Me.cmbHandRotorGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandRotorGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbHandRotorGradientMode.Location = New System.Drawing.Point(64, 115)
        Me.cmbHandRotorGradientMode.Name = "cmbHandRotorGradientMode"
        Me.cmbHandRotorGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbHandRotorGradientMode.TabIndex = 8
        'label26
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(12, 117)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(51, 14)
        Me.Label26.TabIndex = 144
        Me.Label26.Text = "Gradient:"
        'cmdHandRotorFillEndColor
        Me.cmdHandRotorFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandRotorFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandRotorFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandRotorFillEndColor.Location = New System.Drawing.Point(82, 89)
        Me.cmdHandRotorFillEndColor.Name = "cmdHandRotorFillEndColor"
        Me.cmdHandRotorFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandRotorFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHandRotorFillEndColor.TabIndex = 6
        Me.cmdHandRotorFillEndColor.UseVisualStyleBackColor = False
        'label83
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.SystemColors.Control
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(12, 91)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(65, 14)
        Me.Label83.TabIndex = 142
        Me.Label83.Text = "FillEndColor:"
        'cmdHandRotorFillStartColor
        Me.cmdHandRotorFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandRotorFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandRotorFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandRotorFillStartColor.Location = New System.Drawing.Point(82, 62)
        Me.cmdHandRotorFillStartColor.Name = "cmdHandRotorFillStartColor"
        Me.cmdHandRotorFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandRotorFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHandRotorFillStartColor.TabIndex = 4
        Me.cmdHandRotorFillStartColor.UseVisualStyleBackColor = False
        'label84
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.SystemColors.Control
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(12, 64)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(70, 14)
        Me.Label84.TabIndex = 140
        Me.Label84.Text = "FillStartColor:"
        'groupBox3
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.cmdHandRotorPictureTransColor)
        Me.GroupBox3.Controls.Add(Me.cmdHandRotorPicture)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 146)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(172, 46)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Transparent:"
        'label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(100, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 14)
        Me.Label17.TabIndex = 127
        Me.Label17.Text = "Color:"
        'cmdHandRotorPictureTransColor
        Me.cmdHandRotorPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandRotorPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandRotorPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandRotorPictureTransColor.Location = New System.Drawing.Point(137, 15)
        Me.cmdHandRotorPictureTransColor.Name = "cmdHandRotorPictureTransColor"
        Me.cmdHandRotorPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandRotorPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHandRotorPictureTransColor.TabIndex = 1
        Me.cmdHandRotorPictureTransColor.UseVisualStyleBackColor = False
        'cmdHandRotorPicture
        Me.cmdHandRotorPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandRotorPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandRotorPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHandRotorPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandRotorPicture.Location = New System.Drawing.Point(10, 15)
        Me.cmdHandRotorPicture.Name = "cmdHandRotorPicture"
        Me.cmdHandRotorPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandRotorPicture.Size = New System.Drawing.Size(70, 23)
        Me.cmdHandRotorPicture.TabIndex = 0
        Me.cmdHandRotorPicture.Text = "Picture"
        Me.cmdHandRotorPicture.UseVisualStyleBackColor = False
        'label16
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(12, 38)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(37, 14)
        Me.Label16.TabIndex = 130
        Me.Label16.Text = "Width:"
        'vscHandRotorWidth
        Me.vscHandRotorWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandRotorWidth.Location = New System.Drawing.Point(50, 36)
        Me.vscHandRotorWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscHandRotorWidth.Name = "vscHandRotorWidth"
        Me.vscHandRotorWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscHandRotorWidth.TabIndex = 2
        Me.vscHandRotorWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscHandRotorWidth.Value = New Decimal(New Integer() {7, 0, 0, 0})
        'chkHandRotorOnTop
        Me.chkHandRotorOnTop.Location = New System.Drawing.Point(108, 12)
        Me.chkHandRotorOnTop.Name = "chkHandRotorOnTop"
        Me.chkHandRotorOnTop.Size = New System.Drawing.Size(66, 16)
        Me.chkHandRotorOnTop.TabIndex = 1
        Me.chkHandRotorOnTop.Text = "OnTop"
        'chkHandRotorVisible
        Me.chkHandRotorVisible.Location = New System.Drawing.Point(14, 12)
        Me.chkHandRotorVisible.Name = "chkHandRotorVisible"
        Me.chkHandRotorVisible.Size = New System.Drawing.Size(66, 16)
        Me.chkHandRotorVisible.TabIndex = 0
        Me.chkHandRotorVisible.Text = "Visible"
        'tabHandDigital
        Me.tabHandDigital.Controls.Add(Me.Label125)
        Me.tabHandDigital.Controls.Add(Me.vscHandDigitalColorAlpha)
        Me.tabHandDigital.Controls.Add(Me.txtHandDigitalFormat)
        Me.tabHandDigital.Controls.Add(Me.chkHandDigitalVisible)
        Me.tabHandDigital.Controls.Add(Me.Label49)
        Me.tabHandDigital.Controls.Add(Me.Label54)
        Me.tabHandDigital.Controls.Add(Me.Label55)
        Me.tabHandDigital.Controls.Add(Me.cmdHandDigitalFont)
        Me.tabHandDigital.Controls.Add(Me.cmdHandDigitalColor)
        Me.tabHandDigital.Controls.Add(Me.vscHandDigitalY)
        Me.tabHandDigital.Controls.Add(Me.vscHandDigitalX)
        Me.tabHandDigital.Controls.Add(Me.Label56)
        Me.tabHandDigital.Location = New System.Drawing.Point(4, 23)
        Me.tabHandDigital.Name = "tabHandDigital"
        Me.tabHandDigital.Size = New System.Drawing.Size(253, 243)
        Me.tabHandDigital.TabIndex = 0
        Me.tabHandDigital.Text = "Digital"
        'label125
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.SystemColors.Control
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(86, 93)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(38, 14)
        Me.Label125.TabIndex = 161
        Me.Label125.Text = "Alpha:"
        'vscHandDigitalColorAlpha
        Me.vscHandDigitalColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandDigitalColorAlpha.Location = New System.Drawing.Point(124, 91)
        Me.vscHandDigitalColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscHandDigitalColorAlpha.Name = "vscHandDigitalColorAlpha"
        Me.vscHandDigitalColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscHandDigitalColorAlpha.TabIndex = 6
        Me.vscHandDigitalColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtHandDigitalFormat
        Me.txtHandDigitalFormat.Location = New System.Drawing.Point(50, 65)
        Me.txtHandDigitalFormat.Name = "txtHandDigitalFormat"
        Me.txtHandDigitalFormat.Size = New System.Drawing.Size(44, 20)
        Me.txtHandDigitalFormat.TabIndex = 4
        'chkHandDigitalVisible
        Me.chkHandDigitalVisible.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHandDigitalVisible.Location = New System.Drawing.Point(124, 43)
        Me.chkHandDigitalVisible.Name = "chkHandDigitalVisible"
        Me.chkHandDigitalVisible.Size = New System.Drawing.Size(60, 16)
        Me.chkHandDigitalVisible.TabIndex = 3
        Me.chkHandDigitalVisible.Text = "Visible"
        'label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(7, 96)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 14)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "Color:"
        'label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(7, 42)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(18, 14)
        Me.Label54.TabIndex = 55
        Me.Label54.Text = "Y:"
        'label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(7, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 14)
        Me.Label55.TabIndex = 54
        Me.Label55.Text = "X:"
        'cmdHandDigitalFont
        Me.cmdHandDigitalFont.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHandDigitalFont.Location = New System.Drawing.Point(124, 13)
        Me.cmdHandDigitalFont.Name = "cmdHandDigitalFont"
        Me.cmdHandDigitalFont.Size = New System.Drawing.Size(68, 25)
        Me.cmdHandDigitalFont.TabIndex = 2
        Me.cmdHandDigitalFont.Text = "Font..."
        'cmdHandDigitalColor
        Me.cmdHandDigitalColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandDigitalColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandDigitalColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandDigitalColor.Location = New System.Drawing.Point(50, 91)
        Me.cmdHandDigitalColor.Name = "cmdHandDigitalColor"
        Me.cmdHandDigitalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandDigitalColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHandDigitalColor.TabIndex = 5
        Me.cmdHandDigitalColor.UseVisualStyleBackColor = False
        'vscHandDigitalY
        Me.vscHandDigitalY.DecimalPlaces = 2
        Me.vscHandDigitalY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandDigitalY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscHandDigitalY.Location = New System.Drawing.Point(50, 39)
        Me.vscHandDigitalY.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.vscHandDigitalY.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.vscHandDigitalY.Name = "vscHandDigitalY"
        Me.vscHandDigitalY.Size = New System.Drawing.Size(44, 20)
        Me.vscHandDigitalY.TabIndex = 1
        Me.vscHandDigitalY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscHandDigitalY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        'vscHandDigitalX
        Me.vscHandDigitalX.DecimalPlaces = 2
        Me.vscHandDigitalX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandDigitalX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscHandDigitalX.Location = New System.Drawing.Point(50, 13)
        Me.vscHandDigitalX.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.vscHandDigitalX.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.vscHandDigitalX.Name = "vscHandDigitalX"
        Me.vscHandDigitalX.Size = New System.Drawing.Size(44, 20)
        Me.vscHandDigitalX.TabIndex = 0
        Me.vscHandDigitalX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscHandDigitalX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        'label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(7, 68)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(43, 14)
        Me.Label56.TabIndex = 56
        Me.Label56.Text = "Format:"
        'lstHandCollection
        Me.lstHandCollection.ItemHeight = 14
        Me.lstHandCollection.Location = New System.Drawing.Point(6, 8)
        Me.lstHandCollection.Name = "lstHandCollection"
        Me.lstHandCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstHandCollection.TabIndex = 0
        'cmdHandRemove
        Me.cmdHandRemove.Location = New System.Drawing.Point(76, 256)
        Me.cmdHandRemove.Name = "cmdHandRemove"
        Me.cmdHandRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdHandRemove.TabIndex = 2
        Me.cmdHandRemove.Text = "Remove"
        'cmdHandAdd
        Me.cmdHandAdd.Location = New System.Drawing.Point(6, 256)
        Me.cmdHandAdd.Name = "cmdHandAdd"
        Me.cmdHandAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdHandAdd.TabIndex = 1
        Me.cmdHandAdd.Text = "Add"
        'tabAnnular
        Me.tabAnnular.Controls.Add(Me.vscAnnularEndWidth)
        Me.tabAnnular.Controls.Add(Me.lblEndWidth)
        Me.tabAnnular.Controls.Add(Me.Label117)
        Me.tabAnnular.Controls.Add(Me.vscAnnularFillEndColorAlpha)
        Me.tabAnnular.Controls.Add(Me.Label116)
        Me.tabAnnular.Controls.Add(Me.vscAnnularFillStartColorAlpha)
        Me.tabAnnular.Controls.Add(Me.Label74)
        Me.tabAnnular.Controls.Add(Me.vscAnnularShadowWidth)
        Me.tabAnnular.Controls.Add(Me.cmbAnnularGradientMode)
        Me.tabAnnular.Controls.Add(Me.Label97)
        Me.tabAnnular.Controls.Add(Me.cmdAnnularFillEndColor)
        Me.tabAnnular.Controls.Add(Me.Label98)
        Me.tabAnnular.Controls.Add(Me.cmdAnnularFillStartColor)
        Me.tabAnnular.Controls.Add(Me.Label99)
        Me.tabAnnular.Controls.Add(Me.GroupBox6)
        Me.tabAnnular.Controls.Add(Me.vscAnnularPanelID)
        Me.tabAnnular.Controls.Add(Me.Label53)
        Me.tabAnnular.Controls.Add(Me.vscAnnularStartWidth)
        Me.tabAnnular.Controls.Add(Me.lblStartWidth)
        Me.tabAnnular.Controls.Add(Me.vscAnnularRadius)
        Me.tabAnnular.Controls.Add(Me.vscAnnularSpanAngle)
        Me.tabAnnular.Controls.Add(Me.Label28)
        Me.tabAnnular.Controls.Add(Me.vscAnnularStartAngle)
        Me.tabAnnular.Controls.Add(Me.Label37)
        Me.tabAnnular.Controls.Add(Me.lstAnnularCollection)
        Me.tabAnnular.Controls.Add(Me.cmdAnnularRemove)
        Me.tabAnnular.Controls.Add(Me.cmdAnnularAdd)
        Me.tabAnnular.Controls.Add(Me.Label38)
        Me.tabAnnular.Location = New System.Drawing.Point(4, 21)
        Me.tabAnnular.Name = "tabAnnular"
        Me.tabAnnular.Size = New System.Drawing.Size(410, 285)
        Me.tabAnnular.TabIndex = 7
        Me.tabAnnular.Text = "Annular"
        Me.tabAnnular.UseVisualStyleBackColor = True
        'vscAnnularEndWidth
        Me.vscAnnularEndWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularEndWidth.Location = New System.Drawing.Point(333, 56)
        Me.vscAnnularEndWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAnnularEndWidth.Name = "vscAnnularEndWidth"
        Me.vscAnnularEndWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularEndWidth.TabIndex = 8
        Me.vscAnnularEndWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAnnularEndWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'lblEndWidth
        Me.lblEndWidth.AutoSize = True
        Me.lblEndWidth.BackColor = System.Drawing.SystemColors.Control
        Me.lblEndWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEndWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEndWidth.Location = New System.Drawing.Point(274, 58)
        Me.lblEndWidth.Name = "lblEndWidth"
        Me.lblEndWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEndWidth.Size = New System.Drawing.Size(55, 14)
        Me.lblEndWidth.TabIndex = 163
        Me.lblEndWidth.Text = "EndWidth:"
        'label117
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(274, 120)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(38, 14)
        Me.Label117.TabIndex = 161
        Me.Label117.Text = "Alpha:"
        'vscAnnularFillEndColorAlpha
        Me.vscAnnularFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularFillEndColorAlpha.Location = New System.Drawing.Point(316, 118)
        Me.vscAnnularFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnularFillEndColorAlpha.Name = "vscAnnularFillEndColorAlpha"
        Me.vscAnnularFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularFillEndColorAlpha.TabIndex = 12
        Me.vscAnnularFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'label116
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(274, 95)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(38, 14)
        Me.Label116.TabIndex = 159
        Me.Label116.Text = "Alpha:"
        'vscAnnularFillStartColorAlpha
        Me.vscAnnularFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularFillStartColorAlpha.Location = New System.Drawing.Point(316, 93)
        Me.vscAnnularFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnularFillStartColorAlpha.Name = "vscAnnularFillStartColorAlpha"
        Me.vscAnnularFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularFillStartColorAlpha.TabIndex = 10
        Me.vscAnnularFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'label74
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(154, 258)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(78, 14)
        Me.Label74.TabIndex = 149
        Me.Label74.Text = "ShadowWidth:"
        'vscAnnularShadowWidth
        Me.vscAnnularShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularShadowWidth.Location = New System.Drawing.Point(233, 256)
        Me.vscAnnularShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscAnnularShadowWidth.Name = "vscAnnularShadowWidth"
        Me.vscAnnularShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularShadowWidth.TabIndex = 15
        Me.vscAnnularShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmbAnnularGradientMode
        Me.cmbAnnularGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAnnularGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbAnnularGradientMode.Location = New System.Drawing.Point(221, 143)
        Me.cmbAnnularGradientMode.Name = "cmbAnnularGradientMode"
        Me.cmbAnnularGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbAnnularGradientMode.TabIndex = 13
        'label97
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.SystemColors.Control
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(152, 146)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(51, 14)
        Me.Label97.TabIndex = 147
        Me.Label97.Text = "Gradient:"
        'cmdAnnularFillEndColor
        Me.cmdAnnularFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnnularFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnnularFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAnnularFillEndColor.Location = New System.Drawing.Point(221, 118)
        Me.cmdAnnularFillEndColor.Name = "cmdAnnularFillEndColor"
        Me.cmdAnnularFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAnnularFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAnnularFillEndColor.TabIndex = 11
        Me.cmdAnnularFillEndColor.UseVisualStyleBackColor = False
        'label98
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.SystemColors.Control
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(152, 122)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(65, 14)
        Me.Label98.TabIndex = 145
        Me.Label98.Text = "FillEndColor:"
        'cmdAnnularFillStartColor
        Me.cmdAnnularFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnnularFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnnularFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAnnularFillStartColor.Location = New System.Drawing.Point(221, 92)
        Me.cmdAnnularFillStartColor.Name = "cmdAnnularFillStartColor"
        Me.cmdAnnularFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAnnularFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAnnularFillStartColor.TabIndex = 9
        Me.cmdAnnularFillStartColor.UseVisualStyleBackColor = False
        'label99
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(152, 95)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(70, 14)
        Me.Label99.TabIndex = 143
        Me.Label99.Text = "FillStartColor:"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Label118)
        Me.GroupBox6.Controls.Add(Me.vscAnnularBorderColorAlpha)
        Me.GroupBox6.Controls.Add(Me.cmdAnnularBorderColor)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.vscAnnularBorderWidth)
        Me.GroupBox6.Controls.Add(Me.Label101)
        Me.GroupBox6.Location = New System.Drawing.Point(156, 181)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(182, 69)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Border:"
        'label118
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.SystemColors.Control
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(92, 17)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(38, 14)
        Me.Label118.TabIndex = 159
        Me.Label118.Text = "Alpha:"
        'vscAnnularBorderColorAlpha
        Me.vscAnnularBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularBorderColorAlpha.Location = New System.Drawing.Point(130, 15)
        Me.vscAnnularBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnularBorderColorAlpha.Name = "vscAnnularBorderColorAlpha"
        Me.vscAnnularBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularBorderColorAlpha.TabIndex = 2
        Me.vscAnnularBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmdAnnularBorderColor
        Me.cmdAnnularBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnnularBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnnularBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAnnularBorderColor.Location = New System.Drawing.Point(42, 15)
        Me.cmdAnnularBorderColor.Name = "cmdAnnularBorderColor"
        Me.cmdAnnularBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAnnularBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAnnularBorderColor.TabIndex = 0
        Me.cmdAnnularBorderColor.UseVisualStyleBackColor = False
        'label100
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.SystemColors.Control
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(5, 17)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(35, 14)
        Me.Label100.TabIndex = 132
        Me.Label100.Text = "Color:"
        'vscAnnularBorderWidth
        Me.vscAnnularBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularBorderWidth.Location = New System.Drawing.Point(42, 40)
        Me.vscAnnularBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscAnnularBorderWidth.Name = "vscAnnularBorderWidth"
        Me.vscAnnularBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularBorderWidth.TabIndex = 129
        Me.vscAnnularBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAnnularBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'label101
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(5, 42)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(37, 14)
        Me.Label101.TabIndex = 130
        Me.Label101.Text = "Width:"
        'vscAnnularPanelID
        Me.vscAnnularPanelID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularPanelID.Location = New System.Drawing.Point(221, 8)
        Me.vscAnnularPanelID.Name = "vscAnnularPanelID"
        Me.vscAnnularPanelID.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnularPanelID.TabIndex = 3
        Me.vscAnnularPanelID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'label53
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(153, 10)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(45, 14)
        Me.Label53.TabIndex = 123
        Me.Label53.Text = "PanelID:"
        'vscAnnularStartWidth
        Me.vscAnnularStartWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularStartWidth.Location = New System.Drawing.Point(333, 32)
        Me.vscAnnularStartWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAnnularStartWidth.Name = "vscAnnularStartWidth"
        Me.vscAnnularStartWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularStartWidth.TabIndex = 7
        Me.vscAnnularStartWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAnnularStartWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'lblStartWidth
        Me.lblStartWidth.AutoSize = True
        Me.lblStartWidth.BackColor = System.Drawing.SystemColors.Control
        Me.lblStartWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStartWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStartWidth.Location = New System.Drawing.Point(274, 34)
        Me.lblStartWidth.Name = "lblStartWidth"
        Me.lblStartWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStartWidth.Size = New System.Drawing.Size(60, 14)
        Me.lblStartWidth.TabIndex = 121
        Me.lblStartWidth.Text = "StartWidth:"
        'vscAnnularRadius
        Me.vscAnnularRadius.DecimalPlaces = 2
        Me.vscAnnularRadius.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularRadius.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAnnularRadius.Location = New System.Drawing.Point(333, 8)
        Me.vscAnnularRadius.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscAnnularRadius.Name = "vscAnnularRadius"
        Me.vscAnnularRadius.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularRadius.TabIndex = 6
        Me.vscAnnularRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAnnularRadius.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        'vscAnnularSpanAngle
        Me.vscAnnularSpanAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularSpanAngle.Location = New System.Drawing.Point(221, 56)
        Me.vscAnnularSpanAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscAnnularSpanAngle.Name = "vscAnnularSpanAngle"
        Me.vscAnnularSpanAngle.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnularSpanAngle.TabIndex = 5
        Me.vscAnnularSpanAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'label28
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(153, 58)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(63, 14)
        Me.Label28.TabIndex = 117
        Me.Label28.Text = "SpanAngle:"
        'vscAnnularStartAngle
        Me.vscAnnularStartAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularStartAngle.Location = New System.Drawing.Point(221, 32)
        Me.vscAnnularStartAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscAnnularStartAngle.Name = "vscAnnularStartAngle"
        Me.vscAnnularStartAngle.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnularStartAngle.TabIndex = 4
        Me.vscAnnularStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'label37
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(153, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(61, 14)
        Me.Label37.TabIndex = 116
        Me.Label37.Text = "StartAngle:"
        'lstAnnularCollection
        Me.lstAnnularCollection.ItemHeight = 14
        Me.lstAnnularCollection.Location = New System.Drawing.Point(6, 8)
        Me.lstAnnularCollection.Name = "lstAnnularCollection"
        Me.lstAnnularCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstAnnularCollection.TabIndex = 0
        'cmdAnnularRemove
        Me.cmdAnnularRemove.Location = New System.Drawing.Point(76, 256)
        Me.cmdAnnularRemove.Name = "cmdAnnularRemove"
        Me.cmdAnnularRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdAnnularRemove.TabIndex = 2
        Me.cmdAnnularRemove.Text = "Remove"
        'cmdAnnularAdd
        Me.cmdAnnularAdd.Location = New System.Drawing.Point(6, 256)
        Me.cmdAnnularAdd.Name = "cmdAnnularAdd"
        Me.cmdAnnularAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdAnnularAdd.TabIndex = 1
        Me.cmdAnnularAdd.Text = "Add"
        'label38
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(274, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(43, 14)
        Me.Label38.TabIndex = 119
        Me.Label38.Text = "Radius:"
        'tabCaption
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
        'tabCaptionPage
        Me.tabCaptionPage.Controls.Add(Me.pagCaptionGeneral)
        Me.tabCaptionPage.Controls.Add(Me.pagCaptionAppearance)
        Me.tabCaptionPage.Location = New System.Drawing.Point(146, 6)
        Me.tabCaptionPage.Name = "tabCaptionPage"
        Me.tabCaptionPage.SelectedIndex = 0
        Me.tabCaptionPage.Size = New System.Drawing.Size(264, 270)
        Me.tabCaptionPage.TabIndex = 3
        'pagCaptionGeneral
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
        'cmbCaptionAlignMode
        Me.cmbCaptionAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
End Namespace
