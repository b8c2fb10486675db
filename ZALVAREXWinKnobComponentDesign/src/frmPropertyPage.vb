Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()

        'pagKnobGeneral
        '
        Me.pagKnobGeneral.Controls.Add(Me.Label42)
        Me.pagKnobGeneral.Controls.Add(Me.Label49)
        Me.pagKnobGeneral.Controls.Add(Me.vscKnobWidth)
        Me.pagKnobGeneral.Controls.Add(Me.chkSnapEnabled)
        Me.pagKnobGeneral.Controls.Add(Me.cmbMouseControl)
        Me.pagKnobGeneral.Controls.Add(Me.Label44)
        Me.pagKnobGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagKnobGeneral.Name = "pagKnobGeneral"
        Me.pagKnobGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagKnobGeneral.Size = New System.Drawing.Size(376, 231)
        Me.pagKnobGeneral.TabIndex = 0
        Me.pagKnobGeneral.Text = "General"
        Me.pagKnobGeneral.UseVisualStyleBackColor = True
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(230, 141)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(43, 20)
        Me.txtValue.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(154, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(38, 14)
        Me.Label16.TabIndex = 143
        Me.Label16.Text = "Value:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(15, 191)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(43, 14)
        Me.Label10.TabIndex = 141
        Me.Label10.Text = "Length:"
        '
        'vscKnobLength
        '
        Me.vscKnobLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobLength.Location = New System.Drawing.Point(91, 189)
        Me.vscKnobLength.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscKnobLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscKnobLength.Name = "vscKnobLength"
        Me.vscKnobLength.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobLength.TabIndex = 7
        Me.vscKnobLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscKnobLength.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbDirection
        '
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.Items.AddRange(New Object() {"0-Clockwise", "1-Counterclockwise"})
        Me.cmbDirection.Location = New System.Drawing.Point(230, 13)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.Size = New System.Drawing.Size(103, 22)
        Me.cmbDirection.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(154, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(52, 14)
        Me.Label18.TabIndex = 139
        Me.Label18.Text = "Direction:"
        '
        'txtValuePerTurn
        '
        Me.txtValuePerTurn.Location = New System.Drawing.Point(92, 68)
        Me.txtValuePerTurn.Name = "txtValuePerTurn"
        Me.txtValuePerTurn.Size = New System.Drawing.Size(43, 20)
        Me.txtValuePerTurn.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(15, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(76, 14)
        Me.Label12.TabIndex = 116
        Me.Label12.Text = "ValuePerTurn:"
        '
        'txtMax
        '
        Me.txtMax.Location = New System.Drawing.Point(92, 43)
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(43, 20)
        Me.txtMax.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(15, 46)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(30, 14)
        Me.Label43.TabIndex = 115
        Me.Label43.Text = "Max:"
        '
        'txtMin
        '
        Me.txtMin.Location = New System.Drawing.Point(92, 18)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(43, 20)
        Me.txtMin.TabIndex = 0
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(15, 21)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(26, 14)
        Me.Label60.TabIndex = 114
        Me.Label60.Text = "Min:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 14)
        Me.Label11.TabIndex = 113
        Me.Label11.Text = "StartAngle:"
        '
        'vscStartAngle
        '
        Me.vscStartAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscStartAngle.Location = New System.Drawing.Point(92, 141)
        Me.vscStartAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscStartAngle.Name = "vscStartAngle"
        Me.vscStartAngle.Size = New System.Drawing.Size(44, 20)
        Me.vscStartAngle.TabIndex = 5
        Me.vscStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(15, 119)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(46, 14)
        Me.Label15.TabIndex = 112
        Me.Label15.Text = "OriginY:"
        '
        'vscOriginY
        '
        Me.vscOriginY.DecimalPlaces = 2
        Me.vscOriginY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOriginY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscOriginY.Location = New System.Drawing.Point(92, 117)
        Me.vscOriginY.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscOriginY.Name = "vscOriginY"
        Me.vscOriginY.Size = New System.Drawing.Size(44, 20)
        Me.vscOriginY.TabIndex = 4
        Me.vscOriginY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOriginY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(15, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(45, 14)
        Me.Label14.TabIndex = 111
        Me.Label14.Text = "OriginX:"
        '
        'vscOriginX
        '
        Me.vscOriginX.DecimalPlaces = 2
        Me.vscOriginX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOriginX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscOriginX.Location = New System.Drawing.Point(92, 93)
        Me.vscOriginX.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscOriginX.Name = "vscOriginX"
        Me.vscOriginX.Size = New System.Drawing.Size(44, 20)
        Me.vscOriginX.TabIndex = 3
        Me.vscOriginX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOriginX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmbKnobShape
        '
        Me.cmbKnobShape.BackColor = System.Drawing.SystemColors.Window
        Me.cmbKnobShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbKnobShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKnobShape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbKnobShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-RoundRec", "4-Gear12", "5-Gear24", "6-Gear36", "7-Gear72", "8-Gear144"})
        Me.cmbKnobShape.Location = New System.Drawing.Point(230, 67)
        Me.cmbKnobShape.Name = "cmbKnobShape"
        Me.cmbKnobShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbKnobShape.Size = New System.Drawing.Size(74, 22)
        Me.cmbKnobShape.TabIndex = 10
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(154, 70)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(41, 14)
        Me.Label48.TabIndex = 58
        Me.Label48.Text = "Shape:"
        '
        'txtSnapValue
        '
        Me.txtSnapValue.Location = New System.Drawing.Point(230, 95)
        Me.txtSnapValue.Name = "txtSnapValue"
        Me.txtSnapValue.Size = New System.Drawing.Size(42, 20)
        Me.txtSnapValue.TabIndex = 11
        Me.txtSnapValue.Text = "0"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(15, 167)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(37, 14)
        Me.Label42.TabIndex = 62
        Me.Label42.Text = "Width:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(154, 95)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(63, 14)
        Me.Label49.TabIndex = 104
        Me.Label49.Text = "SnapValue:"
        '
        'vscKnobWidth
        '
        Me.vscKnobWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobWidth.Location = New System.Drawing.Point(91, 165)
        Me.vscKnobWidth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscKnobWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscKnobWidth.Name = "vscKnobWidth"
        Me.vscKnobWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobWidth.TabIndex = 6
        Me.vscKnobWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscKnobWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkSnapEnabled
        '
        Me.chkSnapEnabled.Location = New System.Drawing.Point(157, 117)
        Me.chkSnapEnabled.Name = "chkSnapEnabled"
        Me.chkSnapEnabled.Size = New System.Drawing.Size(94, 22)
        Me.chkSnapEnabled.TabIndex = 12
        Me.chkSnapEnabled.Text = "SnapEnabled"
        '
        'cmbMouseControl
        '
        Me.cmbMouseControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMouseControl.Items.AddRange(New Object() {"0-None", "1-Relative"})
        Me.cmbMouseControl.Location = New System.Drawing.Point(230, 40)
        Me.cmbMouseControl.Name = "cmbMouseControl"
        Me.cmbMouseControl.Size = New System.Drawing.Size(74, 22)
        Me.cmbMouseControl.TabIndex = 9
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(154, 43)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(76, 14)
        Me.Label44.TabIndex = 101
        Me.Label44.Text = "MouseControl:"
        '
        'pagKnobAppearance
        '
        Me.pagKnobAppearance.Controls.Add(Me.chkKnobGradientRotated)
        Me.pagKnobAppearance.Controls.Add(Me.chkKnobPictureTransparent)
        Me.pagKnobAppearance.Controls.Add(Me.cmdKnobPictureTransColor)
        Me.pagKnobAppearance.Controls.Add(Me.Label41)
        Me.pagKnobAppearance.Controls.Add(Me.cmdKnobPicture)
        Me.pagKnobAppearance.Controls.Add(Me.Label45)
        Me.pagKnobAppearance.Controls.Add(Me.vscKnobFillEndColorAlpha)
        Me.pagKnobAppearance.Controls.Add(Me.Label47)
        Me.pagKnobAppearance.Controls.Add(Me.vscKnobFillStartColorAlpha)
        Me.pagKnobAppearance.Controls.Add(Me.Label57)
        Me.pagKnobAppearance.Controls.Add(Me.vscKnobShadowWidth)
        Me.pagKnobAppearance.Controls.Add(Me.cmbKnobGradientMode)
        Me.pagKnobAppearance.Controls.Add(Me.Label69)
        Me.pagKnobAppearance.Controls.Add(Me.cmdKnobFillEndColor)
        Me.pagKnobAppearance.Controls.Add(Me.Label71)
        Me.pagKnobAppearance.Controls.Add(Me.cmdKnobFillStartColor)
        Me.pagKnobAppearance.Controls.Add(Me.Label72)
        Me.pagKnobAppearance.Controls.Add(Me.GroupBox3)
        Me.pagKnobAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagKnobAppearance.Name = "pagKnobAppearance"
        Me.pagKnobAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagKnobAppearance.Size = New System.Drawing.Size(376, 231)
        Me.pagKnobAppearance.TabIndex = 1
        Me.pagKnobAppearance.Text = "Appearance"
        Me.pagKnobAppearance.UseVisualStyleBackColor = True
        '
        'chkKnobGradientRotated
        '
        Me.chkKnobGradientRotated.AutoSize = True
        Me.chkKnobGradientRotated.Location = New System.Drawing.Point(175, 70)
        Me.chkKnobGradientRotated.Name = "chkKnobGradientRotated"
        Me.chkKnobGradientRotated.Size = New System.Drawing.Size(63, 18)
        Me.chkKnobGradientRotated.TabIndex = 186
        Me.chkKnobGradientRotated.Text = "Rotated"
        '
        'chkKnobPictureTransparent
        '
        Me.chkKnobPictureTransparent.AutoSize = True
        Me.chkKnobPictureTransparent.Location = New System.Drawing.Point(103, 101)
        Me.chkKnobPictureTransparent.Name = "chkKnobPictureTransparent"
        Me.chkKnobPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkKnobPictureTransparent.TabIndex = 188
        Me.chkKnobPictureTransparent.Text = "Transparent"
        Me.chkKnobPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdKnobPictureTransColor
        '
        Me.cmdKnobPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobPictureTransColor.Location = New System.Drawing.Point(221, 99)
        Me.cmdKnobPictureTransColor.Name = "cmdKnobPictureTransColor"
        Me.cmdKnobPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdKnobPictureTransColor.TabIndex = 189
        Me.cmdKnobPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(187, 103)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(35, 14)
        Me.Label41.TabIndex = 197
        Me.Label41.Text = "Color:"
        '
        'cmdKnobPicture
        '
        Me.cmdKnobPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKnobPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobPicture.Location = New System.Drawing.Point(15, 96)
        Me.cmdKnobPicture.Name = "cmdKnobPicture"
        Me.cmdKnobPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdKnobPicture.TabIndex = 187
        Me.cmdKnobPicture.Text = "Picture"
        Me.cmdKnobPicture.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(117, 45)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(38, 14)
        Me.Label45.TabIndex = 196
        Me.Label45.Text = "Alpha:"
        '
        'vscKnobFillEndColorAlpha
        '
        Me.vscKnobFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobFillEndColorAlpha.Location = New System.Drawing.Point(157, 43)
        Me.vscKnobFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscKnobFillEndColorAlpha.Name = "vscKnobFillEndColorAlpha"
        Me.vscKnobFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobFillEndColorAlpha.TabIndex = 184
        Me.vscKnobFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(117, 18)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(38, 14)
        Me.Label47.TabIndex = 195
        Me.Label47.Text = "Alpha:"
        '
        'vscKnobFillStartColorAlpha
        '
        Me.vscKnobFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobFillStartColorAlpha.Location = New System.Drawing.Point(157, 16)
        Me.vscKnobFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscKnobFillStartColorAlpha.Name = "vscKnobFillStartColorAlpha"
        Me.vscKnobFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobFillStartColorAlpha.TabIndex = 182
        Me.vscKnobFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(15, 206)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(78, 14)
        Me.Label57.TabIndex = 194
        Me.Label57.Text = "ShadowWidth:"
        '
        'vscKnobShadowWidth
        '
        Me.vscKnobShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscKnobShadowWidth.Location = New System.Drawing.Point(94, 204)
        Me.vscKnobShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscKnobShadowWidth.Name = "vscKnobShadowWidth"
        Me.vscKnobShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscKnobShadowWidth.TabIndex = 191
        Me.vscKnobShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbKnobGradientMode
        '
        Me.cmbKnobGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKnobGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbKnobGradientMode.Location = New System.Drawing.Point(80, 69)
        Me.cmbKnobGradientMode.Name = "cmbKnobGradientMode"
        Me.cmbKnobGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbKnobGradientMode.TabIndex = 185
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(12, 71)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(51, 14)
        Me.Label69.TabIndex = 193
        Me.Label69.Text = "Gradient:"
        '
        'cmdKnobFillEndColor
        '
        Me.cmdKnobFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobFillEndColor.Location = New System.Drawing.Point(80, 42)
        Me.cmdKnobFillEndColor.Name = "cmdKnobFillEndColor"
        Me.cmdKnobFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdKnobFillEndColor.TabIndex = 183
        Me.cmdKnobFillEndColor.UseVisualStyleBackColor = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(12, 45)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(65, 14)
        Me.Label71.TabIndex = 192
        Me.Label71.Text = "FillEndColor:"
        '
        'cmdKnobFillStartColor
        '
        Me.cmdKnobFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKnobFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKnobFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKnobFillStartColor.Location = New System.Drawing.Point(80, 15)
        Me.cmdKnobFillStartColor.Name = "cmdKnobFillStartColor"
        Me.cmdKnobFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKnobFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdKnobFillStartColor.TabIndex = 181
        Me.cmdKnobFillStartColor.UseVisualStyleBackColor = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(12, 18)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(70, 14)
        Me.Label72.TabIndex = 191
        Me.Label72.Text = "FillStartColor:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label73)
        Me.GroupBox3.Controls.Add(Me.vscKnobBorderColorAlpha)
        Me.GroupBox3.Controls.Add(Me.cmdKnobBorderColor)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.Label76)
        Me.GroupBox3.Controls.Add(Me.vscKnobBorderWidth)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox3.TabIndex = 190
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Border:"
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
        'pagRotor
        '
        Me.pagRotor.Controls.Add(Me.Label13)
        Me.pagRotor.Controls.Add(Me.vscRotorShadowWidth)
        Me.pagRotor.Controls.Add(Me.cmbRotorReflectionStyle)
        Me.pagRotor.Controls.Add(Me.Label126)
        Me.pagRotor.Controls.Add(Me.Label124)
        Me.pagRotor.Controls.Add(Me.vscRotorFillEndColorAlpha)
        Me.pagRotor.Controls.Add(Me.Label123)
        Me.pagRotor.Controls.Add(Me.vscRotorFillStartColorAlpha)
        Me.pagRotor.Controls.Add(Me.cmbRotorGradientMode)
        Me.pagRotor.Controls.Add(Me.Label77)
        Me.pagRotor.Controls.Add(Me.cmdRotorFillEndColor)
        Me.pagRotor.Controls.Add(Me.Label83)
        Me.pagRotor.Controls.Add(Me.cmdRotorFillStartColor)
        Me.pagRotor.Controls.Add(Me.Label84)
        Me.pagRotor.Controls.Add(Me.Label88)
        Me.pagRotor.Controls.Add(Me.vscRotorWidth)
        Me.pagRotor.Controls.Add(Me.chkRotorVisible)
        Me.pagRotor.Location = New System.Drawing.Point(4, 23)
        Me.pagRotor.Name = "pagRotor"
        Me.pagRotor.Size = New System.Drawing.Size(376, 231)
        Me.pagRotor.TabIndex = 2
        Me.pagRotor.Text = "Rotor"
        Me.pagRotor.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(17, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(78, 14)
        Me.Label13.TabIndex = 196
        Me.Label13.Text = "ShadowWidth:"
        '
        'vscRotorShadowWidth
        '
        Me.vscRotorShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscRotorShadowWidth.Location = New System.Drawing.Point(95, 147)
        Me.vscRotorShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscRotorShadowWidth.Name = "vscRotorShadowWidth"
        Me.vscRotorShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscRotorShadowWidth.TabIndex = 8
        Me.vscRotorShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbRotorReflectionStyle
        '
        Me.cmbRotorReflectionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRotorReflectionStyle.Items.AddRange(New Object() {"0-None", "1-One Side", "2-Two Side"})
        Me.cmbRotorReflectionStyle.Location = New System.Drawing.Point(169, 40)
        Me.cmbRotorReflectionStyle.Name = "cmbRotorReflectionStyle"
        Me.cmbRotorReflectionStyle.Size = New System.Drawing.Size(73, 22)
        Me.cmbRotorReflectionStyle.TabIndex = 2
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.SystemColors.Control
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(111, 43)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(58, 14)
        Me.Label126.TabIndex = 179
        Me.Label126.Text = "Reflection:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.SystemColors.Control
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(131, 95)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(38, 14)
        Me.Label124.TabIndex = 178
        Me.Label124.Text = "Alpha:"
        '
        'vscRotorFillEndColorAlpha
        '
        Me.vscRotorFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscRotorFillEndColorAlpha.Location = New System.Drawing.Point(169, 93)
        Me.vscRotorFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscRotorFillEndColorAlpha.Name = "vscRotorFillEndColorAlpha"
        Me.vscRotorFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscRotorFillEndColorAlpha.TabIndex = 6
        Me.vscRotorFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.SystemColors.Control
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(131, 70)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(38, 14)
        Me.Label123.TabIndex = 177
        Me.Label123.Text = "Alpha:"
        '
        'vscRotorFillStartColorAlpha
        '
        Me.vscRotorFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscRotorFillStartColorAlpha.Location = New System.Drawing.Point(169, 68)
        Me.vscRotorFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscRotorFillStartColorAlpha.Name = "vscRotorFillStartColorAlpha"
        Me.vscRotorFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscRotorFillStartColorAlpha.TabIndex = 4
        Me.vscRotorFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbRotorGradientMode
        '
        Me.cmbRotorGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRotorGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbRotorGradientMode.Location = New System.Drawing.Point(69, 119)
        Me.cmbRotorGradientMode.Name = "cmbRotorGradientMode"
        Me.cmbRotorGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbRotorGradientMode.TabIndex = 7
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(17, 121)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(51, 14)
        Me.Label77.TabIndex = 176
        Me.Label77.Text = "Gradient:"
        '
        'cmdRotorFillEndColor
        '
        Me.cmdRotorFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRotorFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRotorFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotorFillEndColor.Location = New System.Drawing.Point(87, 93)
        Me.cmdRotorFillEndColor.Name = "cmdRotorFillEndColor"
        Me.cmdRotorFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRotorFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdRotorFillEndColor.TabIndex = 5
        Me.cmdRotorFillEndColor.UseVisualStyleBackColor = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.SystemColors.Control
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(17, 95)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(65, 14)
        Me.Label83.TabIndex = 175
        Me.Label83.Text = "FillEndColor:"
        '
        'cmdRotorFillStartColor
        '
        Me.cmdRotorFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRotorFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRotorFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRotorFillStartColor.Location = New System.Drawing.Point(87, 66)
        Me.cmdRotorFillStartColor.Name = "cmdRotorFillStartColor"
        Me.cmdRotorFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRotorFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdRotorFillStartColor.TabIndex = 3
        Me.cmdRotorFillStartColor.UseVisualStyleBackColor = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.SystemColors.Control
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(17, 68)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(70, 14)
        Me.Label84.TabIndex = 174
        Me.Label84.Text = "FillStartColor:"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.SystemColors.Control
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(17, 42)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(37, 14)
        Me.Label88.TabIndex = 173
        Me.Label88.Text = "Width:"
        '
        'vscRotorWidth
        '
        Me.vscRotorWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscRotorWidth.Location = New System.Drawing.Point(55, 40)
        Me.vscRotorWidth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscRotorWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscRotorWidth.Name = "vscRotorWidth"
        Me.vscRotorWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscRotorWidth.TabIndex = 1
        Me.vscRotorWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscRotorWidth.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'chkRotorVisible
        '
        Me.chkRotorVisible.Location = New System.Drawing.Point(18, 18)
        Me.chkRotorVisible.Name = "chkRotorVisible"
        Me.chkRotorVisible.Size = New System.Drawing.Size(94, 22)
        Me.chkRotorVisible.TabIndex = 0
        Me.chkRotorVisible.Text = "Visible"
        '
        'pagDigital
        '
        Me.pagDigital.Controls.Add(Me.txtDigitalFormat)
        Me.pagDigital.Controls.Add(Me.chkDigitalVisible)
        Me.pagDigital.Controls.Add(Me.Label94)
        Me.pagDigital.Controls.Add(Me.Label95)
        Me.pagDigital.Controls.Add(Me.Label96)
        Me.pagDigital.Controls.Add(Me.cmdDigitalFont)
        Me.pagDigital.Controls.Add(Me.cmdDigitalColor)
        Me.pagDigital.Controls.Add(Me.vscDigitalY)
        Me.pagDigital.Controls.Add(Me.vscDigitalX)
        Me.pagDigital.Controls.Add(Me.Label127)
        Me.pagDigital.Location = New System.Drawing.Point(4, 23)
        Me.pagDigital.Name = "pagDigital"
        Me.pagDigital.Size = New System.Drawing.Size(376, 231)
        Me.pagDigital.TabIndex = 3
        Me.pagDigital.Text = "Digital"
        Me.pagDigital.UseVisualStyleBackColor = True
        '
        'txtDigitalFormat
        '
        Me.txtDigitalFormat.Location = New System.Drawing.Point(58, 73)
        Me.txtDigitalFormat.Name = "txtDigitalFormat"
        Me.txtDigitalFormat.Size = New System.Drawing.Size(44, 20)
        Me.txtDigitalFormat.TabIndex = 4
        '
        'chkDigitalVisible
        '
        Me.chkDigitalVisible.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDigitalVisible.Location = New System.Drawing.Point(132, 51)
        Me.chkDigitalVisible.Name = "chkDigitalVisible"
        Me.chkDigitalVisible.Size = New System.Drawing.Size(60, 16)
        Me.chkDigitalVisible.TabIndex = 3
        Me.chkDigitalVisible.Text = "Visible"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(15, 104)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(35, 14)
        Me.Label94.TabIndex = 172
        Me.Label94.Text = "Color:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(15, 50)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(18, 14)
        Me.Label95.TabIndex = 170
        Me.Label95.Text = "Y:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(15, 24)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(17, 14)
        Me.Label96.TabIndex = 169
        Me.Label96.Text = "X:"
        '
        'cmdDigitalFont
        '
        Me.cmdDigitalFont.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDigitalFont.Location = New System.Drawing.Point(132, 21)
        Me.cmdDigitalFont.Name = "cmdDigitalFont"
        Me.cmdDigitalFont.Size = New System.Drawing.Size(68, 25)
        Me.cmdDigitalFont.TabIndex = 1
        Me.cmdDigitalFont.Text = "Font..."
        '
        'cmdDigitalColor
        '
        Me.cmdDigitalColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDigitalColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDigitalColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDigitalColor.Location = New System.Drawing.Point(58, 99)
        Me.cmdDigitalColor.Name = "cmdDigitalColor"
        Me.cmdDigitalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDigitalColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdDigitalColor.TabIndex = 5
        Me.cmdDigitalColor.UseVisualStyleBackColor = False
        '
        'vscDigitalY
        '
        Me.vscDigitalY.DecimalPlaces = 2
        Me.vscDigitalY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitalY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscDigitalY.Location = New System.Drawing.Point(58, 47)
        Me.vscDigitalY.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.vscDigitalY.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.vscDigitalY.Name = "vscDigitalY"
        Me.vscDigitalY.Size = New System.Drawing.Size(44, 20)
        Me.vscDigitalY.TabIndex = 2
        Me.vscDigitalY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscDigitalY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscDigitalX
        '
        Me.vscDigitalX.DecimalPlaces = 2
        Me.vscDigitalX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscDigitalX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscDigitalX.Location = New System.Drawing.Point(58, 21)
        Me.vscDigitalX.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
    End Sub

End Class
