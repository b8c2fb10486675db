Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Security.Permissions

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "Component Designer generated code"


    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'pagCaptionGeneral
        '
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
        Me.pagCaptionAppearance.Controls.Add(Me.GroupBox8)
        Me.pagCaptionAppearance.Controls.Add(Me.cmbCaptionStyle)
        Me.pagCaptionAppearance.Controls.Add(Me.Label122)
        Me.pagCaptionAppearance.Controls.Add(Me.cmdCaptionColor)
        Me.pagCaptionAppearance.Controls.Add(Me.Label58)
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
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackFillEndColorAlpha)
        Me.GroupBox9.Controls.Add(Me.Label56)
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
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(120, 39)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(38, 14)
        Me.Label33.TabIndex = 159
        Me.Label33.Text = "Alpha:"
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
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(120, 16)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(38, 14)
        Me.Label56.TabIndex = 157
        Me.Label56.Text = "Alpha:"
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
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(6, 18)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(70, 14)
        Me.Label110.TabIndex = 149
        Me.Label110.Text = "FillStartColor:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.SystemColors.Control
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(124, 35)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(78, 14)
        Me.Label105.TabIndex = 143
        Me.Label105.Text = "ShadowWidth:"
        '
        'vscCaptionShadowWidth
        '
        Me.vscCaptionShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionShadowWidth.Location = New System.Drawing.Point(203, 33)
        Me.vscCaptionShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionShadowWidth.Name = "vscCaptionShadowWidth"
        Me.vscCaptionShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionShadowWidth.TabIndex = 3
        Me.vscCaptionShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.vscCaptionBorderColorAlpha)
        Me.GroupBox8.Controls.Add(Me.cmdCaptionBorderColor)
        Me.GroupBox8.Controls.Add(Me.Label106)
        Me.GroupBox8.Controls.Add(Me.Label107)
        Me.GroupBox8.Controls.Add(Me.vscCaptionBorderWidth)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 172)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(174, 66)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Border:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(82, 15)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(38, 14)
        Me.Label57.TabIndex = 159
        Me.Label57.Text = "Alpha:"
        '
        'vscCaptionBorderColorAlpha
        '
        Me.vscCaptionBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBorderColorAlpha.Location = New System.Drawing.Point(123, 13)
        Me.vscCaptionBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscCaptionBorderColorAlpha.Name = "vscCaptionBorderColorAlpha"
        Me.vscCaptionBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBorderColorAlpha.TabIndex = 1
        Me.vscCaptionBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdCaptionBorderColor
        '
        Me.cmdCaptionBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionBorderColor.Location = New System.Drawing.Point(44, 13)
        Me.cmdCaptionBorderColor.Name = "cmdCaptionBorderColor"
        Me.cmdCaptionBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionBorderColor.TabIndex = 0
        Me.cmdCaptionBorderColor.UseVisualStyleBackColor = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.SystemColors.Control
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(6, 17)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(35, 14)
        Me.Label106.TabIndex = 132
        Me.Label106.Text = "Color:"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.SystemColors.Control
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(7, 39)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(37, 14)
        Me.Label107.TabIndex = 130
        Me.Label107.Text = "Width:"
        '
        'vscCaptionBorderWidth
        '
        Me.vscCaptionBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBorderWidth.Location = New System.Drawing.Point(44, 37)
        Me.vscCaptionBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionBorderWidth.Name = "vscCaptionBorderWidth"
        Me.vscCaptionBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBorderWidth.TabIndex = 2
        Me.vscCaptionBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscCaptionBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbCaptionStyle
        '
        Me.cmbCaptionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised-1", "2-Raised-2", "3-Raised-3", "4-Lowed-1", "5-Lowed-2", "6-Lowed-3"})
        Me.cmbCaptionStyle.Location = New System.Drawing.Point(48, 32)
        Me.cmbCaptionStyle.Name = "cmbCaptionStyle"
        Me.cmbCaptionStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbCaptionStyle.TabIndex = 2
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.SystemColors.Control
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(10, 36)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(34, 14)
        Me.Label122.TabIndex = 43
        Me.Label122.Text = "Style:"
        '
        'cmdCaptionColor
        '
        Me.cmdCaptionColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionColor.Location = New System.Drawing.Point(48, 8)
        Me.cmdCaptionColor.Name = "cmdCaptionColor"
        Me.cmdCaptionColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionColor.TabIndex = 0
        Me.cmdCaptionColor.UseVisualStyleBackColor = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(9, 11)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 14)
        Me.Label58.TabIndex = 42
        Me.Label58.Text = "Color:"
        '
        'lstCaptionCollection
        '
        Me.lstCaptionCollection.ItemHeight = 14
        Me.lstCaptionCollection.Location = New System.Drawing.Point(2, 6)
        Me.lstCaptionCollection.Name = "lstCaptionCollection"
        Me.lstCaptionCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstCaptionCollection.TabIndex = 8
        '
        'cmdCaptionRemove
        '
        Me.cmdCaptionRemove.Location = New System.Drawing.Point(72, 254)
        Me.cmdCaptionRemove.Name = "cmdCaptionRemove"
        Me.cmdCaptionRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionRemove.TabIndex = 10
        Me.cmdCaptionRemove.Text = "Remove"
        '
        'cmdCaptionAdd
        '
        Me.cmdCaptionAdd.Location = New System.Drawing.Point(2, 254)
        Me.cmdCaptionAdd.Name = "cmdCaptionAdd"
        Me.cmdCaptionAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionAdd.TabIndex = 9
        Me.cmdCaptionAdd.Text = "Add"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(372, 327)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(58, 22)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(309, 327)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(58, 22)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        '
        'frmPropertyPage
        '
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
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PropertyPage"
        Me.tabPropertyPages.ResumeLayout(False)
        Me.tabSELVENO.ResumeLayout(False)
        Me.tabSELVENO.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBackground.ResumeLayout(False)
        Me.tabBackground.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPanel.ResumeLayout(False)
        Me.tabPanel.PerformLayout()
        CType(Me.vscPanelStopPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPanelStartPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBand.ResumeLayout(False)
        Me.tabBand.PerformLayout()
        CType(Me.vscBandShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.vscBandBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBandBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBandFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBandFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBandOuter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBandInner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscBandPanelID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTic.ResumeLayout(False)
        Me.tabTicProperty.ResumeLayout(False)
        Me.pagTicGeneral.ResumeLayout(False)
        Me.pagTicGeneral.PerformLayout()
        CType(Me.vscTicPanelID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.vscTicNumberPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagTicTic.ResumeLayout(False)
        Me.pagTicTic.PerformLayout()
        CType(Me.vscTicMajorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicInner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicOuter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagTicAppearance.ResumeLayout(False)
        Me.pagTicAppearance.PerformLayout()
        CType(Me.vscTicShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.vscTicBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPointer.ResumeLayout(False)
        Me.tabPointerPage.ResumeLayout(False)
        Me.pagPointerGeneral.ResumeLayout(False)
        Me.pagPointerGeneral.PerformLayout()
        CType(Me.vscPointerPanelID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPointerOuter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPointerInner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPointerWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagPointerAppearance.ResumeLayout(False)
        Me.pagPointerAppearance.PerformLayout()
        CType(Me.vscPointerFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPointerFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPointerShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.vscPointerBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPointerBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPointerDigital.ResumeLayout(False)
        Me.tabPointerDigital.PerformLayout()
        CType(Me.vscPointerDigitalX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscPointerDigitalY, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.vscCaptionBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscCaptionBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
