Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.cmbAreaBackGradientMode.Location = New System.Drawing.Point(105, 122)
        Me.cmbAreaBackGradientMode.Name = "cmbAreaBackGradientMode"
        Me.cmbAreaBackGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbAreaBackGradientMode.TabIndex = 6
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(7, 125)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(75, 14)
        Me.Label46.TabIndex = 215
        Me.Label46.Text = "BackGradient:"
        Me.cmdAreaBackFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAreaBackFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAreaBackFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAreaBackFillEndColor.Location = New System.Drawing.Point(105, 95)
        Me.cmdAreaBackFillEndColor.Name = "cmdAreaBackFillEndColor"
        Me.cmdAreaBackFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAreaBackFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAreaBackFillEndColor.TabIndex = 5
        Me.cmdAreaBackFillEndColor.UseVisualStyleBackColor = False
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(7, 99)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(89, 14)
        Me.Label50.TabIndex = 214
        Me.Label50.Text = "BackFillEndColor:"
        Me.cmdAreaBackFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAreaBackFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAreaBackFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAreaBackFillStartColor.Location = New System.Drawing.Point(105, 68)
        Me.cmdAreaBackFillStartColor.Name = "cmdAreaBackFillStartColor"
        Me.cmdAreaBackFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAreaBackFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAreaBackFillStartColor.TabIndex = 4
        Me.cmdAreaBackFillStartColor.UseVisualStyleBackColor = False
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(7, 72)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(94, 14)
        Me.Label51.TabIndex = 213
        Me.Label51.Text = "BackFillStartColor:"
        Me.chkAreaBorder.Location = New System.Drawing.Point(126, 154)
        Me.chkAreaBorder.Name = "chkAreaBorder"
        Me.chkAreaBorder.Size = New System.Drawing.Size(60, 16)
        Me.chkAreaBorder.TabIndex = 8
        Me.chkAreaBorder.Text = "Border"
        Me.cmdAreaBackPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAreaBackPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAreaBackPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAreaBackPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAreaBackPicture.Location = New System.Drawing.Point(10, 149)
        Me.cmdAreaBackPicture.Name = "cmdAreaBackPicture"
        Me.cmdAreaBackPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAreaBackPicture.Size = New System.Drawing.Size(90, 23)
        Me.cmdAreaBackPicture.TabIndex = 7
        Me.cmdAreaBackPicture.Text = "BackPicture"
        Me.cmdAreaBackPicture.UseVisualStyleBackColor = False
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(112, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(40, 14)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Height:"
        Me.vscAreaHeight.DecimalPlaces = 2
        Me.vscAreaHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAreaHeight.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAreaHeight.Location = New System.Drawing.Point(158, 40)
        Me.vscAreaHeight.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAreaHeight.Name = "vscAreaHeight"
        Me.vscAreaHeight.Size = New System.Drawing.Size(44, 20)
        Me.vscAreaHeight.TabIndex = 3
        Me.vscAreaHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAreaHeight.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(8, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(37, 14)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Width:"
        Me.vscAreaWidth.DecimalPlaces = 2
        Me.vscAreaWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAreaWidth.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAreaWidth.Location = New System.Drawing.Point(52, 40)
        Me.vscAreaWidth.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAreaWidth.Name = "vscAreaWidth"
        Me.vscAreaWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAreaWidth.TabIndex = 2
        Me.vscAreaWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAreaWidth.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(112, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(28, 14)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Top:"
        Me.vscAreaTop.DecimalPlaces = 2
        Me.vscAreaTop.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAreaTop.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAreaTop.Location = New System.Drawing.Point(158, 14)
        Me.vscAreaTop.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAreaTop.Name = "vscAreaTop"
        Me.vscAreaTop.Size = New System.Drawing.Size(44, 20)
        Me.vscAreaTop.TabIndex = 1
        Me.vscAreaTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAreaTop.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(7, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(29, 14)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Left:"
        Me.vscAreaLeft.DecimalPlaces = 2
        Me.vscAreaLeft.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAreaLeft.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAreaLeft.Location = New System.Drawing.Point(52, 14)
        Me.vscAreaLeft.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAreaLeft.Name = "vscAreaLeft"
        Me.vscAreaLeft.Size = New System.Drawing.Size(44, 20)
        Me.vscAreaLeft.TabIndex = 0
        Me.vscAreaLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAreaLeft.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.Items.AddRange(New Object() {"0-Forward", "1-Backward"})
        Me.cmbDirection.Location = New System.Drawing.Point(98, 52)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.Size = New System.Drawing.Size(81, 22)
        Me.cmbDirection.TabIndex = 1
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(32, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(52, 14)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Direction:"
        Me.cmbOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrientation.Items.AddRange(New Object() {"0-Horizontal", "1-Vertical"})
        Me.cmbOrientation.Location = New System.Drawing.Point(98, 24)
        Me.cmbOrientation.Name = "cmbOrientation"
        Me.cmbOrientation.Size = New System.Drawing.Size(81, 22)
        Me.cmbOrientation.TabIndex = 0
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(32, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(62, 14)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Orientation:"
        '
        'tabYAxis
        '
        Me.tabYAxis.Controls.Add(Me.GroupBox3)
        Me.tabYAxis.Controls.Add(Me.cmbYTicMode)
        Me.tabYAxis.Controls.Add(Me.Label38)
        Me.tabYAxis.Controls.Add(Me.cmdYTicColor)
        Me.tabYAxis.Controls.Add(Me.Label40)
        Me.tabYAxis.Controls.Add(Me.cmbYTicStyle)
        Me.tabYAxis.Controls.Add(Me.Label59)
        Me.tabYAxis.Controls.Add(Me.vscYMinorTicNum)
        Me.tabYAxis.Controls.Add(Me.Label41)
        Me.tabYAxis.Controls.Add(Me.vscYMajorTicNum)
        Me.tabYAxis.Controls.Add(Me.Label42)
        Me.tabYAxis.Controls.Add(Me.vscYMinorTicLen)
        Me.tabYAxis.Controls.Add(Me.Label28)
        Me.tabYAxis.Controls.Add(Me.vscYMajorTicLen)
        Me.tabYAxis.Controls.Add(Me.Label37)
        Me.tabYAxis.Controls.Add(Me.txtSetPointValue)
        Me.tabYAxis.Controls.Add(Me.Label69)
        Me.tabYAxis.Controls.Add(Me.txtYDisplayMax)
        Me.tabYAxis.Controls.Add(Me.Label45)
        Me.tabYAxis.Controls.Add(Me.txtYDisplayMin)
        Me.tabYAxis.Controls.Add(Me.Label44)
        Me.tabYAxis.Controls.Add(Me.txtYMax)
        Me.tabYAxis.Controls.Add(Me.Label43)
        Me.tabYAxis.Controls.Add(Me.txtYMin)
        Me.tabYAxis.Controls.Add(Me.Label60)
        Me.tabYAxis.Location = New System.Drawing.Point(4, 21)
        Me.tabYAxis.Name = "tabYAxis"
        Me.tabYAxis.Size = New System.Drawing.Size(410, 285)
        Me.tabYAxis.TabIndex = 6
        Me.tabYAxis.Text = "Y-Axis"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkYLabel)
        Me.GroupBox3.Controls.Add(Me.txtYLabelFormat)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.cmbYLabelAlign)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.vscYLabelOffset)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.cmdYLabelFont)
        Me.GroupBox3.Location = New System.Drawing.Point(194, 130)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(108, 138)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Label:"
        '
        'chkYLabel
        '
        Me.chkYLabel.Location = New System.Drawing.Point(10, 116)
        Me.chkYLabel.Name = "chkYLabel"
        Me.chkYLabel.Size = New System.Drawing.Size(58, 16)
        Me.chkYLabel.TabIndex = 4
        Me.chkYLabel.Text = "Visible"
        '
        'txtYLabelFormat
        '
        Me.txtYLabelFormat.Location = New System.Drawing.Point(54, 94)
        Me.txtYLabelFormat.Name = "txtYLabelFormat"
        Me.txtYLabelFormat.Size = New System.Drawing.Size(47, 20)
        Me.txtYLabelFormat.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(10, 96)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(43, 14)
        Me.Label49.TabIndex = 99
        Me.Label49.Text = "Format:"
        '
        'cmbYLabelAlign
        '
        Me.cmbYLabelAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYLabelAlign.Items.AddRange(New Object() {"0-Left", "1-Right", "2-Center"})
        Me.cmbYLabelAlign.Location = New System.Drawing.Point(10, 72)
        Me.cmbYLabelAlign.Name = "cmbYLabelAlign"
        Me.cmbYLabelAlign.Size = New System.Drawing.Size(91, 22)
        Me.cmbYLabelAlign.TabIndex = 2
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(10, 58)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(34, 14)
        Me.Label48.TabIndex = 98
        Me.Label48.Text = "Align:"
        '
        'vscYLabelOffset
        '
        Me.vscYLabelOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscYLabelOffset.Location = New System.Drawing.Point(56, 38)
        Me.vscYLabelOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscYLabelOffset.Name = "vscYLabelOffset"
        Me.vscYLabelOffset.Size = New System.Drawing.Size(44, 20)
        Me.vscYLabelOffset.TabIndex = 1
        Me.vscYLabelOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscYLabelOffset.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(10, 40)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(41, 14)
        Me.Label47.TabIndex = 97
        Me.Label47.Text = "Offset:"
        '
        'cmdYLabelFont
        '
        Me.cmdYLabelFont.Location = New System.Drawing.Point(10, 14)
        Me.cmdYLabelFont.Name = "cmdYLabelFont"
        Me.cmdYLabelFont.Size = New System.Drawing.Size(90, 23)
        Me.cmdYLabelFont.TabIndex = 0
        Me.cmdYLabelFont.Text = "Font..."
        '
        'cmbYTicMode
        '
        Me.cmbYTicMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYTicMode.Items.AddRange(New Object() {"0-None", "1-Near", "2-Far", "3-Both"})
        Me.cmbYTicMode.Location = New System.Drawing.Point(102, 162)
        Me.cmbYTicMode.Name = "cmbYTicMode"
        Me.cmbYTicMode.Size = New System.Drawing.Size(72, 22)
        Me.cmbYTicMode.TabIndex = 10
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(22, 164)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(50, 14)
        Me.Label38.TabIndex = 83
        Me.Label38.Text = "TicMode:"
        '
        'cmdYTicColor
        '
        Me.cmdYTicColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdYTicColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYTicColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYTicColor.Location = New System.Drawing.Point(102, 188)
        Me.cmdYTicColor.Name = "cmdYTicColor"
        Me.cmdYTicColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYTicColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdYTicColor.TabIndex = 11
        Me.cmdYTicColor.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(22, 192)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(49, 14)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "TicColor:"
        '
        'cmbYTicStyle
        '
        Me.cmbYTicStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYTicStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised1", "2-Lowed1", "3-Raised2", "4-Lowed2"})
        Me.cmbYTicStyle.Location = New System.Drawing.Point(102, 136)
        Me.cmbYTicStyle.Name = "cmbYTicStyle"
        Me.cmbYTicStyle.Size = New System.Drawing.Size(72, 22)
        Me.cmbYTicStyle.TabIndex = 9
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(22, 138)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(48, 14)
        Me.Label59.TabIndex = 79
        Me.Label59.Text = "TicStyle:"
        '
        'vscYMinorTicNum
        '
        Me.vscYMinorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscYMinorTicNum.Location = New System.Drawing.Point(272, 84)
        Me.vscYMinorTicNum.Name = "vscYMinorTicNum"
        Me.vscYMinorTicNum.Size = New System.Drawing.Size(44, 20)
        Me.vscYMinorTicNum.TabIndex = 8
        Me.vscYMinorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(196, 86)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(71, 14)
        Me.Label41.TabIndex = 77
        Me.Label41.Text = "MinorTicNum:"
        '
        'vscYMajorTicNum
        '
        Me.vscYMajorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscYMajorTicNum.Location = New System.Drawing.Point(272, 64)
        Me.vscYMajorTicNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscYMajorTicNum.Name = "vscYMajorTicNum"
        Me.vscYMajorTicNum.Size = New System.Drawing.Size(44, 20)
        Me.vscYMajorTicNum.TabIndex = 7
        Me.vscYMajorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscYMajorTicNum.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(196, 66)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(71, 14)
        Me.Label42.TabIndex = 76
        Me.Label42.Text = "MajorTicNum:"
        '
        'vscYMinorTicLen
        '
        Me.vscYMinorTicLen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscYMinorTicLen.Location = New System.Drawing.Point(272, 44)
        Me.vscYMinorTicLen.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscYMinorTicLen.Name = "vscYMinorTicLen"
        Me.vscYMinorTicLen.Size = New System.Drawing.Size(44, 20)
        Me.vscYMinorTicLen.TabIndex = 6
        Me.vscYMinorTicLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(196, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(68, 14)
        Me.Label28.TabIndex = 73
        Me.Label28.Text = "MinorTicLen:"
        '
        'vscYMajorTicLen
        '
        Me.vscYMajorTicLen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscYMajorTicLen.Location = New System.Drawing.Point(272, 24)
        Me.vscYMajorTicLen.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscYMajorTicLen.Name = "vscYMajorTicLen"
        Me.vscYMajorTicLen.Size = New System.Drawing.Size(44, 20)
        Me.vscYMajorTicLen.TabIndex = 5
        Me.vscYMajorTicLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(196, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(68, 14)
        Me.Label37.TabIndex = 72
        Me.Label37.Text = "MajorTicLen:"
        '
        'txtSetPointValue
        '
        Me.txtSetPointValue.Location = New System.Drawing.Point(102, 104)
        Me.txtSetPointValue.Name = "txtSetPointValue"
        Me.txtSetPointValue.Size = New System.Drawing.Size(44, 20)
        Me.txtSetPointValue.TabIndex = 4
        Me.txtSetPointValue.Text = "0"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(22, 106)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(77, 14)
        Me.Label69.TabIndex = 69
        Me.Label69.Text = "SetPointValue:"
        '
        'txtYDisplayMax
        '
        Me.txtYDisplayMax.Location = New System.Drawing.Point(102, 84)
        Me.txtYDisplayMax.Name = "txtYDisplayMax"
        Me.txtYDisplayMax.Size = New System.Drawing.Size(43, 20)
        Me.txtYDisplayMax.TabIndex = 3
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(22, 86)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(65, 14)
        Me.Label45.TabIndex = 51
        Me.Label45.Text = "DisplayMax:"
        '
        'txtYDisplayMin
        '
        Me.txtYDisplayMin.Location = New System.Drawing.Point(102, 64)
        Me.txtYDisplayMin.Name = "txtYDisplayMin"
        Me.txtYDisplayMin.Size = New System.Drawing.Size(43, 20)
        Me.txtYDisplayMin.TabIndex = 2
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(22, 66)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(61, 14)
        Me.Label44.TabIndex = 50
        Me.Label44.Text = "DisplayMin:"
        '
        'txtYMax
        '
        Me.txtYMax.Location = New System.Drawing.Point(102, 44)
        Me.txtYMax.Name = "txtYMax"
        Me.txtYMax.Size = New System.Drawing.Size(43, 20)
        Me.txtYMax.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(22, 46)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(30, 14)
        Me.Label43.TabIndex = 49
        Me.Label43.Text = "Max:"
        '
        'txtYMin
        '
        Me.txtYMin.Location = New System.Drawing.Point(102, 24)
        Me.txtYMin.Name = "txtYMin"
        Me.txtYMin.Size = New System.Drawing.Size(43, 20)
        Me.txtYMin.TabIndex = 0
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(22, 24)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(26, 14)
        Me.Label60.TabIndex = 48
        Me.Label60.Text = "Min:"
        '
        'tabBar
        '
        Me.tabBar.Controls.Add(Me.tabBarPage)
        Me.tabBar.Controls.Add(Me.lstBarCollection)
        Me.tabBar.Controls.Add(Me.cmdBarRemove)
        Me.tabBar.Controls.Add(Me.cmdBarAdd)
        Me.tabBar.Location = New System.Drawing.Point(4, 21)
        Me.tabBar.Name = "tabBar"
        Me.tabBar.Size = New System.Drawing.Size(410, 285)
        Me.tabBar.TabIndex = 5
        Me.tabBar.Text = "Bar"
        '
        'tabBarPage
        '
        Me.tabBarPage.Controls.Add(Me.pagBarGenral)
        Me.tabBarPage.Controls.Add(Me.pagBarAppearance)
        Me.tabBarPage.Location = New System.Drawing.Point(145, 6)
        Me.tabBarPage.Name = "tabBarPage"
        Me.tabBarPage.SelectedIndex = 0
        Me.tabBarPage.Size = New System.Drawing.Size(264, 270)
        Me.tabBarPage.TabIndex = 3
        '
        'pagBarGenral
        '
        Me.pagBarGenral.Controls.Add(Me.cmbBarStyle)
        Me.pagBarGenral.Controls.Add(Me.grpVarDigital)
        Me.pagBarGenral.Controls.Add(Me.Label19)
        Me.pagBarGenral.Controls.Add(Me.Label23)
        Me.pagBarGenral.Controls.Add(Me.vscBarStart)
        Me.pagBarGenral.Controls.Add(Me.txtBarTag)
        Me.pagBarGenral.Controls.Add(Me.Label20)
        Me.pagBarGenral.Controls.Add(Me.vscBarWidth)
        Me.pagBarGenral.Controls.Add(Me.Label21)
        Me.pagBarGenral.Controls.Add(Me.Label22)
        Me.pagBarGenral.Controls.Add(Me.txtBarValue)
        Me.pagBarGenral.Location = New System.Drawing.Point(4, 23)
        Me.pagBarGenral.Name = "pagBarGenral"
        Me.pagBarGenral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagBarGenral.Size = New System.Drawing.Size(256, 243)
        Me.pagBarGenral.TabIndex = 0
        Me.pagBarGenral.Text = "General"
        Me.pagBarGenral.UseVisualStyleBackColor = True
        '
        'cmbBarStyle
        '
        Me.cmbBarStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBarStyle.Items.AddRange(New Object() {"0-Normal", "1-Cube"})
        Me.cmbBarStyle.Location = New System.Drawing.Point(141, 11)
        Me.cmbBarStyle.Name = "cmbBarStyle"
        Me.cmbBarStyle.Size = New System.Drawing.Size(69, 22)
        Me.cmbBarStyle.TabIndex = 3
        '
        'grpVarDigital
        '
        Me.grpVarDigital.Controls.Add(Me.txtBarDigitalFormat)
        Me.grpVarDigital.Controls.Add(Me.vscBarDigitalOffset)
        Me.grpVarDigital.Controls.Add(Me.Label36)
        Me.grpVarDigital.Controls.Add(Me.Label76)
        Me.grpVarDigital.Controls.Add(Me.vscBarDigitalY)
        Me.grpVarDigital.Controls.Add(Me.cmdBarDigitalColor)
        Me.grpVarDigital.Controls.Add(Me.Label75)
        Me.grpVarDigital.Controls.Add(Me.Label74)
        Me.grpVarDigital.Controls.Add(Me.vscBarDigitalX)
        Me.grpVarDigital.Controls.Add(Me.Label73)
        Me.grpVarDigital.Controls.Add(Me.cmdBarDigitalFont)
        Me.grpVarDigital.Controls.Add(Me.cmbDigitalStyle)
        Me.grpVarDigital.Controls.Add(Me.Label72)
        Me.grpVarDigital.Location = New System.Drawing.Point(6, 93)
        Me.grpVarDigital.Name = "grpVarDigital"
        Me.grpVarDigital.Size = New System.Drawing.Size(204, 115)
        Me.grpVarDigital.TabIndex = 5
        Me.grpVarDigital.TabStop = False
        Me.grpVarDigital.Text = "Digital:"
        '
        'txtBarDigitalFormat
        '
        Me.txtBarDigitalFormat.Location = New System.Drawing.Point(51, 39)
        Me.txtBarDigitalFormat.Name = "txtBarDigitalFormat"
        Me.txtBarDigitalFormat.Size = New System.Drawing.Size(51, 20)
        Me.txtBarDigitalFormat.TabIndex = 1
        '
        'vscBarDigitalOffset
        '
        Me.vscBarDigitalOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarDigitalOffset.Location = New System.Drawing.Point(58, 87)
        Me.vscBarDigitalOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscBarDigitalOffset.Name = "vscBarDigitalOffset"
        Me.vscBarDigitalOffset.Size = New System.Drawing.Size(44, 20)
        Me.vscBarDigitalOffset.TabIndex = 3
        Me.vscBarDigitalOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(8, 89)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(41, 14)
        Me.Label36.TabIndex = 69
        Me.Label36.Text = "Offset:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(118, 40)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(18, 14)
        Me.Label76.TabIndex = 67
        Me.Label76.Text = "Y:"
        '
        'vscBarDigitalY
        '
        Me.vscBarDigitalY.DecimalPlaces = 2
        Me.vscBarDigitalY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarDigitalY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscBarDigitalY.Location = New System.Drawing.Point(152, 38)
        Me.vscBarDigitalY.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscBarDigitalY.Name = "vscBarDigitalY"
        Me.vscBarDigitalY.Size = New System.Drawing.Size(44, 20)
        Me.vscBarDigitalY.TabIndex = 5
        Me.vscBarDigitalY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscBarDigitalY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdBarDigitalColor
        '
        Me.cmdBarDigitalColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBarDigitalColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBarDigitalColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBarDigitalColor.Location = New System.Drawing.Point(152, 62)
        Me.cmdBarDigitalColor.Name = "cmdBarDigitalColor"
        Me.cmdBarDigitalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBarDigitalColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdBarDigitalColor.TabIndex = 6
        Me.cmdBarDigitalColor.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(118, 66)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(35, 14)
        Me.Label75.TabIndex = 65
        Me.Label75.Text = "Color:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(118, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(17, 14)
        Me.Label74.TabIndex = 58
        Me.Label74.Text = "X:"
        '
        'vscBarDigitalX
        '
        Me.vscBarDigitalX.DecimalPlaces = 2
        Me.vscBarDigitalX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarDigitalX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscBarDigitalX.Location = New System.Drawing.Point(152, 14)
        Me.vscBarDigitalX.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscBarDigitalX.Name = "vscBarDigitalX"
        Me.vscBarDigitalX.Size = New System.Drawing.Size(44, 20)
        Me.vscBarDigitalX.TabIndex = 4
        Me.vscBarDigitalX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscBarDigitalX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(8, 41)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(43, 14)
        Me.Label73.TabIndex = 56
        Me.Label73.Text = "Format:"
        '
        'cmdBarDigitalFont
        '
        Me.cmdBarDigitalFont.Location = New System.Drawing.Point(8, 62)
        Me.cmdBarDigitalFont.Name = "cmdBarDigitalFont"
        Me.cmdBarDigitalFont.Size = New System.Drawing.Size(94, 23)
        Me.cmdBarDigitalFont.TabIndex = 2
        Me.cmdBarDigitalFont.Text = "Font..."
        '
        'cmbDigitalStyle
        '
        Me.cmbDigitalStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDigitalStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbDigitalStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDigitalStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbDigitalStyle.Items.AddRange(New Object() {"0-None", "1-Fixed", "2-Floating"})
        Me.cmbDigitalStyle.Location = New System.Drawing.Point(41, 14)
        Me.cmbDigitalStyle.Name = "cmbDigitalStyle"
        Me.cmbDigitalStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbDigitalStyle.Size = New System.Drawing.Size(61, 22)
        Me.cmbDigitalStyle.TabIndex = 0
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(8, 18)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(34, 14)
        Me.Label72.TabIndex = 53
        Me.Label72.Text = "Style:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(9, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(33, 14)
        Me.Label19.TabIndex = 118
        Me.Label19.Text = "Start:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(101, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 14)
        Me.Label23.TabIndex = 126
        Me.Label23.Text = "Tag:"
        '
        'vscBarStart
        '
        Me.vscBarStart.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarStart.Location = New System.Drawing.Point(47, 13)
        Me.vscBarStart.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscBarStart.Name = "vscBarStart"
        Me.vscBarStart.Size = New System.Drawing.Size(42, 20)
        Me.vscBarStart.TabIndex = 0
        Me.vscBarStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBarTag
        '
        Me.txtBarTag.Location = New System.Drawing.Point(141, 37)
        Me.txtBarTag.Name = "txtBarTag"
        Me.txtBarTag.Size = New System.Drawing.Size(69, 20)
        Me.txtBarTag.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(101, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(34, 14)
        Me.Label20.TabIndex = 120
        Me.Label20.Text = "Style:"
        '
        'vscBarWidth
        '
        Me.vscBarWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBarWidth.Location = New System.Drawing.Point(47, 37)
        Me.vscBarWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscBarWidth.Name = "vscBarWidth"
        Me.vscBarWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscBarWidth.TabIndex = 1
        Me.vscBarWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(9, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(38, 14)
        Me.Label21.TabIndex = 122
        Me.Label21.Text = "Value:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(9, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(37, 14)
        Me.Label22.TabIndex = 124
        Me.Label22.Text = "Width:"
        '
        'txtBarValue
        '
        Me.txtBarValue.Location = New System.Drawing.Point(47, 61)
        Me.txtBarValue.Name = "txtBarValue"
        Me.txtBarValue.Size = New System.Drawing.Size(42, 20)
        Me.txtBarValue.TabIndex = 2
        Me.txtBarValue.Text = "0"
        '
        'pagBarAppearance
        '
        Me.pagBarAppearance.Controls.Add(Me.chkBarPictureTransparent)
        Me.pagBarAppearance.Controls.Add(Me.cmdBarPictureTransColor)
        Me.pagBarAppearance.Controls.Add(Me.Label12)
        Me.pagBarAppearance.Controls.Add(Me.cmdBarPicture)
        Me.pagBarAppearance.Controls.Add(Me.Label13)
        Me.pagBarAppearance.Controls.Add(Me.vscBarFillEndColorAlpha)
        Me.pagBarAppearance.Controls.Add(Me.Label18)
        Me.pagBarAppearance.Controls.Add(Me.vscBarFillStartColorAlpha)
        Me.pagBarAppearance.Controls.Add(Me.cmbBarGradientMode)
        Me.pagBarAppearance.Controls.Add(Me.Label24)
        Me.pagBarAppearance.Controls.Add(Me.cmdBarFillEndColor)
        Me.pagBarAppearance.Controls.Add(Me.Label25)
        Me.pagBarAppearance.Controls.Add(Me.cmdBarFillStartColor)
        Me.pagBarAppearance.Controls.Add(Me.Label26)
        Me.pagBarAppearance.Controls.Add(Me.GroupBox1)
        Me.pagBarAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagBarAppearance.Name = "pagBarAppearance"
        Me.pagBarAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagBarAppearance.Size = New System.Drawing.Size(256, 243)
        Me.pagBarAppearance.TabIndex = 1
        Me.pagBarAppearance.Text = "Appearance"
        Me.pagBarAppearance.UseVisualStyleBackColor = True
        '
        'chkBarPictureTransparent
        '
        Me.chkBarPictureTransparent.AutoSize = True
        Me.chkBarPictureTransparent.Location = New System.Drawing.Point(97, 98)
        Me.chkBarPictureTransparent.Name = "chkBarPictureTransparent"
        Me.chkBarPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkBarPictureTransparent.TabIndex = 204
        Me.chkBarPictureTransparent.Text = "Transparent"
        Me.chkBarPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdBarPictureTransColor
        '
        Me.cmdBarPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBarPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBarPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBarPictureTransColor.Location = New System.Drawing.Point(215, 96)
        Me.cmdBarPictureTransColor.Name = "cmdBarPictureTransColor"
        Me.cmdBarPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBarPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdBarPictureTransColor.TabIndex = 205
        Me.cmdBarPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
End Namespace
