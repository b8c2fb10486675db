Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Label68.Location = New System.Drawing.Point(157, 62)
        Label68.Name = "Label68"
        Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label68.Size = New System.Drawing.Size(38, 14)
        Label68.TabIndex = 65
        Label68.Text = "LastX:"
        pagVariablePoint.Controls.Add(GroupBox2)
        pagVariablePoint.Controls.Add(Label155)
        pagVariablePoint.Controls.Add(vscVarPointShadowWidth)
        pagVariablePoint.Controls.Add(Label64)
        pagVariablePoint.Controls.Add(vscVarPointFillEndColorAlpha)
        pagVariablePoint.Controls.Add(Label151)
        pagVariablePoint.Controls.Add(vscVarPointFillStartColorAlpha)
        pagVariablePoint.Controls.Add(cmbVarPointGradientMode)
        pagVariablePoint.Controls.Add(Label152)
        pagVariablePoint.Controls.Add(cmdVarPointFillEndColor)
        pagVariablePoint.Controls.Add(Label153)
        pagVariablePoint.Controls.Add(cmdVarPointFillStartColor)
        pagVariablePoint.Controls.Add(Label154)
        pagVariablePoint.Controls.Add(cmbVarPointShape)
        pagVariablePoint.Controls.Add(vscVarPointSize)
        pagVariablePoint.Controls.Add(Label63)
        pagVariablePoint.Controls.Add(Label65)
        pagVariablePoint.Location = New System.Drawing.Point(4, 23)
        pagVariablePoint.Name = "pagVariablePoint"
        pagVariablePoint.Padding = New System.Windows.Forms.Padding(3)
        pagVariablePoint.Size = New System.Drawing.Size(256, 244)
        pagVariablePoint.TabIndex = 1
        pagVariablePoint.Text = "Point"
        pagVariablePoint.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Label66)
        GroupBox2.Controls.Add(vscVarPointBorderColorAlpha)
        GroupBox2.Controls.Add(cmdVarPointBorderColor)
        GroupBox2.Controls.Add(Label156)
        GroupBox2.Controls.Add(Label157)
        GroupBox2.Controls.Add(vscVarPointBorderWidth)
        GroupBox2.Location = New System.Drawing.Point(14, 144)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(174, 68)
        GroupBox2.TabIndex = 7
        GroupBox2.TabStop = False
        GroupBox2.Text = "Border:"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.BackColor = System.Drawing.SystemColors.Control
        Label66.Cursor = System.Windows.Forms.Cursors.Default
        Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Label66.Location = New System.Drawing.Point(85, 16)
        Label66.Name = "Label66"
        Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label66.Size = New System.Drawing.Size(38, 14)
        Label66.TabIndex = 161
        Label66.Text = "Alpha:"
        '
        'vscVarPointBorderColorAlpha
        '
        vscVarPointBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarPointBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        vscVarPointBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        vscVarPointBorderColorAlpha.Name = "vscVarPointBorderColorAlpha"
        vscVarPointBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        vscVarPointBorderColorAlpha.TabIndex = 1
        vscVarPointBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdVarPointBorderColor
        '
        cmdVarPointBorderColor.BackColor = System.Drawing.SystemColors.Control
        cmdVarPointBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdVarPointBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdVarPointBorderColor.Location = New System.Drawing.Point(44, 14)
        cmdVarPointBorderColor.Name = "cmdVarPointBorderColor"
        cmdVarPointBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdVarPointBorderColor.Size = New System.Drawing.Size(26, 22)
        cmdVarPointBorderColor.TabIndex = 0
        cmdVarPointBorderColor.UseVisualStyleBackColor = False
        '
        'Label156
        '
        Label156.AutoSize = True
        Label156.BackColor = System.Drawing.SystemColors.Control
        Label156.Cursor = System.Windows.Forms.Cursors.Default
        Label156.ForeColor = System.Drawing.SystemColors.ControlText
        Label156.Location = New System.Drawing.Point(7, 16)
        Label156.Name = "Label156"
        Label156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label156.Size = New System.Drawing.Size(35, 14)
        Label156.TabIndex = 132
        Label156.Text = "Color:"
        '
        'Label157
        '
        Label157.AutoSize = True
        Label157.BackColor = System.Drawing.SystemColors.Control
        Label157.Cursor = System.Windows.Forms.Cursors.Default
        Label157.ForeColor = System.Drawing.SystemColors.ControlText
        Label157.Location = New System.Drawing.Point(7, 42)
        Label157.Name = "Label157"
        Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label157.Size = New System.Drawing.Size(37, 14)
        Label157.TabIndex = 130
        Label157.Text = "Width:"
        '
        'vscVarPointBorderWidth
        '
        vscVarPointBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarPointBorderWidth.Location = New System.Drawing.Point(44, 40)
        vscVarPointBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscVarPointBorderWidth.Name = "vscVarPointBorderWidth"
        vscVarPointBorderWidth.Size = New System.Drawing.Size(44, 20)
        vscVarPointBorderWidth.TabIndex = 2
        vscVarPointBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscVarPointBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label155
        '
        Label155.AutoSize = True
        Label155.BackColor = System.Drawing.SystemColors.Control
        Label155.Cursor = System.Windows.Forms.Cursors.Default
        Label155.ForeColor = System.Drawing.SystemColors.ControlText
        Label155.Location = New System.Drawing.Point(14, 220)
        Label155.Name = "Label155"
        Label155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label155.Size = New System.Drawing.Size(78, 14)
        Label155.TabIndex = 208
        Label155.Text = "ShadowWidth:"
        '
        'vscVarPointShadowWidth
        '
        vscVarPointShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarPointShadowWidth.Location = New System.Drawing.Point(93, 218)
        vscVarPointShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscVarPointShadowWidth.Name = "vscVarPointShadowWidth"
        vscVarPointShadowWidth.Size = New System.Drawing.Size(44, 20)
        vscVarPointShadowWidth.TabIndex = 8
        vscVarPointShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.BackColor = System.Drawing.SystemColors.Control
        Label64.Cursor = System.Windows.Forms.Cursors.Default
        Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Label64.Location = New System.Drawing.Point(119, 97)
        Label64.Name = "Label64"
        Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label64.Size = New System.Drawing.Size(38, 14)
        Label64.TabIndex = 206
        Label64.Text = "Alpha:"
        '
        'vscVarPointFillEndColorAlpha
        '
        vscVarPointFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarPointFillEndColorAlpha.Location = New System.Drawing.Point(159, 95)
        vscVarPointFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        vscVarPointFillEndColorAlpha.Name = "vscVarPointFillEndColorAlpha"
        vscVarPointFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        vscVarPointFillEndColorAlpha.TabIndex = 5
        vscVarPointFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label151
        '
        Label151.AutoSize = True
        Label151.BackColor = System.Drawing.SystemColors.Control
        Label151.Cursor = System.Windows.Forms.Cursors.Default
        Label151.ForeColor = System.Drawing.SystemColors.ControlText
        Label151.Location = New System.Drawing.Point(119, 70)
        Label151.Name = "Label151"
        Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label151.Size = New System.Drawing.Size(38, 14)
        Label151.TabIndex = 205
        Label151.Text = "Alpha:"
        '
        'vscVarPointFillStartColorAlpha
        '
        vscVarPointFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarPointFillStartColorAlpha.Location = New System.Drawing.Point(159, 68)
        vscVarPointFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        vscVarPointFillStartColorAlpha.Name = "vscVarPointFillStartColorAlpha"
        vscVarPointFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        vscVarPointFillStartColorAlpha.TabIndex = 3
        vscVarPointFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbVarPointGradientMode
        '
        cmbVarPointGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbVarPointGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        cmbVarPointGradientMode.Location = New System.Drawing.Point(82, 121)
        cmbVarPointGradientMode.Name = "cmbVarPointGradientMode"
        cmbVarPointGradientMode.Size = New System.Drawing.Size(81, 22)
        cmbVarPointGradientMode.TabIndex = 6
        '
        'Label152
        '
        Label152.AutoSize = True
        Label152.BackColor = System.Drawing.SystemColors.Control
        Label152.Cursor = System.Windows.Forms.Cursors.Default
        Label152.ForeColor = System.Drawing.SystemColors.ControlText
        Label152.Location = New System.Drawing.Point(11, 123)
        Label152.Name = "Label152"
        Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label152.Size = New System.Drawing.Size(51, 14)
        Label152.TabIndex = 204
        Label152.Text = "Gradient:"
        '
        'cmdVarPointFillEndColor
        '
        cmdVarPointFillEndColor.BackColor = System.Drawing.SystemColors.Control
        cmdVarPointFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdVarPointFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdVarPointFillEndColor.Location = New System.Drawing.Point(82, 94)
        cmdVarPointFillEndColor.Name = "cmdVarPointFillEndColor"
        cmdVarPointFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdVarPointFillEndColor.Size = New System.Drawing.Size(26, 22)
        cmdVarPointFillEndColor.TabIndex = 4
        cmdVarPointFillEndColor.UseVisualStyleBackColor = False
        '
        'Label153
        '
        Label153.AutoSize = True
        Label153.BackColor = System.Drawing.SystemColors.Control
        Label153.Cursor = System.Windows.Forms.Cursors.Default
        Label153.ForeColor = System.Drawing.SystemColors.ControlText
        Label153.Location = New System.Drawing.Point(11, 97)
        Label153.Name = "Label153"
        Label153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label153.Size = New System.Drawing.Size(65, 14)
        Label153.TabIndex = 203
        Label153.Text = "FillEndColor:"
        '
        'cmdVarPointFillStartColor
        '
        cmdVarPointFillStartColor.BackColor = System.Drawing.SystemColors.Control
        cmdVarPointFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdVarPointFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdVarPointFillStartColor.Location = New System.Drawing.Point(82, 67)
        cmdVarPointFillStartColor.Name = "cmdVarPointFillStartColor"
        cmdVarPointFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdVarPointFillStartColor.Size = New System.Drawing.Size(26, 22)
        cmdVarPointFillStartColor.TabIndex = 2
        cmdVarPointFillStartColor.UseVisualStyleBackColor = False
        '
        'Label154
        '
        Label154.AutoSize = True
        Label154.BackColor = System.Drawing.SystemColors.Control
        Label154.Cursor = System.Windows.Forms.Cursors.Default
        Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Label154.Location = New System.Drawing.Point(11, 70)
        Label154.Name = "Label154"
        Label154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label154.Size = New System.Drawing.Size(70, 14)
        Label154.TabIndex = 202
        Label154.Text = "FillStartColor:"
        '
        'cmbVarPointShape
        '
        cmbVarPointShape.BackColor = System.Drawing.SystemColors.Window
        cmbVarPointShape.Cursor = System.Windows.Forms.Cursors.Default
        cmbVarPointShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbVarPointShape.ForeColor = System.Drawing.SystemColors.WindowText
        cmbVarPointShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-Diamond", "4-+ shape", "5-x shape"})
        cmbVarPointShape.Location = New System.Drawing.Point(82, 14)
        cmbVarPointShape.Name = "cmbVarPointShape"
        cmbVarPointShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmbVarPointShape.Size = New System.Drawing.Size(74, 22)
        cmbVarPointShape.TabIndex = 0
        '
        'vscVarPointSize
        '
        vscVarPointSize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarPointSize.Location = New System.Drawing.Point(82, 41)
        vscVarPointSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        vscVarPointSize.Name = "vscVarPointSize"
        vscVarPointSize.Size = New System.Drawing.Size(42, 20)
        vscVarPointSize.TabIndex = 1
        vscVarPointSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscVarPointSize.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.BackColor = System.Drawing.SystemColors.Control
        Label63.Cursor = System.Windows.Forms.Cursors.Default
        Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Label63.Location = New System.Drawing.Point(10, 17)
        Label63.Name = "Label63"
        Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label63.Size = New System.Drawing.Size(41, 14)
        Label63.TabIndex = 61
        Label63.Text = "Shape:"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.BackColor = System.Drawing.SystemColors.Control
        Label65.Cursor = System.Windows.Forms.Cursors.Default
        Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Label65.Location = New System.Drawing.Point(10, 43)
        Label65.Name = "Label65"
        Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label65.Size = New System.Drawing.Size(31, 14)
        Label65.TabIndex = 65
        Label65.Text = "Size:"
        '
        'lstVarCollection
        '
        lstVarCollection.ItemHeight = 14
        lstVarCollection.Location = New System.Drawing.Point(4, 6)
        lstVarCollection.Name = "lstVarCollection"
        lstVarCollection.Size = New System.Drawing.Size(140, 242)
        lstVarCollection.TabIndex = 0
        '
        'cmdVarRemove
        '
        cmdVarRemove.Location = New System.Drawing.Point(74, 255)
        cmdVarRemove.Name = "cmdVarRemove"
        cmdVarRemove.Size = New System.Drawing.Size(70, 22)
        cmdVarRemove.TabIndex = 2
        cmdVarRemove.Text = "Remove"
        '
        'cmdVarAdd
        '
        cmdVarAdd.Location = New System.Drawing.Point(4, 255)
        cmdVarAdd.Name = "cmdVarAdd"
        cmdVarAdd.Size = New System.Drawing.Size(70, 22)
        cmdVarAdd.TabIndex = 1
        cmdVarAdd.Text = "Add"
        '
        'tabXAxis
        '
        tabXAxis.Controls.Add(cmdXLabelColor)
        tabXAxis.Controls.Add(chkXGridVisible)
        tabXAxis.Controls.Add(vscXMinorTicNum)
        tabXAxis.Controls.Add(Label115)
        tabXAxis.Controls.Add(vscXMajorTicNum)
        tabXAxis.Controls.Add(Label116)
        tabXAxis.Controls.Add(chkXSliderVisible)
        tabXAxis.Controls.Add(txtXDisplayMax)
        tabXAxis.Controls.Add(Label107)
        tabXAxis.Controls.Add(txtXDisplayMin)
        tabXAxis.Controls.Add(Label108)
        tabXAxis.Controls.Add(txtXMax)
        tabXAxis.Controls.Add(Label109)
        tabXAxis.Controls.Add(txtXMin)
        tabXAxis.Controls.Add(Label110)
        tabXAxis.Controls.Add(cmbXDataType)
        tabXAxis.Controls.Add(Label111)
        tabXAxis.Controls.Add(chkXLabelVisible)
        tabXAxis.Controls.Add(txtXLabelFormat)
        tabXAxis.Controls.Add(Label97)
        tabXAxis.Controls.Add(cmbXLabelAlign)
        tabXAxis.Controls.Add(Label98)
        tabXAxis.Controls.Add(vscXLabelOffset)
        tabXAxis.Controls.Add(Label105)
        tabXAxis.Controls.Add(cmdXLabelFont)
        tabXAxis.Controls.Add(Label106)
        tabXAxis.Location = New System.Drawing.Point(4, 21)
        tabXAxis.Name = "tabXAxis"
        tabXAxis.Size = New System.Drawing.Size(410, 285)
        tabXAxis.TabIndex = 9
        tabXAxis.Text = "X-Axis"
        tabXAxis.UseVisualStyleBackColor = True
        '
        'cmdXLabelColor
        '
        cmdXLabelColor.BackColor = System.Drawing.SystemColors.Control
        cmdXLabelColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdXLabelColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdXLabelColor.Location = New System.Drawing.Point(262, 16)
        cmdXLabelColor.Name = "cmdXLabelColor"
        cmdXLabelColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdXLabelColor.Size = New System.Drawing.Size(26, 22)
        cmdXLabelColor.TabIndex = 9
        cmdXLabelColor.UseVisualStyleBackColor = False
        '
        'chkXGridVisible
        '
        chkXGridVisible.Location = New System.Drawing.Point(23, 176)
        chkXGridVisible.Name = "chkXGridVisible"
        chkXGridVisible.Size = New System.Drawing.Size(86, 16)
        chkXGridVisible.TabIndex = 7
        chkXGridVisible.Text = "XGridVisible"
        '
        'vscXMinorTicNum
        '
        vscXMinorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscXMinorTicNum.Location = New System.Drawing.Point(102, 152)
        vscXMinorTicNum.Name = "vscXMinorTicNum"
        vscXMinorTicNum.Size = New System.Drawing.Size(44, 20)
        vscXMinorTicNum.TabIndex = 6
        vscXMinorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.BackColor = System.Drawing.SystemColors.Control
        Label115.Cursor = System.Windows.Forms.Cursors.Default
        Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Label115.Location = New System.Drawing.Point(22, 154)
        Label115.Name = "Label115"
        Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label115.Size = New System.Drawing.Size(78, 14)
        Label115.TabIndex = 89
        Label115.Text = "XMinorTicNum:"
        '
        'vscXMajorTicNum
        '
        vscXMajorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscXMajorTicNum.Location = New System.Drawing.Point(102, 130)
        vscXMajorTicNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        vscXMajorTicNum.Name = "vscXMajorTicNum"
        vscXMajorTicNum.Size = New System.Drawing.Size(44, 20)
        vscXMajorTicNum.TabIndex = 5
        vscXMajorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscXMajorTicNum.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.BackColor = System.Drawing.SystemColors.Control
        Label116.Cursor = System.Windows.Forms.Cursors.Default
        Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Label116.Location = New System.Drawing.Point(22, 132)
        Label116.Name = "Label116"
        Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label116.Size = New System.Drawing.Size(78, 14)
        Label116.TabIndex = 88
        Label116.Text = "XMajorTicNum:"
        '
        'chkXSliderVisible
        '
        chkXSliderVisible.Location = New System.Drawing.Point(23, 194)
        chkXSliderVisible.Name = "chkXSliderVisible"
        chkXSliderVisible.Size = New System.Drawing.Size(94, 16)
        chkXSliderVisible.TabIndex = 8
        chkXSliderVisible.Text = "XSliderVisible"
        '
        'txtXDisplayMax
        '
        txtXDisplayMax.Location = New System.Drawing.Point(102, 108)
        txtXDisplayMax.Name = "txtXDisplayMax"
        txtXDisplayMax.Size = New System.Drawing.Size(43, 20)
        txtXDisplayMax.TabIndex = 4
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.BackColor = System.Drawing.SystemColors.Control
        Label107.Cursor = System.Windows.Forms.Cursors.Default
        Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Label107.Location = New System.Drawing.Point(22, 110)
        Label107.Name = "Label107"
        Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label107.Size = New System.Drawing.Size(72, 14)
        Label107.TabIndex = 81
        Label107.Text = "XDisplayMax:"
        '
        'txtXDisplayMin
        '
        txtXDisplayMin.Location = New System.Drawing.Point(102, 86)
        txtXDisplayMin.Name = "txtXDisplayMin"
        txtXDisplayMin.Size = New System.Drawing.Size(43, 20)
        txtXDisplayMin.TabIndex = 3
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.BackColor = System.Drawing.SystemColors.Control
        Label108.Cursor = System.Windows.Forms.Cursors.Default
        Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Label108.Location = New System.Drawing.Point(22, 88)
        Label108.Name = "Label108"
        Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label108.Size = New System.Drawing.Size(68, 14)
        Label108.TabIndex = 80
        Label108.Text = "XDisplayMin:"
        '
        'txtXMax
        '
        txtXMax.Location = New System.Drawing.Point(102, 64)
        txtXMax.Name = "txtXMax"
        txtXMax.Size = New System.Drawing.Size(43, 20)
        txtXMax.TabIndex = 2
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.BackColor = System.Drawing.SystemColors.Control
        Label109.Cursor = System.Windows.Forms.Cursors.Default
        Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Label109.Location = New System.Drawing.Point(22, 66)
        Label109.Name = "Label109"
        Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label109.Size = New System.Drawing.Size(37, 14)
        Label109.TabIndex = 79
        Label109.Text = "XMax:"
        '
        'txtXMin
        '
        txtXMin.Location = New System.Drawing.Point(102, 42)
        txtXMin.Name = "txtXMin"
        txtXMin.Size = New System.Drawing.Size(43, 20)
        txtXMin.TabIndex = 1
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.BackColor = System.Drawing.SystemColors.Control
        Label110.Cursor = System.Windows.Forms.Cursors.Default
        Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Label110.Location = New System.Drawing.Point(22, 42)
        Label110.Name = "Label110"
        Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label110.Size = New System.Drawing.Size(33, 14)
        Label110.TabIndex = 78
        Label110.Text = "XMin:"
        '
        'cmbXDataType
        '
        cmbXDataType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbXDataType.Items.AddRange(New Object() {"0-Linear", "1-Logarithm"})
        cmbXDataType.Location = New System.Drawing.Point(102, 18)
        cmbXDataType.Name = "cmbXDataType"
        cmbXDataType.Size = New System.Drawing.Size(80, 22)
        cmbXDataType.TabIndex = 0
        '
        'Label111
        '
        Label111.AutoSize = True
        Label111.BackColor = System.Drawing.SystemColors.Control
        Label111.Cursor = System.Windows.Forms.Cursors.Default
        Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Label111.Location = New System.Drawing.Point(22, 20)
        Label111.Name = "Label111"
        Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label111.Size = New System.Drawing.Size(63, 14)
        Label111.TabIndex = 77
        Label111.Text = "XDataType:"
        '
        'chkXLabelVisible
        '
        chkXLabelVisible.Location = New System.Drawing.Point(200, 152)
        chkXLabelVisible.Name = "chkXLabelVisible"
        chkXLabelVisible.Size = New System.Drawing.Size(92, 16)
        chkXLabelVisible.TabIndex = 14
        chkXLabelVisible.Text = "LabelVisible"
        '
        'txtXLabelFormat
        '
        txtXLabelFormat.Location = New System.Drawing.Point(244, 128)
        txtXLabelFormat.Name = "txtXLabelFormat"
        txtXLabelFormat.Size = New System.Drawing.Size(47, 20)
        txtXLabelFormat.TabIndex = 13
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.BackColor = System.Drawing.SystemColors.Control
        Label97.Cursor = System.Windows.Forms.Cursors.Default
        Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Label97.Location = New System.Drawing.Point(200, 130)
        Label97.Name = "Label97"
        Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label97.Size = New System.Drawing.Size(43, 14)
        Label97.TabIndex = 71
        Label97.Text = "Format:"
        '
        'cmbXLabelAlign
        '
        cmbXLabelAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbXLabelAlign.Items.AddRange(New Object() {"0-Left", "1-Right", "2-Center"})
        cmbXLabelAlign.Location = New System.Drawing.Point(200, 104)
        cmbXLabelAlign.Name = "cmbXLabelAlign"
        cmbXLabelAlign.Size = New System.Drawing.Size(91, 22)
        cmbXLabelAlign.TabIndex = 12
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.BackColor = System.Drawing.SystemColors.Control
        Label98.Cursor = System.Windows.Forms.Cursors.Default
        Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Label98.Location = New System.Drawing.Point(200, 90)
        Label98.Name = "Label98"
        Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label98.Size = New System.Drawing.Size(60, 14)
        Label98.TabIndex = 70
        Label98.Text = "AlignMode:"
        '
        'vscXLabelOffset
        '
        vscXLabelOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscXLabelOffset.Location = New System.Drawing.Point(244, 68)
        vscXLabelOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        vscXLabelOffset.Name = "vscXLabelOffset"
        vscXLabelOffset.Size = New System.Drawing.Size(44, 20)
        vscXLabelOffset.TabIndex = 11
        vscXLabelOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscXLabelOffset.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.BackColor = System.Drawing.SystemColors.Control
        Label105.Cursor = System.Windows.Forms.Cursors.Default
        Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Label105.Location = New System.Drawing.Point(200, 70)
        Label105.Name = "Label105"
        Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label105.Size = New System.Drawing.Size(41, 14)
        Label105.TabIndex = 69
        Label105.Text = "Offset:"
        '
        'cmdXLabelFont
        '
        cmdXLabelFont.Location = New System.Drawing.Point(198, 42)
        cmdXLabelFont.Name = "cmdXLabelFont"
        cmdXLabelFont.Size = New System.Drawing.Size(90, 23)
        cmdXLabelFont.TabIndex = 10
        cmdXLabelFont.Text = "LabelFont..."
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.BackColor = System.Drawing.SystemColors.Control
        Label106.Cursor = System.Windows.Forms.Cursors.Default
        Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Label106.Location = New System.Drawing.Point(198, 20)
        Label106.Name = "Label106"
        Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label106.Size = New System.Drawing.Size(61, 14)
        Label106.TabIndex = 68
        Label106.Text = "LabelColor:"
        '
        'tabDataCursor
        '
        tabDataCursor.Controls.Add(Label21)
        tabDataCursor.Controls.Add(cmdDataCursorColor)
        tabDataCursor.Controls.Add(cmbDataCursorWidth)
        tabDataCursor.Controls.Add(Label20)
        tabDataCursor.Controls.Add(cmbDataCursorStyle)
        tabDataCursor.Controls.Add(Label19)
        tabDataCursor.Controls.Add(cmbDataCursorMode)
        tabDataCursor.Controls.Add(Label18)
        tabDataCursor.Controls.Add(GroupBox8)
        tabDataCursor.Location = New System.Drawing.Point(4, 21)
        tabDataCursor.Name = "tabDataCursor"
        tabDataCursor.Padding = New System.Windows.Forms.Padding(3)
        tabDataCursor.Size = New System.Drawing.Size(410, 285)
        tabDataCursor.TabIndex = 12
        tabDataCursor.Text = "DataCursor"
        tabDataCursor.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(21, 89)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(35, 14)
        Label21.TabIndex = 50
        Label21.Text = "Color:"
        '
        'cmdDataCursorColor
        '
        cmdDataCursorColor.BackColor = System.Drawing.SystemColors.Control
        cmdDataCursorColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdDataCursorColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdDataCursorColor.Location = New System.Drawing.Point(59, 86)
        cmdDataCursorColor.Name = "cmdDataCursorColor"
        cmdDataCursorColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdDataCursorColor.Size = New System.Drawing.Size(26, 22)
        cmdDataCursorColor.TabIndex = 3
        cmdDataCursorColor.UseVisualStyleBackColor = False
        '
        'cmbDataCursorWidth
        '
        cmbDataCursorWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbDataCursorWidth.Items.AddRange(New Object() {"1", "2", "3", "4"})
        cmbDataCursorWidth.Location = New System.Drawing.Point(59, 61)
        cmbDataCursorWidth.Name = "cmbDataCursorWidth"
        cmbDataCursorWidth.Size = New System.Drawing.Size(81, 22)
        cmbDataCursorWidth.TabIndex = 2
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.SystemColors.Control
        Label20.Cursor = System.Windows.Forms.Cursors.Default
        Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Label20.Location = New System.Drawing.Point(20, 63)
        Label20.Name = "Label20"
        Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label20.Size = New System.Drawing.Size(37, 14)
        Label20.TabIndex = 49
        Label20.Text = "Width:"
        '
        'cmbDataCursorStyle
        '
        cmbDataCursorStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbDataCursorStyle.Items.AddRange(New Object() {"0-Solid", "1-Dot", "2-DashDotDot", "3-DashDot", "4-Dash"})
        cmbDataCursorStyle.Location = New System.Drawing.Point(59, 37)
        cmbDataCursorStyle.Name = "cmbDataCursorStyle"
        cmbDataCursorStyle.Size = New System.Drawing.Size(81, 22)
        cmbDataCursorStyle.TabIndex = 2
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.SystemColors.Control
        Label19.Cursor = System.Windows.Forms.Cursors.Default
        Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Label19.Location = New System.Drawing.Point(20, 39)
        Label19.Name = "Label19"
        Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label19.Size = New System.Drawing.Size(34, 14)
        Label19.TabIndex = 48
        Label19.Text = "Style:"
        '
        'cmbDataCursorMode
        '
        cmbDataCursorMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbDataCursorMode.Items.AddRange(New Object() {"0-Disabled", "1-Enabled", "2-Snap to Value"})
        cmbDataCursorMode.Location = New System.Drawing.Point(59, 13)
        cmbDataCursorMode.Name = "cmbDataCursorMode"
        cmbDataCursorMode.Size = New System.Drawing.Size(81, 22)
        cmbDataCursorMode.TabIndex = 0
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.SystemColors.Control
        Label18.Cursor = System.Windows.Forms.Cursors.Default
        Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Label18.Location = New System.Drawing.Point(20, 16)
        Label18.Name = "Label18"
        Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label18.Size = New System.Drawing.Size(36, 14)
        Label18.TabIndex = 47
        Label18.Text = "Mode:"
        '
        'GroupBox8
        '
        GroupBox8.Controls.Add(cmdDataCursorWindowTextColor)
        GroupBox8.Controls.Add(Label190)
        GroupBox8.Controls.Add(cmdDataCursorWindowTextFont)
        GroupBox8.Controls.Add(Label191)
        GroupBox8.Controls.Add(txtDataCursorWindowText)
        GroupBox8.Controls.Add(Label186)
        GroupBox8.Controls.Add(vscDataCursorWindowShadowWidth)
        GroupBox8.Controls.Add(GroupBox11)
        GroupBox8.Controls.Add(Label181)
        GroupBox8.Controls.Add(vscDataCursorWindowBackFillEndColorAlpha)
        GroupBox8.Controls.Add(Label182)
        GroupBox8.Controls.Add(vscDataCursorWindowBackFillStartColorAlpha)
        GroupBox8.Controls.Add(cmbDataCursorWindowBackGradientMode)
        GroupBox8.Controls.Add(Label183)
        GroupBox8.Controls.Add(cmdDataCursorWindowBackFillEndColor)
        GroupBox8.Controls.Add(Label184)
        GroupBox8.Controls.Add(cmdDataCursorWindowBackFillStartColor)
        GroupBox8.Controls.Add(Label185)
        GroupBox8.Location = New System.Drawing.Point(155, 7)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(232, 265)
        GroupBox8.TabIndex = 4
        GroupBox8.TabStop = False
        GroupBox8.Text = "Window"
        '
        'cmdDataCursorWindowTextColor
        '
        cmdDataCursorWindowTextColor.BackColor = System.Drawing.SystemColors.Control
        cmdDataCursorWindowTextColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdDataCursorWindowTextColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdDataCursorWindowTextColor.Location = New System.Drawing.Point(179, 42)
        cmdDataCursorWindowTextColor.Name = "cmdDataCursorWindowTextColor"
        cmdDataCursorWindowTextColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdDataCursorWindowTextColor.Size = New System.Drawing.Size(26, 22)
        cmdDataCursorWindowTextColor.TabIndex = 2
        cmdDataCursorWindowTextColor.UseVisualStyleBackColor = False
        '
        'Label190
        '
        Label190.AutoSize = True
        Label190.BackColor = System.Drawing.SystemColors.Control
        Label190.Cursor = System.Windows.Forms.Cursors.Default
        Label190.ForeColor = System.Drawing.SystemColors.ControlText
        Label190.Location = New System.Drawing.Point(139, 45)
        Label190.Name = "Label190"
        Label190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label190.Size = New System.Drawing.Size(35, 14)
        Label190.TabIndex = 214
        Label190.Text = "Color:"
        '
        'cmdDataCursorWindowTextFont
        '
        cmdDataCursorWindowTextFont.Location = New System.Drawing.Point(10, 41)
        cmdDataCursorWindowTextFont.Name = "cmdDataCursorWindowTextFont"
        cmdDataCursorWindowTextFont.Size = New System.Drawing.Size(118, 23)
        cmdDataCursorWindowTextFont.TabIndex = 1
        cmdDataCursorWindowTextFont.Text = "Font..."
        '
        'Label191
        '
        Label191.AutoSize = True
        Label191.Location = New System.Drawing.Point(7, 17)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(31, 14)
        Label191.TabIndex = 213
        Label191.Text = "Text:"
        '
        'txtDataCursorWindowText
        '
        txtDataCursorWindowText.Location = New System.Drawing.Point(41, 15)
        txtDataCursorWindowText.Name = "txtDataCursorWindowText"
        txtDataCursorWindowText.Size = New System.Drawing.Size(164, 20)
        txtDataCursorWindowText.TabIndex = 0
        '
        'Label186
        '
        Label186.AutoSize = True
        Label186.BackColor = System.Drawing.SystemColors.Control
        Label186.Cursor = System.Windows.Forms.Cursors.Default
        Label186.ForeColor = System.Drawing.SystemColors.ControlText
        Label186.Location = New System.Drawing.Point(10, 238)
        Label186.Name = "Label186"
        Label186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label186.Size = New System.Drawing.Size(78, 14)
        Label186.TabIndex = 209
        Label186.Text = "ShadowWidth:"
        '
        'vscDataCursorWindowShadowWidth
        '
        vscDataCursorWindowShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscDataCursorWindowShadowWidth.Location = New System.Drawing.Point(89, 236)
        vscDataCursorWindowShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscDataCursorWindowShadowWidth.Name = "vscDataCursorWindowShadowWidth"
        vscDataCursorWindowShadowWidth.Size = New System.Drawing.Size(44, 20)
        vscDataCursorWindowShadowWidth.TabIndex = 9
        vscDataCursorWindowShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox11
        '
        GroupBox11.Controls.Add(Label187)
        GroupBox11.Controls.Add(vscDataCursorWindowBorderColorAlpha)
        GroupBox11.Controls.Add(cmdDataCursorWindowBorderColor)
        GroupBox11.Controls.Add(Label188)
        GroupBox11.Controls.Add(Label189)
        GroupBox11.Controls.Add(vscDataCursorWindowBorderWidth)
        GroupBox11.Location = New System.Drawing.Point(10, 160)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New System.Drawing.Size(174, 68)
        GroupBox11.TabIndex = 8
        GroupBox11.TabStop = False
        GroupBox11.Text = "Border:"
        '
        'Label187
        '
        Label187.AutoSize = True
        Label187.BackColor = System.Drawing.SystemColors.Control
        Label187.Cursor = System.Windows.Forms.Cursors.Default
        Label187.ForeColor = System.Drawing.SystemColors.ControlText
        Label187.Location = New System.Drawing.Point(85, 16)
        Label187.Name = "Label187"
        Label187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label187.Size = New System.Drawing.Size(38, 14)
        Label187.TabIndex = 161
        Label187.Text = "Alpha:"
        '
        'vscDataCursorWindowBorderColorAlpha
        '
        vscDataCursorWindowBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscDataCursorWindowBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        vscDataCursorWindowBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        vscDataCursorWindowBorderColorAlpha.Name = "vscDataCursorWindowBorderColorAlpha"
        vscDataCursorWindowBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        vscDataCursorWindowBorderColorAlpha.TabIndex = 1
        vscDataCursorWindowBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdDataCursorWindowBorderColor
        '
        cmdDataCursorWindowBorderColor.BackColor = System.Drawing.SystemColors.Control
        cmdDataCursorWindowBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdDataCursorWindowBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdDataCursorWindowBorderColor.Location = New System.Drawing.Point(44, 14)
        cmdDataCursorWindowBorderColor.Name = "cmdDataCursorWindowBorderColor"
        cmdDataCursorWindowBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdDataCursorWindowBorderColor.Size = New System.Drawing.Size(26, 22)
        cmdDataCursorWindowBorderColor.TabIndex = 0
        cmdDataCursorWindowBorderColor.UseVisualStyleBackColor = False
        '
        'Label188
        '
        Label188.AutoSize = True
        Label188.BackColor = System.Drawing.SystemColors.Control
        Label188.Cursor = System.Windows.Forms.Cursors.Default
        Label188.ForeColor = System.Drawing.SystemColors.ControlText
        Label188.Location = New System.Drawing.Point(7, 16)
        Label188.Name = "Label188"
        Label188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label188.Size = New System.Drawing.Size(35, 14)
        Label188.TabIndex = 132
        Label188.Text = "Color:"
        '
        'Label189
        '
        Label189.AutoSize = True
        Label189.BackColor = System.Drawing.SystemColors.Control
        Label189.Cursor = System.Windows.Forms.Cursors.Default
        Label189.ForeColor = System.Drawing.SystemColors.ControlText
        Label189.Location = New System.Drawing.Point(7, 42)
        Label189.Name = "Label189"
        Label189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label189.Size = New System.Drawing.Size(37, 14)
        Label189.TabIndex = 130
        Label189.Text = "Width:"
        '
        'vscDataCursorWindowBorderWidth
        '
        vscDataCursorWindowBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscDataCursorWindowBorderWidth.Location = New System.Drawing.Point(44, 40)
        vscDataCursorWindowBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscDataCursorWindowBorderWidth.Name = "vscDataCursorWindowBorderWidth"
        vscDataCursorWindowBorderWidth.Size = New System.Drawing.Size(44, 20)
        vscDataCursorWindowBorderWidth.TabIndex = 2
        vscDataCursorWindowBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscDataCursorWindowBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label181
        '
        Label181.AutoSize = True
        Label181.BackColor = System.Drawing.SystemColors.Control
        Label181.Cursor = System.Windows.Forms.Cursors.Default
        Label181.ForeColor = System.Drawing.SystemColors.ControlText
        Label181.Location = New System.Drawing.Point(139, 108)
        Label181.Name = "Label181"
        Label181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label181.Size = New System.Drawing.Size(38, 14)
        Label181.TabIndex = 206
        Label181.Text = "Alpha:"
        '
        'vscDataCursorWindowBackFillEndColorAlpha
        '
        vscDataCursorWindowBackFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscDataCursorWindowBackFillEndColorAlpha.Location = New System.Drawing.Point(179, 106)
        vscDataCursorWindowBackFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        vscDataCursorWindowBackFillEndColorAlpha.Name = "vscDataCursorWindowBackFillEndColorAlpha"
        vscDataCursorWindowBackFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        vscDataCursorWindowBackFillEndColorAlpha.TabIndex = 6
        vscDataCursorWindowBackFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label182
        '
        Label182.AutoSize = True
        Label182.BackColor = System.Drawing.SystemColors.Control
        Label182.Cursor = System.Windows.Forms.Cursors.Default
        Label182.ForeColor = System.Drawing.SystemColors.ControlText
        Label182.Location = New System.Drawing.Point(139, 81)
        Label182.Name = "Label182"
        Label182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label182.Size = New System.Drawing.Size(38, 14)
        Label182.TabIndex = 205
        Label182.Text = "Alpha:"
        '
        'vscDataCursorWindowBackFillStartColorAlpha
        '
        vscDataCursorWindowBackFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscDataCursorWindowBackFillStartColorAlpha.Location = New System.Drawing.Point(179, 79)
        vscDataCursorWindowBackFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        vscDataCursorWindowBackFillStartColorAlpha.Name = "vscDataCursorWindowBackFillStartColorAlpha"
    End Sub

End Class
End Namespace
