' Lets the user edit the caption selected in lstCaptionCollection: each handler copies one
' control's value into the matching property of defMyControl.Captions at that index, then calls
' cstRedraw so the change shows at once. While m_CaptionInitFlag is True, the handlers leave the
' caption untouched, so code can set the controls without writing anything back. Each color is
' split across two controls: a button's BackColor holds the full ARGB value and a scroll bar holds
' its alpha. The color dialog works on the opaque color, and the alpha is put back on OK. A font
' is applied in two steps: the font button sets the sample label, and the label's FontChanged
' event writes the font to the caption.
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Local defines "
#End Region

#Region " Caption collection additional controls "


    ''' <summary>
    ''' Writes the scroll value as the selected caption's Width. lstCaptionCollection.SelectedIndex
    ''' is used directly as the position in Captions, so a caption has to be selected whenever this
    ''' fires with the flag clear.
    ''' </summary>
    Private Sub vscCaptionWidth_ValueChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles vscCaptionWidth.ValueChanged
        ' Skipped while m_CaptionInitFlag is True, so setting Value from code neither writes to
        ' the caption nor calls cstRedraw.
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Width = _
                CInt(vscCaptionWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the width handler, for Height.
    ''' </summary>
    Private Sub vscCaptionHeight_ValueChanged(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles vscCaptionHeight.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Height = _
                CInt(vscCaptionHeight.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for Angle; only the scroll bar's own range bounds the value stored.
    ''' </summary>
    Private Sub vscCaptionAngle_ValueChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles vscCaptionAngle.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Angle = _
                CInt(vscCaptionAngle.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The combo's SelectedIndex is stored unchanged as AlignMode, so the order of the combo's
    ''' items has to follow the numbering AlignMode uses. Reordering the items changes what each
    ''' choice means.
    ''' </summary>
    Private Sub cmbCaptionAlignMode_SelectedIndexChanged(ByVal sender As Object, _
                                                         ByVal e As System.EventArgs) _
                                                         Handles cmbCaptionAlignMode.SelectedIndexChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).AlignMode = _
                cmbCaptionAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub


    ''' <summary>
    ''' Shows a FontDialog that starts from the sample label's font. On OK only the label is
    ''' changed, and the label's FontChanged handler carries the font on to the caption.
    ''' </summary>
    Private Sub cmdCaptionFont_Click(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles cmdCaptionFont.Click
        Dim aFontDlg As FontDialog = New FontDialog()
        aFontDlg.Font = lblCaptionFontExample.Font
        If aFontDlg.ShowDialog() = DialogResult.OK Then
            ' Assigning the font raises lblCaptionFontExample_FontChanged at this point, before
            ' the label is re-centred.
            lblCaptionFontExample.Font = aFontDlg.Font
            ' Centres the label in grpCaptionFont. For a group 201 wide and a label 80 wide, 100.5
            ' - 40 = 60.5, and CInt rounds half to even, giving Left = 60.
            lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 _
                    - lblCaptionFontExample.Width / 2)
            lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 _
                    - lblCaptionFontExample.Height / 2)
        End If
    End Sub

    ''' <summary>
    ''' Second half of a font change: copies the label's font to the caption and redraws. This is
    ''' skipped while m_CaptionInitFlag is set, so loading a caption's font into the label does not
    ''' write it back.
    ''' </summary>
    Private Sub lblCaptionFontExample_FontChanged(ByVal sender As Object, _
                                                  ByVal e As System.EventArgs) _
                                                  Handles lblCaptionFontExample.FontChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Font = _
                lblCaptionFontExample.Font
            defMyControl.cstRedraw()
        End If
    End Sub


    ''' <summary>
    ''' Lets the user pick the caption's text color. The dialog shows the opaque color, while the
    ''' alpha stays with vscCaptionColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionColor_Click(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles cmdCaptionColor.Click
        Dim aColorDialog As ColorDialog = New ColorDialog()
        Dim aColor As Color
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColor = cmdCaptionColor.BackColor
        ' Forces alpha 255 for the dialog, so a button color of (128, 255, 0, 0) opens the dialog
        ' as plain red.
        aColorDialog.Color = System.Drawing.Color.FromArgb(255, aColor.R, aColor.G, aColor.B)
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            ' Rebuilds the color with the scroll bar's alpha, so picking (255, 0, 128, 0) with the
            ' bar at 64 gives (64, 0, 128, 0). FromArgb throws ArgumentException if the alpha lies
            ' outside 0 to 255.
            cmdCaptionColor.BackColor = System.Drawing.Color.FromArgb(CInt(vscCaptionColorAlpha.Value), _
                                                                            aColorDialog.Color)
            ' The button is updated even while m_CaptionInitFlag is set; only the write to the
            ' caption and the redraw are held back.
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).Color = _
                    cmdCaptionColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changes only the alpha of the caption's stored Color and keeps its RGB, so (200, 10, 20, 30)
    ''' with the bar at 64 becomes (64, 10, 20, 30).
    ''' </summary>
    Private Sub vscCaptionColorAlpha_ValueChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles vscCaptionColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            ' With evaluates Captions(SelectedIndex) once, so the reads of .Color.R, G and B and
            ' the write to .Color all use the same caption.
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                .Color = System.Drawing.Color.FromArgb(CInt(vscCaptionColorAlpha.Value), _
                                                              .Color.R, .Color.G, .Color.B)
                ' Mirrors the new ARGB value into the button, so the button shows the alpha and a
                ' later dialog pick starts from the same RGB.
                cmdCaptionColor.BackColor = .Color
            End With
            defMyControl.cstRedraw()
        End If
    End Sub


    ''' <summary>
    ''' Like the align mode combo, Style takes the raw SelectedIndex, so the item order must match
    ''' the style numbering.
    ''' </summary>
    Private Sub cmbCaptionStyle_SelectedIndexChanged(ByVal sender As System.Object, _
                                                     ByVal e As System.EventArgs) _
                                                     Handles cmbCaptionStyle.SelectedIndexChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Style = _
                cmbCaptionStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for ShadowWidth.
    ''' </summary>
    Private Sub vscCaptionShadowWidth_ValueChanged(ByVal sender As Object, _
                                                   ByVal e As System.EventArgs) _
                                                   Handles vscCaptionShadowWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).ShadowWidth = _
                CInt(vscCaptionShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub


    ''' <summary>
    ''' Same steps as cmdCaptionColor_Click, applied to BackFillStartColor, with its alpha taken
    ''' from vscCaptionBackFillStartColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As Object, _
                                                   ByVal e As System.EventArgs) _
                                                   Handles cmdCaptionBackFillStartColor.Click
        Dim aColorDialog As ColorDialog = New ColorDialog()
        Dim aColor As Color
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColor = cmdCaptionBackFillStartColor.BackColor
        aColorDialog.Color = System.Drawing.Color.FromArgb(255, aColor.R, aColor.G, aColor.B)
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdCaptionBackFillStartColor.BackColor = _
                System.Drawing.Color.FromArgb(CInt(vscCaptionBackFillStartColorAlpha.Value), _
                aColorDialog.Color)
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillStartColor = _
                    cmdCaptionBackFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces only the alpha of BackFillStartColor, reading RGB from the caption rather than from
    ''' the button, then copies the result to the button.
    ''' </summary>
    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                .BackFillStartColor = System.Drawing.Color.FromArgb(CInt(vscCaptionBackFillStartColorAlpha.Value), _
                                                              .BackFillStartColor.R, .BackFillStartColor.G, .BackFillStartColor.B)
                cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Same steps as cmdCaptionColor_Click, applied to BackFillEndColor and its alpha bar.
    ''' </summary>
    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As Object, _
                                                 ByVal e As System.EventArgs) _
                                                 Handles cmdCaptionBackFillEndColor.Click
        Dim aColorDialog As ColorDialog = New ColorDialog()
        Dim aColor As Color
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColor = cmdCaptionBackFillEndColor.BackColor
        aColorDialog.Color = System.Drawing.Color.FromArgb(255, aColor.R, aColor.G, aColor.B)
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdCaptionBackFillEndColor.BackColor = _
                System.Drawing.Color.FromArgb(CInt(vscCaptionBackFillEndColorAlpha.Value), _
                                                aColorDialog.Color)
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillEndColor = _
                    cmdCaptionBackFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Alpha-only update of BackFillEndColor, done the same way as for the start color.
    ''' </summary>
    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                .BackFillEndColor = System.Drawing.Color.FromArgb(CInt(vscCaptionBackFillEndColorAlpha.Value), _
                                                              .BackFillEndColor.R, .BackFillEndColor.G, .BackFillEndColor.B)
                cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' BackGradientMode receives the raw combo index, so the combo's item order decides which
    ''' gradient mode is chosen.
    ''' </summary>
    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, _
                                                                ByVal e As System.EventArgs) _
                                                                Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackGradientMode = _
                cmbCaptionBackGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for BackShadowWidth.
    ''' </summary>
    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As Object, _
                                                       ByVal e As System.EventArgs) _
                                                       Handles vscCaptionBackShadowWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackShadowWidth = _
                CInt(vscCaptionBackShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as cmdCaptionColor_Click, applied to BorderColor, with its alpha taken from
    ''' vscCaptionBorderColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionBorderColor_Click(ByVal sender As Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles cmdCaptionBorderColor.Click
        Dim aColorDialog As ColorDialog = New ColorDialog()
        Dim aColor As Color
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColor = cmdCaptionBorderColor.BackColor
        aColorDialog.Color = System.Drawing.Color.FromArgb(255, aColor.R, aColor.G, aColor.B)
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdCaptionBorderColor.BackColor = System.Drawing.Color.FromArgb(CInt(vscCaptionBorderColorAlpha.Value), _
                                                                            aColorDialog.Color)
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderColor = _
                    cmdCaptionBorderColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Alpha-only update of BorderColor: keeps its RGB and mirrors the result to the button.
    ''' </summary>
    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles vscCaptionBorderColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                .BorderColor = System.Drawing.Color.FromArgb(CInt(vscCaptionBorderColorAlpha.Value), _
                                                              .BorderColor.R, .BorderColor.G, .BorderColor.B)
                cmdCaptionBorderColor.BackColor = .BorderColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub


    ''' <summary>
    ''' Same pattern for BorderWidth.
    ''' </summary>
    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As Object, _
                                                 ByVal e As System.EventArgs) _
                                                 Handles vscCaptionBorderWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderWidth = _
                CInt(vscCaptionBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub


#End Region


    ''' <summary>
    ''' Caption edits were already written to the control as they were made, so closing only has to
    ''' handle AutoRedraw.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As Object, _
                               ByVal e As System.EventArgs) _
                               Handles cmdOK.Click
        ' Acts only when the saved value is False, and then sets AutoRedraw to False. When
        ' m_SaveAutoRedraw is True, AutoRedraw is left as it is.
        If Not m_SaveAutoRedraw Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the same steps as cmdOK_Click.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, _
                                ByVal e As System.EventArgs) _
                                Handles cmdCancel.Click
        If Not m_SaveAutoRedraw Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Me.Close()
    End Sub

End Class
End Namespace
