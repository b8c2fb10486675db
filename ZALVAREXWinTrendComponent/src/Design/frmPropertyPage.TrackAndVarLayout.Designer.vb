Imports System.ComponentModel
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tracks")
        cmdScaleLabelColor.TabIndex = 11
        cmdScaleLabelColor.UseVisualStyleBackColor = False
        Label46.AutoSize = True
        Label46.BackColor = System.Drawing.SystemColors.Control
        Label46.Cursor = System.Windows.Forms.Cursors.Default
        Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Label46.Location = New System.Drawing.Point(8, 127)
        Label46.Name = "Label46"
        Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label46.Size = New System.Drawing.Size(61, 14)
        Label46.TabIndex = 45
        Label46.Text = "LabelColor:"
        txtScaleDisplayMax.Location = New System.Drawing.Point(190, 97)
        txtScaleDisplayMax.Name = "txtScaleDisplayMax"
        txtScaleDisplayMax.Size = New System.Drawing.Size(43, 20)
        txtScaleDisplayMax.TabIndex = 9
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.SystemColors.Control
        Label45.Cursor = System.Windows.Forms.Cursors.Default
        Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Label45.Location = New System.Drawing.Point(122, 98)
        Label45.Name = "Label45"
        Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label45.Size = New System.Drawing.Size(65, 14)
        Label45.TabIndex = 43
        Label45.Text = "DisplayMax:"
        txtScaleDisplayMin.Location = New System.Drawing.Point(190, 77)
        txtScaleDisplayMin.Name = "txtScaleDisplayMin"
        txtScaleDisplayMin.Size = New System.Drawing.Size(43, 20)
        txtScaleDisplayMin.TabIndex = 8
        Label44.AutoSize = True
        Label44.BackColor = System.Drawing.SystemColors.Control
        Label44.Cursor = System.Windows.Forms.Cursors.Default
        Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Label44.Location = New System.Drawing.Point(122, 78)
        Label44.Name = "Label44"
        Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label44.Size = New System.Drawing.Size(61, 14)
        Label44.TabIndex = 41
        Label44.Text = "DisplayMin:"
        txtScaleMax.Location = New System.Drawing.Point(190, 57)
        txtScaleMax.Name = "txtScaleMax"
        txtScaleMax.Size = New System.Drawing.Size(43, 20)
        txtScaleMax.TabIndex = 7
        Label43.AutoSize = True
        Label43.BackColor = System.Drawing.SystemColors.Control
        Label43.Cursor = System.Windows.Forms.Cursors.Default
        Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Label43.Location = New System.Drawing.Point(122, 58)
        Label43.Name = "Label43"
        Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label43.Size = New System.Drawing.Size(30, 14)
        Label43.TabIndex = 39
        Label43.Text = "Max:"
        txtScaleMin.Location = New System.Drawing.Point(190, 37)
        txtScaleMin.Name = "txtScaleMin"
        txtScaleMin.Size = New System.Drawing.Size(43, 20)
        txtScaleMin.TabIndex = 6
        Label42.AutoSize = True
        Label42.BackColor = System.Drawing.SystemColors.Control
        Label42.Cursor = System.Windows.Forms.Cursors.Default
        Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Label42.Location = New System.Drawing.Point(122, 36)
        Label42.Name = "Label42"
        Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label42.Size = New System.Drawing.Size(26, 14)
        Label42.TabIndex = 37
        Label42.Text = "Min:"
        cmbScaleDataType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbScaleDataType.Items.AddRange(New Object() {"0-Linear", "1-Logarithm"})
        cmbScaleDataType.Location = New System.Drawing.Point(190, 15)
        cmbScaleDataType.Name = "cmbScaleDataType"
        cmbScaleDataType.Size = New System.Drawing.Size(80, 22)
        cmbScaleDataType.TabIndex = 5
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.SystemColors.Control
        Label41.Cursor = System.Windows.Forms.Cursors.Default
        Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Label41.Location = New System.Drawing.Point(122, 16)
        Label41.Name = "Label41"
        Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label41.Size = New System.Drawing.Size(56, 14)
        Label41.TabIndex = 35
        Label41.Text = "DataType:"
        '
        'grpTrack
        '
        grpTrack.Controls.Add(cmbTrackXTicLineStyle)
        grpTrack.Controls.Add(lblXTicLineStyle)
        grpTrack.Controls.Add(cmbTrackBackGradientMode)
        grpTrack.Controls.Add(Label26)
        grpTrack.Controls.Add(cmdTrackBackFillEndColor)
        grpTrack.Controls.Add(Label169)
        grpTrack.Controls.Add(cmdTrackBackFillStartColor)
        grpTrack.Controls.Add(Label173)
        grpTrack.Controls.Add(cmdTrackXTicColor)
        grpTrack.Controls.Add(Label37)
        grpTrack.Controls.Add(vscTrackXTicOffset)
        grpTrack.Controls.Add(Label36)
        grpTrack.Controls.Add(cmbTrackXTicMode)
        grpTrack.Controls.Add(Label35)
        grpTrack.Controls.Add(Label28)
        grpTrack.Controls.Add(vscTrackStopPos)
        grpTrack.Controls.Add(Label27)
        grpTrack.Controls.Add(vscTrackStartPos)
        grpTrack.Controls.Add(cmdTrackBackPicture)
        grpTrack.Location = New System.Drawing.Point(176, 7)
        grpTrack.Name = "grpTrack"
        grpTrack.Size = New System.Drawing.Size(228, 257)
        grpTrack.TabIndex = 4
        grpTrack.TabStop = False
        grpTrack.Text = "Track:"
        grpTrack.Visible = False
        '
        'cmbTrackXTicLineStyle
        '
        cmbTrackXTicLineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbTrackXTicLineStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised1", "2-Lowed1", "3-Raised2", "4-Lowed2"})
        cmbTrackXTicLineStyle.Location = New System.Drawing.Point(85, 183)
        cmbTrackXTicLineStyle.Name = "cmbTrackXTicLineStyle"
        cmbTrackXTicLineStyle.Size = New System.Drawing.Size(78, 22)
        cmbTrackXTicLineStyle.TabIndex = 7
        '
        'lblXTicLineStyle
        '
        lblXTicLineStyle.AutoSize = True
        lblXTicLineStyle.BackColor = System.Drawing.SystemColors.Control
        lblXTicLineStyle.Cursor = System.Windows.Forms.Cursors.Default
        lblXTicLineStyle.ForeColor = System.Drawing.SystemColors.ControlText
        lblXTicLineStyle.Location = New System.Drawing.Point(11, 186)
        lblXTicLineStyle.Name = "lblXTicLineStyle"
        lblXTicLineStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblXTicLineStyle.Size = New System.Drawing.Size(75, 14)
        lblXTicLineStyle.TabIndex = 161
        lblXTicLineStyle.Text = "XTicLineStyle:"
        '
        'cmbTrackBackGradientMode
        '
        cmbTrackBackGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbTrackBackGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
        cmbTrackBackGradientMode.Location = New System.Drawing.Point(102, 63)
        cmbTrackBackGradientMode.Name = "cmbTrackBackGradientMode"
        cmbTrackBackGradientMode.Size = New System.Drawing.Size(76, 22)
        cmbTrackBackGradientMode.TabIndex = 2
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.SystemColors.Control
        Label26.Cursor = System.Windows.Forms.Cursors.Default
        Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Label26.Location = New System.Drawing.Point(9, 66)
        Label26.Name = "Label26"
        Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label26.Size = New System.Drawing.Size(75, 14)
        Label26.TabIndex = 159
        Label26.Text = "BackGradient:"
        '
        'cmdTrackBackFillEndColor
        '
        cmdTrackBackFillEndColor.BackColor = System.Drawing.SystemColors.Control
        cmdTrackBackFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdTrackBackFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdTrackBackFillEndColor.Location = New System.Drawing.Point(102, 39)
        cmdTrackBackFillEndColor.Name = "cmdTrackBackFillEndColor"
        cmdTrackBackFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdTrackBackFillEndColor.Size = New System.Drawing.Size(26, 22)
        cmdTrackBackFillEndColor.TabIndex = 1
        cmdTrackBackFillEndColor.UseVisualStyleBackColor = False
        '
        'Label169
        '
        Label169.AutoSize = True
        Label169.BackColor = System.Drawing.SystemColors.Control
        Label169.Cursor = System.Windows.Forms.Cursors.Default
        Label169.ForeColor = System.Drawing.SystemColors.ControlText
        Label169.Location = New System.Drawing.Point(9, 43)
        Label169.Name = "Label169"
        Label169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label169.Size = New System.Drawing.Size(89, 14)
        Label169.TabIndex = 158
        Label169.Text = "BackFillEndColor:"
        '
        'cmdTrackBackFillStartColor
        '
        cmdTrackBackFillStartColor.BackColor = System.Drawing.SystemColors.Control
        cmdTrackBackFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdTrackBackFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdTrackBackFillStartColor.Location = New System.Drawing.Point(102, 15)
        cmdTrackBackFillStartColor.Name = "cmdTrackBackFillStartColor"
        cmdTrackBackFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdTrackBackFillStartColor.Size = New System.Drawing.Size(26, 22)
        cmdTrackBackFillStartColor.TabIndex = 0
        cmdTrackBackFillStartColor.UseVisualStyleBackColor = False
        '
        'Label173
        '
        Label173.AutoSize = True
        Label173.BackColor = System.Drawing.SystemColors.Control
        Label173.Cursor = System.Windows.Forms.Cursors.Default
        Label173.ForeColor = System.Drawing.SystemColors.ControlText
        Label173.Location = New System.Drawing.Point(8, 19)
        Label173.Name = "Label173"
        Label173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label173.Size = New System.Drawing.Size(94, 14)
        Label173.TabIndex = 157
        Label173.Text = "BackFillStartColor:"
        '
        'cmdTrackXTicColor
        '
        cmdTrackXTicColor.BackColor = System.Drawing.SystemColors.Control
        cmdTrackXTicColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdTrackXTicColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdTrackXTicColor.Location = New System.Drawing.Point(85, 137)
        cmdTrackXTicColor.Name = "cmdTrackXTicColor"
        cmdTrackXTicColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdTrackXTicColor.Size = New System.Drawing.Size(26, 22)
        cmdTrackXTicColor.TabIndex = 5
        cmdTrackXTicColor.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.BackColor = System.Drawing.SystemColors.Control
        Label37.Cursor = System.Windows.Forms.Cursors.Default
        Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Label37.Location = New System.Drawing.Point(11, 141)
        Label37.Name = "Label37"
        Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label37.Size = New System.Drawing.Size(56, 14)
        Label37.TabIndex = 57
        Label37.Text = "XTicColor:"
        '
        'vscTrackXTicOffset
        '
        vscTrackXTicOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscTrackXTicOffset.Location = New System.Drawing.Point(85, 161)
        vscTrackXTicOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        vscTrackXTicOffset.Name = "vscTrackXTicOffset"
        vscTrackXTicOffset.Size = New System.Drawing.Size(44, 20)
        vscTrackXTicOffset.TabIndex = 6
        vscTrackXTicOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.SystemColors.Control
        Label36.Cursor = System.Windows.Forms.Cursors.Default
        Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Label36.Location = New System.Drawing.Point(10, 163)
        Label36.Name = "Label36"
        Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label36.Size = New System.Drawing.Size(62, 14)
        Label36.TabIndex = 54
        Label36.Text = "XTicOffset:"
        '
        'cmbTrackXTicMode
        '
        cmbTrackXTicMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbTrackXTicMode.Items.AddRange(New Object() {"0-None", "1-Near", "2-Far", "3-Both"})
        cmbTrackXTicMode.Location = New System.Drawing.Point(85, 113)
        cmbTrackXTicMode.Name = "cmbTrackXTicMode"
        cmbTrackXTicMode.Size = New System.Drawing.Size(78, 22)
        cmbTrackXTicMode.TabIndex = 4
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.BackColor = System.Drawing.SystemColors.Control
        Label35.Cursor = System.Windows.Forms.Cursors.Default
        Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Label35.Location = New System.Drawing.Point(10, 115)
        Label35.Name = "Label35"
        Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label35.Size = New System.Drawing.Size(57, 14)
        Label35.TabIndex = 53
        Label35.Text = "XTicMode:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.SystemColors.Control
        Label28.Cursor = System.Windows.Forms.Cursors.Default
        Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Label28.Location = New System.Drawing.Point(11, 231)
        Label28.Name = "Label28"
        Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label28.Size = New System.Drawing.Size(50, 14)
        Label28.TabIndex = 51
        Label28.Text = "StopPos:"
        '
        'vscTrackStopPos
        '
        vscTrackStopPos.DecimalPlaces = 2
        vscTrackStopPos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscTrackStopPos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        vscTrackStopPos.Location = New System.Drawing.Point(85, 229)
        vscTrackStopPos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        vscTrackStopPos.Name = "vscTrackStopPos"
        vscTrackStopPos.Size = New System.Drawing.Size(44, 20)
        vscTrackStopPos.TabIndex = 9
        vscTrackStopPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscTrackStopPos.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.SystemColors.Control
        Label27.Cursor = System.Windows.Forms.Cursors.Default
        Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Label27.Location = New System.Drawing.Point(11, 209)
        Label27.Name = "Label27"
        Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label27.Size = New System.Drawing.Size(51, 14)
        Label27.TabIndex = 49
        Label27.Text = "StartPos:"
        '
        'vscTrackStartPos
        '
        vscTrackStartPos.DecimalPlaces = 2
        vscTrackStartPos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscTrackStartPos.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        vscTrackStartPos.Location = New System.Drawing.Point(85, 207)
        vscTrackStartPos.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        vscTrackStartPos.Name = "vscTrackStartPos"
        vscTrackStartPos.Size = New System.Drawing.Size(44, 20)
        vscTrackStartPos.TabIndex = 8
        vscTrackStartPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscTrackStartPos.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdTrackBackPicture
        '
        cmdTrackBackPicture.BackColor = System.Drawing.SystemColors.Control
        cmdTrackBackPicture.Cursor = System.Windows.Forms.Cursors.Default
        cmdTrackBackPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdTrackBackPicture.ForeColor = System.Drawing.SystemColors.ControlText
        cmdTrackBackPicture.Location = New System.Drawing.Point(11, 87)
        cmdTrackBackPicture.Name = "cmdTrackBackPicture"
        cmdTrackBackPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdTrackBackPicture.Size = New System.Drawing.Size(167, 23)
        cmdTrackBackPicture.TabIndex = 3
        cmdTrackBackPicture.Text = "BackPicture"
        cmdTrackBackPicture.UseVisualStyleBackColor = False
        '
        'cmdTrackRemove
        '
        cmdTrackRemove.Location = New System.Drawing.Point(69, 257)
        cmdTrackRemove.Name = "cmdTrackRemove"
        cmdTrackRemove.Size = New System.Drawing.Size(56, 21)
        cmdTrackRemove.TabIndex = 3
        cmdTrackRemove.Text = "Remove"
        '
        'grpTrackBand
        '
        grpTrackBand.Controls.Add(txtTrackBandStopValue)
        grpTrackBand.Controls.Add(txtTrackBandStartValue)
        grpTrackBand.Controls.Add(Label38)
        grpTrackBand.Controls.Add(Label39)
        grpTrackBand.Controls.Add(cmdTrackBandPicture)
        grpTrackBand.Controls.Add(cmdTrackBandColor)
        grpTrackBand.Controls.Add(Label40)
        grpTrackBand.Location = New System.Drawing.Point(176, 208)
        grpTrackBand.Name = "grpTrackBand"
        grpTrackBand.Size = New System.Drawing.Size(216, 78)
        grpTrackBand.TabIndex = 7
        grpTrackBand.TabStop = False
        grpTrackBand.Text = "Band:"
        grpTrackBand.Visible = False
        '
        'txtTrackBandStopValue
        '
        txtTrackBandStopValue.Location = New System.Drawing.Point(163, 48)
        txtTrackBandStopValue.Name = "txtTrackBandStopValue"
        txtTrackBandStopValue.Size = New System.Drawing.Size(44, 20)
        txtTrackBandStopValue.TabIndex = 60
        txtTrackBandStopValue.Text = "1"
        '
        'txtTrackBandStartValue
        '
        txtTrackBandStartValue.Location = New System.Drawing.Point(163, 15)
        txtTrackBandStartValue.Name = "txtTrackBandStartValue"
        txtTrackBandStartValue.Size = New System.Drawing.Size(44, 20)
        txtTrackBandStartValue.TabIndex = 59
        txtTrackBandStartValue.Text = "-1"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.BackColor = System.Drawing.SystemColors.Control
        Label38.Cursor = System.Windows.Forms.Cursors.Default
        Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Label38.Location = New System.Drawing.Point(101, 49)
        Label38.Name = "Label38"
        Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label38.Size = New System.Drawing.Size(60, 14)
        Label38.TabIndex = 58
        Label38.Text = "StopValue:"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.BackColor = System.Drawing.SystemColors.Control
        Label39.Cursor = System.Windows.Forms.Cursors.Default
        Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Label39.Location = New System.Drawing.Point(101, 18)
        Label39.Name = "Label39"
        Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label39.Size = New System.Drawing.Size(61, 14)
        Label39.TabIndex = 56
        Label39.Text = "StartValue:"
        '
        'cmdTrackBandPicture
        '
        cmdTrackBandPicture.BackColor = System.Drawing.SystemColors.Control
        cmdTrackBandPicture.Cursor = System.Windows.Forms.Cursors.Default
        cmdTrackBandPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdTrackBandPicture.ForeColor = System.Drawing.SystemColors.ControlText
        cmdTrackBandPicture.Location = New System.Drawing.Point(9, 45)
        cmdTrackBandPicture.Name = "cmdTrackBandPicture"
        cmdTrackBandPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdTrackBandPicture.Size = New System.Drawing.Size(69, 23)
        cmdTrackBandPicture.TabIndex = 1
        cmdTrackBandPicture.Text = "Picture"
        cmdTrackBandPicture.UseVisualStyleBackColor = False
        '
        'cmdTrackBandColor
        '
        cmdTrackBandColor.BackColor = System.Drawing.SystemColors.Control
        cmdTrackBandColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdTrackBandColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdTrackBandColor.Location = New System.Drawing.Point(52, 15)
        cmdTrackBandColor.Name = "cmdTrackBandColor"
        cmdTrackBandColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdTrackBandColor.Size = New System.Drawing.Size(26, 22)
        cmdTrackBandColor.TabIndex = 0
        cmdTrackBandColor.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.BackColor = System.Drawing.SystemColors.Control
        Label40.Cursor = System.Windows.Forms.Cursors.Default
        Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Label40.Location = New System.Drawing.Point(7, 20)
        Label40.Name = "Label40"
        Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label40.Size = New System.Drawing.Size(35, 14)
        Label40.TabIndex = 54
        Label40.Text = "Color:"
        '
        'grpMisc
        '
        grpMisc.Controls.Add(chkTrackBorder)
        grpMisc.Controls.Add(vscMinorTicLen)
        grpMisc.Controls.Add(Label58)
        grpMisc.Controls.Add(vscMajorTicLen)
        grpMisc.Controls.Add(Label57)
        grpMisc.Controls.Add(vscTrackSeparation)
        grpMisc.Controls.Add(lblTrackSeparation)
        grpMisc.Location = New System.Drawing.Point(176, 104)
        grpMisc.Name = "grpMisc"
        grpMisc.Size = New System.Drawing.Size(228, 104)
        grpMisc.TabIndex = 5
        grpMisc.TabStop = False
        grpMisc.Text = "Misc:"
        grpMisc.Visible = False
        '
        'chkTrackBorder
        '
        chkTrackBorder.Location = New System.Drawing.Point(11, 81)
        chkTrackBorder.Name = "chkTrackBorder"
        chkTrackBorder.Size = New System.Drawing.Size(86, 16)
        chkTrackBorder.TabIndex = 3
        chkTrackBorder.Text = "TrackBorder"
        '
        'vscMinorTicLen
        '
        vscMinorTicLen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscMinorTicLen.Location = New System.Drawing.Point(97, 36)
        vscMinorTicLen.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        vscMinorTicLen.Name = "vscMinorTicLen"
        vscMinorTicLen.Size = New System.Drawing.Size(44, 20)
        vscMinorTicLen.TabIndex = 1
        vscMinorTicLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.BackColor = System.Drawing.SystemColors.Control
        Label58.Cursor = System.Windows.Forms.Cursors.Default
        Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Label58.Location = New System.Drawing.Point(8, 36)
        Label58.Name = "Label58"
        Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label58.Size = New System.Drawing.Size(68, 14)
        Label58.TabIndex = 59
        Label58.Text = "MinorTicLen:"
        '
        'vscMajorTicLen
        '
        vscMajorTicLen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscMajorTicLen.Location = New System.Drawing.Point(97, 14)
        vscMajorTicLen.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        vscMajorTicLen.Name = "vscMajorTicLen"
        vscMajorTicLen.Size = New System.Drawing.Size(44, 20)
        vscMajorTicLen.TabIndex = 0
        vscMajorTicLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.BackColor = System.Drawing.SystemColors.Control
        Label57.Cursor = System.Windows.Forms.Cursors.Default
        Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Label57.Location = New System.Drawing.Point(8, 14)
        Label57.Name = "Label57"
        Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label57.Size = New System.Drawing.Size(68, 14)
        Label57.TabIndex = 57
        Label57.Text = "MajorTicLen:"
        '
        'vscTrackSeparation
        '
        vscTrackSeparation.DecimalPlaces = 2
        vscTrackSeparation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscTrackSeparation.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        vscTrackSeparation.Location = New System.Drawing.Point(97, 58)
        vscTrackSeparation.Maximum = New Decimal(New Integer() {25, 0, 0, 131072})
        vscTrackSeparation.Name = "vscTrackSeparation"
        vscTrackSeparation.Size = New System.Drawing.Size(44, 20)
        vscTrackSeparation.TabIndex = 2
        vscTrackSeparation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscTrackSeparation.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'lblTrackSeparation
        '
        lblTrackSeparation.AutoSize = True
        lblTrackSeparation.BackColor = System.Drawing.SystemColors.Control
        lblTrackSeparation.Cursor = System.Windows.Forms.Cursors.Default
        lblTrackSeparation.ForeColor = System.Drawing.SystemColors.ControlText
        lblTrackSeparation.Location = New System.Drawing.Point(8, 60)
        lblTrackSeparation.Name = "lblTrackSeparation"
        lblTrackSeparation.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTrackSeparation.Size = New System.Drawing.Size(89, 14)
        lblTrackSeparation.TabIndex = 55
        lblTrackSeparation.Text = "TrackSeparation:"
        '
        'cmdTrackAdd
        '
        cmdTrackAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdTrackAdd.Location = New System.Drawing.Point(3, 259)
        cmdTrackAdd.Name = "cmdTrackAdd"
        cmdTrackAdd.Size = New System.Drawing.Size(42, 19)
        cmdTrackAdd.TabIndex = 1
        cmdTrackAdd.Text = "Add..."
        '
        'cmbTrackAddType
        '
        cmbTrackAddType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbTrackAddType.Items.AddRange(New Object() {"TrackItem"})
        cmbTrackAddType.Location = New System.Drawing.Point(1, 257)
        cmbTrackAddType.Name = "cmbTrackAddType"
        cmbTrackAddType.Size = New System.Drawing.Size(62, 22)
        cmbTrackAddType.TabIndex = 2
        '
        'treTrack
        '
        treTrack.Location = New System.Drawing.Point(0, 12)
        treTrack.Name = "treTrack"
        TreeNode1.Name = ""
        TreeNode1.Text = "Tracks"
        treTrack.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1})
        treTrack.Size = New System.Drawing.Size(170, 239)
        treTrack.TabIndex = 0
        '
        'tabVar
        '
        tabVar.Controls.Add(tabVariablePage)
        tabVar.Controls.Add(lstVarCollection)
        tabVar.Controls.Add(cmdVarRemove)
        tabVar.Controls.Add(cmdVarAdd)
        tabVar.Location = New System.Drawing.Point(4, 21)
        tabVar.Name = "tabVar"
        tabVar.Size = New System.Drawing.Size(410, 285)
        tabVar.TabIndex = 6
        tabVar.Text = "Variable"
        tabVar.UseVisualStyleBackColor = True
        '
        'tabVariablePage
        '
        tabVariablePage.Controls.Add(pagVaraibleGeneral)
        tabVariablePage.Controls.Add(pagVariablePoint)
        tabVariablePage.Location = New System.Drawing.Point(145, 6)
        tabVariablePage.Name = "tabVariablePage"
        tabVariablePage.SelectedIndex = 0
        tabVariablePage.Size = New System.Drawing.Size(264, 271)
        tabVariablePage.TabIndex = 73
        '
        'pagVaraibleGeneral
        '
        pagVaraibleGeneral.Controls.Add(chkVarVisible)
        pagVaraibleGeneral.Controls.Add(grpVarDigital)
        pagVaraibleGeneral.Controls.Add(Label60)
        pagVaraibleGeneral.Controls.Add(vscVarTrackID)
        pagVaraibleGeneral.Controls.Add(Label61)
        pagVaraibleGeneral.Controls.Add(vscVarLineWidth)
        pagVaraibleGeneral.Controls.Add(vscVarScaleID)
        pagVaraibleGeneral.Controls.Add(Label70)
        pagVaraibleGeneral.Controls.Add(Label62)
        pagVaraibleGeneral.Controls.Add(cmdVarLineColor)
        pagVaraibleGeneral.Controls.Add(cmbVarGraphType)
        pagVaraibleGeneral.Controls.Add(Label71)
        pagVaraibleGeneral.Controls.Add(txtVarSetPointValue)
        pagVaraibleGeneral.Controls.Add(chkVarAreaFill)
        pagVaraibleGeneral.Controls.Add(Label69)
        pagVaraibleGeneral.Controls.Add(Label67)
        pagVaraibleGeneral.Controls.Add(txtVarLastX)
        pagVaraibleGeneral.Controls.Add(txtVarDeltaX)
        pagVaraibleGeneral.Controls.Add(Label68)
        pagVaraibleGeneral.Location = New System.Drawing.Point(4, 23)
        pagVaraibleGeneral.Name = "pagVaraibleGeneral"
        pagVaraibleGeneral.Padding = New System.Windows.Forms.Padding(3)
        pagVaraibleGeneral.Size = New System.Drawing.Size(256, 244)
        pagVaraibleGeneral.TabIndex = 0
        pagVaraibleGeneral.Text = "General"
        pagVaraibleGeneral.UseVisualStyleBackColor = True
        '
        'chkVarVisible
        '
        chkVarVisible.Location = New System.Drawing.Point(137, 86)
        chkVarVisible.Name = "chkVarVisible"
        chkVarVisible.Size = New System.Drawing.Size(82, 22)
        chkVarVisible.TabIndex = 7
        chkVarVisible.Text = "Visible"
        '
        'grpVarDigital
        '
        grpVarDigital.Controls.Add(txtVarDigitalFormat)
        grpVarDigital.Controls.Add(Label73)
        grpVarDigital.Controls.Add(Label76)
        grpVarDigital.Controls.Add(vscVarDigitalY)
        grpVarDigital.Controls.Add(cmdVarDigitalColor)
        grpVarDigital.Controls.Add(Label75)
        grpVarDigital.Controls.Add(Label74)
        grpVarDigital.Controls.Add(vscVarDigitalX)
        grpVarDigital.Controls.Add(cmdVarDigitalFont)
        grpVarDigital.Controls.Add(cmbVarDigitalStyle)
        grpVarDigital.Controls.Add(Label72)
        grpVarDigital.Location = New System.Drawing.Point(12, 131)
        grpVarDigital.Name = "grpVarDigital"
        grpVarDigital.Size = New System.Drawing.Size(201, 91)
        grpVarDigital.TabIndex = 10
        grpVarDigital.TabStop = False
        grpVarDigital.Text = "Digital:"
        '
        'txtVarDigitalFormat
        '
        txtVarDigitalFormat.Location = New System.Drawing.Point(48, 38)
        txtVarDigitalFormat.Name = "txtVarDigitalFormat"
        txtVarDigitalFormat.Size = New System.Drawing.Size(54, 20)
        txtVarDigitalFormat.TabIndex = 1
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.BackColor = System.Drawing.SystemColors.Control
        Label73.Cursor = System.Windows.Forms.Cursors.Default
        Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Label73.Location = New System.Drawing.Point(8, 40)
        Label73.Name = "Label73"
        Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label73.Size = New System.Drawing.Size(43, 14)
        Label73.TabIndex = 73
        Label73.Text = "Format:"
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.BackColor = System.Drawing.SystemColors.Control
        Label76.Cursor = System.Windows.Forms.Cursors.Default
        Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Label76.Location = New System.Drawing.Point(116, 40)
        Label76.Name = "Label76"
        Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label76.Size = New System.Drawing.Size(18, 14)
        Label76.TabIndex = 67
        Label76.Text = "Y:"
        '
        'vscVarDigitalY
        '
        vscVarDigitalY.DecimalPlaces = 2
        vscVarDigitalY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarDigitalY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        vscVarDigitalY.Location = New System.Drawing.Point(150, 38)
        vscVarDigitalY.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        vscVarDigitalY.Name = "vscVarDigitalY"
        vscVarDigitalY.Size = New System.Drawing.Size(44, 20)
        vscVarDigitalY.TabIndex = 4
        vscVarDigitalY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscVarDigitalY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdVarDigitalColor
        '
        cmdVarDigitalColor.BackColor = System.Drawing.SystemColors.Control
        cmdVarDigitalColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdVarDigitalColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdVarDigitalColor.Location = New System.Drawing.Point(150, 61)
        cmdVarDigitalColor.Name = "cmdVarDigitalColor"
        cmdVarDigitalColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdVarDigitalColor.Size = New System.Drawing.Size(26, 22)
        cmdVarDigitalColor.TabIndex = 5
        cmdVarDigitalColor.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.BackColor = System.Drawing.SystemColors.Control
        Label75.Cursor = System.Windows.Forms.Cursors.Default
        Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Label75.Location = New System.Drawing.Point(116, 65)
        Label75.Name = "Label75"
        Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label75.Size = New System.Drawing.Size(35, 14)
        Label75.TabIndex = 65
        Label75.Text = "Color:"
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.BackColor = System.Drawing.SystemColors.Control
        Label74.Cursor = System.Windows.Forms.Cursors.Default
        Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Label74.Location = New System.Drawing.Point(116, 17)
        Label74.Name = "Label74"
        Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label74.Size = New System.Drawing.Size(17, 14)
        Label74.TabIndex = 58
        Label74.Text = "X:"
        '
        'vscVarDigitalX
        '
        vscVarDigitalX.DecimalPlaces = 2
        vscVarDigitalX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarDigitalX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        vscVarDigitalX.Location = New System.Drawing.Point(150, 14)
        vscVarDigitalX.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        vscVarDigitalX.Name = "vscVarDigitalX"
        vscVarDigitalX.Size = New System.Drawing.Size(44, 20)
        vscVarDigitalX.TabIndex = 3
        vscVarDigitalX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscVarDigitalX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'cmdVarDigitalFont
        '
        cmdVarDigitalFont.Location = New System.Drawing.Point(11, 60)
        cmdVarDigitalFont.Name = "cmdVarDigitalFont"
        cmdVarDigitalFont.Size = New System.Drawing.Size(91, 23)
        cmdVarDigitalFont.TabIndex = 2
        cmdVarDigitalFont.Text = "Font..."
        '
        'cmbVarDigitalStyle
        '
        cmbVarDigitalStyle.BackColor = System.Drawing.SystemColors.Window
        cmbVarDigitalStyle.Cursor = System.Windows.Forms.Cursors.Default
        cmbVarDigitalStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbVarDigitalStyle.ForeColor = System.Drawing.SystemColors.WindowText
        cmbVarDigitalStyle.Items.AddRange(New Object() {"0-None", "1-Fixed"})
        cmbVarDigitalStyle.Location = New System.Drawing.Point(48, 14)
        cmbVarDigitalStyle.Name = "cmbVarDigitalStyle"
        cmbVarDigitalStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmbVarDigitalStyle.Size = New System.Drawing.Size(54, 22)
        cmbVarDigitalStyle.TabIndex = 0
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.BackColor = System.Drawing.SystemColors.Control
        Label72.Cursor = System.Windows.Forms.Cursors.Default
        Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Label72.Location = New System.Drawing.Point(8, 18)
        Label72.Name = "Label72"
        Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label72.Size = New System.Drawing.Size(34, 14)
        Label72.TabIndex = 53
        Label72.Text = "Style:"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.BackColor = System.Drawing.SystemColors.Control
        Label60.Cursor = System.Windows.Forms.Cursors.Default
        Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Label60.Location = New System.Drawing.Point(9, 17)
        Label60.Name = "Label60"
        Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label60.Size = New System.Drawing.Size(46, 14)
        Label60.TabIndex = 47
        Label60.Text = "TrackID:"
        '
        'vscVarTrackID
        '
        vscVarTrackID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarTrackID.Location = New System.Drawing.Point(74, 15)
        vscVarTrackID.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscVarTrackID.Name = "vscVarTrackID"
        vscVarTrackID.Size = New System.Drawing.Size(42, 20)
        vscVarTrackID.TabIndex = 3
        vscVarTrackID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.BackColor = System.Drawing.SystemColors.Control
        Label61.Cursor = System.Windows.Forms.Cursors.Default
        Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Label61.Location = New System.Drawing.Point(157, 17)
        Label61.Name = "Label61"
        Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label61.Size = New System.Drawing.Size(46, 14)
        Label61.TabIndex = 49
        Label61.Text = "ScaleID:"
        '
        'vscVarLineWidth
        '
        vscVarLineWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarLineWidth.Location = New System.Drawing.Point(74, 86)
        vscVarLineWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscVarLineWidth.Name = "vscVarLineWidth"
        vscVarLineWidth.Size = New System.Drawing.Size(42, 20)
        vscVarLineWidth.TabIndex = 6
        vscVarLineWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vscVarScaleID
        '
        vscVarScaleID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscVarScaleID.Location = New System.Drawing.Point(204, 15)
        vscVarScaleID.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscVarScaleID.Name = "vscVarScaleID"
        vscVarScaleID.Size = New System.Drawing.Size(42, 20)
        vscVarScaleID.TabIndex = 4
        vscVarScaleID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.BackColor = System.Drawing.SystemColors.Control
        Label70.Cursor = System.Windows.Forms.Cursors.Default
        Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Label70.Location = New System.Drawing.Point(9, 88)
        Label70.Name = "Label70"
        Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label70.Size = New System.Drawing.Size(57, 14)
        Label70.TabIndex = 72
        Label70.Text = "LineWidth:"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.BackColor = System.Drawing.SystemColors.Control
        Label62.Cursor = System.Windows.Forms.Cursors.Default
        Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Label62.Location = New System.Drawing.Point(9, 41)
        Label62.Name = "Label62"
        Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label62.Size = New System.Drawing.Size(64, 14)
        Label62.TabIndex = 51
        Label62.Text = "GraphType:"
        '
        'cmdVarLineColor
        '
        cmdVarLineColor.BackColor = System.Drawing.SystemColors.Control
        cmdVarLineColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdVarLineColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdVarLineColor.Location = New System.Drawing.Point(74, 62)
        cmdVarLineColor.Name = "cmdVarLineColor"
        cmdVarLineColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdVarLineColor.Size = New System.Drawing.Size(26, 22)
        cmdVarLineColor.TabIndex = 5
        cmdVarLineColor.UseVisualStyleBackColor = False
        '
        'cmbVarGraphType
        '
        cmbVarGraphType.BackColor = System.Drawing.SystemColors.Window
        cmbVarGraphType.Cursor = System.Windows.Forms.Cursors.Default
        cmbVarGraphType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbVarGraphType.ForeColor = System.Drawing.SystemColors.WindowText
        cmbVarGraphType.Items.AddRange(New Object() {"0-Analog", "1-Discrete", "2-Logic", "3-Bar"})
        cmbVarGraphType.Location = New System.Drawing.Point(74, 38)
        cmbVarGraphType.Name = "cmbVarGraphType"
        cmbVarGraphType.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmbVarGraphType.Size = New System.Drawing.Size(77, 22)
        cmbVarGraphType.TabIndex = 8
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.BackColor = System.Drawing.SystemColors.Control
        Label71.Cursor = System.Windows.Forms.Cursors.Default
        Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Label71.Location = New System.Drawing.Point(9, 66)
        Label71.Name = "Label71"
        Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label71.Size = New System.Drawing.Size(55, 14)
        Label71.TabIndex = 70
        Label71.Text = "LineColor:"
        '
        'txtVarSetPointValue
        '
        txtVarSetPointValue.Location = New System.Drawing.Point(85, 108)
        txtVarSetPointValue.Name = "txtVarSetPointValue"
        txtVarSetPointValue.Size = New System.Drawing.Size(41, 20)
        txtVarSetPointValue.TabIndex = 8
        txtVarSetPointValue.Text = "0"
        '
        'chkVarAreaFill
        '
        chkVarAreaFill.Location = New System.Drawing.Point(137, 108)
        chkVarAreaFill.Name = "chkVarAreaFill"
        chkVarAreaFill.Size = New System.Drawing.Size(82, 22)
        chkVarAreaFill.TabIndex = 9
        chkVarAreaFill.Text = "AreaFill"
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.BackColor = System.Drawing.SystemColors.Control
        Label69.Cursor = System.Windows.Forms.Cursors.Default
        Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Label69.Location = New System.Drawing.Point(9, 111)
        Label69.Name = "Label69"
        Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label69.Size = New System.Drawing.Size(77, 14)
        Label69.TabIndex = 67
        Label69.Text = "SetPointValue:"
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.BackColor = System.Drawing.SystemColors.Control
        Label67.Cursor = System.Windows.Forms.Cursors.Default
        Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Label67.Location = New System.Drawing.Point(157, 40)
        Label67.Name = "Label67"
        Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label67.Size = New System.Drawing.Size(41, 14)
        Label67.TabIndex = 63
        Label67.Text = "DeltaX:"
        '
        'txtVarLastX
        '
        txtVarLastX.Location = New System.Drawing.Point(204, 59)
        txtVarLastX.Name = "txtVarLastX"
        txtVarLastX.Size = New System.Drawing.Size(42, 20)
        txtVarLastX.TabIndex = 11
        txtVarLastX.Text = "0"
        '
        'txtVarDeltaX
        '
        txtVarDeltaX.Location = New System.Drawing.Point(204, 37)
        txtVarDeltaX.Name = "txtVarDeltaX"
        txtVarDeltaX.Size = New System.Drawing.Size(42, 20)
        txtVarDeltaX.TabIndex = 10
        txtVarDeltaX.Text = "0"
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.BackColor = System.Drawing.SystemColors.Control
        Label68.Cursor = System.Windows.Forms.Cursors.Default
        Label68.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
End Namespace
