Namespace Design

''' <summary>
''' The general and appearance handlers of the Caption tab: the same controls on each page that has
''' one. The page gives defMyControl (with Captions, Container and cstRedraw), m_CaptionInitFlag and
''' the part's CaptionItem, and its own handlers for the caption's back and border; each part links
''' this file into its own frmPropertyPage.
''' </summary>
Partial Public Class frmPropertyPage

#Region "Caption"

    Private Sub tabCaption_InitValues()
        ' Rows are appended without clearing, so this runs once, on an empty list. Every caption
        ' must be sited.
        If defMyControl.Captions.Count > 0 Then
            For i As Integer = 0 To defMyControl.Captions.Count - 1
                lstCaptionCollection.Items.Add(defMyControl.Captions(i).Site.Name)
            Next
            lstCaptionCollection.SelectedIndex = 0
        Else
            EnableCaptionControls(False)
        End If
        m_CaptionInitFlag = False
    End Sub

    ''' <summary>
    ''' While m_CaptionInitFlag is True, the Caption handlers ignore the events fired by loading,
    ''' the sample label's FontChanged included.
    ''' </summary>
    Private Sub InitCaptionItem()
        m_CaptionInitFlag = True
        If lstCaptionCollection.SelectedIndex >= 0 And lstCaptionCollection.SelectedIndex < lstCaptionCollection.Items.Count Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                txtCaptionText.Text = .Text
                vscCaptionX.Value = .X
                vscCaptionY.Value = .Y
                vscCaptionWidth.Value = .Width
                vscCaptionHeight.Value = .Height
                vscCaptionAngle.Value = .Angle
                cmbCaptionAlignMode.SelectedIndex = .AlignMode
                lblCaptionFontExample.Text = txtCaptionText.Text
                lblCaptionFontExample.Font = .Font
                lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2)
                lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2)
                cmdCaptionColor.BackColor = .Color
                vscCaptionColorAlpha.Value = .Color.A
                cmbCaptionStyle.SelectedIndex = .Style
                vscCaptionShadowWidth.Value = .ShadowWidth
                cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
                vscCaptionBackFillStartColorAlpha.Value = .BackFillStartColor.A
                cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
                vscCaptionBackFillEndColorAlpha.Value = .BackFillEndColor.A
                cmbCaptionBackGradientMode.SelectedIndex = .BackGradientMode
                vscCaptionBackShadowWidth.Value = .BackShadowWidth
                vscCaptionBorderWidth.Value = .BorderWidth
                cmdCaptionBorderColor.BackColor = .BorderColor
                vscCaptionBorderColorAlpha.Value = .BorderColor.A
            End With
        End If
        m_CaptionInitFlag = False
    End Sub

    ''' <summary>
    ''' The Add button is not in this list, so a caption can always be added even when none exist.
    ''' </summary>
    Private Sub EnableCaptionControls(ByVal Flag As Boolean)
        txtCaptionText.Enabled = Flag
        vscCaptionX.Enabled = Flag
        vscCaptionY.Enabled = Flag
        vscCaptionWidth.Enabled = Flag
        vscCaptionHeight.Enabled = Flag
        vscCaptionAngle.Enabled = Flag
        cmbCaptionAlignMode.Enabled = Flag
        cmdCaptionFont.Enabled = Flag
        lblCaptionFontExample.Enabled = Flag
        cmdCaptionColor.Enabled = Flag
        vscCaptionColorAlpha.Enabled = Flag
        cmbCaptionStyle.Enabled = Flag
        vscCaptionShadowWidth.Enabled = Flag
        cmdCaptionBackFillStartColor.Enabled = Flag
        vscCaptionBackFillStartColorAlpha.Enabled = Flag
        cmdCaptionBackFillEndColor.Enabled = Flag
        vscCaptionBackFillEndColorAlpha.Enabled = Flag
        cmbCaptionBackGradientMode.Enabled = Flag
        vscCaptionBackShadowWidth.Enabled = Flag
        vscCaptionBorderWidth.Enabled = Flag
        cmdCaptionBorderColor.Enabled = Flag
        vscCaptionBorderColorAlpha.Enabled = Flag
        cmdCaptionRemove.Enabled = Flag
    End Sub

    ''' <summary>
    ''' Captions and the list box are kept in the same order, because every handler uses the list's
    ''' SelectedIndex as the Captions index.
    ''' </summary>
    Private Sub cmdCaptionAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionAdd.Click
        ' Cria um novo objeto.
        Dim Item As CaptionItem
        ' Adding to Container sites the component, and that site is what gives Item.Site.Name its
        ' value. Reading Site.Name before the Add would fail on a null Site.
        Item = New CaptionItem
        ' Adiciona o objeto criado ao objeto Container.
        defMyControl.Container.Add(Item)
        ' Define o texto do item.
        Item.Text = Item.Site.Name
        ' Adiciona o item a coleção.
        defMyControl.Captions.Add(Item)


        ' Habilita os controles.
        If defMyControl.Captions.Count = 1 Then
            ' This runs only when the collection goes from empty to one item; later adds find the
            ' controls already enabled.
            EnableCaptionControls(True)
        End If

        ' Adiciona o item a lista de itens.
        lstCaptionCollection.Items.Add(Item.Site.Name)
        ' Define o índice selecionado.
        lstCaptionCollection.SelectedIndex = lstCaptionCollection.Items.Count - 1
        ' Setting SelectedIndex above raises SelectedIndexChanged, which loads the new item into
        ' the controls before this redraw.
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Also raised from code when Add and Remove set SelectedIndex.
    ''' </summary>
    Private Sub lstCaptionCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCaptionCollection.SelectedIndexChanged
        InitCaptionItem()
    End Sub

    ''' <summary>
    ''' Needs a selected item. The list index is used directly as the Captions index, so both must
    ''' be removed at the same position.
    ''' </summary>
    Private Sub cmdCaptionRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionRemove.Click
        Dim iRemove As Integer
        Dim CaptionItem As CaptionItem
        ' Saved before removal, because removing the item changes SelectedIndex.
        iRemove = lstCaptionCollection.SelectedIndex


        CaptionItem = defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
        defMyControl.Captions.RemoveAt(lstCaptionCollection.SelectedIndex)
        ' Also take the item out of Container so the designer no longer holds the removed
        ' component.
        defMyControl.Container.Remove(CaptionItem)

        lstCaptionCollection.Items.RemoveAt(lstCaptionCollection.SelectedIndex)
        lstCaptionCollection.Refresh()

        ' Keeps the selection on the same slot, or on the new last slot if the last item was
        ' removed. With 3 items and index 2 removed, 1 is selected. If the only item was removed,
        ' this gives -1, which clears the selection.
        If iRemove >= defMyControl.Captions.Count Then iRemove = defMyControl.Captions.Count - 1
        lstCaptionCollection.SelectedIndex = iRemove

        If defMyControl.Captions.Count = 0 Then
            EnableCaptionControls(False)
        End If
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Also copies the text to the font sample label, so the sample shows the caption's own text.
    ''' </summary>
    Private Sub txtCaptionText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCaptionText.TextChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Text = txtCaptionText.Text
            defMyControl.cstRedraw()
            lblCaptionFontExample.Text = txtCaptionText.Text
            ' Centres the sample inside the group box. With a group width of 200 and a label width
            ' of 60, Left is 70.
            lblCaptionFontExample.Left = CInt((grpCaptionFont.Width / 2) - (lblCaptionFontExample.Width / 2))
            lblCaptionFontExample.Top = CInt((grpCaptionFont.Height / 2) - (lblCaptionFontExample.Height / 2))
        End If
    End Sub

    Private Sub vscCaptionX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionX.ValueChanged
        If m_CaptionInitFlag = False Then
            ' Convert.ToInt32 rounds the Decimal value to the nearest integer, with halves going
            ' to the even number.
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).X = Convert.ToInt32(vscCaptionX.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionY.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Y = Convert.ToInt32(vscCaptionY.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Width = Convert.ToInt32(vscCaptionWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionHeight_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionHeight.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Height = Convert.ToInt32(vscCaptionHeight.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionAngle.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Angle = Convert.ToInt32(vscCaptionAngle.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionAlignMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionAlignMode.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            ' The index is stored as the value, so the order of the combo items must match the
            ' values AlignMode accepts. The same applies to Style and BackGradientMode.
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).AlignMode = cmbCaptionAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The item is not changed here. Assigning the label's Font raises FontChanged, and that
    ''' handler stores the font and redraws.
    ''' </summary>
    Private Sub cmdCaptionFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionFont.Click
        Dim dlg As FontDialog
        dlg = New FontDialog()
        dlg.Font = lblCaptionFontExample.Font
        If dlg.ShowDialog = DialogResult.OK Then
            lblCaptionFontExample.Font = dlg.Font
            ' The new font changes the label's size, so it is centred again.
            lblCaptionFontExample.Left = CInt((grpCaptionFont.Width / 2) - (lblCaptionFontExample.Width / 2))
            lblCaptionFontExample.Top = CInt((grpCaptionFont.Height / 2) - (lblCaptionFontExample.Height / 2))
        End If
    End Sub

    ''' <summary>
    ''' The label's font is the only path by which a font reaches the item, so FontChanged must stay
    ''' the place where it is stored.
    ''' </summary>
    Private Sub lblCaptionFontExample_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCaptionFontExample.FontChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Font = lblCaptionFontExample.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionColor.Click
        Dim Dlg As ColorDialog
        Dlg = New ColorDialog
        Dlg.AllowFullOpen = True
        Dlg.ShowHelp = False
        ' ColorDialog works on RGB only. It gets the current colour at full opacity, and the alpha
        ' is kept separately in the up-down control.
        Dlg.Color = Color.FromArgb(255, cmdCaptionColor.BackColor.R, cmdCaptionColor.BackColor.G, cmdCaptionColor.BackColor.B)
        If (Dlg.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
            ' Combines the RGB picked in the dialog with the current alpha. The alpha must be
            ' within 0–255 or FromArgb throws.
            cmdCaptionColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionColorAlpha.Value), Dlg.Color)
            If m_CaptionInitFlag = False Then
                defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Color = cmdCaptionColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changes only the alpha and keeps the item's RGB. For example, colour (255,10,20,30) with
    ''' alpha 128 becomes (128,10,20,30).
    ''' </summary>
    Private Sub vscCaptionColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then

            Dim ThisItem As CaptionItem = defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
            ThisItem.Color = Color.FromArgb(Convert.ToInt32(vscCaptionColorAlpha.Value), ThisItem.Color.R, ThisItem.Color.G, ThisItem.Color.B)

            ' The button's BackColor is treated as the colour the dialog starts from, so it is
            ' kept equal to the item's colour.
            cmdCaptionColor.BackColor = ThisItem.Color
            ThisItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionStyle.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Style = cmbCaptionStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionShadowWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscCaptionShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

#End Region

End Class

End Namespace
