' Keeps the selected caption of defMyControl in step with the caption tab's inputs. Each text box,
' scroll bar, combo box and picker writes its value straight into defMyControl.Captions at
' lstCaptionCollection's selected index, then calls cstRedraw so the preview follows the edit.
' Every handler that writes to a caption first checks m_CaptionInitFlag, so while that flag is
' True, input changes touch only the form. Colors are split in two: a ColorDialog picks the RGB
' and a matching alpha scroll bar supplies transparency, and each color button's BackColor shows
' the combined ARGB value. OK and Cancel both close the form after handling the saved AutoRedraw
' value.
Imports System.ComponentModel.Design
Imports System.ComponentModel

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "   Caption Code    "

    ''' <summary>
    ''' Needs a selected caption, because SelectedIndex is used directly as the Captions index.
    ''' After the text is stored and redrawn, the font sample label takes the same text and is
    ''' re-centred in grpCaptionFont.
    ''' </summary>
    Private Sub txtCaptionText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCaptionText.TextChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Text = txtCaptionText.Text

        defMyControl.cstRedraw()

        lblCaptionFontExample.Text = txtCaptionText.Text
        ' Centring is computed after Text is assigned so that it uses the label's current size.
        ' For example, a group width of 200 and a label width of 60 give Left = 100 - 30 = 70,
        ' while a 201-wide group gives 70.5, which CInt rounds to the even 70.
        lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2)
        lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2)
    End Sub

    ''' <summary>
    ''' Scroll bar values reach the caption unchanged, so any range limit comes from each scroll
    ''' bar's Minimum and Maximum.
    ''' </summary>
    Private Sub vscCaptionX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionX.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).X = CInt(vscCaptionX.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionY.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Y = CInt(vscCaptionY.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionWidth.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Width = CInt(vscCaptionWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionHeight.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Height = CInt(vscCaptionHeight.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionAngle.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Angle = CInt(vscCaptionAngle.Value)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The combo's SelectedIndex is stored as the mode number, so the item order in
    ''' cmbCaptionAlignMode must match the numbering the caption uses; if nothing is selected, -1 is
    ''' stored.
    ''' </summary>
    Private Sub cmbCaptionAlignMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionAlignMode.SelectedIndexChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).AlignMode = cmbCaptionAlignMode.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Changes only the sample label. Assigning its Font raises lblCaptionFontExample_FontChanged,
    ''' and that handler writes the font to the caption and redraws. The label is then re-centred
    ''' because its size may differ with the new font.
    ''' </summary>
    Private Sub cmdCaptionFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionFont.Click
        Dim fdTmp As New FontDialog

        fdTmp.Font = lblCaptionFontExample.Font
        If fdTmp.ShowDialog = DialogResult.OK Then
            lblCaptionFontExample.Font = fdTmp.Font

            lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2)
            lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2)
        End If
    End Sub

    ''' <summary>
    ''' Any Font change on the sample label, including one made from code, reaches the selected
    ''' caption unless m_CaptionInitFlag is set.
    ''' </summary>
    Private Sub lblCaptionFontExample_FontChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCaptionFontExample.FontChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Font = lblCaptionFontExample.Font
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The dialog is seeded with the button's color at full alpha, since the dialog works in RGB.
    ''' The chosen RGB is then joined with the alpha bar's value; for example, alpha 128 and a pick
    ''' of (200, 10, 10) give ARGB (128, 200, 10, 10).
    ''' </summary>
    Private Sub cmdCaptionColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionColor.Click
        Dim objColorDialog As New ColorDialog
        Dim tmpColor As System.Drawing.Color

        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False
        tmpColor = cmdCaptionColor.BackColor
        objColorDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
        If objColorDialog.ShowDialog() = DialogResult.OK Then
            cmdCaptionColor.BackColor = Color.FromArgb(CInt(vscCaptionColorAlpha.Value), objColorDialog.Color)
            ' The button preview updates even while m_CaptionInitFlag is set; only the write to
            ' the caption and the redraw are skipped.
            If m_CaptionInitFlag Then Exit Sub

            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Color = cmdCaptionColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Replaces only the alpha of the caption's stored color and keeps its RGB. For example, (255,
    ''' 0, 0, 255) with the bar at 100 becomes (100, 0, 0, 255), and the color button then mirrors
    ''' the new value.
    ''' </summary>
    Private Sub vscCaptionColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionColorAlpha.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        ' With evaluates the caption lookup once, so the read of the old color and the write of
        ' the new one use the same caption.
        With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            .Color = Color.FromArgb(CInt(vscCaptionColorAlpha.Value), .Color.R, .Color.G, .Color.B)
            cmdCaptionColor.BackColor = .Color
        End With

        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The combo index is stored directly as the style number, so the order of the list items
    ''' defines the numbering.
    ''' </summary>
    Private Sub cmbCaptionStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionStyle.SelectedIndexChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Style = cmbCaptionStyle.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionShadowWidth.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).ShadowWidth = CInt(vscCaptionShadowWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Same pattern as the caption color: a full-alpha seed, the RGB from the dialog and the alpha
    ''' from vscCaptionBackFillStartColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillStartColor.Click
        Dim objColorDialog As New ColorDialog
        Dim tmpColor As System.Drawing.Color

        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False
        tmpColor = cmdCaptionBackFillStartColor.BackColor
        objColorDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
        If objColorDialog.ShowDialog() = DialogResult.OK Then
            cmdCaptionBackFillStartColor.BackColor = Color.FromArgb(CInt(vscCaptionBackFillStartColorAlpha.Value), objColorDialog.Color)
            If m_CaptionInitFlag Then Exit Sub

            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillStartColor = cmdCaptionBackFillStartColor.BackColor

            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Keeps BackFillStartColor's RGB and swaps in the bar's alpha, then mirrors the result on the
    ''' button.
    ''' </summary>
    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            .BackFillStartColor = Color.FromArgb(CInt(vscCaptionBackFillStartColorAlpha.Value), .BackFillStartColor.R, .BackFillStartColor.G, .BackFillStartColor.B)
            cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
        End With

        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Same pattern as the start color, with the alpha taken from vscCaptionBackFillEndColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
        Dim objColorDialog As New ColorDialog
        Dim tmpColor As System.Drawing.Color

        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False
        tmpColor = cmdCaptionBackFillEndColor.BackColor
        objColorDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
        If objColorDialog.ShowDialog() = DialogResult.OK Then
            cmdCaptionBackFillEndColor.BackColor = Color.FromArgb(CInt(vscCaptionBackFillEndColorAlpha.Value), objColorDialog.Color)
            If m_CaptionInitFlag Then Exit Sub

            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillEndColor = cmdCaptionBackFillEndColor.BackColor

            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            .BackFillEndColor = Color.FromArgb(CInt(vscCaptionBackFillEndColorAlpha.Value), .BackFillEndColor.R, .BackFillEndColor.G, .BackFillEndColor.B)
            cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
        End With

        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The combo index is stored as the gradient mode number, so the item order must match the
    ''' numbering the caption uses.
    ''' </summary>
    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackShadowWidth = vscCaptionBackShadowWidth.Value
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Same dialog-plus-alpha pattern, with the alpha taken from vscCaptionBorderColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
        Dim objColorDialog As New ColorDialog
        Dim tmpColor As System.Drawing.Color

        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False
        tmpColor = cmdCaptionBorderColor.BackColor
        objColorDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
        If objColorDialog.ShowDialog() = DialogResult.OK Then
            cmdCaptionBorderColor.BackColor = Color.FromArgb(CInt(vscCaptionBorderColorAlpha.Value), objColorDialog.Color)
            If m_CaptionInitFlag Then Exit Sub

            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderColor = cmdCaptionBorderColor.BackColor

            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            .BorderColor = Color.FromArgb(CInt(vscCaptionBorderColorAlpha.Value), .BorderColor.R, .BorderColor.G, .BorderColor.B)
            cmdCaptionBorderColor.BackColor = .BorderColor
        End With

        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
        If m_CaptionInitFlag Then Exit Sub

        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderWidth = vscCaptionBorderWidth.Value
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' AutoRedraw is written only when m_SaveAutoRedraw is False, which sets it to False; when the
    ''' saved value is True, the control's AutoRedraw is left as it is.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If m_SaveAutoRedraw = False Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the same steps as cmdOK_Click; caption values the handlers have already written are not
    ''' changed here.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If m_SaveAutoRedraw = False Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Me.Close()
    End Sub

#End Region


#Region "       Designer    "
#End Region

End Class
