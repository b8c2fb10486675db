' Backs the hand and tic editors of a design-time property page: each list box mirrors the
' control's Hands or Tics collection row for row, and every editor handler writes its value into
' the item at the list's selected index, then calls defMyControl.cstRedraw so the preview reflects
' the change. Adding or removing an item keeps three things in step: the typed collection, the
' designer Container and the list box. Selecting a row fires SelectedIndexChanged, which loads the
' item into the editors while m_HandInitFlag or m_TicInitFlag is raised. Handlers skip their
' write-back while that flag is set, so loading never echoes values back into the item.
Imports System.Drawing.Drawing2D

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every selection change, whether made by the user or set in code by the add and remove
    ''' handlers, reloads the editors from the hand at the new index.
    ''' </summary>
    Private Sub lstHandCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHandCollection.SelectedIndexChanged
        InitHandItem()
    End Sub
    ''' <summary>
    ''' Creates a hand with default settings, registers it, appends it and selects it, so the
    ''' editors immediately show the new hand.
    ''' </summary>
    Private Sub cmdHandAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandAdd.Click
        Dim item As New ZALVAREX.Win.MeterComponent.HandItem()
        ' The hand is added to the container before the list is filled, because the list text
        ' comes from item.Site.Name, and Site stays Nothing until a container sites the component.
        Me.defMyControl.Container.Add(item)
        Me.defMyControl.Hands.Add(item)
        ' A count of exactly 1 means the collection was empty before this add, so the editors are
        ' switched back on; later adds leave them as they are.
        If Me.defMyControl.Hands.Count = 1 Then
            Call EnableHandControls(True)
        End If
        lstHandCollection.Items.Add(item.Site.Name)
        ' Selecting the new last row fires lstHandCollection_SelectedIndexChanged, which loads the
        ' new hand into the editors.
        lstHandCollection.SelectedIndex = lstHandCollection.Items.Count - 1
    End Sub
    ''' <summary>
    ''' The three removals use the same index, so list row i must keep matching Hands(i). The
    ''' handler needs a selected row.
    ''' </summary>
    Private Sub cmdHandRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandRemove.Click
        ' The index is captured first because it is used again after the list entry is removed,
        ' when the list's own selection may have changed.
        Dim num As Integer = lstHandCollection.SelectedIndex
        Dim item As HandItem = Me.defMyControl.Hands(Me.lstHandCollection.SelectedIndex)
        Me.defMyControl.Hands.RemoveAt(Me.lstHandCollection.SelectedIndex)
        ' The hand is removed from the typed collection and then from the designer container, so
        ' neither keeps a reference to it.
        Me.defMyControl.Container.Remove(item)
        Me.lstHandCollection.Items.RemoveAt(Me.lstHandCollection.SelectedIndex)
        Me.lstHandCollection.Refresh()
        ' Clamps the reselection to the new last index. With three hands and index 2 removed, the
        ' count becomes 2 and num goes from 2 to 1. Removing index 0 of three keeps num at 0,
        ' which selects the hand that moved into that slot. Removing the only hand gives num = -1,
        ' which clears the selection.
        If num >= Me.defMyControl.Hands.Count Then num = Me.defMyControl.Hands.Count - 1
        lstHandCollection.SelectedIndex = num
        ' With nothing left to edit, the hand editors are disabled until an add re-enables them.
        If Me.defMyControl.Hands.Count = 0 Then Call EnableHandControls(False)
    End Sub
    Private Sub vscHandPanelID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandPanelID.ValueChanged
        ' The same guard appears in every editor handler. While the editors are being filled from
        ' a hand the flag is True and the change is not written back. Outside loading, the value
        ' goes to the selected hand and the preview is redrawn.
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).PanelID = Me.vscHandPanelID.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub txtHandMin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHandMin.TextChanged
        If m_HandInitFlag = False Then
            ' Runs on every keystroke, so each intermediate text is converted by MyCDbl and
            ' stored, not just the final entry.
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Min = MyCDbl(Me.txtHandMin.Text)
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub txtHandMax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHandMax.TextChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Max = MyCDbl(Me.txtHandMax.Text)
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandStartAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandStartAngle.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).StartAngle = Me.vscHandStartAngle.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandSpanAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandSpanAngle.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).SpanAngle = Me.vscHandSpanAngle.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub cmbHandDirection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandDirection.SelectedIndexChanged
        If m_HandInitFlag = False Then
            ' The combo's SelectedIndex is stored directly as the property value, so the combo's
            ' item order must match the order of the property's value set. The same holds for
            ' every other combo handler here.
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Direction = cmbHandDirection.SelectedIndex
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandRadius_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandRadius.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Radius = Me.vscHandRadius.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandWidth.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Width = Me.vscHandWidth.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub txtHandValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHandValue.TextChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Value = MyCDbl(Me.txtHandValue.Text)
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub cmbHandMouseControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandMouseControl.SelectedIndexChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).MouseControl = cmbHandMouseControl.SelectedIndex
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Besides storing the type, switches which editor groups are visible. The visibility switch
    ''' sits inside the init guard, so it runs only for user changes, not while a hand is being
    ''' loaded.
    ''' </summary>
    Private Sub cmbHandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandType.SelectedIndexChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Type = Me.cmbHandType.SelectedIndex
            Me.defMyControl.cstRedraw()

            ' SelectedIndex is compared with HandItem.HandTypeEnum values, so the type combo's
            ' items must be listed in enum order. Needle shows the shape selector and the needle
            ' picture group, Digital hides all three, and any other type shows only the mark
            ' group.
            If cmbHandType.SelectedIndex = HandItem.HandTypeEnum.Needle Then
                lblHandShape.Visible = True
                cmbHandShape.Visible = True

                grpHandNeedlePicture.Visible = True
                grpHandMark.Visible = False
            ElseIf cmbHandType.SelectedIndex = HandItem.HandTypeEnum.Digital Then
                lblHandShape.Visible = False
                cmbHandShape.Visible = False

                grpHandNeedlePicture.Visible = False
                grpHandMark.Visible = False
            Else
                lblHandShape.Visible = False
                cmbHandShape.Visible = False

                grpHandNeedlePicture.Visible = False
                grpHandMark.Visible = True
                ' The mark group is moved to a fixed left edge so it occupies the place of the
                ' hidden needle picture group.
                grpHandMark.Left = 12
            End If
        End If
    End Sub
    Private Sub cmbHandShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandShape.SelectedIndexChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Shape = cmbHandShape.SelectedIndex
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Loads an image file for the needle picture and shows it on the button. The previous image is
    ''' disposed only after the button, and the hand when not loading, point at the new one.
    ''' </summary>
    Private Sub cmdHandPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandPicture.Click
        Dim myOpenFileDialog As New OpenFileDialog()
        ' The first filter entry limits the dialog to common raster, icon and metafile extensions;
        ' the second allows any file, and LoadPicture decides whether it can be read.
        myOpenFileDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        myOpenFileDialog.RestoreDirectory = True
        If myOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If myOpenFileDialog.FileName <> "" Then
                ' The old image is kept until the replacement has loaded, so a failed load leaves
                ' the current picture untouched.
                Dim OldPicture As Image = cmdHandPicture.Image
                Dim newPicture As Image = LoadPicture(myOpenFileDialog.FileName)
                ' A Nothing result from LoadPicture ends the handler with the button and the hand
                ' still holding the old image.
                If newPicture Is Nothing Then Exit Sub
                cmdHandPicture.Image = newPicture
                If m_HandInitFlag = False Then
                    ' The hand and the button share the same Image instance, so disposing either
                    ' one affects what the other draws.
                    Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Picture = cmdHandPicture.Image
                    Me.defMyControl.cstRedraw()
                End If
                ' Disposed last, once nothing assigned here still refers to it.
                If Not OldPicture Is Nothing Then OldPicture.Dispose()
            End If
        End If
    End Sub
    Private Sub vscHandPictureOriginX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandPictureOriginX.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).PictureOriginX = Me.vscHandPictureOriginX.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandPictureOriginY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandPictureOriginY.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).PictureOriginY = Me.vscHandPictureOriginY.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The transparent key colour is edited as-is: the dialog starts from the button's current
    ''' colour and there is no alpha handling here.
    ''' </summary>
    Private Sub cmdHandPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandPictureTransColor.Click
        Dim myColorDialog As New ColorDialog()
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdHandPictureTransColor.BackColor
        If myColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdHandPictureTransColor.BackColor = myColorDialog.Color
            If m_HandInitFlag = False Then
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).PictureTransColor = cmdHandPictureTransColor.BackColor
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub
    Private Sub cmbHandMarkShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandMarkShape.SelectedIndexChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).MarkShape = Me.cmbHandMarkShape.SelectedIndex
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandMarkLength_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandMarkLength.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).MarkLength = Me.vscHandMarkLength.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandDigitalX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandDigitalX.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).DigitalX = Me.vscHandDigitalX.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandDigitalY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandDigitalY.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).DigitalY = Me.vscHandDigitalY.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub txtHandDigitalFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHandDigitalFormat.TextChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).DigitalFormat = txtHandDigitalFormat.Text
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' The digital colour is split between two editors. The dialog picks the RGB part and
    ''' vscHandDigitalColorAlpha supplies the alpha; the button shows the combined colour.
    ''' </summary>
    Private Sub cmdHandDigitalColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandDigitalColor.Click
        Dim myColorDialog As New ColorDialog()
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        Dim cl As Color = cmdHandDigitalColor.BackColor
        ' The dialog is seeded with an opaque copy of the current colour because it edits RGB
        ' only. A button colour of ARGB(128,255,0,0) opens the dialog at (255,255,0,0).
        myColorDialog.Color = Color.FromArgb(255, cl.R, cl.G, cl.B)
        If myColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Color.FromArgb(alpha, baseColor) keeps the dialog's RGB and applies the scroll bar's
            ' alpha. Picking blue with the alpha bar at 128 gives ARGB(128,0,0,255).
            cmdHandDigitalColor.BackColor = Color.FromArgb(vscHandDigitalColorAlpha.Value, myColorDialog.Color)
            If m_HandInitFlag = False Then
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).DigitalColor = cmdHandDigitalColor.BackColor
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Changes only the alpha of the hand's digital colour and keeps its RGB. Unlike the button
    ''' handler, this reads the current colour from the hand, not from the button.
    ''' </summary>
    Private Sub vscHandDigitalColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandDigitalColorAlpha.ValueChanged
        If m_HandInitFlag = False Then
            Dim hand As HandItem = Me.defMyControl.Hands(lstHandCollection.SelectedIndex)
            ' With a stored colour of ARGB(255,0,128,0) and the bar at 64, the result is
            ' ARGB(64,0,128,0).
            hand.DigitalColor = Color.FromArgb(vscHandDigitalColorAlpha.Value, hand.DigitalColor.R, hand.DigitalColor.G, hand.DigitalColor.B)
            ' The button is updated afterwards, so the swatch shows the same colour the hand now
            ' holds.
            cmdHandDigitalColor.BackColor = hand.DigitalColor
            hand = Nothing

            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' The dialog opens on the hand's current digital font, and on OK the chosen font goes straight
    ''' into the hand. This handler has no editor of its own to reload and does not check the init
    ''' flag.
    ''' </summary>
    Private Sub cmdHandDigitalFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandDigitalFont.Click
        Dim myFontDialog As New FontDialog()
        myFontDialog.Font = Me.defMyControl.Hands(lstHandCollection.SelectedIndex).DigitalFont
        If myFontDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).DigitalFont = myFontDialog.Font
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub chkHandDigitalVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHandDigitalVisible.CheckedChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).DigitalVisible = Me.chkHandDigitalVisible.Checked
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Same RGB-plus-alpha split as the digital colour. Picking a fill colour also drops the needle
    ''' picture, which makes the colour fill the active look.
    ''' </summary>
    Private Sub cmdHandFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandFillStartColor.Click
        Dim myColorDialog As New ColorDialog()
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        Dim cl As Color = cmdHandFillStartColor.BackColor
        myColorDialog.Color = Color.FromArgb(255, cl.R, cl.G, cl.B)
        If myColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdHandFillStartColor.BackColor = Color.FromArgb(vscHandFillStartColorAlpha.Value, myColorDialog.Color)
            ' Both the button's image and the hand's picture are disposed and cleared. Because
            ' they share one instance, the test on the button's image stands in for the hand's
            ' picture.
            If cmdHandPicture.Image IsNot Nothing Then
                cmdHandPicture.Image.Dispose()
                cmdHandPicture.Image = Nothing
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Picture.Dispose()
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Picture = Nothing
            End If
            ' The picture is cleared before this guard, so it is discarded even when the colour
            ' itself is not written back.
            If m_HandInitFlag = False Then
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).FillStartColor = cmdHandFillStartColor.BackColor
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same alpha-only update as the digital colour: RGB comes from the hand, alpha from the scroll
    ''' bar, and the button is resynced afterwards.
    ''' </summary>
    Private Sub vscHandFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandFillStartColorAlpha.ValueChanged
        If m_HandInitFlag = False Then
            Dim hand As HandItem = Me.defMyControl.Hands(lstHandCollection.SelectedIndex)
            hand.FillStartColor = Color.FromArgb(vscHandFillStartColorAlpha.Value, hand.FillStartColor.R, hand.FillStartColor.G, hand.FillStartColor.B)
            cmdHandFillStartColor.BackColor = hand.FillStartColor
            hand = Nothing
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the start colour: opaque seed, alpha from the scroll bar, and the needle
    ''' picture is discarded once a colour is chosen.
    ''' </summary>
    Private Sub cmdHandFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandFillEndColor.Click
        Dim myColorDialog As New ColorDialog()
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        Dim cl As Color = cmdHandFillEndColor.BackColor
        myColorDialog.Color = Color.FromArgb(255, cl.R, cl.G, cl.B)
        If myColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdHandFillEndColor.BackColor = Color.FromArgb(vscHandFillEndColorAlpha.Value, myColorDialog.Color)
            If cmdHandPicture.Image IsNot Nothing Then
                cmdHandPicture.Image.Dispose()
                cmdHandPicture.Image = Nothing
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Picture.Dispose()
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).Picture = Nothing
            End If
            If m_HandInitFlag = False Then
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).FillEndColor = cmdHandFillEndColor.BackColor
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the end colour from the hand's RGB and the new alpha, then copies it to the swatch.
    ''' </summary>
    Private Sub vscHandFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandFillEndColorAlpha.ValueChanged
        If m_HandInitFlag = False Then
            Dim hand As HandItem = Me.defMyControl.Hands(lstHandCollection.SelectedIndex)
            hand.FillEndColor = Color.FromArgb(vscHandFillEndColorAlpha.Value, hand.FillEndColor.R, hand.FillEndColor.G, hand.FillEndColor.B)
            cmdHandFillEndColor.BackColor = hand.FillEndColor
            hand = Nothing
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub cmbHandGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandGradientMode.SelectedIndexChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).GradientMode = cmbHandGradientMode.SelectedIndex
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandBorderWidth.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).BorderWidth = Me.vscHandBorderWidth.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' The border colour follows the same RGB-from-dialog, alpha-from-scroll-bar split. No picture
    ''' is affected.
    ''' </summary>
    Private Sub cmdHandBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandBorderColor.Click
        Dim myColorDialog As New ColorDialog()
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        Dim cl As Color = cmdHandBorderColor.BackColor
        myColorDialog.Color = Color.FromArgb(255, cl.R, cl.G, cl.B)
        If myColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdHandBorderColor.BackColor = Color.FromArgb(vscHandBorderColorAlpha.Value, myColorDialog.Color)
            If m_HandInitFlag = False Then
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).BorderColor = cmdHandBorderColor.BackColor
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Alpha-only change to the border colour. For example, ARGB(255,10,20,30) with the bar at 200
    ''' becomes ARGB(200,10,20,30).
    ''' </summary>
    Private Sub vscHandBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandBorderColorAlpha.ValueChanged
        If m_HandInitFlag = False Then
            Dim hand As HandItem = Me.defMyControl.Hands(lstHandCollection.SelectedIndex)
            hand.BorderColor = Color.FromArgb(vscHandBorderColorAlpha.Value, hand.BorderColor.R, hand.BorderColor.G, hand.BorderColor.B)
            cmdHandBorderColor.BackColor = hand.BorderColor
            hand = Nothing
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandShadowWidth.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).ShadowWidth = Me.vscHandShadowWidth.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub chkHandRotorVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHandRotorVisible.CheckedChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorVisible = Me.chkHandRotorVisible.Checked
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub chkHandRotorOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHandRotorOnTop.CheckedChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorOnTop = Me.chkHandRotorOnTop.Checked
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' The handler's name differs from the control it handles; the Handles clause binds it to
    ''' cmbHandRotorReflectionStyle.
    ''' </summary>
    Private Sub cmbHandRotorReflection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandRotorReflectionStyle.SelectedIndexChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorReflectionStyle = cmbHandRotorReflectionStyle.SelectedIndex
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscHandRotorWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandRotorWidth.ValueChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorWidth = Me.vscHandRotorWidth.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Rotor counterpart of the fill start colour. Choosing a colour disposes and clears the rotor
    ''' picture on both the button and the hand.
    ''' </summary>
    Private Sub cmdHandRotorFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandRotorFillStartColor.Click
        Dim myColorDialog As New ColorDialog()
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        Dim cl As Color = cmdHandRotorFillStartColor.BackColor
        myColorDialog.Color = Color.FromArgb(255, cl.R, cl.G, cl.B)
        If myColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdHandRotorFillStartColor.BackColor = Color.FromArgb(vscHandRotorFillStartColorAlpha.Value, myColorDialog.Color)
            ' The rotor button and the hand share one image instance, so the button's image being
            ' set is taken to mean the hand's RotorPicture is set too.
            If cmdHandRotorPicture.Image IsNot Nothing Then
                cmdHandRotorPicture.Image.Dispose()
                cmdHandRotorPicture.Image = Nothing
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorPicture.Dispose()
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorPicture = Nothing
            End If
            If m_HandInitFlag = False Then
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorFillStartColor = cmdHandRotorFillStartColor.BackColor
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub
    Private Sub vscHandRotorFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandRotorFillStartColorAlpha.ValueChanged
        If m_HandInitFlag = False Then
            Dim hand As HandItem = Me.defMyControl.Hands(lstHandCollection.SelectedIndex)
            hand.RotorFillStartColor = Color.FromArgb(vscHandRotorFillStartColorAlpha.Value, hand.RotorFillStartColor.R, hand.RotorFillStartColor.G, hand.RotorFillStartColor.B)
            cmdHandRotorFillStartColor.BackColor = hand.RotorFillStartColor
            hand = Nothing
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Sets the rotor's gradient end colour from the dialog's RGB and the rotor end alpha scroll
    ''' bar.
    ''' </summary>
    Private Sub cmdHandRotorFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandRotorFillEndColor.Click
        Dim myColorDialog As New ColorDialog()
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        Dim cl As Color = cmdHandRotorFillEndColor.BackColor
        myColorDialog.Color = Color.FromArgb(255, cl.R, cl.G, cl.B)
        If myColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdHandRotorFillEndColor.BackColor = Color.FromArgb(vscHandRotorFillEndColorAlpha.Value, myColorDialog.Color)
            If m_HandInitFlag = False Then
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorFillEndColor = cmdHandRotorFillEndColor.BackColor
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Alpha-only update of the rotor end colour, with RGB taken from the hand's stored value.
    ''' </summary>
    Private Sub vscHandRotorFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscHandRotorFillEndColorAlpha.ValueChanged
        If m_HandInitFlag = False Then
            Dim hand As HandItem = Me.defMyControl.Hands(lstHandCollection.SelectedIndex)
            hand.RotorFillEndColor = Color.FromArgb(vscHandRotorFillEndColorAlpha.Value, hand.RotorFillEndColor.R, hand.RotorFillEndColor.G, hand.RotorFillEndColor.B)
            cmdHandRotorFillEndColor.BackColor = hand.RotorFillEndColor
            hand = Nothing
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub cmbHandRotorGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandRotorGradientMode.SelectedIndexChanged
        If m_HandInitFlag = False Then
            Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorGradientMode = cmbHandRotorGradientMode.SelectedIndex
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Rotor version of the needle picture loader: the old image is kept until the new one loads,
    ''' and is disposed after the new one is assigned.
    ''' </summary>
    Private Sub cmdHandRotorPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandRotorPicture.Click
        Dim myOpenFileDialog As New OpenFileDialog()
        myOpenFileDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        myOpenFileDialog.RestoreDirectory = True
        If myOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If myOpenFileDialog.FileName <> "" Then
                Dim OldRotorPicture As Image = cmdHandRotorPicture.Image
                Dim newPicture As Image = LoadPicture(myOpenFileDialog.FileName)
                ' If loading fails, both the rotor button and the hand keep the previous image.
                If newPicture Is Nothing Then Exit Sub
                cmdHandRotorPicture.Image = newPicture
                If m_HandInitFlag = False Then
                    Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorPicture = cmdHandRotorPicture.Image
                    Me.defMyControl.cstRedraw()
                End If
                If Not OldRotorPicture Is Nothing Then OldRotorPicture.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The rotor's transparent key colour is taken from the dialog unchanged, with no separate
    ''' alpha editor.
    ''' </summary>
    Private Sub cmdHandRotorPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHandRotorPictureTransColor.Click
        Dim myColorDialog As New ColorDialog()
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = Me.cmdHandRotorPictureTransColor.BackColor
        If myColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdHandRotorPictureTransColor.BackColor = myColorDialog.Color
            If m_HandInitFlag = False Then
                Me.defMyControl.Hands(lstHandCollection.SelectedIndex).RotorPictureTransColor = cmdHandRotorPictureTransColor.BackColor
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the tic list with each tic's site name in collection order, so list row i corresponds
    ''' to Tics(i).
    ''' </summary>
    Private Sub tabTic_InitValues()
        If Me.defMyControl.Tics.Count > 0 Then
            For i As Integer = 0 To Me.defMyControl.Tics.Count - 1
                lstTicCollection.Items.Add(Me.defMyControl.Tics(i).Site.Name)
            Next
            ' Selecting row 0 fires lstTicCollection_SelectedIndexChanged, which loads the first
            ' tic into the editors.
            lstTicCollection.SelectedIndex = 0
        Else
            ' An empty collection leaves nothing to edit, so every tic editor and the Remove
            ' button start disabled.
            Call EnableTicControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected tic into the editors. The flag makes the change handlers fired by these
    ''' assignments skip their write-back.
    ''' </summary>
    Private Sub InitTicItem()
        ' Raised before any editor is touched; otherwise the first assignment would write a
        ' half-loaded state back into the tic.
        m_TicInitFlag = True
        ' The bounds check covers a selection of -1, which occurs after the last tic is removed.
        ' The editors are then left as they are, and only the flag is cycled.
        If (lstTicCollection.SelectedIndex >= 0) And (lstTicCollection.SelectedIndex < lstTicCollection.Items.Count) Then
            Dim item As TicItem = Me.defMyControl.Tics(Me.lstTicCollection.SelectedIndex)
            Me.vscTicPanelID.Value = item.PanelID
            ' The "#0.00" format always shows two decimals and at least one integer digit: 5
            ' becomes "5.00" and 0.5 becomes "0.50".
            Me.txtTicMin.Text = Format(item.Min, "#0.00")
            Me.txtTicMax.Text = Format(item.Max, "#0.00")
            Me.vscTicStartAngle.Value = item.StartAngle
            Me.vscTicSpanAngle.Value = item.SpanAngle
            Me.cmbTicDirection.SelectedIndex = item.Direction
            ' The count is shown as a whole number with "#0", so 12 appears as "12".
            Me.txtTicLineNum.Text = Format(item.Num, "#0")
            Me.cmbTicLineShape.SelectedIndex = item.Shape
            Me.vscTicLineWidth.Value = item.Width
            Me.vscTicLineLength.Value = item.Length
            Me.vscTicLineRadius.Value = item.Radius

            ' The maximum is set before the value because a scroll bar rejects a Value above its
            ' Maximum. The number of major tics is therefore capped at the tic count.
            Me.vscTicMajorTicNum.Maximum = item.Num
            Me.vscTicMajorTicNum.Value = item.MajorTicNum
            Me.chkTicMajorTicVisible.Checked = item.MajorTicVisible
            Me.cmdTicFillStartColor.BackColor = item.FillStartColor
            Me.cmdTicFillEndColor.BackColor = item.FillEndColor
            Me.cmbTicGradientMode.SelectedIndex = item.GradientMode
            Me.vscTicBorderWidth.Value = item.BorderWidth
            Me.cmdTicBorderColor.BackColor = item.BorderColor
            Me.vscTicShadowWidth.Value = item.ShadowWidth

            Me.chkTicNumerical.Checked = item.Numerical
            Me.vscTicNumberRadius.Value = item.NumberRadius
            Me.cmdTicNumberColor.BackColor = item.NumberColor
            Me.txtTicNumberFormat.Text = item.NumberFormat
            Me.chkTicNumberRotateEnabled.Checked = item.NumberRotateEnabled
            item = Nothing
        End If
        ' Lowered only after every editor holds the tic's values, so later edits by the user are
        ' written back again.
        m_TicInitFlag = False
    End Sub
    ''' <summary>
    ''' Turns every tic editor and the Remove button on or off together. The Add button is not
    ''' included, so a new tic can always be created.
    ''' </summary>
    Private Sub EnableTicControls(ByVal Flag As Boolean)
        Me.vscTicPanelID.Enabled = Flag
        Me.txtTicMin.Enabled = Flag
        Me.txtTicMax.Enabled = Flag
        Me.vscTicStartAngle.Enabled = Flag
        Me.vscTicSpanAngle.Enabled = Flag
        Me.cmbTicDirection.Enabled = Flag
        Me.txtTicLineNum.Enabled = Flag
        Me.cmbTicLineShape.Enabled = Flag
        Me.vscTicLineWidth.Enabled = Flag
        Me.vscTicLineLength.Enabled = Flag
        Me.vscTicLineRadius.Enabled = Flag
        Me.vscTicMajorTicNum.Enabled = Flag
        Me.chkTicMajorTicVisible.Enabled = Flag
        Me.cmdTicFillStartColor.Enabled = Flag
        Me.cmdTicFillEndColor.Enabled = Flag
        Me.cmbTicGradientMode.Enabled = Flag
        Me.vscTicBorderWidth.Enabled = Flag
        Me.cmdTicBorderColor.Enabled = Flag
        Me.chkTicNumerical.Enabled = Flag
        Me.vscTicNumberRadius.Enabled = Flag
        Me.cmdTicNumberColor.Enabled = Flag
        Me.txtTicNumberFormat.Enabled = Flag
        Me.cmdTicNumberFont.Enabled = Flag
        Me.chkTicNumberRotateEnabled.Enabled = Flag
        ' Disabling Remove when the collection is empty means cmdTicRemove_Click only runs while a
        ' row can be selected.
        Me.cmdTicRemove.Enabled = Flag
    End Sub

    ''' <summary>
    ''' Reloads the tic editors whenever the selection changes, including the selections set in code
    ''' by add and remove.
    ''' </summary>
    Private Sub lstTicCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTicCollection.SelectedIndexChanged
        InitTicItem()
    End Sub
    ''' <summary>
    ''' Creates a tic and sites it in the container before reading its Site.Name for the list text,
    ''' then appends it to Tics in the same position as its list row.
    ''' </summary>
    Private Sub cmdTicAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTicAdd.Click
        Dim item As New ZALVAREX.Win.MeterComponent.TicItem()
        Me.defMyControl.Container.Add(item)
        Me.defMyControl.Tics.Add(item)
        ' The editors are re-enabled only when this add turns an empty collection into one with a
        ' single tic.
        If Me.defMyControl.Tics.Count = 1 Then
            Call EnableTicControls(True)
        End If
        lstTicCollection.Items.Add(item.Site.Name)
        ' Selecting the new row loads the new tic through InitTicItem.
        lstTicCollection.SelectedIndex = lstTicCollection.Items.Count - 1
    End Sub
    ''' <summary>
    ''' Removes the selected tic from Tics, the container and the list at one shared index, then
    ''' reselects a neighbour.
    ''' </summary>
    Private Sub cmdTicRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTicRemove.Click
        Dim num As Integer = lstTicCollection.SelectedIndex
        Dim item As TicItem = Me.defMyControl.Tics(Me.lstTicCollection.SelectedIndex)
        Me.defMyControl.Tics.RemoveAt(Me.lstTicCollection.SelectedIndex)
        Me.defMyControl.Container.Remove(item)
        Me.lstTicCollection.Items.RemoveAt(Me.lstTicCollection.SelectedIndex)
        Me.lstTicCollection.Refresh()
        ' Clamps to the new last index. Removing index 3 of four selects index 2; removing the
        ' only tic gives -1, which clears the selection before the editors are disabled.
        If num >= Me.defMyControl.Tics.Count Then num = Me.defMyControl.Tics.Count - 1
        lstTicCollection.SelectedIndex = num
        If Me.defMyControl.Tics.Count = 0 Then Call EnableTicControls(False)
    End Sub
    ''' <summary>
    ''' While the flag is False, the value goes into the tic at the list's selected index and the
    ''' preview is redrawn. The same applies to the tic handlers that follow.
    ''' </summary>
    Private Sub vscTicPanelID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicPanelID.ValueChanged
        If m_TicInitFlag = False Then
            Me.defMyControl.Tics(lstTicCollection.SelectedIndex).PanelID = Me.vscTicPanelID.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Each keystroke is converted with MyCDbl and stored immediately, so partial entries reach the
    ''' tic as well.
    ''' </summary>
    Private Sub txtTicMin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTicMin.TextChanged
        If m_TicInitFlag = False Then
            Me.defMyControl.Tics(lstTicCollection.SelectedIndex).Min = MyCDbl(Me.txtTicMin.Text)
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub txtTicMax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTicMax.TextChanged
        If m_TicInitFlag = False Then
            Me.defMyControl.Tics(lstTicCollection.SelectedIndex).Max = MyCDbl(Me.txtTicMax.Text)
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscTicStartAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicStartAngle.ValueChanged
        If m_TicInitFlag = False Then
            Me.defMyControl.Tics(lstTicCollection.SelectedIndex).StartAngle = Me.vscTicStartAngle.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscTicSpanAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicSpanAngle.ValueChanged
        If m_TicInitFlag = False Then
            Me.defMyControl.Tics(lstTicCollection.SelectedIndex).SpanAngle = Me.vscTicSpanAngle.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Stores the combo's position as the direction, so the combo's item order must match the order
    ''' of the direction values.
    ''' </summary>
    Private Sub cmbTicDirection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTicDirection.SelectedIndexChanged
        If m_TicInitFlag = False Then
            Me.defMyControl.Tics(lstTicCollection.SelectedIndex).Direction = cmbTicDirection.SelectedIndex
            Me.defMyControl.cstRedraw()
        End If
    End Sub

End Class
End Namespace
