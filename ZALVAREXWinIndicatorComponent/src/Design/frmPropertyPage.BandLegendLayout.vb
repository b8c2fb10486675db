Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Windows.Forms.Design
Imports System
Imports Microsoft.VisualBasic
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports System.CodeDom
Imports System.Drawing.Design
Imports System.Drawing
Imports System.Windows.Forms


Namespace Design
    Partial Public Class frmPropertyPage
        Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
            Label12.ForeColor = System.Drawing.SystemColors.ControlText
            Label12.Location = New System.Drawing.Point(181, 100)
            Label12.Name = "Label12"
            Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label12.Size = New System.Drawing.Size(35, 14)
            Label12.TabIndex = 212
            Label12.Text = "Color:"
            cmdBarPicture.BackColor = System.Drawing.SystemColors.Control
            cmdBarPicture.Cursor = System.Windows.Forms.Cursors.Default
            cmdBarPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            cmdBarPicture.ForeColor = System.Drawing.SystemColors.ControlText
            cmdBarPicture.Location = New System.Drawing.Point(9, 93)
            cmdBarPicture.Name = "cmdBarPicture"
            cmdBarPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdBarPicture.Size = New System.Drawing.Size(82, 24)
            cmdBarPicture.TabIndex = 203
            cmdBarPicture.Text = "Picture"
            cmdBarPicture.UseVisualStyleBackColor = False
            Label13.AutoSize = True
            Label13.BackColor = System.Drawing.SystemColors.Control
            Label13.Cursor = System.Windows.Forms.Cursors.Default
            Label13.ForeColor = System.Drawing.SystemColors.ControlText
            Label13.Location = New System.Drawing.Point(111, 42)
            Label13.Name = "Label13"
            Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label13.Size = New System.Drawing.Size(38, 14)
            Label13.TabIndex = 211
            Label13.Text = "Alpha:"
            vscBarFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscBarFillEndColorAlpha.Location = New System.Drawing.Point(151, 40)
            vscBarFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            vscBarFillEndColorAlpha.Name = "vscBarFillEndColorAlpha"
            vscBarFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
            vscBarFillEndColorAlpha.TabIndex = 201
            vscBarFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Label18.AutoSize = True
            Label18.BackColor = System.Drawing.SystemColors.Control
            Label18.Cursor = System.Windows.Forms.Cursors.Default
            Label18.ForeColor = System.Drawing.SystemColors.ControlText
            Label18.Location = New System.Drawing.Point(111, 15)
            Label18.Name = "Label18"
            Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label18.Size = New System.Drawing.Size(38, 14)
            Label18.TabIndex = 210
            Label18.Text = "Alpha:"
            vscBarFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscBarFillStartColorAlpha.Location = New System.Drawing.Point(151, 13)
            vscBarFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            vscBarFillStartColorAlpha.Name = "vscBarFillStartColorAlpha"
            vscBarFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
            vscBarFillStartColorAlpha.TabIndex = 199
            vscBarFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            cmbBarGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            cmbBarGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
            cmbBarGradientMode.Location = New System.Drawing.Point(74, 66)
            cmbBarGradientMode.Name = "cmbBarGradientMode"
            cmbBarGradientMode.Size = New System.Drawing.Size(81, 22)
            cmbBarGradientMode.TabIndex = 202
            Label24.AutoSize = True
            Label24.BackColor = System.Drawing.SystemColors.Control
            Label24.Cursor = System.Windows.Forms.Cursors.Default
            Label24.ForeColor = System.Drawing.SystemColors.ControlText
            Label24.Location = New System.Drawing.Point(6, 68)
            Label24.Name = "Label24"
            Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label24.Size = New System.Drawing.Size(51, 14)
            Label24.TabIndex = 209
            Label24.Text = "Gradient:"
            cmdBarFillEndColor.BackColor = System.Drawing.SystemColors.Control
            cmdBarFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdBarFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdBarFillEndColor.Location = New System.Drawing.Point(74, 39)
            cmdBarFillEndColor.Name = "cmdBarFillEndColor"
            cmdBarFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdBarFillEndColor.Size = New System.Drawing.Size(26, 22)
            cmdBarFillEndColor.TabIndex = 200
            cmdBarFillEndColor.UseVisualStyleBackColor = False
            Label25.AutoSize = True
            Label25.BackColor = System.Drawing.SystemColors.Control
            Label25.Cursor = System.Windows.Forms.Cursors.Default
            Label25.ForeColor = System.Drawing.SystemColors.ControlText
            Label25.Location = New System.Drawing.Point(6, 42)
            Label25.Name = "Label25"
            Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label25.Size = New System.Drawing.Size(65, 14)
            Label25.TabIndex = 208
            Label25.Text = "FillEndColor:"
            cmdBarFillStartColor.BackColor = System.Drawing.SystemColors.Control
            cmdBarFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdBarFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdBarFillStartColor.Location = New System.Drawing.Point(74, 12)
            cmdBarFillStartColor.Name = "cmdBarFillStartColor"
            cmdBarFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdBarFillStartColor.Size = New System.Drawing.Size(26, 22)
            cmdBarFillStartColor.TabIndex = 198
            cmdBarFillStartColor.UseVisualStyleBackColor = False
            Label26.AutoSize = True
            Label26.BackColor = System.Drawing.SystemColors.Control
            Label26.Cursor = System.Windows.Forms.Cursors.Default
            Label26.ForeColor = System.Drawing.SystemColors.ControlText
            Label26.Location = New System.Drawing.Point(6, 15)
            Label26.Name = "Label26"
            Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label26.Size = New System.Drawing.Size(70, 14)
            Label26.TabIndex = 207
            Label26.Text = "FillStartColor:"
            GroupBox1.Controls.Add(Label27)
            GroupBox1.Controls.Add(vscBarBorderColorAlpha)
            GroupBox1.Controls.Add(cmdBarBorderColor)
            GroupBox1.Controls.Add(Label35)
            GroupBox1.Controls.Add(Label39)
            GroupBox1.Controls.Add(vscBarBorderWidth)
            GroupBox1.Location = New System.Drawing.Point(9, 125)
            GroupBox1.Name = "GroupBox1"
            GroupBox1.Size = New System.Drawing.Size(174, 68)
            GroupBox1.TabIndex = 206
            GroupBox1.TabStop = False
            GroupBox1.Text = "Border:"
            Label27.AutoSize = True
            Label27.BackColor = System.Drawing.SystemColors.Control
            Label27.Cursor = System.Windows.Forms.Cursors.Default
            Label27.ForeColor = System.Drawing.SystemColors.ControlText
            Label27.Location = New System.Drawing.Point(85, 16)
            Label27.Name = "Label27"
            Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label27.Size = New System.Drawing.Size(38, 14)
            Label27.TabIndex = 161
            Label27.Text = "Alpha:"
            vscBarBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscBarBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
            vscBarBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            vscBarBorderColorAlpha.Name = "vscBarBorderColorAlpha"
            vscBarBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
            vscBarBorderColorAlpha.TabIndex = 1
            vscBarBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            cmdBarBorderColor.BackColor = System.Drawing.SystemColors.Control
            cmdBarBorderColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdBarBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdBarBorderColor.Location = New System.Drawing.Point(44, 14)
            cmdBarBorderColor.Name = "cmdBarBorderColor"
            cmdBarBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdBarBorderColor.Size = New System.Drawing.Size(26, 22)
            cmdBarBorderColor.TabIndex = 0
            cmdBarBorderColor.UseVisualStyleBackColor = False
            Label35.AutoSize = True
            Label35.BackColor = System.Drawing.SystemColors.Control
            Label35.Cursor = System.Windows.Forms.Cursors.Default
            Label35.ForeColor = System.Drawing.SystemColors.ControlText
            Label35.Location = New System.Drawing.Point(7, 16)
            Label35.Name = "Label35"
            Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label35.Size = New System.Drawing.Size(35, 14)
            Label35.TabIndex = 132
            Label35.Text = "Color:"
            Label39.AutoSize = True
            Label39.BackColor = System.Drawing.SystemColors.Control
            Label39.Cursor = System.Windows.Forms.Cursors.Default
            Label39.ForeColor = System.Drawing.SystemColors.ControlText
            Label39.Location = New System.Drawing.Point(7, 42)
            Label39.Name = "Label39"
            Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label39.Size = New System.Drawing.Size(37, 14)
            Label39.TabIndex = 130
            Label39.Text = "Width:"
            vscBarBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscBarBorderWidth.Location = New System.Drawing.Point(44, 40)
            vscBarBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
            vscBarBorderWidth.Name = "vscBarBorderWidth"
            vscBarBorderWidth.Size = New System.Drawing.Size(44, 20)
            vscBarBorderWidth.TabIndex = 2
            vscBarBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            vscBarBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
            lstBarCollection.ItemHeight = 14
            lstBarCollection.Location = New System.Drawing.Point(3, 6)
            lstBarCollection.Name = "lstBarCollection"
            lstBarCollection.Size = New System.Drawing.Size(140, 242)
            lstBarCollection.TabIndex = 0
            cmdBarRemove.Location = New System.Drawing.Point(73, 254)
            cmdBarRemove.Name = "cmdBarRemove"
            cmdBarRemove.Size = New System.Drawing.Size(70, 22)
            cmdBarRemove.TabIndex = 2
            cmdBarRemove.Text = "Remove"
            cmdBarAdd.Location = New System.Drawing.Point(3, 254)
            cmdBarAdd.Name = "cmdBarAdd"
            cmdBarAdd.Size = New System.Drawing.Size(70, 22)
            cmdBarAdd.TabIndex = 1
            cmdBarAdd.Text = "Add"
            tabBand.Controls.Add(txtBandStopValue)
            tabBand.Controls.Add(txtBandStartValue)
            tabBand.Controls.Add(Label112)
            tabBand.Controls.Add(Label113)
            tabBand.Controls.Add(cmdBandPicture)
            tabBand.Controls.Add(cmdBandColor)
            tabBand.Controls.Add(Label114)
            tabBand.Controls.Add(chkBandFore)
            tabBand.Controls.Add(lstBandCollection)
            tabBand.Controls.Add(cmdBandRemove)
            tabBand.Controls.Add(cmdBandAdd)
            tabBand.Location = New System.Drawing.Point(4, 21)
            tabBand.Name = "tabBand"
            tabBand.Size = New System.Drawing.Size(410, 285)
            tabBand.TabIndex = 7
            tabBand.Text = "Band"
            txtBandStopValue.Location = New System.Drawing.Point(308, 40)
            txtBandStopValue.Name = "txtBandStopValue"
            txtBandStopValue.Size = New System.Drawing.Size(44, 20)
            txtBandStopValue.TabIndex = 6
            txtBandStopValue.Text = "1"
            txtBandStartValue.Location = New System.Drawing.Point(308, 8)
            txtBandStartValue.Name = "txtBandStartValue"
            txtBandStartValue.Size = New System.Drawing.Size(44, 20)
            txtBandStartValue.TabIndex = 5
            txtBandStartValue.Text = "-1"
            Label112.AutoSize = True
            Label112.BackColor = System.Drawing.SystemColors.Control
            Label112.Cursor = System.Windows.Forms.Cursors.Default
            Label112.ForeColor = System.Drawing.SystemColors.ControlText
            Label112.Location = New System.Drawing.Point(246, 42)
            Label112.Name = "Label112"
            Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label112.Size = New System.Drawing.Size(60, 14)
            Label112.TabIndex = 115
            Label112.Text = "StopValue:"
            Label113.AutoSize = True
            Label113.BackColor = System.Drawing.SystemColors.Control
            Label113.Cursor = System.Windows.Forms.Cursors.Default
            Label113.ForeColor = System.Drawing.SystemColors.ControlText
            Label113.Location = New System.Drawing.Point(246, 10)
            Label113.Name = "Label113"
            Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label113.Size = New System.Drawing.Size(61, 14)
            Label113.TabIndex = 114
            Label113.Text = "StartValue:"
            cmdBandPicture.BackColor = System.Drawing.SystemColors.Control
            cmdBandPicture.Cursor = System.Windows.Forms.Cursors.Default
            cmdBandPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            cmdBandPicture.ForeColor = System.Drawing.SystemColors.ControlText
            cmdBandPicture.Location = New System.Drawing.Point(154, 38)
            cmdBandPicture.Name = "cmdBandPicture"
            cmdBandPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdBandPicture.Size = New System.Drawing.Size(77, 23)
            cmdBandPicture.TabIndex = 4
            cmdBandPicture.Text = "Picture"
            cmdBandPicture.UseVisualStyleBackColor = False
            cmdBandColor.BackColor = System.Drawing.SystemColors.Control
            cmdBandColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdBandColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdBandColor.Location = New System.Drawing.Point(205, 7)
            cmdBandColor.Name = "cmdBandColor"
            cmdBandColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdBandColor.Size = New System.Drawing.Size(26, 22)
            cmdBandColor.TabIndex = 3
            cmdBandColor.UseVisualStyleBackColor = False
            Label114.AutoSize = True
            Label114.BackColor = System.Drawing.SystemColors.Control
            Label114.Cursor = System.Windows.Forms.Cursors.Default
            Label114.ForeColor = System.Drawing.SystemColors.ControlText
            Label114.Location = New System.Drawing.Point(154, 12)
            Label114.Name = "Label114"
            Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label114.Size = New System.Drawing.Size(35, 14)
            Label114.TabIndex = 113
            Label114.Text = "Color:"
            chkBandFore.Location = New System.Drawing.Point(154, 70)
            chkBandFore.Name = "chkBandFore"
            chkBandFore.Size = New System.Drawing.Size(76, 16)
            chkBandFore.TabIndex = 7
            chkBandFore.Text = "BandFore"
            lstBandCollection.ItemHeight = 14
            lstBandCollection.Location = New System.Drawing.Point(6, 8)
            lstBandCollection.Name = "lstBandCollection"
            lstBandCollection.Size = New System.Drawing.Size(140, 242)
            lstBandCollection.TabIndex = 0
            cmdBandRemove.Location = New System.Drawing.Point(76, 256)
            cmdBandRemove.Name = "cmdBandRemove"
            cmdBandRemove.Size = New System.Drawing.Size(70, 22)
            cmdBandRemove.TabIndex = 2
            cmdBandRemove.Text = "Remove"
            cmdBandAdd.Location = New System.Drawing.Point(6, 256)
            cmdBandAdd.Name = "cmdBandAdd"
            cmdBandAdd.Size = New System.Drawing.Size(70, 22)
            cmdBandAdd.TabIndex = 1
            cmdBandAdd.Text = "Add"
            tabLegend.Controls.Add(lstLegendCollection)
            tabLegend.Controls.Add(tabLegendPage)
            tabLegend.Controls.Add(cmdLegendAdd)
            tabLegend.Controls.Add(cmdLegendRemove)
            tabLegend.Location = New System.Drawing.Point(4, 21)
            tabLegend.Name = "tabLegend"
            tabLegend.Size = New System.Drawing.Size(410, 285)
            tabLegend.TabIndex = 8
            tabLegend.Text = "Legend"
            lstLegendCollection.ItemHeight = 14
            lstLegendCollection.Location = New System.Drawing.Point(2, 6)
            lstLegendCollection.Name = "lstLegendCollection"
            lstLegendCollection.Size = New System.Drawing.Size(140, 242)
            lstLegendCollection.TabIndex = 99
            tabLegendPage.Controls.Add(pagLegendGeneral)
            tabLegendPage.Controls.Add(pagLegendAppearance)
            tabLegendPage.Location = New System.Drawing.Point(144, 6)
            tabLegendPage.Name = "tabLegendPage"
            tabLegendPage.SelectedIndex = 0
            tabLegendPage.Size = New System.Drawing.Size(264, 270)
            tabLegendPage.TabIndex = 102
            pagLegendGeneral.Controls.Add(grpLegendText)
            pagLegendGeneral.Controls.Add(vscLegendHeight)
            pagLegendGeneral.Controls.Add(Label120)
            pagLegendGeneral.Controls.Add(vscLegendX)
            pagLegendGeneral.Controls.Add(vscLegendWidth)
            pagLegendGeneral.Controls.Add(vscLegendY)
            pagLegendGeneral.Controls.Add(Label119)
            pagLegendGeneral.Controls.Add(Label118)
            pagLegendGeneral.Controls.Add(Label121)
            pagLegendGeneral.Location = New System.Drawing.Point(4, 23)
            pagLegendGeneral.Name = "pagLegendGeneral"
            pagLegendGeneral.Padding = New System.Windows.Forms.Padding(3)
            pagLegendGeneral.Size = New System.Drawing.Size(256, 243)
            pagLegendGeneral.TabIndex = 0
            pagLegendGeneral.Text = "General"
            pagLegendGeneral.UseVisualStyleBackColor = True
            grpLegendText.Controls.Add(cmdLegendTextColor)
            grpLegendText.Controls.Add(Label117)
            grpLegendText.Controls.Add(vscLegendTextYOffset)
            grpLegendText.Controls.Add(Label125)
            grpLegendText.Controls.Add(vscLegendTextXOffset)
            grpLegendText.Controls.Add(Label126)
            grpLegendText.Controls.Add(cmdLegendTextFont)
            grpLegendText.Controls.Add(cmbLegendTextAlign)
            grpLegendText.Controls.Add(Label124)
            grpLegendText.Controls.Add(Label123)
            grpLegendText.Controls.Add(txtLegendText)
            grpLegendText.Location = New System.Drawing.Point(103, 12)
            grpLegendText.Name = "grpLegendText"
            grpLegendText.Size = New System.Drawing.Size(126, 180)
            grpLegendText.TabIndex = 4
            grpLegendText.TabStop = False
            grpLegendText.Text = "Text:"
            cmdLegendTextColor.BackColor = System.Drawing.SystemColors.Control
            cmdLegendTextColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdLegendTextColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdLegendTextColor.Location = New System.Drawing.Point(77, 150)
            cmdLegendTextColor.Name = "cmdLegendTextColor"
            cmdLegendTextColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdLegendTextColor.Size = New System.Drawing.Size(26, 22)
            cmdLegendTextColor.TabIndex = 5
            cmdLegendTextColor.UseVisualStyleBackColor = False
            Label117.AutoSize = True
            Label117.BackColor = System.Drawing.SystemColors.Control
            Label117.Cursor = System.Windows.Forms.Cursors.Default
            Label117.ForeColor = System.Drawing.SystemColors.ControlText
            Label117.Location = New System.Drawing.Point(10, 154)
            Label117.Name = "Label117"
            Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label117.Size = New System.Drawing.Size(35, 14)
            Label117.TabIndex = 199
            Label117.Text = "Color:"
            vscLegendTextYOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendTextYOffset.Location = New System.Drawing.Point(77, 124)
            vscLegendTextYOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
            vscLegendTextYOffset.Name = "vscLegendTextYOffset"
            vscLegendTextYOffset.Size = New System.Drawing.Size(42, 20)
            vscLegendTextYOffset.TabIndex = 4
            vscLegendTextYOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Label125.AutoSize = True
            Label125.BackColor = System.Drawing.SystemColors.Control
            Label125.Cursor = System.Windows.Forms.Cursors.Default
            Label125.ForeColor = System.Drawing.SystemColors.ControlText
            Label125.Location = New System.Drawing.Point(10, 126)
            Label125.Name = "Label125"
            Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label125.Size = New System.Drawing.Size(49, 14)
            Label125.TabIndex = 82
            Label125.Text = "YOffset:"
            vscLegendTextXOffset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendTextXOffset.Location = New System.Drawing.Point(77, 98)
            vscLegendTextXOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
            vscLegendTextXOffset.Name = "vscLegendTextXOffset"
            vscLegendTextXOffset.Size = New System.Drawing.Size(42, 20)
            vscLegendTextXOffset.TabIndex = 3
            vscLegendTextXOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Label126.AutoSize = True
            Label126.BackColor = System.Drawing.SystemColors.Control
            Label126.Cursor = System.Windows.Forms.Cursors.Default
            Label126.ForeColor = System.Drawing.SystemColors.ControlText
            Label126.Location = New System.Drawing.Point(10, 100)
            Label126.Name = "Label126"
            Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label126.Size = New System.Drawing.Size(48, 14)
            Label126.TabIndex = 81
            Label126.Text = "XOffset:"
            cmdLegendTextFont.Location = New System.Drawing.Point(9, 69)
            cmdLegendTextFont.Name = "cmdLegendTextFont"
            cmdLegendTextFont.Size = New System.Drawing.Size(109, 23)
            cmdLegendTextFont.TabIndex = 2
            cmdLegendTextFont.Text = "Font..."
            cmbLegendTextAlign.BackColor = System.Drawing.SystemColors.Window
            cmbLegendTextAlign.Cursor = System.Windows.Forms.Cursors.Default
            cmbLegendTextAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            cmbLegendTextAlign.ForeColor = System.Drawing.SystemColors.WindowText
            cmbLegendTextAlign.Items.AddRange(New Object() {"0-Right", "1-Left"})
            cmbLegendTextAlign.Location = New System.Drawing.Point(42, 40)
            cmbLegendTextAlign.Name = "cmbLegendTextAlign"
            cmbLegendTextAlign.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmbLegendTextAlign.Size = New System.Drawing.Size(76, 22)
            cmbLegendTextAlign.TabIndex = 1
            Label124.AutoSize = True
            Label124.BackColor = System.Drawing.SystemColors.Control
            Label124.Cursor = System.Windows.Forms.Cursors.Default
            Label124.ForeColor = System.Drawing.SystemColors.ControlText
            Label124.Location = New System.Drawing.Point(8, 42)
            Label124.Name = "Label124"
            Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label124.Size = New System.Drawing.Size(34, 14)
            Label124.TabIndex = 77
            Label124.Text = "Align:"
            Label123.AutoSize = True
            Label123.Location = New System.Drawing.Point(8, 16)
            Label123.Name = "Label123"
            Label123.Size = New System.Drawing.Size(31, 14)
            Label123.TabIndex = 11
            Label123.Text = "Text:"
            txtLegendText.Location = New System.Drawing.Point(42, 14)
            txtLegendText.Name = "txtLegendText"
            txtLegendText.Size = New System.Drawing.Size(76, 20)
            txtLegendText.TabIndex = 0
            vscLegendHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendHeight.Location = New System.Drawing.Point(50, 89)
            vscLegendHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
            vscLegendHeight.Name = "vscLegendHeight"
            vscLegendHeight.Size = New System.Drawing.Size(44, 20)
            vscLegendHeight.TabIndex = 3
            vscLegendHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            vscLegendHeight.Value = New Decimal(New Integer() {1, 0, 0, 0})
            Label120.AutoSize = True
            Label120.BackColor = System.Drawing.SystemColors.Control
            Label120.Cursor = System.Windows.Forms.Cursors.Default
            Label120.ForeColor = System.Drawing.SystemColors.ControlText
            Label120.Location = New System.Drawing.Point(10, 91)
            Label120.Name = "Label120"
            Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label120.Size = New System.Drawing.Size(40, 14)
            Label120.TabIndex = 93
            Label120.Text = "Height:"
            vscLegendX.DecimalPlaces = 2
            vscLegendX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendX.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
            vscLegendX.Location = New System.Drawing.Point(50, 17)
            vscLegendX.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
            vscLegendX.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
            vscLegendX.Name = "vscLegendX"
            vscLegendX.Size = New System.Drawing.Size(44, 20)
            vscLegendX.TabIndex = 0
            vscLegendX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            vscLegendX.Value = New Decimal(New Integer() {1, 0, 0, 131072})
            vscLegendWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendWidth.Location = New System.Drawing.Point(50, 65)
            vscLegendWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
            vscLegendWidth.Name = "vscLegendWidth"
            vscLegendWidth.Size = New System.Drawing.Size(44, 20)
            vscLegendWidth.TabIndex = 2
            vscLegendWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            vscLegendWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
            vscLegendY.DecimalPlaces = 2
            vscLegendY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendY.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
            vscLegendY.Location = New System.Drawing.Point(50, 41)
            vscLegendY.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
            vscLegendY.Minimum = New Decimal(New Integer() {5, 0, 0, -2147418112})
            vscLegendY.Name = "vscLegendY"
            vscLegendY.Size = New System.Drawing.Size(44, 20)
            vscLegendY.TabIndex = 1
            vscLegendY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            vscLegendY.Value = New Decimal(New Integer() {1, 0, 0, 131072})
            Label119.AutoSize = True
            Label119.BackColor = System.Drawing.SystemColors.Control
            Label119.Cursor = System.Windows.Forms.Cursors.Default
            Label119.ForeColor = System.Drawing.SystemColors.ControlText
            Label119.Location = New System.Drawing.Point(10, 67)
            Label119.Name = "Label119"
            Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label119.Size = New System.Drawing.Size(37, 14)
            Label119.TabIndex = 92
            Label119.Text = "Width:"
            Label118.AutoSize = True
            Label118.Location = New System.Drawing.Point(10, 19)
            Label118.Name = "Label118"
            Label118.Size = New System.Drawing.Size(17, 14)
            Label118.TabIndex = 90
            Label118.Text = "X:"
            Label121.AutoSize = True
            Label121.Location = New System.Drawing.Point(10, 43)
            Label121.Name = "Label121"
            Label121.Size = New System.Drawing.Size(18, 14)
            Label121.TabIndex = 91
            Label121.Text = "Y:"
            pagLegendAppearance.Controls.Add(chkLegendPictureTransparent)
            pagLegendAppearance.Controls.Add(cmdLegendPictureTransColor)
            pagLegendAppearance.Controls.Add(Label141)
            pagLegendAppearance.Controls.Add(cmdLegendPicture)
            pagLegendAppearance.Controls.Add(Label142)
            pagLegendAppearance.Controls.Add(vscLegendFillEndColorAlpha)
            pagLegendAppearance.Controls.Add(Label143)
            pagLegendAppearance.Controls.Add(vscLegendFillStartColorAlpha)
            pagLegendAppearance.Controls.Add(Label144)
            pagLegendAppearance.Controls.Add(vscLegendShadowWidth)
            pagLegendAppearance.Controls.Add(cmbLegendGradientMode)
            pagLegendAppearance.Controls.Add(Label145)
            pagLegendAppearance.Controls.Add(cmdLegendFillEndColor)
            pagLegendAppearance.Controls.Add(Label146)
            pagLegendAppearance.Controls.Add(cmdLegendFillStartColor)
            pagLegendAppearance.Controls.Add(Label147)
            pagLegendAppearance.Controls.Add(GroupBox4)
            pagLegendAppearance.Location = New System.Drawing.Point(4, 23)
            pagLegendAppearance.Name = "pagLegendAppearance"
            pagLegendAppearance.Padding = New System.Windows.Forms.Padding(3)
            pagLegendAppearance.Size = New System.Drawing.Size(256, 243)
            pagLegendAppearance.TabIndex = 1
            pagLegendAppearance.Text = "Appearance"
            pagLegendAppearance.UseVisualStyleBackColor = True
            chkLegendPictureTransparent.AutoSize = True
            chkLegendPictureTransparent.Location = New System.Drawing.Point(102, 103)
            chkLegendPictureTransparent.Name = "chkLegendPictureTransparent"
            chkLegendPictureTransparent.Size = New System.Drawing.Size(85, 18)
            chkLegendPictureTransparent.TabIndex = 6
            chkLegendPictureTransparent.Text = "Transparent"
            chkLegendPictureTransparent.UseVisualStyleBackColor = True
            cmdLegendPictureTransColor.BackColor = System.Drawing.SystemColors.Control
            cmdLegendPictureTransColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdLegendPictureTransColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdLegendPictureTransColor.Location = New System.Drawing.Point(220, 101)
            cmdLegendPictureTransColor.Name = "cmdLegendPictureTransColor"
            cmdLegendPictureTransColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdLegendPictureTransColor.Size = New System.Drawing.Size(26, 22)
            cmdLegendPictureTransColor.TabIndex = 7
            cmdLegendPictureTransColor.UseVisualStyleBackColor = False
            Label141.AutoSize = True
            Label141.BackColor = System.Drawing.SystemColors.Control
            Label141.Cursor = System.Windows.Forms.Cursors.Default
            Label141.ForeColor = System.Drawing.SystemColors.ControlText
            Label141.Location = New System.Drawing.Point(186, 105)
            Label141.Name = "Label141"
            Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label141.Size = New System.Drawing.Size(35, 14)
            Label141.TabIndex = 197
            Label141.Text = "Color:"
            cmdLegendPicture.BackColor = System.Drawing.SystemColors.Control
            cmdLegendPicture.Cursor = System.Windows.Forms.Cursors.Default
            cmdLegendPicture.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            cmdLegendPicture.ForeColor = System.Drawing.SystemColors.ControlText
            cmdLegendPicture.Location = New System.Drawing.Point(14, 98)
            cmdLegendPicture.Name = "cmdLegendPicture"
            cmdLegendPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdLegendPicture.Size = New System.Drawing.Size(82, 24)
            cmdLegendPicture.TabIndex = 5
            cmdLegendPicture.Text = "Picture"
            cmdLegendPicture.UseVisualStyleBackColor = False
            Label142.AutoSize = True
            Label142.BackColor = System.Drawing.SystemColors.Control
            Label142.Cursor = System.Windows.Forms.Cursors.Default
            Label142.ForeColor = System.Drawing.SystemColors.ControlText
            Label142.Location = New System.Drawing.Point(116, 47)
            Label142.Name = "Label142"
            Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label142.Size = New System.Drawing.Size(38, 14)
            Label142.TabIndex = 196
            Label142.Text = "Alpha:"
            vscLegendFillEndColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendFillEndColorAlpha.Location = New System.Drawing.Point(156, 45)
            vscLegendFillEndColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            vscLegendFillEndColorAlpha.Name = "vscLegendFillEndColorAlpha"
            vscLegendFillEndColorAlpha.Size = New System.Drawing.Size(44, 20)
            vscLegendFillEndColorAlpha.TabIndex = 3
            vscLegendFillEndColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Label143.AutoSize = True
            Label143.BackColor = System.Drawing.SystemColors.Control
            Label143.Cursor = System.Windows.Forms.Cursors.Default
            Label143.ForeColor = System.Drawing.SystemColors.ControlText
            Label143.Location = New System.Drawing.Point(116, 20)
            Label143.Name = "Label143"
            Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label143.Size = New System.Drawing.Size(38, 14)
            Label143.TabIndex = 195
            Label143.Text = "Alpha:"
            vscLegendFillStartColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendFillStartColorAlpha.Location = New System.Drawing.Point(156, 18)
            vscLegendFillStartColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            vscLegendFillStartColorAlpha.Name = "vscLegendFillStartColorAlpha"
            vscLegendFillStartColorAlpha.Size = New System.Drawing.Size(44, 20)
            vscLegendFillStartColorAlpha.TabIndex = 1
            vscLegendFillStartColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Label144.AutoSize = True
            Label144.BackColor = System.Drawing.SystemColors.Control
            Label144.Cursor = System.Windows.Forms.Cursors.Default
            Label144.ForeColor = System.Drawing.SystemColors.ControlText
            Label144.Location = New System.Drawing.Point(14, 208)
            Label144.Name = "Label144"
            Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label144.Size = New System.Drawing.Size(78, 14)
            Label144.TabIndex = 194
            Label144.Text = "ShadowWidth:"
            vscLegendShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendShadowWidth.Location = New System.Drawing.Point(93, 206)
            vscLegendShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
            vscLegendShadowWidth.Name = "vscLegendShadowWidth"
            vscLegendShadowWidth.Size = New System.Drawing.Size(44, 20)
            vscLegendShadowWidth.TabIndex = 9
            vscLegendShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            cmbLegendGradientMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            cmbLegendGradientMode.Items.AddRange(New Object() {"0-None", "1-LeftRight", "2-TopBottom", "3-Center", "4-DiagonalLeft", "5-DiagonalRight", "6-HorizontalCenter", "7-VerticalCenter"})
            cmbLegendGradientMode.Location = New System.Drawing.Point(79, 71)
            cmbLegendGradientMode.Name = "cmbLegendGradientMode"
            cmbLegendGradientMode.Size = New System.Drawing.Size(81, 22)
            cmbLegendGradientMode.TabIndex = 4
            Label145.AutoSize = True
            Label145.BackColor = System.Drawing.SystemColors.Control
            Label145.Cursor = System.Windows.Forms.Cursors.Default
            Label145.ForeColor = System.Drawing.SystemColors.ControlText
            Label145.Location = New System.Drawing.Point(11, 73)
            Label145.Name = "Label145"
            Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label145.Size = New System.Drawing.Size(51, 14)
            Label145.TabIndex = 193
            Label145.Text = "Gradient:"
            cmdLegendFillEndColor.BackColor = System.Drawing.SystemColors.Control
            cmdLegendFillEndColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdLegendFillEndColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdLegendFillEndColor.Location = New System.Drawing.Point(79, 44)
            cmdLegendFillEndColor.Name = "cmdLegendFillEndColor"
            cmdLegendFillEndColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdLegendFillEndColor.Size = New System.Drawing.Size(26, 22)
            cmdLegendFillEndColor.TabIndex = 2
            cmdLegendFillEndColor.UseVisualStyleBackColor = False
            Label146.AutoSize = True
            Label146.BackColor = System.Drawing.SystemColors.Control
            Label146.Cursor = System.Windows.Forms.Cursors.Default
            Label146.ForeColor = System.Drawing.SystemColors.ControlText
            Label146.Location = New System.Drawing.Point(11, 47)
            Label146.Name = "Label146"
            Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label146.Size = New System.Drawing.Size(65, 14)
            Label146.TabIndex = 192
            Label146.Text = "FillEndColor:"
            cmdLegendFillStartColor.BackColor = System.Drawing.SystemColors.Control
            cmdLegendFillStartColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdLegendFillStartColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdLegendFillStartColor.Location = New System.Drawing.Point(79, 17)
            cmdLegendFillStartColor.Name = "cmdLegendFillStartColor"
            cmdLegendFillStartColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdLegendFillStartColor.Size = New System.Drawing.Size(26, 22)
            cmdLegendFillStartColor.TabIndex = 0
            cmdLegendFillStartColor.UseVisualStyleBackColor = False
            Label147.AutoSize = True
            Label147.BackColor = System.Drawing.SystemColors.Control
            Label147.Cursor = System.Windows.Forms.Cursors.Default
            Label147.ForeColor = System.Drawing.SystemColors.ControlText
            Label147.Location = New System.Drawing.Point(11, 20)
            Label147.Name = "Label147"
            Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label147.Size = New System.Drawing.Size(70, 14)
            Label147.TabIndex = 191
            Label147.Text = "FillStartColor:"
            GroupBox4.Controls.Add(Label148)
            GroupBox4.Controls.Add(vscLegendBorderColorAlpha)
            GroupBox4.Controls.Add(cmdLegendBorderColor)
            GroupBox4.Controls.Add(Label149)
            GroupBox4.Controls.Add(Label150)
            GroupBox4.Controls.Add(vscLegendBorderWidth)
            GroupBox4.Location = New System.Drawing.Point(14, 130)
            GroupBox4.Name = "GroupBox4"
            GroupBox4.Size = New System.Drawing.Size(174, 68)
            GroupBox4.TabIndex = 8
            GroupBox4.TabStop = False
            GroupBox4.Text = "Border:"
            Label148.AutoSize = True
            Label148.BackColor = System.Drawing.SystemColors.Control
            Label148.Cursor = System.Windows.Forms.Cursors.Default
            Label148.ForeColor = System.Drawing.SystemColors.ControlText
            Label148.Location = New System.Drawing.Point(85, 16)
            Label148.Name = "Label148"
            Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label148.Size = New System.Drawing.Size(38, 14)
            Label148.TabIndex = 161
            Label148.Text = "Alpha:"
            vscLegendBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendBorderColorAlpha.Location = New System.Drawing.Point(123, 14)
            vscLegendBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
            vscLegendBorderColorAlpha.Name = "vscLegendBorderColorAlpha"
            vscLegendBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
            vscLegendBorderColorAlpha.TabIndex = 1
            vscLegendBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            cmdLegendBorderColor.BackColor = System.Drawing.SystemColors.Control
            cmdLegendBorderColor.Cursor = System.Windows.Forms.Cursors.Default
            cmdLegendBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
            cmdLegendBorderColor.Location = New System.Drawing.Point(44, 14)
            cmdLegendBorderColor.Name = "cmdLegendBorderColor"
            cmdLegendBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
            cmdLegendBorderColor.Size = New System.Drawing.Size(26, 22)
            cmdLegendBorderColor.TabIndex = 0
            cmdLegendBorderColor.UseVisualStyleBackColor = False
            Label149.AutoSize = True
            Label149.BackColor = System.Drawing.SystemColors.Control
            Label149.Cursor = System.Windows.Forms.Cursors.Default
            Label149.ForeColor = System.Drawing.SystemColors.ControlText
            Label149.Location = New System.Drawing.Point(7, 16)
            Label149.Name = "Label149"
            Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label149.Size = New System.Drawing.Size(35, 14)
            Label149.TabIndex = 132
            Label149.Text = "Color:"
            Label150.AutoSize = True
            Label150.BackColor = System.Drawing.SystemColors.Control
            Label150.Cursor = System.Windows.Forms.Cursors.Default
            Label150.ForeColor = System.Drawing.SystemColors.ControlText
            Label150.Location = New System.Drawing.Point(7, 42)
            Label150.Name = "Label150"
            Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label150.Size = New System.Drawing.Size(37, 14)
            Label150.TabIndex = 130
            Label150.Text = "Width:"
            vscLegendBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            vscLegendBorderWidth.Location = New System.Drawing.Point(44, 40)
            vscLegendBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
            vscLegendBorderWidth.Name = "vscLegendBorderWidth"
            vscLegendBorderWidth.Size = New System.Drawing.Size(44, 20)
            vscLegendBorderWidth.TabIndex = 2
            vscLegendBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            vscLegendBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
            cmdLegendAdd.Location = New System.Drawing.Point(2, 254)
            cmdLegendAdd.Name = "cmdLegendAdd"
            cmdLegendAdd.Size = New System.Drawing.Size(70, 22)
            cmdLegendAdd.TabIndex = 100
            cmdLegendAdd.Text = "Add"
            cmdLegendRemove.Location = New System.Drawing.Point(72, 254)
            cmdLegendRemove.Name = "cmdLegendRemove"
            cmdLegendRemove.Size = New System.Drawing.Size(70, 22)
            cmdLegendRemove.TabIndex = 101
        End Sub

#End Region
    End Class
End Namespace
