Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

   <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
      '
      'Label15
      '
      Me.Label15.Size = New System.Drawing.Size(52, 14)
      Me.Label15.TabIndex = 78
      Me.Label15.Text = "Direction:"

      '
      'cmbPanelOrientation
      '
      Me.cmbPanelOrientation.BackColor = System.Drawing.SystemColors.Window
      Me.cmbPanelOrientation.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmbPanelOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbPanelOrientation.ForeColor = System.Drawing.SystemColors.WindowText
      Me.cmbPanelOrientation.Items.AddRange(New Object() {"0-Horizontal", "1-Vertical"})
      Me.cmbPanelOrientation.Location = New System.Drawing.Point(219, 58)
      Me.cmbPanelOrientation.Name = "cmbPanelOrientation"
      Me.cmbPanelOrientation.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmbPanelOrientation.Size = New System.Drawing.Size(83, 22)
      Me.cmbPanelOrientation.TabIndex = 5
      '
      'Label14
      '
      Me.Label14.AutoSize = True
      Me.Label14.BackColor = System.Drawing.SystemColors.Control
      Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label14.Location = New System.Drawing.Point(153, 61)
      Me.Label14.Name = "Label14"
      Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label14.Size = New System.Drawing.Size(62, 14)
      Me.Label14.TabIndex = 76
      Me.Label14.Text = "Orientation:"
      '
      'txtPanelMax
      '
      Me.txtPanelMax.Location = New System.Drawing.Point(219, 32)
      Me.txtPanelMax.Name = "txtPanelMax"
      Me.txtPanelMax.Size = New System.Drawing.Size(42, 20)
      Me.txtPanelMax.TabIndex = 4
      Me.txtPanelMax.Text = "0"
      '
      'Label11
      '
      Me.Label11.AutoSize = True
      Me.Label11.BackColor = System.Drawing.SystemColors.Control
      Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label11.Location = New System.Drawing.Point(153, 34)
      Me.Label11.Name = "Label11"
      Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label11.Size = New System.Drawing.Size(30, 14)
      Me.Label11.TabIndex = 74
      Me.Label11.Text = "Max:"
      '
      'txtPanelMin
      '
      Me.txtPanelMin.Location = New System.Drawing.Point(219, 6)
      Me.txtPanelMin.Name = "txtPanelMin"
      Me.txtPanelMin.Size = New System.Drawing.Size(42, 20)
      Me.txtPanelMin.TabIndex = 3
      Me.txtPanelMin.Text = "0"
      '
      'Label10
      '
      Me.Label10.AutoSize = True
      Me.Label10.BackColor = System.Drawing.SystemColors.Control
      Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label10.Location = New System.Drawing.Point(153, 8)
      Me.Label10.Name = "Label10"
      Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label10.Size = New System.Drawing.Size(26, 14)
      Me.Label10.TabIndex = 72
      Me.Label10.Text = "Min:"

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

      'tabBand
      '
      Me.tabBand.Controls.Add(Me.chkBandPictureTransparent)
      Me.tabBand.Controls.Add(Me.cmdBandPictureTransColor)
      Me.tabBand.Controls.Add(Me.Label13)
      Me.tabBand.Controls.Add(Me.Label64)
      Me.tabBand.Controls.Add(Me.vscBandShadowWidth)
      Me.tabBand.Controls.Add(Me.GroupBox3)
      Me.tabBand.Controls.Add(Me.Label62)
      Me.tabBand.Controls.Add(Me.Label63)
      Me.tabBand.Controls.Add(Me.vscBandFillEndColorAlpha)
      Me.tabBand.Controls.Add(Me.vscBandFillStartColorAlpha)
      Me.tabBand.Controls.Add(Me.cmbBandGradientMode)
      Me.tabBand.Controls.Add(Me.Label59)
      Me.tabBand.Controls.Add(Me.cmdBandFillEndColor)
      Me.tabBand.Controls.Add(Me.Label60)
      Me.tabBand.Controls.Add(Me.cmdBandFillStartColor)
      Me.tabBand.Controls.Add(Me.Label61)
      Me.tabBand.Controls.Add(Me.Label54)
      Me.tabBand.Controls.Add(Me.vscBandOuter)
      Me.tabBand.Controls.Add(Me.Label55)
      Me.tabBand.Controls.Add(Me.vscBandInner)
      Me.tabBand.Controls.Add(Me.cmbBandShape)
      Me.tabBand.Controls.Add(Me.Label53)
      Me.tabBand.Controls.Add(Me.vscBandPanelID)
      Me.tabBand.Controls.Add(Me.Label52)
      Me.tabBand.Controls.Add(Me.txtBandStopValue)
      Me.tabBand.Controls.Add(Me.txtBandStartValue)
      Me.tabBand.Controls.Add(Me.Label112)
      Me.tabBand.Controls.Add(Me.Label113)
      Me.tabBand.Controls.Add(Me.cmdBandPicture)
      Me.tabBand.Controls.Add(Me.lstBandCollection)
      Me.tabBand.Controls.Add(Me.cmdBandRemove)
      Me.tabBand.Controls.Add(Me.cmdBandAdd)
      Me.tabBand.Location = New System.Drawing.Point(4, 21)
      Me.tabBand.Name = "tabBand"
      Me.tabBand.Size = New System.Drawing.Size(410, 285)
      Me.tabBand.TabIndex = 7
      Me.tabBand.Text = "Band"
      Me.tabBand.UseVisualStyleBackColor = True
      '
      'chkBandPictureTransparent
      '
      Me.chkBandPictureTransparent.AutoSize = True
      Me.chkBandPictureTransparent.Location = New System.Drawing.Point(245, 179)
      Me.chkBandPictureTransparent.Name = "chkBandPictureTransparent"
      Me.chkBandPictureTransparent.Size = New System.Drawing.Size(85, 18)
      Me.chkBandPictureTransparent.TabIndex = 15
      Me.chkBandPictureTransparent.Text = "Transparent"
      Me.chkBandPictureTransparent.UseVisualStyleBackColor = True
      '
      'cmdBandPictureTransColor
      '
      Me.cmdBandPictureTransColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdBandPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdBandPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdBandPictureTransColor.Location = New System.Drawing.Point(374, 176)
      Me.cmdBandPictureTransColor.Name = "cmdBandPictureTransColor"
      Me.cmdBandPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdBandPictureTransColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdBandPictureTransColor.TabIndex = 16
      Me.cmdBandPictureTransColor.UseVisualStyleBackColor = False
      '
      'Label13
      '
      Me.Label13.AutoSize = True
      Me.Label13.BackColor = System.Drawing.SystemColors.Control
      Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label13.Location = New System.Drawing.Point(340, 180)
      Me.Label13.Name = "Label13"
      Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label13.Size = New System.Drawing.Size(35, 14)
      Me.Label13.TabIndex = 183
      Me.Label13.Text = "Color:"
      '
      'Label64
      '
      Me.Label64.AutoSize = True
      Me.Label64.BackColor = System.Drawing.SystemColors.Control
      Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label64.Location = New System.Drawing.Point(154, 258)
      Me.Label64.Name = "Label64"
      Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label64.Size = New System.Drawing.Size(78, 14)
      Me.Label64.TabIndex = 177
      Me.Label64.Text = "ShadowWidth:"
      '
      'vscBandShadowWidth
      '
      Me.vscBandShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscBandShadowWidth.Location = New System.Drawing.Point(233, 256)
      Me.vscBandShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
      Me.vscBandShadowWidth.Name = "vscBandShadowWidth"
      Me.vscBandShadowWidth.Size = New System.Drawing.Size(44, 20)
      Me.vscBandShadowWidth.TabIndex = 18
      Me.vscBandShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'GroupBox3
      '
      Me.GroupBox3.Controls.Add(Me.Label65)
      Me.GroupBox3.Controls.Add(Me.vscBandBorderColorAlpha)
      Me.GroupBox3.Controls.Add(Me.cmdBandBorderColor)
      Me.GroupBox3.Controls.Add(Me.Label66)
      Me.GroupBox3.Controls.Add(Me.Label67)
      Me.GroupBox3.Controls.Add(Me.vscBandBorderWidth)
      Me.GroupBox3.Location = New System.Drawing.Point(155, 207)
      Me.GroupBox3.Name = "GroupBox3"
      Me.GroupBox3.Size = New System.Drawing.Size(245, 43)
      Me.GroupBox3.TabIndex = 17
      Me.GroupBox3.TabStop = False
      Me.GroupBox3.Text = "Border:"
      '
      'Label65
      '
      Me.Label65.AutoSize = True
      Me.Label65.BackColor = System.Drawing.SystemColors.Control
      Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label65.Location = New System.Drawing.Point(71, 16)
      Me.Label65.Name = "Label65"
      Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label65.Size = New System.Drawing.Size(38, 14)
      Me.Label65.TabIndex = 161
      Me.Label65.Text = "Alpha:"
      '
      'vscBandBorderColorAlpha
      '
      Me.vscBandBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscBandBorderColorAlpha.Location = New System.Drawing.Point(109, 14)
      Me.vscBandBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
      Me.vscBandBorderColorAlpha.Name = "vscBandBorderColorAlpha"
      Me.vscBandBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
      Me.vscBandBorderColorAlpha.TabIndex = 1
      Me.vscBandBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'cmdBandBorderColor
      '
      Me.cmdBandBorderColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdBandBorderColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdBandBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdBandBorderColor.Location = New System.Drawing.Point(44, 14)
      Me.cmdBandBorderColor.Name = "cmdBandBorderColor"
      Me.cmdBandBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdBandBorderColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdBandBorderColor.TabIndex = 0
      Me.cmdBandBorderColor.UseVisualStyleBackColor = False
      '
      'Label66
      '
      Me.Label66.AutoSize = True
      Me.Label66.BackColor = System.Drawing.SystemColors.Control
      Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label66.Location = New System.Drawing.Point(7, 16)
      Me.Label66.Name = "Label66"
      Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label66.Size = New System.Drawing.Size(35, 14)
      Me.Label66.TabIndex = 132
      Me.Label66.Text = "Color:"
      '
      'Label67
      '
      Me.Label67.AutoSize = True
      Me.Label67.BackColor = System.Drawing.SystemColors.Control
      Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label67.Location = New System.Drawing.Point(157, 16)
      Me.Label67.Name = "Label67"
      Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label67.Size = New System.Drawing.Size(37, 14)
      Me.Label67.TabIndex = 130
      Me.Label67.Text = "Width:"
      '
      'vscBandBorderWidth
      '
      Me.vscBandBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscBandBorderWidth.Location = New System.Drawing.Point(194, 14)
      Me.vscBandBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
      Me.vscBandBorderWidth.Name = "vscBandBorderWidth"
      Me.vscBandBorderWidth.Size = New System.Drawing.Size(44, 20)
      Me.vscBandBorderWidth.TabIndex = 2
      Me.vscBandBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscBandBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
      '
      'Label62
      '
      Me.Label62.AutoSize = True
      Me.Label62.BackColor = System.Drawing.SystemColors.Control
      Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label62.Location = New System.Drawing.Point(266, 120)
      Me.Label62.Name = "Label62"
      Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label62.Size = New System.Drawing.Size(38, 14)
      Me.Label62.TabIndex = 163
      Me.Label62.Text = "Alpha:"
      '
      'Label63
      '
      Me.Label63.AutoSize = True
      Me.Label63.BackColor = System.Drawing.SystemColors.Control
      Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label63.Location = New System.Drawing.Point(266, 95)
      Me.Label63.Name = "Label63"
      Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label63.Size = New System.Drawing.Size(38, 14)
      Me.Label63.TabIndex = 162
      Me.Label63.Text = "Alpha:"
      '
      'vscBandFillEndColorAlpha
      '
      Me.vscBandFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscBandFillEndColorAlpha.Location = New System.Drawing.Point(304, 118)
      Me.vscBandFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
      Me.vscBandFillEndColorAlpha.Name = "vscBandFillEndColorAlpha"
      Me.vscBandFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
      Me.vscBandFillEndColorAlpha.TabIndex = 12
      Me.vscBandFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'vscBandFillStartColorAlpha
      '
      Me.vscBandFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscBandFillStartColorAlpha.Location = New System.Drawing.Point(304, 93)
      Me.vscBandFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
      Me.vscBandFillStartColorAlpha.Name = "vscBandFillStartColorAlpha"
      Me.vscBandFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
      Me.vscBandFillStartColorAlpha.TabIndex = 10
      Me.vscBandFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'cmbBandGradientMode
      '
      Me.cmbBandGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbBandGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
      Me.cmbBandGradientMode.Location = New System.Drawing.Point(224, 146)
      Me.cmbBandGradientMode.Name = "cmbBandGradientMode"
      Me.cmbBandGradientMode.Size = New System.Drawing.Size(76, 22)
      Me.cmbBandGradientMode.TabIndex = 13
      '
      'Label59
      '
      Me.Label59.AutoSize = True
      Me.Label59.BackColor = System.Drawing.SystemColors.Control
      Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label59.Location = New System.Drawing.Point(152, 150)
      Me.Label59.Name = "Label59"
      Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label59.Size = New System.Drawing.Size(51, 14)
      Me.Label59.TabIndex = 161
      Me.Label59.Text = "Gradient:"
      '
      'cmdBandFillEndColor
      '
      Me.cmdBandFillEndColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdBandFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdBandFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdBandFillEndColor.Location = New System.Drawing.Point(224, 120)
      Me.cmdBandFillEndColor.Name = "cmdBandFillEndColor"
      Me.cmdBandFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdBandFillEndColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdBandFillEndColor.TabIndex = 11
      Me.cmdBandFillEndColor.UseVisualStyleBackColor = False
      '
      'Label60
      '
      Me.Label60.AutoSize = True
      Me.Label60.BackColor = System.Drawing.SystemColors.Control
      Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label60.Location = New System.Drawing.Point(153, 124)
      Me.Label60.Name = "Label60"
      Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label60.Size = New System.Drawing.Size(65, 14)
      Me.Label60.TabIndex = 160
      Me.Label60.Text = "FillEndColor:"
      '
      'cmdBandFillStartColor
      '
      Me.cmdBandFillStartColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdBandFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdBandFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdBandFillStartColor.Location = New System.Drawing.Point(224, 94)
      Me.cmdBandFillStartColor.Name = "cmdBandFillStartColor"
      Me.cmdBandFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdBandFillStartColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdBandFillStartColor.TabIndex = 9
      Me.cmdBandFillStartColor.UseVisualStyleBackColor = False
      '
      'Label61
      '
      Me.Label61.AutoSize = True
      Me.Label61.BackColor = System.Drawing.SystemColors.Control
      Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label61.Location = New System.Drawing.Point(152, 97)
      Me.Label61.Name = "Label61"
      Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label61.Size = New System.Drawing.Size(70, 14)
      Me.Label61.TabIndex = 159
      Me.Label61.Text = "FillStartColor:"
      '
      'Label54
      '
      Me.Label54.AutoSize = True
      Me.Label54.BackColor = System.Drawing.SystemColors.Control
      Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label54.Location = New System.Drawing.Point(152, 62)
      Me.Label54.Name = "Label54"
      Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label54.Size = New System.Drawing.Size(37, 14)
      Me.Label54.TabIndex = 107
      Me.Label54.Text = "Outer:"
      '
      'vscBandOuter
      '
      Me.vscBandOuter.DecimalPlaces = 2
      Me.vscBandOuter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscBandOuter.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
      Me.vscBandOuter.Location = New System.Drawing.Point(202, 60)
      Me.vscBandOuter.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
      Me.vscBandOuter.Name = "vscBandOuter"
      Me.vscBandOuter.Size = New System.Drawing.Size(44, 20)
      Me.vscBandOuter.TabIndex = 6
      Me.vscBandOuter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscBandOuter.Value = New Decimal(New Integer() {1, 0, 0, 131072})
      '
      'Label55
      '
      Me.Label55.AutoSize = True
      Me.Label55.BackColor = System.Drawing.SystemColors.Control
      Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label55.Location = New System.Drawing.Point(152, 37)
      Me.Label55.Name = "Label55"
      Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label55.Size = New System.Drawing.Size(34, 14)
      Me.Label55.TabIndex = 106
      Me.Label55.Text = "Inner:"
      '
      'vscBandInner
      '
      Me.vscBandInner.DecimalPlaces = 2
      Me.vscBandInner.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscBandInner.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
      Me.vscBandInner.Location = New System.Drawing.Point(202, 35)
      Me.vscBandInner.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
      Me.vscBandInner.Name = "vscBandInner"
      Me.vscBandInner.Size = New System.Drawing.Size(44, 20)
      Me.vscBandInner.TabIndex = 5
      Me.vscBandInner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscBandInner.Value = New Decimal(New Integer() {1, 0, 0, 131072})
      '
      'cmbBandShape
      '
      Me.cmbBandShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbBandShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-RoundRect", "4-Triangle", "5-Thermometer"})
      Me.cmbBandShape.Location = New System.Drawing.Point(316, 8)
      Me.cmbBandShape.Name = "cmbBandShape"
      Me.cmbBandShape.Size = New System.Drawing.Size(84, 22)
      Me.cmbBandShape.TabIndex = 4
      '
      'Label53
      '
      Me.Label53.AutoSize = True
      Me.Label53.BackColor = System.Drawing.SystemColors.Control
      Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label53.Location = New System.Drawing.Point(254, 12)
      Me.Label53.Name = "Label53"
      Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label53.Size = New System.Drawing.Size(41, 14)
      Me.Label53.TabIndex = 103
      Me.Label53.Text = "Shape:"
      '
      'vscBandPanelID
      '
      Me.vscBandPanelID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscBandPanelID.Location = New System.Drawing.Point(202, 10)
      Me.vscBandPanelID.Name = "vscBandPanelID"
      Me.vscBandPanelID.Size = New System.Drawing.Size(44, 20)
      Me.vscBandPanelID.TabIndex = 3
      Me.vscBandPanelID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'Label52
      '
      Me.Label52.AutoSize = True
      Me.Label52.BackColor = System.Drawing.SystemColors.Control
      Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label52.Location = New System.Drawing.Point(152, 13)
      Me.Label52.Name = "Label52"
      Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label52.Size = New System.Drawing.Size(45, 14)
      Me.Label52.TabIndex = 82
      Me.Label52.Text = "PanelID:"
      '
      'txtBandStopValue
      '
      Me.txtBandStopValue.Location = New System.Drawing.Point(316, 60)
      Me.txtBandStopValue.Name = "txtBandStopValue"
      Me.txtBandStopValue.Size = New System.Drawing.Size(44, 20)
      Me.txtBandStopValue.TabIndex = 8
      Me.txtBandStopValue.Text = "0"
      '
      'txtBandStartValue
      '
      Me.txtBandStartValue.Location = New System.Drawing.Point(316, 35)
      Me.txtBandStartValue.Name = "txtBandStartValue"
      Me.txtBandStartValue.Size = New System.Drawing.Size(44, 20)
      Me.txtBandStartValue.TabIndex = 7
      Me.txtBandStartValue.Text = "0"
      '
      'Label112
      '
      Me.Label112.AutoSize = True
      Me.Label112.BackColor = System.Drawing.SystemColors.Control
      Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label112.Location = New System.Drawing.Point(254, 62)
      Me.Label112.Name = "Label112"
      Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label112.Size = New System.Drawing.Size(60, 14)
      Me.Label112.TabIndex = 65
      Me.Label112.Text = "StopValue:"
      '
      'Label113
      '
      Me.Label113.AutoSize = True
      Me.Label113.BackColor = System.Drawing.SystemColors.Control
      Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label113.Location = New System.Drawing.Point(254, 37)
      Me.Label113.Name = "Label113"
      Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label113.Size = New System.Drawing.Size(61, 14)
      Me.Label113.TabIndex = 64
      Me.Label113.Text = "StartValue:"
      '
      'cmdBandPicture
      '
      Me.cmdBandPicture.BackColor = System.Drawing.SystemColors.Control
      Me.cmdBandPicture.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdBandPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.cmdBandPicture.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdBandPicture.Location = New System.Drawing.Point(155, 175)
      Me.cmdBandPicture.Name = "cmdBandPicture"
      Me.cmdBandPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdBandPicture.Size = New System.Drawing.Size(70, 23)
      Me.cmdBandPicture.TabIndex = 14
      Me.cmdBandPicture.Text = "Picture"
      Me.cmdBandPicture.UseVisualStyleBackColor = False
      '
      'lstBandCollection
      '
      Me.lstBandCollection.ItemHeight = 14
      Me.lstBandCollection.Location = New System.Drawing.Point(6, 8)
      Me.lstBandCollection.Name = "lstBandCollection"
      Me.lstBandCollection.Size = New System.Drawing.Size(140, 242)
      Me.lstBandCollection.TabIndex = 0
      '
      'cmdBandRemove
      '
      Me.cmdBandRemove.Location = New System.Drawing.Point(76, 256)
      Me.cmdBandRemove.Name = "cmdBandRemove"
      Me.cmdBandRemove.Size = New System.Drawing.Size(70, 22)
      Me.cmdBandRemove.TabIndex = 2
      Me.cmdBandRemove.Text = "Remove"
      '
      'cmdBandAdd
      '
      Me.cmdBandAdd.Location = New System.Drawing.Point(6, 256)
      Me.cmdBandAdd.Name = "cmdBandAdd"
      Me.cmdBandAdd.Size = New System.Drawing.Size(70, 22)
      Me.cmdBandAdd.TabIndex = 1
      Me.cmdBandAdd.Text = "Add"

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
      Me.tabTicProperty.Controls.Add(Me.pagTicAppearance)
      Me.tabTicProperty.Location = New System.Drawing.Point(148, 6)
      Me.tabTicProperty.Name = "tabTicProperty"
      Me.tabTicProperty.SelectedIndex = 0
      Me.tabTicProperty.Size = New System.Drawing.Size(262, 270)
      Me.tabTicProperty.TabIndex = 81
      '
      'pagTicGeneral
      '
      Me.pagTicGeneral.Controls.Add(Me.txtTicMinNumber)
      Me.pagTicGeneral.Controls.Add(Me.vscTicPanelID)
      Me.pagTicGeneral.Controls.Add(Me.Label27)
      Me.pagTicGeneral.Controls.Add(Me.Label21)
      Me.pagTicGeneral.Controls.Add(Me.GroupBox1)
      Me.pagTicGeneral.Controls.Add(Me.chkTicNumerical)
      Me.pagTicGeneral.Controls.Add(Me.txtTicMaxNumber)
      Me.pagTicGeneral.Controls.Add(Me.txtTicStopValue)
      Me.pagTicGeneral.Controls.Add(Me.Label23)
      Me.pagTicGeneral.Controls.Add(Me.txtTicStartValue)
      Me.pagTicGeneral.Controls.Add(Me.Label20)
      Me.pagTicGeneral.Controls.Add(Me.Label22)
      Me.pagTicGeneral.Location = New System.Drawing.Point(4, 23)
      Me.pagTicGeneral.Name = "pagTicGeneral"
      Me.pagTicGeneral.Padding = New System.Windows.Forms.Padding(3)
      Me.pagTicGeneral.Size = New System.Drawing.Size(254, 243)
      Me.pagTicGeneral.TabIndex = 1
      Me.pagTicGeneral.Text = "General"
      Me.pagTicGeneral.UseVisualStyleBackColor = True
      '
      'txtTicMinNumber
      '
      Me.txtTicMinNumber.Location = New System.Drawing.Point(72, 34)
      Me.txtTicMinNumber.Name = "txtTicMinNumber"
      Me.txtTicMinNumber.Size = New System.Drawing.Size(42, 20)
      Me.txtTicMinNumber.TabIndex = 4
      Me.txtTicMinNumber.Text = "0"
      '
      'vscTicPanelID
      '
      Me.vscTicPanelID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicPanelID.Location = New System.Drawing.Point(72, 12)
      Me.vscTicPanelID.Name = "vscTicPanelID"
      Me.vscTicPanelID.Size = New System.Drawing.Size(42, 20)
      Me.vscTicPanelID.TabIndex = 3
      Me.vscTicPanelID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'Label27
      '
      Me.Label27.AutoSize = True
      Me.Label27.BackColor = System.Drawing.SystemColors.Control
      Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label27.Location = New System.Drawing.Point(6, 14)
      Me.Label27.Name = "Label27"
      Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label27.Size = New System.Drawing.Size(45, 14)
      Me.Label27.TabIndex = 80
      Me.Label27.Text = "PanelID:"
      '
      'Label21
      '
      Me.Label21.AutoSize = True
      Me.Label21.BackColor = System.Drawing.SystemColors.Control
      Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label21.Location = New System.Drawing.Point(6, 36)
      Me.Label21.Name = "Label21"
      Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label21.Size = New System.Drawing.Size(63, 14)
      Me.Label21.TabIndex = 70
      Me.Label21.Text = "MinNumber:"
      '
      'GroupBox1
      '
      Me.GroupBox1.Controls.Add(Me.txtTicNumberFormat)
      Me.GroupBox1.Controls.Add(Me.Label19)
      Me.GroupBox1.Controls.Add(Me.cmdTicNumberFont)
      Me.GroupBox1.Controls.Add(Me.Label35)
      Me.GroupBox1.Controls.Add(Me.vscTicNumberPosition)
      Me.GroupBox1.Controls.Add(Me.cmdTicNumberColor)
      Me.GroupBox1.Controls.Add(Me.Label36)
      Me.GroupBox1.Location = New System.Drawing.Point(9, 103)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(185, 70)
      Me.GroupBox1.TabIndex = 9
      Me.GroupBox1.TabStop = False
      Me.GroupBox1.Text = "Number:"
      '
      'txtTicNumberFormat
      '
      Me.txtTicNumberFormat.Location = New System.Drawing.Point(134, 40)
      Me.txtTicNumberFormat.Name = "txtTicNumberFormat"
      Me.txtTicNumberFormat.Size = New System.Drawing.Size(44, 20)
      Me.txtTicNumberFormat.TabIndex = 3
      Me.txtTicNumberFormat.Text = "#0"
      '
      'Label19
      '
      Me.Label19.AutoSize = True
      Me.Label19.BackColor = System.Drawing.SystemColors.Control
      Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label19.Location = New System.Drawing.Point(84, 42)
      Me.Label19.Name = "Label19"
      Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label19.Size = New System.Drawing.Size(43, 14)
      Me.Label19.TabIndex = 86
      Me.Label19.Text = "Format:"
      '
      'cmdTicNumberFont
      '
      Me.cmdTicNumberFont.BackColor = System.Drawing.SystemColors.Control
      Me.cmdTicNumberFont.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdTicNumberFont.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdTicNumberFont.Location = New System.Drawing.Point(9, 39)
      Me.cmdTicNumberFont.Name = "cmdTicNumberFont"
      Me.cmdTicNumberFont.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdTicNumberFont.Size = New System.Drawing.Size(61, 23)
      Me.cmdTicNumberFont.TabIndex = 1
      Me.cmdTicNumberFont.Text = "Font..."
      Me.cmdTicNumberFont.UseVisualStyleBackColor = False
      '
      'Label35
      '
      Me.Label35.AutoSize = True
      Me.Label35.BackColor = System.Drawing.SystemColors.Control
      Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label35.Location = New System.Drawing.Point(84, 16)
      Me.Label35.Name = "Label35"
      Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label35.Size = New System.Drawing.Size(47, 14)
      Me.Label35.TabIndex = 67
      Me.Label35.Text = "Position:"
      '
      'vscTicNumberPosition
      '
      Me.vscTicNumberPosition.DecimalPlaces = 2
      Me.vscTicNumberPosition.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicNumberPosition.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
      Me.vscTicNumberPosition.Location = New System.Drawing.Point(134, 14)
      Me.vscTicNumberPosition.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
      Me.vscTicNumberPosition.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
      Me.vscTicNumberPosition.Name = "vscTicNumberPosition"
      Me.vscTicNumberPosition.Size = New System.Drawing.Size(44, 20)
      Me.vscTicNumberPosition.TabIndex = 2
      Me.vscTicNumberPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscTicNumberPosition.Value = New Decimal(New Integer() {1, 0, 0, 131072})
      '
      'cmdTicNumberColor
      '
      Me.cmdTicNumberColor.BackColor = System.Drawing.SystemColors.Control
      Me.cmdTicNumberColor.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmdTicNumberColor.ForeColor = System.Drawing.SystemColors.ControlText
      Me.cmdTicNumberColor.Location = New System.Drawing.Point(44, 14)
      Me.cmdTicNumberColor.Name = "cmdTicNumberColor"
      Me.cmdTicNumberColor.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmdTicNumberColor.Size = New System.Drawing.Size(26, 22)
      Me.cmdTicNumberColor.TabIndex = 0
      Me.cmdTicNumberColor.UseVisualStyleBackColor = False
      '
      'Label36
      '
      Me.Label36.AutoSize = True
      Me.Label36.BackColor = System.Drawing.SystemColors.Control
      Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label36.Location = New System.Drawing.Point(8, 18)
      Me.Label36.Name = "Label36"
      Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label36.Size = New System.Drawing.Size(35, 14)
      Me.Label36.TabIndex = 65
      Me.Label36.Text = "Color:"
      '
      'chkTicNumerical
      '
      Me.chkTicNumerical.Location = New System.Drawing.Point(10, 87)
      Me.chkTicNumerical.Name = "chkTicNumerical"
      Me.chkTicNumerical.Size = New System.Drawing.Size(74, 18)
      Me.chkTicNumerical.TabIndex = 8
      Me.chkTicNumerical.Text = "Numerical"
      '
      'txtTicMaxNumber
      '
      Me.txtTicMaxNumber.Location = New System.Drawing.Point(72, 56)
      Me.txtTicMaxNumber.Name = "txtTicMaxNumber"
      Me.txtTicMaxNumber.Size = New System.Drawing.Size(42, 20)
      Me.txtTicMaxNumber.TabIndex = 5
      Me.txtTicMaxNumber.Text = "0"
      '
      'txtTicStopValue
      '
      Me.txtTicStopValue.Location = New System.Drawing.Point(182, 56)
      Me.txtTicStopValue.Name = "txtTicStopValue"
      Me.txtTicStopValue.Size = New System.Drawing.Size(42, 20)
      Me.txtTicStopValue.TabIndex = 7
      Me.txtTicStopValue.Text = "0"
      '
      'Label23
      '
      Me.Label23.AutoSize = True
      Me.Label23.BackColor = System.Drawing.SystemColors.Control
      Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label23.Location = New System.Drawing.Point(122, 58)
      Me.Label23.Name = "Label23"
      Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label23.Size = New System.Drawing.Size(60, 14)
      Me.Label23.TabIndex = 76
      Me.Label23.Text = "StopValue:"
      '
      'txtTicStartValue
      '
      Me.txtTicStartValue.Location = New System.Drawing.Point(182, 34)
      Me.txtTicStartValue.Name = "txtTicStartValue"
      Me.txtTicStartValue.Size = New System.Drawing.Size(42, 20)
      Me.txtTicStartValue.TabIndex = 6
      Me.txtTicStartValue.Text = "0"
      '
      'Label20
      '
      Me.Label20.AutoSize = True
      Me.Label20.BackColor = System.Drawing.SystemColors.Control
      Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label20.Location = New System.Drawing.Point(6, 58)
      Me.Label20.Name = "Label20"
      Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label20.Size = New System.Drawing.Size(67, 14)
      Me.Label20.TabIndex = 72
      Me.Label20.Text = "MaxNumber:"
      '
      'Label22
      '
      Me.Label22.AutoSize = True
      Me.Label22.BackColor = System.Drawing.SystemColors.Control
      Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label22.Location = New System.Drawing.Point(122, 36)
      Me.Label22.Name = "Label22"
      Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label22.Size = New System.Drawing.Size(61, 14)
      Me.Label22.TabIndex = 74
      Me.Label22.Text = "StartValue:"
      '
      'pagTicTic
      '
      Me.pagTicTic.Controls.Add(Me.chkTicMajorTicVisible)
      Me.pagTicTic.Controls.Add(Me.vscTicMajorTicNum)
      Me.pagTicTic.Controls.Add(Me.Label77)
      Me.pagTicTic.Controls.Add(Me.vscTicWidth)
      Me.pagTicTic.Controls.Add(Me.Label26)
      Me.pagTicTic.Controls.Add(Me.vscTicInner)
      Me.pagTicTic.Controls.Add(Me.cmbTicShape)
      Me.pagTicTic.Controls.Add(Me.Label18)
      Me.pagTicTic.Controls.Add(Me.Label25)
      Me.pagTicTic.Controls.Add(Me.vscTicOuter)
      Me.pagTicTic.Controls.Add(Me.txtTicNum)
      Me.pagTicTic.Controls.Add(Me.Label12)
      Me.pagTicTic.Controls.Add(Me.Label24)
      Me.pagTicTic.Location = New System.Drawing.Point(4, 23)
      Me.pagTicTic.Name = "pagTicTic"
      Me.pagTicTic.Padding = New System.Windows.Forms.Padding(3)
      Me.pagTicTic.Size = New System.Drawing.Size(254, 243)
      Me.pagTicTic.TabIndex = 3
      Me.pagTicTic.Text = "Tic"
      Me.pagTicTic.UseVisualStyleBackColor = True
      '
      'chkTicMajorTicVisible
      '
      Me.chkTicMajorTicVisible.Location = New System.Drawing.Point(12, 113)
      Me.chkTicMajorTicVisible.Name = "chkTicMajorTicVisible"
      Me.chkTicMajorTicVisible.Size = New System.Drawing.Size(102, 24)
      Me.chkTicMajorTicVisible.TabIndex = 6
      Me.chkTicMajorTicVisible.Text = "MajorTicVisible"
      '
      'vscTicMajorTicNum
      '
      Me.vscTicMajorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicMajorTicNum.Location = New System.Drawing.Point(78, 89)
      Me.vscTicMajorTicNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
      Me.vscTicMajorTicNum.Name = "vscTicMajorTicNum"
      Me.vscTicMajorTicNum.Size = New System.Drawing.Size(42, 20)
      Me.vscTicMajorTicNum.TabIndex = 5
      Me.vscTicMajorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscTicMajorTicNum.Value = New Decimal(New Integer() {2, 0, 0, 0})
      '
      'Label77
      '
      Me.Label77.AutoSize = True
      Me.Label77.BackColor = System.Drawing.SystemColors.Control
      Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label77.Location = New System.Drawing.Point(9, 91)
      Me.Label77.Name = "Label77"
      Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label77.Size = New System.Drawing.Size(71, 14)
      Me.Label77.TabIndex = 101
      Me.Label77.Text = "MajorTicNum:"
      '
      'vscTicWidth
      '
      Me.vscTicWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicWidth.Location = New System.Drawing.Point(51, 32)
      Me.vscTicWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
      Me.vscTicWidth.Name = "vscTicWidth"
      Me.vscTicWidth.Size = New System.Drawing.Size(42, 20)
      Me.vscTicWidth.TabIndex = 1
      Me.vscTicWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscTicWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
      '
      'Label26
      '
      Me.Label26.AutoSize = True
      Me.Label26.BackColor = System.Drawing.SystemColors.Control
      Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label26.Location = New System.Drawing.Point(9, 34)
      Me.Label26.Name = "Label26"
      Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label26.Size = New System.Drawing.Size(37, 14)
      Me.Label26.TabIndex = 82
      Me.Label26.Text = "Width:"
      '
      'vscTicInner
      '
      Me.vscTicInner.DecimalPlaces = 2
      Me.vscTicInner.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicInner.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
      Me.vscTicInner.Location = New System.Drawing.Point(166, 9)
      Me.vscTicInner.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
      Me.vscTicInner.Name = "vscTicInner"
      Me.vscTicInner.Size = New System.Drawing.Size(44, 20)
      Me.vscTicInner.TabIndex = 3
      Me.vscTicInner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscTicInner.Value = New Decimal(New Integer() {1, 0, 0, 131072})
      '
      'cmbTicShape
      '
      Me.cmbTicShape.BackColor = System.Drawing.SystemColors.Window
      Me.cmbTicShape.Cursor = System.Windows.Forms.Cursors.Default
      Me.cmbTicShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbTicShape.ForeColor = System.Drawing.SystemColors.WindowText
      Me.cmbTicShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-Triangle", "4-Diamond", "5-Trapezoid", "6-Wedge", "7-Star"})
      Me.cmbTicShape.Location = New System.Drawing.Point(51, 54)
      Me.cmbTicShape.Name = "cmbTicShape"
      Me.cmbTicShape.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.cmbTicShape.Size = New System.Drawing.Size(83, 22)
      Me.cmbTicShape.TabIndex = 2
      '
      'Label18
      '
      Me.Label18.AutoSize = True
      Me.Label18.BackColor = System.Drawing.SystemColors.Control
      Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label18.Location = New System.Drawing.Point(124, 11)
      Me.Label18.Name = "Label18"
      Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label18.Size = New System.Drawing.Size(34, 14)
      Me.Label18.TabIndex = 58
      Me.Label18.Text = "Inner:"
      '
      'Label25
      '
      Me.Label25.AutoSize = True
      Me.Label25.BackColor = System.Drawing.SystemColors.Control
      Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label25.Location = New System.Drawing.Point(9, 57)
      Me.Label25.Name = "Label25"
      Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label25.Size = New System.Drawing.Size(41, 14)
      Me.Label25.TabIndex = 80
      Me.Label25.Text = "Shape:"
      '
      'vscTicOuter
      '
      Me.vscTicOuter.DecimalPlaces = 2
      Me.vscTicOuter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.vscTicOuter.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
      Me.vscTicOuter.Location = New System.Drawing.Point(166, 31)
      Me.vscTicOuter.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
      Me.vscTicOuter.Name = "vscTicOuter"
      Me.vscTicOuter.Size = New System.Drawing.Size(44, 20)
      Me.vscTicOuter.TabIndex = 4
      Me.vscTicOuter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      Me.vscTicOuter.Value = New Decimal(New Integer() {1, 0, 0, 131072})
      '
      'txtTicNum
      '
      Me.txtTicNum.Location = New System.Drawing.Point(51, 10)
      Me.txtTicNum.Name = "txtTicNum"
      Me.txtTicNum.Size = New System.Drawing.Size(42, 20)
      Me.txtTicNum.TabIndex = 0
      Me.txtTicNum.Text = "0"
      '
      'Label12
      '
      Me.Label12.AutoSize = True
      Me.Label12.BackColor = System.Drawing.SystemColors.Control
      Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label12.Location = New System.Drawing.Point(124, 33)
      Me.Label12.Name = "Label12"
      Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.Label12.Size = New System.Drawing.Size(37, 14)
      Me.Label12.TabIndex = 67
      Me.Label12.Text = "Outer:"
      '
      'Label24
      '
      Me.Label24.AutoSize = True
      Me.Label24.BackColor = System.Drawing.SystemColors.Control
      Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
      Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label24.Location = New System.Drawing.Point(9, 12)
      Me.Label24.Name = "Label24"
      Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
   End Sub

#End Region

End Class
