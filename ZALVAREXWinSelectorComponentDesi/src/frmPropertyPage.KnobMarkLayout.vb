Partial Public Class frmPropertyPage
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart3()
		'Required by the Windows Form Designer
		'Do not modify the following code. You can modify it using the Windows Form Designer.
		'Do not modify it using the code editor.
		Me.cmdSelectionFont.Location = New System.Drawing.Point(11, 147)
		Me.cmdSelectionFont.Name = "cmdSelectionFont"
		Me.cmdSelectionFont.Size = New System.Drawing.Size(92, 24)
		Me.cmdSelectionFont.TabIndex = 5
		Me.cmdSelectionFont.Text = "Font..."
		Me.vscSelectionCaptionOffsetX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscSelectionCaptionOffsetX.Location = New System.Drawing.Point(59, 97)
		Me.vscSelectionCaptionOffsetX.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.vscSelectionCaptionOffsetX.Minimum = New Decimal(New Integer() {500, 0, 0, System.Int32.MinValue})
		Me.vscSelectionCaptionOffsetX.Name = "vscSelectionCaptionOffsetX"
		Me.vscSelectionCaptionOffsetX.Size = New System.Drawing.Size(44, 20)
		Me.vscSelectionCaptionOffsetX.TabIndex = 3
		Me.vscSelectionCaptionOffsetX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Label74.AutoSize = True
		Me.Label74.BackColor = System.Drawing.SystemColors.Control
		Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label74.Location = New System.Drawing.Point(7, 99)
		Me.Label74.Name = "Label74"
		Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label74.Size = New System.Drawing.Size(48, 14)
		Me.Label74.TabIndex = 138
		Me.Label74.Text = "OffsetX:"
		Me.vscSelectionCaptionOffsetY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscSelectionCaptionOffsetY.Location = New System.Drawing.Point(59, 122)
		Me.vscSelectionCaptionOffsetY.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.vscSelectionCaptionOffsetY.Minimum = New Decimal(New Integer() {500, 0, 0, System.Int32.MinValue})
		Me.vscSelectionCaptionOffsetY.Name = "vscSelectionCaptionOffsetY"
		Me.vscSelectionCaptionOffsetY.Size = New System.Drawing.Size(44, 20)
		Me.vscSelectionCaptionOffsetY.TabIndex = 4
		Me.vscSelectionCaptionOffsetY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Label76.AutoSize = True
		Me.Label76.BackColor = System.Drawing.SystemColors.Control
		Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label76.Location = New System.Drawing.Point(7, 124)
		Me.Label76.Name = "Label76"
		Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label76.Size = New System.Drawing.Size(49, 14)
		Me.Label76.TabIndex = 139
		Me.Label76.Text = "OffsetY:"
		Me.txtSelectionCaption.Location = New System.Drawing.Point(59, 19)
		Me.txtSelectionCaption.Name = "txtSelectionCaption"
		Me.txtSelectionCaption.Size = New System.Drawing.Size(70, 20)
		Me.txtSelectionCaption.TabIndex = 0
		Me.cmdSelectionCaptionColor.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSelectionCaptionColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelectionCaptionColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelectionCaptionColor.Location = New System.Drawing.Point(59, 70)
		Me.cmdSelectionCaptionColor.Name = "cmdSelectionCaptionColor"
		Me.cmdSelectionCaptionColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelectionCaptionColor.Size = New System.Drawing.Size(26, 22)
		Me.cmdSelectionCaptionColor.TabIndex = 2
		Me.cmdSelectionCaptionColor.UseVisualStyleBackColor = False
		Me.Label18.AutoSize = True
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(8, 74)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(35, 14)
		Me.Label18.TabIndex = 116
		Me.Label18.Text = "Color:"
		Me.Label28.AutoSize = True
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(8, 47)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(34, 14)
		Me.Label28.TabIndex = 143
		Me.Label28.Text = "Style:"
		Me.Label22.AutoSize = True
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(7, 22)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(46, 14)
		Me.Label22.TabIndex = 142
		Me.Label22.Text = "Caption:"
		Me.lstSelectionCollection.ItemHeight = 14
		Me.lstSelectionCollection.Location = New System.Drawing.Point(6, 6)
		Me.lstSelectionCollection.Name = "lstSelectionCollection"
		Me.lstSelectionCollection.Size = New System.Drawing.Size(140, 242)
		Me.lstSelectionCollection.TabIndex = 0
		Me.cmdSelectionRemove.Location = New System.Drawing.Point(76, 254)
		Me.cmdSelectionRemove.Name = "cmdSelectionRemove"
		Me.cmdSelectionRemove.Size = New System.Drawing.Size(70, 22)
		Me.cmdSelectionRemove.TabIndex = 2
		Me.cmdSelectionRemove.Text = "Remove"
		Me.cmdSelectionAdd.Location = New System.Drawing.Point(6, 254)
		Me.cmdSelectionAdd.Name = "cmdSelectionAdd"
		Me.cmdSelectionAdd.Size = New System.Drawing.Size(70, 22)
		Me.cmdSelectionAdd.TabIndex = 1
		Me.cmdSelectionAdd.Text = "Add"
		Me.tabKnob.Controls.Add(Me.tabKnobProperty)
		Me.tabKnob.Location = New System.Drawing.Point(4, 21)
		Me.tabKnob.Name = "tabKnob"
		Me.tabKnob.Size = New System.Drawing.Size(410, 285)
		Me.tabKnob.TabIndex = 6
		Me.tabKnob.Text = "Knob"
		Me.tabKnob.UseVisualStyleBackColor = True
		Me.tabKnobProperty.Controls.Add(Me.pagKnobGeneral)
		Me.tabKnobProperty.Controls.Add(Me.pagKnobAppearance)
		Me.tabKnobProperty.Controls.Add(Me.pagRotor)
		Me.tabKnobProperty.Location = New System.Drawing.Point(13, 12)
		Me.tabKnobProperty.Name = "tabKnobProperty"
		Me.tabKnobProperty.SelectedIndex = 0
		Me.tabKnobProperty.Size = New System.Drawing.Size(384, 258)
		Me.tabKnobProperty.TabIndex = 106
		Me.pagKnobGeneral.Controls.Add(Me.Label36)
		Me.pagKnobGeneral.Controls.Add(Me.vscKnobLength)
		Me.pagKnobGeneral.Controls.Add(Me.cmbKnobShape)
		Me.pagKnobGeneral.Controls.Add(Me.Label48)
		Me.pagKnobGeneral.Controls.Add(Me.Label42)
		Me.pagKnobGeneral.Controls.Add(Me.vscKnobWidth)
		Me.pagKnobGeneral.Location = New System.Drawing.Point(4, 23)
		Me.pagKnobGeneral.Name = "pagKnobGeneral"
		Me.pagKnobGeneral.Padding = New System.Windows.Forms.Padding(3)
		Me.pagKnobGeneral.Size = New System.Drawing.Size(376, 231)
		Me.pagKnobGeneral.TabIndex = 0
		Me.pagKnobGeneral.Text = "General"
		Me.pagKnobGeneral.UseVisualStyleBackColor = True
		Me.Label36.AutoSize = True
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(16, 46)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(43, 14)
		Me.Label36.TabIndex = 141
		Me.Label36.Text = "Length:"
		Me.vscKnobLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscKnobLength.Location = New System.Drawing.Point(63, 44)
		Me.vscKnobLength.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.vscKnobLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.vscKnobLength.Name = "vscKnobLength"
		Me.vscKnobLength.Size = New System.Drawing.Size(44, 20)
		Me.vscKnobLength.TabIndex = 1
		Me.vscKnobLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.vscKnobLength.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.cmbKnobShape.BackColor = System.Drawing.SystemColors.Window
		Me.cmbKnobShape.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbKnobShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbKnobShape.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbKnobShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2--Ellipse", "3-RoundRectangle", "4-Gear12", "5-Gear24", "6-Gear36", "7-Gear72", "8-Gear144", "9-Triangle", "10-Diamond"})
		Me.cmbKnobShape.Location = New System.Drawing.Point(63, 68)
		Me.cmbKnobShape.Name = "cmbKnobShape"
		Me.cmbKnobShape.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbKnobShape.Size = New System.Drawing.Size(93, 22)
		Me.cmbKnobShape.TabIndex = 2
		Me.Label48.AutoSize = True
		Me.Label48.BackColor = System.Drawing.SystemColors.Control
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label48.Location = New System.Drawing.Point(16, 71)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(41, 14)
		Me.Label48.TabIndex = 58
		Me.Label48.Text = "Shape:"
		Me.Label42.AutoSize = True
		Me.Label42.BackColor = System.Drawing.SystemColors.Control
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(16, 22)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(37, 14)
		Me.Label42.TabIndex = 62
		Me.Label42.Text = "Width:"
		Me.vscKnobWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscKnobWidth.Location = New System.Drawing.Point(63, 20)
		Me.vscKnobWidth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.vscKnobWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.vscKnobWidth.Name = "vscKnobWidth"
		Me.vscKnobWidth.Size = New System.Drawing.Size(44, 20)
		Me.vscKnobWidth.TabIndex = 0
		Me.vscKnobWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.vscKnobWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.pagKnobAppearance.Controls.Add(Me.chkKnobGradientRotated)
		Me.pagKnobAppearance.Controls.Add(Me.chkKnobPictureTransparent)
		Me.pagKnobAppearance.Controls.Add(Me.cmdKnobPictureTransColor)
		Me.pagKnobAppearance.Controls.Add(Me.Label47)
		Me.pagKnobAppearance.Controls.Add(Me.cmdKnobPicture)
		Me.pagKnobAppearance.Controls.Add(Me.Label50)
		Me.pagKnobAppearance.Controls.Add(Me.vscKnobFillEndColorAlpha)
		Me.pagKnobAppearance.Controls.Add(Me.Label51)
		Me.pagKnobAppearance.Controls.Add(Me.vscKnobFillStartColorAlpha)
		Me.pagKnobAppearance.Controls.Add(Me.Label57)
		Me.pagKnobAppearance.Controls.Add(Me.vscKnobShadowWidth)
		Me.pagKnobAppearance.Controls.Add(Me.cmbKnobGradientMode)
		Me.pagKnobAppearance.Controls.Add(Me.Label69)
		Me.pagKnobAppearance.Controls.Add(Me.cmdKnobFillEndColor)
		Me.pagKnobAppearance.Controls.Add(Me.Label71)
		Me.pagKnobAppearance.Controls.Add(Me.cmdKnobFillStartColor)
		Me.pagKnobAppearance.Controls.Add(Me.Label52)
		Me.pagKnobAppearance.Controls.Add(Me.GroupBox3)
		Me.pagKnobAppearance.Location = New System.Drawing.Point(4, 23)
		Me.pagKnobAppearance.Name = "pagKnobAppearance"
		Me.pagKnobAppearance.Padding = New System.Windows.Forms.Padding(3)
		Me.pagKnobAppearance.Size = New System.Drawing.Size(376, 231)
		Me.pagKnobAppearance.TabIndex = 1
		Me.pagKnobAppearance.Text = "Appearance"
		Me.pagKnobAppearance.UseVisualStyleBackColor = True
		Me.chkKnobGradientRotated.AutoSize = True
		Me.chkKnobGradientRotated.Location = New System.Drawing.Point(175, 70)
		Me.chkKnobGradientRotated.Name = "chkKnobGradientRotated"
		Me.chkKnobGradientRotated.Size = New System.Drawing.Size(63, 18)
		Me.chkKnobGradientRotated.TabIndex = 186
		Me.chkKnobGradientRotated.Text = "Rotated"
		Me.chkKnobPictureTransparent.AutoSize = True
		Me.chkKnobPictureTransparent.Location = New System.Drawing.Point(103, 101)
		Me.chkKnobPictureTransparent.Name = "chkKnobPictureTransparent"
		Me.chkKnobPictureTransparent.Size = New System.Drawing.Size(85, 18)
		Me.chkKnobPictureTransparent.TabIndex = 188
		Me.chkKnobPictureTransparent.Text = "Transparent"
		Me.chkKnobPictureTransparent.UseVisualStyleBackColor = True
		Me.cmdKnobPictureTransColor.BackColor = System.Drawing.SystemColors.Control
		Me.cmdKnobPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdKnobPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdKnobPictureTransColor.Location = New System.Drawing.Point(221, 99)
		Me.cmdKnobPictureTransColor.Name = "cmdKnobPictureTransColor"
		Me.cmdKnobPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdKnobPictureTransColor.Size = New System.Drawing.Size(26, 22)
		Me.cmdKnobPictureTransColor.TabIndex = 189
		Me.cmdKnobPictureTransColor.UseVisualStyleBackColor = False
		Me.Label47.AutoSize = True
		Me.Label47.BackColor = System.Drawing.SystemColors.Control
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label47.Location = New System.Drawing.Point(187, 103)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(35, 14)
		Me.Label47.TabIndex = 197
		Me.Label47.Text = "Color:"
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
		Me.Label50.AutoSize = True
		Me.Label50.BackColor = System.Drawing.SystemColors.Control
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.Location = New System.Drawing.Point(117, 45)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(38, 14)
		Me.Label50.TabIndex = 196
		Me.Label50.Text = "Alpha:"
		Me.vscKnobFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscKnobFillEndColorAlpha.Location = New System.Drawing.Point(157, 43)
		Me.vscKnobFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
		Me.vscKnobFillEndColorAlpha.Name = "vscKnobFillEndColorAlpha"
		Me.vscKnobFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
		Me.vscKnobFillEndColorAlpha.TabIndex = 184
		Me.vscKnobFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Label51.AutoSize = True
		Me.Label51.BackColor = System.Drawing.SystemColors.Control
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Location = New System.Drawing.Point(117, 18)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(38, 14)
		Me.Label51.TabIndex = 195
		Me.Label51.Text = "Alpha:"
		Me.vscKnobFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscKnobFillStartColorAlpha.Location = New System.Drawing.Point(157, 16)
		Me.vscKnobFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
		Me.vscKnobFillStartColorAlpha.Name = "vscKnobFillStartColorAlpha"
		Me.vscKnobFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
		Me.vscKnobFillStartColorAlpha.TabIndex = 182
		Me.vscKnobFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
		Me.vscKnobShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscKnobShadowWidth.Location = New System.Drawing.Point(94, 204)
		Me.vscKnobShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.vscKnobShadowWidth.Name = "vscKnobShadowWidth"
		Me.vscKnobShadowWidth.Size = New System.Drawing.Size(44, 20)
		Me.vscKnobShadowWidth.TabIndex = 191
		Me.vscKnobShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.cmbKnobGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbKnobGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
		Me.cmbKnobGradientMode.Location = New System.Drawing.Point(80, 69)
		Me.cmbKnobGradientMode.Name = "cmbKnobGradientMode"
		Me.cmbKnobGradientMode.Size = New System.Drawing.Size(81, 22)
		Me.cmbKnobGradientMode.TabIndex = 185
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
		Me.cmdKnobFillEndColor.BackColor = System.Drawing.SystemColors.Control
		Me.cmdKnobFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdKnobFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdKnobFillEndColor.Location = New System.Drawing.Point(80, 42)
		Me.cmdKnobFillEndColor.Name = "cmdKnobFillEndColor"
		Me.cmdKnobFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdKnobFillEndColor.Size = New System.Drawing.Size(26, 22)
		Me.cmdKnobFillEndColor.TabIndex = 183
		Me.cmdKnobFillEndColor.UseVisualStyleBackColor = False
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
		Me.cmdKnobFillStartColor.BackColor = System.Drawing.SystemColors.Control
		Me.cmdKnobFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdKnobFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdKnobFillStartColor.Location = New System.Drawing.Point(80, 15)
		Me.cmdKnobFillStartColor.Name = "cmdKnobFillStartColor"
		Me.cmdKnobFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdKnobFillStartColor.Size = New System.Drawing.Size(26, 22)
		Me.cmdKnobFillStartColor.TabIndex = 181
		Me.cmdKnobFillStartColor.UseVisualStyleBackColor = False
		Me.Label52.AutoSize = True
		Me.Label52.BackColor = System.Drawing.SystemColors.Control
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.Location = New System.Drawing.Point(12, 18)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(70, 14)
		Me.Label52.TabIndex = 191
		Me.Label52.Text = "FillStartColor:"
		Me.GroupBox3.Controls.Add(Me.Label73)
		Me.GroupBox3.Controls.Add(Me.vscKnobBorderColorAlpha)
		Me.GroupBox3.Controls.Add(Me.cmdKnobBorderColor)
		Me.GroupBox3.Controls.Add(Me.Label75)
		Me.GroupBox3.Controls.Add(Me.Label53)
		Me.GroupBox3.Controls.Add(Me.vscKnobBorderWidth)
		Me.GroupBox3.Location = New System.Drawing.Point(15, 128)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(174, 68)
		Me.GroupBox3.TabIndex = 190
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Border:"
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
		Me.vscKnobBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscKnobBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
		Me.vscKnobBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
		Me.vscKnobBorderColorAlpha.Name = "vscKnobBorderColorAlpha"
		Me.vscKnobBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
		Me.vscKnobBorderColorAlpha.TabIndex = 1
		Me.vscKnobBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.cmdKnobBorderColor.BackColor = System.Drawing.SystemColors.Control
		Me.cmdKnobBorderColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdKnobBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdKnobBorderColor.Location = New System.Drawing.Point(44, 14)
		Me.cmdKnobBorderColor.Name = "cmdKnobBorderColor"
		Me.cmdKnobBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdKnobBorderColor.Size = New System.Drawing.Size(26, 22)
		Me.cmdKnobBorderColor.TabIndex = 0
		Me.cmdKnobBorderColor.UseVisualStyleBackColor = False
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
		Me.Label53.AutoSize = True
		Me.Label53.BackColor = System.Drawing.SystemColors.Control
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(7, 42)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(37, 14)
		Me.Label53.TabIndex = 130
		Me.Label53.Text = "Width:"
		Me.vscKnobBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscKnobBorderWidth.Location = New System.Drawing.Point(44, 40)
		Me.vscKnobBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.vscKnobBorderWidth.Name = "vscKnobBorderWidth"
		Me.vscKnobBorderWidth.Size = New System.Drawing.Size(44, 20)
		Me.vscKnobBorderWidth.TabIndex = 2
		Me.vscKnobBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.vscKnobBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.pagRotor.Controls.Add(Me.Label54)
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
		Me.Label54.AutoSize = True
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.Location = New System.Drawing.Point(17, 149)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(78, 14)
		Me.Label54.TabIndex = 196
		Me.Label54.Text = "ShadowWidth:"
		Me.vscRotorShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscRotorShadowWidth.Location = New System.Drawing.Point(95, 147)
		Me.vscRotorShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.vscRotorShadowWidth.Name = "vscRotorShadowWidth"
		Me.vscRotorShadowWidth.Size = New System.Drawing.Size(44, 20)
		Me.vscRotorShadowWidth.TabIndex = 8
		Me.vscRotorShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.cmbRotorReflectionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbRotorReflectionStyle.Items.AddRange(New Object() {"0-None", "1-One Side", "2-Two Side"})
		Me.cmbRotorReflectionStyle.Location = New System.Drawing.Point(169, 40)
		Me.cmbRotorReflectionStyle.Name = "cmbRotorReflectionStyle"
		Me.cmbRotorReflectionStyle.Size = New System.Drawing.Size(73, 22)
		Me.cmbRotorReflectionStyle.TabIndex = 2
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
		Me.vscRotorFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscRotorFillEndColorAlpha.Location = New System.Drawing.Point(169, 93)
		Me.vscRotorFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
		Me.vscRotorFillEndColorAlpha.Name = "vscRotorFillEndColorAlpha"
		Me.vscRotorFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
		Me.vscRotorFillEndColorAlpha.TabIndex = 6
		Me.vscRotorFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
		Me.vscRotorFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscRotorFillStartColorAlpha.Location = New System.Drawing.Point(169, 68)
		Me.vscRotorFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
		Me.vscRotorFillStartColorAlpha.Name = "vscRotorFillStartColorAlpha"
		Me.vscRotorFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
		Me.vscRotorFillStartColorAlpha.TabIndex = 4
		Me.vscRotorFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.cmbRotorGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbRotorGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
		Me.cmbRotorGradientMode.Location = New System.Drawing.Point(69, 119)
		Me.cmbRotorGradientMode.Name = "cmbRotorGradientMode"
		Me.cmbRotorGradientMode.Size = New System.Drawing.Size(81, 22)
		Me.cmbRotorGradientMode.TabIndex = 7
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
		Me.cmdRotorFillEndColor.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRotorFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRotorFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRotorFillEndColor.Location = New System.Drawing.Point(87, 93)
		Me.cmdRotorFillEndColor.Name = "cmdRotorFillEndColor"
		Me.cmdRotorFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRotorFillEndColor.Size = New System.Drawing.Size(26, 22)
		Me.cmdRotorFillEndColor.TabIndex = 5
		Me.cmdRotorFillEndColor.UseVisualStyleBackColor = False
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
		Me.cmdRotorFillStartColor.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRotorFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRotorFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRotorFillStartColor.Location = New System.Drawing.Point(87, 66)
		Me.cmdRotorFillStartColor.Name = "cmdRotorFillStartColor"
		Me.cmdRotorFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRotorFillStartColor.Size = New System.Drawing.Size(26, 22)
		Me.cmdRotorFillStartColor.TabIndex = 3
		Me.cmdRotorFillStartColor.UseVisualStyleBackColor = False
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
		Me.vscRotorWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscRotorWidth.Location = New System.Drawing.Point(55, 40)
		Me.vscRotorWidth.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.vscRotorWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.vscRotorWidth.Name = "vscRotorWidth"
		Me.vscRotorWidth.Size = New System.Drawing.Size(44, 20)
		Me.vscRotorWidth.TabIndex = 1
		Me.vscRotorWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.vscRotorWidth.Value = New Decimal(New Integer() {7, 0, 0, 0})
		Me.chkRotorVisible.Location = New System.Drawing.Point(18, 18)
		Me.chkRotorVisible.Name = "chkRotorVisible"
		Me.chkRotorVisible.Size = New System.Drawing.Size(94, 22)
		Me.chkRotorVisible.TabIndex = 0
		Me.chkRotorVisible.Text = "Visible"
		Me.tabMark.Controls.Add(Me.tabMarkProperty)
		Me.tabMark.Location = New System.Drawing.Point(4, 21)
		Me.tabMark.Name = "tabMark"
		Me.tabMark.Padding = New System.Windows.Forms.Padding(3)
		Me.tabMark.Size = New System.Drawing.Size(410, 285)
		Me.tabMark.TabIndex = 7
		Me.tabMark.Text = "Mark"
		Me.tabMark.UseVisualStyleBackColor = True
		Me.tabMarkProperty.Controls.Add(Me.tabMarkGeneral)
		Me.tabMarkProperty.Controls.Add(Me.tabMarkApearance)
		Me.tabMarkProperty.Location = New System.Drawing.Point(15, 13)
		Me.tabMarkProperty.Name = "tabMarkProperty"
		Me.tabMarkProperty.SelectedIndex = 0
		Me.tabMarkProperty.Size = New System.Drawing.Size(380, 257)
		Me.tabMarkProperty.TabIndex = 1
		Me.tabMarkGeneral.Controls.Add(Me.cmbMarkShape)
		Me.tabMarkGeneral.Controls.Add(Me.vscMarkLength)
		Me.tabMarkGeneral.Controls.Add(Me.Label12)
		Me.tabMarkGeneral.Controls.Add(Me.vscMarkWidth)
		Me.tabMarkGeneral.Controls.Add(Me.Label14)
		Me.tabMarkGeneral.Controls.Add(Me.Label58)
		Me.tabMarkGeneral.Controls.Add(Me.vscMarkRadius)
		Me.tabMarkGeneral.Controls.Add(Me.Label15)
		Me.tabMarkGeneral.Location = New System.Drawing.Point(4, 23)
		Me.tabMarkGeneral.Name = "tabMarkGeneral"
		Me.tabMarkGeneral.Padding = New System.Windows.Forms.Padding(3)
		Me.tabMarkGeneral.Size = New System.Drawing.Size(372, 230)
		Me.tabMarkGeneral.TabIndex = 0
		Me.tabMarkGeneral.Text = "General"
		Me.tabMarkGeneral.UseVisualStyleBackColor = True
		Me.cmbMarkShape.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMarkShape.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMarkShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMarkShape.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMarkShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Diamond", "3-Ellipse", "4-Triangle1", "5-Triangle2", "6-Trapezoid1", "7-Trapezoid2", "8-Wedge1", "9-Wedge2", "10-Star"})
		Me.cmbMarkShape.Location = New System.Drawing.Point(58, 14)
		Me.cmbMarkShape.Name = "cmbMarkShape"
		Me.cmbMarkShape.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMarkShape.Size = New System.Drawing.Size(91, 22)
		Me.cmbMarkShape.TabIndex = 0
		Me.vscMarkLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscMarkLength.Location = New System.Drawing.Point(58, 94)
		Me.vscMarkLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.vscMarkLength.Name = "vscMarkLength"
		Me.vscMarkLength.Size = New System.Drawing.Size(44, 20)
		Me.vscMarkLength.TabIndex = 3
		Me.vscMarkLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.vscMarkLength.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Label12.AutoSize = True
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(12, 70)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(37, 14)
		Me.Label12.TabIndex = 92
		Me.Label12.Text = "Width:"
		Me.vscMarkWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscMarkWidth.Location = New System.Drawing.Point(58, 68)
		Me.vscMarkWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.vscMarkWidth.Name = "vscMarkWidth"
		Me.vscMarkWidth.Size = New System.Drawing.Size(44, 20)
		Me.vscMarkWidth.TabIndex = 2
		Me.vscMarkWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.vscMarkWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Label14.AutoSize = True
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(12, 96)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(43, 14)
		Me.Label14.TabIndex = 62
		Me.Label14.Text = "Length:"
		Me.Label58.AutoSize = True
		Me.Label58.BackColor = System.Drawing.SystemColors.Control
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label58.Location = New System.Drawing.Point(12, 18)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(41, 14)
		Me.Label58.TabIndex = 58
		Me.Label58.Text = "Shape:"
		Me.vscMarkRadius.DecimalPlaces = 2
		Me.vscMarkRadius.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vscMarkRadius.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.vscMarkRadius.Location = New System.Drawing.Point(58, 42)
		Me.vscMarkRadius.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.vscMarkRadius.Name = "vscMarkRadius"
		Me.vscMarkRadius.Size = New System.Drawing.Size(44, 20)
		Me.vscMarkRadius.TabIndex = 1
		Me.vscMarkRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.vscMarkRadius.Value = New Decimal(New Integer() {1, 0, 0, 131072})
		Me.Label15.AutoSize = True
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(12, 44)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(43, 14)
		Me.Label15.TabIndex = 60
		Me.Label15.Text = "Radius:"
		Me.tabMarkApearance.Controls.Add(Me.chkMarkGradientRotated)
		Me.tabMarkApearance.Controls.Add(Me.chkMarkPictureTransparent)
		Me.tabMarkApearance.Controls.Add(Me.cmdMarkPictureTransColor)
		Me.tabMarkApearance.Controls.Add(Me.Label70)
		Me.tabMarkApearance.Controls.Add(Me.cmdMarkPicture)
		Me.tabMarkApearance.Controls.Add(Me.Label120)
		Me.tabMarkApearance.Controls.Add(Me.vscMarkFillEndColorAlpha)
		Me.tabMarkApearance.Controls.Add(Me.Label119)
		Me.tabMarkApearance.Controls.Add(Me.vscMarkFillStartColorAlpha)
		Me.tabMarkApearance.Controls.Add(Me.Label16)
		Me.tabMarkApearance.Controls.Add(Me.vscMarkShadowWidth)
		Me.tabMarkApearance.Controls.Add(Me.cmbMarkGradientMode)
		Me.tabMarkApearance.Controls.Add(Me.Label82)
		Me.tabMarkApearance.Controls.Add(Me.cmdMarkFillEndColor)
	End Sub
#End Region
End Class
