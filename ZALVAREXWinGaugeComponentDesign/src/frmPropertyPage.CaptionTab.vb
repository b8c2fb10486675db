' Handlers of a property-page form edit a gauge control's band and caption items live, with no
' separate apply step. Each handler writes one control's value into the item at the list box's
' selected index, then calls cstRedraw so the control repaints. While InitCaptionItem loads an
' item into the controls, m_CaptionInitFlag is set, so the change events those assignments raise
' do not write back; the band handlers check m_BandInitFlag the same way. Adding a caption puts it
' into the control's Container first, so the name of the site it receives becomes its text and its
' list entry. Each color picker joins the dialog's RGB with the alpha from a separate scroll
' control.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Drawing.Design


Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Private Sub vscBandFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBandFillEndColorAlpha.ValueChanged
        ' The flag is set while band values are loaded into the controls, so programmatic changes
        ' do not write back into the band they came from.
        If Not m_BandInitFlag Then
            ' The band list must have a valid selection, because its index addresses
            ' defMyControl.Bands directly.
            With defMyControl.Bands(lstBandCollection.SelectedIndex)
                ' Only the alpha is replaced and RGB is kept: a fill end color of (255, 10, 20,
                ' 30) with the scroll at 128 becomes (128, 10, 20, 30). FromArgb throws for alpha
                ' outside 0–255, so the scroll range must stay inside it.
                .FillEndColor = Color.FromArgb(Convert.ToInt32(vscBandFillEndColorAlpha.Value), .FillEndColor.R, .FillEndColor.G, .FillEndColor.B)
                ' The swatch button mirrors the stored color, so it shows the new transparency as
                ' well.
                cmdBandFillEndColor.BackColor = .FillEndColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbBandGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBandGradientMode.SelectedIndexChanged
        If Not m_BandInitFlag Then
            ' The combo's item order is stored as the numeric mode, so the item order must line up
            ' with the values GradientMode accepts.
            defMyControl.Bands(lstBandCollection.SelectedIndex).GradientMode = cmbBandGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdBandPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandPicture.Click
        Dim NewDialog As New OpenFileDialog
        ' The second filter entry admits any file, which leaves Image.FromFile to decide whether
        ' the file is a readable image.
        NewDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        NewDialog.RestoreDirectory = True
        If NewDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' An OK result with an empty name changes nothing.
            If NewDialog.FileName <> "" Then
                ' A file that fails to load shows the exception text and leaves both the button
                ' and the band unchanged.
                Try
                    cmdBandPicture.Image = Image.FromFile(NewDialog.FileName)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Exit Sub
                End Try
                ' The button shows the picture even while initializing, but the band is only
                ' updated outside initialization.
                If Not m_BandInitFlag Then
                    defMyControl.Bands(lstBandCollection.SelectedIndex).Picture = cmdBandPicture.Image
                    defMyControl.cstRedraw()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores whether the band picture is drawn with a transparent key color.
    ''' </summary>
    Private Sub chkBandPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBandPictureTransparent.CheckedChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).PictureTransparent = chkBandPictureTransparent.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdBandPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandPictureTransColor.Click
        Dim objColorDialog As New ColorDialog
        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False
        ' The dialog opens on the swatch's current color. This picker does not use a separate
        ' alpha scroll control, unlike the border color.
        objColorDialog.Color = cmdBandPictureTransColor.BackColor
        If objColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBandPictureTransColor.BackColor = objColorDialog.Color
            If Not m_BandInitFlag Then
                defMyControl.Bands(lstBandCollection.SelectedIndex).PictureTransColor = cmdBandPictureTransColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The width is converted to Int32 before it is stored on the selected band.
    ''' </summary>
    Private Sub vscBandBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBandBorderWidth.ValueChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).BorderWidth = Convert.ToInt32(vscBandBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Picks the band border color while keeping the alpha chosen by vscBandBorderColorAlpha.
    ''' </summary>
    Private Sub cmdBandBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandBorderColor.Click
        Dim objColorDialog As New ColorDialog
        Dim TempColor As Color

        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False

        TempColor = cmdBandBorderColor.BackColor
        ' The dialog is seeded with the opaque version of the current color, so only RGB is edited
        ' there.
        objColorDialog.Color = Color.FromArgb(255, TempColor.R, TempColor.G, TempColor.B)
        If objColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' FromArgb(alpha, baseColor) takes RGB from the chosen color and alpha from the
            ' scroll: picking (255, 255, 0, 0) with the scroll at 100 gives (100, 255, 0, 0).
            cmdBandBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscBandBorderColorAlpha.Value), objColorDialog.Color)
            If Not m_BandInitFlag Then
                defMyControl.Bands(lstBandCollection.SelectedIndex).BorderColor = cmdBandBorderColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changes only the alpha of the border color and keeps its RGB.
    ''' </summary>
    Private Sub vscBandBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBandBorderColorAlpha.ValueChanged
        If Not m_BandInitFlag Then
            With defMyControl.Bands(lstBandCollection.SelectedIndex)
                .BorderColor = Color.FromArgb(Convert.ToInt32(vscBandBorderColorAlpha.Value), .BorderColor.R, .BorderColor.G, .BorderColor.B)
                cmdBandBorderColor.BackColor = .BorderColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Stores the shadow width of the selected band and repaints.
    ''' </summary>
    Private Sub vscBandShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBandShadowWidth.ValueChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscBandShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ' "Captions"
    ' -----------------------------------------------------------------
    Private Sub tabCaption_InitValues()
        ' Fills the caption list from defMyControl.Captions in order, so a list index equals a
        ' Captions index, which every caption handler relies on. Setting SelectedIndex to 0 raises
        ' SelectedIndexChanged, which loads the first caption through InitCaptionItem. With no
        ' captions, the editing controls are disabled instead.
        Dim intIndex As Integer
        ' List box containing captions

        If defMyControl.Captions.Count > 0 Then
            ' Add all captions to list
            For intIndex = 0 To (defMyControl.Captions.Count - 1)
                ' Each caption is listed under its site name, so it must already be sited in a
                ' container.
                lstCaptionCollection.Items.Add(defMyControl.Captions(intIndex).Site.Name)
            Next intIndex
            lstCaptionCollection.SelectedIndex = 0
        Else
            EnableCaptionControls(False)
            Exit Sub
        End If

    End Sub

    Private Sub InitCaptionItem()
        ' ------------------------------------------------------
        ' Init controls for current CaptionItem
        ' ------------------------------------------------------
        Dim objCaptionItem As CaptionItem

        ' Raised before any control is assigned, so every change event fired by the assignments
        ' below skips writing back into the caption.
        m_CaptionInitFlag = True
        ' With no selection (-1), or an index past the list, nothing loads and the controls keep
        ' their previous values.
        If lstCaptionCollection.SelectedIndex >= 0 And lstCaptionCollection.SelectedIndex < lstCaptionCollection.Items.Count Then

            objCaptionItem = defMyControl.Captions(lstCaptionCollection.SelectedIndex)

            txtCaptionText.Text = objCaptionItem.Text
            ' Each control's range must admit the caption's stored value, because the assignment
            ' copies it unchecked.
            vscCaptionX.Value = objCaptionItem.X
            vscCaptionY.Value = objCaptionItem.Y
            vscCaptionWidth.Value = objCaptionItem.Width
            vscCaptionHeight.Value = objCaptionItem.Height
            vscCaptionAngle.Value = objCaptionItem.Angle
            cmbCaptionAlignMode.SelectedIndex = objCaptionItem.AlignMode

            ' The preview label shows the caption text in its font. Assigning the font raises
            ' FontChanged, which the flag keeps from storing it again.
            lblCaptionFontExample.Text = txtCaptionText.Text
            lblCaptionFontExample.Font = objCaptionItem.Font
            ' Centers the preview in its group box: a group 200 wide with a label 80 wide gives
            ' Left = 100 − 40 = 60.
            lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2)
            lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2)

            ' Color, Shadow and Background
            cmdCaptionColor.BackColor = objCaptionItem.Color
            ' The alpha control is loaded from the stored color's A, so it stays in step with the
            ' swatch above.
            vscCaptionColorAlpha.Value = objCaptionItem.Color.A
            cmbCaptionStyle.SelectedIndex = objCaptionItem.Style

            vscCaptionShadowWidth.Value = objCaptionItem.ShadowWidth

            cmdCaptionBackFillStartColor.BackColor = objCaptionItem.BackFillStartColor
            vscCaptionBackFillStartColorAlpha.Value = objCaptionItem.BackFillStartColor.A
            cmdCaptionBackFillEndColor.BackColor = objCaptionItem.BackFillEndColor
            vscCaptionBackFillEndColorAlpha.Value = objCaptionItem.BackFillEndColor.A
            cmbCaptionBackGradientMode.SelectedIndex = objCaptionItem.BackGradientMode

            vscCaptionBackShadowWidth.Value = objCaptionItem.BackShadowWidth

            ' Border
            vscCaptionBorderWidth.Value = objCaptionItem.BorderWidth
            cmdCaptionBorderColor.BackColor = objCaptionItem.BorderColor
            vscCaptionBorderColorAlpha.Value = objCaptionItem.BorderColor.A

            ' Drops the local reference only; the caption stays in defMyControl.Captions.
            objCaptionItem = Nothing
        End If
        ' Cleared only after every control is loaded, so later user edits write through again.
        m_CaptionInitFlag = False

    End Sub

    ''' <summary>
    ''' Enables or disables every caption editing control. cmdCaptionAdd is not among them, so a
    ''' caption can still be added when the list is empty.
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

    Private Sub lstCaptionCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCaptionCollection.SelectedIndexChanged
        ' Any change of selection, including the ones made by add and remove, reloads the controls
        ' from the newly selected caption.
        InitCaptionItem()
    End Sub

    Private Sub cmdCaptionAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionAdd.Click
        ' The new caption is added to the control's Container before anything else, because the
        ' site that gives it a name is only available after that.
        Dim objCaption As New CaptionItem

        defMyControl.Container.Add(objCaption)
        ' The default text is the site name, which is also the list entry added below.
        objCaption.Text = objCaption.Site.Name
        defMyControl.Captions.Add(objCaption)
        ' A count of 1 means the list was empty and the controls were disabled, so they are
        ' switched back on.
        If defMyControl.Captions.Count = 1 Then
            EnableCaptionControls(True)
        End If

        lstCaptionCollection.Items.Add(objCaption.Site.Name)
        ' Selecting the new last entry raises SelectedIndexChanged, which loads its values into
        ' the controls.
        lstCaptionCollection.SelectedIndex = (lstCaptionCollection.Items.Count - 1)

        defMyControl.cstRedraw()

    End Sub

    Private Sub cmdCaptionRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionRemove.Click
        Dim intIndex As Integer
        Dim objCaption As CaptionItem

        ' The index is saved first, because removing the list entry changes SelectedIndex.
        intIndex = lstCaptionCollection.SelectedIndex
        ' The caption and its site are removed before the list entry. Until then SelectedIndex
        ' still points at the same position in both lists.
        objCaption = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
        defMyControl.Captions.RemoveAt(lstCaptionCollection.SelectedIndex)
        defMyControl.Container.Remove(objCaption)

        lstCaptionCollection.Items.RemoveAt(lstCaptionCollection.SelectedIndex)
        lstCaptionCollection.Refresh()

        ' Select another caption
        If intIndex >= defMyControl.Captions.Count Then
            intIndex = defMyControl.Captions.Count - 1
        End If
        lstCaptionCollection.SelectedIndex = intIndex
        ' With no captions left, the controls are disabled so no handler indexes an empty
        ' collection.
        If defMyControl.Captions.Count = 0 Then
            EnableCaptionControls(False)
        End If
        defMyControl.cstRedraw()
    End Sub

    Private Sub txtCaptionText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCaptionText.TextChanged
        If Not m_CaptionInitFlag Then
            ' The text is stored and redrawn first, then the preview label is updated and
            ' re-centered with the same formula InitCaptionItem uses.
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Text = txtCaptionText.Text
            defMyControl.cstRedraw()

            lblCaptionFontExample.Text = txtCaptionText.Text
            lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2)
            lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2)
        End If
    End Sub

    ''' <summary>
    ''' Stores the X position of the selected caption from the scroll value and repaints.
    ''' </summary>
    Private Sub vscCaptionX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionX.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).X = Convert.ToInt32(vscCaptionX.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionY.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Y = Convert.ToInt32(vscCaptionY.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Width = Convert.ToInt32(vscCaptionWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionHeight.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Height = Convert.ToInt32(vscCaptionHeight.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Stores the angle as an Int32 on the selected caption.
    ''' </summary>
    Private Sub vscCaptionAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionAngle.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Angle = Convert.ToInt32(vscCaptionAngle.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The align mode is stored as the combo's index, so the combo's item order fixes the numeric
    ''' mode.
    ''' </summary>
    Private Sub cmbCaptionAlignMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionAlignMode.SelectedIndexChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).AlignMode = cmbCaptionAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionFont.Click
        Dim FontDialog1 As New FontDialog
        ' The dialog starts from the preview label's font, which InitCaptionItem set from the
        ' caption.
        FontDialog1.Font = lblCaptionFontExample.Font

        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The caption is not written here. Assigning the label's font raises FontChanged, and
            ' lblCaptionFontExample_FontChanged stores it in the caption and redraws.
            lblCaptionFontExample.Font = FontDialog1.Font
            lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2)
            lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2)
        End If

    End Sub

    ''' <summary>
    ''' The preview label's font is the path by which a new font reaches the selected caption;
    ''' during initialization the flag stops the loaded font from being stored again.
    ''' </summary>
    Private Sub lblCaptionFontExample_FontChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCaptionFontExample.FontChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Font = lblCaptionFontExample.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionColor.Click
        Dim objColorDialog As New ColorDialog
        Dim TempColor As Color
        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False

        TempColor = cmdCaptionColor.BackColor
        ' Seeds the dialog with the opaque RGB of the swatch, the same as the other caption color
        ' pickers.
        objColorDialog.Color = Color.FromArgb(255, TempColor.R, TempColor.G, TempColor.B)
        If objColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The picked RGB is joined with the current alpha scroll value, so transparency
            ' survives a new color pick.
            cmdCaptionColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionColorAlpha.Value), objColorDialog.Color)
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).Color = cmdCaptionColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscCaptionColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                ' Replaces only the alpha of the caption color, for example (255, 0, 0, 255) with
                ' the scroll at 64 becomes (64, 0, 0, 255).
                .Color = Color.FromArgb(Convert.ToInt32(vscCaptionColorAlpha.Value), .Color.R, .Color.G, .Color.B)
                cmdCaptionColor.BackColor = .Color
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionStyle.SelectedIndexChanged
        If Not m_CaptionInitFlag Then
            ' The style is stored as the combo index, in the same way as the align and gradient
            ' modes.
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Style = cmbCaptionStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionShadowWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscCaptionShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillStartColor.Click
        Dim objColorDialog As New ColorDialog
        Dim TempColor As Color
        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False
        TempColor = cmdCaptionBackFillStartColor.BackColor
        objColorDialog.Color = Color.FromArgb(255, TempColor.R, TempColor.G, TempColor.B)
        If objColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The back fill start color takes RGB from the dialog and alpha from its own scroll
            ' control.
            cmdCaptionBackFillStartColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), objColorDialog.Color)
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillStartColor = cmdCaptionBackFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                ' Changes only the alpha of the back fill start color and leaves its RGB as it
                ' was.
                .BackFillStartColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), .BackFillStartColor.R, .BackFillStartColor.G, .BackFillStartColor.B)
                cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
        Dim objColorDialog As New ColorDialog
        Dim TempColor As Color

        objColorDialog.AllowFullOpen = True
        objColorDialog.ShowHelp = False
        TempColor = cmdCaptionBackFillEndColor.BackColor
        objColorDialog.Color = Color.FromArgb(255, TempColor.R, TempColor.G, TempColor.B)

        If objColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The back fill end color is set like the start color, with alpha from
            ' vscCaptionBackFillEndColorAlpha.
            cmdCaptionBackFillEndColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), objColorDialog.Color)
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillEndColor = cmdCaptionBackFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                .BackFillEndColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), .BackFillEndColor.R, .BackFillEndColor.G, .BackFillEndColor.B)
                cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If Not m_CaptionInitFlag Then
            ' The back gradient mode is stored as the combo index and redrawn.
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            ' The back shadow width is converted with CInt before it is stored.
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackShadowWidth = CInt(vscCaptionBackShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
        Dim objColorDialog As New ColorDialog
        Dim TempColor As System.Drawing.Color

        ' Configures and shows the dialog inside one With block. Inside it, .Color refers to the
        ' dialog's color, not to the caption's color.
        With objColorDialog
            .AllowFullOpen = True
            .ShowHelp = False

            TempColor = cmdCaptionBorderColor.BackColor

            .Color = System.Drawing.Color.FromArgb(255, TempColor.R, TempColor.G, TempColor.B)

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The result combines the dialog's RGB with the border alpha scroll value.
                cmdCaptionBorderColor.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(vscCaptionBorderColorAlpha.Value), .Color)
                If Not m_CaptionInitFlag Then
                    defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderColor = cmdCaptionBorderColor.BackColor
                    defMyControl.cstRedraw()
                End If
            End If
        End With
    End Sub

    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                ' Changes only the alpha of the caption border color and mirrors the result on the
                ' swatch.
                .BorderColor = System.Drawing.Color.FromArgb(Convert.ToInt32(vscCaptionBorderColorAlpha.Value), .BorderColor.R, .BorderColor.G, .BorderColor.B)
                cmdCaptionBorderColor.BackColor = .BorderColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            ' Stores the border width of the selected caption and repaints.
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderWidth = CInt(vscCaptionBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' AutoRedraw is written back only when the saved setting was False; when it was True, the
        ' control's current value is left as it is.
        If Not m_SaveAutoRedraw Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel runs the same steps as OK. Edits were already written into the items as they were
        ' made, and nothing here restores earlier values.
        If Not m_SaveAutoRedraw Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Me.Close()
    End Sub


End Class
