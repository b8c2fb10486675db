#Region " Imports "

Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

#End Region

Namespace Design


    Partial Public Class frmPropertyPage
        Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
            '
            'vscAnnotationBorderColorAlpha
            '
            Me.vscAnnotationBorderColorAlpha.TabIndex = 1
            Me.vscAnnotationBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'cmdAnnotationBorderColor
            '
            Me.cmdAnnotationBorderColor.BackColor = System.Drawing.SystemColors.Control
            Me.cmdAnnotationBorderColor.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmdAnnotationBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
            Me.cmdAnnotationBorderColor.Location = New System.Drawing.Point(44, 13)
            Me.cmdAnnotationBorderColor.Name = "cmdAnnotationBorderColor"
            Me.cmdAnnotationBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmdAnnotationBorderColor.Size = New System.Drawing.Size(26, 22)
            Me.cmdAnnotationBorderColor.TabIndex = 0
            Me.cmdAnnotationBorderColor.UseVisualStyleBackColor = False
            '
            'Label171
            '
            Me.Label171.AutoSize = True
            Me.Label171.BackColor = System.Drawing.SystemColors.Control
            Me.Label171.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label171.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label171.Location = New System.Drawing.Point(6, 17)
            Me.Label171.Name = "Label171"
            Me.Label171.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label171.Size = New System.Drawing.Size(35, 14)
            Me.Label171.TabIndex = 132
            Me.Label171.Text = "Color:"
            '
            'Label172
            '
            Me.Label172.AutoSize = True
            Me.Label172.BackColor = System.Drawing.SystemColors.Control
            Me.Label172.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label172.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label172.Location = New System.Drawing.Point(7, 39)
            Me.Label172.Name = "Label172"
            Me.Label172.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label172.Size = New System.Drawing.Size(37, 14)
            Me.Label172.TabIndex = 130
            Me.Label172.Text = "Width:"
            '
            'vscAnnotationBorderWidth
            '
            Me.vscAnnotationBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscAnnotationBorderWidth.Location = New System.Drawing.Point(44, 37)
            Me.vscAnnotationBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
            Me.vscAnnotationBorderWidth.Name = "vscAnnotationBorderWidth"
            Me.vscAnnotationBorderWidth.Size = New System.Drawing.Size(44, 20)
            Me.vscAnnotationBorderWidth.TabIndex = 2
            Me.vscAnnotationBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.vscAnnotationBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
            '
            'cmdAnnotationTextColor
            '
            Me.cmdAnnotationTextColor.BackColor = System.Drawing.SystemColors.Control
            Me.cmdAnnotationTextColor.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmdAnnotationTextColor.ForeColor = System.Drawing.SystemColors.ControlText
            Me.cmdAnnotationTextColor.Location = New System.Drawing.Point(50, 15)
            Me.cmdAnnotationTextColor.Name = "cmdAnnotationTextColor"
            Me.cmdAnnotationTextColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmdAnnotationTextColor.Size = New System.Drawing.Size(26, 22)
            Me.cmdAnnotationTextColor.TabIndex = 0
            Me.cmdAnnotationTextColor.UseVisualStyleBackColor = False
            '
            'Label174
            '
            Me.Label174.AutoSize = True
            Me.Label174.Location = New System.Drawing.Point(11, 18)
            Me.Label174.Name = "Label174"
            Me.Label174.Size = New System.Drawing.Size(35, 14)
            Me.Label174.TabIndex = 168
            Me.Label174.Text = "Color:"
            '
            'lstAnnotationCollection
            '
            Me.lstAnnotationCollection.ItemHeight = 14
            Me.lstAnnotationCollection.Location = New System.Drawing.Point(6, 6)
            Me.lstAnnotationCollection.Name = "lstAnnotationCollection"
            Me.lstAnnotationCollection.Size = New System.Drawing.Size(140, 242)
            Me.lstAnnotationCollection.TabIndex = 0
            '
            'cmdAnnotationRemove
            '
            Me.cmdAnnotationRemove.Location = New System.Drawing.Point(76, 254)
            Me.cmdAnnotationRemove.Name = "cmdAnnotationRemove"
            Me.cmdAnnotationRemove.Size = New System.Drawing.Size(70, 22)
            Me.cmdAnnotationRemove.TabIndex = 2
            Me.cmdAnnotationRemove.Text = "Remove"
            '
            'cmdAnnotationAdd
            '
            Me.cmdAnnotationAdd.Location = New System.Drawing.Point(6, 254)
            Me.cmdAnnotationAdd.Name = "cmdAnnotationAdd"
            Me.cmdAnnotationAdd.Size = New System.Drawing.Size(70, 22)
            Me.cmdAnnotationAdd.TabIndex = 1
            Me.cmdAnnotationAdd.Text = "Add"
            '
            'tabMark
            '
            Me.tabMark.Controls.Add(Me.tabMarkPage)
            Me.tabMark.Controls.Add(Me.lstMarkCollection)
            Me.tabMark.Controls.Add(Me.cmdMarkRemove)
            Me.tabMark.Controls.Add(Me.cmdMarkAdd)
            Me.tabMark.Location = New System.Drawing.Point(4, 21)
            Me.tabMark.Name = "tabMark"
            Me.tabMark.Size = New System.Drawing.Size(410, 285)
            Me.tabMark.TabIndex = 7
            Me.tabMark.Text = "Mark"
            Me.tabMark.UseVisualStyleBackColor = True
            '
            'tabMarkPage
            '
            Me.tabMarkPage.Controls.Add(Me.pagMarkGeneral)
            Me.tabMarkPage.Controls.Add(Me.pagMarkAppearance)
            Me.tabMarkPage.Location = New System.Drawing.Point(147, 8)
            Me.tabMarkPage.Name = "tabMarkPage"
            Me.tabMarkPage.SelectedIndex = 0
            Me.tabMarkPage.Size = New System.Drawing.Size(262, 270)
            Me.tabMarkPage.TabIndex = 78
            '
            'pagMarkGeneral
            '
            Me.pagMarkGeneral.Controls.Add(Me.vscMarkTrackID)
            Me.pagMarkGeneral.Controls.Add(Me.cmbMarkYAlignMode)
            Me.pagMarkGeneral.Controls.Add(Me.Label78)
            Me.pagMarkGeneral.Controls.Add(Me.Label88)
            Me.pagMarkGeneral.Controls.Add(Me.Label77)
            Me.pagMarkGeneral.Controls.Add(Me.cmbMarkXAlignMode)
            Me.pagMarkGeneral.Controls.Add(Me.vscMarkScaleID)
            Me.pagMarkGeneral.Controls.Add(Me.Label87)
            Me.pagMarkGeneral.Controls.Add(Me.Label80)
            Me.pagMarkGeneral.Controls.Add(Me.txtMarkYValue)
            Me.pagMarkGeneral.Controls.Add(Me.vscMarkWidth)
            Me.pagMarkGeneral.Controls.Add(Me.Label85)
            Me.pagMarkGeneral.Controls.Add(Me.Label79)
            Me.pagMarkGeneral.Controls.Add(Me.txtMarkXValue)
            Me.pagMarkGeneral.Controls.Add(Me.vscMarkHeight)
            Me.pagMarkGeneral.Controls.Add(Me.Label86)
            Me.pagMarkGeneral.Controls.Add(Me.Label81)
            Me.pagMarkGeneral.Controls.Add(Me.cmbMarkShape)
            Me.pagMarkGeneral.Controls.Add(Me.vscMarkXOffset)
            Me.pagMarkGeneral.Controls.Add(Me.Label83)
            Me.pagMarkGeneral.Controls.Add(Me.Label82)
            Me.pagMarkGeneral.Controls.Add(Me.vscMarkYOffset)
            Me.pagMarkGeneral.Location = New System.Drawing.Point(4, 23)
            Me.pagMarkGeneral.Name = "pagMarkGeneral"
            Me.pagMarkGeneral.Padding = New System.Windows.Forms.Padding(3)
            Me.pagMarkGeneral.Size = New System.Drawing.Size(254, 243)
            Me.pagMarkGeneral.TabIndex = 0
            Me.pagMarkGeneral.Text = "General"
            Me.pagMarkGeneral.UseVisualStyleBackColor = True
            '
            'vscMarkTrackID
            '
            Me.vscMarkTrackID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkTrackID.Location = New System.Drawing.Point(59, 16)
            Me.vscMarkTrackID.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
            Me.vscMarkTrackID.Name = "vscMarkTrackID"
            Me.vscMarkTrackID.Size = New System.Drawing.Size(42, 20)
            Me.vscMarkTrackID.TabIndex = 0
            Me.vscMarkTrackID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'cmbMarkYAlignMode
            '
            Me.cmbMarkYAlignMode.BackColor = System.Drawing.SystemColors.Window
            Me.cmbMarkYAlignMode.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmbMarkYAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbMarkYAlignMode.ForeColor = System.Drawing.SystemColors.WindowText
            Me.cmbMarkYAlignMode.Items.AddRange(New Object() {"0-Top", "1-Bottom", "2-Center"})
            Me.cmbMarkYAlignMode.Location = New System.Drawing.Point(176, 66)
            Me.cmbMarkYAlignMode.Name = "cmbMarkYAlignMode"
            Me.cmbMarkYAlignMode.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmbMarkYAlignMode.Size = New System.Drawing.Size(70, 22)
            Me.cmbMarkYAlignMode.TabIndex = 10
            '
            'Label78
            '
            Me.Label78.AutoSize = True
            Me.Label78.BackColor = System.Drawing.SystemColors.Control
            Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label78.Location = New System.Drawing.Point(10, 18)
            Me.Label78.Name = "Label78"
            Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label78.Size = New System.Drawing.Size(46, 14)
            Me.Label78.TabIndex = 55
            Me.Label78.Text = "TrackID:"
            '
            'Label88
            '
            Me.Label88.AutoSize = True
            Me.Label88.BackColor = System.Drawing.SystemColors.Control
            Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label88.Location = New System.Drawing.Point(110, 68)
            Me.Label88.Name = "Label88"
            Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label88.Size = New System.Drawing.Size(68, 14)
            Me.Label88.TabIndex = 77
            Me.Label88.Text = "YAlighMode:"
            '
            'Label77
            '
            Me.Label77.AutoSize = True
            Me.Label77.BackColor = System.Drawing.SystemColors.Control
            Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label77.Location = New System.Drawing.Point(10, 40)
            Me.Label77.Name = "Label77"
            Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label77.Size = New System.Drawing.Size(46, 14)
            Me.Label77.TabIndex = 56
            Me.Label77.Text = "ScaleID:"
            '
            'cmbMarkXAlignMode
            '
            Me.cmbMarkXAlignMode.BackColor = System.Drawing.SystemColors.Window
            Me.cmbMarkXAlignMode.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmbMarkXAlignMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbMarkXAlignMode.ForeColor = System.Drawing.SystemColors.WindowText
            Me.cmbMarkXAlignMode.Items.AddRange(New Object() {"0-Left", "1-Right", "2-Center"})
            Me.cmbMarkXAlignMode.Location = New System.Drawing.Point(176, 40)
            Me.cmbMarkXAlignMode.Name = "cmbMarkXAlignMode"
            Me.cmbMarkXAlignMode.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmbMarkXAlignMode.Size = New System.Drawing.Size(70, 22)
            Me.cmbMarkXAlignMode.TabIndex = 9
            '
            'vscMarkScaleID
            '
            Me.vscMarkScaleID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkScaleID.Location = New System.Drawing.Point(59, 38)
            Me.vscMarkScaleID.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
            Me.vscMarkScaleID.Name = "vscMarkScaleID"
            Me.vscMarkScaleID.Size = New System.Drawing.Size(42, 20)
            Me.vscMarkScaleID.TabIndex = 1
            Me.vscMarkScaleID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'Label87
            '
            Me.Label87.AutoSize = True
            Me.Label87.BackColor = System.Drawing.SystemColors.Control
            Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label87.Location = New System.Drawing.Point(110, 42)
            Me.Label87.Name = "Label87"
            Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label87.Size = New System.Drawing.Size(67, 14)
            Me.Label87.TabIndex = 75
            Me.Label87.Text = "XAlighMode:"
            '
            'Label80
            '
            Me.Label80.AutoSize = True
            Me.Label80.BackColor = System.Drawing.SystemColors.Control
            Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label80.Location = New System.Drawing.Point(10, 62)
            Me.Label80.Name = "Label80"
            Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label80.Size = New System.Drawing.Size(37, 14)
            Me.Label80.TabIndex = 59
            Me.Label80.Text = "Width:"
            '
            'txtMarkYValue
            '
            Me.txtMarkYValue.Location = New System.Drawing.Point(59, 126)
            Me.txtMarkYValue.Name = "txtMarkYValue"
            Me.txtMarkYValue.Size = New System.Drawing.Size(42, 20)
            Me.txtMarkYValue.TabIndex = 5
            Me.txtMarkYValue.Text = "0"
            '
            'vscMarkWidth
            '
            Me.vscMarkWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkWidth.Location = New System.Drawing.Point(59, 60)
            Me.vscMarkWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
            Me.vscMarkWidth.Name = "vscMarkWidth"
            Me.vscMarkWidth.Size = New System.Drawing.Size(42, 20)
            Me.vscMarkWidth.TabIndex = 2
            Me.vscMarkWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.vscMarkWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
            '
            'Label85
            '
            Me.Label85.AutoSize = True
            Me.Label85.BackColor = System.Drawing.SystemColors.Control
            Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label85.Location = New System.Drawing.Point(10, 128)
            Me.Label85.Name = "Label85"
            Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label85.Size = New System.Drawing.Size(46, 14)
            Me.Label85.TabIndex = 73
            Me.Label85.Text = "YValue:"
            '
            'Label79
            '
            Me.Label79.AutoSize = True
            Me.Label79.BackColor = System.Drawing.SystemColors.Control
            Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label79.Location = New System.Drawing.Point(10, 84)
            Me.Label79.Name = "Label79"
            Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label79.Size = New System.Drawing.Size(40, 14)
            Me.Label79.TabIndex = 60
            Me.Label79.Text = "Height:"
            '
            'txtMarkXValue
            '
            Me.txtMarkXValue.Location = New System.Drawing.Point(59, 104)
            Me.txtMarkXValue.Name = "txtMarkXValue"
            Me.txtMarkXValue.Size = New System.Drawing.Size(42, 20)
            Me.txtMarkXValue.TabIndex = 4
            Me.txtMarkXValue.Text = "0"
            '
            'vscMarkHeight
            '
            Me.vscMarkHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkHeight.Location = New System.Drawing.Point(59, 82)
            Me.vscMarkHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
            Me.vscMarkHeight.Name = "vscMarkHeight"
            Me.vscMarkHeight.Size = New System.Drawing.Size(42, 20)
            Me.vscMarkHeight.TabIndex = 3
            Me.vscMarkHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.vscMarkHeight.Value = New Decimal(New Integer() {1, 0, 0, 0})
            '
            'Label86
            '
            Me.Label86.AutoSize = True
            Me.Label86.BackColor = System.Drawing.SystemColors.Control
            Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label86.Location = New System.Drawing.Point(10, 106)
            Me.Label86.Name = "Label86"
            Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label86.Size = New System.Drawing.Size(45, 14)
            Me.Label86.TabIndex = 72
            Me.Label86.Text = "XValue:"
            '
            'Label81
            '
            Me.Label81.AutoSize = True
            Me.Label81.BackColor = System.Drawing.SystemColors.Control
            Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label81.Location = New System.Drawing.Point(10, 150)
            Me.Label81.Name = "Label81"
            Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label81.Size = New System.Drawing.Size(48, 14)
            Me.Label81.TabIndex = 62
            Me.Label81.Text = "XOffset:"
            '
            'cmbMarkShape
            '
            Me.cmbMarkShape.BackColor = System.Drawing.SystemColors.Window
            Me.cmbMarkShape.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmbMarkShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbMarkShape.ForeColor = System.Drawing.SystemColors.WindowText
            Me.cmbMarkShape.Items.AddRange(New Object() {"0-None", "1-Rectangle", "2-Ellipse", "3-RoundRect", "4-Diamond", "5-Triangle1", "6-Triangle2", "7-Triangle3", "8-Triangle4", "9-Arrow1", "10-Arrow2", "11-Arrow3", "12-Arrow4"})
            Me.cmbMarkShape.Location = New System.Drawing.Point(176, 14)
            Me.cmbMarkShape.Name = "cmbMarkShape"
            Me.cmbMarkShape.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmbMarkShape.Size = New System.Drawing.Size(70, 22)
            Me.cmbMarkShape.TabIndex = 8
            '
            'vscMarkXOffset
            '
            Me.vscMarkXOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkXOffset.Location = New System.Drawing.Point(59, 148)
            Me.vscMarkXOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
            Me.vscMarkXOffset.Name = "vscMarkXOffset"
            Me.vscMarkXOffset.Size = New System.Drawing.Size(42, 20)
            Me.vscMarkXOffset.TabIndex = 6
            Me.vscMarkXOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'Label83
            '
            Me.Label83.AutoSize = True
            Me.Label83.BackColor = System.Drawing.SystemColors.Control
            Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label83.Location = New System.Drawing.Point(110, 16)
            Me.Label83.Name = "Label83"
            Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label83.Size = New System.Drawing.Size(41, 14)
            Me.Label83.TabIndex = 66
            Me.Label83.Text = "Shape:"
            '
            'Label82
            '
            Me.Label82.AutoSize = True
            Me.Label82.BackColor = System.Drawing.SystemColors.Control
            Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label82.Location = New System.Drawing.Point(10, 172)
            Me.Label82.Name = "Label82"
            Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label82.Size = New System.Drawing.Size(49, 14)
            Me.Label82.TabIndex = 64
            Me.Label82.Text = "YOffset:"
            '
            'vscMarkYOffset
            '
            Me.vscMarkYOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkYOffset.Location = New System.Drawing.Point(59, 170)
            Me.vscMarkYOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
            Me.vscMarkYOffset.Name = "vscMarkYOffset"
            Me.vscMarkYOffset.Size = New System.Drawing.Size(42, 20)
            Me.vscMarkYOffset.TabIndex = 7
            Me.vscMarkYOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'pagMarkAppearance
            '
            Me.pagMarkAppearance.Controls.Add(Me.chkMarkPictureTransparent)
            Me.pagMarkAppearance.Controls.Add(Me.cmdMarkPictureTransColor)
            Me.pagMarkAppearance.Controls.Add(Me.Label84)
            Me.pagMarkAppearance.Controls.Add(Me.cmdMarkPicture)
            Me.pagMarkAppearance.Controls.Add(Me.Label158)
            Me.pagMarkAppearance.Controls.Add(Me.vscMarkFillEndColorAlpha)
            Me.pagMarkAppearance.Controls.Add(Me.Label159)
            Me.pagMarkAppearance.Controls.Add(Me.vscMarkFillStartColorAlpha)
            Me.pagMarkAppearance.Controls.Add(Me.Label160)
            Me.pagMarkAppearance.Controls.Add(Me.vscMarkShadowWidth)
            Me.pagMarkAppearance.Controls.Add(Me.cmbMarkGradientMode)
            Me.pagMarkAppearance.Controls.Add(Me.Label161)
            Me.pagMarkAppearance.Controls.Add(Me.cmdMarkFillEndColor)
            Me.pagMarkAppearance.Controls.Add(Me.Label162)
            Me.pagMarkAppearance.Controls.Add(Me.cmdMarkFillStartColor)
            Me.pagMarkAppearance.Controls.Add(Me.Label163)
            Me.pagMarkAppearance.Controls.Add(Me.GroupBox3)
            Me.pagMarkAppearance.Location = New System.Drawing.Point(4, 23)
            Me.pagMarkAppearance.Name = "pagMarkAppearance"
            Me.pagMarkAppearance.Padding = New System.Windows.Forms.Padding(3)
            Me.pagMarkAppearance.Size = New System.Drawing.Size(254, 243)
            Me.pagMarkAppearance.TabIndex = 1
            Me.pagMarkAppearance.Text = "Appearance"
            Me.pagMarkAppearance.UseVisualStyleBackColor = True
            '
            'chkMarkPictureTransparent
            '
            Me.chkMarkPictureTransparent.AutoSize = True
            Me.chkMarkPictureTransparent.Location = New System.Drawing.Point(101, 103)
            Me.chkMarkPictureTransparent.Name = "chkMarkPictureTransparent"
            Me.chkMarkPictureTransparent.Size = New System.Drawing.Size(85, 18)
            Me.chkMarkPictureTransparent.TabIndex = 204
            Me.chkMarkPictureTransparent.Text = "Transparent"
            Me.chkMarkPictureTransparent.UseVisualStyleBackColor = True
            '
            'cmdMarkPictureTransColor
            '
            Me.cmdMarkPictureTransColor.BackColor = System.Drawing.SystemColors.Control
            Me.cmdMarkPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmdMarkPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
            Me.cmdMarkPictureTransColor.Location = New System.Drawing.Point(219, 101)
            Me.cmdMarkPictureTransColor.Name = "cmdMarkPictureTransColor"
            Me.cmdMarkPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmdMarkPictureTransColor.Size = New System.Drawing.Size(26, 22)
            Me.cmdMarkPictureTransColor.TabIndex = 205
            Me.cmdMarkPictureTransColor.UseVisualStyleBackColor = False
            '
            'Label84
            '
            Me.Label84.AutoSize = True
            Me.Label84.BackColor = System.Drawing.SystemColors.Control
            Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label84.Location = New System.Drawing.Point(185, 105)
            Me.Label84.Name = "Label84"
            Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label84.Size = New System.Drawing.Size(35, 14)
            Me.Label84.TabIndex = 214
            Me.Label84.Text = "Color:"
            '
            'cmdMarkPicture
            '
            Me.cmdMarkPicture.BackColor = System.Drawing.SystemColors.Control
            Me.cmdMarkPicture.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmdMarkPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cmdMarkPicture.ForeColor = System.Drawing.SystemColors.ControlText
            Me.cmdMarkPicture.Location = New System.Drawing.Point(13, 98)
            Me.cmdMarkPicture.Name = "cmdMarkPicture"
            Me.cmdMarkPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmdMarkPicture.Size = New System.Drawing.Size(82, 24)
            Me.cmdMarkPicture.TabIndex = 203
            Me.cmdMarkPicture.Text = "Picture"
            Me.cmdMarkPicture.UseVisualStyleBackColor = False
            '
            'Label158
            '
            Me.Label158.AutoSize = True
            Me.Label158.BackColor = System.Drawing.SystemColors.Control
            Me.Label158.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label158.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label158.Location = New System.Drawing.Point(115, 47)
            Me.Label158.Name = "Label158"
            Me.Label158.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label158.Size = New System.Drawing.Size(38, 14)
            Me.Label158.TabIndex = 213
            Me.Label158.Text = "Alpha:"
            '
            'vscMarkFillEndColorAlpha
            '
            Me.vscMarkFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkFillEndColorAlpha.Location = New System.Drawing.Point(155, 45)
            Me.vscMarkFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            Me.vscMarkFillEndColorAlpha.Name = "vscMarkFillEndColorAlpha"
            Me.vscMarkFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
            Me.vscMarkFillEndColorAlpha.TabIndex = 201
            Me.vscMarkFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'Label159
            '
            Me.Label159.AutoSize = True
            Me.Label159.BackColor = System.Drawing.SystemColors.Control
            Me.Label159.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label159.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label159.Location = New System.Drawing.Point(115, 20)
            Me.Label159.Name = "Label159"
            Me.Label159.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label159.Size = New System.Drawing.Size(38, 14)
            Me.Label159.TabIndex = 212
            Me.Label159.Text = "Alpha:"
            '
            'vscMarkFillStartColorAlpha
            '
            Me.vscMarkFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkFillStartColorAlpha.Location = New System.Drawing.Point(155, 18)
            Me.vscMarkFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            Me.vscMarkFillStartColorAlpha.Name = "vscMarkFillStartColorAlpha"
            Me.vscMarkFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
            Me.vscMarkFillStartColorAlpha.TabIndex = 199
            Me.vscMarkFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'Label160
            '
            Me.Label160.AutoSize = True
            Me.Label160.BackColor = System.Drawing.SystemColors.Control
            Me.Label160.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label160.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label160.Location = New System.Drawing.Point(13, 208)
            Me.Label160.Name = "Label160"
            Me.Label160.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label160.Size = New System.Drawing.Size(78, 14)
            Me.Label160.TabIndex = 211
            Me.Label160.Text = "ShadowWidth:"
            '
            'vscMarkShadowWidth
            '
            Me.vscMarkShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.vscMarkShadowWidth.Location = New System.Drawing.Point(92, 206)
            Me.vscMarkShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
            Me.vscMarkShadowWidth.Name = "vscMarkShadowWidth"
            Me.vscMarkShadowWidth.Size = New System.Drawing.Size(44, 20)
            Me.vscMarkShadowWidth.TabIndex = 207
            Me.vscMarkShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            '
            'cmbMarkGradientMode
            '
            Me.cmbMarkGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.cmbMarkGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
            Me.cmbMarkGradientMode.Location = New System.Drawing.Point(78, 71)
            Me.cmbMarkGradientMode.Name = "cmbMarkGradientMode"
            Me.cmbMarkGradientMode.Size = New System.Drawing.Size(81, 22)
            Me.cmbMarkGradientMode.TabIndex = 202
            '
            'Label161
            '
            Me.Label161.AutoSize = True
            Me.Label161.BackColor = System.Drawing.SystemColors.Control
            Me.Label161.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label161.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label161.Location = New System.Drawing.Point(10, 73)
            Me.Label161.Name = "Label161"
            Me.Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label161.Size = New System.Drawing.Size(51, 14)
            Me.Label161.TabIndex = 210
            Me.Label161.Text = "Gradient:"
            '
            'cmdMarkFillEndColor
            '
            Me.cmdMarkFillEndColor.BackColor = System.Drawing.SystemColors.Control
            Me.cmdMarkFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmdMarkFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
            Me.cmdMarkFillEndColor.Location = New System.Drawing.Point(78, 44)
            Me.cmdMarkFillEndColor.Name = "cmdMarkFillEndColor"
            Me.cmdMarkFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmdMarkFillEndColor.Size = New System.Drawing.Size(26, 22)
            Me.cmdMarkFillEndColor.TabIndex = 200
            Me.cmdMarkFillEndColor.UseVisualStyleBackColor = False
            '
            'Label162
            '
            Me.Label162.AutoSize = True
            Me.Label162.BackColor = System.Drawing.SystemColors.Control
            Me.Label162.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label162.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label162.Location = New System.Drawing.Point(10, 47)
            Me.Label162.Name = "Label162"
            Me.Label162.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label162.Size = New System.Drawing.Size(65, 14)
            Me.Label162.TabIndex = 209
            Me.Label162.Text = "FillEndColor:"
            '
            'cmdMarkFillStartColor
            '
            Me.cmdMarkFillStartColor.BackColor = System.Drawing.SystemColors.Control
            Me.cmdMarkFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmdMarkFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
            Me.cmdMarkFillStartColor.Location = New System.Drawing.Point(78, 17)
            Me.cmdMarkFillStartColor.Name = "cmdMarkFillStartColor"
            Me.cmdMarkFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmdMarkFillStartColor.Size = New System.Drawing.Size(26, 22)
            Me.cmdMarkFillStartColor.TabIndex = 198
            Me.cmdMarkFillStartColor.UseVisualStyleBackColor = False
            '
            'Label163
            '
            Me.Label163.AutoSize = True
            Me.Label163.BackColor = System.Drawing.SystemColors.Control
            Me.Label163.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label163.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label163.Location = New System.Drawing.Point(10, 20)
            Me.Label163.Name = "Label163"
            Me.Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label163.Size = New System.Drawing.Size(70, 14)
            Me.Label163.TabIndex = 208
            Me.Label163.Text = "FillStartColor:"
            '
            'GroupBox3
            '
            Me.GroupBox3.Controls.Add(Me.Label164)
            Me.GroupBox3.Controls.Add(Me.vscMarkBorderColorAlpha)
            Me.GroupBox3.Controls.Add(Me.cmdMarkBorderColor)
            Me.GroupBox3.Controls.Add(Me.Label165)
            Me.GroupBox3.Controls.Add(Me.Label166)
            Me.GroupBox3.Controls.Add(Me.vscMarkBorderWidth)
            Me.GroupBox3.Location = New System.Drawing.Point(13, 130)
            Me.GroupBox3.Name = "GroupBox3"
            Me.GroupBox3.Size = New System.Drawing.Size(174, 68)
            Me.GroupBox3.TabIndex = 206
            Me.GroupBox3.TabStop = False
            Me.GroupBox3.Text = "Border:"
            '
            'Label164
            '
            Me.Label164.AutoSize = True
            Me.Label164.BackColor = System.Drawing.SystemColors.Control
            Me.Label164.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label164.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label164.Location = New System.Drawing.Point(85, 16)
            Me.Label164.Name = "Label164"
            Me.Label164.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label164.Size = New System.Drawing.Size(38, 14)
            Me.Label164.TabIndex = 161
            Me.Label164.Text = "Alpha:"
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
            'Label165
            '
            Me.Label165.AutoSize = True
            Me.Label165.BackColor = System.Drawing.SystemColors.Control
            Me.Label165.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label165.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label165.Location = New System.Drawing.Point(7, 16)
            Me.Label165.Name = "Label165"
            Me.Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label165.Size = New System.Drawing.Size(35, 14)
            Me.Label165.TabIndex = 132
            Me.Label165.Text = "Color:"
            '
            'Label166
            '
            Me.Label166.AutoSize = True
            Me.Label166.BackColor = System.Drawing.SystemColors.Control
            Me.Label166.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label166.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label166.Location = New System.Drawing.Point(7, 42)
            Me.Label166.Name = "Label166"
            Me.Label166.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label166.Size = New System.Drawing.Size(37, 14)
            Me.Label166.TabIndex = 130
            Me.Label166.Text = "Width:"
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
            'lstMarkCollection
            '
            Me.lstMarkCollection.ItemHeight = 14
            Me.lstMarkCollection.Location = New System.Drawing.Point(6, 8)
            Me.lstMarkCollection.Name = "lstMarkCollection"
            Me.lstMarkCollection.Size = New System.Drawing.Size(140, 242)
            Me.lstMarkCollection.TabIndex = 0
            '
            'cmdMarkRemove
            '
            Me.cmdMarkRemove.Location = New System.Drawing.Point(76, 256)
            Me.cmdMarkRemove.Name = "cmdMarkRemove"
            Me.cmdMarkRemove.Size = New System.Drawing.Size(70, 22)
            Me.cmdMarkRemove.TabIndex = 2
            Me.cmdMarkRemove.Text = "Remove"
            '
            'cmdMarkAdd
            '
            Me.cmdMarkAdd.Location = New System.Drawing.Point(6, 256)
            Me.cmdMarkAdd.Name = "cmdMarkAdd"
            Me.cmdMarkAdd.Size = New System.Drawing.Size(70, 22)
            Me.cmdMarkAdd.TabIndex = 1
            Me.cmdMarkAdd.Text = "Add"
            '
            'cmdOK
            '
            Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cmdOK.Location = New System.Drawing.Point(309, 326)
            Me.cmdOK.Name = "cmdOK"
            Me.cmdOK.Size = New System.Drawing.Size(58, 22)
            Me.cmdOK.TabIndex = 1
            Me.cmdOK.Text = "OK"
            '
            'cmdCancel
            '
            Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.cmdCancel.Location = New System.Drawing.Point(372, 326)
            Me.cmdCancel.Name = "cmdCancel"
            Me.cmdCancel.Size = New System.Drawing.Size(58, 22)
            Me.cmdCancel.TabIndex = 2
            Me.cmdCancel.Text = "Cancel"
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
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "PropertyPage"
            Me.tabPropertyPages.ResumeLayout(False)
            Me.tabSELVENO.ResumeLayout(False)
            Me.tabSELVENO.PerformLayout()
            Me.Frame2.ResumeLayout(False)
            Me.Frame2.PerformLayout()
            CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabBackground.ResumeLayout(False)
            Me.tabBackground.PerformLayout()
            Me.GroupBox7.ResumeLayout(False)
            Me.GroupBox7.PerformLayout()
            Me.Frame1.ResumeLayout(False)
            Me.Frame1.PerformLayout()
            CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabGeneral.ResumeLayout(False)
            Me.tabGeneral.PerformLayout()
            Me.grpSweepLine.ResumeLayout(False)
            Me.grpSweepLine.PerformLayout()
            CType(Me.vscSweepLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.grpGrid.ResumeLayout(False)
            Me.grpGrid.PerformLayout()
            Me.grpArea.ResumeLayout(False)
            Me.grpArea.PerformLayout()
            CType(Me.vscAreaWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAreaHeight, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAreaTop, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAreaLeft, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabTrack.ResumeLayout(False)
            Me.grpScale.ResumeLayout(False)
            Me.grpScale.PerformLayout()
            CType(Me.vscScaleLabelOffset, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscScaleTicOffset, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscScaleMinorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscScaleMajorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscScaleStopPos, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscScaleStartPos, System.ComponentModel.ISupportInitialize).EndInit()
            Me.grpTrack.ResumeLayout(False)
            Me.grpTrack.PerformLayout()
            CType(Me.vscTrackXTicOffset, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscTrackStopPos, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscTrackStartPos, System.ComponentModel.ISupportInitialize).EndInit()
            Me.grpTrackBand.ResumeLayout(False)
            Me.grpTrackBand.PerformLayout()
            Me.grpMisc.ResumeLayout(False)
            Me.grpMisc.PerformLayout()
            CType(Me.vscMinorTicLen, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMajorTicLen, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscTrackSeparation, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabVar.ResumeLayout(False)
            Me.tabVariablePage.ResumeLayout(False)
            Me.pagVaraibleGeneral.ResumeLayout(False)
            Me.pagVaraibleGeneral.PerformLayout()
            Me.grpVarDigital.ResumeLayout(False)
            Me.grpVarDigital.PerformLayout()
            CType(Me.vscVarDigitalY, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarDigitalX, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarTrackID, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarScaleID, System.ComponentModel.ISupportInitialize).EndInit()
            Me.pagVariablePoint.ResumeLayout(False)
            Me.pagVariablePoint.PerformLayout()
            Me.GroupBox2.ResumeLayout(False)
            Me.GroupBox2.PerformLayout()
            CType(Me.vscVarPointBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarPointBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarPointShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarPointFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarPointFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscVarPointSize, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabXAxis.ResumeLayout(False)
            Me.tabXAxis.PerformLayout()
            CType(Me.vscXMinorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscXMajorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscXLabelOffset, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabDataCursor.ResumeLayout(False)
            Me.tabDataCursor.PerformLayout()
            Me.GroupBox8.ResumeLayout(False)
            Me.GroupBox8.PerformLayout()
            CType(Me.vscDataCursorWindowShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox11.ResumeLayout(False)
            Me.GroupBox11.PerformLayout()
            CType(Me.vscDataCursorWindowBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscDataCursorWindowBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscDataCursorWindowBackFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscDataCursorWindowBackFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabXBand.ResumeLayout(False)
            Me.GroupBox1.ResumeLayout(False)
            Me.GroupBox1.PerformLayout()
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
            Me.GroupBox10.ResumeLayout(False)
            Me.GroupBox10.PerformLayout()
            CType(Me.vscCaptionBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscCaptionBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabLegend.ResumeLayout(False)
            Me.tabLegendPage.ResumeLayout(False)
            Me.pagLegendGeneral.ResumeLayout(False)
            Me.pagLegendGeneral.PerformLayout()
            Me.grpLegendText.ResumeLayout(False)
            Me.grpLegendText.PerformLayout()
            CType(Me.vscLegendTextYOffset, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscLegendTextXOffset, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscLegendHeight, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscLegendX, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscLegendWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscLegendY, System.ComponentModel.ISupportInitialize).EndInit()
            Me.pagLegendAppearance.ResumeLayout(False)
            Me.pagLegendAppearance.PerformLayout()
            CType(Me.vscLegendFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscLegendFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscLegendShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox4.ResumeLayout(False)
            Me.GroupBox4.PerformLayout()
            CType(Me.vscLegendBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscLegendBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabAnnotation.ResumeLayout(False)
            Me.tabAnnotationPage.ResumeLayout(False)
            Me.pagAnnotationGeneral.ResumeLayout(False)
            Me.pagAnnotationGeneral.PerformLayout()
            CType(Me.vscAnnotationTrackID, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAnnotationScaleID, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAnnotationXOffset, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAnnotationYOffset, System.ComponentModel.ISupportInitialize).EndInit()
            Me.pagAnnotationAppearance.ResumeLayout(False)
            Me.pagAnnotationAppearance.PerformLayout()
            CType(Me.vscAnnotationTextColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox5.ResumeLayout(False)
            Me.GroupBox5.PerformLayout()
            CType(Me.vscAnnotationBackFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAnnotationBackFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAnnotationBackShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox6.ResumeLayout(False)
            Me.GroupBox6.PerformLayout()
            CType(Me.vscAnnotationBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscAnnotationBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tabMark.ResumeLayout(False)
            Me.tabMarkPage.ResumeLayout(False)
            Me.pagMarkGeneral.ResumeLayout(False)
            Me.pagMarkGeneral.PerformLayout()
            CType(Me.vscMarkTrackID, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMarkScaleID, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMarkWidth, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMarkHeight, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMarkXOffset, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMarkYOffset, System.ComponentModel.ISupportInitialize).EndInit()
            Me.pagMarkAppearance.ResumeLayout(False)
            Me.pagMarkAppearance.PerformLayout()
            CType(Me.vscMarkFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMarkFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMarkShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox3.ResumeLayout(False)
            Me.GroupBox3.PerformLayout()
            CType(Me.vscMarkBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.vscMarkBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub

#End Region

    End Class

End Namespace
