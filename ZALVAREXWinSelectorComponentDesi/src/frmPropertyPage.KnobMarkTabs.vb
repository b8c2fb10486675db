' Keeps the property page's editors and the designed Selector held in defMyControl in step, for
' the selection caption line, knob and rotor, mark and caption tabs. The InitValues routines copy
' the Selector's current settings into the editors. Each tab has its own init flag, raised while
' the editors are filled so that the change events fired by that filling do not write back. The
' event handlers then push every user edit straight into the control. Colours are split between a
' colour button showing the whole colour and a scroll bar holding its alpha, and the two are
' recombined on each change. The caption list is kept in the same index order as
' defMyControl.Captions.
#Region "Imports"

Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Drawing.Text
Imports ZALVAREX.Win.SelectorComponent

#End Region

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "Event Procedures"

#Region "Tab Selection"

''' <summary>
''' Writes the second caption-line point's X offset into the selection picked in
''' lstSelectionCollection and repaints at once. While m_SelectionInitFlag is set, the editor is
''' being filled from that selection, so the value is not written back. The list's selected index is
''' used directly as the Selections index, so the two must share the same order.
''' </summary>
Private Sub vscSelectionCaptionLinePt2OffsetX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionLinePt2OffsetX.ValueChanged
    If Not m_SelectionInitFlag Then
        defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionLinePoint2OffsetsetX = Convert.ToInt32(vscSelectionCaptionLinePt2OffsetX.Value)
        defMyControl.cstRedraw()
    End If
End Sub

''' <summary>
''' Y counterpart of the point 2 handler above. The property name is used exactly as the Selections
''' item exposes it.
''' </summary>
Private Sub vscSelectionCaptionLinePt2OffsetY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionLinePt2OffsetY.ValueChanged
    If Not m_SelectionInitFlag Then
        defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionLinePoint2OffsetsetY = Convert.ToInt32(vscSelectionCaptionLinePt2OffsetY.Value)
        defMyControl.cstRedraw()
    End If
End Sub

''' <summary>
''' Point 3 X offset, written to the selected selection and redrawn. It is skipped while the tab is
''' being filled.
''' </summary>
Private Sub vscSelectionCaptionLinePt3OffsetX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionLinePt3OffsetX.ValueChanged
    If Not m_SelectionInitFlag Then
        defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionLinePoint3OffsetsetX = Convert.ToInt32(vscSelectionCaptionLinePt3OffsetX.Value)
        defMyControl.cstRedraw()
    End If
End Sub

''' <summary>
''' Point 3 Y offset, with the same guard, target and redraw as the other offset handlers.
''' </summary>
Private Sub vscSelectionCaptionLinePt3OffsetY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionLinePt3OffsetY.ValueChanged
    If Not m_SelectionInitFlag Then
        defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionLinePoint3OffsetsetY = Convert.ToInt32(vscSelectionCaptionLinePt3OffsetY.Value)
        defMyControl.cstRedraw()
    End If
End Sub

''' <summary>
''' Seeds the dialog with the button's current colour, alpha included. On OK the button becomes the
''' holder of the value: its BackColor changes even during initialisation, while the selection's
''' CaptionLineColor is set and redrawn only outside it. Cancel leaves both unchanged. No alpha
''' scroll bar takes part here, unlike the knob and mark colours.
''' </summary>
Private Sub cmdSelectionCaptionLineColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionCaptionLineColor.Click
    Dim objColorDialog As New ColorDialog()
    objColorDialog.AllowFullOpen = True
    objColorDialog.ShowHelp = False
    objColorDialog.Color = cmdSelectionCaptionLineColor.BackColor
    If objColorDialog.ShowDialog() = DialogResult.OK Then
        cmdSelectionCaptionLineColor.BackColor = objColorDialog.Color
        If Not m_SelectionInitFlag Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionLineColor = cmdSelectionCaptionLineColor.BackColor
            defMyControl.cstRedraw()
        End If
    End If
End Sub

''' <summary>
''' Caption line width for the selected selection, converted to Int32, stored and redrawn.
''' </summary>
Private Sub vscSelectionCaptionLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionLineWidth.ValueChanged
    If Not m_SelectionInitFlag Then
        defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionLineWidth = Convert.ToInt32(vscSelectionCaptionLineWidth.Value)
        defMyControl.cstRedraw()
    End If
End Sub

#End Region

#Region "Tab Knob"

''' <summary>
''' Copies every knob and rotor property of the Selector into the tab's editors. m_KnobInitFlag is
''' raised first and lowered last because each assignment below fires that editor's change event.
''' With the flag down, those handlers would write the value just read back into the control, and
''' the alpha handlers would rebuild colours while loading is still under way. Combo indexes are
''' assigned straight from the property values, so each combo's item order must match the values it
''' stands for.
''' </summary>
Private Sub tabKnob_InitValues()
    Dim objSelector As Selector

    m_KnobInitFlag = True

    objSelector = defMyControl

    cmbKnobShape.SelectedIndex() = objSelector.KnobShape
    vscKnobWidth.Value() = objSelector.KnobWidth
    vscKnobLength.Value() = objSelector.KnobLength

    cmdKnobFillStartColor.BackColor() = objSelector.KnobFillStartColor
    ' Each fill colour is split in two: the button shows the whole colour and the scroll bar holds
    ' its alpha byte, 0 to 255. The alpha handlers later recombine that byte with the RGB.
    vscKnobFillStartColorAlpha.Value() = objSelector.KnobFillStartColor.A

    cmdKnobFillEndColor.BackColor() = objSelector.KnobFillEndColor
    vscKnobFillEndColorAlpha.Value() = objSelector.KnobFillEndColor.A

    cmbKnobGradientMode.SelectedIndex() = objSelector.KnobGradientMode
    chkKnobGradientRotated.Checked() = objSelector.KnobGradientRotated

    ' Picture, transparency flag and transparent colour are loaded on their own. A later fill
    ' colour pick clears the picture.
    cmdKnobPicture.Image() = objSelector.KnobPicture
    chkKnobPictureTransparent.Checked() = objSelector.KnobPictureTransparent
    cmdKnobPictureTransColor.BackColor() = objSelector.KnobPictureTransColor

    vscKnobBorderWidth.Value() = objSelector.KnobBorderWidth
    cmdKnobBorderColor.BackColor() = objSelector.KnobBorderColor
    vscKnobBorderColorAlpha.Value() = objSelector.KnobBorderColor.A

    vscKnobShadowWidth.Value() = objSelector.KnobShadowWidth

    ' Rotor settings live on the knob tab and share its init flag.
    chkRotorVisible.Checked() = objSelector.RotorVisible
    vscRotorWidth.Value() = objSelector.RotorWidth
    cmbRotorReflectionStyle.SelectedIndex() = objSelector.RotorReflectionStyle
    cmdRotorFillStartColor.BackColor() = objSelector.RotorFillStartColor
    vscRotorFillStartColorAlpha.Value() = objSelector.RotorFillStartColor.A
    cmdRotorFillEndColor.BackColor() = objSelector.RotorFillEndColor
    vscRotorFillEndColorAlpha.Value() = objSelector.RotorFillEndColor.A
    cmbRotorGradientMode.SelectedIndex() = objSelector.RotorGradientMode
    vscRotorShadowWidth.Value() = objSelector.RotorShadowWidth

    ' Only clears the local reference; defMyControl still refers to the control.
    objSelector = Nothing

    m_KnobInitFlag = False

End Sub

''' <summary>
''' Each knob and rotor handler below passes its editor value straight to the matching Selector
''' property, unless the tab is still loading.
''' </summary>
Private Sub vscKnobWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobWidth.ValueChanged
    If Not m_KnobInitFlag Then
        defMyControl.KnobWidth = vscKnobWidth.Value()
    End If
End Sub

Private Sub vscKnobLength_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobLength.ValueChanged
    If Not m_KnobInitFlag Then
        defMyControl.KnobLength = vscKnobLength.Value()
    End If
End Sub

''' <summary>
''' The combo's selected index is assigned as the shape value, so item positions correspond to shape
''' values.
''' </summary>
Private Sub cmbKnobShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKnobShape.SelectedIndexChanged
    If Not m_KnobInitFlag Then
        defMyControl.KnobShape() = cmbKnobShape.SelectedIndex()
    End If
End Sub

''' <summary>
''' Seeds the dialog with the button's RGB at alpha 255 and, on OK, reapplies the alpha kept in
''' vscKnobFillStartColorAlpha to the chosen colour. For example, alpha 128 and a picked pure red
''' give ARGB (128, 255, 0, 0). Choosing a fill colour also removes any knob picture from both the
''' button preview and the control. Cancel changes nothing.
''' </summary>
Private Sub cmdKnobFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobFillStartColor.Click
    Dim ColorDialog1 As New ColorDialog()
    ColorDialog1.AllowFullOpen = True
    ColorDialog1.ShowHelp = False
    ColorDialog1.Color = Color.FromArgb(255, cmdKnobFillStartColor.BackColor.R, cmdKnobFillStartColor.BackColor.G, cmdKnobFillStartColor.BackColor.B)
    If ColorDialog1.ShowDialog() = DialogResult.OK Then
        ' FromArgb(alpha, color) keeps the dialog colour's RGB and replaces its alpha with the
        ' scroll bar value.
        cmdKnobFillStartColor.BackColor = Color.FromArgb(vscKnobFillStartColorAlpha.Value(), ColorDialog1.Color)
        If Not cmdKnobPicture.Image() Is Nothing Then
            cmdKnobPicture.Image() = Nothing
            defMyControl.KnobPicture = Nothing
        End If

        If Not m_KnobInitFlag Then
            defMyControl.KnobFillStartColor() = cmdKnobFillStartColor.BackColor()
        End If
    End If
End Sub

''' <summary>
''' Rebuilds the fill start colour from the control's current RGB and the new alpha, stores it, then
''' mirrors it to the button so that button and control hold the same colour. For example, a stored
''' (255, 0, 128, 255) with the scroll bar at 64 becomes (64, 0, 128, 255). Because the RGB is read
''' from the control, moving the alpha never changes the hue.
''' </summary>
Private Sub vscKnobFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobFillStartColorAlpha.ValueChanged
    If Not m_KnobInitFlag Then
        With defMyControl
            .KnobFillStartColor() = Color.FromArgb(vscKnobFillStartColorAlpha.Value(), .KnobFillStartColor.R, .KnobFillStartColor.G, .KnobFillStartColor.B)
            cmdKnobFillStartColor.BackColor() = .KnobFillStartColor
        End With
    End If
End Sub

''' <summary>
''' End colour counterpart of the start colour picker. It uses an opaque seed, reapplies the alpha
''' from vscKnobFillEndColorAlpha, and removes any knob picture.
''' </summary>
Private Sub cmdKnobFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobFillEndColor.Click
    Dim ColorDialog1 As New ColorDialog()
    ColorDialog1.AllowFullOpen = True
    ColorDialog1.ShowHelp = False
    ColorDialog1.Color = Color.FromArgb(255, cmdKnobFillEndColor.BackColor.R, cmdKnobFillEndColor.BackColor.G, cmdKnobFillEndColor.BackColor.B)
    If ColorDialog1.ShowDialog() = DialogResult.OK Then
        cmdKnobFillEndColor.BackColor = Color.FromArgb(vscKnobFillEndColorAlpha.Value(), ColorDialog1.Color)
        If Not cmdKnobPicture.Image() Is Nothing Then
            cmdKnobPicture.Image() = Nothing
            defMyControl.KnobPicture = Nothing
        End If

        If Not m_KnobInitFlag Then
            defMyControl.KnobFillEndColor() = cmdKnobFillEndColor.BackColor()
        End If
    End If
End Sub

''' <summary>
''' Alpha-only update of the fill end colour, applied to the control first and then copied to the
''' button.
''' </summary>
Private Sub vscKnobFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobFillEndColorAlpha.ValueChanged
    If Not m_KnobInitFlag Then
        With defMyControl
            .KnobFillEndColor() = Color.FromArgb(vscKnobFillEndColorAlpha.Value(), .KnobFillEndColor.R, .KnobFillEndColor.G, .KnobFillEndColor.B)
            cmdKnobFillEndColor.BackColor() = .KnobFillEndColor
        End With
    End If
End Sub

''' <summary>
''' Passes the gradient mode index through unchanged, as the shape combo does.
''' </summary>
Private Sub cmbKnobGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKnobGradientMode.SelectedIndexChanged
    If Not m_KnobInitFlag Then
        defMyControl.KnobGradientMode() = cmbKnobGradientMode.SelectedIndex()
    End If
End Sub

Private Sub chkKnobGradientRotated_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKnobGradientRotated.CheckedChanged
    If Not m_KnobInitFlag Then
        defMyControl.KnobGradientRotated() = chkKnobGradientRotated.Checked()
    End If
End Sub

''' <summary>
''' Loads an image chosen from disk through LoadPicture. A Nothing result ends the handler with the
''' button and the control unchanged, and so does a cancelled dialog or an empty file name. Besides
''' the listed image types, the filter offers an all-files choice, so any file may reach
''' LoadPicture.
''' </summary>
Private Sub cmdKnobPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobPicture.Click
    Dim OpenFileDialog1 As New OpenFileDialog()
    OpenFileDialog1.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
    OpenFileDialog1.RestoreDirectory = True
    If OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName() <> "" Then
        Dim newPicture As Image = LoadPicture(OpenFileDialog1.FileName())
        If newPicture Is Nothing Then Exit Sub
        cmdKnobPicture.Image() = newPicture
        If Not m_KnobInitFlag Then
            ' The control gets the same Image instance that the button shows.
            defMyControl.KnobPicture() = cmdKnobPicture.Image()
        End If
    End If
End Sub

Private Sub chkKnobPictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKnobPictureTransparent.CheckedChanged
    If Not m_KnobInitFlag Then
        defMyControl.KnobPictureTransparent() = chkKnobPictureTransparent.Checked()
    End If
End Sub

''' <summary>
''' Takes the transparent colour as chosen, alpha included, with no alpha scroll bar. The button
''' updates even while loading; the control updates only outside it.
''' </summary>
Private Sub cmdKnobPictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobPictureTransColor.Click
    Dim objColorDialog As New ColorDialog()
    objColorDialog.AllowFullOpen = True
    objColorDialog.ShowHelp = False
    objColorDialog.Color = cmdKnobPictureTransColor.BackColor
    If objColorDialog.ShowDialog() = DialogResult.OK Then
        cmdKnobPictureTransColor.BackColor = objColorDialog.Color
        If Not m_KnobInitFlag Then
            defMyControl.KnobPictureTransColor() = cmdKnobPictureTransColor.BackColor()
        End If
    End If
End Sub

Private Sub vscKnobBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobBorderWidth.ValueChanged
    If Not m_KnobInitFlag Then
        defMyControl.KnobBorderWidth() = vscKnobBorderWidth.Value()
    End If
End Sub

''' <summary>
''' Follows the fill colour scheme of an opaque seed plus reapplied alpha, but leaves any knob
''' picture in place.
''' </summary>
Private Sub cmdKnobBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobBorderColor.Click
    Dim ColorDialog1 As New ColorDialog()
    ColorDialog1.AllowFullOpen = True
    ColorDialog1.ShowHelp = False
    ColorDialog1.Color = Color.FromArgb(255, cmdKnobBorderColor.BackColor.R, cmdKnobBorderColor.BackColor.G, cmdKnobBorderColor.BackColor.B)
    If ColorDialog1.ShowDialog() = DialogResult.OK Then
        cmdKnobBorderColor.BackColor = Color.FromArgb(vscKnobBorderColorAlpha.Value(), ColorDialog1.Color)
        If Not m_KnobInitFlag Then
            defMyControl.KnobBorderColor() = cmdKnobBorderColor.BackColor()
        End If
    End If
End Sub

''' <summary>
''' Same alpha recombination as the fill colours, applied to the knob border and copied to its
''' button.
''' </summary>
Private Sub vscKnobBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobBorderColorAlpha.ValueChanged
    If Not m_KnobInitFlag Then
        With defMyControl
            .KnobBorderColor() = Color.FromArgb(vscKnobBorderColorAlpha.Value(), .KnobBorderColor.R, .KnobBorderColor.G, .KnobBorderColor.B)
            cmdKnobBorderColor.BackColor() = .KnobBorderColor
        End With
    End If
End Sub

Private Sub vscKnobShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobShadowWidth.ValueChanged
    If Not m_KnobInitFlag Then
        defMyControl.KnobShadowWidth() = vscKnobShadowWidth.Value()
    End If
End Sub

''' <summary>
''' Rotor handlers follow the knob ones and use the same m_KnobInitFlag, since tabKnob_InitValues
''' loads both.
''' </summary>
Private Sub chkRotorVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRotorVisible.CheckedChanged
    If Not m_KnobInitFlag Then
        defMyControl.RotorVisible() = chkRotorVisible.Checked()
    End If
End Sub

Private Sub vscRotorWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscRotorWidth.ValueChanged
    If Not m_KnobInitFlag Then
        defMyControl.RotorWidth() = vscRotorWidth.Value()
    End If
End Sub

Private Sub cmbRotorReflectionStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRotorReflectionStyle.SelectedIndexChanged
    If Not m_KnobInitFlag Then
        defMyControl.RotorReflectionStyle() = cmbRotorReflectionStyle.SelectedIndex()
    End If
End Sub

''' <summary>
''' Rotor start colour picker with opaque seed and reapplied alpha. Unlike the knob fill pickers, it
''' does not touch the knob picture.
''' </summary>
Private Sub cmdRotorFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRotorFillStartColor.Click
    Dim ColorDialog1 As New ColorDialog()
    ColorDialog1.AllowFullOpen = True
    ColorDialog1.ShowHelp = False
    ColorDialog1.Color = Color.FromArgb(255, cmdRotorFillStartColor.BackColor.R, cmdRotorFillStartColor.BackColor.G, cmdRotorFillStartColor.BackColor.B)
    If ColorDialog1.ShowDialog() = DialogResult.OK Then
        cmdRotorFillStartColor.BackColor = Color.FromArgb(vscRotorFillStartColorAlpha.Value(), ColorDialog1.Color)
        If Not m_KnobInitFlag Then
            defMyControl.RotorFillStartColor() = cmdRotorFillStartColor.BackColor()
        End If
    End If
End Sub

''' <summary>
''' Alpha recombination for the rotor start colour: the control is updated first, the button second.
''' </summary>
Private Sub vscRotorFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscRotorFillStartColorAlpha.ValueChanged
    If Not m_KnobInitFlag Then
        With defMyControl
            .RotorFillStartColor() = Color.FromArgb(vscRotorFillStartColorAlpha.Value(), .RotorFillStartColor.R, .RotorFillStartColor.G, .RotorFillStartColor.B)
            cmdRotorFillStartColor.BackColor() = .RotorFillStartColor
        End With
    End If
End Sub

''' <summary>
''' Rotor end colour picker; its alpha comes from vscRotorFillEndColorAlpha.
''' </summary>
Private Sub cmdRotorFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRotorFillEndColor.Click
    Dim ColorDialog1 As New ColorDialog()
    ColorDialog1.AllowFullOpen = True
    ColorDialog1.ShowHelp = False
    ColorDialog1.Color = Color.FromArgb(255, cmdRotorFillEndColor.BackColor.R, cmdRotorFillEndColor.BackColor.G, cmdRotorFillEndColor.BackColor.B)
    If ColorDialog1.ShowDialog() = DialogResult.OK Then
        cmdRotorFillEndColor.BackColor = Color.FromArgb(vscRotorFillEndColorAlpha.Value(), ColorDialog1.Color)
        If Not m_KnobInitFlag Then
            defMyControl.RotorFillEndColor() = cmdRotorFillEndColor.BackColor()
        End If
    End If
End Sub

''' <summary>
''' Alpha recombination for the rotor end colour, reading the RGB from the control.
''' </summary>
Private Sub vscRotorFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscRotorFillEndColorAlpha.ValueChanged
    If Not m_KnobInitFlag Then
        With defMyControl
            .RotorFillEndColor() = Color.FromArgb(vscRotorFillEndColorAlpha.Value(), .RotorFillEndColor.R, .RotorFillEndColor.G, .RotorFillEndColor.B)
            cmdRotorFillEndColor.BackColor() = .RotorFillEndColor
        End With
    End If
End Sub

Private Sub cmbRotorGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRotorGradientMode.SelectedIndexChanged
    If Not m_KnobInitFlag Then
        defMyControl.RotorGradientMode() = cmbRotorGradientMode.SelectedIndex()
    End If
End Sub

Private Sub vscRotorShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscRotorShadowWidth.ValueChanged
    If Not m_KnobInitFlag Then
        defMyControl.RotorShadowWidth() = vscRotorShadowWidth.Value()
    End If
End Sub

#End Region

#Region "Tab Mark"

''' <summary>
''' Loads the mark settings into the mark tab with m_MarkInitFlag raised for the whole run. As on
''' the knob tab, the assignments fire change events that must not write back into the control. The
''' colour buttons and their alpha scroll bars are filled as pairs, and a later alpha handler relies
''' on that pairing.
''' </summary>
Private Sub tabMark_InitValues()
    Dim objSelector As Selector

    m_MarkInitFlag = True

    objSelector = defMyControl

    vscMarkRadius.Value() = objSelector.MarkRadius
    vscMarkWidth.Value() = objSelector.MarkWidth
    vscMarkLength.Value() = objSelector.MarkLength
    cmbMarkShape.SelectedIndex() = objSelector.MarkShape

    cmdMarkFillStartColor.BackColor() = objSelector.MarkFillStartColor
    vscMarkFillStartColorAlpha.Value() = objSelector.MarkFillStartColor.A

    cmdMarkFillEndColor.BackColor() = objSelector.MarkFillEndColor
    vscMarkFillEndColorAlpha.Value() = objSelector.MarkFillEndColor.A

    cmbMarkGradientMode.SelectedIndex() = objSelector.MarkGradientMode
    chkMarkGradientRotated.Checked() = objSelector.MarkGradientRotated

    cmdMarkPicture.Image() = objSelector.MarkPicture
    chkMarkPictureTransparent.Checked() = objSelector.MarkPictureTransparent
    cmdMarkPictureTransColor.BackColor() = objSelector.MarkPictureTransColor

    vscMarkBorderWidth.Value() = objSelector.MarkBorderWidth
    cmdMarkBorderColor.BackColor() = objSelector.MarkBorderColor
    vscMarkBorderColorAlpha.Value() = objSelector.MarkBorderColor.A

    vscMarkShadowWidth.Value() = objSelector.MarkShadowWidth

    objSelector = Nothing

    m_MarkInitFlag = False

End Sub

''' <summary>
''' Mark handlers mirror the knob ones and are gated by m_MarkInitFlag.
''' </summary>
Private Sub cmbMarkShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkShape.SelectedIndexChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkShape() = cmbMarkShape.SelectedIndex()
    End If
End Sub

Private Sub vscMarkRadius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkRadius.ValueChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkRadius() = vscMarkRadius.Value()
    End If
End Sub

Private Sub vscMarkWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkWidth.ValueChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkWidth() = vscMarkWidth.Value()
    End If
End Sub

Private Sub vscMarkLength_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkLength.ValueChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkLength() = vscMarkLength.Value()
    End If
End Sub

''' <summary>
''' Mark fill start colour: opaque seed, alpha from vscMarkFillStartColorAlpha reapplied, and any
''' mark picture cleared from both the button and the control. For example, alpha 200 with a picked
''' (0, 255, 0) stores (200, 0, 255, 0).
''' </summary>
Private Sub cmdMarkFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkFillStartColor.Click
    Dim ColorDialog1 As New ColorDialog()
    ColorDialog1.AllowFullOpen = True
    ColorDialog1.ShowHelp = False
    ColorDialog1.Color = Color.FromArgb(255, cmdMarkFillStartColor.BackColor.R, cmdMarkFillStartColor.BackColor.G, cmdMarkFillStartColor.BackColor.B)
    If ColorDialog1.ShowDialog() = DialogResult.OK Then
        cmdMarkFillStartColor.BackColor = Color.FromArgb(vscMarkFillStartColorAlpha.Value(), ColorDialog1.Color)
        If Not cmdMarkPicture.Image() Is Nothing Then
            cmdMarkPicture.Image() = Nothing
            defMyControl.MarkPicture = Nothing
        End If

        If Not m_MarkInitFlag Then
            defMyControl.MarkFillStartColor() = cmdMarkFillStartColor.BackColor()
        End If
    End If
End Sub

''' <summary>
''' Alpha change for the mark fill start colour. The RGB is read from the control, so only the alpha
''' byte moves.
''' </summary>
Private Sub vscMarkFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkFillStartColorAlpha.ValueChanged
    If Not m_MarkInitFlag Then
        With defMyControl
            .MarkFillStartColor() = Color.FromArgb(vscMarkFillStartColorAlpha.Value(), .MarkFillStartColor.R, .MarkFillStartColor.G, .MarkFillStartColor.B)
            cmdMarkFillStartColor.BackColor() = .MarkFillStartColor
        End With
    End If
End Sub

''' <summary>
''' Mark fill end colour picker, with the same seed, alpha and picture-clearing steps as the start
''' colour.
''' </summary>
Private Sub cmdMarkFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkFillEndColor.Click
    Dim ColorDialog1 As New ColorDialog()
    ColorDialog1.AllowFullOpen = True
    ColorDialog1.ShowHelp = False
    ColorDialog1.Color = Color.FromArgb(255, cmdMarkFillEndColor.BackColor.R, cmdMarkFillEndColor.BackColor.G, cmdMarkFillEndColor.BackColor.B)
    If ColorDialog1.ShowDialog() = DialogResult.OK Then
        cmdMarkFillEndColor.BackColor = Color.FromArgb(vscMarkFillEndColorAlpha.Value(), ColorDialog1.Color)
        If Not cmdMarkPicture.Image() Is Nothing Then
            cmdMarkPicture.Image() = Nothing
            defMyControl.MarkPicture = Nothing
        End If


        If Not m_MarkInitFlag Then
            defMyControl.MarkFillEndColor() = cmdMarkFillEndColor.BackColor()
        End If
    End If
End Sub

''' <summary>
''' Alpha recombination for the mark fill end colour, control first, then the button.
''' </summary>
Private Sub vscMarkFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkFillEndColorAlpha.ValueChanged
    If Not m_MarkInitFlag Then
        With defMyControl
            .MarkFillEndColor() = Color.FromArgb(vscMarkFillEndColorAlpha.Value(), .MarkFillEndColor.R, .MarkFillEndColor.G, .MarkFillEndColor.B)
            cmdMarkFillEndColor.BackColor() = .MarkFillEndColor
        End With
    End If
End Sub

Private Sub cmbMarkGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkGradientMode.SelectedIndexChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkGradientMode() = cmbMarkGradientMode.SelectedIndex()
    End If
End Sub

Private Sub chkMarkGradientRotated_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMarkGradientRotated.CheckedChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkGradientRotated() = chkMarkGradientRotated.Checked()
    End If
End Sub

''' <summary>
''' Mark picture from disk. A Nothing result from LoadPicture or a cancelled dialog leaves
''' everything as it was.
''' </summary>
Private Sub cmdMarkPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkPicture.Click
    Dim OpenFileDialog1 As New OpenFileDialog()
    OpenFileDialog1.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
    OpenFileDialog1.RestoreDirectory = True
    If OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName() <> "" Then
        Dim newPicture As Image = LoadPicture(OpenFileDialog1.FileName())
        If newPicture Is Nothing Then Exit Sub
        cmdMarkPicture.Image() = newPicture
        If Not m_MarkInitFlag Then
            defMyControl.MarkPicture() = cmdMarkPicture.Image()
        End If
    End If
End Sub

Private Sub chkMarkPictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMarkPictureTransparent.CheckedChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkPictureTransparent() = chkMarkPictureTransparent.Checked()
    End If
End Sub

''' <summary>
''' Mark transparent colour, taken with its alpha as chosen; the control is updated only outside
''' loading.
''' </summary>
Private Sub cmdMarkPictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkPictureTransColor.Click
    Dim objColorDialog As New ColorDialog()
    objColorDialog.AllowFullOpen = True
    objColorDialog.ShowHelp = False
    objColorDialog.Color = cmdMarkPictureTransColor.BackColor
    If objColorDialog.ShowDialog() = DialogResult.OK Then
        cmdMarkPictureTransColor.BackColor = objColorDialog.Color
        If Not m_MarkInitFlag Then
            defMyControl.MarkPictureTransColor() = cmdMarkPictureTransColor.BackColor()
        End If
    End If
End Sub

Private Sub vscMarkBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkBorderWidth.ValueChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkBorderWidth() = vscMarkBorderWidth.Value()
    End If
End Sub

''' <summary>
''' Mark border colour with reapplied alpha. Any mark picture is kept.
''' </summary>
Private Sub cmdMarkBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkBorderColor.Click
    Dim ColorDialog1 As New ColorDialog()
    ColorDialog1.AllowFullOpen = True
    ColorDialog1.ShowHelp = False
    ColorDialog1.Color = Color.FromArgb(255, cmdMarkBorderColor.BackColor.R, cmdMarkBorderColor.BackColor.G, cmdMarkBorderColor.BackColor.B)
    If ColorDialog1.ShowDialog() = DialogResult.OK Then
        cmdMarkBorderColor.BackColor = Color.FromArgb(vscMarkBorderColorAlpha.Value(), ColorDialog1.Color)
        If Not m_MarkInitFlag Then
            defMyControl.MarkBorderColor() = cmdMarkBorderColor.BackColor()
        End If
    End If
End Sub

''' <summary>
''' Alpha recombination for the mark border colour.
''' </summary>
Private Sub vscMarkBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkBorderColorAlpha.ValueChanged
    If Not m_MarkInitFlag Then
        With defMyControl
            .MarkBorderColor() = Color.FromArgb(vscMarkBorderColorAlpha.Value(), .MarkBorderColor.R, .MarkBorderColor.G, .MarkBorderColor.B)
            cmdMarkBorderColor.BackColor() = .MarkBorderColor
        End With
    End If
End Sub

Private Sub vscMarkShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkShadowWidth.ValueChanged
    If Not m_MarkInitFlag Then
        defMyControl.MarkShadowWidth() = vscMarkShadowWidth.Value()
    End If
End Sub

#End Region

#Region "Tab Captions"

''' <summary>
''' Lists each caption by its component site name and selects the first. That selection raises
''' SelectedIndexChanged and so fills the editors through InitCaptionItem. With no captions, the
''' editors are disabled instead. cmdCaptionAdd is not among them, so adding stays possible.
''' </summary>
Private Sub tabCaption_InitValues()
    Dim intIndex As Integer
    If defMyControl.Captions.Count > 0 Then
        For intIndex = 0 To defMyControl.Captions.Count - 1
            ' List position i stands for Captions(i); every later lookup by SelectedIndex relies
            ' on this order.
            lstCaptionCollection.Items.Add(defMyControl.Captions(intIndex).Site.Name)
        Next intIndex
        lstCaptionCollection.SelectedIndex() = 0
    Else
        EnableCaptionControls(False)
    End If
End Sub

''' <summary>
''' Fills the caption editors from the caption at the list's selected index. m_CaptionInitFlag is
''' raised around the whole body, so editor events fired here do not write back. The bounds test
''' skips loading when nothing is selected (index -1) or the index lies past the list's end, and the
''' flag is still lowered afterwards.
''' </summary>
Private Sub InitCaptionItem()
    m_CaptionInitFlag = True
    If lstCaptionCollection.SelectedIndex >= 0 And lstCaptionCollection.SelectedIndex < lstCaptionCollection.Items.Count Then
        Dim objCaptionItem As CaptionItem = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
        txtCaptionText.Text() = objCaptionItem.Text()
        vscCaptionX.Value() = objCaptionItem.X()
        vscCaptionY.Value() = objCaptionItem.Y()
        vscCaptionWidth.Value() = objCaptionItem.Width()
        vscCaptionHeight.Value() = objCaptionItem.Height()
        vscCaptionAngle.Value() = objCaptionItem.Angle()
        cmbCaptionAlignMode.SelectedIndex() = objCaptionItem.AlignMode()
        ' The font preview shows the caption's own text in the caption's own font.
        lblCaptionFontExample.Text() = txtCaptionText.Text()
        lblCaptionFontExample.Font() = objCaptionItem.Font()
        ' Centres the preview inside grpCaptionFont. The / operator yields a Double that is
        ' rounded when assigned to Left. For example, a group 200 wide and a label 61 wide give
        ' 100 − 30.5 = 69.5, stored as 70.
        lblCaptionFontExample.Left() = (grpCaptionFont.Width() / 2) - (lblCaptionFontExample.Width() / 2)
        lblCaptionFontExample.Top() = (grpCaptionFont.Height() / 2) - (lblCaptionFontExample.Height() / 2)
        ' Colours are again split into a button colour and an alpha scroll bar value.
        cmdCaptionColor.BackColor() = objCaptionItem.Color()
        vscCaptionColorAlpha.Value() = objCaptionItem.Color().A()
        cmbCaptionStyle.SelectedIndex() = objCaptionItem.Style()
        vscCaptionShadowWidth.Value() = objCaptionItem.ShadowWidth()
        cmdCaptionBackFillStartColor.BackColor() = objCaptionItem.BackFillStartColor()
        vscCaptionBackFillStartColorAlpha.Value() = objCaptionItem.BackFillStartColor().A()
        cmdCaptionBackFillEndColor.BackColor() = objCaptionItem.BackFillEndColor()
        vscCaptionBackFillEndColorAlpha.Value() = objCaptionItem.BackFillEndColor().A()
        cmbCaptionBackGradientMode.SelectedIndex() = objCaptionItem.BackGradientMode()
        vscCaptionBackShadowWidth.Value() = objCaptionItem.BackShadowWidth()
        vscCaptionBorderWidth.Value() = objCaptionItem.BorderWidth()
        cmdCaptionBorderColor.BackColor() = objCaptionItem.BorderColor()
        vscCaptionBorderColorAlpha.Value() = objCaptionItem.BorderColor().A()
        ' Only clears the local reference; the caption stays in the collection.
        objCaptionItem = Nothing
    End If
    m_CaptionInitFlag = False
End Sub

''' <summary>
''' Switches every caption editor and the remove button together. It is called with False when the
''' collection is or becomes empty, and with True when the first caption appears. cmdCaptionAdd is
''' left as it is.
''' </summary>
Private Sub EnableCaptionControls(ByVal Flag As Boolean)
    txtCaptionText.Enabled() = Flag
    vscCaptionX.Enabled() = Flag
    vscCaptionY.Enabled() = Flag
    vscCaptionWidth.Enabled() = Flag
    vscCaptionHeight.Enabled() = Flag
    vscCaptionAngle.Enabled() = Flag
    cmbCaptionAlignMode.Enabled() = Flag
    cmdCaptionFont.Enabled() = Flag
    lblCaptionFontExample.Enabled() = Flag
    cmdCaptionColor.Enabled() = Flag
    vscCaptionColorAlpha.Enabled() = Flag
    cmbCaptionStyle.Enabled() = Flag
    vscCaptionShadowWidth.Enabled() = Flag
    cmdCaptionBackFillStartColor.Enabled() = Flag
    vscCaptionBackFillStartColorAlpha.Enabled() = Flag
    cmdCaptionBackFillEndColor.Enabled() = Flag
    vscCaptionBackFillEndColorAlpha.Enabled() = Flag
    cmbCaptionBackGradientMode.Enabled() = Flag
    vscCaptionBackShadowWidth.Enabled() = Flag
    vscCaptionBorderWidth.Enabled() = Flag
    cmdCaptionBorderColor.Enabled() = Flag
    vscCaptionBorderColorAlpha.Enabled() = Flag
    cmdCaptionRemove.Enabled() = Flag
End Sub

''' <summary>
''' Any selection change, including one made in code, reloads the editors.
''' </summary>
Private Sub lstCaptionCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCaptionCollection.SelectedIndexChanged
    InitCaptionItem()
End Sub

''' <summary>
''' Adds a caption in an order that matters. The new CaptionItem is first added to the control's
''' Container, which sites it and gives it a name. Only then can Site.Name be read for its default
''' text and list entry. The item is appended to Captions and to the list at the same position,
''' keeping the two in step. A count of 1 means this is the first caption, so the editors are
''' enabled again. Selecting the new last entry loads it into the editors before the redraw.
''' </summary>
Private Sub cmdCaptionAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionAdd.Click
    Dim objCaption As New CaptionItem()
    defMyControl.Container.Add(objCaption)
    objCaption.Text() = objCaption.Site.Name
    defMyControl.Captions.Add(objCaption)
    If defMyControl.Captions.Count() = 1 Then
        EnableCaptionControls(True)
    End If
    lstCaptionCollection.Items.Add(objCaption.Site.Name)
    lstCaptionCollection.SelectedIndex() = lstCaptionCollection.Items.Count - 1
    defMyControl.cstRedraw()
End Sub

''' <summary>
''' Removes the selected caption from Captions, from the Container and from the list, keeping all
''' three consistent. The index is saved first because removing the selected list entry changes
''' SelectedIndex. The item is fetched before RemoveAt because, after it, that index would name
''' another caption or none.
''' </summary>
Private Sub cmdCaptionRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionRemove.Click
    Dim objCaption As CaptionItem
    Dim intLastItem As Integer
    intLastItem = lstCaptionCollection.SelectedIndex()
    objCaption = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
    defMyControl.Captions.RemoveAt(lstCaptionCollection.SelectedIndex)
    defMyControl.Container.Remove(objCaption)
    lstCaptionCollection.Items.RemoveAt(lstCaptionCollection.SelectedIndex)
    lstCaptionCollection.Refresh()
    ' Keeps the selection at the same position, or moves it to the new last item when the removed
    ' one was last. With three captions, removing index 2 leaves two and selects index 1. Removing
    ' the only caption gives -1, which clears the selection and makes InitCaptionItem skip
    ' loading.
    If (intLastItem >= defMyControl.Captions.Count()) Then
        intLastItem = defMyControl.Captions.Count() - 1
    End If
    lstCaptionCollection.SelectedIndex() = intLastItem
    ' Once no caption remains, the editors are disabled so no handler looks up a missing item.
    If defMyControl.Captions.Count() = 0 Then
        EnableCaptionControls(False)
    End If
    defMyControl.cstRedraw()
End Sub

#End Region

#End Region

End Class
