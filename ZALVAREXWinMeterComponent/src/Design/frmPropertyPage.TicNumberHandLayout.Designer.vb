Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label51
        '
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
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(13, 46)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(65, 14)
        Me.Label57.TabIndex = 143
        Me.Label57.Text = "FillEndColor:"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdTicBorderColor)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.vscTicBorderWidth)
        Me.GroupBox1.Controls.Add(Me.Label87)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 44)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Border:"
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
        Me.tabTicNumber.Controls.Add(Me.GroupBox2)
        Me.tabTicNumber.Controls.Add(Me.chkTicNumerical)
        Me.tabTicNumber.Location = New System.Drawing.Point(4, 23)
        Me.tabTicNumber.Name = "tabTicNumber"
        Me.tabTicNumber.Size = New System.Drawing.Size(252, 244)
        Me.tabTicNumber.TabIndex = 2
        Me.tabTicNumber.Text = "Number"
        Me.tabTicNumber.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkTicNumberRotateEnabled)
        Me.GroupBox2.Controls.Add(Me.txtTicNumberFormat)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.cmdTicNumberFont)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.vscTicNumberRadius)
        Me.GroupBox2.Controls.Add(Me.cmdTicNumberColor)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(197, 94)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Number:"
        '
        'chkTicNumberRotateEnabled
        '
        Me.chkTicNumberRotateEnabled.Location = New System.Drawing.Point(11, 66)
        Me.chkTicNumberRotateEnabled.Name = "chkTicNumberRotateEnabled"
        Me.chkTicNumberRotateEnabled.Size = New System.Drawing.Size(102, 24)
        Me.chkTicNumberRotateEnabled.TabIndex = 4
        Me.chkTicNumberRotateEnabled.Text = "RotateEnabled"
        '
        'txtTicNumberFormat
        '
        Me.txtTicNumberFormat.Location = New System.Drawing.Point(146, 44)
        Me.txtTicNumberFormat.Name = "txtTicNumberFormat"
        Me.txtTicNumberFormat.Size = New System.Drawing.Size(43, 20)
        Me.txtTicNumberFormat.TabIndex = 3
        Me.txtTicNumberFormat.Text = "#0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(96, 46)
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
        Me.cmdTicNumberFont.Location = New System.Drawing.Point(11, 42)
        Me.cmdTicNumberFont.Name = "cmdTicNumberFont"
        Me.cmdTicNumberFont.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicNumberFont.Size = New System.Drawing.Size(59, 22)
        Me.cmdTicNumberFont.TabIndex = 2
        Me.cmdTicNumberFont.Text = "Font..."
        Me.cmdTicNumberFont.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(96, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(43, 14)
        Me.Label35.TabIndex = 67
        Me.Label35.Text = "Radius:"
        '
        'vscTicNumberRadius
        '
        Me.vscTicNumberRadius.DecimalPlaces = 2
        Me.vscTicNumberRadius.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicNumberRadius.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscTicNumberRadius.Location = New System.Drawing.Point(146, 14)
        Me.vscTicNumberRadius.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscTicNumberRadius.Name = "vscTicNumberRadius"
        Me.vscTicNumberRadius.Size = New System.Drawing.Size(44, 20)
        Me.vscTicNumberRadius.TabIndex = 1
        Me.vscTicNumberRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicNumberRadius.Value = New Decimal(New Integer() {1, 0, 0, 131072})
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
        Me.chkTicNumerical.Location = New System.Drawing.Point(12, 12)
        Me.chkTicNumerical.Name = "chkTicNumerical"
        Me.chkTicNumerical.Size = New System.Drawing.Size(74, 18)
        Me.chkTicNumerical.TabIndex = 0
        Me.chkTicNumerical.Text = "Numerical"
        '
        'lstTicCollection
        '
        Me.lstTicCollection.ItemHeight = 14
        Me.lstTicCollection.Location = New System.Drawing.Point(7, 6)
        Me.lstTicCollection.Name = "lstTicCollection"
        Me.lstTicCollection.Size = New System.Drawing.Size(141, 242)
        Me.lstTicCollection.TabIndex = 0
        '
        'cmdTicRemove
        '
        Me.cmdTicRemove.Location = New System.Drawing.Point(78, 254)
        Me.cmdTicRemove.Name = "cmdTicRemove"
        Me.cmdTicRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdTicRemove.TabIndex = 2
        Me.cmdTicRemove.Text = "Remove"
        '
        'cmdTicAdd
        '
        Me.cmdTicAdd.Location = New System.Drawing.Point(7, 254)
        Me.cmdTicAdd.Name = "cmdTicAdd"
        Me.cmdTicAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdTicAdd.TabIndex = 1
        Me.cmdTicAdd.Text = "Add"
        '
        'tabHand
        '
        Me.tabHand.Controls.Add(Me.tabHandProperty)
        Me.tabHand.Controls.Add(Me.lstHandCollection)
        Me.tabHand.Controls.Add(Me.cmdHandRemove)
        Me.tabHand.Controls.Add(Me.cmdHandAdd)
        Me.tabHand.Location = New System.Drawing.Point(4, 21)
        Me.tabHand.Name = "tabHand"
        Me.tabHand.Size = New System.Drawing.Size(410, 285)
        Me.tabHand.TabIndex = 8
        Me.tabHand.Text = "Hand"
        Me.tabHand.UseVisualStyleBackColor = True
        '
        'tabHandProperty
        '
        Me.tabHandProperty.Controls.Add(Me.tabHandGeneral)
        Me.tabHandProperty.Controls.Add(Me.tabHandNeedle)
        Me.tabHandProperty.Controls.Add(Me.tabHandAppearance)
        Me.tabHandProperty.Controls.Add(Me.tabHandRotor)
        Me.tabHandProperty.Controls.Add(Me.tabHandDigital)
        Me.tabHandProperty.Location = New System.Drawing.Point(149, 8)
        Me.tabHandProperty.Multiline = True
        Me.tabHandProperty.Name = "tabHandProperty"
        Me.tabHandProperty.SelectedIndex = 0
        Me.tabHandProperty.Size = New System.Drawing.Size(261, 270)
        Me.tabHandProperty.TabIndex = 3
        '
        'tabHandGeneral
        '
        Me.tabHandGeneral.Controls.Add(Me.vscHandSpanAngle)
        Me.tabHandGeneral.Controls.Add(Me.Label65)
        Me.tabHandGeneral.Controls.Add(Me.vscHandStartAngle)
        Me.tabHandGeneral.Controls.Add(Me.Label73)
        Me.tabHandGeneral.Controls.Add(Me.cmbHandDirection)
        Me.tabHandGeneral.Controls.Add(Me.Label69)
        Me.tabHandGeneral.Controls.Add(Me.txtHandMax)
        Me.tabHandGeneral.Controls.Add(Me.Label61)
        Me.tabHandGeneral.Controls.Add(Me.txtHandMin)
        Me.tabHandGeneral.Controls.Add(Me.Label66)
        Me.tabHandGeneral.Controls.Add(Me.txtHandValue)
        Me.tabHandGeneral.Controls.Add(Me.Label58)
        Me.tabHandGeneral.Controls.Add(Me.Label42)
        Me.tabHandGeneral.Controls.Add(Me.vscHandWidth)
        Me.tabHandGeneral.Controls.Add(Me.Label45)
        Me.tabHandGeneral.Controls.Add(Me.vscHandRadius)
        Me.tabHandGeneral.Controls.Add(Me.cmbHandMouseControl)
        Me.tabHandGeneral.Controls.Add(Me.Label44)
        Me.tabHandGeneral.Controls.Add(Me.vscHandPanelID)
        Me.tabHandGeneral.Controls.Add(Me.Label41)
        Me.tabHandGeneral.Location = New System.Drawing.Point(4, 23)
        Me.tabHandGeneral.Name = "tabHandGeneral"
        Me.tabHandGeneral.Size = New System.Drawing.Size(253, 243)
        Me.tabHandGeneral.TabIndex = 4
        Me.tabHandGeneral.Text = "General"
        '
        'vscHandSpanAngle
        '
        Me.vscHandSpanAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandSpanAngle.Location = New System.Drawing.Point(69, 106)
        Me.vscHandSpanAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscHandSpanAngle.Name = "vscHandSpanAngle"
        Me.vscHandSpanAngle.Size = New System.Drawing.Size(42, 20)
        Me.vscHandSpanAngle.TabIndex = 4
        Me.vscHandSpanAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(6, 108)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 141
        Me.Label65.Text = "SpanAngle:"
        '
        'vscHandStartAngle
        '
        Me.vscHandStartAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandStartAngle.Location = New System.Drawing.Point(69, 82)
        Me.vscHandStartAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscHandStartAngle.Name = "vscHandStartAngle"
        Me.vscHandStartAngle.Size = New System.Drawing.Size(42, 20)
        Me.vscHandStartAngle.TabIndex = 3
        Me.vscHandStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(6, 84)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(61, 14)
        Me.Label73.TabIndex = 140
        Me.Label73.Text = "StartAngle:"
        '
        'cmbHandDirection
        '
        Me.cmbHandDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandDirection.Items.AddRange(New Object() {"0-Clockwise", "1-Counterclockwise"})
        Me.cmbHandDirection.Location = New System.Drawing.Point(57, 156)
        Me.cmbHandDirection.Name = "cmbHandDirection"
        Me.cmbHandDirection.Size = New System.Drawing.Size(105, 22)
        Me.cmbHandDirection.TabIndex = 8
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(6, 158)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(52, 14)
        Me.Label69.TabIndex = 135
        Me.Label69.Text = "Direction:"
        '
        'txtHandMax
        '
        Me.txtHandMax.Location = New System.Drawing.Point(69, 58)
        Me.txtHandMax.Name = "txtHandMax"
        Me.txtHandMax.Size = New System.Drawing.Size(42, 20)
        Me.txtHandMax.TabIndex = 2
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(6, 60)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(30, 14)
        Me.Label61.TabIndex = 133
        Me.Label61.Text = "Max:"
        '
        'txtHandMin
        '
        Me.txtHandMin.Location = New System.Drawing.Point(69, 34)
        Me.txtHandMin.Name = "txtHandMin"
        Me.txtHandMin.Size = New System.Drawing.Size(42, 20)
        Me.txtHandMin.TabIndex = 1
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(6, 36)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(26, 14)
        Me.Label66.TabIndex = 132
        Me.Label66.Text = "Min:"
        '
        'txtHandValue
        '
        Me.txtHandValue.Location = New System.Drawing.Point(57, 182)
        Me.txtHandValue.Name = "txtHandValue"
        Me.txtHandValue.Size = New System.Drawing.Size(105, 20)
        Me.txtHandValue.TabIndex = 9
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(6, 184)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(38, 14)
        Me.Label58.TabIndex = 129
        Me.Label58.Text = "Value:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(132, 60)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(37, 14)
        Me.Label42.TabIndex = 128
        Me.Label42.Text = "Width:"
        '
        'vscHandWidth
        '
        Me.vscHandWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandWidth.Location = New System.Drawing.Point(176, 58)
        Me.vscHandWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscHandWidth.Name = "vscHandWidth"
        Me.vscHandWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscHandWidth.TabIndex = 6
        Me.vscHandWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscHandWidth.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(132, 36)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(43, 14)
        Me.Label45.TabIndex = 127
        Me.Label45.Text = "Radius:"
        '
        'vscHandRadius
        '
        Me.vscHandRadius.DecimalPlaces = 2
        Me.vscHandRadius.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandRadius.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscHandRadius.Location = New System.Drawing.Point(176, 34)
        Me.vscHandRadius.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscHandRadius.Name = "vscHandRadius"
        Me.vscHandRadius.Size = New System.Drawing.Size(44, 20)
        Me.vscHandRadius.TabIndex = 5
        Me.vscHandRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscHandRadius.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmbHandMouseControl
        '
        Me.cmbHandMouseControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandMouseControl.Items.AddRange(New Object() {"0-None", "1-Relative"})
        Me.cmbHandMouseControl.Location = New System.Drawing.Point(80, 130)
        Me.cmbHandMouseControl.Name = "cmbHandMouseControl"
        Me.cmbHandMouseControl.Size = New System.Drawing.Size(82, 22)
        Me.cmbHandMouseControl.TabIndex = 7
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(6, 134)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(76, 14)
        Me.Label44.TabIndex = 121
        Me.Label44.Text = "MouseControl:"
        '
        'vscHandPanelID
        '
        Me.vscHandPanelID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandPanelID.Location = New System.Drawing.Point(69, 10)
        Me.vscHandPanelID.Name = "vscHandPanelID"
        Me.vscHandPanelID.Size = New System.Drawing.Size(42, 20)
        Me.vscHandPanelID.TabIndex = 0
        Me.vscHandPanelID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(6, 12)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(45, 14)
        Me.Label41.TabIndex = 116
        Me.Label41.Text = "PanelID:"
        '
        'tabHandNeedle
        '
        Me.tabHandNeedle.Controls.Add(Me.cmbHandType)
        Me.tabHandNeedle.Controls.Add(Me.Label10)
        Me.tabHandNeedle.Controls.Add(Me.cmbHandShape)
        Me.tabHandNeedle.Controls.Add(Me.lblHandShape)
        Me.tabHandNeedle.Controls.Add(Me.grpHandMark)
        Me.tabHandNeedle.Controls.Add(Me.grpHandNeedlePicture)
        Me.tabHandNeedle.Location = New System.Drawing.Point(4, 23)
        Me.tabHandNeedle.Name = "tabHandNeedle"
        Me.tabHandNeedle.Size = New System.Drawing.Size(253, 243)
        Me.tabHandNeedle.TabIndex = 1
        Me.tabHandNeedle.Text = "Type"
        '
        'cmbHandType
        '
        Me.cmbHandType.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHandType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHandType.Items.AddRange(New Object() {"0-Needle", "1-Mark", "2-Annular"})
        Me.cmbHandType.Location = New System.Drawing.Point(52, 10)
        Me.cmbHandType.Name = "cmbHandType"
        Me.cmbHandType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHandType.Size = New System.Drawing.Size(74, 22)
        Me.cmbHandType.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(12, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(34, 14)
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "Type:"
        '
        'cmbHandShape
        '
        Me.cmbHandShape.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHandShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHandShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandShape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHandShape.Items.AddRange(New Object() {"0-A", "1-B", "2-C", "3-D", "4-E", "5-F", "6-G", "7-H", "8-I", "9-J", "10-K", "11-L", "12-M", "13-N"})
        Me.cmbHandShape.Location = New System.Drawing.Point(52, 37)
        Me.cmbHandShape.Name = "cmbHandShape"
        Me.cmbHandShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHandShape.Size = New System.Drawing.Size(74, 22)
        Me.cmbHandShape.TabIndex = 1
        '
        'lblHandShape
        '
        Me.lblHandShape.AutoSize = True
        Me.lblHandShape.BackColor = System.Drawing.SystemColors.Control
        Me.lblHandShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHandShape.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHandShape.Location = New System.Drawing.Point(12, 40)
        Me.lblHandShape.Name = "lblHandShape"
        Me.lblHandShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHandShape.Size = New System.Drawing.Size(41, 14)
        Me.lblHandShape.TabIndex = 131
        Me.lblHandShape.Text = "Shape:"
        '
        'grpHandMark
        '
        Me.grpHandMark.Controls.Add(Me.cmbHandMarkShape)
        Me.grpHandMark.Controls.Add(Me.vscHandMarkLength)
        Me.grpHandMark.Controls.Add(Me.Label12)
        Me.grpHandMark.Controls.Add(Me.Label11)
        Me.grpHandMark.Location = New System.Drawing.Point(156, 32)
        Me.grpHandMark.Name = "grpHandMark"
        Me.grpHandMark.Size = New System.Drawing.Size(130, 70)
        Me.grpHandMark.TabIndex = 3
        Me.grpHandMark.TabStop = False
        Me.grpHandMark.Text = "Mark:"
        '
        'cmbHandMarkShape
        '
        Me.cmbHandMarkShape.BackColor = System.Drawing.SystemColors.Window
        Me.cmbHandMarkShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbHandMarkShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandMarkShape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbHandMarkShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Diamond", "3-Ellipse", "4-Triangle1", "5-Triangle2", "6-Trapezoid1", "7-Trapezoid2", "8-Wedge1", "9-Wedge2", "10-Star"})
        Me.cmbHandMarkShape.Location = New System.Drawing.Point(49, 14)
        Me.cmbHandMarkShape.Name = "cmbHandMarkShape"
        Me.cmbHandMarkShape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbHandMarkShape.Size = New System.Drawing.Size(74, 22)
        Me.cmbHandMarkShape.TabIndex = 0
        '
        'vscHandMarkLength
        '
        Me.vscHandMarkLength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandMarkLength.Location = New System.Drawing.Point(49, 42)
        Me.vscHandMarkLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscHandMarkLength.Name = "vscHandMarkLength"
        Me.vscHandMarkLength.Size = New System.Drawing.Size(44, 20)
        Me.vscHandMarkLength.TabIndex = 1
        Me.vscHandMarkLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscHandMarkLength.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(41, 14)
        Me.Label12.TabIndex = 127
        Me.Label12.Text = "Shape:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(43, 14)
        Me.Label11.TabIndex = 128
        Me.Label11.Text = "Length:"
        '
        'grpHandNeedlePicture
        '
        Me.grpHandNeedlePicture.Controls.Add(Me.cmdHandPictureTransColor)
        Me.grpHandNeedlePicture.Controls.Add(Me.vscHandPictureOriginY)
        Me.grpHandNeedlePicture.Controls.Add(Me.Label14)
        Me.grpHandNeedlePicture.Controls.Add(Me.vscHandPictureOriginX)
        Me.grpHandNeedlePicture.Controls.Add(Me.Label13)
        Me.grpHandNeedlePicture.Controls.Add(Me.cmdHandPicture)
        Me.grpHandNeedlePicture.Controls.Add(Me.Label15)
        Me.grpHandNeedlePicture.Location = New System.Drawing.Point(12, 68)
        Me.grpHandNeedlePicture.Name = "grpHandNeedlePicture"
        Me.grpHandNeedlePicture.Size = New System.Drawing.Size(137, 115)
        Me.grpHandNeedlePicture.TabIndex = 2
        Me.grpHandNeedlePicture.TabStop = False
        Me.grpHandNeedlePicture.Text = "NeedlePicture:"
        '
        'cmdHandPictureTransColor
        '
        Me.cmdHandPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandPictureTransColor.Location = New System.Drawing.Point(103, 85)
        Me.cmdHandPictureTransColor.Name = "cmdHandPictureTransColor"
        Me.cmdHandPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHandPictureTransColor.TabIndex = 3
        Me.cmdHandPictureTransColor.UseVisualStyleBackColor = False
        '
        'vscHandPictureOriginY
        '
        Me.vscHandPictureOriginY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandPictureOriginY.Location = New System.Drawing.Point(53, 63)
        Me.vscHandPictureOriginY.Name = "vscHandPictureOriginY"
        Me.vscHandPictureOriginY.Size = New System.Drawing.Size(42, 20)
        Me.vscHandPictureOriginY.TabIndex = 2
        Me.vscHandPictureOriginY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(46, 14)
        Me.Label14.TabIndex = 125
        Me.Label14.Text = "OriginY:"
        '
        'vscHandPictureOriginX
        '
        Me.vscHandPictureOriginX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandPictureOriginX.Location = New System.Drawing.Point(53, 41)
        Me.vscHandPictureOriginX.Name = "vscHandPictureOriginX"
        Me.vscHandPictureOriginX.Size = New System.Drawing.Size(42, 20)
        Me.vscHandPictureOriginX.TabIndex = 1
        Me.vscHandPictureOriginX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(45, 14)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "OriginX:"
        '
        'cmdHandPicture
        '
        Me.cmdHandPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHandPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandPicture.Location = New System.Drawing.Point(9, 15)
        Me.cmdHandPicture.Name = "cmdHandPicture"
        Me.cmdHandPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandPicture.Size = New System.Drawing.Size(85, 23)
        Me.cmdHandPicture.TabIndex = 0
        Me.cmdHandPicture.Text = "Picture"
        Me.cmdHandPicture.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 14)
        Me.Label15.TabIndex = 127
        Me.Label15.Text = "TransparentColor:"
        '
        'tabHandAppearance
        '
        Me.tabHandAppearance.Controls.Add(Me.Label120)
        Me.tabHandAppearance.Controls.Add(Me.vscHandFillEndColorAlpha)
        Me.tabHandAppearance.Controls.Add(Me.Label119)
        Me.tabHandAppearance.Controls.Add(Me.vscHandFillStartColorAlpha)
        Me.tabHandAppearance.Controls.Add(Me.Label47)
        Me.tabHandAppearance.Controls.Add(Me.vscHandShadowWidth)
        Me.tabHandAppearance.Controls.Add(Me.cmbHandGradientMode)
        Me.tabHandAppearance.Controls.Add(Me.Label82)
        Me.tabHandAppearance.Controls.Add(Me.cmdHandFillEndColor)
        Me.tabHandAppearance.Controls.Add(Me.Label81)
        Me.tabHandAppearance.Controls.Add(Me.cmdHandFillStartColor)
        Me.tabHandAppearance.Controls.Add(Me.Label80)
        Me.tabHandAppearance.Controls.Add(Me.GroupBox4)
        Me.tabHandAppearance.Location = New System.Drawing.Point(4, 23)
        Me.tabHandAppearance.Name = "tabHandAppearance"
        Me.tabHandAppearance.Size = New System.Drawing.Size(253, 243)
        Me.tabHandAppearance.TabIndex = 2
        Me.tabHandAppearance.Text = "Appearance"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(117, 39)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(38, 14)
        Me.Label120.TabIndex = 163
        Me.Label120.Text = "Alpha:"
        '
        'vscHandFillEndColorAlpha
        '
        Me.vscHandFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandFillEndColorAlpha.Location = New System.Drawing.Point(157, 37)
        Me.vscHandFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscHandFillEndColorAlpha.Name = "vscHandFillEndColorAlpha"
        Me.vscHandFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscHandFillEndColorAlpha.TabIndex = 3
        Me.vscHandFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(117, 12)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(38, 14)
        Me.Label119.TabIndex = 161
        Me.Label119.Text = "Alpha:"
        '
        'vscHandFillStartColorAlpha
        '
        Me.vscHandFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandFillStartColorAlpha.Location = New System.Drawing.Point(157, 10)
        Me.vscHandFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscHandFillStartColorAlpha.Name = "vscHandFillStartColorAlpha"
        Me.vscHandFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscHandFillStartColorAlpha.TabIndex = 1
        Me.vscHandFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(12, 175)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(78, 14)
        Me.Label47.TabIndex = 140
        Me.Label47.Text = "ShadowWidth:"
        '
        'vscHandShadowWidth
        '
        Me.vscHandShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandShadowWidth.Location = New System.Drawing.Point(91, 173)
        Me.vscHandShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscHandShadowWidth.Name = "vscHandShadowWidth"
        Me.vscHandShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscHandShadowWidth.TabIndex = 6
        Me.vscHandShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbHandGradientMode
        '
        Me.cmbHandGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHandGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbHandGradientMode.Location = New System.Drawing.Point(80, 63)
        Me.cmbHandGradientMode.Name = "cmbHandGradientMode"
        Me.cmbHandGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbHandGradientMode.TabIndex = 4
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(12, 65)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(51, 14)
        Me.Label82.TabIndex = 138
        Me.Label82.Text = "Gradient:"
        '
        'cmdHandFillEndColor
        '
        Me.cmdHandFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandFillEndColor.Location = New System.Drawing.Point(80, 36)
        Me.cmdHandFillEndColor.Name = "cmdHandFillEndColor"
        Me.cmdHandFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHandFillEndColor.TabIndex = 2
        Me.cmdHandFillEndColor.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(12, 39)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(65, 14)
        Me.Label81.TabIndex = 136
        Me.Label81.Text = "FillEndColor:"
        '
        'cmdHandFillStartColor
        '
        Me.cmdHandFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandFillStartColor.Location = New System.Drawing.Point(80, 9)
        Me.cmdHandFillStartColor.Name = "cmdHandFillStartColor"
        Me.cmdHandFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHandFillStartColor.TabIndex = 0
        Me.cmdHandFillStartColor.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(12, 12)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(70, 14)
        Me.Label80.TabIndex = 134
        Me.Label80.Text = "FillStartColor:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label121)
        Me.GroupBox4.Controls.Add(Me.vscHandBorderColorAlpha)
        Me.GroupBox4.Controls.Add(Me.cmdHandBorderColor)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.vscHandBorderWidth)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 97)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Border:"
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
        'vscHandBorderColorAlpha
        '
        Me.vscHandBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscHandBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscHandBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscHandBorderColorAlpha.Name = "vscHandBorderColorAlpha"
        Me.vscHandBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscHandBorderColorAlpha.TabIndex = 1
        Me.vscHandBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdHandBorderColor
        '
        Me.cmdHandBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHandBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHandBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHandBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdHandBorderColor.Name = "cmdHandBorderColor"
        Me.cmdHandBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHandBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdHandBorderColor.TabIndex = 0
        Me.cmdHandBorderColor.UseVisualStyleBackColor = False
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
    End Sub

End Class
End Namespace
