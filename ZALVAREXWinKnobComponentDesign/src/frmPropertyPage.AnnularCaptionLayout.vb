#Region "Imports"

Imports System
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports ZALVAREX.Win.KnobComponent
Imports System.Drawing.Design


#End Region 'Imports

Partial Public Class frmPropertyPage
	Inherits System.Windows.Forms.Form

#Region "Methods"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()


        Me.tabTicNumber.UseVisualStyleBackColor = True
        Me.GroupBox4.Controls.Add(Me.chkTicNumberRotateEnabled)
        Me.GroupBox4.Controls.Add(Me.txtTicNumberFormat)
        Me.GroupBox4.Controls.Add(Me.Label61)
        Me.GroupBox4.Controls.Add(Me.cmdTicNumberFont)
        Me.GroupBox4.Controls.Add(Me.Label66)
        Me.GroupBox4.Controls.Add(Me.vscTicNumberRadius)
        Me.GroupBox4.Controls.Add(Me.cmdTicNumberColor)
        Me.GroupBox4.Controls.Add(Me.Label67)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 33)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(197, 94)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Number:"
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
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(96, 46)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(43, 14)
        Me.Label61.TabIndex = 86
        Me.Label61.Text = "Format:"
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
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(96, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(43, 14)
        Me.Label66.TabIndex = 67
        Me.Label66.Text = "Radius:"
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
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.SystemColors.Control
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(8, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(35, 14)
        Me.Label67.TabIndex = 65
        Me.Label67.Text = "Color:"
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
        Me.lstTicCollection.Location = New System.Drawing.Point(4, 7)
        Me.lstTicCollection.Name = "lstTicCollection"
        Me.lstTicCollection.Size = New System.Drawing.Size(141, 242)
        Me.lstTicCollection.TabIndex = 0
        '
        'cmdTicRemove
        '
        Me.cmdTicRemove.Location = New System.Drawing.Point(75, 255)
        Me.cmdTicRemove.Name = "cmdTicRemove"
        Me.cmdTicRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdTicRemove.TabIndex = 2
        Me.cmdTicRemove.Text = "Remove"
        '
        'cmdTicAdd
        '
        Me.cmdTicAdd.Location = New System.Drawing.Point(4, 255)
        Me.cmdTicAdd.Name = "cmdTicAdd"
        Me.cmdTicAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdTicAdd.TabIndex = 1
        Me.cmdTicAdd.Text = "Add"
        '
        'tabAnnular
        '
        Me.tabAnnular.Controls.Add(Me.vscAnnularEndWidth)
        Me.tabAnnular.Controls.Add(Me.lblEndWidth)
        Me.tabAnnular.Controls.Add(Me.vscAnnularStartWidth)
        Me.tabAnnular.Controls.Add(Me.lblStartWidth)
        Me.tabAnnular.Controls.Add(Me.vscAnnularRadius)
        Me.tabAnnular.Controls.Add(Me.Label17)
        Me.tabAnnular.Controls.Add(Me.Label117)
        Me.tabAnnular.Controls.Add(Me.vscAnnularFillEndColorAlpha)
        Me.tabAnnular.Controls.Add(Me.Label116)
        Me.tabAnnular.Controls.Add(Me.vscAnnularFillStartColorAlpha)
        Me.tabAnnular.Controls.Add(Me.Label74)
        Me.tabAnnular.Controls.Add(Me.vscAnnularShadowWidth)
        Me.tabAnnular.Controls.Add(Me.cmbAnnularGradientMode)
        Me.tabAnnular.Controls.Add(Me.Label97)
        Me.tabAnnular.Controls.Add(Me.cmdAnnularFillEndColor)
        Me.tabAnnular.Controls.Add(Me.Label98)
        Me.tabAnnular.Controls.Add(Me.cmdAnnularFillStartColor)
        Me.tabAnnular.Controls.Add(Me.Label99)
        Me.tabAnnular.Controls.Add(Me.GroupBox8)
        Me.tabAnnular.Controls.Add(Me.vscAnnularSpanAngle)
        Me.tabAnnular.Controls.Add(Me.Label37)
        Me.tabAnnular.Controls.Add(Me.vscAnnularStartAngle)
        Me.tabAnnular.Controls.Add(Me.Label38)
        Me.tabAnnular.Controls.Add(Me.lstAnnularCollection)
        Me.tabAnnular.Controls.Add(Me.cmdAnnularRemove)
        Me.tabAnnular.Controls.Add(Me.cmdAnnularAdd)
        Me.tabAnnular.Location = New System.Drawing.Point(4, 21)
        Me.tabAnnular.Name = "tabAnnular"
        Me.tabAnnular.Size = New System.Drawing.Size(410, 285)
        Me.tabAnnular.TabIndex = 7
        Me.tabAnnular.Text = "Annular"
        Me.tabAnnular.UseVisualStyleBackColor = True
        '
        'vscAnnularEndWidth
        '
        Me.vscAnnularEndWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularEndWidth.Location = New System.Drawing.Point(333, 56)
        Me.vscAnnularEndWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAnnularEndWidth.Name = "vscAnnularEndWidth"
        Me.vscAnnularEndWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularEndWidth.TabIndex = 8
        Me.vscAnnularEndWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAnnularEndWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblEndWidth
        '
        Me.lblEndWidth.AutoSize = True
        Me.lblEndWidth.BackColor = System.Drawing.SystemColors.Control
        Me.lblEndWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEndWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEndWidth.Location = New System.Drawing.Point(274, 58)
        Me.lblEndWidth.Name = "lblEndWidth"
        Me.lblEndWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEndWidth.Size = New System.Drawing.Size(55, 14)
        Me.lblEndWidth.TabIndex = 193
        Me.lblEndWidth.Text = "EndWidth:"
        '
        'vscAnnularStartWidth
        '
        Me.vscAnnularStartWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularStartWidth.Location = New System.Drawing.Point(333, 32)
        Me.vscAnnularStartWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscAnnularStartWidth.Name = "vscAnnularStartWidth"
        Me.vscAnnularStartWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularStartWidth.TabIndex = 7
        Me.vscAnnularStartWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAnnularStartWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblStartWidth
        '
        Me.lblStartWidth.AutoSize = True
        Me.lblStartWidth.BackColor = System.Drawing.SystemColors.Control
        Me.lblStartWidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStartWidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStartWidth.Location = New System.Drawing.Point(274, 34)
        Me.lblStartWidth.Name = "lblStartWidth"
        Me.lblStartWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStartWidth.Size = New System.Drawing.Size(60, 14)
        Me.lblStartWidth.TabIndex = 192
        Me.lblStartWidth.Text = "StartWidth:"
        '
        'vscAnnularRadius
        '
        Me.vscAnnularRadius.DecimalPlaces = 2
        Me.vscAnnularRadius.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularRadius.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscAnnularRadius.Location = New System.Drawing.Point(333, 8)
        Me.vscAnnularRadius.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.vscAnnularRadius.Name = "vscAnnularRadius"
        Me.vscAnnularRadius.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularRadius.TabIndex = 6
        Me.vscAnnularRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAnnularRadius.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(274, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(43, 14)
        Me.Label17.TabIndex = 191
        Me.Label17.Text = "Radius:"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(274, 120)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(38, 14)
        Me.Label117.TabIndex = 187
        Me.Label117.Text = "Alpha:"
        '
        'vscAnnularFillEndColorAlpha
        '
        Me.vscAnnularFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularFillEndColorAlpha.Location = New System.Drawing.Point(316, 118)
        Me.vscAnnularFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnularFillEndColorAlpha.Name = "vscAnnularFillEndColorAlpha"
        Me.vscAnnularFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularFillEndColorAlpha.TabIndex = 12
        Me.vscAnnularFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(274, 95)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(38, 14)
        Me.Label116.TabIndex = 186
        Me.Label116.Text = "Alpha:"
        '
        'vscAnnularFillStartColorAlpha
        '
        Me.vscAnnularFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularFillStartColorAlpha.Location = New System.Drawing.Point(316, 93)
        Me.vscAnnularFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnularFillStartColorAlpha.Name = "vscAnnularFillStartColorAlpha"
        Me.vscAnnularFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularFillStartColorAlpha.TabIndex = 10
        Me.vscAnnularFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(154, 258)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(78, 14)
        Me.Label74.TabIndex = 185
        Me.Label74.Text = "ShadowWidth:"
        '
        'vscAnnularShadowWidth
        '
        Me.vscAnnularShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularShadowWidth.Location = New System.Drawing.Point(233, 256)
        Me.vscAnnularShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscAnnularShadowWidth.Name = "vscAnnularShadowWidth"
        Me.vscAnnularShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularShadowWidth.TabIndex = 15
        Me.vscAnnularShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbAnnularGradientMode
        '
        Me.cmbAnnularGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAnnularGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbAnnularGradientMode.Location = New System.Drawing.Point(221, 143)
        Me.cmbAnnularGradientMode.Name = "cmbAnnularGradientMode"
        Me.cmbAnnularGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbAnnularGradientMode.TabIndex = 13
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.SystemColors.Control
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(152, 146)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(51, 14)
        Me.Label97.TabIndex = 184
        Me.Label97.Text = "Gradient:"
        '
        'cmdAnnularFillEndColor
        '
        Me.cmdAnnularFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnnularFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnnularFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAnnularFillEndColor.Location = New System.Drawing.Point(221, 118)
        Me.cmdAnnularFillEndColor.Name = "cmdAnnularFillEndColor"
        Me.cmdAnnularFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAnnularFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAnnularFillEndColor.TabIndex = 11
        Me.cmdAnnularFillEndColor.UseVisualStyleBackColor = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.SystemColors.Control
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(152, 122)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(65, 14)
        Me.Label98.TabIndex = 183
        Me.Label98.Text = "FillEndColor:"
        '
        'cmdAnnularFillStartColor
        '
        Me.cmdAnnularFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnnularFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnnularFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAnnularFillStartColor.Location = New System.Drawing.Point(221, 92)
        Me.cmdAnnularFillStartColor.Name = "cmdAnnularFillStartColor"
        Me.cmdAnnularFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAnnularFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAnnularFillStartColor.TabIndex = 9
        Me.cmdAnnularFillStartColor.UseVisualStyleBackColor = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(152, 95)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(70, 14)
        Me.Label99.TabIndex = 182
        Me.Label99.Text = "FillStartColor:"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label118)
        Me.GroupBox8.Controls.Add(Me.vscAnnularBorderColorAlpha)
        Me.GroupBox8.Controls.Add(Me.cmdAnnularBorderColor)
        Me.GroupBox8.Controls.Add(Me.Label100)
        Me.GroupBox8.Controls.Add(Me.vscAnnularBorderWidth)
        Me.GroupBox8.Controls.Add(Me.Label101)
        Me.GroupBox8.Location = New System.Drawing.Point(156, 181)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(182, 69)
        Me.GroupBox8.TabIndex = 14
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Border:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.SystemColors.Control
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(92, 17)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(38, 14)
        Me.Label118.TabIndex = 159
        Me.Label118.Text = "Alpha:"
        '
        'vscAnnularBorderColorAlpha
        '
        Me.vscAnnularBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularBorderColorAlpha.Location = New System.Drawing.Point(130, 15)
        Me.vscAnnularBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscAnnularBorderColorAlpha.Name = "vscAnnularBorderColorAlpha"
        Me.vscAnnularBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularBorderColorAlpha.TabIndex = 2
        Me.vscAnnularBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAnnularBorderColor
        '
        Me.cmdAnnularBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAnnularBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAnnularBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAnnularBorderColor.Location = New System.Drawing.Point(42, 15)
        Me.cmdAnnularBorderColor.Name = "cmdAnnularBorderColor"
        Me.cmdAnnularBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAnnularBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdAnnularBorderColor.TabIndex = 0
        Me.cmdAnnularBorderColor.UseVisualStyleBackColor = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.SystemColors.Control
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(5, 17)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(35, 14)
        Me.Label100.TabIndex = 132
        Me.Label100.Text = "Color:"
        '
        'vscAnnularBorderWidth
        '
        Me.vscAnnularBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularBorderWidth.Location = New System.Drawing.Point(42, 40)
        Me.vscAnnularBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscAnnularBorderWidth.Name = "vscAnnularBorderWidth"
        Me.vscAnnularBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscAnnularBorderWidth.TabIndex = 129
        Me.vscAnnularBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscAnnularBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(5, 42)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(37, 14)
        Me.Label101.TabIndex = 130
        Me.Label101.Text = "Width:"
        '
        'vscAnnularSpanAngle
        '
        Me.vscAnnularSpanAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularSpanAngle.Location = New System.Drawing.Point(221, 32)
        Me.vscAnnularSpanAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscAnnularSpanAngle.Name = "vscAnnularSpanAngle"
        Me.vscAnnularSpanAngle.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnularSpanAngle.TabIndex = 5
        Me.vscAnnularSpanAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(153, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(63, 14)
        Me.Label37.TabIndex = 178
        Me.Label37.Text = "SpanAngle:"
        '
        'vscAnnularStartAngle
        '
        Me.vscAnnularStartAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscAnnularStartAngle.Location = New System.Drawing.Point(221, 8)
        Me.vscAnnularStartAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscAnnularStartAngle.Name = "vscAnnularStartAngle"
        Me.vscAnnularStartAngle.Size = New System.Drawing.Size(42, 20)
        Me.vscAnnularStartAngle.TabIndex = 4
        Me.vscAnnularStartAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(153, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(61, 14)
        Me.Label38.TabIndex = 177
        Me.Label38.Text = "StartAngle:"
        '
        'lstAnnularCollection
        '
        Me.lstAnnularCollection.ItemHeight = 14
        Me.lstAnnularCollection.Location = New System.Drawing.Point(6, 8)
        Me.lstAnnularCollection.Name = "lstAnnularCollection"
        Me.lstAnnularCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstAnnularCollection.TabIndex = 0
        '
        'cmdAnnularRemove
        '
        Me.cmdAnnularRemove.Location = New System.Drawing.Point(76, 256)
        Me.cmdAnnularRemove.Name = "cmdAnnularRemove"
        Me.cmdAnnularRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdAnnularRemove.TabIndex = 2
        Me.cmdAnnularRemove.Text = "Remove"
        '
        'cmdAnnularAdd
        '
        Me.cmdAnnularAdd.Location = New System.Drawing.Point(6, 256)
        Me.cmdAnnularAdd.Name = "cmdAnnularAdd"
        Me.cmdAnnularAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdAnnularAdd.TabIndex = 1
        Me.cmdAnnularAdd.Text = "Add"
        '
        'tabCaption
        '
        Me.tabCaption.Controls.Add(Me.tabCaptionPage)
        Me.tabCaption.Controls.Add(Me.lstCaptionCollection)
        Me.tabCaption.Controls.Add(Me.cmdCaptionRemove)
        Me.tabCaption.Controls.Add(Me.cmdCaptionAdd)
        Me.tabCaption.Location = New System.Drawing.Point(4, 21)
        Me.tabCaption.Name = "tabCaption"
        Me.tabCaption.Size = New System.Drawing.Size(410, 285)
        Me.tabCaption.TabIndex = 9
        Me.tabCaption.Text = "Caption"
        Me.tabCaption.UseVisualStyleBackColor = True
        '
        'tabCaptionPage
        '
        Me.tabCaptionPage.Controls.Add(Me.pagCaptionGeneral)
        Me.tabCaptionPage.Controls.Add(Me.pagCaptionAppearance)
        Me.tabCaptionPage.Location = New System.Drawing.Point(144, 6)
        Me.tabCaptionPage.Name = "tabCaptionPage"
        Me.tabCaptionPage.SelectedIndex = 0
        Me.tabCaptionPage.Size = New System.Drawing.Size(264, 270)
        Me.tabCaptionPage.TabIndex = 7
        '
        'pagCaptionGeneral
        '
        Me.pagCaptionGeneral.Controls.Add(Me.cmbCaptionAlignMode)
        Me.pagCaptionGeneral.Controls.Add(Me.Label104)
        Me.pagCaptionGeneral.Controls.Add(Me.Label32)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionAngle)
        Me.pagCaptionGeneral.Controls.Add(Me.Label103)
        Me.pagCaptionGeneral.Controls.Add(Me.Label102)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionHeight)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionWidth)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionY)
        Me.pagCaptionGeneral.Controls.Add(Me.grpCaptionFont)
        Me.pagCaptionGeneral.Controls.Add(Me.Label31)
        Me.pagCaptionGeneral.Controls.Add(Me.Label30)
        Me.pagCaptionGeneral.Controls.Add(Me.Label29)
        Me.pagCaptionGeneral.Controls.Add(Me.cmdCaptionFont)
        Me.pagCaptionGeneral.Controls.Add(Me.txtCaptionText)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionX)
        Me.pagCaptionGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagCaptionGeneral.Name = "pagCaptionGeneral"
        Me.pagCaptionGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagCaptionGeneral.Size = New System.Drawing.Size(256, 243)
        Me.pagCaptionGeneral.TabIndex = 0
        Me.pagCaptionGeneral.Text = "General"
        Me.pagCaptionGeneral.UseVisualStyleBackColor = True
        '
        'cmbCaptionAlignMode
        '
        Me.cmbCaptionAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionAlignMode.Items.AddRange(New Object() {"0-TopLeft", "1-TopCenter", "2-TopRight", "3-MiddleLeft", "4-MiddleCenter", "5-MiddleRight", "6-BottomLeft", "7-BottomCenter", "8-BottomRight"})
        Me.cmbCaptionAlignMode.Location = New System.Drawing.Point(137, 86)
        Me.cmbCaptionAlignMode.Name = "cmbCaptionAlignMode"
        Me.cmbCaptionAlignMode.Size = New System.Drawing.Size(89, 22)
        Me.cmbCaptionAlignMode.TabIndex = 6
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(97, 89)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(34, 14)
        Me.Label104.TabIndex = 45
        Me.Label104.Text = "Align:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(7, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 14)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Angle:"
        '
        'vscCaptionAngle
        '
        Me.vscCaptionAngle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionAngle.Location = New System.Drawing.Point(45, 86)
        Me.vscCaptionAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.vscCaptionAngle.Name = "vscCaptionAngle"
        Me.vscCaptionAngle.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionAngle.TabIndex = 5
        Me.vscCaptionAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(97, 64)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(40, 14)
        Me.Label103.TabIndex = 27
        Me.Label103.Text = "Height:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(7, 64)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(37, 14)
        Me.Label102.TabIndex = 26
        Me.Label102.Text = "Width:"
        '
        'vscCaptionHeight
        '
        Me.vscCaptionHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionHeight.Location = New System.Drawing.Point(137, 62)
        Me.vscCaptionHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionHeight.Name = "vscCaptionHeight"
        Me.vscCaptionHeight.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionHeight.TabIndex = 4
        Me.vscCaptionHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscCaptionWidth
        '
        Me.vscCaptionWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionWidth.Location = New System.Drawing.Point(45, 62)
        Me.vscCaptionWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionWidth.Name = "vscCaptionWidth"
        Me.vscCaptionWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionWidth.TabIndex = 3
        Me.vscCaptionWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscCaptionY
        '
        Me.vscCaptionY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionY.Location = New System.Drawing.Point(137, 38)
        Me.vscCaptionY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionY.Name = "vscCaptionY"
        Me.vscCaptionY.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionY.TabIndex = 2
        Me.vscCaptionY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpCaptionFont
        '
        Me.grpCaptionFont.Controls.Add(Me.lblCaptionFontExample)
        Me.grpCaptionFont.Location = New System.Drawing.Point(10, 145)
        Me.grpCaptionFont.Name = "grpCaptionFont"
        Me.grpCaptionFont.Size = New System.Drawing.Size(171, 87)
        Me.grpCaptionFont.TabIndex = 22
        Me.grpCaptionFont.TabStop = False
        Me.grpCaptionFont.Text = "Font Example"
        '
        'lblCaptionFontExample
        '
        Me.lblCaptionFontExample.AutoSize = True
        Me.lblCaptionFontExample.Location = New System.Drawing.Point(7, 20)
        Me.lblCaptionFontExample.Name = "lblCaptionFontExample"
        Me.lblCaptionFontExample.Size = New System.Drawing.Size(0, 14)
        Me.lblCaptionFontExample.TabIndex = 9
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(97, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 14)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Y:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(7, 40)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 14)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "X:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(7, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 14)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "Text:"
        '
        'cmdCaptionFont
        '
        Me.cmdCaptionFont.Location = New System.Drawing.Point(10, 120)
        Me.cmdCaptionFont.Name = "cmdCaptionFont"
        Me.cmdCaptionFont.Size = New System.Drawing.Size(58, 23)
        Me.cmdCaptionFont.TabIndex = 7
        Me.cmdCaptionFont.Text = "Font..."
        '
        'txtCaptionText
        '
        Me.txtCaptionText.Location = New System.Drawing.Point(45, 14)
        Me.txtCaptionText.Name = "txtCaptionText"
        Me.txtCaptionText.Size = New System.Drawing.Size(136, 20)
        Me.txtCaptionText.TabIndex = 1
        '
        'vscCaptionX
        '
        Me.vscCaptionX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionX.Location = New System.Drawing.Point(45, 38)
        Me.vscCaptionX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.vscCaptionX.Name = "vscCaptionX"
        Me.vscCaptionX.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionX.TabIndex = 1
        Me.vscCaptionX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pagCaptionAppearance
        '
        Me.pagCaptionAppearance.Controls.Add(Me.Label115)
        Me.pagCaptionAppearance.Controls.Add(Me.vscCaptionColorAlpha)
        Me.pagCaptionAppearance.Controls.Add(Me.GroupBox9)
        Me.pagCaptionAppearance.Controls.Add(Me.Label105)
        Me.pagCaptionAppearance.Controls.Add(Me.vscCaptionShadowWidth)
        Me.pagCaptionAppearance.Controls.Add(Me.GroupBox10)
        Me.pagCaptionAppearance.Controls.Add(Me.cmbCaptionStyle)
        Me.pagCaptionAppearance.Controls.Add(Me.Label122)
        Me.pagCaptionAppearance.Controls.Add(Me.cmdCaptionColor)
        Me.pagCaptionAppearance.Controls.Add(Me.Label33)
        Me.pagCaptionAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagCaptionAppearance.Name = "pagCaptionAppearance"
        Me.pagCaptionAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagCaptionAppearance.Size = New System.Drawing.Size(256, 243)
        Me.pagCaptionAppearance.TabIndex = 1
        Me.pagCaptionAppearance.Text = "Appearance"
        Me.pagCaptionAppearance.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.SystemColors.Control
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(85, 11)
        Me.Label115.Name = "Label115"
        Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label115.Size = New System.Drawing.Size(38, 14)
        Me.Label115.TabIndex = 161
        Me.Label115.Text = "Alpha:"
        '
        'vscCaptionColorAlpha
        '
        Me.vscCaptionColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionColorAlpha.Location = New System.Drawing.Point(126, 8)
        Me.vscCaptionColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionColorAlpha.Name = "vscCaptionColorAlpha"
        Me.vscCaptionColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionColorAlpha.TabIndex = 1
        Me.vscCaptionColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label113)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackFillEndColorAlpha)
        Me.GroupBox9.Controls.Add(Me.Label112)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackFillStartColorAlpha)
        Me.GroupBox9.Controls.Add(Me.Label111)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackShadowWidth)
        Me.GroupBox9.Controls.Add(Me.cmbCaptionBackGradientMode)
        Me.GroupBox9.Controls.Add(Me.Label108)
        Me.GroupBox9.Controls.Add(Me.cmdCaptionBackFillEndColor)
        Me.GroupBox9.Controls.Add(Me.Label109)
        Me.GroupBox9.Controls.Add(Me.cmdCaptionBackFillStartColor)
        Me.GroupBox9.Controls.Add(Me.Label110)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(210, 112)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Back:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(120, 39)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(38, 14)
        Me.Label113.TabIndex = 159
        Me.Label113.Text = "Alpha:"
        '
        'vscCaptionBackFillEndColorAlpha
        '
        Me.vscCaptionBackFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackFillEndColorAlpha.Location = New System.Drawing.Point(158, 37)
        Me.vscCaptionBackFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBackFillEndColorAlpha.Name = "vscCaptionBackFillEndColorAlpha"
        Me.vscCaptionBackFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackFillEndColorAlpha.TabIndex = 3
        Me.vscCaptionBackFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.SystemColors.Control
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(120, 16)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(38, 14)
        Me.Label112.TabIndex = 157
        Me.Label112.Text = "Alpha:"
        '
        'vscCaptionBackFillStartColorAlpha
        '
        Me.vscCaptionBackFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackFillStartColorAlpha.Location = New System.Drawing.Point(158, 14)
        Me.vscCaptionBackFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBackFillStartColorAlpha.Name = "vscCaptionBackFillStartColorAlpha"
        Me.vscCaptionBackFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackFillStartColorAlpha.TabIndex = 1
        Me.vscCaptionBackFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.SystemColors.Control
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(7, 86)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(78, 14)
        Me.Label111.TabIndex = 155
        Me.Label111.Text = "ShadowWidth:"
        '
        'vscCaptionBackShadowWidth
        '
        Me.vscCaptionBackShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBackShadowWidth.Location = New System.Drawing.Point(85, 84)
        Me.vscCaptionBackShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionBackShadowWidth.Name = "vscCaptionBackShadowWidth"
        Me.vscCaptionBackShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBackShadowWidth.TabIndex = 5
        Me.vscCaptionBackShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbCaptionBackGradientMode
        '
        Me.cmbCaptionBackGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionBackGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbCaptionBackGradientMode.Location = New System.Drawing.Point(85, 61)
        Me.cmbCaptionBackGradientMode.Name = "cmbCaptionBackGradientMode"
        Me.cmbCaptionBackGradientMode.Size = New System.Drawing.Size(76, 22)
        Me.cmbCaptionBackGradientMode.TabIndex = 4
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.SystemColors.Control
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(6, 65)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(51, 14)
        Me.Label108.TabIndex = 153
        Me.Label108.Text = "Gradient:"
        '
        'cmdCaptionBackFillEndColor
        '
        Me.cmdCaptionBackFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBackFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBackFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBackFillEndColor.Location = New System.Drawing.Point(85, 38)
        Me.cmdCaptionBackFillEndColor.Name = "cmdCaptionBackFillEndColor"
        Me.cmdCaptionBackFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBackFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBackFillEndColor.TabIndex = 2
        Me.cmdCaptionBackFillEndColor.UseVisualStyleBackColor = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.SystemColors.Control
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(7, 43)
        Me.Label109.Name = "Label109"
        Me.Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label109.Size = New System.Drawing.Size(65, 14)
        Me.Label109.TabIndex = 151
        Me.Label109.Text = "FillEndColor:"
        '
        'cmdCaptionBackFillStartColor
        '
        Me.cmdCaptionBackFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBackFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBackFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBackFillStartColor.Location = New System.Drawing.Point(85, 14)
        Me.cmdCaptionBackFillStartColor.Name = "cmdCaptionBackFillStartColor"
        Me.cmdCaptionBackFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBackFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBackFillStartColor.TabIndex = 0
        Me.cmdCaptionBackFillStartColor.UseVisualStyleBackColor = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.SystemColors.Control
    End Sub

#End Region 'Methods

End Class
