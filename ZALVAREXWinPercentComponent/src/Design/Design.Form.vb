' Handles the caption tab of a property page that edits defMyControl live. Each editor's event
' handler writes its value into the caption picked in lstCaptionCollection, then calls cstRedraw
' so the control repaints at once. Each color button shows the current color, and its paired
' numeric box holds that color's alpha; the two handlers of each pair keep the button and the
' caption in step. m_CaptionInitFlag gates every write: while it is True, the handlers leave the
' caption untouched. OK and Cancel both close the form after possibly writing back the saved
' AutoRedraw value.
Namespace Design

    Partial Public Class frmPropertyPage
        Inherits Form

        ''' <summary>
        ''' The control whose Captions collection the handlers edit. Every handler that gets past
        ''' the m_CaptionInitFlag check reads it.
        ''' </summary>
        Private defMyControl As Percent
        ''' <summary>
        ''' Holds the AutoRedraw value of defMyControl for OK and Cancel. Only a False value is ever
        ''' written back.
        ''' </summary>
        Private m_SaveAutoRedraw As Boolean
        ''' <summary>
        ''' While True, editor events change only the form's own editors and not the selected
        ''' caption. Setting editor values from code therefore neither writes to the control nor
        ''' redraws it.
        ''' </summary>
        Private m_CaptionInitFlag As Boolean

        Friend WithEvents vscCaptionBackFillEndColorAlpha As System.Windows.Forms.NumericUpDown
        Friend WithEvents vscCaptionBackFillStartColorAlpha As System.Windows.Forms.NumericUpDown
        Friend WithEvents vscCaptionBackShadowWidth As System.Windows.Forms.NumericUpDown
        Friend WithEvents cmbCaptionBackGradientMode As System.Windows.Forms.ComboBox
        Public WithEvents cmdCaptionBackFillEndColor As System.Windows.Forms.Button
        Public WithEvents cmdCaptionBackFillStartColor As System.Windows.Forms.Button
        Friend WithEvents vscCaptionBorderColorAlpha As System.Windows.Forms.NumericUpDown
        Public WithEvents cmdCaptionBorderColor As System.Windows.Forms.Button
        Friend WithEvents vscCaptionBorderWidth As System.Windows.Forms.NumericUpDown
        ''' <summary>
        ''' Its SelectedIndex is used directly as the index into defMyControl.Captions, so a caption
        ''' must be selected before any editor is changed.
        ''' </summary>
        Friend WithEvents lstCaptionCollection As System.Windows.Forms.ListBox

#Region " Tab Captions "
        Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillStartColor.Click
            Dim dlg As New ColorDialog
            dlg.AllowFullOpen = True
            dlg.ShowHelp = False
            ' ColorDialog works with RGB only, so it is seeded with the button color at alpha 255.
            ' The alpha comes back from the numeric box instead.
            With cmdCaptionBackFillStartColor.BackColor
                dlg.Color = Color.FromArgb(255, .R, .G, .B)
            End With
            If dlg.ShowDialog() = DialogResult.OK Then
                ' For example, with the alpha box at 128 and red chosen, the button becomes ARGB
                ' (128, 255, 0, 0). The button is updated even while the init flag is set; the
                ' caption is updated only when it is not.
                cmdCaptionBackFillStartColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), dlg.Color)
                If Not m_CaptionInitFlag Then
                    defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillStartColor = cmdCaptionBackFillStartColor.BackColor
                    defMyControl.cstRedraw()
                End If
            End If
        End Sub

        Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
            If Not m_CaptionInitFlag Then
                With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                    ' Keeps the stored RGB and swaps only the alpha. For example, a stored (255,
                    ' 0, 128, 0) with the box at 64 becomes (64, 0, 128, 0), and the button then
                    ' mirrors the stored color.
                    .BackFillStartColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), .BackFillStartColor.R, .BackFillStartColor.G, .BackFillStartColor.B)
                    cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
                End With
                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
            Dim dlg As New ColorDialog
            dlg.AllowFullOpen = True
            dlg.ShowHelp = False
            ' Follows the same pattern as the start color: an opaque seed here, with the alpha
            ' later taken from vscCaptionBackFillEndColorAlpha.
            With cmdCaptionBackFillEndColor.BackColor
                dlg.Color = Color.FromArgb(255, .R, .G, .B)
            End With
            If dlg.ShowDialog() = DialogResult.OK Then
                cmdCaptionBackFillEndColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), dlg.Color)
                If Not m_CaptionInitFlag Then
                    defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillEndColor = cmdCaptionBackFillEndColor.BackColor
                    defMyControl.cstRedraw()
                End If
            End If
        End Sub

        Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
            If Not m_CaptionInitFlag Then
                With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                    ' Only the alpha of the end color changes. Its RGB is read back from the
                    ' caption itself, not from the button.
                    .BackFillEndColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), .BackFillEndColor.R, .BackFillEndColor.G, .BackFillEndColor.B)
                    cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
                End With
                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
            If Not m_CaptionInitFlag Then
                ' The combo index is stored as the mode number, so the combo's item order must
                ' match the numbering BackGradientMode expects.
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
            If Not m_CaptionInitFlag Then
                ' NumericUpDown.Value is a Decimal, and Convert.ToInt32 rounds it to the nearest
                ' integer, with halves going to the even neighbour.
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackShadowWidth = Convert.ToInt32(vscCaptionBackShadowWidth.Value)
                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub cmdCaptionBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
            Dim dlg As New ColorDialog
            dlg.AllowFullOpen = True
            dlg.ShowHelp = False
            With cmdCaptionBorderColor.BackColor
                dlg.Color = Color.FromArgb(255, .R, .G, .B)
            End With
            If dlg.ShowDialog() = DialogResult.OK Then
                ' The border color follows the same alpha rule: the picked RGB gets its alpha from
                ' vscCaptionBorderColorAlpha.
                cmdCaptionBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBorderColorAlpha.Value), dlg.Color)
                If Not m_CaptionInitFlag Then
                    defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderColor = cmdCaptionBorderColor.BackColor
                    defMyControl.cstRedraw()
                End If
            End If
        End Sub

        Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
            If Not m_CaptionInitFlag Then
                With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                    ' Replaces only the alpha of the caption's border color, then shows the result
                    ' on the button.
                    .BorderColor = Color.FromArgb(Convert.ToInt32(vscCaptionBorderColorAlpha.Value), .BorderColor.R, .BorderColor.G, .BorderColor.B)
                    cmdCaptionBorderColor.BackColor = .BorderColor
                End With
                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
            If Not m_CaptionInitFlag Then
                ' As with the shadow width, the Decimal value is rounded to an Integer before it
                ' reaches the caption.
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderWidth = Convert.ToInt32(vscCaptionBorderWidth.Value)
                defMyControl.cstRedraw()
            End If
        End Sub

#End Region

        Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
            ' Only a saved False is written back. If AutoRedraw was True when saved, it keeps
            ' whatever value it has now.
            If Not m_SaveAutoRedraw Then
                defMyControl.AutoRedraw = m_SaveAutoRedraw
            End If
            Me.Close()
        End Sub

        Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
            ' Behaves the same as OK. The handlers have already written the caption edits to the
            ' control, so closing here does not undo them.
            If Not m_SaveAutoRedraw Then
                defMyControl.AutoRedraw = m_SaveAutoRedraw
            End If
            Me.Close()
        End Sub

    End Class

End Namespace
