Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.cmdCaptionBorderColor.TabIndex = 0
        Me.cmdCaptionBorderColor.UseVisualStyleBackColor = False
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
        Me.vscCaptionBorderWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vscCaptionBorderWidth.Location = New System.Drawing.Point(44, 37)
        Me.vscCaptionBorderWidth.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.vscCaptionBorderWidth.Name = "vscCaptionBorderWidth"
        Me.vscCaptionBorderWidth.Size = New System.Drawing.Size(44, 20)
        Me.vscCaptionBorderWidth.TabIndex = 2
        Me.vscCaptionBorderWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.vscCaptionBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbCaptionStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCaptionStyle.Items.AddRange(New Object() {"0-Flat", "1-Raised-1", "2-Raised-2", "3-Raised-3", "4-Lowed-1", "5-Lowed-2", "6-Lowed-3"})
        Me.cmbCaptionStyle.Location = New System.Drawing.Point(48, 32)
        Me.cmbCaptionStyle.Name = "cmbCaptionStyle"
        Me.cmbCaptionStyle.Size = New System.Drawing.Size(70, 22)
        Me.cmbCaptionStyle.TabIndex = 2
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
        Me.cmdCaptionColor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCaptionColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCaptionColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCaptionColor.Location = New System.Drawing.Point(48, 8)
        Me.cmdCaptionColor.Name = "cmdCaptionColor"
        Me.cmdCaptionColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCaptionColor.Size = New System.Drawing.Size(26, 22)
        Me.cmdCaptionColor.TabIndex = 0
        Me.cmdCaptionColor.UseVisualStyleBackColor = False
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(9, 11)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 14)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "Color:"
        Me.lstCaptionCollection.ItemHeight = 14
        Me.lstCaptionCollection.Location = New System.Drawing.Point(2, 6)
        Me.lstCaptionCollection.Name = "lstCaptionCollection"
        Me.lstCaptionCollection.Size = New System.Drawing.Size(140, 242)
        Me.lstCaptionCollection.TabIndex = 8
        Me.cmdCaptionRemove.Location = New System.Drawing.Point(72, 254)
        Me.cmdCaptionRemove.Name = "cmdCaptionRemove"
        Me.cmdCaptionRemove.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionRemove.TabIndex = 10
        Me.cmdCaptionRemove.Text = "Remove"
        Me.cmdCaptionAdd.Location = New System.Drawing.Point(2, 254)
        Me.cmdCaptionAdd.Name = "cmdCaptionAdd"
        Me.cmdCaptionAdd.Size = New System.Drawing.Size(70, 22)
        Me.cmdCaptionAdd.TabIndex = 9
        Me.cmdCaptionAdd.Text = "Add"
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(372, 327)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(58, 22)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Cancel"
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(309, 327)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(58, 22)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(440, 353)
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
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.vscBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscInLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOutLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.vscOriginY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscOriginX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSpanAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscStartAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSelection.ResumeLayout(False)
        Me.tabSelectionPage.ResumeLayout(False)
        Me.pagSelectionGeneral.ResumeLayout(False)
        Me.pagSelectionGeneral.PerformLayout()
        CType(Me.vscSelectionLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.vscSelectionWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionRadius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagSelectionAppearance.ResumeLayout(False)
        Me.pagSelectionAppearance.PerformLayout()
        CType(Me.vscSelectionFillEndColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionFillStartColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionShadowWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.vscSelectionBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagSelectionCaption.ResumeLayout(False)
        Me.pagSelectionCaption.PerformLayout()
        Me.grpCaptionLine.ResumeLayout(False)
        Me.grpCaptionLine.PerformLayout()
        CType(Me.vscSelectionCaptionLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionCaptionLinePt3OffsetX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionCaptionLinePt3OffsetY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionCaptionLinePt2OffsetX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionCaptionLinePt2OffsetY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionCaptionLinePt1OffsetX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionCaptionLinePt1OffsetY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionCaptionOffsetX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscSelectionCaptionOffsetY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKnob.ResumeLayout(False)
        Me.tabKnobProperty.ResumeLayout(False)
        Me.pagKnobGeneral.ResumeLayout(False)
        Me.pagKnobGeneral.PerformLayout()
        CType(Me.vscKnobLength, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.vscMarkBorderColorAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vscMarkBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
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

End Class
