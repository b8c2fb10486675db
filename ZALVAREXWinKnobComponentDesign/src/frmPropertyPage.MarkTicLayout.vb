Partial Public Class frmPropertyPage
  Inherits System.Windows.Forms.Form

  '注意:  以下过程是 Windows 窗体设计器所必需的
  '可以使用 Windows 窗体设计器修改此过程。 
  '不要使用代码编辑器修改它。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart3()
      '
      'vscDigitalX
      '
      Me.vscDigitalX.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
      Me.vscDigitalX.Name = "vscDigitalX"
      Me.vscDigitalX.Size = New System.Drawing.Size(44, 20)
      Me.vscDigitalX.TabIndex = 0
      Me.vscDigitalX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscDigitalX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
      '
      'Label127
      '
      Me.Label127.AutoSize = True
      Me.Label127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label127.Location = New System.Drawing.Point(15, 76)
      Me.Label127.Name = "Label127"
      Me.Label127.Size = New System.Drawing.Size(43, 14)
      Me.Label127.TabIndex = 171
      Me.Label127.Text = "Format:"
      '
      'tabMark
      '
      Me.tabMark.Controls.Add(Me.tabMarkProperty)
      Me.tabMark.Location = New System.Drawing.Point(4, 21)
      Me.tabMark.Name = "tabMark"
      Me.tabMark.Size = New System.Drawing.Size(410, 285)
      Me.tabMark.TabIndex = 10
      Me.tabMark.Text = "Mark"
      Me.tabMark.UseVisualStyleBackColor = True
      '
      'tabMarkProperty
      '
      Me.tabMarkProperty.Controls.Add(Me.tabMarkGeneral)
      Me.tabMarkProperty.Controls.Add(Me.tabMarkApearance)
      Me.tabMarkProperty.Location = New System.Drawing.Point(15, 14)
      Me.tabMarkProperty.Name = "tabMarkProperty"
      Me.tabMarkProperty.SelectedIndex = 0
      Me.tabMarkProperty.Size = New System.Drawing.Size(380, 257)
      Me.tabMarkProperty.TabIndex = 0
      '
      'tabMarkGeneral
      '
      Me.tabMarkGeneral.Controls.Add(Me.cmbMarkShape)
      Me.tabMarkGeneral.Controls.Add(Me.vscMarkLength)
      Me.tabMarkGeneral.Controls.Add(Me.Label59)
      Me.tabMarkGeneral.Controls.Add(Me.vscMarkWidth)
      Me.tabMarkGeneral.Controls.Add(Me.Label55)
      Me.tabMarkGeneral.Controls.Add(Me.Label58)
      Me.tabMarkGeneral.Controls.Add(Me.vscMarkRadius)
      Me.tabMarkGeneral.Controls.Add(Me.Label56)
      Me.tabMarkGeneral.Location = New System.Drawing.Point(4, 23)
      Me.tabMarkGeneral.Name = "tabMarkGeneral"
      Me.tabMarkGeneral.Padding = New System.Windows.Forms.Padding(3)
      Me.tabMarkGeneral.Size = New System.Drawing.Size(372, 230)
      Me.tabMarkGeneral.TabIndex = 0
      Me.tabMarkGeneral.Text = "General"
      Me.tabMarkGeneral.UseVisualStyleBackColor = True
      '
      'cmbMarkShape
      '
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
      '
      'vscMarkLength
      '
      Me.vscMarkLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscMarkLength.Location = New System.Drawing.Point(58, 94)
      Me.vscMarkLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
      Me.vscMarkLength.Name = "vscMarkLength"
      Me.vscMarkLength.Size = New System.Drawing.Size(44, 20)
      Me.vscMarkLength.TabIndex = 3
      Me.vscMarkLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscMarkLength.Value = New Decimal(New Integer() {1, 0, 0, 0})
      '
      'Label59
      '
      Me.Label59.AutoSize = True
      Me.Label59.BackColor = System.Drawing.SystemColors.Control
      Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label59.Location = New System.Drawing.Point(12, 70)
      Me.Label59.Name = "Label59"
      Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label59.Size = New System.Drawing.Size(37, 14)
      Me.Label59.TabIndex = 92
      Me.Label59.Text = "Width:"
      '
      'vscMarkWidth
      '
      Me.vscMarkWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscMarkWidth.Location = New System.Drawing.Point(58, 68)
      Me.vscMarkWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
      Me.vscMarkWidth.Name = "vscMarkWidth"
      Me.vscMarkWidth.Size = New System.Drawing.Size(44, 20)
      Me.vscMarkWidth.TabIndex = 2
      Me.vscMarkWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscMarkWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
      '
      'Label55
      '
      Me.Label55.AutoSize = True
      Me.Label55.BackColor = System.Drawing.SystemColors.Control
      Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label55.Location = New System.Drawing.Point(12, 96)
      Me.Label55.Name = "Label55"
      Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label55.Size = New System.Drawing.Size(43, 14)
      Me.Label55.TabIndex = 62
      Me.Label55.Text = "Length:"
      '
      'Label58
      '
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
      '
      'vscMarkRadius
      '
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
      '
      'Label56
      '
      Me.Label56.AutoSize = True
      Me.Label56.BackColor = System.Drawing.SystemColors.Control
      Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label56.Location = New System.Drawing.Point(12, 44)
      Me.Label56.Name = "Label56"
      Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label56.Size = New System.Drawing.Size(43, 14)
      Me.Label56.TabIndex = 60
      Me.Label56.Text = "Radius:"
      '
      'tabMarkApearance
      '
      Me.tabMarkApearance.Controls.Add(Me.chkMarkGradientRotated)
      Me.tabMarkApearance.Controls.Add(Me.chkMarkPictureTransparent)
      Me.tabMarkApearance.Controls.Add(Me.cmdMarkPictureTransColor)
      Me.tabMarkApearance.Controls.Add(Me.Label70)
      Me.tabMarkApearance.Controls.Add(Me.cmdMarkPicture)
      Me.tabMarkApearance.Controls.Add(Me.Label120)
      Me.tabMarkApearance.Controls.Add(Me.vscMarkFillEndColorAlpha)
      Me.tabMarkApearance.Controls.Add(Me.Label119)
      Me.tabMarkApearance.Controls.Add(Me.vscMarkFillStartColorAlpha)
      Me.tabMarkApearance.Controls.Add(Me.Label54)
      Me.tabMarkApearance.Controls.Add(Me.vscMarkShadowWidth)
      Me.tabMarkApearance.Controls.Add(Me.cmbMarkGradientMode)
      Me.tabMarkApearance.Controls.Add(Me.Label82)
      Me.tabMarkApearance.Controls.Add(Me.cmdMarkFillEndColor)
      Me.tabMarkApearance.Controls.Add(Me.Label81)
      Me.tabMarkApearance.Controls.Add(Me.cmdMarkFillStartColor)
      Me.tabMarkApearance.Controls.Add(Me.Label80)
      Me.tabMarkApearance.Controls.Add(Me.GroupBox5)
      Me.tabMarkApearance.Location = New System.Drawing.Point(4, 23)
      Me.tabMarkApearance.Name = "tabMarkApearance"
      Me.tabMarkApearance.Padding = New System.Windows.Forms.Padding(3)
      Me.tabMarkApearance.Size = New System.Drawing.Size(372, 230)
      Me.tabMarkApearance.TabIndex = 1
      Me.tabMarkApearance.Text = "Appearance"
      Me.tabMarkApearance.UseVisualStyleBackColor = True
      '
      'chkMarkGradientRotated
      '
      Me.chkMarkGradientRotated.AutoSize = True
      Me.chkMarkGradientRotated.Location = New System.Drawing.Point(174, 67)
      Me.chkMarkGradientRotated.Name = "chkMarkGradientRotated"
      Me.chkMarkGradientRotated.Size = New System.Drawing.Size(63, 18)
      Me.chkMarkGradientRotated.TabIndex = 186
      Me.chkMarkGradientRotated.Text = "Rotated"
      '
      'chkMarkPictureTransparent
      '
      Me.chkMarkPictureTransparent.AutoSize = True
      Me.chkMarkPictureTransparent.Location = New System.Drawing.Point(102, 97)
      Me.chkMarkPictureTransparent.Name = "chkMarkPictureTransparent"
      Me.chkMarkPictureTransparent.Size = New System.Drawing.Size(85, 18)
      Me.chkMarkPictureTransparent.TabIndex = 188
      Me.chkMarkPictureTransparent.Text = "Transparent"
      Me.chkMarkPictureTransparent.UseVisualStyleBackColor = True
      '
      'cmdMarkPictureTransColor
      '
      Me.cmdMarkPictureTransColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdMarkPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdMarkPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdMarkPictureTransColor.Location = New System.Drawing.Point(220, 95)
      Me.cmdMarkPictureTransColor.Name = "cmdMarkPictureTransColor"
      Me.cmdMarkPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdMarkPictureTransColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdMarkPictureTransColor.TabIndex = 189
      Me.cmdMarkPictureTransColor.UseVisualStyleBackColor = False
      '
      'Label70
      '
      Me.Label70.AutoSize = True
      Me.Label70.BackColor = System.Drawing.SystemColors.Control
      Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label70.Location = New System.Drawing.Point(186, 99)
      Me.Label70.Name = "Label70"
      Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label70.Size = New System.Drawing.Size(35, 14)
      Me.Label70.TabIndex = 197
      Me.Label70.Text = "Color:"
      '
      'cmdMarkPicture
      '
      Me.cmdMarkPicture.BackColor = System.Drawing.SystemColors.Control
      Me.cmdMarkPicture.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdMarkPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.cmdMarkPicture.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdMarkPicture.Location = New System.Drawing.Point(14, 92)
      Me.cmdMarkPicture.Name = "cmdMarkPicture"
      Me.cmdMarkPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdMarkPicture.Size = New System.Drawing.Size(82, 24)
      Me.cmdMarkPicture.TabIndex = 187
      Me.cmdMarkPicture.Text = "Picture"
      Me.cmdMarkPicture.UseVisualStyleBackColor = False
      '
      'Label120
      '
      Me.Label120.AutoSize = True
      Me.Label120.BackColor = System.Drawing.SystemColors.Control
      Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label120.Location = New System.Drawing.Point(116, 41)
      Me.Label120.Name = "Label120"
      Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label120.Size = New System.Drawing.Size(38, 14)
      Me.Label120.TabIndex = 196
      Me.Label120.Text = "Alpha:"
      '
      'vscMarkFillEndColorAlpha
      '
      Me.vscMarkFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscMarkFillEndColorAlpha.Location = New System.Drawing.Point(156, 39)
      Me.vscMarkFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
      Me.vscMarkFillEndColorAlpha.Name = "vscMarkFillEndColorAlpha"
      Me.vscMarkFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
      Me.vscMarkFillEndColorAlpha.TabIndex = 184
      Me.vscMarkFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'Label119
      '
      Me.Label119.AutoSize = True
      Me.Label119.BackColor = System.Drawing.SystemColors.Control
      Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label119.Location = New System.Drawing.Point(116, 14)
      Me.Label119.Name = "Label119"
      Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label119.Size = New System.Drawing.Size(38, 14)
      Me.Label119.TabIndex = 195
      Me.Label119.Text = "Alpha:"
      '
      'vscMarkFillStartColorAlpha
      '
      Me.vscMarkFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscMarkFillStartColorAlpha.Location = New System.Drawing.Point(156, 12)
      Me.vscMarkFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
      Me.vscMarkFillStartColorAlpha.Name = "vscMarkFillStartColorAlpha"
      Me.vscMarkFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
      Me.vscMarkFillStartColorAlpha.TabIndex = 182
      Me.vscMarkFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'Label54
      '
      Me.Label54.AutoSize = True
      Me.Label54.BackColor = System.Drawing.SystemColors.Control
      Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label54.Location = New System.Drawing.Point(14, 202)
      Me.Label54.Name = "Label54"
      Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label54.Size = New System.Drawing.Size(78, 14)
      Me.Label54.TabIndex = 194
      Me.Label54.Text = "ShadowWidth:"
      '
      'vscMarkShadowWidth
      '
      Me.vscMarkShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscMarkShadowWidth.Location = New System.Drawing.Point(93, 200)
      Me.vscMarkShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
      Me.vscMarkShadowWidth.Name = "vscMarkShadowWidth"
      Me.vscMarkShadowWidth.Size = New System.Drawing.Size(44, 20)
      Me.vscMarkShadowWidth.TabIndex = 191
      Me.vscMarkShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'cmbMarkGradientMode
      '
      Me.cmbMarkGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbMarkGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
      Me.cmbMarkGradientMode.Location = New System.Drawing.Point(79, 65)
      Me.cmbMarkGradientMode.Name = "cmbMarkGradientMode"
      Me.cmbMarkGradientMode.Size = New System.Drawing.Size(81, 22)
      Me.cmbMarkGradientMode.TabIndex = 185
      '
      'Label82
      '
      Me.Label82.AutoSize = True
      Me.Label82.BackColor = System.Drawing.SystemColors.Control
      Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label82.Location = New System.Drawing.Point(11, 67)
      Me.Label82.Name = "Label82"
      Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label82.Size = New System.Drawing.Size(51, 14)
      Me.Label82.TabIndex = 193
      Me.Label82.Text = "Gradient:"
      '
      'cmdMarkFillEndColor
      '
      Me.cmdMarkFillEndColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdMarkFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdMarkFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdMarkFillEndColor.Location = New System.Drawing.Point(79, 38)
      Me.cmdMarkFillEndColor.Name = "cmdMarkFillEndColor"
      Me.cmdMarkFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdMarkFillEndColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdMarkFillEndColor.TabIndex = 183
      Me.cmdMarkFillEndColor.UseVisualStyleBackColor = False
      '
      'Label81
      '
      Me.Label81.AutoSize = True
      Me.Label81.BackColor = System.Drawing.SystemColors.Control
      Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label81.Location = New System.Drawing.Point(11, 41)
      Me.Label81.Name = "Label81"
      Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label81.Size = New System.Drawing.Size(65, 14)
      Me.Label81.TabIndex = 192
      Me.Label81.Text = "FillEndColor:"
      '
      'cmdMarkFillStartColor
      '
      Me.cmdMarkFillStartColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdMarkFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdMarkFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdMarkFillStartColor.Location = New System.Drawing.Point(79, 11)
      Me.cmdMarkFillStartColor.Name = "cmdMarkFillStartColor"
      Me.cmdMarkFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdMarkFillStartColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdMarkFillStartColor.TabIndex = 181
      Me.cmdMarkFillStartColor.UseVisualStyleBackColor = False
      '
      'Label80
      '
      Me.Label80.AutoSize = True
      Me.Label80.BackColor = System.Drawing.SystemColors.Control
      Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label80.Location = New System.Drawing.Point(11, 14)
      Me.Label80.Name = "Label80"
      Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label80.Size = New System.Drawing.Size(70, 14)
      Me.Label80.TabIndex = 191
      Me.Label80.Text = "FillStartColor:"
      '
      'GroupBox5
      '
      Me.GroupBox5.Controls.Add(Me.Label121)
      Me.GroupBox5.Controls.Add(Me.vscMarkBorderColorAlpha)
      Me.GroupBox5.Controls.Add(Me.cmdMarkBorderColor)
      Me.GroupBox5.Controls.Add(Me.Label79)
      Me.GroupBox5.Controls.Add(Me.Label78)
      Me.GroupBox5.Controls.Add(Me.vscMarkBorderWidth)
      Me.GroupBox5.Location = New System.Drawing.Point(14, 124)
      Me.GroupBox5.Name = "GroupBox5"
      Me.GroupBox5.Size = New System.Drawing.Size(174, 68)
      Me.GroupBox5.TabIndex = 190
      Me.GroupBox5.TabStop = False
      Me.GroupBox5.Text = "Border:"
      '
      'Label121
      '
      Me.Label121.AutoSize = True
      Me.Label121.BackColor = System.Drawing.SystemColors.Control
      Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label121.Location = New System.Drawing.Point(85, 16)
      Me.Label121.Name = "Label121"
      Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label121.Size = New System.Drawing.Size(38, 14)
      Me.Label121.TabIndex = 161
      Me.Label121.Text = "Alpha:"
      '
      'vscMarkBorderColorAlpha
      '
      Me.vscMarkBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscMarkBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
      Me.vscMarkBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
      Me.vscMarkBorderColorAlpha.Name = "vscMarkBorderColorAlpha"
      Me.vscMarkBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
      Me.vscMarkBorderColorAlpha.TabIndex = 1
      Me.vscMarkBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'cmdMarkBorderColor
      '
      Me.cmdMarkBorderColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdMarkBorderColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdMarkBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdMarkBorderColor.Location = New System.Drawing.Point(44, 14)
      Me.cmdMarkBorderColor.Name = "cmdMarkBorderColor"
      Me.cmdMarkBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdMarkBorderColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdMarkBorderColor.TabIndex = 0
      Me.cmdMarkBorderColor.UseVisualStyleBackColor = False
      '
      'Label79
      '
      Me.Label79.AutoSize = True
      Me.Label79.BackColor = System.Drawing.SystemColors.Control
      Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label79.Location = New System.Drawing.Point(7, 16)
      Me.Label79.Name = "Label79"
      Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label79.Size = New System.Drawing.Size(35, 14)
      Me.Label79.TabIndex = 132
      Me.Label79.Text = "Color:"
      '
      'Label78
      '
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
      '
      'vscMarkBorderWidth
      '
      Me.vscMarkBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscMarkBorderWidth.Location = New System.Drawing.Point(44, 40)
      Me.vscMarkBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
      Me.vscMarkBorderWidth.Name = "vscMarkBorderWidth"
      Me.vscMarkBorderWidth.Size = New System.Drawing.Size(44, 20)
      Me.vscMarkBorderWidth.TabIndex = 2
      Me.vscMarkBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscMarkBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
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
      Me.tabTicProperty.Location = New System.Drawing.Point(147, 6)
      Me.tabTicProperty.Name = "tabTicProperty"
      Me.tabTicProperty.SelectedIndex = 0
      Me.tabTicProperty.Size = New System.Drawing.Size(260, 271)
      Me.tabTicProperty.TabIndex = 7
      '
      'pagTicGeneral
      '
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
      'txtTicMax
      '
      Me.txtTicMax.Location = New System.Drawing.Point(76, 41)
      Me.txtTicMax.Name = "txtTicMax"
      Me.txtTicMax.Size = New System.Drawing.Size(42, 20)
      Me.txtTicMax.TabIndex = 1
      Me.txtTicMax.Text = "0"
      '
      'Label20
      '
      Me.Label20.AutoSize = True
      Me.Label20.BackColor = System.Drawing.SystemColors.Control
      Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label20.Location = New System.Drawing.Point(12, 43)
      Me.Label20.Name = "Label20"
      Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label20.Size = New System.Drawing.Size(30, 14)
      Me.Label20.TabIndex = 93
      Me.Label20.Text = "Max:"
      '
      'vscTicSpanAngle
      '
      Me.vscTicSpanAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicSpanAngle.Location = New System.Drawing.Point(76, 89)
      Me.vscTicSpanAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
      Me.vscTicSpanAngle.Name = "vscTicSpanAngle"
      Me.vscTicSpanAngle.Size = New System.Drawing.Size(42, 20)
      Me.vscTicSpanAngle.TabIndex = 3
      Me.vscTicSpanAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'Label52
      '
      Me.Label52.AutoSize = True
      Me.Label52.BackColor = System.Drawing.SystemColors.Control
      Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label52.Location = New System.Drawing.Point(12, 91)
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
      Me.Label21.Location = New System.Drawing.Point(12, 19)
      Me.Label21.Name = "Label21"
      Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label21.Size = New System.Drawing.Size(26, 14)
      Me.Label21.TabIndex = 92
      Me.Label21.Text = "Min:"
      '
      'vscTicStartAngle
      '
      Me.vscTicStartAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicStartAngle.Location = New System.Drawing.Point(76, 65)
      Me.vscTicStartAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
      Me.vscTicStartAngle.Name = "vscTicStartAngle"
      Me.vscTicStartAngle.Size = New System.Drawing.Size(42, 20)
      Me.vscTicStartAngle.TabIndex = 2
      Me.vscTicStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'txtTicMin
      '
      Me.txtTicMin.Location = New System.Drawing.Point(76, 17)
      Me.txtTicMin.Name = "txtTicMin"
      Me.txtTicMin.Size = New System.Drawing.Size(42, 20)
      Me.txtTicMin.TabIndex = 0
      Me.txtTicMin.Text = "0"
      '
      'Label27
      '
      Me.Label27.AutoSize = True
      Me.Label27.BackColor = System.Drawing.SystemColors.Control
      Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label27.Location = New System.Drawing.Point(12, 67)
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
      Me.pagTicTic.Controls.Add(Me.Label19)
      Me.pagTicTic.Controls.Add(Me.vscTicLineLength)
      Me.pagTicTic.Controls.Add(Me.Label22)
      Me.pagTicTic.Controls.Add(Me.vscTicLineWidth)
      Me.pagTicTic.Controls.Add(Me.Label35)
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
      'Label19
      '
      Me.Label19.AutoSize = True
      Me.Label19.BackColor = System.Drawing.SystemColors.Control
      Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label19.Location = New System.Drawing.Point(135, 12)
      Me.Label19.Name = "Label19"
      Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label19.Size = New System.Drawing.Size(71, 14)
      Me.Label19.TabIndex = 98
      Me.Label19.Text = "MajorTicNum:"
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
      'Label35
      '
      Me.Label35.AutoSize = True
      Me.Label35.BackColor = System.Drawing.SystemColors.Control
      Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label35.Location = New System.Drawing.Point(12, 62)
      Me.Label35.Name = "Label35"
      Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label35.Size = New System.Drawing.Size(37, 14)
      Me.Label35.TabIndex = 95
      Me.Label35.Text = "Width:"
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
      Me.tabTicAppearance.Controls.Add(Me.Label36)
      Me.tabTicAppearance.Controls.Add(Me.vscTicShadowWidth)
      Me.tabTicAppearance.Controls.Add(Me.cmbTicGradientMode)
      Me.tabTicAppearance.Controls.Add(Me.Label51)
      Me.tabTicAppearance.Controls.Add(Me.cmdTicFillEndColor)
      Me.tabTicAppearance.Controls.Add(Me.Label53)
      Me.tabTicAppearance.Controls.Add(Me.cmdTicFillStartColor)
      Me.tabTicAppearance.Controls.Add(Me.Label85)
      Me.tabTicAppearance.Controls.Add(Me.GroupBox2)
      Me.tabTicAppearance.Location = New System.Drawing.Point(4, 23)
      Me.tabTicAppearance.Name = "tabTicAppearance"
      Me.tabTicAppearance.Size = New System.Drawing.Size(252, 244)
      Me.tabTicAppearance.TabIndex = 3
      Me.tabTicAppearance.Text = "Appearance"
      Me.tabTicAppearance.UseVisualStyleBackColor = True
      '
      'Label36
      '
      Me.Label36.AutoSize = True
      Me.Label36.BackColor = System.Drawing.SystemColors.Control
      Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label36.Location = New System.Drawing.Point(13, 167)
      Me.Label36.Name = "Label36"
      Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label36.Size = New System.Drawing.Size(78, 14)
      Me.Label36.TabIndex = 147
      Me.Label36.Text = "ShadowWidth:"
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
      Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label51.Location = New System.Drawing.Point(13, 72)
      Me.Label51.Name = "Label51"
      Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label51.Size = New System.Drawing.Size(51, 14)
      Me.Label51.TabIndex = 145
      Me.Label51.Text = "Gradient:"
      '
      'cmdTicFillEndColor
      '
      Me.cmdTicFillEndColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdTicFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdTicFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdTicFillEndColor.Location = New System.Drawing.Point(81, 43)
      Me.cmdTicFillEndColor.Name = "cmdTicFillEndColor"
      Me.cmdTicFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdTicFillEndColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdTicFillEndColor.TabIndex = 1
      Me.cmdTicFillEndColor.UseVisualStyleBackColor = False
      '
      'Label53
      '
      Me.Label53.AutoSize = True
      Me.Label53.BackColor = System.Drawing.SystemColors.Control
      Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label53.Location = New System.Drawing.Point(13, 46)
      Me.Label53.Name = "Label53"
      Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label53.Size = New System.Drawing.Size(65, 14)
      Me.Label53.TabIndex = 143
      Me.Label53.Text = "FillEndColor:"
      '
      'cmdTicFillStartColor
      '
      Me.cmdTicFillStartColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdTicFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdTicFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdTicFillStartColor.Location = New System.Drawing.Point(81, 16)
      Me.cmdTicFillStartColor.Name = "cmdTicFillStartColor"
      Me.cmdTicFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdTicFillStartColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdTicFillStartColor.TabIndex = 0
      Me.cmdTicFillStartColor.UseVisualStyleBackColor = False
      '
      'Label85
      '
      Me.Label85.AutoSize = True
      Me.Label85.BackColor = System.Drawing.SystemColors.Control
      Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label85.Location = New System.Drawing.Point(13, 19)
      Me.Label85.Name = "Label85"
      Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label85.Size = New System.Drawing.Size(70, 14)
      Me.Label85.TabIndex = 141
      Me.Label85.Text = "FillStartColor:"
      '
      'GroupBox2
      '
      Me.GroupBox2.Controls.Add(Me.cmdTicBorderColor)
      Me.GroupBox2.Controls.Add(Me.Label86)
      Me.GroupBox2.Controls.Add(Me.vscTicBorderWidth)
      Me.GroupBox2.Controls.Add(Me.Label87)
      Me.GroupBox2.Location = New System.Drawing.Point(13, 104)
      Me.GroupBox2.Name = "GroupBox2"
      Me.GroupBox2.Size = New System.Drawing.Size(174, 44)
      Me.GroupBox2.TabIndex = 3
      Me.GroupBox2.TabStop = False
      Me.GroupBox2.Text = "Border:"
      '
      'cmdTicBorderColor
      '
      Me.cmdTicBorderColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdTicBorderColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdTicBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdTicBorderColor.Location = New System.Drawing.Point(139, 14)
      Me.cmdTicBorderColor.Name = "cmdTicBorderColor"
      Me.cmdTicBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdTicBorderColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdTicBorderColor.TabIndex = 1
      Me.cmdTicBorderColor.UseVisualStyleBackColor = False
      '
      'Label86
      '
      Me.Label86.AutoSize = True
      Me.Label86.BackColor = System.Drawing.SystemColors.Control
      Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label86.Location = New System.Drawing.Point(104, 16)
      Me.Label86.Name = "Label86"
      Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label86.Size = New System.Drawing.Size(35, 14)
      Me.Label86.TabIndex = 132
      Me.Label86.Text = "Color:"
      '
      'vscTicBorderWidth
      '
      Me.vscTicBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicBorderWidth.Location = New System.Drawing.Point(46, 14)
      Me.vscTicBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
      Me.vscTicBorderWidth.Name = "vscTicBorderWidth"
      Me.vscTicBorderWidth.Size = New System.Drawing.Size(44, 20)
      Me.vscTicBorderWidth.TabIndex = 0
      Me.vscTicBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscTicBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
      '
      'Label87
      '
      Me.Label87.AutoSize = True
      Me.Label87.BackColor = System.Drawing.SystemColors.Control
      Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label87.Location = New System.Drawing.Point(10, 17)
      Me.Label87.Name = "Label87"
      Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label87.Size = New System.Drawing.Size(37, 14)
      Me.Label87.TabIndex = 130
      Me.Label87.Text = "Width:"
      '
      'tabTicNumber
      '
      Me.tabTicNumber.Controls.Add(Me.GroupBox4)
      Me.tabTicNumber.Controls.Add(Me.chkTicNumerical)
      Me.tabTicNumber.Location = New System.Drawing.Point(4, 23)
      Me.tabTicNumber.Name = "tabTicNumber"
      Me.tabTicNumber.Size = New System.Drawing.Size(252, 244)
      Me.tabTicNumber.TabIndex = 2
      Me.tabTicNumber.Text = "Number"
  End Sub

End Class
