Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        cmdLegendRemove.Text = "Remove"
        tabCaption.Controls.Add(tabCaptionPage)
        tabCaption.Controls.Add(lstCaptionCollection)
        tabCaption.Controls.Add(cmdCaptionRemove)
        tabCaption.Controls.Add(cmdCaptionAdd)
        Me.tabCaption.Location = New System.Drawing.Point(4, 21)
        Me.tabCaption.Name = "tabCaption"
        Me.tabCaption.Size = New System.Drawing.Size(410, 285)
        Me.tabCaption.TabIndex = 4
        Me.tabCaption.Text = "Caption"

        Me.tabCaptionPage.Controls.Add(pagCaptionGeneral)
        Me.tabCaptionPage.Controls.Add(pagCaptionAppearance)
        Me.tabCaptionPage.Location = New System.Drawing.Point(144, 6)
        Me.tabCaptionPage.Name = "tabCaptionPage"
        Me.tabCaptionPage.SelectedIndex = 0
        Me.tabCaptionPage.Size = New System.Drawing.Size(264, 270)
        Me.tabCaptionPage.TabIndex = 19
        Me.pagCaptionGeneral.Controls.Add(cmbCaptionAlignMode)
        Me.pagCaptionGeneral.Controls.Add(Label29)
        Me.pagCaptionGeneral.Controls.Add(Label32)
        Me.pagCaptionGeneral.Controls.Add(vscCaptionAngle)
        Me.pagCaptionGeneral.Controls.Add(Label30)
        Me.pagCaptionGeneral.Controls.Add(Label31)
        Me.pagCaptionGeneral.Controls.Add(vscCaptionHeight)
        Me.pagCaptionGeneral.Controls.Add(vscCaptionWidth)
        Me.pagCaptionGeneral.Controls.Add(vscCaptionY)
        Me.pagCaptionGeneral.Controls.Add(grpCaptionFont)
        Me.pagCaptionGeneral.Controls.Add(Label33)
        Me.pagCaptionGeneral.Controls.Add(Label122)
        Me.pagCaptionGeneral.Controls.Add(Label127)
        Me.pagCaptionGeneral.Controls.Add(cmdCaptionFont)
        Me.pagCaptionGeneral.Controls.Add(txtCaptionText)
        Me.pagCaptionGeneral.Controls.Add(vscCaptionX)
        Me.pagCaptionGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagCaptionGeneral.Name = "pagCaptionGeneral"
        Me.pagCaptionGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagCaptionGeneral.Size = New System.Drawing.Size(256, 243)
        Me.pagCaptionGeneral.TabIndex = 0
        Me.pagCaptionGeneral.Text = "General"
        Me.pagCaptionGeneral.UseVisualStyleBackColor = True
        Me.cmbCaptionAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionAlignMode.Items.AddRange(New Object() {"0-TopLeft", "1-TopCenter", "2-TopRight", "3-MiddleLeft", "4-MiddleCenter", "5-MiddleRight", "6-BottomLeft", "7-BottomCenter", "8-BottomRight"})
        Me.cmbCaptionAlignMode.Location = New System.Drawing.Point(137, 86)
        Me.cmbCaptionAlignMode.Name = "cmbCaptionAlignMode"
        Me.cmbCaptionAlignMode.Size = New System.Drawing.Size(89, 22)
        Me.cmbCaptionAlignMode.TabIndex = 6
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(97, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(34, 14)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "Align:"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(7, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 14)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Angle:"
        Me.vscCaptionAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionAngle.Location = New System.Drawing.Point(45, 86)
        Me.vscCaptionAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscCaptionAngle.Name = "vscCaptionAngle"
        Me.vscCaptionAngle.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionAngle.TabIndex = 5
        Me.vscCaptionAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(97, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 14)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "Height:"
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(7, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 14)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Width:"
        Me.vscCaptionHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionHeight.Location = New System.Drawing.Point(137, 62)
        Me.vscCaptionHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionHeight.Name = "vscCaptionHeight"
        Me.vscCaptionHeight.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionHeight.TabIndex = 4
        Me.vscCaptionHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscCaptionWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionWidth.Location = New System.Drawing.Point(45, 62)
        Me.vscCaptionWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionWidth.Name = "vscCaptionWidth"
        Me.vscCaptionWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionWidth.TabIndex = 3
        Me.vscCaptionWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscCaptionY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionY.Location = New System.Drawing.Point(137, 38)
        Me.vscCaptionY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionY.Name = "vscCaptionY"
        Me.vscCaptionY.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionY.TabIndex = 2
        Me.vscCaptionY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpCaptionFont.Controls.Add(lblCaptionFontExample)
        Me.grpCaptionFont.Location = New System.Drawing.Point(10, 145)
        Me.grpCaptionFont.Name = "grpCaptionFont"
        Me.grpCaptionFont.Size = New System.Drawing.Size(171, 87)
        Me.grpCaptionFont.TabIndex = 22
        Me.grpCaptionFont.TabStop = False
        Me.grpCaptionFont.Text = "Font Example"
        Me.lblCaptionFontExample.AutoSize = True
        Me.lblCaptionFontExample.Location = New System.Drawing.Point(7, 20)
        Me.lblCaptionFontExample.Name = "lblCaptionFontExample"
        Me.lblCaptionFontExample.Size = New System.Drawing.Size(0, 14)
        Me.lblCaptionFontExample.TabIndex = 9
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(97, 40)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(18, 14)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "Y:"
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(7, 40)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(17, 14)
        Me.Label122.TabIndex = 20
        Me.Label122.Text = "X:"
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(7, 16)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(31, 14)
        Me.Label127.TabIndex = 19
        Me.Label127.Text = "Text:"
        Me.cmdCaptionFont.Location = New System.Drawing.Point(10, 120)
        Me.cmdCaptionFont.Name = "cmdCaptionFont"
        Me.cmdCaptionFont.Size = New System.Drawing.Size(58, 23)
        Me.cmdCaptionFont.TabIndex = 7
        Me.cmdCaptionFont.Text = "Font..."
        Me.txtCaptionText.Location = New System.Drawing.Point(45, 14)
        Me.txtCaptionText.Name = "txtCaptionText"
        Me.txtCaptionText.Size = New System.Drawing.Size(136, 20)
        Me.txtCaptionText.TabIndex = 1
        Me.vscCaptionX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionX.Location = New System.Drawing.Point(45, 38)
        Me.vscCaptionX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionX.Name = "vscCaptionX"
        Me.vscCaptionX.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionX.TabIndex = 1
        Me.vscCaptionX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.pagCaptionAppearance.Controls.Add(Label128)
        Me.pagCaptionAppearance.Controls.Add(vscCaptionColorAlpha)
        Me.pagCaptionAppearance.Controls.Add(GroupBox9)
        Me.pagCaptionAppearance.Controls.Add(Label135)
        Me.pagCaptionAppearance.Controls.Add(vscCaptionShadowWidth)
        Me.pagCaptionAppearance.Controls.Add(GroupBox10)
        Me.pagCaptionAppearance.Controls.Add(cmbCaptionStyle)
        Me.pagCaptionAppearance.Controls.Add(Label139)
        Me.pagCaptionAppearance.Controls.Add(cmdCaptionColor)
        Me.pagCaptionAppearance.Controls.Add(Label140)
        Me.pagCaptionAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagCaptionAppearance.Name = "pagCaptionAppearance"
        Me.pagCaptionAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagCaptionAppearance.Size = New System.Drawing.Size(256, 243)
        Me.pagCaptionAppearance.TabIndex = 1
        Me.pagCaptionAppearance.Text = "Appearance"
        Me.pagCaptionAppearance.UseVisualStyleBackColor = True
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.SystemColors.Control
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(85, 11)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(38, 14)
        Me.Label128.TabIndex = 161
        Me.Label128.Text = "Alpha:"
        Me.vscCaptionColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionColorAlpha.Location = New System.Drawing.Point(126, 8)
        Me.vscCaptionColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionColorAlpha.Name = "vscCaptionColorAlpha"
        Me.vscCaptionColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionColorAlpha.TabIndex = 1
        Me.vscCaptionColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox9.Controls.Add(Label129)
        Me.GroupBox9.Controls.Add(vscCaptionBackFillEndColorAlpha)
        Me.GroupBox9.Controls.Add(Label130)
        Me.GroupBox9.Controls.Add(vscCaptionBackFillStartColorAlpha)
        Me.GroupBox9.Controls.Add(Label131)
        Me.GroupBox9.Controls.Add(vscCaptionBackShadowWidth)
        Me.GroupBox9.Controls.Add(cmbCaptionBackGradientMode)
        Me.GroupBox9.Controls.Add(Label132)
        Me.GroupBox9.Controls.Add(cmdCaptionBackFillEndColor)
        Me.GroupBox9.Controls.Add(Label133)
        Me.GroupBox9.Controls.Add(cmdCaptionBackFillStartColor)
        Me.GroupBox9.Controls.Add(Label134)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(210, 112)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Back:"
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.SystemColors.Control
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(120, 39)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(38, 14)
        Me.Label129.TabIndex = 159
        Me.Label129.Text = "Alpha:"
        Me.vscCaptionBackFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackFillEndColorAlpha.Location = New System.Drawing.Point(158, 37)
        Me.vscCaptionBackFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBackFillEndColorAlpha.Name = "vscCaptionBackFillEndColorAlpha"
        Me.vscCaptionBackFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackFillEndColorAlpha.TabIndex = 3
        Me.vscCaptionBackFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.SystemColors.Control
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(120, 16)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label130.Size = New System.Drawing.Size(38, 14)
        Me.Label130.TabIndex = 157
        Me.Label130.Text = "Alpha:"
        Me.vscCaptionBackFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackFillStartColorAlpha.Location = New System.Drawing.Point(158, 14)
        Me.vscCaptionBackFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBackFillStartColorAlpha.Name = "vscCaptionBackFillStartColorAlpha"
        Me.vscCaptionBackFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackFillStartColorAlpha.TabIndex = 1
        Me.vscCaptionBackFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.SystemColors.Control
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(7, 86)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(78, 14)
        Me.Label131.TabIndex = 155
        Me.Label131.Text = "ShadowWidth:"

        Me.vscCaptionBackShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackShadowWidth.Location = New System.Drawing.Point(85, 84)
        Me.vscCaptionBackShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionBackShadowWidth.Name = "vscCaptionBackShadowWidth"
        Me.vscCaptionBackShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackShadowWidth.TabIndex = 5
        Me.vscCaptionBackShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmbCaptionBackGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionBackGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbCaptionBackGradientMode.Location = New System.Drawing.Point(85, 61)
        Me.cmbCaptionBackGradientMode.Name = "cmbCaptionBackGradientMode"
        Me.cmbCaptionBackGradientMode.Size = New System.Drawing.Size(76, 22)
        Me.cmbCaptionBackGradientMode.TabIndex = 4
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.SystemColors.Control
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Location = New System.Drawing.Point(6, 65)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(51, 14)
        Me.Label132.TabIndex = 153
        Me.Label132.Text = "Gradient:"
        Me.cmdCaptionBackFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBackFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBackFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBackFillEndColor.Location = New System.Drawing.Point(85, 38)
        Me.cmdCaptionBackFillEndColor.Name = "cmdCaptionBackFillEndColor"
        Me.cmdCaptionBackFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBackFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBackFillEndColor.TabIndex = 2
        Me.cmdCaptionBackFillEndColor.UseVisualStyleBackColor = False
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.SystemColors.Control
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.Location = New System.Drawing.Point(7, 43)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(65, 14)
        Me.Label133.TabIndex = 151
        Me.Label133.Text = "FillEndColor:"
        Me.cmdCaptionBackFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBackFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBackFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBackFillStartColor.Location = New System.Drawing.Point(85, 14)
        Me.cmdCaptionBackFillStartColor.Name = "cmdCaptionBackFillStartColor"
        Me.cmdCaptionBackFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBackFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBackFillStartColor.TabIndex = 0
        Me.cmdCaptionBackFillStartColor.UseVisualStyleBackColor = False
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.SystemColors.Control
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(6, 18)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(70, 14)
        Me.Label134.TabIndex = 149
        Me.Label134.Text = "FillStartColor:"
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.SystemColors.Control
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label135.Location = New System.Drawing.Point(124, 35)
        Me.Label135.Name = "Label135"
        Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label135.Size = New System.Drawing.Size(78, 14)
        Me.Label135.TabIndex = 143
        Me.Label135.Text = "ShadowWidth:"

        Me.vscCaptionShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionShadowWidth.Location = New System.Drawing.Point(203, 33)
        Me.vscCaptionShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionShadowWidth.Name = "vscCaptionShadowWidth"
        Me.vscCaptionShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionShadowWidth.TabIndex = 3
        Me.vscCaptionShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox10.Controls.Add(Label136)
        Me.GroupBox10.Controls.Add(vscCaptionBorderColorAlpha)
        Me.GroupBox10.Controls.Add(cmdCaptionBorderColor)
        Me.GroupBox10.Controls.Add(Label137)
        Me.GroupBox10.Controls.Add(Label138)
        Me.GroupBox10.Controls.Add(vscCaptionBorderWidth)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 172)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(174, 66)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Border:"
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.SystemColors.Control
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(82, 15)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(38, 14)
        Me.Label136.TabIndex = 159
        Me.Label136.Text = "Alpha:"
        Me.vscCaptionBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBorderColorAlpha.Location = New System.Drawing.Point(123, 13)
        Me.vscCaptionBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBorderColorAlpha.Name = "vscCaptionBorderColorAlpha"
        Me.vscCaptionBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBorderColorAlpha.TabIndex = 1
        Me.vscCaptionBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmdCaptionBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBorderColor.Location = New System.Drawing.Point(44, 13)
        Me.cmdCaptionBorderColor.Name = "cmdCaptionBorderColor"
        Me.cmdCaptionBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBorderColor.TabIndex = 0
        Me.cmdCaptionBorderColor.UseVisualStyleBackColor = False
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.SystemColors.Control
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Location = New System.Drawing.Point(6, 17)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(35, 14)
        Me.Label137.TabIndex = 132
        Me.Label137.Text = "Color:"
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.SystemColors.Control
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label138.Location = New System.Drawing.Point(7, 39)
        Me.Label138.Name = "Label138"
        Me.Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label138.Size = New System.Drawing.Size(37, 14)
        Me.Label138.TabIndex = 130
        Me.Label138.Text = "Width:"
        Me.vscCaptionBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBorderWidth.Location = New System.Drawing.Point(44, 37)
        Me.vscCaptionBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionBorderWidth.Name = "vscCaptionBorderWidth"
        Me.vscCaptionBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBorderWidth.TabIndex = 2
        Me.vscCaptionBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscCaptionBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbCaptionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised-1", "2-Raised-2", "3-Raised-3", "4-Lowed-1", "5-Lowed-2", "6-Lowed-3"})
        Me.cmbCaptionStyle.Location = New System.Drawing.Point(48, 32)
        Me.cmbCaptionStyle.Name = "cmbCaptionStyle"
        Me.cmbCaptionStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbCaptionStyle.TabIndex = 2
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.SystemColors.Control
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label139.Location = New System.Drawing.Point(10, 36)
        Me.Label139.Name = "Label139"
        Me.Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label139.Size = New System.Drawing.Size(34, 14)
        Me.Label139.TabIndex = 43
        Me.Label139.Text = "Style:"
        Me.cmdCaptionColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionColor.Location = New System.Drawing.Point(48, 8)
        Me.cmdCaptionColor.Name = "cmdCaptionColor"
        Me.cmdCaptionColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionColor.TabIndex = 0
        Me.cmdCaptionColor.UseVisualStyleBackColor = False
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(9, 11)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(35, 14)
        Me.Label140.TabIndex = 42
        Me.Label140.Text = "Color:"
        Me.lstCaptionCollection.ItemHeight = 14
        Me.lstCaptionCollection.Location = New System.Drawing.Point(3, 6)
        Me.lstCaptionCollection.Name = "lstCaptionCollection"
        Me.lstCaptionCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstCaptionCollection.TabIndex = 16
        Me.cmdCaptionRemove.Location = New System.Drawing.Point(73, 254)
        Me.cmdCaptionRemove.Name = "cmdCaptionRemove"
        Me.cmdCaptionRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionRemove.TabIndex = 18
        Me.cmdCaptionRemove.Text = "Remove"
        Me.cmdCaptionAdd.Location = New System.Drawing.Point(3, 254)
        Me.cmdCaptionAdd.Name = "cmdCaptionAdd"
        Me.cmdCaptionAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionAdd.TabIndex = 17
        Me.cmdCaptionAdd.Text = "Add"
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(372, 327)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(58, 22)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Cancel"
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(309, 327)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(58, 22)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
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
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.grpGrid.ResumeLayout(False)
        Me.grpGrid.PerformLayout()
        Me.grpArea.ResumeLayout(False)
        Me.grpArea.PerformLayout()
        CType(Me.vscAreaHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAreaWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAreaTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAreaLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabYAxis.ResumeLayout(False)
        Me.tabYAxis.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.vscYLabelOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscYMinorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscYMajorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscYMinorTicLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscYMajorTicLen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBar.ResumeLayout(False)
        Me.tabBarPage.ResumeLayout(False)
        Me.pagBarGenral.ResumeLayout(False)
        Me.pagBarGenral.PerformLayout()
        Me.grpVarDigital.ResumeLayout(False)
        Me.grpVarDigital.PerformLayout()
        CType(Me.vscBarDigitalOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarDigitalY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarDigitalX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagBarAppearance.ResumeLayout(False)
        Me.pagBarAppearance.PerformLayout()
        CType(Me.vscBarFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.vscBarBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBarBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBand.ResumeLayout(False)
        Me.tabBand.PerformLayout()
        Me.tabLegend.ResumeLayout(False)
        Me.tabLegendPage.ResumeLayout(False)
        Me.pagLegendGeneral.ResumeLayout(False)
        Me.pagLegendGeneral.PerformLayout()
        Me.grpLegendText.ResumeLayout(False)
        Me.grpLegendText.PerformLayout()
        CType(Me.vscLegendTextYOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendTextXOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagLegendAppearance.ResumeLayout(False)
        Me.pagLegendAppearance.PerformLayout()
        CType(Me.vscLegendFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.vscLegendBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscLegendBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.vscCaptionBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
