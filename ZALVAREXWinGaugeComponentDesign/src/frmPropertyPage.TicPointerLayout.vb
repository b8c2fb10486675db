Imports System
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design
Imports System.Drawing
Imports System.Drawing.Design
Imports System.ComponentModel.Design.Serialization
Imports System.CodeDom
#Region " frmPropertyPage "
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.Label24.Size = New System.Drawing.Size(31, 14)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "Num:"
        Me.pagTicAppearance.Controls.Add(Me.Label69)
        Me.pagTicAppearance.Controls.Add(Me.vscTicShadowWidth)
        Me.pagTicAppearance.Controls.Add(Me.cmbTicGradientMode)
        Me.pagTicAppearance.Controls.Add(Me.Label71)
        Me.pagTicAppearance.Controls.Add(Me.cmdTicFillEndColor)
        Me.pagTicAppearance.Controls.Add(Me.Label72)
        Me.pagTicAppearance.Controls.Add(Me.cmdTicFillStartColor)
        Me.pagTicAppearance.Controls.Add(Me.Label73)
        Me.pagTicAppearance.Controls.Add(Me.GroupBox5)
        Me.pagTicAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagTicAppearance.Name = "pagTicAppearance"
        Me.pagTicAppearance.Size = New System.Drawing.Size(254, 243)
        Me.pagTicAppearance.TabIndex = 2
        Me.pagTicAppearance.Text = "Appearance"
        Me.pagTicAppearance.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(14, 160)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(78, 14)
        Me.Label69.TabIndex = 187
        Me.Label69.Text = "ShadowWidth:"
        '
        'vscTicShadowWidth
        '
        Me.vscTicShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicShadowWidth.Location = New System.Drawing.Point(93, 158)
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
        Me.cmbTicGradientMode.Location = New System.Drawing.Point(80, 66)
        Me.cmbTicGradientMode.Name = "cmbTicGradientMode"
        Me.cmbTicGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbTicGradientMode.TabIndex = 2
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(12, 68)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(51, 14)
        Me.Label71.TabIndex = 186
        Me.Label71.Text = "Gradient:"
        '
        'cmdTicFillEndColor
        '
        Me.cmdTicFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTicFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTicFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTicFillEndColor.Location = New System.Drawing.Point(80, 39)
        Me.cmdTicFillEndColor.Name = "cmdTicFillEndColor"
        Me.cmdTicFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdTicFillEndColor.TabIndex = 1
        Me.cmdTicFillEndColor.UseVisualStyleBackColor = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(12, 42)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(65, 14)
        Me.Label72.TabIndex = 185
        Me.Label72.Text = "FillEndColor:"
        '
        'cmdTicFillStartColor
        '
        Me.cmdTicFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTicFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTicFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTicFillStartColor.Location = New System.Drawing.Point(80, 12)
        Me.cmdTicFillStartColor.Name = "cmdTicFillStartColor"
        Me.cmdTicFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdTicFillStartColor.TabIndex = 0
        Me.cmdTicFillStartColor.UseVisualStyleBackColor = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(12, 15)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(70, 14)
        Me.Label73.TabIndex = 184
        Me.Label73.Text = "FillStartColor:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdTicBorderColor)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.vscTicBorderWidth)
        Me.GroupBox5.Location = New System.Drawing.Point(15, 99)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(174, 44)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Border:"
        '
        'cmdTicBorderColor
        '
        Me.cmdTicBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTicBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTicBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTicBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdTicBorderColor.Name = "cmdTicBorderColor"
        Me.cmdTicBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTicBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdTicBorderColor.TabIndex = 0
        Me.cmdTicBorderColor.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(7, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(35, 14)
        Me.Label75.TabIndex = 132
        Me.Label75.Text = "Color:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(85, 17)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(37, 14)
        Me.Label76.TabIndex = 130
        Me.Label76.Text = "Width:"
        '
        'vscTicBorderWidth
        '
        Me.vscTicBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscTicBorderWidth.Location = New System.Drawing.Point(122, 15)
        Me.vscTicBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscTicBorderWidth.Name = "vscTicBorderWidth"
        Me.vscTicBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscTicBorderWidth.TabIndex = 1
        Me.vscTicBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscTicBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lstTicCollection
        '
        Me.lstTicCollection.ItemHeight = 14
        Me.lstTicCollection.Location = New System.Drawing.Point(6, 6)
        Me.lstTicCollection.Name = "lstTicCollection"
        Me.lstTicCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstTicCollection.TabIndex = 0
        '
        'cmdTicRemove
        '
        Me.cmdTicRemove.Location = New System.Drawing.Point(76, 254)
        Me.cmdTicRemove.Name = "cmdTicRemove"
        Me.cmdTicRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdTicRemove.TabIndex = 2
        Me.cmdTicRemove.Text = "Remove"
        '
        'cmdTicAdd
        '
        Me.cmdTicAdd.Location = New System.Drawing.Point(6, 254)
        Me.cmdTicAdd.Name = "cmdTicAdd"
        Me.cmdTicAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdTicAdd.TabIndex = 1
        Me.cmdTicAdd.Text = "Add"
        '
        'tabPointer
        '
        Me.tabPointer.Controls.Add(Me.tabPointerPage)
        Me.tabPointer.Controls.Add(Me.lstPointerCollection)
        Me.tabPointer.Controls.Add(Me.cmdPointerRemove)
        Me.tabPointer.Controls.Add(Me.cmdPointerAdd)
        Me.tabPointer.Location = New System.Drawing.Point(4, 21)
        Me.tabPointer.Name = "tabPointer"
        Me.tabPointer.Size = New System.Drawing.Size(410, 285)
        Me.tabPointer.TabIndex = 6
        Me.tabPointer.Text = "Pointer"
        Me.tabPointer.UseVisualStyleBackColor = True
        '
        'tabPointerPage
        '
        Me.tabPointerPage.Controls.Add(Me.pagPointerGeneral)
        Me.tabPointerPage.Controls.Add(Me.pagPointerAppearance)
        Me.tabPointerPage.Controls.Add(Me.tabPointerDigital)
        Me.tabPointerPage.Location = New System.Drawing.Point(144, 6)
        Me.tabPointerPage.Name = "tabPointerPage"
        Me.tabPointerPage.SelectedIndex = 0
        Me.tabPointerPage.Size = New System.Drawing.Size(265, 270)
        Me.tabPointerPage.TabIndex = 112
        '
        'pagPointerGeneral
        '
        Me.pagPointerGeneral.Controls.Add(Me.vscPointerPanelID)
        Me.pagPointerGeneral.Controls.Add(Me.Label39)
        Me.pagPointerGeneral.Controls.Add(Me.Label38)
        Me.pagPointerGeneral.Controls.Add(Me.vscPointerOuter)
        Me.pagPointerGeneral.Controls.Add(Me.txtPointerStartValue)
        Me.pagPointerGeneral.Controls.Add(Me.Label40)
        Me.pagPointerGeneral.Controls.Add(Me.Label37)
        Me.pagPointerGeneral.Controls.Add(Me.vscPointerInner)
        Me.pagPointerGeneral.Controls.Add(Me.txtPointerStopValue)
        Me.pagPointerGeneral.Controls.Add(Me.txtPointerValue)
        Me.pagPointerGeneral.Controls.Add(Me.Label28)
        Me.pagPointerGeneral.Controls.Add(Me.Label51)
        Me.pagPointerGeneral.Controls.Add(Me.vscPointerWidth)
        Me.pagPointerGeneral.Controls.Add(Me.cmbPointerMouseControl)
        Me.pagPointerGeneral.Controls.Add(Me.Label50)
        Me.pagPointerGeneral.Controls.Add(Me.Label48)
        Me.pagPointerGeneral.Controls.Add(Me.cmbPointerDataType)
        Me.pagPointerGeneral.Controls.Add(Me.cmbPointerShape)
        Me.pagPointerGeneral.Controls.Add(Me.Label49)
        Me.pagPointerGeneral.Controls.Add(Me.Label47)
        Me.pagPointerGeneral.Location = New System.Drawing.Point(4, 23)
        Me.pagPointerGeneral.Name = "pagPointerGeneral"
        Me.pagPointerGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pagPointerGeneral.Size = New System.Drawing.Size(257, 243)
        Me.pagPointerGeneral.TabIndex = 0
        Me.pagPointerGeneral.Text = "General"
        Me.pagPointerGeneral.UseVisualStyleBackColor = True
        '
        'vscPointerPanelID
        '
        Me.vscPointerPanelID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerPanelID.Location = New System.Drawing.Point(49, 6)
        Me.vscPointerPanelID.Name = "vscPointerPanelID"
        Me.vscPointerPanelID.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerPanelID.TabIndex = 0
        Me.vscPointerPanelID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(4, 56)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(37, 14)
        Me.Label39.TabIndex = 111
        Me.Label39.Text = "Outer:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(4, 80)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(61, 14)
        Me.Label38.TabIndex = 86
        Me.Label38.Text = "StartValue:"
        '
        'vscPointerOuter
        '
        Me.vscPointerOuter.DecimalPlaces = 2
        Me.vscPointerOuter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerOuter.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPointerOuter.Location = New System.Drawing.Point(49, 54)
        Me.vscPointerOuter.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPointerOuter.Name = "vscPointerOuter"
        Me.vscPointerOuter.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerOuter.TabIndex = 2
        Me.vscPointerOuter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPointerOuter.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'txtPointerStartValue
        '
        Me.txtPointerStartValue.Location = New System.Drawing.Point(65, 80)
        Me.txtPointerStartValue.Name = "txtPointerStartValue"
        Me.txtPointerStartValue.Size = New System.Drawing.Size(41, 20)
        Me.txtPointerStartValue.TabIndex = 3
        Me.txtPointerStartValue.Text = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(4, 32)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(34, 14)
        Me.Label40.TabIndex = 110
        Me.Label40.Text = "Inner:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(4, 104)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(60, 14)
        Me.Label37.TabIndex = 88
        Me.Label37.Text = "StopValue:"
        '
        'vscPointerInner
        '
        Me.vscPointerInner.DecimalPlaces = 2
        Me.vscPointerInner.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerInner.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPointerInner.Location = New System.Drawing.Point(49, 30)
        Me.vscPointerInner.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPointerInner.Name = "vscPointerInner"
        Me.vscPointerInner.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerInner.TabIndex = 1
        Me.vscPointerInner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPointerInner.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'txtPointerStopValue
        '
        Me.txtPointerStopValue.Location = New System.Drawing.Point(65, 104)
        Me.txtPointerStopValue.Name = "txtPointerStopValue"
        Me.txtPointerStopValue.Size = New System.Drawing.Size(41, 20)
        Me.txtPointerStopValue.TabIndex = 4
        Me.txtPointerStopValue.Text = "0"
        '
        'txtPointerValue
        '
        Me.txtPointerValue.Location = New System.Drawing.Point(65, 152)
        Me.txtPointerValue.Name = "txtPointerValue"
        Me.txtPointerValue.Size = New System.Drawing.Size(42, 20)
        Me.txtPointerValue.TabIndex = 6
        Me.txtPointerValue.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(4, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(45, 14)
        Me.Label28.TabIndex = 90
        Me.Label28.Text = "PanelID:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(4, 155)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(38, 14)
        Me.Label51.TabIndex = 107
        Me.Label51.Text = "Value:"
        '
        'vscPointerWidth
        '
        Me.vscPointerWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerWidth.Location = New System.Drawing.Point(65, 128)
        Me.vscPointerWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.vscPointerWidth.Name = "vscPointerWidth"
        Me.vscPointerWidth.Size = New System.Drawing.Size(42, 20)
        Me.vscPointerWidth.TabIndex = 5
        Me.vscPointerWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPointerWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbPointerMouseControl
        '
        Me.cmbPointerMouseControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointerMouseControl.Items.AddRange(New Object() {"0-None", "1-Relative"})
        Me.cmbPointerMouseControl.Location = New System.Drawing.Point(181, 6)
        Me.cmbPointerMouseControl.Name = "cmbPointerMouseControl"
        Me.cmbPointerMouseControl.Size = New System.Drawing.Size(70, 22)
        Me.cmbPointerMouseControl.TabIndex = 7
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(4, 130)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(37, 14)
        Me.Label50.TabIndex = 105
        Me.Label50.Text = "Width:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(105, 33)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(41, 14)
        Me.Label48.TabIndex = 101
        Me.Label48.Text = "Shape:"
        '
        'cmbPointerDataType
        '
        Me.cmbPointerDataType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointerDataType.Items.AddRange(New Object() {"0-Value", "1-Range"})
        Me.cmbPointerDataType.Location = New System.Drawing.Point(181, 54)
        Me.cmbPointerDataType.Name = "cmbPointerDataType"
        Me.cmbPointerDataType.Size = New System.Drawing.Size(70, 22)
        Me.cmbPointerDataType.TabIndex = 9
        '
        'cmbPointerShape
        '
        Me.cmbPointerShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointerShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-Triangle", "4-Diamond", "5-Trapezoid", "6-Wedge", "7-Star"})
        Me.cmbPointerShape.Location = New System.Drawing.Point(181, 30)
        Me.cmbPointerShape.Name = "cmbPointerShape"
        Me.cmbPointerShape.Size = New System.Drawing.Size(70, 22)
        Me.cmbPointerShape.TabIndex = 8
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(106, 57)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(56, 14)
        Me.Label49.TabIndex = 103
        Me.Label49.Text = "DataType:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(106, 9)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(76, 14)
        Me.Label47.TabIndex = 99
        Me.Label47.Text = "MouseControl:"
        '
        'pagPointerAppearance
        '
        Me.pagPointerAppearance.Controls.Add(Me.chkPointerPictureTransparent)
        Me.pagPointerAppearance.Controls.Add(Me.cmdPointerPictureTransColor)
        Me.pagPointerAppearance.Controls.Add(Me.Label70)
        Me.pagPointerAppearance.Controls.Add(Me.cmdPointerPicture)
        Me.pagPointerAppearance.Controls.Add(Me.Label120)
        Me.pagPointerAppearance.Controls.Add(Me.vscPointerFillEndColorAlpha)
        Me.pagPointerAppearance.Controls.Add(Me.Label119)
        Me.pagPointerAppearance.Controls.Add(Me.vscPointerFillStartColorAlpha)
        Me.pagPointerAppearance.Controls.Add(Me.Label46)
        Me.pagPointerAppearance.Controls.Add(Me.vscPointerShadowWidth)
        Me.pagPointerAppearance.Controls.Add(Me.cmbPointerGradientMode)
        Me.pagPointerAppearance.Controls.Add(Me.Label82)
        Me.pagPointerAppearance.Controls.Add(Me.cmdPointerFillEndColor)
        Me.pagPointerAppearance.Controls.Add(Me.Label81)
        Me.pagPointerAppearance.Controls.Add(Me.cmdPointerFillStartColor)
        Me.pagPointerAppearance.Controls.Add(Me.Label80)
        Me.pagPointerAppearance.Controls.Add(Me.GroupBox4)
        Me.pagPointerAppearance.Location = New System.Drawing.Point(4, 23)
        Me.pagPointerAppearance.Name = "pagPointerAppearance"
        Me.pagPointerAppearance.Padding = New System.Windows.Forms.Padding(3)
        Me.pagPointerAppearance.Size = New System.Drawing.Size(257, 243)
        Me.pagPointerAppearance.TabIndex = 1
        Me.pagPointerAppearance.Text = "Appearance"
        Me.pagPointerAppearance.UseVisualStyleBackColor = True
        '
        'chkPointerPictureTransparent
        '
        Me.chkPointerPictureTransparent.AutoSize = True
        Me.chkPointerPictureTransparent.Location = New System.Drawing.Point(101, 95)
        Me.chkPointerPictureTransparent.Name = "chkPointerPictureTransparent"
        Me.chkPointerPictureTransparent.Size = New System.Drawing.Size(85, 18)
        Me.chkPointerPictureTransparent.TabIndex = 6
        Me.chkPointerPictureTransparent.Text = "Transparent"
        Me.chkPointerPictureTransparent.UseVisualStyleBackColor = True
        '
        'cmdPointerPictureTransColor
        '
        Me.cmdPointerPictureTransColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPointerPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPointerPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPointerPictureTransColor.Location = New System.Drawing.Point(219, 93)
        Me.cmdPointerPictureTransColor.Name = "cmdPointerPictureTransColor"
        Me.cmdPointerPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPointerPictureTransColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPointerPictureTransColor.TabIndex = 7
        Me.cmdPointerPictureTransColor.UseVisualStyleBackColor = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(185, 97)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(35, 14)
        Me.Label70.TabIndex = 180
        Me.Label70.Text = "Color:"
        '
        'cmdPointerPicture
        '
        Me.cmdPointerPicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPointerPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPointerPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPointerPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPointerPicture.Location = New System.Drawing.Point(13, 90)
        Me.cmdPointerPicture.Name = "cmdPointerPicture"
        Me.cmdPointerPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPointerPicture.Size = New System.Drawing.Size(82, 24)
        Me.cmdPointerPicture.TabIndex = 5
        Me.cmdPointerPicture.Text = "Picture"
        Me.cmdPointerPicture.UseVisualStyleBackColor = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(115, 39)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(38, 14)
        Me.Label120.TabIndex = 176
        Me.Label120.Text = "Alpha:"
        '
        'vscPointerFillEndColorAlpha
        '
        Me.vscPointerFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerFillEndColorAlpha.Location = New System.Drawing.Point(155, 37)
        Me.vscPointerFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscPointerFillEndColorAlpha.Name = "vscPointerFillEndColorAlpha"
        Me.vscPointerFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerFillEndColorAlpha.TabIndex = 3
        Me.vscPointerFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(115, 12)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(38, 14)
        Me.Label119.TabIndex = 175
        Me.Label119.Text = "Alpha:"
        '
        'vscPointerFillStartColorAlpha
        '
        Me.vscPointerFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerFillStartColorAlpha.Location = New System.Drawing.Point(155, 10)
        Me.vscPointerFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscPointerFillStartColorAlpha.Name = "vscPointerFillStartColorAlpha"
        Me.vscPointerFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerFillStartColorAlpha.TabIndex = 1
        Me.vscPointerFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(13, 200)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(78, 14)
        Me.Label46.TabIndex = 174
        Me.Label46.Text = "ShadowWidth:"
        '
        'vscPointerShadowWidth
        '
        Me.vscPointerShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerShadowWidth.Location = New System.Drawing.Point(92, 198)
        Me.vscPointerShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscPointerShadowWidth.Name = "vscPointerShadowWidth"
        Me.vscPointerShadowWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerShadowWidth.TabIndex = 9
        Me.vscPointerShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbPointerGradientMode
        '
        Me.cmbPointerGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointerGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        Me.cmbPointerGradientMode.Location = New System.Drawing.Point(78, 63)
        Me.cmbPointerGradientMode.Name = "cmbPointerGradientMode"
        Me.cmbPointerGradientMode.Size = New System.Drawing.Size(81, 22)
        Me.cmbPointerGradientMode.TabIndex = 4
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(10, 65)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(51, 14)
        Me.Label82.TabIndex = 173
        Me.Label82.Text = "Gradient:"
        '
        'cmdPointerFillEndColor
        '
        Me.cmdPointerFillEndColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPointerFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPointerFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPointerFillEndColor.Location = New System.Drawing.Point(78, 36)
        Me.cmdPointerFillEndColor.Name = "cmdPointerFillEndColor"
        Me.cmdPointerFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPointerFillEndColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPointerFillEndColor.TabIndex = 2
        Me.cmdPointerFillEndColor.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(10, 39)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(65, 14)
        Me.Label81.TabIndex = 172
        Me.Label81.Text = "FillEndColor:"
        '
        'cmdPointerFillStartColor
        '
        Me.cmdPointerFillStartColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPointerFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPointerFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPointerFillStartColor.Location = New System.Drawing.Point(78, 9)
        Me.cmdPointerFillStartColor.Name = "cmdPointerFillStartColor"
        Me.cmdPointerFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPointerFillStartColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPointerFillStartColor.TabIndex = 0
        Me.cmdPointerFillStartColor.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(10, 12)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(70, 14)
        Me.Label80.TabIndex = 171
        Me.Label80.Text = "FillStartColor:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label121)
        Me.GroupBox4.Controls.Add(Me.vscPointerBorderColorAlpha)
        Me.GroupBox4.Controls.Add(Me.cmdPointerBorderColor)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.vscPointerBorderWidth)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 122)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox4.TabIndex = 8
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
        'vscPointerBorderColorAlpha
        '
        Me.vscPointerBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
        Me.vscPointerBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.vscPointerBorderColorAlpha.Name = "vscPointerBorderColorAlpha"
        Me.vscPointerBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerBorderColorAlpha.TabIndex = 1
        Me.vscPointerBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdPointerBorderColor
        '
        Me.cmdPointerBorderColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPointerBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPointerBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPointerBorderColor.Location = New System.Drawing.Point(44, 14)
        Me.cmdPointerBorderColor.Name = "cmdPointerBorderColor"
        Me.cmdPointerBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPointerBorderColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPointerBorderColor.TabIndex = 0
        Me.cmdPointerBorderColor.UseVisualStyleBackColor = False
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
        'vscPointerBorderWidth
        '
        Me.vscPointerBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerBorderWidth.Location = New System.Drawing.Point(44, 40)
        Me.vscPointerBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscPointerBorderWidth.Name = "vscPointerBorderWidth"
        Me.vscPointerBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerBorderWidth.TabIndex = 2
        Me.vscPointerBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPointerBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tabPointerDigital
        '
        Me.tabPointerDigital.Controls.Add(Me.txtPointerDigitalFormat)
        Me.tabPointerDigital.Controls.Add(Me.cmbPointerDigitalStyle)
        Me.tabPointerDigital.Controls.Add(Me.Label41)
        Me.tabPointerDigital.Controls.Add(Me.vscPointerDigitalX)
        Me.tabPointerDigital.Controls.Add(Me.Label42)
        Me.tabPointerDigital.Controls.Add(Me.Label43)
        Me.tabPointerDigital.Controls.Add(Me.Label44)
        Me.tabPointerDigital.Controls.Add(Me.vscPointerDigitalY)
        Me.tabPointerDigital.Controls.Add(Me.Label45)
        Me.tabPointerDigital.Controls.Add(Me.cmdPointerDigitalColor)
        Me.tabPointerDigital.Controls.Add(Me.cmdPointerDigitalFont)
        Me.tabPointerDigital.Location = New System.Drawing.Point(4, 23)
        Me.tabPointerDigital.Name = "tabPointerDigital"
        Me.tabPointerDigital.Size = New System.Drawing.Size(257, 243)
        Me.tabPointerDigital.TabIndex = 2
        Me.tabPointerDigital.Text = "Digital"
        Me.tabPointerDigital.UseVisualStyleBackColor = True
        '
        'txtPointerDigitalFormat
        '
        Me.txtPointerDigitalFormat.Location = New System.Drawing.Point(158, 43)
        Me.txtPointerDigitalFormat.Name = "txtPointerDigitalFormat"
        Me.txtPointerDigitalFormat.Size = New System.Drawing.Size(70, 20)
        Me.txtPointerDigitalFormat.TabIndex = 4
        '
        'cmbPointerDigitalStyle
        '
        Me.cmbPointerDigitalStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPointerDigitalStyle.Items.AddRange(New Object() {"0-None", "1-Fixed", "2-Floating"})
        Me.cmbPointerDigitalStyle.Location = New System.Drawing.Point(158, 17)
        Me.cmbPointerDigitalStyle.Name = "cmbPointerDigitalStyle"
        Me.cmbPointerDigitalStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbPointerDigitalStyle.TabIndex = 3
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(106, 19)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(34, 14)
        Me.Label41.TabIndex = 48
        Me.Label41.Text = "Style:"
        '
        'vscPointerDigitalX
        '
        Me.vscPointerDigitalX.DecimalPlaces = 2
        Me.vscPointerDigitalX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerDigitalX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPointerDigitalX.Location = New System.Drawing.Point(34, 17)
        Me.vscPointerDigitalX.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscPointerDigitalX.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscPointerDigitalX.Name = "vscPointerDigitalX"
        Me.vscPointerDigitalX.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerDigitalX.TabIndex = 0
        Me.vscPointerDigitalX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPointerDigitalX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 73)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 14)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "Color:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(106, 45)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 14)
        Me.Label43.TabIndex = 46
        Me.Label43.Text = "Format:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 45)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 14)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Y:"
        '
        'vscPointerDigitalY
        '
        Me.vscPointerDigitalY.DecimalPlaces = 2
        Me.vscPointerDigitalY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscPointerDigitalY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.vscPointerDigitalY.Location = New System.Drawing.Point(34, 43)
        Me.vscPointerDigitalY.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.vscPointerDigitalY.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
        Me.vscPointerDigitalY.Name = "vscPointerDigitalY"
        Me.vscPointerDigitalY.Size = New System.Drawing.Size(44, 20)
        Me.vscPointerDigitalY.TabIndex = 1
        Me.vscPointerDigitalY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscPointerDigitalY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(12, 19)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 14)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "X:"
        '
        'cmdPointerDigitalColor
        '
        Me.cmdPointerDigitalColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPointerDigitalColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPointerDigitalColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPointerDigitalColor.Location = New System.Drawing.Point(52, 69)
        Me.cmdPointerDigitalColor.Name = "cmdPointerDigitalColor"
        Me.cmdPointerDigitalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPointerDigitalColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdPointerDigitalColor.TabIndex = 2
        Me.cmdPointerDigitalColor.UseVisualStyleBackColor = False
        '
        'cmdPointerDigitalFont
        '
        Me.cmdPointerDigitalFont.Location = New System.Drawing.Point(109, 68)
        Me.cmdPointerDigitalFont.Name = "cmdPointerDigitalFont"
        Me.cmdPointerDigitalFont.Size = New System.Drawing.Size(68, 22)
        Me.cmdPointerDigitalFont.TabIndex = 5
        Me.cmdPointerDigitalFont.Text = "Font..."
        '
        'lstPointerCollection
        '
        Me.lstPointerCollection.ItemHeight = 14
        Me.lstPointerCollection.Location = New System.Drawing.Point(2, 6)
        Me.lstPointerCollection.Name = "lstPointerCollection"
        Me.lstPointerCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstPointerCollection.TabIndex = 0
        '
        'cmdPointerRemove
        '
        Me.cmdPointerRemove.Location = New System.Drawing.Point(72, 254)
        Me.cmdPointerRemove.Name = "cmdPointerRemove"
        Me.cmdPointerRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdPointerRemove.TabIndex = 2
        Me.cmdPointerRemove.Text = "Remove"
        '
        'cmdPointerAdd
        '
        Me.cmdPointerAdd.Location = New System.Drawing.Point(2, 254)
        Me.cmdPointerAdd.Name = "cmdPointerAdd"
        Me.cmdPointerAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdPointerAdd.TabIndex = 1
        Me.cmdPointerAdd.Text = "Add"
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
        Me.tabCaptionPage.TabIndex = 11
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
    End Sub
End Class
#End Region
