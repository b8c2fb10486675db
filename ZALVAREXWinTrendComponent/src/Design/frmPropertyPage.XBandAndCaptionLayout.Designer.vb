Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'vscDataCursorWindowBackFillStartColorAlpha
        '
        Me.vscDataCursorWindowBackFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscDataCursorWindowBackFillStartColorAlpha.TabIndex = 4
        Me.vscDataCursorWindowBackFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbDataCursorWindowBackGradientMode
        '
        Me.cmbDataCursorWindowBackGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDataCursorWindowBackGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbDataCursorWindowBackGradientMode.Location = New System.Drawing.Point(75, 132)
        Me.cmbDataCursorWindowBackGradientMode.Name = "cmbDataCursorWindowBackGradientMode"
        Me.cmbDataCursorWindowBackGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbDataCursorWindowBackGradientMode.TabIndex = 7
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.SystemColors.Control
        Me.Label183.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label183.Location = New System.Drawing.Point(7, 134)
        Me.Label183.Name = "Label183"
        Me.Label183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label183.Size = New System.Drawing.Size(51, 14)
        Me.Label183.TabIndex = 204
        Me.Label183.Text = "Gradient:"
        '
        'cmdDataCursorWindowBackFillEndColor
        '
        Me.cmdDataCursorWindowBackFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataCursorWindowBackFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataCursorWindowBackFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataCursorWindowBackFillEndColor.Location = New System.Drawing.Point(102, 105)
        Me.cmdDataCursorWindowBackFillEndColor.Name = "cmdDataCursorWindowBackFillEndColor"
        Me.cmdDataCursorWindowBackFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataCursorWindowBackFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdDataCursorWindowBackFillEndColor.TabIndex = 5
        Me.cmdDataCursorWindowBackFillEndColor.UseVisualStyleBackColor = False
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.SystemColors.Control
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label184.Location = New System.Drawing.Point(7, 108)
        Me.Label184.Name = "Label184"
        Me.Label184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label184.Size = New System.Drawing.Size(89, 14)
        Me.Label184.TabIndex = 203
        Me.Label184.Text = "BackFillEndColor:"
        '
        'cmdDataCursorWindowBackFillStartColor
        '
        Me.cmdDataCursorWindowBackFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDataCursorWindowBackFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDataCursorWindowBackFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDataCursorWindowBackFillStartColor.Location = New System.Drawing.Point(102, 78)
        Me.cmdDataCursorWindowBackFillStartColor.Name = "cmdDataCursorWindowBackFillStartColor"
        Me.cmdDataCursorWindowBackFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDataCursorWindowBackFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdDataCursorWindowBackFillStartColor.TabIndex = 3
        Me.cmdDataCursorWindowBackFillStartColor.UseVisualStyleBackColor = False
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.SystemColors.Control
        Me.Label185.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label185.Location = New System.Drawing.Point(7, 81)
        Me.Label185.Name = "Label185"
        Me.Label185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label185.Size = New System.Drawing.Size(94, 14)
        Me.Label185.TabIndex = 202
        Me.Label185.Text = "BackFillStartColor:"
        '
        'tabXBand
        '
        Me.tabXBand.Controls.Add(Me.GroupBox1)
        Me.tabXBand.Controls.Add(Me.lstXBandCollection)
        Me.tabXBand.Controls.Add(Me.cmdXBandRemove)
        Me.tabXBand.Controls.Add(Me.cmdXBandAdd)
        Me.tabXBand.Location = New System.Drawing.Point(4, 21)
        Me.tabXBand.Name = "tabXBand"
        Me.tabXBand.Size = New System.Drawing.Size(410, 285)
        Me.tabXBand.TabIndex = 10
        Me.tabXBand.Text = "X-Band"
        Me.tabXBand.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtXBandStopValue)
        Me.GroupBox1.Controls.Add(Me.txtXBandStartValue)
        Me.GroupBox1.Controls.Add(Me.Label112)
        Me.GroupBox1.Controls.Add(Me.Label113)
        Me.GroupBox1.Controls.Add(Me.cmdXBandPicture)
        Me.GroupBox1.Controls.Add(Me.cmdXBandColor)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.Location = New System.Drawing.Point(152, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 76)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "XBand:"
        '
        'txtXBandStopValue
        '
        Me.txtXBandStopValue.Location = New System.Drawing.Point(164, 47)
        Me.txtXBandStopValue.Name = "txtXBandStopValue"
        Me.txtXBandStopValue.Size = New System.Drawing.Size(44, 20)
        Me.txtXBandStopValue.TabIndex = 3
        Me.txtXBandStopValue.Text = "1"
        '
        'txtXBandStartValue
        '
        Me.txtXBandStartValue.Location = New System.Drawing.Point(164, 14)
        Me.txtXBandStartValue.Name = "txtXBandStartValue"
        Me.txtXBandStartValue.Size = New System.Drawing.Size(44, 20)
        Me.txtXBandStartValue.TabIndex = 2
        Me.txtXBandStartValue.Text = "-1"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.SystemColors.Control
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(102, 48)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(60, 14)
        Me.Label112.TabIndex = 58
        Me.Label112.Text = "StopValue:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(102, 17)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(61, 14)
        Me.Label113.TabIndex = 56
        Me.Label113.Text = "StartValue:"
        '
        'cmdXBandPicture
        '
        Me.cmdXBandPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdXBandPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdXBandPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdXBandPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdXBandPicture.Location = New System.Drawing.Point(13, 44)
        Me.cmdXBandPicture.Name = "cmdXBandPicture"
        Me.cmdXBandPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdXBandPicture.Size = New System.Drawing.Size(69, 23)
        Me.cmdXBandPicture.TabIndex = 1
        Me.cmdXBandPicture.Text = "Picture"
        Me.cmdXBandPicture.UseVisualStyleBackColor = False
        '
        'cmdXBandColor
        '
        Me.cmdXBandColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdXBandColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdXBandColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdXBandColor.Location = New System.Drawing.Point(56, 14)
        Me.cmdXBandColor.Name = "cmdXBandColor"
        Me.cmdXBandColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdXBandColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdXBandColor.TabIndex = 0
        Me.cmdXBandColor.UseVisualStyleBackColor = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(10, 19)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(35, 14)
        Me.Label114.TabIndex = 54
        Me.Label114.Text = "Color:"
        '
        'lstXBandCollection
        '
        Me.lstXBandCollection.ItemHeight = 14
        Me.lstXBandCollection.Location = New System.Drawing.Point(6, 8)
        Me.lstXBandCollection.Name = "lstXBandCollection"
        Me.lstXBandCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstXBandCollection.TabIndex = 0
        '
        'cmdXBandRemove
        '
        Me.cmdXBandRemove.Location = New System.Drawing.Point(76, 256)
        Me.cmdXBandRemove.Name = "cmdXBandRemove"
        Me.cmdXBandRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdXBandRemove.TabIndex = 2
        Me.cmdXBandRemove.Text = "Remove"
        '
        'cmdXBandAdd
        '
        Me.cmdXBandAdd.Location = New System.Drawing.Point(6, 256)
        Me.cmdXBandAdd.Name = "cmdXBandAdd"
        Me.cmdXBandAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdXBandAdd.TabIndex = 1
        Me.cmdXBandAdd.Text = "Add"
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
        Me.tabCaption.TabIndex = 4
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
        Me.tabCaptionPage.TabIndex = 15
        '
        'pagCaptionGeneral
        '
        Me.pagCaptionGeneral.Controls.Add(Me.cmbCaptionAlignMode)
        Me.pagCaptionGeneral.Controls.Add(Me.Label29)
        Me.pagCaptionGeneral.Controls.Add(Me.Label32)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionAngle)
        Me.pagCaptionGeneral.Controls.Add(Me.Label30)
        Me.pagCaptionGeneral.Controls.Add(Me.Label31)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionHeight)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionWidth)
        Me.pagCaptionGeneral.Controls.Add(Me.vscCaptionY)
        Me.pagCaptionGeneral.Controls.Add(Me.grpCaptionFont)
        Me.pagCaptionGeneral.Controls.Add(Me.Label33)
        Me.pagCaptionGeneral.Controls.Add(Me.Label122)
        Me.pagCaptionGeneral.Controls.Add(Me.Label127)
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
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(97, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(34, 14)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "Align:"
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
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(97, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 14)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "Height:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(7, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 14)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Width:"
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
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(97, 40)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(18, 14)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "Y:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(7, 40)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(17, 14)
        Me.Label122.TabIndex = 20
        Me.Label122.Text = "X:"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(7, 16)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(31, 14)
        Me.Label127.TabIndex = 19
        Me.Label127.Text = "Text:"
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
        Me.pagCaptionAppearance.Controls.Add(Me.Label128)
        Me.pagCaptionAppearance.Controls.Add(Me.vscCaptionColorAlpha)
        Me.pagCaptionAppearance.Controls.Add(Me.GroupBox9)
        Me.pagCaptionAppearance.Controls.Add(Me.Label135)
        Me.pagCaptionAppearance.Controls.Add(Me.vscCaptionShadowWidth)
        Me.pagCaptionAppearance.Controls.Add(Me.GroupBox10)
        Me.pagCaptionAppearance.Controls.Add(Me.cmbCaptionStyle)
        Me.pagCaptionAppearance.Controls.Add(Me.Label139)
        Me.pagCaptionAppearance.Controls.Add(Me.cmdCaptionColor)
        Me.pagCaptionAppearance.Controls.Add(Me.Label140)
        Me.pagCaptionAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagCaptionAppearance.Name = "pagCaptionAppearance"
        Me.pagCaptionAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagCaptionAppearance.Size = New System.Drawing.Size(256, 243)
        Me.pagCaptionAppearance.TabIndex = 1
        Me.pagCaptionAppearance.Text = "Appearance"
        Me.pagCaptionAppearance.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.SystemColors.Control
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(85, 11)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(38, 14)
        Me.Label128.TabIndex = 161
        Me.Label128.Text = "Alpha:"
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
        Me.GroupBox9.Controls.Add(Me.Label129)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackFillEndColorAlpha)
        Me.GroupBox9.Controls.Add(Me.Label130)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackFillStartColorAlpha)
        Me.GroupBox9.Controls.Add(Me.Label131)
        Me.GroupBox9.Controls.Add(Me.vscCaptionBackShadowWidth)
        Me.GroupBox9.Controls.Add(Me.cmbCaptionBackGradientMode)
        Me.GroupBox9.Controls.Add(Me.Label132)
        Me.GroupBox9.Controls.Add(Me.cmdCaptionBackFillEndColor)
        Me.GroupBox9.Controls.Add(Me.Label133)
        Me.GroupBox9.Controls.Add(Me.cmdCaptionBackFillStartColor)
        Me.GroupBox9.Controls.Add(Me.Label134)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(210, 112)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Back:"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.SystemColors.Control
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(120, 39)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(38, 14)
        Me.Label129.TabIndex = 159
        Me.Label129.Text = "Alpha:"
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
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.SystemColors.Control
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(120, 16)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label130.Size = New System.Drawing.Size(38, 14)
        Me.Label130.TabIndex = 157
        Me.Label130.Text = "Alpha:"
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
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.SystemColors.Control
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(7, 86)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(78, 14)
        Me.Label131.TabIndex = 155
        Me.Label131.Text = "ShadowWidth:"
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
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.SystemColors.Control
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Location = New System.Drawing.Point(6, 65)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(51, 14)
        Me.Label132.TabIndex = 153
        Me.Label132.Text = "Gradient:"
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
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.SystemColors.Control
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.Location = New System.Drawing.Point(7, 43)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(65, 14)
        Me.Label133.TabIndex = 151
        Me.Label133.Text = "FillEndColor:"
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
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.SystemColors.Control
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(6, 18)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(70, 14)
        Me.Label134.TabIndex = 149
        Me.Label134.Text = "FillStartColor:"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.SystemColors.Control
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label135.Location = New System.Drawing.Point(124, 35)
        Me.Label135.Name = "Label135"
        Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label135.Size = New System.Drawing.Size(78, 14)
        Me.Label135.TabIndex = 143
        Me.Label135.Text = "ShadowWidth:"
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
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label136)
        Me.GroupBox10.Controls.Add(Me.vscCaptionBorderColorAlpha)
        Me.GroupBox10.Controls.Add(Me.cmdCaptionBorderColor)
        Me.GroupBox10.Controls.Add(Me.Label137)
        Me.GroupBox10.Controls.Add(Me.Label138)
        Me.GroupBox10.Controls.Add(Me.vscCaptionBorderWidth)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 172)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(174, 66)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Border:"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.SystemColors.Control
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(82, 15)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(38, 14)
        Me.Label136.TabIndex = 159
        Me.Label136.Text = "Alpha:"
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
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.SystemColors.Control
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Location = New System.Drawing.Point(6, 17)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(35, 14)
        Me.Label137.TabIndex = 132
        Me.Label137.Text = "Color:"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.SystemColors.Control
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label138.Location = New System.Drawing.Point(7, 39)
        Me.Label138.Name = "Label138"
        Me.Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label138.Size = New System.Drawing.Size(37, 14)
        Me.Label138.TabIndex = 130
        Me.Label138.Text = "Width:"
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
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.SystemColors.Control
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label139.Location = New System.Drawing.Point(10, 36)
        Me.Label139.Name = "Label139"
        Me.Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label139.Size = New System.Drawing.Size(34, 14)
        Me.Label139.TabIndex = 43
        Me.Label139.Text = "Style:"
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
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(9, 11)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(35, 14)
        Me.Label140.TabIndex = 42
        Me.Label140.Text = "Color:"
        '
        'lstCaptionCollection
        '
        Me.lstCaptionCollection.ItemHeight = 14
        Me.lstCaptionCollection.Location = New System.Drawing.Point(3, 6)
        Me.lstCaptionCollection.Name = "lstCaptionCollection"
        Me.lstCaptionCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstCaptionCollection.TabIndex = 12
        '
        'cmdCaptionRemove
        '
        Me.cmdCaptionRemove.Location = New System.Drawing.Point(73, 254)
        Me.cmdCaptionRemove.Name = "cmdCaptionRemove"
        Me.cmdCaptionRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionRemove.TabIndex = 14
        Me.cmdCaptionRemove.Text = "Remove"
        '
        'cmdCaptionAdd
        '
        Me.cmdCaptionAdd.Location = New System.Drawing.Point(3, 254)
        Me.cmdCaptionAdd.Name = "cmdCaptionAdd"
        Me.cmdCaptionAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionAdd.TabIndex = 13
        Me.cmdCaptionAdd.Text = "Add"
        '
        'tabLegend
        '
        Me.tabLegend.Controls.Add(Me.lstLegendCollection)
        Me.tabLegend.Controls.Add(Me.tabLegendPage)
        Me.tabLegend.Controls.Add(Me.cmdLegendAdd)
        Me.tabLegend.Controls.Add(Me.cmdLegendRemove)
        Me.tabLegend.Location = New System.Drawing.Point(4, 21)
        Me.tabLegend.Name = "tabLegend"
        Me.tabLegend.Size = New System.Drawing.Size(410, 285)
        Me.tabLegend.TabIndex = 11
        Me.tabLegend.Text = "Legend"
        Me.tabLegend.UseVisualStyleBackColor = True
        '
        'lstLegendCollection
        '
        Me.lstLegendCollection.ItemHeight = 14
        Me.lstLegendCollection.Location = New System.Drawing.Point(2, 6)
        Me.lstLegendCollection.Name = "lstLegendCollection"
        Me.lstLegendCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstLegendCollection.TabIndex = 95
        '
        'tabLegendPage
        '
        Me.tabLegendPage.Controls.Add(Me.pagLegendGeneral)
        Me.tabLegendPage.Controls.Add(Me.pagLegendAppearance)
        Me.tabLegendPage.Location = New System.Drawing.Point(144, 6)
        Me.tabLegendPage.Name = "tabLegendPage"
        Me.tabLegendPage.SelectedIndex = 0
        Me.tabLegendPage.Size = New System.Drawing.Size(264, 270)
        Me.tabLegendPage.TabIndex = 98
        '
        'pagLegendGeneral
        '
        Me.pagLegendGeneral.Controls.Add(Me.grpLegendText)
        Me.pagLegendGeneral.Controls.Add(Me.vscLegendHeight)
        Me.pagLegendGeneral.Controls.Add(Me.Label120)
        Me.pagLegendGeneral.Controls.Add(Me.vscLegendX)
        Me.pagLegendGeneral.Controls.Add(Me.vscLegendWidth)
        Me.pagLegendGeneral.Controls.Add(Me.vscLegendY)
        Me.pagLegendGeneral.Controls.Add(Me.Label119)
        Me.pagLegendGeneral.Controls.Add(Me.Label118)
        Me.pagLegendGeneral.Controls.Add(Me.Label121)
        Me.pagLegendGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagLegendGeneral.Name = "pagLegendGeneral"
        Me.pagLegendGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagLegendGeneral.Size = New System.Drawing.Size(256, 243)
        Me.pagLegendGeneral.TabIndex = 0
        Me.pagLegendGeneral.Text = "General"
        Me.pagLegendGeneral.UseVisualStyleBackColor = True
        '
        'grpLegendText
        '
        Me.grpLegendText.Controls.Add(Me.cmdLegendTextColor)
        Me.grpLegendText.Controls.Add(Me.Label117)
        Me.grpLegendText.Controls.Add(Me.vscLegendTextYOffset)
        Me.grpLegendText.Controls.Add(Me.Label125)
        Me.grpLegendText.Controls.Add(Me.vscLegendTextXOffset)
        Me.grpLegendText.Controls.Add(Me.Label126)
        Me.grpLegendText.Controls.Add(Me.cmdLegendTextFont)
        Me.grpLegendText.Controls.Add(Me.cmbLegendTextAlign)
        Me.grpLegendText.Controls.Add(Me.Label124)
        Me.grpLegendText.Controls.Add(Me.Label123)
        Me.grpLegendText.Controls.Add(Me.txtLegendText)
        Me.grpLegendText.Location = New System.Drawing.Point(103, 12)
        Me.grpLegendText.Name = "grpLegendText"
        Me.grpLegendText.Size = New System.Drawing.Size(126, 180)
        Me.grpLegendText.TabIndex = 4
        Me.grpLegendText.TabStop = False
        Me.grpLegendText.Text = "Text:"
        '
        'cmdLegendTextColor
        '
        Me.cmdLegendTextColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLegendTextColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLegendTextColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLegendTextColor.Location = New System.Drawing.Point(77, 150)
        Me.cmdLegendTextColor.Name = "cmdLegendTextColor"
        Me.cmdLegendTextColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLegendTextColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdLegendTextColor.TabIndex = 5
        Me.cmdLegendTextColor.UseVisualStyleBackColor = False
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(10, 154)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(35, 14)
        Me.Label117.TabIndex = 199
        Me.Label117.Text = "Color:"
        '
        'vscLegendTextYOffset
        '
        Me.vscLegendTextYOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendTextYOffset.Location = New System.Drawing.Point(77, 124)
        Me.vscLegendTextYOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscLegendTextYOffset.Name = "vscLegendTextYOffset"
        Me.vscLegendTextYOffset.Size = New System.Drawing.Size(42, 20)
        Me.vscLegendTextYOffset.TabIndex = 4
        Me.vscLegendTextYOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.SystemColors.Control
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(10, 126)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(49, 14)
        Me.Label125.TabIndex = 82
        Me.Label125.Text = "YOffset:"
        '
        'vscLegendTextXOffset
        '
        Me.vscLegendTextXOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscLegendTextXOffset.Location = New System.Drawing.Point(77, 98)
        Me.vscLegendTextXOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.vscLegendTextXOffset.Name = "vscLegendTextXOffset"
        Me.vscLegendTextXOffset.Size = New System.Drawing.Size(42, 20)
        Me.vscLegendTextXOffset.TabIndex = 3
        Me.vscLegendTextXOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.SystemColors.Control
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(10, 100)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(48, 14)
        Me.Label126.TabIndex = 81
        Me.Label126.Text = "XOffset:"
        '
        'cmdLegendTextFont
        '
        Me.cmdLegendTextFont.Location = New System.Drawing.Point(9, 69)
        Me.cmdLegendTextFont.Name = "cmdLegendTextFont"
        Me.cmdLegendTextFont.Size = New System.Drawing.Size(109, 23)
        Me.cmdLegendTextFont.TabIndex = 2
        Me.cmdLegendTextFont.Text = "Font..."
        '
        'cmbLegendTextAlign
        '
        Me.cmbLegendTextAlign.BackColor = System.Drawing.SystemColors.Window
        Me.cmbLegendTextAlign.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbLegendTextAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLegendTextAlign.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbLegendTextAlign.Items.AddRange(New Object() {"0-Right", "1-Left"})
        Me.cmbLegendTextAlign.Location = New System.Drawing.Point(42, 40)
        Me.cmbLegendTextAlign.Name = "cmbLegendTextAlign"
        Me.cmbLegendTextAlign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbLegendTextAlign.Size = New System.Drawing.Size(76, 22)
        Me.cmbLegendTextAlign.TabIndex = 1
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.SystemColors.Control
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(8, 42)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(34, 14)
        Me.Label124.TabIndex = 77
        Me.Label124.Text = "Align:"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(8, 16)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(31, 14)
        Me.Label123.TabIndex = 11
        '
    End Sub

End Class
End Namespace
