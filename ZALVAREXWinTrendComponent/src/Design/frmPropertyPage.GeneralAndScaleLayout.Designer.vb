Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.cmbBorderGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbBorderGradientMode.Location = New System.Drawing.Point(227, 120)
        Me.cmbBorderGradientMode.Name = "cmbBorderGradientMode"
        Me.cmbBorderGradientMode.Size = New System.Drawing.Size(82, 22)
        Me.cmbBorderGradientMode.TabIndex = 10
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(151, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(51, 14)
        Me.Label9.TabIndex = 151
        Me.Label9.Text = "Gradient:"
        Me.vscBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscBorderWidth.Location = New System.Drawing.Point(95, 53)
        Me.vscBorderWidth.Name = "vscBorderWidth"
        Me.vscBorderWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscBorderWidth.TabIndex = 4
        Me.vscBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscInLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscInLineWidth.Location = New System.Drawing.Point(95, 33)
        Me.vscInLineWidth.Name = "vscInLineWidth"
        Me.vscInLineWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscInLineWidth.TabIndex = 2
        Me.vscInLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscOutLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscOutLineWidth.Location = New System.Drawing.Point(95, 13)
        Me.vscOutLineWidth.Name = "vscOutLineWidth"
        Me.vscOutLineWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscOutLineWidth.TabIndex = 0
        Me.vscOutLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmdBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderColor.Location = New System.Drawing.Point(95, 120)
        Me.cmdBorderColor.Name = "cmdBorderColor"
        Me.cmdBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdBorderColor.TabIndex = 7
        Me.cmdBorderColor.UseVisualStyleBackColor = False
        Me.cmdBorderShadow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBorderShadow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBorderShadow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderShadow.Location = New System.Drawing.Point(95, 97)
        Me.cmdBorderShadow.Name = "cmdBorderShadow"
        Me.cmdBorderShadow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderShadow.Size = New System.Drawing.Size(26, 22)
        Me.cmdBorderShadow.TabIndex = 6
        Me.cmdBorderShadow.UseVisualStyleBackColor = False
        Me.cmdBorderLight.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBorderLight.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBorderLight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBorderLight.Location = New System.Drawing.Point(95, 74)
        Me.cmdBorderLight.Name = "cmdBorderLight"
        Me.cmdBorderLight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBorderLight.Size = New System.Drawing.Size(26, 22)
        Me.cmdBorderLight.TabIndex = 5
        Me.cmdBorderLight.UseVisualStyleBackColor = False
        Me.cmbInlineStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbInlineStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbInlineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInlineStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbInlineStyle.Items.AddRange(New Object() {"1-Raised", "2-Lowed"})
        Me.cmbInlineStyle.Location = New System.Drawing.Point(227, 40)
        Me.cmbInlineStyle.Name = "cmbInlineStyle"
        Me.cmbInlineStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbInlineStyle.Size = New System.Drawing.Size(82, 22)
        Me.cmbInlineStyle.TabIndex = 3
        Me.cmbOutLineStyle.BackColor = System.Drawing.SystemColors.Window
        Me.cmbOutLineStyle.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbOutLineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutLineStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbOutLineStyle.Items.AddRange(New Object() {"1-Raised", "2-Lowed"})
        Me.cmbOutLineStyle.Location = New System.Drawing.Point(227, 13)
        Me.cmbOutLineStyle.Name = "cmbOutLineStyle"
        Me.cmbOutLineStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbOutLineStyle.Size = New System.Drawing.Size(82, 22)
        Me.cmbOutLineStyle.TabIndex = 1
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(68, 14)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "BorderColor:"
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(84, 14)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "BorderShadow:"
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.SystemColors.Control
        Me.Label175.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label175.Location = New System.Drawing.Point(8, 78)
        Me.Label175.Name = "Label175"
        Me.Label175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label175.Size = New System.Drawing.Size(66, 14)
        Me.Label175.TabIndex = 18
        Me.Label175.Text = "BorderLight:"
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.SystemColors.Control
        Me.Label176.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label176.Location = New System.Drawing.Point(8, 54)
        Me.Label176.Name = "Label176"
        Me.Label176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label176.Size = New System.Drawing.Size(70, 14)
        Me.Label176.TabIndex = 17
        Me.Label176.Text = "BorderWidth:"
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.SystemColors.Control
        Me.Label177.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label177.Location = New System.Drawing.Point(8, 16)
        Me.Label177.Name = "Label177"
        Me.Label177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label177.Size = New System.Drawing.Size(74, 14)
        Me.Label177.TabIndex = 15
        Me.Label177.Text = "OutLineWidth:"
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.SystemColors.Control
        Me.Label178.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label178.Location = New System.Drawing.Point(8, 35)
        Me.Label178.Name = "Label178"
        Me.Label178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label178.Size = New System.Drawing.Size(65, 14)
        Me.Label178.TabIndex = 14
        Me.Label178.Text = "InLineWidth:"
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.SystemColors.Control
        Me.Label179.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label179.Location = New System.Drawing.Point(151, 42)
        Me.Label179.Name = "Label179"
        Me.Label179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label179.Size = New System.Drawing.Size(62, 14)
        Me.Label179.TabIndex = 11
        Me.Label179.Text = "InLineStyle:"
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.SystemColors.Control
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label180.Location = New System.Drawing.Point(151, 17)
        Me.Label180.Name = "Label180"
        Me.Label180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label180.Size = New System.Drawing.Size(71, 14)
        Me.Label180.TabIndex = 10
        Me.Label180.Text = "OutLineStyle:"
        Me.tabGeneral.Controls.Add(Me.chkStatEnabled)
        Me.tabGeneral.Controls.Add(Me.chkEnablePanning)
        Me.tabGeneral.Controls.Add(Me.chkEnableTrackSizing)
        Me.tabGeneral.Controls.Add(Me.grpSweepLine)
        Me.tabGeneral.Controls.Add(Me.grpGrid)
        Me.tabGeneral.Controls.Add(Me.grpArea)
        Me.tabGeneral.Controls.Add(Me.cmbDisplayMode)
        Me.tabGeneral.Controls.Add(Me.Label13)
        Me.tabGeneral.Controls.Add(Me.cmbDirection)
        Me.tabGeneral.Controls.Add(Me.Label12)
        Me.tabGeneral.Controls.Add(Me.cmbOrientation)
        Me.tabGeneral.Controls.Add(Me.Label11)
        Me.tabGeneral.Controls.Add(Me.txtBufferSize)
        Me.tabGeneral.Controls.Add(Me.Label10)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 21)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(410, 285)
        Me.tabGeneral.TabIndex = 1
        Me.tabGeneral.Text = "General"
        Me.tabGeneral.UseVisualStyleBackColor = True
        Me.chkStatEnabled.AutoSize = True
        Me.chkStatEnabled.Location = New System.Drawing.Point(245, 175)
        Me.chkStatEnabled.Name = "chkStatEnabled"
        Me.chkStatEnabled.Size = New System.Drawing.Size(83, 18)
        Me.chkStatEnabled.TabIndex = 9
        Me.chkStatEnabled.Text = "StatEnabled"
        Me.chkEnablePanning.AutoSize = True
        Me.chkEnablePanning.Location = New System.Drawing.Point(245, 157)
        Me.chkEnablePanning.Name = "chkEnablePanning"
        Me.chkEnablePanning.Size = New System.Drawing.Size(96, 18)
        Me.chkEnablePanning.TabIndex = 8
        Me.chkEnablePanning.Text = "EnablePanning"
        Me.chkEnableTrackSizing.AutoSize = True
        Me.chkEnableTrackSizing.Location = New System.Drawing.Point(245, 139)
        Me.chkEnableTrackSizing.Name = "chkEnableTrackSizing"
        Me.chkEnableTrackSizing.Size = New System.Drawing.Size(114, 18)
        Me.chkEnableTrackSizing.TabIndex = 7
        Me.chkEnableTrackSizing.Text = "EnableTrackSizing"
        Me.grpSweepLine.Controls.Add(Me.vscSweepLineWidth)
        Me.grpSweepLine.Controls.Add(Me.Label25)
        Me.grpSweepLine.Controls.Add(Me.Label24)
        Me.grpSweepLine.Controls.Add(Me.cmdSweepLineColor)
        Me.grpSweepLine.Location = New System.Drawing.Point(26, 217)
        Me.grpSweepLine.Name = "grpSweepLine"
        Me.grpSweepLine.Size = New System.Drawing.Size(194, 45)
        Me.grpSweepLine.TabIndex = 5
        Me.grpSweepLine.TabStop = False
        Me.grpSweepLine.Text = "SweepLine:"
        Me.vscSweepLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscSweepLineWidth.Location = New System.Drawing.Point(46, 17)
        Me.vscSweepLineWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscSweepLineWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscSweepLineWidth.Name = "vscSweepLineWidth"
        Me.vscSweepLineWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscSweepLineWidth.TabIndex = 0
        Me.vscSweepLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscSweepLineWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(8, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(37, 14)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "Width:"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(121, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 14)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Color:"
        Me.cmdSweepLineColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSweepLineColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSweepLineColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSweepLineColor.Location = New System.Drawing.Point(159, 14)
        Me.cmdSweepLineColor.Name = "cmdSweepLineColor"
        Me.cmdSweepLineColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSweepLineColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdSweepLineColor.TabIndex = 1
        Me.cmdSweepLineColor.UseVisualStyleBackColor = False
        Me.grpGrid.Controls.Add(Me.chkGridFore)
        Me.grpGrid.Controls.Add(Me.chkGridMove)
        Me.grpGrid.Controls.Add(Me.Label23)
        Me.grpGrid.Controls.Add(Me.cmdGridColor)
        Me.grpGrid.Controls.Add(Me.cmbGridStyle)
        Me.grpGrid.Controls.Add(Me.Label22)
        Me.grpGrid.Location = New System.Drawing.Point(245, 14)
        Me.grpGrid.Name = "grpGrid"
        Me.grpGrid.Size = New System.Drawing.Size(136, 112)
        Me.grpGrid.TabIndex = 6
        Me.grpGrid.TabStop = False
        Me.grpGrid.Text = "Grid:"
        Me.chkGridFore.AutoSize = True
        Me.chkGridFore.Location = New System.Drawing.Point(12, 87)
        Me.chkGridFore.Name = "chkGridFore"
        Me.chkGridFore.Size = New System.Drawing.Size(48, 18)
        Me.chkGridFore.TabIndex = 3
        Me.chkGridFore.Text = "Fore"
        Me.chkGridMove.AutoSize = True
        Me.chkGridMove.Location = New System.Drawing.Point(12, 67)
        Me.chkGridMove.Name = "chkGridMove"
        Me.chkGridMove.Size = New System.Drawing.Size(52, 18)
        Me.chkGridMove.TabIndex = 2
        Me.chkGridMove.Text = "Move"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(9, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 14)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Color:"
        Me.cmdGridColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGridColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGridColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGridColor.Location = New System.Drawing.Point(47, 41)
        Me.cmdGridColor.Name = "cmdGridColor"
        Me.cmdGridColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGridColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdGridColor.TabIndex = 1
        Me.cmdGridColor.UseVisualStyleBackColor = False
        Me.cmbGridStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGridStyle.Items.AddRange(New Object() {"0-None", "1-Solid", "2-Dot", "3-DashDotDot", "4-DashDot", "5-Dash"})
        Me.cmbGridStyle.Location = New System.Drawing.Point(47, 14)
        Me.cmbGridStyle.Name = "cmbGridStyle"
        Me.cmbGridStyle.Size = New System.Drawing.Size(81, 22)
        Me.cmbGridStyle.TabIndex = 0
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(34, 14)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Style:"
        Me.grpArea.Controls.Add(Me.vscAreaWidth)
        Me.grpArea.Controls.Add(Me.Label17)
        Me.grpArea.Controls.Add(Me.vscAreaHeight)
        Me.grpArea.Controls.Add(Me.Label16)
        Me.grpArea.Controls.Add(Me.Label15)
        Me.grpArea.Controls.Add(Me.vscAreaTop)
        Me.grpArea.Controls.Add(Me.Label14)
        Me.grpArea.Controls.Add(Me.vscAreaLeft)
        Me.grpArea.Location = New System.Drawing.Point(26, 136)
        Me.grpArea.Name = "grpArea"
        Me.grpArea.Size = New System.Drawing.Size(194, 72)
        Me.grpArea.TabIndex = 4
        Me.grpArea.TabStop = False
        Me.grpArea.Text = "Area:"
        Me.vscAreaWidth.DecimalPlaces = 2
        Me.vscAreaWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAreaWidth.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAreaWidth.Location = New System.Drawing.Point(46, 43)
        Me.vscAreaWidth.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAreaWidth.Name = "vscAreaWidth"
        Me.vscAreaWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAreaWidth.TabIndex = 2
        Me.vscAreaWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAreaWidth.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(99, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(40, 14)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Height:"
        Me.vscAreaHeight.DecimalPlaces = 2
        Me.vscAreaHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAreaHeight.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAreaHeight.Location = New System.Drawing.Point(141, 43)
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
        Me.Label16.Location = New System.Drawing.Point(10, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(37, 14)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Width:"
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(98, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(28, 14)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Top:"
        Me.vscAreaTop.DecimalPlaces = 2
        Me.vscAreaTop.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAreaTop.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAreaTop.Location = New System.Drawing.Point(141, 15)
        Me.vscAreaTop.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAreaTop.Name = "vscAreaTop"
        Me.vscAreaTop.Size = New System.Drawing.Size(44, 20)
        Me.vscAreaTop.TabIndex = 6
        Me.vscAreaTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAreaTop.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(9, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(29, 14)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Left:"
        Me.vscAreaLeft.DecimalPlaces = 2
        Me.vscAreaLeft.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAreaLeft.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAreaLeft.Location = New System.Drawing.Point(46, 14)
        Me.vscAreaLeft.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAreaLeft.Name = "vscAreaLeft"
        Me.vscAreaLeft.Size = New System.Drawing.Size(44, 20)
        Me.vscAreaLeft.TabIndex = 1
        Me.vscAreaLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAreaLeft.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.cmbDisplayMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDisplayMode.Items.AddRange(New Object() {"0-Scroll", "1-Sweep"})
        Me.cmbDisplayMode.Location = New System.Drawing.Point(99, 105)
        Me.cmbDisplayMode.Name = "cmbDisplayMode"
        Me.cmbDisplayMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbDisplayMode.TabIndex = 3
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(24, 109)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(71, 14)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "DisplayMode:"
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.Items.AddRange(New Object() {"0-Forward", "1-Backward"})
        Me.cmbDirection.Location = New System.Drawing.Point(99, 76)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.Size = New System.Drawing.Size(81, 22)
        Me.cmbDirection.TabIndex = 2
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(24, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(52, 14)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Direction:"
        Me.cmbOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrientation.Items.AddRange(New Object() {"0-Horizontal", "1-Vertical"})
        Me.cmbOrientation.Location = New System.Drawing.Point(99, 47)
        Me.cmbOrientation.Name = "cmbOrientation"
        Me.cmbOrientation.Size = New System.Drawing.Size(81, 22)
        Me.cmbOrientation.TabIndex = 1
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(24, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(62, 14)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Orientation:"
        Me.txtBufferSize.Location = New System.Drawing.Point(99, 20)
        Me.txtBufferSize.Name = "txtBufferSize"
        Me.txtBufferSize.Size = New System.Drawing.Size(43, 20)
        Me.txtBufferSize.TabIndex = 0
        Me.txtBufferSize.Text = "100"
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(24, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(62, 14)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "BufferSize:"
        Me.tabTrack.Controls.Add(Me.grpScale)
        Me.tabTrack.Controls.Add(Me.grpTrack)
        Me.tabTrack.Controls.Add(Me.cmdTrackRemove)
        Me.tabTrack.Controls.Add(Me.grpTrackBand)
        Me.tabTrack.Controls.Add(Me.grpMisc)
        Me.tabTrack.Controls.Add(Me.cmdTrackAdd)
        Me.tabTrack.Controls.Add(Me.cmbTrackAddType)
        Me.tabTrack.Controls.Add(Me.treTrack)
        Me.tabTrack.Location = New System.Drawing.Point(4, 21)
        Me.tabTrack.Name = "tabTrack"
        Me.tabTrack.Size = New System.Drawing.Size(410, 285)
        Me.tabTrack.TabIndex = 5
        Me.tabTrack.Text = "Track"
        Me.tabTrack.UseVisualStyleBackColor = True
        Me.grpScale.Controls.Add(Me.vscScaleLabelOffset)
        Me.grpScale.Controls.Add(Me.cmbScaleTicLineStyle)
        Me.grpScale.Controls.Add(Me.Label59)
        Me.grpScale.Controls.Add(Me.cmbScaleTicMode)
        Me.grpScale.Controls.Add(Me.Label56)
        Me.grpScale.Controls.Add(Me.vscScaleTicOffset)
        Me.grpScale.Controls.Add(Me.Label55)
        Me.grpScale.Controls.Add(Me.cmdScaleTicColor)
        Me.grpScale.Controls.Add(Me.Label54)
        Me.grpScale.Controls.Add(Me.vscScaleMinorTicNum)
        Me.grpScale.Controls.Add(Me.Label53)
        Me.grpScale.Controls.Add(Me.vscScaleMajorTicNum)
        Me.grpScale.Controls.Add(Me.Label52)
        Me.grpScale.Controls.Add(Me.chkScaleSliderVisible)
        Me.grpScale.Controls.Add(Me.chkScaleGridVisible)
        Me.grpScale.Controls.Add(Me.chkScaleVisible)
        Me.grpScale.Controls.Add(Me.Label51)
        Me.grpScale.Controls.Add(Me.vscScaleStopPos)
        Me.grpScale.Controls.Add(Me.Label50)
        Me.grpScale.Controls.Add(Me.vscScaleStartPos)
        Me.grpScale.Controls.Add(Me.chkScaleLabelVisible)
        Me.grpScale.Controls.Add(Me.txtScaleLabelFormat)
        Me.grpScale.Controls.Add(Me.Label49)
        Me.grpScale.Controls.Add(Me.cmbScaleLabelAlignMode)
        Me.grpScale.Controls.Add(Me.Label48)
        Me.grpScale.Controls.Add(Me.Label47)
        Me.grpScale.Controls.Add(Me.cmdScaleLabelFont)
        Me.grpScale.Controls.Add(Me.chkScaleInvert)
        Me.grpScale.Controls.Add(Me.cmdScaleLabelColor)
        Me.grpScale.Controls.Add(Me.Label46)
        Me.grpScale.Controls.Add(Me.txtScaleDisplayMax)
        Me.grpScale.Controls.Add(Me.Label45)
        Me.grpScale.Controls.Add(Me.txtScaleDisplayMin)
        Me.grpScale.Controls.Add(Me.Label44)
        Me.grpScale.Controls.Add(Me.txtScaleMax)
        Me.grpScale.Controls.Add(Me.Label43)
        Me.grpScale.Controls.Add(Me.txtScaleMin)
        Me.grpScale.Controls.Add(Me.Label42)
        Me.grpScale.Controls.Add(Me.cmbScaleDataType)
        Me.grpScale.Controls.Add(Me.Label41)
        Me.grpScale.Location = New System.Drawing.Point(132, 252)
        Me.grpScale.Name = "grpScale"
        Me.grpScale.Size = New System.Drawing.Size(278, 274)
        Me.grpScale.TabIndex = 6
        Me.grpScale.TabStop = False
        Me.grpScale.Text = "Scale:"
        Me.grpScale.Visible = False
        Me.vscScaleLabelOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscScaleLabelOffset.Location = New System.Drawing.Point(55, 172)
        Me.vscScaleLabelOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscScaleLabelOffset.Name = "vscScaleLabelOffset"
        Me.vscScaleLabelOffset.Size = New System.Drawing.Size(44, 20)
        Me.vscScaleLabelOffset.TabIndex = 13
        Me.vscScaleLabelOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscScaleLabelOffset.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbScaleTicLineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScaleTicLineStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised1", "2-Lowed1", "3-Raised2", "4-Lowed2"})
        Me.cmbScaleTicLineStyle.Location = New System.Drawing.Point(198, 243)
        Me.cmbScaleTicLineStyle.Name = "cmbScaleTicLineStyle"
        Me.cmbScaleTicLineStyle.Size = New System.Drawing.Size(72, 22)
        Me.cmbScaleTicLineStyle.TabIndex = 22
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(121, 247)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(68, 14)
        Me.Label59.TabIndex = 163
        Me.Label59.Text = "TicLineStyle:"
        Me.cmbScaleTicMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScaleTicMode.Items.AddRange(New Object() {"0-LeftSide", "1-RightSide"})
        Me.cmbScaleTicMode.Location = New System.Drawing.Point(198, 221)
        Me.cmbScaleTicMode.Name = "cmbScaleTicMode"
        Me.cmbScaleTicMode.Size = New System.Drawing.Size(72, 22)
        Me.cmbScaleTicMode.TabIndex = 21
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(121, 225)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(50, 14)
        Me.Label56.TabIndex = 79
        Me.Label56.Text = "TicMode:"
        Me.vscScaleTicOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscScaleTicOffset.Location = New System.Drawing.Point(198, 201)
        Me.vscScaleTicOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscScaleTicOffset.Name = "vscScaleTicOffset"
        Me.vscScaleTicOffset.Size = New System.Drawing.Size(44, 20)
        Me.vscScaleTicOffset.TabIndex = 20
        Me.vscScaleTicOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(122, 203)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(41, 14)
        Me.Label55.TabIndex = 76
        Me.Label55.Text = "Offset:"
        Me.cmdScaleTicColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdScaleTicColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdScaleTicColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdScaleTicColor.Location = New System.Drawing.Point(198, 179)
        Me.cmdScaleTicColor.Name = "cmdScaleTicColor"
        Me.cmdScaleTicColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdScaleTicColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdScaleTicColor.TabIndex = 19
        Me.cmdScaleTicColor.UseVisualStyleBackColor = False
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(122, 183)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(49, 14)
        Me.Label54.TabIndex = 75
        Me.Label54.Text = "TicColor:"
        Me.vscScaleMinorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscScaleMinorTicNum.Location = New System.Drawing.Point(198, 158)
        Me.vscScaleMinorTicNum.Name = "vscScaleMinorTicNum"
        Me.vscScaleMinorTicNum.Size = New System.Drawing.Size(44, 20)
        Me.vscScaleMinorTicNum.TabIndex = 18
        Me.vscScaleMinorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(122, 160)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(71, 14)
        Me.Label53.TabIndex = 72
        Me.Label53.Text = "MinorTicNum:"
        Me.vscScaleMajorTicNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscScaleMajorTicNum.Location = New System.Drawing.Point(198, 138)
        Me.vscScaleMajorTicNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscScaleMajorTicNum.Name = "vscScaleMajorTicNum"
        Me.vscScaleMajorTicNum.Size = New System.Drawing.Size(44, 20)
        Me.vscScaleMajorTicNum.TabIndex = 17
        Me.vscScaleMajorTicNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscScaleMajorTicNum.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(122, 140)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(71, 14)
        Me.Label52.TabIndex = 70
        Me.Label52.Text = "MajorTicNum:"
        Me.chkScaleSliderVisible.Location = New System.Drawing.Point(9, 88)
        Me.chkScaleSliderVisible.Name = "chkScaleSliderVisible"
        Me.chkScaleSliderVisible.Size = New System.Drawing.Size(88, 16)
        Me.chkScaleSliderVisible.TabIndex = 4
        Me.chkScaleSliderVisible.Text = "SliderVisible"
        Me.chkScaleGridVisible.Location = New System.Drawing.Point(9, 72)
        Me.chkScaleGridVisible.Name = "chkScaleGridVisible"
        Me.chkScaleGridVisible.Size = New System.Drawing.Size(82, 16)
        Me.chkScaleGridVisible.TabIndex = 3
        Me.chkScaleGridVisible.Text = "GridVisible"
        Me.chkScaleVisible.Location = New System.Drawing.Point(9, 56)
        Me.chkScaleVisible.Name = "chkScaleVisible"
        Me.chkScaleVisible.Size = New System.Drawing.Size(64, 16)
        Me.chkScaleVisible.TabIndex = 2
        Me.chkScaleVisible.Text = "Visible"
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(8, 36)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(50, 14)
        Me.Label51.TabIndex = 66
        Me.Label51.Text = "StopPos:"
        Me.vscScaleStopPos.DecimalPlaces = 2
        Me.vscScaleStopPos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscScaleStopPos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscScaleStopPos.Location = New System.Drawing.Point(60, 35)
        Me.vscScaleStopPos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscScaleStopPos.Name = "vscScaleStopPos"
        Me.vscScaleStopPos.Size = New System.Drawing.Size(44, 20)
        Me.vscScaleStopPos.TabIndex = 1
        Me.vscScaleStopPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscScaleStopPos.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(8, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(51, 14)
        Me.Label50.TabIndex = 64
        Me.Label50.Text = "StartPos:"
        Me.vscScaleStartPos.DecimalPlaces = 2
        Me.vscScaleStartPos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscScaleStartPos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscScaleStartPos.Location = New System.Drawing.Point(60, 15)
        Me.vscScaleStartPos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscScaleStartPos.Name = "vscScaleStartPos"
        Me.vscScaleStartPos.Size = New System.Drawing.Size(44, 20)
        Me.vscScaleStartPos.TabIndex = 0
        Me.vscScaleStartPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscScaleStartPos.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.chkScaleLabelVisible.Location = New System.Drawing.Point(11, 250)
        Me.chkScaleLabelVisible.Name = "chkScaleLabelVisible"
        Me.chkScaleLabelVisible.Size = New System.Drawing.Size(86, 16)
        Me.chkScaleLabelVisible.TabIndex = 16
        Me.chkScaleLabelVisible.Text = "LabelVisible"
        Me.txtScaleLabelFormat.Location = New System.Drawing.Point(52, 228)
        Me.txtScaleLabelFormat.Name = "txtScaleLabelFormat"
        Me.txtScaleLabelFormat.Size = New System.Drawing.Size(47, 20)
        Me.txtScaleLabelFormat.TabIndex = 15
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(8, 230)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(43, 14)
        Me.Label49.TabIndex = 61
        Me.Label49.Text = "Format:"
        Me.cmbScaleLabelAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScaleLabelAlignMode.Items.AddRange(New Object() {"0-Left", "1-Right", "2-Center"})
        Me.cmbScaleLabelAlignMode.Location = New System.Drawing.Point(11, 205)
        Me.cmbScaleLabelAlignMode.Name = "cmbScaleLabelAlignMode"
        Me.cmbScaleLabelAlignMode.Size = New System.Drawing.Size(88, 22)
        Me.cmbScaleLabelAlignMode.TabIndex = 14
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(8, 191)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(60, 14)
        Me.Label48.TabIndex = 59
        Me.Label48.Text = "AlignMode:"
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(8, 174)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(41, 14)
        Me.Label47.TabIndex = 56
        Me.Label47.Text = "Offset:"
        Me.cmdScaleLabelFont.Location = New System.Drawing.Point(11, 148)
        Me.cmdScaleLabelFont.Name = "cmdScaleLabelFont"
        Me.cmdScaleLabelFont.Size = New System.Drawing.Size(88, 23)
        Me.cmdScaleLabelFont.TabIndex = 12
        Me.cmdScaleLabelFont.Text = "LabelFont..."
        Me.chkScaleInvert.Location = New System.Drawing.Point(124, 117)
        Me.chkScaleInvert.Name = "chkScaleInvert"
        Me.chkScaleInvert.Size = New System.Drawing.Size(60, 16)
        Me.chkScaleInvert.TabIndex = 10
        Me.chkScaleInvert.Text = "Invert"
        Me.cmdScaleLabelColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdScaleLabelColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdScaleLabelColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdScaleLabelColor.Location = New System.Drawing.Point(73, 124)
        Me.cmdScaleLabelColor.Name = "cmdScaleLabelColor"
        Me.cmdScaleLabelColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdScaleLabelColor.Size = New System.Drawing.Size(26, 22)
    End Sub

End Class
End Namespace
