' Event handlers for the caption tab of the property page. Each edit made in the editors is
' written at once into the selected CaptionItem of defMyControl.Captions, and the control is then
' asked to redraw. lstCaptionCollection.SelectedIndex is used directly as the index into Captions,
' so the list items and the collection must stay in the same order. m_CaptionInitFlag guards the
' write-backs: while it is True, the editors can be filled from a caption without sending the
' values back to it. Colour buttons hold the chosen colour in their BackColor, and each paired
' alpha scrollbar replaces only the alpha channel of that colour.
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the selected caption from three places and then picks a neighbour. Example with
    ''' three captions and the last one selected: sList is 2 and the count drops to 2, so sList
    ''' becomes 1. Removing the only caption gives a count of 0 and sList of -1, which clears the
    ''' selection before the editors are disabled.
    ''' </summary>
    Private Sub cmdCaptionRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionRemove.Click
        Dim captitem As CaptionItem
        Dim sList As Integer = lstCaptionCollection.SelectedIndex
        ' The item must be fetched before RemoveAt, because afterwards the same index refers to
        ' the next caption or is out of range.
        captitem = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
        defMyControl.Captions.RemoveAt(lstCaptionCollection.SelectedIndex)
        ' Detaching the item from the control's component container as well keeps it from
        ' lingering there after it has left the Captions collection.
        defMyControl.Container.Remove(captitem)
        ' Removing the list entry at the same index as the collection entry keeps the list and
        ' Captions aligned for every later handler.
        lstCaptionCollection.Items.RemoveAt(lstCaptionCollection.SelectedIndex)
        lstCaptionCollection.Refresh()
        ' se dopo la rimozione la selezione va oltre l'ultimo caption disponibile aggiusto l'indice
        If sList >= defMyControl.Captions.Count Then sList = defMyControl.Captions.Count - 1
        lstCaptionCollection.SelectedIndex = sList
        ' controllo che verifica se ho delle caption. se non ne ho più disabilito tutti i controlli
        If defMyControl.Captions.Count = 0 Then EnableCaptionControls(False)
        ' richiedo il ridisegno del controllo
        defMyControl.cstRedraw()
    End Sub
    ''' <summary>
    ''' Besides updating the caption, this mirrors the text into the sample label and re-centres
    ''' that label in its group box. Example: a group 200 wide and a label 60 wide give Left = 100 -
    ''' 30 = 70. CInt rounds halves to even, so 70.5 becomes 70. Because all of this sits inside the
    ''' guard, the sample label is not updated while the editors are being loaded.
    ''' </summary>
    Private Sub txtCaptionText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCaptionText.TextChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Text = txtCaptionText.Text
            defMyControl.cstRedraw()
            lblCaptionFontExample.Text = txtCaptionText.Text
            lblCaptionFontExample.Left = CInt((grpCaptionFont.Width / 2) - (lblCaptionFontExample.Width / 2))
            lblCaptionFontExample.Top = CInt((grpCaptionFont.Height / 2) - (lblCaptionFontExample.Height / 2))
        End If
    End Sub
    ''' <summary>
    ''' The scrollbar value is copied as a whole number. No range check is made here beyond the
    ''' limits the scrollbar itself enforces. The Y, width, height and angle handlers below follow
    ''' the same pattern.
    ''' </summary>
    Private Sub vscCaptionX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionX.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).X = Convert.ToInt32(vscCaptionX.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscCaptionY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionY.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Y = Convert.ToInt32(vscCaptionY.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscCaptionWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Width = Convert.ToInt32(vscCaptionWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscCaptionHeight_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionHeight.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Height = Convert.ToInt32(vscCaptionHeight.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscCaptionAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionAngle.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Angle = Convert.ToInt32(vscCaptionAngle.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' The combo's SelectedIndex is stored as the AlignMode value, so the order of the combo's
    ''' items must match the numbering AlignMode expects. The same holds for the style and
    ''' gradient-mode combos.
    ''' </summary>
    Private Sub cmbCaptionAlignMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionAlignMode.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).AlignMode = cmbCaptionAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' This does not touch the caption directly. Assigning the label's Font raises FontChanged, and
    ''' that handler writes the font into the caption. If the dialog is cancelled, nothing changes.
    ''' The dialog opens on the sample label's font rather than on the caption's font.
    ''' </summary>
    Private Sub cmdCaptionFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionFont.Click
        Dim objFont As New System.Windows.Forms.FontDialog()

        objFont.Font = lblCaptionFontExample.Font

        If objFont.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            lblCaptionFontExample.Font = objFont.Font
            lblCaptionFontExample.Left = CInt((grpCaptionFont.Width / 2) - (lblCaptionFontExample.Width / 2))
            lblCaptionFontExample.Top = CInt((grpCaptionFont.Height / 2) - (lblCaptionFontExample.Height / 2))
        End If
    End Sub

    ''' <summary>
    ''' This is the only path by which a font reaches the caption, so setting the sample label's
    ''' font while m_CaptionInitFlag is True changes the preview without writing back.
    ''' </summary>
    Private Sub lblCaptionFontExample_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCaptionFontExample.FontChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Font = lblCaptionFontExample.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The dialog is seeded with an opaque copy of the button colour, and the chosen RGB is then
    ''' merged with the alpha scrollbar's value. Example: alpha 128 and a pick of pure red give ARGB
    ''' (128, 255, 0, 0). The button is recoloured even while the init flag is set; only the caption
    ''' write is guarded.
    ''' </summary>
    Private Sub cmdCaptionColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionColor.Click
        Dim objColor As New System.Windows.Forms.ColorDialog
        Dim currentcolor As Color
        objColor.AllowFullOpen = True
        objColor.ShowHelp = False
        currentcolor = cmdCaptionColor.BackColor
        objColor.Color = Color.FromArgb(255, currentcolor.R, currentcolor.G, currentcolor.B)
        If objColor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cmdCaptionColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionColorAlpha.Value), objColor.Color)
            If m_CaptionInitFlag = False Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).Color = cmdCaptionColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the alpha channel is replaced and the caption's stored RGB is kept. Example: a stored
    ''' colour (255, 0, 0, 255) with the scrollbar at 64 becomes (64, 0, 0, 255). The button is then
    ''' synced from the caption, not from the dialog. Clearing myCaptionItem only drops the local
    ''' reference.
    ''' </summary>
    Private Sub vscCaptionColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            Dim myCaptionItem As CaptionItem = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            myCaptionItem.Color = Color.FromArgb(Convert.ToInt32(vscCaptionColorAlpha.Value), myCaptionItem.Color.R, myCaptionItem.Color.G, myCaptionItem.Color.B)
            cmdCaptionColor.BackColor = myCaptionItem.Color
            myCaptionItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionStyle.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Style = cmbCaptionStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionShadowWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscCaptionShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' This is the same dialog-plus-alpha merge as the text colour, applied to the start colour of
    ''' the background fill and its own alpha scrollbar.
    ''' </summary>
    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillStartColor.Click
        Dim objColor As New System.Windows.Forms.ColorDialog
        Dim currentcolor As Color
        objColor.AllowFullOpen = True
        objColor.ShowHelp = False
        currentcolor = cmdCaptionBackFillStartColor.BackColor
        objColor.Color = Color.FromArgb(255, currentcolor.R, currentcolor.G, currentcolor.B)
        If objColor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cmdCaptionBackFillStartColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), objColor.Color)
            If m_CaptionInitFlag = False Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillStartColor = cmdCaptionBackFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The alpha value is merged into the stored background start colour, with its RGB kept, and
    ''' the button is synced from the caption afterwards.
    ''' </summary>
    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            Dim myCaptionItem As CaptionItem = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            myCaptionItem.BackFillStartColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), myCaptionItem.BackFillStartColor.R, myCaptionItem.BackFillStartColor.G, myCaptionItem.BackFillStartColor.B)
            cmdCaptionBackFillStartColor.BackColor = myCaptionItem.BackFillStartColor
            myCaptionItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' This is the dialog-plus-alpha merge for the end colour of the background fill, paired with
    ''' vscCaptionBackFillEndColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
        Dim objColor As New System.Windows.Forms.ColorDialog
        Dim currentcolor As Color
        objColor.AllowFullOpen = True
        objColor.ShowHelp = False
        currentcolor = cmdCaptionBackFillEndColor.BackColor
        objColor.Color = Color.FromArgb(255, currentcolor.R, currentcolor.G, currentcolor.B)
        If objColor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cmdCaptionBackFillEndColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), objColor.Color)
            If m_CaptionInitFlag = False Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillEndColor = cmdCaptionBackFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The alpha value replaces only the alpha of the stored end colour, and the button then shows
    ''' the result.
    ''' </summary>
    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            Dim myCaptionItem As CaptionItem = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            myCaptionItem.BackFillEndColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), myCaptionItem.BackFillEndColor.R, myCaptionItem.BackFillEndColor.G, myCaptionItem.BackFillEndColor.B)
            cmdCaptionBackFillEndColor.BackColor = myCaptionItem.BackFillEndColor
            myCaptionItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackShadowWidth = Convert.ToInt32(vscCaptionBackShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' This is the dialog-plus-alpha merge for the border colour, which uses
    ''' vscCaptionBorderColorAlpha as the alpha source.
    ''' </summary>
    Private Sub cmdCaptionBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
        Dim objColor As New System.Windows.Forms.ColorDialog
        Dim currentcolor As Color
        objColor.AllowFullOpen = True
        objColor.ShowHelp = False
        currentcolor = cmdCaptionBorderColor.BackColor
        objColor.Color = Color.FromArgb(255, currentcolor.R, currentcolor.G, currentcolor.B)
        If objColor.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            cmdCaptionBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBorderColorAlpha.Value), objColor.Color)
            If m_CaptionInitFlag = False Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderColor = cmdCaptionBorderColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The border colour keeps its RGB, takes the scrollbar's alpha, and is copied back to the
    ''' button so both stay equal.
    ''' </summary>
    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            Dim myCaptionItem As CaptionItem = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            myCaptionItem.BorderColor = Color.FromArgb(Convert.ToInt32(vscCaptionBorderColorAlpha.Value), myCaptionItem.BorderColor.R, myCaptionItem.BorderColor.G, myCaptionItem.BorderColor.B)
            cmdCaptionBorderColor.BackColor = myCaptionItem.BorderColor
            myCaptionItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderWidth = Convert.ToInt32(vscCaptionBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' AutoRedraw is reassigned only when the saved value was False; otherwise it is left as it
    ''' stands. Caption edits were already applied by the handlers, so OK commits nothing further.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If Not m_SaveAutoRedraw Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub
    ''' <summary>
    ''' This behaves exactly like OK. Edits already written into the captions are not rolled back on
    ''' Cancel.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If Not m_SaveAutoRedraw Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub

End Class
End Namespace
