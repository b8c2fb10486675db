Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "InitializeComponentPart2"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.vscOriginY.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscOriginY.Name = "vscOriginY"
        Me.vscOriginY.Size = New System.Drawing.Size(44, 20)
        Me.vscOriginY.TabIndex = 1
        Me.vscOriginY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOriginY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(35, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(45, 14)
        Me.Label13.TabIndex = 82
        Me.Label13.Text = "OriginX:"
        Me.vscOriginX.DecimalPlaces = 2
        Me.vscOriginX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOriginX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscOriginX.Location = New System.Drawing.Point(101, 33)
        Me.vscOriginX.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscOriginX.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscOriginX.Name = "vscOriginX"
        Me.vscOriginX.Size = New System.Drawing.Size(44, 20)
        Me.vscOriginX.TabIndex = 0
        Me.vscOriginX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOriginX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscSpanAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSpanAngle.Location = New System.Drawing.Point(101, 105)
        Me.vscSpanAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscSpanAngle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscSpanAngle.Name = "vscSpanAngle"
        Me.vscSpanAngle.Size = New System.Drawing.Size(44, 20)
        Me.vscSpanAngle.TabIndex = 3
        Me.vscSpanAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscSpanAngle.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(35, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(63, 14)
        Me.Label11.TabIndex = 80
        Me.Label11.Text = "SpanAngle:"
        Me.vscStartAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscStartAngle.Location = New System.Drawing.Point(101, 81)
        Me.vscStartAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscStartAngle.Name = "vscStartAngle"
        Me.vscStartAngle.Size = New System.Drawing.Size(44, 20)
        Me.vscStartAngle.TabIndex = 2
        Me.vscStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(35, 83)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(61, 14)
        Me.Label46.TabIndex = 78
        Me.Label46.Text = "StartAngle:"
        Me.txtValue.Location = New System.Drawing.Point(239, 57)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(81, 20)
        Me.txtValue.TabIndex = 5
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(161, 60)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(40, 14)
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "Valuie:"
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.Items.AddRange(New Object() {"0-Forward", "1-Backward"})
        Me.cmbDirection.Location = New System.Drawing.Point(239, 31)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.Size = New System.Drawing.Size(81, 22)
        Me.cmbDirection.TabIndex = 4
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(161, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(52, 14)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Direction:"
        Me.tabSelection.Controls.Add(Me.tabSelectionPage)
        Me.tabSelection.Controls.Add(Me.lstSelectionCollection)
        Me.tabSelection.Controls.Add(Me.cmdSelectionRemove)
        Me.tabSelection.Controls.Add(Me.cmdSelectionAdd)
        Me.tabSelection.Location = New System.Drawing.Point(4, 21)
        Me.tabSelection.Name = "tabSelection"
        Me.tabSelection.Size = New System.Drawing.Size(410, 285)
        Me.tabSelection.TabIndex = 5
        Me.tabSelection.Text = "Selection"
        Me.tabSelection.UseVisualStyleBackColor = True
        Me.tabSelectionPage.Controls.Add(Me.pagSelectionGeneral)
        Me.tabSelectionPage.Controls.Add(Me.pagSelectionAppearance)
        Me.tabSelectionPage.Controls.Add(Me.pagSelectionCaption)
        Me.tabSelectionPage.Location = New System.Drawing.Point(148, 6)
        Me.tabSelectionPage.Name = "tabSelectionPage"
        Me.tabSelectionPage.SelectedIndex = 0
        Me.tabSelectionPage.Size = New System.Drawing.Size(261, 270)
        Me.tabSelectionPage.TabIndex = 158
        Me.pagSelectionGeneral.Controls.Add(Me.txtSelectionWaveFile)
        Me.pagSelectionGeneral.Controls.Add(Me.Label64)
        Me.pagSelectionGeneral.Controls.Add(Me.vscSelectionLength)
        Me.pagSelectionGeneral.Controls.Add(Me.GroupBox1)
        Me.pagSelectionGeneral.Controls.Add(Me.Label23)
        Me.pagSelectionGeneral.Controls.Add(Me.cmbSelectionShape)
        Me.pagSelectionGeneral.Controls.Add(Me.Label25)
        Me.pagSelectionGeneral.Controls.Add(Me.Label21)
        Me.pagSelectionGeneral.Controls.Add(Me.vscSelectionWidth)
        Me.pagSelectionGeneral.Controls.Add(Me.Label20)
        Me.pagSelectionGeneral.Controls.Add(Me.vscSelectionRadius)
        Me.pagSelectionGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagSelectionGeneral.Name = "pagSelectionGeneral"
        Me.pagSelectionGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagSelectionGeneral.Size = New System.Drawing.Size(253, 243)
        Me.pagSelectionGeneral.TabIndex = 0
        Me.pagSelectionGeneral.Text = "General"
        Me.pagSelectionGeneral.UseVisualStyleBackColor = True
        Me.txtSelectionWaveFile.Location = New System.Drawing.Point(63, 127)
        Me.txtSelectionWaveFile.Name = "txtSelectionWaveFile"
        Me.txtSelectionWaveFile.Size = New System.Drawing.Size(165, 20)
        Me.txtSelectionWaveFile.TabIndex = 5
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(9, 130)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(54, 14)
        Me.Label64.TabIndex = 153
        Me.Label64.Text = "WaveFile:"
        Me.vscSelectionLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionLength.Location = New System.Drawing.Point(55, 42)
        Me.vscSelectionLength.Name = "vscSelectionLength"
        Me.vscSelectionLength.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionLength.TabIndex = 1
        Me.vscSelectionLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox1.Controls.Add(Me.chkHighLight)
        Me.GroupBox1.Controls.Add(Me.cmdHighLightColor)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.cmdHighLightFont)
        Me.GroupBox1.Location = New System.Drawing.Point(142, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(86, 99)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "HighLight:"
        Me.chkHighLight.Location = New System.Drawing.Point(10, 73)
        Me.chkHighLight.Name = "chkHighLight"
        Me.chkHighLight.Size = New System.Drawing.Size(74, 20)
        Me.chkHighLight.TabIndex = 2
        Me.chkHighLight.Text = "HighLight"
        Me.cmdHighLightColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHighLightColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHighLightColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHighLightColor.Location = New System.Drawing.Point(50, 16)
        Me.cmdHighLightColor.Name = "cmdHighLightColor"
        Me.cmdHighLightColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHighLightColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHighLightColor.TabIndex = 0
        Me.cmdHighLightColor.UseVisualStyleBackColor = False
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(7, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(35, 14)
        Me.Label35.TabIndex = 159
        Me.Label35.Text = "Color:"
        Me.cmdHighLightFont.Location = New System.Drawing.Point(10, 44)
        Me.cmdHighLightFont.Name = "cmdHighLightFont"
        Me.cmdHighLightFont.Size = New System.Drawing.Size(66, 23)
        Me.cmdHighLightFont.TabIndex = 1
        Me.cmdHighLightFont.Text = "Font..."
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(9, 44)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(43, 14)
        Me.Label23.TabIndex = 145
        Me.Label23.Text = "Length:"
        Me.cmbSelectionShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectionShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Diamond", "3-Ellipse", "4-Triangle1", "5-Triangle2", "6-Trapezoid1", "7-Trapezoid2", "8-Wedge1", "9-Wedge2", "10-Star", "11-Annular"})
        Me.cmbSelectionShape.Location = New System.Drawing.Point(55, 16)
        Me.cmbSelectionShape.Name = "cmbSelectionShape"
        Me.cmbSelectionShape.Size = New System.Drawing.Size(79, 22)
        Me.cmbSelectionShape.TabIndex = 0
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(9, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(37, 14)
        Me.Label25.TabIndex = 147
        Me.Label25.Text = "Width:"
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(9, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(41, 14)
        Me.Label21.TabIndex = 151
        Me.Label21.Text = "Shape:"
        Me.vscSelectionWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionWidth.Location = New System.Drawing.Point(55, 66)
        Me.vscSelectionWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscSelectionWidth.Name = "vscSelectionWidth"
        Me.vscSelectionWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionWidth.TabIndex = 2
        Me.vscSelectionWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscSelectionWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(9, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(43, 14)
        Me.Label20.TabIndex = 149
        Me.Label20.Text = "Radius:"
        Me.vscSelectionRadius.DecimalPlaces = 2
        Me.vscSelectionRadius.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionRadius.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscSelectionRadius.Location = New System.Drawing.Point(55, 90)
        Me.vscSelectionRadius.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscSelectionRadius.Name = "vscSelectionRadius"
        Me.vscSelectionRadius.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionRadius.TabIndex = 3
        Me.vscSelectionRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscSelectionRadius.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.pagSelectionAppearance.Controls.Add(Me.chkSelectionRotated)
        Me.pagSelectionAppearance.Controls.Add(Me.chkSelectionPictureTransparent)
        Me.pagSelectionAppearance.Controls.Add(Me.cmdSelectionPictureTransColor)
        Me.pagSelectionAppearance.Controls.Add(Me.Label17)
        Me.pagSelectionAppearance.Controls.Add(Me.cmdSelectionPicture)
        Me.pagSelectionAppearance.Controls.Add(Me.Label19)
        Me.pagSelectionAppearance.Controls.Add(Me.vscSelectionFillEndColorAlpha)
        Me.pagSelectionAppearance.Controls.Add(Me.Label27)
        Me.pagSelectionAppearance.Controls.Add(Me.vscSelectionFillStartColorAlpha)
        Me.pagSelectionAppearance.Controls.Add(Me.Label37)
        Me.pagSelectionAppearance.Controls.Add(Me.vscSelectionShadowWidth)
        Me.pagSelectionAppearance.Controls.Add(Me.cmbSelectionGradientMode)
        Me.pagSelectionAppearance.Controls.Add(Me.Label38)
        Me.pagSelectionAppearance.Controls.Add(Me.cmdSelectionFillEndColor)
        Me.pagSelectionAppearance.Controls.Add(Me.Label39)
        Me.pagSelectionAppearance.Controls.Add(Me.cmdSelectionFillStartColor)
        Me.pagSelectionAppearance.Controls.Add(Me.Label40)
        Me.pagSelectionAppearance.Controls.Add(Me.GroupBox4)
        Me.pagSelectionAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagSelectionAppearance.Name = "pagSelectionAppearance"
        Me.pagSelectionAppearance.Size = New System.Drawing.Size(253, 243)
        Me.pagSelectionAppearance.TabIndex = 2
        Me.pagSelectionAppearance.Text = "Appearance"
        Me.pagSelectionAppearance.UseVisualStyleBackColor = True
        Me.chkSelectionRotated.AutoSize = True
        Me.chkSelectionRotated.Location = New System.Drawing.Point(167, 72)
        Me.chkSelectionRotated.Name = "chkSelectionRotated"
        Me.chkSelectionRotated.Size = New System.Drawing.Size(63, 18)
        Me.chkSelectionRotated.TabIndex = 186
        Me.chkSelectionRotated.Text = "Rotated"
        Me.chkSelectionRotated.UseVisualStyleBackColor = True
        Me.chkSelectionPictureTransparent.AutoSize = True
        Me.chkSelectionPictureTransparent.Location = New System.Drawing.Point(100, 103)
        Me.chkSelectionPictureTransparent.Name = "chkSelectionPictureTransparent"
        Me.chkSelectionPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkSelectionPictureTransparent.TabIndex = 188
        Me.chkSelectionPictureTransparent.Text = "Transparent"
        Me.chkSelectionPictureTransparent.UseVisualStyleBackColor = True
        Me.cmdSelectionPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelectionPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelectionPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectionPictureTransColor.Location = New System.Drawing.Point(218, 101)
        Me.cmdSelectionPictureTransColor.Name = "cmdSelectionPictureTransColor"
        Me.cmdSelectionPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelectionPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdSelectionPictureTransColor.TabIndex = 189
        Me.cmdSelectionPictureTransColor.UseVisualStyleBackColor = False
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(184, 105)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(35, 14)
        Me.Label17.TabIndex = 197
        Me.Label17.Text = "Color:"
        Me.cmdSelectionPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelectionPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelectionPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectionPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectionPicture.Location = New System.Drawing.Point(12, 98)
        Me.cmdSelectionPicture.Name = "cmdSelectionPicture"
        Me.cmdSelectionPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelectionPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdSelectionPicture.TabIndex = 187
        Me.cmdSelectionPicture.Text = "Picture"
        Me.cmdSelectionPicture.UseVisualStyleBackColor = False
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(114, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(38, 14)
        Me.Label19.TabIndex = 196
        Me.Label19.Text = "Alpha:"
        Me.vscSelectionFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionFillEndColorAlpha.Location = New System.Drawing.Point(154, 45)
        Me.vscSelectionFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscSelectionFillEndColorAlpha.Name = "vscSelectionFillEndColorAlpha"
        Me.vscSelectionFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionFillEndColorAlpha.TabIndex = 184
        Me.vscSelectionFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(114, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(38, 14)
        Me.Label27.TabIndex = 195
        Me.Label27.Text = "Alpha:"
        Me.vscSelectionFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionFillStartColorAlpha.Location = New System.Drawing.Point(154, 18)
        Me.vscSelectionFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscSelectionFillStartColorAlpha.Name = "vscSelectionFillStartColorAlpha"
        Me.vscSelectionFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionFillStartColorAlpha.TabIndex = 182
        Me.vscSelectionFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(12, 208)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(78, 14)
        Me.Label37.TabIndex = 194
        Me.Label37.Text = "ShadowWidth:"
        Me.vscSelectionShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionShadowWidth.Location = New System.Drawing.Point(91, 206)
        Me.vscSelectionShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscSelectionShadowWidth.Name = "vscSelectionShadowWidth"
        Me.vscSelectionShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionShadowWidth.TabIndex = 191
        Me.vscSelectionShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmbSelectionGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectionGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbSelectionGradientMode.Location = New System.Drawing.Point(77, 71)
        Me.cmbSelectionGradientMode.Name = "cmbSelectionGradientMode"
        Me.cmbSelectionGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbSelectionGradientMode.TabIndex = 185
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(9, 73)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(51, 14)
        Me.Label38.TabIndex = 193
        Me.Label38.Text = "Gradient:"
        Me.cmdSelectionFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelectionFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelectionFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectionFillEndColor.Location = New System.Drawing.Point(77, 44)
        Me.cmdSelectionFillEndColor.Name = "cmdSelectionFillEndColor"
        Me.cmdSelectionFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelectionFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdSelectionFillEndColor.TabIndex = 183
        Me.cmdSelectionFillEndColor.UseVisualStyleBackColor = False
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(9, 47)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(65, 14)
        Me.Label39.TabIndex = 192
        Me.Label39.Text = "FillEndColor:"
        Me.cmdSelectionFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelectionFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelectionFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectionFillStartColor.Location = New System.Drawing.Point(77, 17)
        Me.cmdSelectionFillStartColor.Name = "cmdSelectionFillStartColor"
        Me.cmdSelectionFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelectionFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdSelectionFillStartColor.TabIndex = 181
        Me.cmdSelectionFillStartColor.UseVisualStyleBackColor = False
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(9, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(70, 14)
        Me.Label40.TabIndex = 191
        Me.Label40.Text = "FillStartColor:"
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.vscSelectionBorderColorAlpha)
        Me.GroupBox4.Controls.Add(Me.cmdSelectionBorderColor)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.vscSelectionBorderWidth)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 130)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox4.TabIndex = 190
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Border:"
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(85, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(38, 14)
        Me.Label41.TabIndex = 161
        Me.Label41.Text = "Alpha:"
        Me.vscSelectionBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscSelectionBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscSelectionBorderColorAlpha.Name = "vscSelectionBorderColorAlpha"
        Me.vscSelectionBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionBorderColorAlpha.TabIndex = 1
        Me.vscSelectionBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmdSelectionBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelectionBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelectionBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectionBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdSelectionBorderColor.Name = "cmdSelectionBorderColor"
        Me.cmdSelectionBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelectionBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdSelectionBorderColor.TabIndex = 0
        Me.cmdSelectionBorderColor.UseVisualStyleBackColor = False
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(7, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(35, 14)
        Me.Label43.TabIndex = 132
        Me.Label43.Text = "Color:"
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(7, 42)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(37, 14)
        Me.Label45.TabIndex = 130
        Me.Label45.Text = "Width:"
        Me.vscSelectionBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionBorderWidth.Location = New System.Drawing.Point(44, 40)
        Me.vscSelectionBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscSelectionBorderWidth.Name = "vscSelectionBorderWidth"
        Me.vscSelectionBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionBorderWidth.TabIndex = 2
        Me.vscSelectionBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscSelectionBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.pagSelectionCaption.Controls.Add(Me.grpCaptionLine)
        Me.pagSelectionCaption.Controls.Add(Me.cmbSelectionCaptionStyle)
        Me.pagSelectionCaption.Controls.Add(Me.cmdSelectionFont)
        Me.pagSelectionCaption.Controls.Add(Me.vscSelectionCaptionOffsetX)
        Me.pagSelectionCaption.Controls.Add(Me.Label74)
        Me.pagSelectionCaption.Controls.Add(Me.vscSelectionCaptionOffsetY)
        Me.pagSelectionCaption.Controls.Add(Me.Label76)
        Me.pagSelectionCaption.Controls.Add(Me.txtSelectionCaption)
        Me.pagSelectionCaption.Controls.Add(Me.cmdSelectionCaptionColor)
        Me.pagSelectionCaption.Controls.Add(Me.Label18)
        Me.pagSelectionCaption.Controls.Add(Me.Label28)
        Me.pagSelectionCaption.Controls.Add(Me.Label22)
        Me.pagSelectionCaption.Location = New System.Drawing.Point(4, 23)
        Me.pagSelectionCaption.Name = "pagSelectionCaption"
        Me.pagSelectionCaption.Padding = New System.Windows.Forms.Padding(3)
        Me.pagSelectionCaption.Size = New System.Drawing.Size(253, 243)
        Me.pagSelectionCaption.TabIndex = 1
        Me.pagSelectionCaption.Text = "Caption"
        Me.pagSelectionCaption.UseVisualStyleBackColor = True
        Me.grpCaptionLine.Controls.Add(Me.Label63)
        Me.grpCaptionLine.Controls.Add(Me.vscSelectionCaptionLineWidth)
        Me.grpCaptionLine.Controls.Add(Me.cmdSelectionCaptionLineColor)
        Me.grpCaptionLine.Controls.Add(Me.Label62)
        Me.grpCaptionLine.Controls.Add(Me.vscSelectionCaptionLinePt3OffsetX)
        Me.grpCaptionLine.Controls.Add(Me.Label60)
        Me.grpCaptionLine.Controls.Add(Me.vscSelectionCaptionLinePt3OffsetY)
        Me.grpCaptionLine.Controls.Add(Me.Label61)
        Me.grpCaptionLine.Controls.Add(Me.vscSelectionCaptionLinePt2OffsetX)
        Me.grpCaptionLine.Controls.Add(Me.Label56)
        Me.grpCaptionLine.Controls.Add(Me.vscSelectionCaptionLinePt2OffsetY)
        Me.grpCaptionLine.Controls.Add(Me.Label59)
        Me.grpCaptionLine.Controls.Add(Me.vscSelectionCaptionLinePt1OffsetX)
        Me.grpCaptionLine.Controls.Add(Me.Label49)
        Me.grpCaptionLine.Controls.Add(Me.vscSelectionCaptionLinePt1OffsetY)
        Me.grpCaptionLine.Controls.Add(Me.Label55)
        Me.grpCaptionLine.Location = New System.Drawing.Point(135, 14)
        Me.grpCaptionLine.Name = "grpCaptionLine"
        Me.grpCaptionLine.Size = New System.Drawing.Size(111, 197)
        Me.grpCaptionLine.TabIndex = 6
        Me.grpCaptionLine.TabStop = False
        Me.grpCaptionLine.Text = "CaptionLine:"
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(8, 170)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(37, 14)
        Me.Label63.TabIndex = 196
        Me.Label63.Text = "Width:"
        Me.vscSelectionCaptionLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionCaptionLineWidth.Location = New System.Drawing.Point(60, 168)
        Me.vscSelectionCaptionLineWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscSelectionCaptionLineWidth.Name = "vscSelectionCaptionLineWidth"
        Me.vscSelectionCaptionLineWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionCaptionLineWidth.TabIndex = 7
        Me.vscSelectionCaptionLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmdSelectionCaptionLineColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelectionCaptionLineColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelectionCaptionLineColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectionCaptionLineColor.Location = New System.Drawing.Point(60, 145)
        Me.cmdSelectionCaptionLineColor.Name = "cmdSelectionCaptionLineColor"
        Me.cmdSelectionCaptionLineColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelectionCaptionLineColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdSelectionCaptionLineColor.TabIndex = 6
        Me.cmdSelectionCaptionLineColor.UseVisualStyleBackColor = False
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(8, 149)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(35, 14)
        Me.Label62.TabIndex = 153
        Me.Label62.Text = "Color:"
        Me.vscSelectionCaptionLinePt3OffsetX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionCaptionLinePt3OffsetX.Location = New System.Drawing.Point(60, 101)
        Me.vscSelectionCaptionLinePt3OffsetX.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscSelectionCaptionLinePt3OffsetX.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.vscSelectionCaptionLinePt3OffsetX.Name = "vscSelectionCaptionLinePt3OffsetX"
        Me.vscSelectionCaptionLinePt3OffsetX.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionCaptionLinePt3OffsetX.TabIndex = 4
        Me.vscSelectionCaptionLinePt3OffsetX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(8, 103)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(43, 14)
        Me.Label60.TabIndex = 150
        Me.Label60.Text = "Pt3's X:"
        Me.vscSelectionCaptionLinePt3OffsetY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionCaptionLinePt3OffsetY.Location = New System.Drawing.Point(60, 123)
        Me.vscSelectionCaptionLinePt3OffsetY.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscSelectionCaptionLinePt3OffsetY.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.vscSelectionCaptionLinePt3OffsetY.Name = "vscSelectionCaptionLinePt3OffsetY"
        Me.vscSelectionCaptionLinePt3OffsetY.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionCaptionLinePt3OffsetY.TabIndex = 5
        Me.vscSelectionCaptionLinePt3OffsetY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(8, 125)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(44, 14)
        Me.Label61.TabIndex = 151
        Me.Label61.Text = "Pt3's Y:"
        Me.vscSelectionCaptionLinePt2OffsetX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionCaptionLinePt2OffsetX.Location = New System.Drawing.Point(60, 57)
        Me.vscSelectionCaptionLinePt2OffsetX.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscSelectionCaptionLinePt2OffsetX.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.vscSelectionCaptionLinePt2OffsetX.Name = "vscSelectionCaptionLinePt2OffsetX"
        Me.vscSelectionCaptionLinePt2OffsetX.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionCaptionLinePt2OffsetX.TabIndex = 2
        Me.vscSelectionCaptionLinePt2OffsetX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(8, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(43, 14)
        Me.Label56.TabIndex = 146
        Me.Label56.Text = "Pt2's X:"
        Me.vscSelectionCaptionLinePt2OffsetY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionCaptionLinePt2OffsetY.Location = New System.Drawing.Point(60, 79)
        Me.vscSelectionCaptionLinePt2OffsetY.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscSelectionCaptionLinePt2OffsetY.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.vscSelectionCaptionLinePt2OffsetY.Name = "vscSelectionCaptionLinePt2OffsetY"
        Me.vscSelectionCaptionLinePt2OffsetY.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionCaptionLinePt2OffsetY.TabIndex = 3
        Me.vscSelectionCaptionLinePt2OffsetY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(8, 81)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(44, 14)
        Me.Label59.TabIndex = 147
        Me.Label59.Text = "Pt2's Y:"
        Me.vscSelectionCaptionLinePt1OffsetX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionCaptionLinePt1OffsetX.Location = New System.Drawing.Point(60, 13)
        Me.vscSelectionCaptionLinePt1OffsetX.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscSelectionCaptionLinePt1OffsetX.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.vscSelectionCaptionLinePt1OffsetX.Name = "vscSelectionCaptionLinePt1OffsetX"
        Me.vscSelectionCaptionLinePt1OffsetX.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionCaptionLinePt1OffsetX.TabIndex = 0
        Me.vscSelectionCaptionLinePt1OffsetX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(8, 15)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(43, 14)
        Me.Label49.TabIndex = 142
        Me.Label49.Text = "Pt1's X:"
        Me.vscSelectionCaptionLinePt1OffsetY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSelectionCaptionLinePt1OffsetY.Location = New System.Drawing.Point(60, 35)
        Me.vscSelectionCaptionLinePt1OffsetY.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.vscSelectionCaptionLinePt1OffsetY.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.vscSelectionCaptionLinePt1OffsetY.Name = "vscSelectionCaptionLinePt1OffsetY"
        Me.vscSelectionCaptionLinePt1OffsetY.Size = New System.Drawing.Size(44, 20)
        Me.vscSelectionCaptionLinePt1OffsetY.TabIndex = 1
        Me.vscSelectionCaptionLinePt1OffsetY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(8, 37)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(44, 14)
        Me.Label55.TabIndex = 143
        Me.Label55.Text = "Pt1's Y:"
        Me.cmbSelectionCaptionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelectionCaptionStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised-1", "2-Raised-2", "3-Raised-3", "4-Lowed-1", "5-Lowed-2", "6-Lowed-3"})
        Me.cmbSelectionCaptionStyle.Location = New System.Drawing.Point(59, 44)
        Me.cmbSelectionCaptionStyle.Name = "cmbSelectionCaptionStyle"
        Me.cmbSelectionCaptionStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbSelectionCaptionStyle.TabIndex = 1
    End Sub

#End Region

End Class
