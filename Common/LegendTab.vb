Namespace Design

''' <summary>
''' The Legend tab of a property page: the same 30 controls on each page that has one. The page
''' gives defMyControl (with Legends, Container and cstRedraw), m_LegendInitFlag and the part's
''' LegendItem; each part links this file into its own frmPropertyPage.
''' </summary>
Partial Public Class frmPropertyPage

    Private Sub tabLegend_InitValues()
        ' The list is filled from the control's legends, or the editing controls are disabled when
        ' there are none.
        If defMyControl.Legends.Count > 0 Then
            For i As Integer = 0 To defMyControl.Legends.Count - 1
                lstLegendCollection.Items.Add(defMyControl.Legends(i).Site.Name)
            Next
            lstLegendCollection.SelectedIndex = 0
        Else
            EnableLegendControls(False)
        End If
        m_LegendInitFlag = False
    End Sub

    Private Sub InitLegendItem()
        ' Guards the legend handlers while the selected legend's fields are filled.
        m_LegendInitFlag = True
        If lstLegendCollection.SelectedIndex >= 0 And lstLegendCollection.SelectedIndex < lstLegendCollection.Items.Count Then
            With defMyControl.Legends(lstLegendCollection.SelectedIndex)
                vscLegendX.Value = .X
                vscLegendY.Value = .Y
                vscLegendWidth.Value = .Width
                vscLegendHeight.Value = .Height
                txtLegendText.Text = .Text
                cmbLegendTextAlign.SelectedIndex = .TextAlign
                vscLegendTextXOffset.Value = .TextXOffset
                vscLegendTextYOffset.Value = .TextYOffset
                cmdLegendTextColor.BackColor = .TextColor
                cmdLegendFillStartColor.BackColor = .FillStartColor
                vscLegendFillStartColorAlpha.Value = .FillStartColor.A
                cmdLegendFillEndColor.BackColor = .FillEndColor
                vscLegendFillEndColorAlpha.Value = .FillEndColor.A
                cmbLegendGradientMode.SelectedIndex = .GradientMode
                vscLegendBorderWidth.Value = .BorderWidth
                cmdLegendBorderColor.BackColor = .BorderColor
                vscLegendBorderColorAlpha.Value = .BorderColor.A
                vscLegendShadowWidth.Value = .ShadowWidth
                cmdLegendPicture.Image = .Picture
                chkLegendPictureTransparent.Checked = .PictureTransparent
                cmdLegendPictureTransColor.BackColor = .PictureTransColor
            End With
        End If
        m_LegendInitFlag = False
    End Sub

    ''' <summary>cmdLegendAdd is not in this list, so a legend can be added when none exists.</summary>
    Private Sub EnableLegendControls(ByVal Flag As Boolean)
        vscLegendX.Enabled = Flag
        vscLegendY.Enabled = Flag
        vscLegendWidth.Enabled = Flag
        vscLegendHeight.Enabled = Flag
        txtLegendText.Enabled = Flag
        cmbLegendTextAlign.Enabled = Flag
        cmdLegendTextFont.Enabled = Flag
        vscLegendTextXOffset.Enabled = Flag
        vscLegendTextYOffset.Enabled = Flag
        cmdLegendTextColor.Enabled = Flag
        cmdLegendFillStartColor.Enabled = Flag
        vscLegendFillStartColorAlpha.Enabled = Flag
        cmdLegendFillEndColor.Enabled = Flag
        vscLegendFillEndColorAlpha.Enabled = Flag
        cmbLegendGradientMode.Enabled = Flag
        vscLegendBorderWidth.Enabled = Flag
        cmdLegendBorderColor.Enabled = Flag
        vscLegendBorderColorAlpha.Enabled = Flag
        vscLegendShadowWidth.Enabled = Flag
        cmdLegendPicture.Enabled = Flag
        chkLegendPictureTransparent.Enabled = Flag
        cmdLegendPictureTransColor.Enabled = Flag
        cmdLegendRemove.Enabled = Flag
    End Sub

    ''' <summary>The selected legend; every handler below needs one selected.</summary>
    Private ReadOnly Property SelectedLegend() As LegendItem
        Get
            Return defMyControl.Legends(lstLegendCollection.SelectedIndex)
        End Get
    End Property

    ''' <summary>
    ''' Opens a colour dialog at the button's colour made opaque, as ColorDialog has no alpha, and
    ''' returns the chosen colour with the alpha of the up-down control, or Nothing on Cancel.
    ''' </summary>
    Private Function PickLegendColor(ByVal Button As Button, ByVal Alpha As Integer) As Color?
        Dim dlg As New ColorDialog
        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = Color.FromArgb(255, Button.BackColor)
        If dlg.ShowDialog() <> DialogResult.OK Then Return Nothing
        Button.BackColor = Color.FromArgb(Alpha, dlg.Color)
        Return Button.BackColor
    End Function

    Private Sub lstLegendCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstLegendCollection.SelectedIndexChanged
        InitLegendItem()
    End Sub

    Private Sub cmdLegendAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendAdd.Click
        Dim CurrentItem As LegendItem = New LegendItem
        ' The container gives the legend its Site and Name before the list needs them.
        defMyControl.Container.Add(CurrentItem)
        defMyControl.Legends.Add(CurrentItem)
        If defMyControl.Legends.Count = 1 Then
            EnableLegendControls(True)
        End If
        lstLegendCollection.Items.Add(CurrentItem.Site.Name)
        lstLegendCollection.SelectedIndex = lstLegendCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdLegendRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendRemove.Click
        Dim NewIndex As Integer = lstLegendCollection.SelectedIndex
        Dim CurrentItem As LegendItem = SelectedLegend
        defMyControl.Legends.RemoveAt(lstLegendCollection.SelectedIndex)
        defMyControl.Container.Remove(CurrentItem)
        lstLegendCollection.Items.RemoveAt(lstLegendCollection.SelectedIndex)
        lstLegendCollection.Refresh()
        ' Keeps the selection at the same place, or on the new last legend; -1 when none is left.
        If NewIndex >= defMyControl.Legends.Count Then NewIndex = defMyControl.Legends.Count - 1
        lstLegendCollection.SelectedIndex = NewIndex
        If defMyControl.Legends.Count = 0 Then
            EnableLegendControls(False)
        End If
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscLegendX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendX.ValueChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.X = Convert.ToDouble(vscLegendX.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendY.ValueChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.Y = Convert.ToDouble(vscLegendY.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendWidth.ValueChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.Width = Convert.ToInt32(vscLegendWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendHeight.ValueChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.Height = Convert.ToInt32(vscLegendHeight.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtLegendText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLegendText.TextChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.Text = txtLegendText.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbLegendTextAlign_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLegendTextAlign.SelectedIndexChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.TextAlign = cmbLegendTextAlign.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>No control shows this font: the dialog starts from the legend's and writes to it.</summary>
    Private Sub cmdLegendTextFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendTextFont.Click
        Dim dlg As New FontDialog
        dlg.Font = SelectedLegend.TextFont
        If dlg.ShowDialog() = DialogResult.OK Then
            SelectedLegend.TextFont = dlg.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendTextXOffset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendTextXOffset.ValueChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.TextXOffset = Convert.ToInt32(vscLegendTextXOffset.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendTextYOffset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendTextYOffset.ValueChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.TextYOffset = Convert.ToInt32(vscLegendTextYOffset.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdLegendTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendTextColor.Click
        Dim c As Color? = PickLegendColor(cmdLegendTextColor, 255)
        If c.HasValue AndAlso m_LegendInitFlag = False Then
            SelectedLegend.TextColor = c.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>A fill colour replaces the legend's picture, as on the other tabs.</summary>
    Private Sub cmdLegendFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendFillStartColor.Click
        Dim c As Color? = PickLegendColor(cmdLegendFillStartColor, Convert.ToInt32(vscLegendFillStartColorAlpha.Value))
        If c.HasValue AndAlso m_LegendInitFlag = False Then
            If cmdLegendPicture.Image IsNot Nothing Then cmdLegendPicture.Image.Dispose()
            cmdLegendPicture.Image = Nothing
            SelectedLegend.Picture = Nothing
            SelectedLegend.FillStartColor = c.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdLegendFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendFillEndColor.Click
        Dim c As Color? = PickLegendColor(cmdLegendFillEndColor, Convert.ToInt32(vscLegendFillEndColorAlpha.Value))
        If c.HasValue AndAlso m_LegendInitFlag = False Then
            If cmdLegendPicture.Image IsNot Nothing Then cmdLegendPicture.Image.Dispose()
            cmdLegendPicture.Image = Nothing
            SelectedLegend.Picture = Nothing
            SelectedLegend.FillEndColor = c.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>The alpha handlers keep the colour's RGB and show the result on the button.</summary>
    Private Sub vscLegendFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendFillStartColorAlpha.ValueChanged
        If m_LegendInitFlag = False Then
            With SelectedLegend
                .FillStartColor = Color.FromArgb(Convert.ToInt32(vscLegendFillStartColorAlpha.Value), .FillStartColor)
                cmdLegendFillStartColor.BackColor = .FillStartColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendFillEndColorAlpha.ValueChanged
        If m_LegendInitFlag = False Then
            With SelectedLegend
                .FillEndColor = Color.FromArgb(Convert.ToInt32(vscLegendFillEndColorAlpha.Value), .FillEndColor)
                cmdLegendFillEndColor.BackColor = .FillEndColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbLegendGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLegendGradientMode.SelectedIndexChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.GradientMode = cmbLegendGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendBorderWidth.ValueChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.BorderWidth = Convert.ToInt32(vscLegendBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdLegendBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendBorderColor.Click
        Dim c As Color? = PickLegendColor(cmdLegendBorderColor, Convert.ToInt32(vscLegendBorderColorAlpha.Value))
        If c.HasValue AndAlso m_LegendInitFlag = False Then
            SelectedLegend.BorderColor = c.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendBorderColorAlpha.ValueChanged
        If m_LegendInitFlag = False Then
            With SelectedLegend
                .BorderColor = Color.FromArgb(Convert.ToInt32(vscLegendBorderColorAlpha.Value), .BorderColor)
                cmdLegendBorderColor.BackColor = .BorderColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscLegendShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscLegendShadowWidth.ValueChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.ShadowWidth = Convert.ToInt32(vscLegendShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdLegendPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendPicture.Click
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        dlg.RestoreDirectory = True
        If dlg.ShowDialog() = DialogResult.OK AndAlso dlg.FileName <> "" Then
            Dim aImage As Image = LoadPicture(dlg.FileName)
            If aImage Is Nothing Then Exit Sub
            If cmdLegendPicture.Image IsNot Nothing Then cmdLegendPicture.Image.Dispose()
            cmdLegendPicture.Image = aImage
            If m_LegendInitFlag = False Then
                SelectedLegend.Picture = cmdLegendPicture.Image
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub chkLegendPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLegendPictureTransparent.CheckedChanged
        If m_LegendInitFlag = False Then
            SelectedLegend.PictureTransparent = chkLegendPictureTransparent.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdLegendPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegendPictureTransColor.Click
        Dim c As Color? = PickLegendColor(cmdLegendPictureTransColor, 255)
        If c.HasValue AndAlso m_LegendInitFlag = False Then
            SelectedLegend.PictureTransColor = c.Value
            defMyControl.cstRedraw()
        End If
    End Sub

End Class

End Namespace
