Option Strict Off
Option Explicit On
Partial Public Class frmPropertyPage
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Label110.Cursor = System.Windows.Forms.Cursors.Default
        Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Label110.Location = New System.Drawing.Point(6, 18)
        Label110.Name = "Label110"
        Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label110.Size = New System.Drawing.Size(70, 14)
        Label110.TabIndex = 149
        Label110.Text = "FillStartColor:"
        Label105.AutoSize = True
        Label105.BackColor = System.Drawing.SystemColors.Control
        Label105.Cursor = System.Windows.Forms.Cursors.Default
        Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Label105.Location = New System.Drawing.Point(124, 35)
        Label105.Name = "Label105"
        Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label105.Size = New System.Drawing.Size(78, 14)
        Label105.TabIndex = 143
        Label105.Text = "ShadowWidth:"
        vscCaptionShadowWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscCaptionShadowWidth.Location = New System.Drawing.Point(203, 33)
        vscCaptionShadowWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscCaptionShadowWidth.Name = "vscCaptionShadowWidth"
        vscCaptionShadowWidth.Size = New System.Drawing.Size(44, 20)
        vscCaptionShadowWidth.TabIndex = 3
        vscCaptionShadowWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        GroupBox10.Controls.Add(Label114)
        GroupBox10.Controls.Add(vscCaptionBorderColorAlpha)
        GroupBox10.Controls.Add(cmdCaptionBorderColor)
        GroupBox10.Controls.Add(Label106)
        GroupBox10.Controls.Add(Label107)
        GroupBox10.Controls.Add(vscCaptionBorderWidth)
        GroupBox10.Location = New System.Drawing.Point(12, 172)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Size = New System.Drawing.Size(174, 66)
        GroupBox10.TabIndex = 5
        GroupBox10.TabStop = False
        GroupBox10.Text = "Border:"
        Label114.AutoSize = True
        Label114.BackColor = System.Drawing.SystemColors.Control
        Label114.Cursor = System.Windows.Forms.Cursors.Default
        Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Label114.Location = New System.Drawing.Point(82, 15)
        Label114.Name = "Label114"
        Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label114.Size = New System.Drawing.Size(38, 14)
        Label114.TabIndex = 159
        Label114.Text = "Alpha:"
        vscCaptionBorderColorAlpha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscCaptionBorderColorAlpha.Location = New System.Drawing.Point(123, 13)
        vscCaptionBorderColorAlpha.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        vscCaptionBorderColorAlpha.Name = "vscCaptionBorderColorAlpha"
        vscCaptionBorderColorAlpha.Size = New System.Drawing.Size(44, 20)
        vscCaptionBorderColorAlpha.TabIndex = 1
        vscCaptionBorderColorAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        cmdCaptionBorderColor.BackColor = System.Drawing.SystemColors.Control
        cmdCaptionBorderColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdCaptionBorderColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdCaptionBorderColor.Location = New System.Drawing.Point(44, 13)
        cmdCaptionBorderColor.Name = "cmdCaptionBorderColor"
        cmdCaptionBorderColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdCaptionBorderColor.Size = New System.Drawing.Size(26, 22)
        cmdCaptionBorderColor.TabIndex = 0
        cmdCaptionBorderColor.UseVisualStyleBackColor = False
        Label106.AutoSize = True
        Label106.BackColor = System.Drawing.SystemColors.Control
        Label106.Cursor = System.Windows.Forms.Cursors.Default
        Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Label106.Location = New System.Drawing.Point(6, 17)
        Label106.Name = "Label106"
        Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label106.Size = New System.Drawing.Size(35, 14)
        Label106.TabIndex = 132
        Label106.Text = "Color:"
        Label107.AutoSize = True
        Label107.BackColor = System.Drawing.SystemColors.Control
        Label107.Cursor = System.Windows.Forms.Cursors.Default
        Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Label107.Location = New System.Drawing.Point(7, 39)
        Label107.Name = "Label107"
        Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label107.Size = New System.Drawing.Size(37, 14)
        Label107.TabIndex = 130
        Label107.Text = "Width:"
        vscCaptionBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        vscCaptionBorderWidth.Location = New System.Drawing.Point(44, 37)
        vscCaptionBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        vscCaptionBorderWidth.Name = "vscCaptionBorderWidth"
        vscCaptionBorderWidth.Size = New System.Drawing.Size(44, 20)
        vscCaptionBorderWidth.TabIndex = 2
        vscCaptionBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        vscCaptionBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        cmbCaptionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbCaptionStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised-1", "2-Raised-2", "3-Raised-3", "4-Lowed-1", "5-Lowed-2", "6-Lowed-3"})
        cmbCaptionStyle.Location = New System.Drawing.Point(48, 32)
        cmbCaptionStyle.Name = "cmbCaptionStyle"
        cmbCaptionStyle.Size = New System.Drawing.Size(70, 22)
        cmbCaptionStyle.TabIndex = 2
        Label122.AutoSize = True
        Label122.BackColor = System.Drawing.SystemColors.Control
        Label122.Cursor = System.Windows.Forms.Cursors.Default
        Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Label122.Location = New System.Drawing.Point(10, 36)
        Label122.Name = "Label122"
        Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label122.Size = New System.Drawing.Size(34, 14)
        Label122.TabIndex = 43
        Label122.Text = "Style:"
        cmdCaptionColor.BackColor = System.Drawing.SystemColors.Control
        cmdCaptionColor.Cursor = System.Windows.Forms.Cursors.Default
        cmdCaptionColor.ForeColor = System.Drawing.SystemColors.ControlText
        cmdCaptionColor.Location = New System.Drawing.Point(48, 8)
        cmdCaptionColor.Name = "cmdCaptionColor"
        cmdCaptionColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdCaptionColor.Size = New System.Drawing.Size(26, 22)
        cmdCaptionColor.TabIndex = 0
        cmdCaptionColor.UseVisualStyleBackColor = False
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(9, 11)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(35, 14)
        Label33.TabIndex = 42
        Label33.Text = "Color:"
        lstCaptionCollection.ItemHeight = 14
        lstCaptionCollection.Location = New System.Drawing.Point(2, 6)
        lstCaptionCollection.Name = "lstCaptionCollection"
        lstCaptionCollection.Size = New System.Drawing.Size(140, 242)
        lstCaptionCollection.TabIndex = 4
        cmdCaptionRemove.Location = New System.Drawing.Point(72, 254)
        cmdCaptionRemove.Name = "cmdCaptionRemove"
        cmdCaptionRemove.Size = New System.Drawing.Size(70, 22)
        cmdCaptionRemove.TabIndex = 6
        cmdCaptionRemove.Text = "Remove"
        cmdCaptionAdd.Location = New System.Drawing.Point(2, 254)
        cmdCaptionAdd.Name = "cmdCaptionAdd"
        cmdCaptionAdd.Size = New System.Drawing.Size(70, 22)
        cmdCaptionAdd.TabIndex = 5
        cmdCaptionAdd.Text = "Add"
        cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdCancel.Location = New System.Drawing.Point(372, 327)
        cmdCancel.Name = "cmdCancel"
        cmdCancel.Size = New System.Drawing.Size(58, 22)
        cmdCancel.TabIndex = 2
        cmdCancel.Text = "Cancel"
        cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdOK.Location = New System.Drawing.Point(309, 327)
        cmdOK.Name = "cmdOK"
        cmdOK.Size = New System.Drawing.Size(58, 22)
        cmdOK.TabIndex = 1
        cmdOK.Text = "OK"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(439, 353)
        Me.Controls.Add(cmdCancel)
        Me.Controls.Add(cmdOK)
        Me.Controls.Add(tabPropertyPages)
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
        Me.tabKnob.ResumeLayout(False)
        Me.tabKnobProperty.ResumeLayout(False)
        Me.pagKnobGeneral.ResumeLayout(False)
        Me.pagKnobGeneral.PerformLayout()
        CType(Me.vscKnobLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscStartAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOriginY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOriginX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagKnobAppearance.ResumeLayout(False)
        Me.pagKnobAppearance.PerformLayout()
        CType(Me.vscKnobFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.vscKnobBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscKnobBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagRotor.ResumeLayout(False)
        Me.pagRotor.PerformLayout()
        CType(Me.vscRotorShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscRotorFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscRotorFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscRotorWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagDigital.ResumeLayout(False)
        Me.pagDigital.PerformLayout()
        CType(Me.vscDigitalY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscDigitalX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMark.ResumeLayout(False)
        Me.tabMarkProperty.ResumeLayout(False)
        Me.tabMarkGeneral.ResumeLayout(False)
        Me.tabMarkGeneral.PerformLayout()
        CType(Me.vscMarkLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscMarkWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscMarkRadius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMarkApearance.ResumeLayout(False)
        Me.tabMarkApearance.PerformLayout()
        CType(Me.vscMarkFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscMarkFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscMarkShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.vscMarkBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscMarkBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTic.ResumeLayout(False)
        Me.tabTicProperty.ResumeLayout(False)
        Me.pagTicGeneral.ResumeLayout(False)
        Me.pagTicGeneral.PerformLayout()
        CType(Me.vscTicSpanAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicStartAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagTicTic.ResumeLayout(False)
        Me.pagTicTic.PerformLayout()
        CType(Me.vscTicMajorTicNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicLineLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscTicLineRadius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTicAppearance.ResumeLayout(False)
        Me.tabTicAppearance.PerformLayout()
        CType(Me.vscTicShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.vscTicBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTicNumber.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.vscTicNumberRadius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAnnular.ResumeLayout(False)
        Me.tabAnnular.PerformLayout()
        CType(Me.vscAnnularEndWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAnnularStartWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAnnularRadius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAnnularFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAnnularFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAnnularShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.vscAnnularBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAnnularBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAnnularSpanAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscAnnularStartAngle, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
