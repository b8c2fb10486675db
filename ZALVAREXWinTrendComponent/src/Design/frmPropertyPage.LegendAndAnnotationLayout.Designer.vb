Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'Label123
        '
        Me.Label123.Text = "Text:"
        '
        'txtLegendText
        '
        Me.txtLegendText.Location = New System.Drawing.Point(42, 14)
        Me.txtLegendText.Name = "txtLegendText"
        Me.txtLegendText.Size = New System.Drawing.Size(76, 20)
        Me.txtLegendText.TabIndex = 0
        '
        'vscLegendHeight
        '
        Me.vscLegendHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendHeight.Location = New System.Drawing.Point(50, 89)
        Me.vscLegendHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscLegendHeight.Name = "vscLegendHeight"
        Me.vscLegendHeight.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendHeight.TabIndex = 3
        Me.vscLegendHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendHeight.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(10, 91)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(40, 14)
        Me.Label120.TabIndex = 93
        Me.Label120.Text = "Height:"
        '
        'vscLegendX
        '
        Me.vscLegendX.DecimalPlaces = 2
        Me.vscLegendX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscLegendX.Location = New System.Drawing.Point(50, 17)
        Me.vscLegendX.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscLegendX.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscLegendX.Name = "vscLegendX"
        Me.vscLegendX.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendX.TabIndex = 0
        Me.vscLegendX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'vscLegendWidth
        '
        Me.vscLegendWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendWidth.Location = New System.Drawing.Point(50, 65)
        Me.vscLegendWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscLegendWidth.Name = "vscLegendWidth"
        Me.vscLegendWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendWidth.TabIndex = 2
        Me.vscLegendWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'vscLegendY
        '
        Me.vscLegendY.DecimalPlaces = 2
        Me.vscLegendY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscLegendY.Location = New System.Drawing.Point(50, 41)
        Me.vscLegendY.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscLegendY.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscLegendY.Name = "vscLegendY"
        Me.vscLegendY.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendY.TabIndex = 1
        Me.vscLegendY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(10, 67)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(37, 14)
        Me.Label119.TabIndex = 92
        Me.Label119.Text = "Width:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(10, 19)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(17, 14)
        Me.Label118.TabIndex = 90
        Me.Label118.Text = "X:"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(10, 43)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(18, 14)
        Me.Label121.TabIndex = 91
        Me.Label121.Text = "Y:"
        '
        'pagLegendAppearance
        '
        Me.pagLegendAppearance.Controls.Add(Me.chkLegendPictureTransparent)
        Me.pagLegendAppearance.Controls.Add(Me.cmdLegendPictureTransColor)
        Me.pagLegendAppearance.Controls.Add(Me.Label141)
        Me.pagLegendAppearance.Controls.Add(Me.cmdLegendPicture)
        Me.pagLegendAppearance.Controls.Add(Me.Label142)
        Me.pagLegendAppearance.Controls.Add(Me.vscLegendFillEndColorAlpha)
        Me.pagLegendAppearance.Controls.Add(Me.Label143)
        Me.pagLegendAppearance.Controls.Add(Me.vscLegendFillStartColorAlpha)
        Me.pagLegendAppearance.Controls.Add(Me.Label144)
        Me.pagLegendAppearance.Controls.Add(Me.vscLegendShadowWidth)
        Me.pagLegendAppearance.Controls.Add(Me.cmbLegendGradientMode)
        Me.pagLegendAppearance.Controls.Add(Me.Label145)
        Me.pagLegendAppearance.Controls.Add(Me.cmdLegendFillEndColor)
        Me.pagLegendAppearance.Controls.Add(Me.Label146)
        Me.pagLegendAppearance.Controls.Add(Me.cmdLegendFillStartColor)
        Me.pagLegendAppearance.Controls.Add(Me.Label147)
        Me.pagLegendAppearance.Controls.Add(Me.GroupBox4)
        Me.pagLegendAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagLegendAppearance.Name = "pagLegendAppearance"
        Me.pagLegendAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagLegendAppearance.Size = New System.Drawing.Size(256, 243)
        Me.pagLegendAppearance.TabIndex = 1
        Me.pagLegendAppearance.Text = "Appearance"
        Me.pagLegendAppearance.UseVisualStyleBackColor = True
        '
        'chkLegendPictureTransparent
        '
        Me.chkLegendPictureTransparent.AutoSize = True
        Me.chkLegendPictureTransparent.Location = New System.Drawing.Point(102, 103)
        Me.chkLegendPictureTransparent.Name = "chkLegendPictureTransparent"
        Me.chkLegendPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkLegendPictureTransparent.TabIndex = 6
        Me.chkLegendPictureTransparent.Text = "Transparent"
        Me.chkLegendPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdLegendPictureTransColor
        '
        Me.cmdLegendPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendPictureTransColor.Location = New System.Drawing.Point(220, 101)
        Me.cmdLegendPictureTransColor.Name = "cmdLegendPictureTransColor"
        Me.cmdLegendPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendPictureTransColor.TabIndex = 7
        Me.cmdLegendPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.SystemColors.Control
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Location = New System.Drawing.Point(186, 105)
        Me.Label141.Name = "Label141"
        Me.Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label141.Size = New System.Drawing.Size(35, 14)
        Me.Label141.TabIndex = 197
        Me.Label141.Text = "Color:"
        '
        'cmdLegendPicture
        '
        Me.cmdLegendPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLegendPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendPicture.Location = New System.Drawing.Point(14, 98)
        Me.cmdLegendPicture.Name = "cmdLegendPicture"
        Me.cmdLegendPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdLegendPicture.TabIndex = 5
        Me.cmdLegendPicture.Text = "Picture"
        Me.cmdLegendPicture.UseVisualStyleBackColor = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.SystemColors.Control
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(116, 47)
        Me.Label142.Name = "Label142"
        Me.Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label142.Size = New System.Drawing.Size(38, 14)
        Me.Label142.TabIndex = 196
        Me.Label142.Text = "Alpha:"
        '
        'vscLegendFillEndColorAlpha
        '
        Me.vscLegendFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendFillEndColorAlpha.Location = New System.Drawing.Point(156, 45)
        Me.vscLegendFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscLegendFillEndColorAlpha.Name = "vscLegendFillEndColorAlpha"
        Me.vscLegendFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendFillEndColorAlpha.TabIndex = 3
        Me.vscLegendFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.SystemColors.Control
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label143.Location = New System.Drawing.Point(116, 20)
        Me.Label143.Name = "Label143"
        Me.Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label143.Size = New System.Drawing.Size(38, 14)
        Me.Label143.TabIndex = 195
        Me.Label143.Text = "Alpha:"
        '
        'vscLegendFillStartColorAlpha
        '
        Me.vscLegendFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendFillStartColorAlpha.Location = New System.Drawing.Point(156, 18)
        Me.vscLegendFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscLegendFillStartColorAlpha.Name = "vscLegendFillStartColorAlpha"
        Me.vscLegendFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendFillStartColorAlpha.TabIndex = 1
        Me.vscLegendFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.SystemColors.Control
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(14, 208)
        Me.Label144.Name = "Label144"
        Me.Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label144.Size = New System.Drawing.Size(78, 14)
        Me.Label144.TabIndex = 194
        Me.Label144.Text = "ShadowWidth:"
        '
        'vscLegendShadowWidth
        '
        Me.vscLegendShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendShadowWidth.Location = New System.Drawing.Point(93, 206)
        Me.vscLegendShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscLegendShadowWidth.Name = "vscLegendShadowWidth"
        Me.vscLegendShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendShadowWidth.TabIndex = 9
        Me.vscLegendShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbLegendGradientMode
        '
        Me.cmbLegendGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLegendGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbLegendGradientMode.Location = New System.Drawing.Point(79, 71)
        Me.cmbLegendGradientMode.Name = "cmbLegendGradientMode"
        Me.cmbLegendGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbLegendGradientMode.TabIndex = 4
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.SystemColors.Control
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(11, 73)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(51, 14)
        Me.Label145.TabIndex = 193
        Me.Label145.Text = "Gradient:"
        '
        'cmdLegendFillEndColor
        '
        Me.cmdLegendFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendFillEndColor.Location = New System.Drawing.Point(79, 44)
        Me.cmdLegendFillEndColor.Name = "cmdLegendFillEndColor"
        Me.cmdLegendFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendFillEndColor.TabIndex = 2
        Me.cmdLegendFillEndColor.UseVisualStyleBackColor = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.SystemColors.Control
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label146.Location = New System.Drawing.Point(11, 47)
        Me.Label146.Name = "Label146"
        Me.Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label146.Size = New System.Drawing.Size(65, 14)
        Me.Label146.TabIndex = 192
        Me.Label146.Text = "FillEndColor:"
        '
        'cmdLegendFillStartColor
        '
        Me.cmdLegendFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendFillStartColor.Location = New System.Drawing.Point(79, 17)
        Me.cmdLegendFillStartColor.Name = "cmdLegendFillStartColor"
        Me.cmdLegendFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendFillStartColor.TabIndex = 0
        Me.cmdLegendFillStartColor.UseVisualStyleBackColor = False
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.SystemColors.Control
        Me.Label147.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(11, 20)
        Me.Label147.Name = "Label147"
        Me.Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label147.Size = New System.Drawing.Size(70, 14)
        Me.Label147.TabIndex = 191
        Me.Label147.Text = "FillStartColor:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label148)
        Me.GroupBox4.Controls.Add(Me.vscLegendBorderColorAlpha)
        Me.GroupBox4.Controls.Add(Me.cmdLegendBorderColor)
        Me.GroupBox4.Controls.Add(Me.Label149)
        Me.GroupBox4.Controls.Add(Me.Label150)
        Me.GroupBox4.Controls.Add(Me.vscLegendBorderWidth)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 130)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Border:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.SystemColors.Control
        Me.Label148.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Location = New System.Drawing.Point(85, 16)
        Me.Label148.Name = "Label148"
        Me.Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label148.Size = New System.Drawing.Size(38, 14)
        Me.Label148.TabIndex = 161
        Me.Label148.Text = "Alpha:"
        '
        'vscLegendBorderColorAlpha
        '
        Me.vscLegendBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscLegendBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscLegendBorderColorAlpha.Name = "vscLegendBorderColorAlpha"
        Me.vscLegendBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendBorderColorAlpha.TabIndex = 1
        Me.vscLegendBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdLegendBorderColor
        '
        Me.cmdLegendBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdLegendBorderColor.Name = "cmdLegendBorderColor"
        Me.cmdLegendBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendBorderColor.TabIndex = 0
        Me.cmdLegendBorderColor.UseVisualStyleBackColor = False
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.SystemColors.Control
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label149.Location = New System.Drawing.Point(7, 16)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(35, 14)
        Me.Label149.TabIndex = 132
        Me.Label149.Text = "Color:"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.SystemColors.Control
        Me.Label150.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label150.Location = New System.Drawing.Point(7, 42)
        Me.Label150.Name = "Label150"
        Me.Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label150.Size = New System.Drawing.Size(37, 14)
        Me.Label150.TabIndex = 130
        Me.Label150.Text = "Width:"
        '
        'vscLegendBorderWidth
        '
        Me.vscLegendBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendBorderWidth.Location = New System.Drawing.Point(44, 40)
        Me.vscLegendBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscLegendBorderWidth.Name = "vscLegendBorderWidth"
        Me.vscLegendBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscLegendBorderWidth.TabIndex = 2
        Me.vscLegendBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscLegendBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdLegendAdd
        '
        Me.cmdLegendAdd.Location = New System.Drawing.Point(2, 254)
        Me.cmdLegendAdd.Name = "cmdLegendAdd"
        Me.cmdLegendAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdLegendAdd.TabIndex = 96
        Me.cmdLegendAdd.Text = "Add"
        '
        'cmdLegendRemove
        '
        Me.cmdLegendRemove.Location = New System.Drawing.Point(72, 254)
        Me.cmdLegendRemove.Name = "cmdLegendRemove"
        Me.cmdLegendRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdLegendRemove.TabIndex = 97
        Me.cmdLegendRemove.Text = "Remove"
        '
        'tabAnnotation
        '
        Me.tabAnnotation.Controls.Add(Me.tabAnnotationPage)
        Me.tabAnnotation.Controls.Add(Me.lstAnnotationCollection)
        Me.tabAnnotation.Controls.Add(Me.cmdAnnotationRemove)
        Me.tabAnnotation.Controls.Add(Me.cmdAnnotationAdd)
        Me.tabAnnotation.Location = New System.Drawing.Point(4, 21)
        Me.tabAnnotation.Name = "tabAnnotation"
        Me.tabAnnotation.Size = New System.Drawing.Size(410, 285)
        Me.tabAnnotation.TabIndex = 8
        Me.tabAnnotation.Text = "Annotation"
        Me.tabAnnotation.UseVisualStyleBackColor = True
        '
        'tabAnnotationPage
        '
        Me.tabAnnotationPage.Controls.Add(Me.pagAnnotationGeneral)
        Me.tabAnnotationPage.Controls.Add(Me.pagAnnotationAppearance)
        Me.tabAnnotationPage.Location = New System.Drawing.Point(147, 6)
        Me.tabAnnotationPage.Name = "tabAnnotationPage"
        Me.tabAnnotationPage.SelectedIndex = 0
        Me.tabAnnotationPage.Size = New System.Drawing.Size(262, 270)
        Me.tabAnnotationPage.TabIndex = 114
        '
        'pagAnnotationGeneral
        '
        Me.pagAnnotationGeneral.Controls.Add(Me.vscAnnotationTrackID)
        Me.pagAnnotationGeneral.Controls.Add(Me.cmdAnnotationFont)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label100)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label99)
        Me.pagAnnotationGeneral.Controls.Add(Me.vscAnnotationScaleID)
        Me.pagAnnotationGeneral.Controls.Add(Me.txtAnnotationText)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label103)
        Me.pagAnnotationGeneral.Controls.Add(Me.vscAnnotationXOffset)
        Me.pagAnnotationGeneral.Controls.Add(Me.vscAnnotationYOffset)
        Me.pagAnnotationGeneral.Controls.Add(Me.cmbAnnotationYAlignMode)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label89)
        Me.pagAnnotationGeneral.Controls.Add(Me.cmbAnnotationXAlignMode)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label92)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label90)
        Me.pagAnnotationGeneral.Controls.Add(Me.txtAnnotationXValue)
        Me.pagAnnotationGeneral.Controls.Add(Me.txtAnnotationYValue)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label91)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label96)
        Me.pagAnnotationGeneral.Controls.Add(Me.Label95)
        Me.pagAnnotationGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagAnnotationGeneral.Name = "pagAnnotationGeneral"
        Me.pagAnnotationGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagAnnotationGeneral.Size = New System.Drawing.Size(254, 243)
        Me.pagAnnotationGeneral.TabIndex = 0
        Me.pagAnnotationGeneral.Text = "General"
        Me.pagAnnotationGeneral.UseVisualStyleBackColor = True
        '
        'vscAnnotationTrackID
        '
        Me.vscAnnotationTrackID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationTrackID.Location = New System.Drawing.Point(55, 16)
        Me.vscAnnotationTrackID.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscAnnotationTrackID.Name = "vscAnnotationTrackID"
        Me.vscAnnotationTrackID.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnotationTrackID.TabIndex = 3
        Me.vscAnnotationTrackID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAnnotationFont
        '
        Me.cmdAnnotationFont.Location = New System.Drawing.Point(9, 83)
        Me.cmdAnnotationFont.Name = "cmdAnnotationFont"
        Me.cmdAnnotationFont.Size = New System.Drawing.Size(88, 22)
        Me.cmdAnnotationFont.TabIndex = 6
        Me.cmdAnnotationFont.Text = "Font..."
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.SystemColors.Control
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(7, 18)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(46, 14)
        Me.Label100.TabIndex = 94
        Me.Label100.Text = "TrackID:"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(7, 40)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(46, 14)
        Me.Label99.TabIndex = 95
        Me.Label99.Text = "ScaleID:"
        '
        'vscAnnotationScaleID
        '
        Me.vscAnnotationScaleID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationScaleID.Location = New System.Drawing.Point(55, 38)
        Me.vscAnnotationScaleID.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscAnnotationScaleID.Name = "vscAnnotationScaleID"
        Me.vscAnnotationScaleID.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnotationScaleID.TabIndex = 4
        Me.vscAnnotationScaleID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAnnotationText
        '
        Me.txtAnnotationText.Location = New System.Drawing.Point(37, 60)
        Me.txtAnnotationText.Name = "txtAnnotationText"
        Me.txtAnnotationText.Size = New System.Drawing.Size(60, 20)
        Me.txtAnnotationText.TabIndex = 5
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.SystemColors.Control
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(7, 61)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(31, 14)
        Me.Label103.TabIndex = 111
        Me.Label103.Text = "Text:"
        '
        'vscAnnotationXOffset
        '
        Me.vscAnnotationXOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationXOffset.Location = New System.Drawing.Point(55, 151)
        Me.vscAnnotationXOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscAnnotationXOffset.Name = "vscAnnotationXOffset"
        Me.vscAnnotationXOffset.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnotationXOffset.TabIndex = 9
        Me.vscAnnotationXOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscAnnotationYOffset
        '
        Me.vscAnnotationYOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationYOffset.Location = New System.Drawing.Point(55, 173)
        Me.vscAnnotationYOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscAnnotationYOffset.Name = "vscAnnotationYOffset"
        Me.vscAnnotationYOffset.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnotationYOffset.TabIndex = 10
        Me.vscAnnotationYOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbAnnotationYAlignMode
        '
        Me.cmbAnnotationYAlignMode.BackColor = System.Drawing.SystemColors.Window
        Me.cmbAnnotationYAlignMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbAnnotationYAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAnnotationYAlignMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbAnnotationYAlignMode.Items.AddRange(New Object() {"0-Top", "1-Bottom", "2-Center"})
        Me.cmbAnnotationYAlignMode.Location = New System.Drawing.Point(172, 40)
        Me.cmbAnnotationYAlignMode.Name = "cmbAnnotationYAlignMode"
        Me.cmbAnnotationYAlignMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbAnnotationYAlignMode.Size = New System.Drawing.Size(74, 22)
        Me.cmbAnnotationYAlignMode.TabIndex = 12
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.SystemColors.Control
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(104, 42)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(68, 14)
        Me.Label89.TabIndex = 105
        Me.Label89.Text = "YAlighMode:"
        '
        'cmbAnnotationXAlignMode
        '
        Me.cmbAnnotationXAlignMode.BackColor = System.Drawing.SystemColors.Window
        Me.cmbAnnotationXAlignMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbAnnotationXAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAnnotationXAlignMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbAnnotationXAlignMode.Items.AddRange(New Object() {"0-Left", "1-Right", "2-Center"})
        Me.cmbAnnotationXAlignMode.Location = New System.Drawing.Point(172, 16)
        Me.cmbAnnotationXAlignMode.Name = "cmbAnnotationXAlignMode"
        Me.cmbAnnotationXAlignMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbAnnotationXAlignMode.Size = New System.Drawing.Size(74, 22)
        Me.cmbAnnotationXAlignMode.TabIndex = 11
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.SystemColors.Control
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(9, 109)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(45, 14)
        Me.Label92.TabIndex = 102
        Me.Label92.Text = "XValue:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.SystemColors.Control
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(104, 18)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(67, 14)
        Me.Label90.TabIndex = 104
        Me.Label90.Text = "XAlighMode:"
        '
        'txtAnnotationXValue
        '
        Me.txtAnnotationXValue.Location = New System.Drawing.Point(55, 107)
        Me.txtAnnotationXValue.Name = "txtAnnotationXValue"
        Me.txtAnnotationXValue.Size = New System.Drawing.Size(42, 20)
        Me.txtAnnotationXValue.TabIndex = 7
        Me.txtAnnotationXValue.Text = "0"
        '
        'txtAnnotationYValue
        '
        Me.txtAnnotationYValue.Location = New System.Drawing.Point(55, 129)
        Me.txtAnnotationYValue.Name = "txtAnnotationYValue"
        Me.txtAnnotationYValue.Size = New System.Drawing.Size(42, 20)
        Me.txtAnnotationYValue.TabIndex = 8
        Me.txtAnnotationYValue.Text = "0"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.SystemColors.Control
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(9, 131)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(46, 14)
        Me.Label91.TabIndex = 103
        Me.Label91.Text = "YValue:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.SystemColors.Control
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(9, 153)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(48, 14)
        Me.Label96.TabIndex = 98
        Me.Label96.Text = "XOffset:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.SystemColors.Control
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(9, 175)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(49, 14)
        Me.Label95.TabIndex = 99
        Me.Label95.Text = "YOffset:"
        '
        'pagAnnotationAppearance
        '
        Me.pagAnnotationAppearance.Controls.Add(Me.Label93)
        Me.pagAnnotationAppearance.Controls.Add(Me.vscAnnotationTextColorAlpha)
        Me.pagAnnotationAppearance.Controls.Add(Me.GroupBox5)
        Me.pagAnnotationAppearance.Controls.Add(Me.GroupBox6)
        Me.pagAnnotationAppearance.Controls.Add(Me.cmdAnnotationTextColor)
        Me.pagAnnotationAppearance.Controls.Add(Me.Label174)
        Me.pagAnnotationAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagAnnotationAppearance.Name = "pagAnnotationAppearance"
        Me.pagAnnotationAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagAnnotationAppearance.Size = New System.Drawing.Size(254, 243)
        Me.pagAnnotationAppearance.TabIndex = 1
        Me.pagAnnotationAppearance.Text = "Appearance"
        Me.pagAnnotationAppearance.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.SystemColors.Control
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(87, 18)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(38, 14)
        Me.Label93.TabIndex = 171
        Me.Label93.Text = "Alpha:"
        '
        'vscAnnotationTextColorAlpha
        '
        Me.vscAnnotationTextColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationTextColorAlpha.Location = New System.Drawing.Point(128, 15)
        Me.vscAnnotationTextColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnotationTextColorAlpha.Name = "vscAnnotationTextColorAlpha"
        Me.vscAnnotationTextColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnotationTextColorAlpha.TabIndex = 1
        Me.vscAnnotationTextColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label94)
        Me.GroupBox5.Controls.Add(Me.vscAnnotationBackFillEndColorAlpha)
        Me.GroupBox5.Controls.Add(Me.Label101)
        Me.GroupBox5.Controls.Add(Me.vscAnnotationBackFillStartColorAlpha)
        Me.GroupBox5.Controls.Add(Me.Label102)
        Me.GroupBox5.Controls.Add(Me.vscAnnotationBackShadowWidth)
        Me.GroupBox5.Controls.Add(Me.cmbAnnotationBackGradientMode)
        Me.GroupBox5.Controls.Add(Me.Label104)
        Me.GroupBox5.Controls.Add(Me.cmdAnnotationBackFillEndColor)
        Me.GroupBox5.Controls.Add(Me.Label167)
        Me.GroupBox5.Controls.Add(Me.cmdAnnotationBackFillStartColor)
        Me.GroupBox5.Controls.Add(Me.Label168)
        Me.GroupBox5.Location = New System.Drawing.Point(14, 39)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(210, 112)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Back:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.SystemColors.Control
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(120, 39)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(38, 14)
        Me.Label94.TabIndex = 159
        Me.Label94.Text = "Alpha:"
        '
        'vscAnnotationBackFillEndColorAlpha
        '
        Me.vscAnnotationBackFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationBackFillEndColorAlpha.Location = New System.Drawing.Point(158, 37)
        Me.vscAnnotationBackFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnotationBackFillEndColorAlpha.Name = "vscAnnotationBackFillEndColorAlpha"
        Me.vscAnnotationBackFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnotationBackFillEndColorAlpha.TabIndex = 3
        Me.vscAnnotationBackFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(120, 16)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(38, 14)
        Me.Label101.TabIndex = 157
        Me.Label101.Text = "Alpha:"
        '
        'vscAnnotationBackFillStartColorAlpha
        '
        Me.vscAnnotationBackFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationBackFillStartColorAlpha.Location = New System.Drawing.Point(158, 14)
        Me.vscAnnotationBackFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnotationBackFillStartColorAlpha.Name = "vscAnnotationBackFillStartColorAlpha"
        Me.vscAnnotationBackFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnotationBackFillStartColorAlpha.TabIndex = 1
        Me.vscAnnotationBackFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.SystemColors.Control
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(7, 86)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(78, 14)
        Me.Label102.TabIndex = 155
        Me.Label102.Text = "ShadowWidth:"
        '
        'vscAnnotationBackShadowWidth
        '
        Me.vscAnnotationBackShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationBackShadowWidth.Location = New System.Drawing.Point(85, 84)
        Me.vscAnnotationBackShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscAnnotationBackShadowWidth.Name = "vscAnnotationBackShadowWidth"
        Me.vscAnnotationBackShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnotationBackShadowWidth.TabIndex = 5
        Me.vscAnnotationBackShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbAnnotationBackGradientMode
        '
        Me.cmbAnnotationBackGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAnnotationBackGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbAnnotationBackGradientMode.Location = New System.Drawing.Point(85, 61)
        Me.cmbAnnotationBackGradientMode.Name = "cmbAnnotationBackGradientMode"
        Me.cmbAnnotationBackGradientMode.Size = New System.Drawing.Size(76, 22)
        Me.cmbAnnotationBackGradientMode.TabIndex = 4
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(6, 65)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(51, 14)
        Me.Label104.TabIndex = 153
        Me.Label104.Text = "Gradient:"
        '
        'cmdAnnotationBackFillEndColor
        '
        Me.cmdAnnotationBackFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnnotationBackFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnnotationBackFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAnnotationBackFillEndColor.Location = New System.Drawing.Point(85, 38)
        Me.cmdAnnotationBackFillEndColor.Name = "cmdAnnotationBackFillEndColor"
        Me.cmdAnnotationBackFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAnnotationBackFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAnnotationBackFillEndColor.TabIndex = 2
        Me.cmdAnnotationBackFillEndColor.UseVisualStyleBackColor = False
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.SystemColors.Control
        Me.Label167.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label167.Location = New System.Drawing.Point(7, 43)
        Me.Label167.Name = "Label167"
        Me.Label167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label167.Size = New System.Drawing.Size(65, 14)
        Me.Label167.TabIndex = 151
        Me.Label167.Text = "FillEndColor:"
        '
        'cmdAnnotationBackFillStartColor
        '
        Me.cmdAnnotationBackFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnnotationBackFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnnotationBackFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAnnotationBackFillStartColor.Location = New System.Drawing.Point(85, 14)
        Me.cmdAnnotationBackFillStartColor.Name = "cmdAnnotationBackFillStartColor"
        Me.cmdAnnotationBackFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAnnotationBackFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAnnotationBackFillStartColor.TabIndex = 0
        Me.cmdAnnotationBackFillStartColor.UseVisualStyleBackColor = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.SystemColors.Control
        Me.Label168.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label168.Location = New System.Drawing.Point(6, 18)
        Me.Label168.Name = "Label168"
        Me.Label168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label168.Size = New System.Drawing.Size(70, 14)
        Me.Label168.TabIndex = 149
        Me.Label168.Text = "FillStartColor:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label170)
        Me.GroupBox6.Controls.Add(Me.vscAnnotationBorderColorAlpha)
        Me.GroupBox6.Controls.Add(Me.cmdAnnotationBorderColor)
        Me.GroupBox6.Controls.Add(Me.Label171)
        Me.GroupBox6.Controls.Add(Me.Label172)
        Me.GroupBox6.Controls.Add(Me.vscAnnotationBorderWidth)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 154)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(174, 66)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Border:"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.SystemColors.Control
        Me.Label170.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label170.Location = New System.Drawing.Point(82, 15)
        Me.Label170.Name = "Label170"
        Me.Label170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label170.Size = New System.Drawing.Size(38, 14)
        Me.Label170.TabIndex = 159
        Me.Label170.Text = "Alpha:"
        '
        'vscAnnotationBorderColorAlpha
        '
        Me.vscAnnotationBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnotationBorderColorAlpha.Location = New System.Drawing.Point(123, 13)
        Me.vscAnnotationBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnotationBorderColorAlpha.Name = "vscAnnotationBorderColorAlpha"
        Me.vscAnnotationBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
    End Sub

End Class
End Namespace
