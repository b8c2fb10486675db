' Lets the user edit the control held in defMyControl across five tabs: background, general, LED,
' LED style and caption. Each tab has an InitValues routine that copies the control's current
' properties into its editors, and each editor's change handler writes its value straight back. A
' per-tab init flag is raised while values are copied in, so the change events fired by that
' copying do not write back. The LED, LED style and caption tabs each show a list box of item site
' names that must stay index-aligned with the matching collection on defMyControl, so their add
' and remove handlers update the container, the collection and the list in step. Edits to
' individual collection items are followed by defMyControl.cstRedraw, while tab-wide properties
' are written without it.
Imports System.ComponentModel
Imports System.ComponentModel.Design

Namespace Design
#Region "frmPropertyPage"
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "Utils"

    ''' <summary>
    ''' Records the control's AutoRedraw in m_SaveAutoRedraw and switches it on if it was off, then
    ''' fills every tab from the control. The LED tab fills its list before the LED style tab does,
    ''' and the LED style scrollbar's range is set only when the LED tab is selected.
    ''' </summary>
    Private Sub AllPages_InitValues()
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        If m_SaveAutoRedraw = False Then
            defMyControl.AutoRedraw = True
        End If

        tabBackground_InitValues()
        tabGeneral_InitValues()
        tabLED_InitValues()
        tabLEDStyle_InitValues()
        tabCaption_InitValues()
    End Sub

    ''' <summary>
    ''' Each time the LED tab is selected, the style ID scrollbar is limited to valid indexes into
    ''' LedStyles, so styles added or removed on the LED style tab take effect here. For example, 3
    ''' styles give a Maximum of 2, and 0 styles give 0 rather than Count - 1 = -1.
    ''' </summary>
    Private Sub tabPropertyPages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabPropertyPages.SelectedIndexChanged
        If tabPropertyPages.SelectedTab Is tabLED Then
            If defMyControl.LedStyles.Count > 0 Then
                vscLedStyleID.Maximum = defMyControl.LedStyles.Count - 1
            Else
                vscLedStyleID.Maximum = 0
            End If
        End If

    End Sub

#End Region

#Region "Background"

    ''' <summary>
    ''' Raises m_BackgroundInitFlag while the editors are loaded, so each ValueChanged or
    ''' SelectedIndexChanged event raised by these assignments is ignored rather than written back.
    ''' Most enum-like properties map directly onto combo indexes.
    ''' </summary>
    Private Sub tabBackground_InitValues()
        m_BackgroundInitFlag = True
        With defMyControl
            cmdBackFillStartColor.BackColor = .BackFillStartColor
            cmdBackFillEndColor.BackColor = .BackFillEndColor
            cmbBackGradientMode.SelectedIndex = .BackGradientMode
            cmdBackPicture.Image = .BackPicture
            vscOutLineWidth.Value = .OutLineWidth
            vscInLineWidth.Value = .InLineWidth
            vscBorderWidth.Value = .BorderWidth
            cmdBorderLight.BackColor = .BorderLight
            cmdBorderShadow.BackColor = .BorderShadow
            cmdBorderColor.BackColor = .BorderColor
            ' The two line styles are stored one higher than their combo index: style 1 shows as
            ' item 0, and the matching SelectedIndexChanged handlers add the 1 back.
            cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
            cmbInlineStyle.SelectedIndex = .InLineStyle - 1
            cmbBorderShape.SelectedIndex = .BorderShape
            cmbBorderMode.SelectedIndex = .BorderMode
            cmbBorderGradientMode.SelectedIndex = .BorderGradientMode
            cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
            cmbEffect.SelectedIndex = .Effect
        End With
        ' From here on, every editor change on this tab is written to the control immediately.
        m_BackgroundInitFlag = False
    End Sub

    ''' <summary>
    ''' Opens a ColorDialog seeded with the button's current color. On OK, the button's BackColor
    ''' both previews and holds the chosen color. Picking a fill color also removes any background
    ''' picture from both the preview and the control.
    ''' </summary>
    Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
        Dim pSelectColor As New ColorDialog

        pSelectColor.AllowFullOpen = True
        pSelectColor.ShowHelp = False
        pSelectColor.Color = cmdBackFillStartColor.BackColor
        If pSelectColor.ShowDialog() = DialogResult.OK Then
            cmdBackFillStartColor.BackColor = pSelectColor.Color

            ' The preview and the control can hold the same Image object, because the picture
            ' handler assigns one image to both. For that reason both references are set to
            ' Nothing after the dispose calls, leaving neither one pointing at a disposed image.
            If cmdBackPicture.Image IsNot Nothing Then
                cmdBackPicture.Image.Dispose()
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture.Dispose()
                defMyControl.BackPicture = Nothing
            End If

            ' The flag is only raised inside tabBackground_InitValues, so during a user click this
            ' write always runs.
            If m_BackgroundInitFlag = False Then
                defMyControl.BackFillStartColor = cmdBackFillStartColor.BackColor
            End If
        End If

    End Sub

    ''' <summary>
    ''' Works like the start color handler: on OK it stores the new end color and, if a background
    ''' picture is set, disposes and clears it in both places.
    ''' </summary>
    Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
        Dim pSelectColor As New ColorDialog

        pSelectColor.AllowFullOpen = True
        pSelectColor.ShowHelp = False
        pSelectColor.Color = cmdBackFillEndColor.BackColor
        If pSelectColor.ShowDialog() = DialogResult.OK Then
            cmdBackFillEndColor.BackColor = pSelectColor.Color

            If cmdBackPicture.Image IsNot Nothing Then
                cmdBackPicture.Image.Dispose()
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture.Dispose()
                defMyControl.BackPicture = Nothing
            End If

            If m_BackgroundInitFlag = False Then
                defMyControl.BackFillEndColor = cmdBackFillEndColor.BackColor
            End If
        End If

    End Sub

    ''' <summary>
    ''' The combo index is written unchanged as the gradient mode value.
    ''' </summary>
    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen file through LoadPicture. If that returns Nothing, the method exits and the
    ''' current picture stays in both the preview and the control. Otherwise the new image goes to
    ''' the button and then to the control. The previous image is disposed only after both
    ''' references have been replaced.
    ''' </summary>
    Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click
        Dim pDlg As New OpenFileDialog

        ' The dialog offers two filters, the listed image types and all files, and it returns to
        ' the starting directory when it closes.
        pDlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        pDlg.RestoreDirectory = True
        If pDlg.ShowDialog() = DialogResult.OK Then
            If pDlg.FileName <> "" Then
                Dim pOldImage As Image = cmdBackPicture.Image
                Dim newPicture As Image = LoadPicture(pDlg.FileName)
                If newPicture Is Nothing Then Exit Sub
                cmdBackPicture.Image = newPicture
                If m_BackgroundInitFlag = False Then
                    defMyControl.BackPicture = cmdBackPicture.Image
                End If
                If pOldImage IsNot Nothing Then
                    pOldImage.Dispose()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The scrollbar's own range is the only bound on the width, because no other check is made
    ''' before writing it.
    ''' </summary>
    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.OutLineWidth = vscOutLineWidth.Value
        End If
    End Sub

    Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.InLineWidth = vscInLineWidth.Value
        End If
    End Sub

    Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderWidth = vscBorderWidth.Value
        End If
    End Sub

    ''' <summary>
    ''' Unlike the fill colors, border colors leave any background picture untouched.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        Dim pSelectColor As New ColorDialog

        pSelectColor.AllowFullOpen = True
        pSelectColor.ShowHelp = False
        pSelectColor.Color = cmdBorderColor.BackColor
        If pSelectColor.ShowDialog() = DialogResult.OK Then
            cmdBorderColor.BackColor = pSelectColor.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderColor = cmdBorderColor.BackColor
            End If
        End If
    End Sub

    Private Sub cmdBorderLight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        Dim pSelectColor As New ColorDialog

        pSelectColor.AllowFullOpen = True
        pSelectColor.ShowHelp = False
        pSelectColor.Color = cmdBorderLight.BackColor
        If pSelectColor.ShowDialog() = DialogResult.OK Then
            cmdBorderLight.BackColor = pSelectColor.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderLight = cmdBorderLight.BackColor
            End If
        End If
    End Sub

    Private Sub cmdBorderShadow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        Dim pSelectColor As New ColorDialog

        pSelectColor.AllowFullOpen = True
        pSelectColor.ShowHelp = False
        pSelectColor.Color = cmdBorderShadow.BackColor
        If pSelectColor.ShowDialog() = DialogResult.OK Then
            cmdBorderShadow.BackColor = pSelectColor.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderShadow = cmdBorderShadow.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps the combo index back to the stored style. For example, item 2 writes OutLineStyle 3,
    ''' which reverses the minus 1 applied in tabBackground_InitValues.
    ''' </summary>
    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
        End If
    End Sub

    Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' This handler and the ones below write the combo index unchanged as the property value, with
    ''' no offset.
    ''' </summary>
    Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderShape.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderShape = cmbBorderShape.SelectedIndex
        End If
    End Sub

    Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderMode.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderMode = cmbBorderMode.SelectedIndex
        End If
    End Sub

    Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderGradientMode = cmbBorderGradientMode.SelectedIndex
        End If
    End Sub

    Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex
        End If
    End Sub

    Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEffect.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.Effect = cmbEffect.SelectedIndex
        End If
    End Sub

#End Region

#Region "General"

    ''' <summary>
    ''' Uses its own flag, m_GeneralInitFlag, so loading this tab cannot trigger writes from any
    ''' other tab's handlers, and the reverse.
    ''' </summary>
    Private Sub tabGeneral_InitValues()
        m_GeneralInitFlag = True
        With defMyControl
            cmbOrientation.SelectedIndex = .Orientation
            cmbDirection.SelectedIndex = .Direction
            cmbSizeMode.SelectedIndex = .SizeMode
            cmbValueMode.SelectedIndex = .ValueMode
            vscPosX.Value = .PosX
            vscPosY.Value = .PosY
            ' The Value is turned into text by implicit conversion. The TextChanged event this
            ' raises is ignored because the flag is set.
            txtValue.Text = .Value
            ' CBool turns 0 into False and any nonzero MouseControl into True, while the checkbox
            ' handler writes back only 0 or 1.
            chkMouseControl.Checked = CBool(.MouseControl)
        End With
        m_GeneralInitFlag = False
    End Sub

    Private Sub cmbOrientation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOrientation.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.Orientation = cmbOrientation.SelectedIndex
        End If
    End Sub

    Private Sub cmbDirection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDirection.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.Direction = cmbDirection.SelectedIndex
        End If
    End Sub

    Private Sub cmbSizeMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSizeMode.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.SizeMode = cmbSizeMode.SelectedIndex
        End If
    End Sub

    Private Sub cmbValueMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbValueMode.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.ValueMode = cmbValueMode.SelectedIndex
        End If
    End Sub

    Private Sub vscPosX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPosX.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.PosX = vscPosX.Value
        End If
    End Sub

    Private Sub vscPosY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPosY.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.PosY = vscPosY.Value
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change, so the control's Value follows txtValue.Text keystroke by
    ''' keystroke after conversion through MyCInt.
    ''' </summary>
    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        If m_GeneralInitFlag = False Then
            defMyControl.Value = MyCInt(txtValue.Text)
        End If
    End Sub

    ''' <summary>
    ''' Stores the checkbox as an integer flag: unchecked writes 0 and checked writes 1.
    ''' </summary>
    Private Sub chkMouseControl_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMouseControl.CheckedChanged
        If m_GeneralInitFlag = False Then
            If chkMouseControl.Checked = False Then
                defMyControl.MouseControl = 0
            Else
                defMyControl.MouseControl = 1
            End If
        End If
    End Sub

#End Region

#Region "LED"

    ''' <summary>
    ''' Fills the list with each LED's Site.Name in collection order, so list index i always stands
    ''' for Leds(i). Setting SelectedIndex to 0 raises SelectedIndexChanged, which loads the first
    ''' LED through InitLEDItem. With no LEDs, the per-item controls are disabled instead. The three
    ''' tab-wide size values are loaded without m_LEDInitFlag, so their handlers write the same
    ''' values back to the control.
    ''' </summary>
    Private Sub tabLED_InitValues()
        With defMyControl
            If .Leds.Count > 0 Then
                For i As Integer = 0 To .Leds.Count - 1
                    lstLEDCollection.Items.Add(.Leds.Item(i).Site.Name)
                Next
                lstLEDCollection.SelectedIndex = 0
            Else
                EnableLEDControls(False)
            End If

            vscLedSeparation.Value = .LedSeparation
            vscLedWidth.Value = .LedWidth
            vscLedHeight.Value = .LedHeight
        End With
    End Sub

    ''' <summary>
    ''' Loads the selected LED's style ID under m_LEDInitFlag, so vscLEDStyleID_ValueChanged neither
    ''' writes back nor redraws. The bounds check skips loading when nothing is selected
    ''' (SelectedIndex is -1).
    ''' </summary>
    Private Sub InitLEDItem()
        m_LEDInitFlag = True
        If (lstLEDCollection.SelectedIndex >= 0) And (lstLEDCollection.SelectedIndex < lstLEDCollection.Items.Count) Then
            With defMyControl.Leds(lstLEDCollection.SelectedIndex)
                vscLedStyleID.Value = .LedStyleID
            End With
        End If
        m_LEDInitFlag = False
    End Sub

    ''' <summary>
    ''' Only controls that act on a selected LED are switched here. Add stays enabled, and
    ''' separation, width and height apply to the whole control.
    ''' </summary>
    Private Sub EnableLEDControls(ByVal Flag As Boolean)
        vscLedStyleID.Enabled = Flag
        cmdLEDRemove.Enabled = Flag
    End Sub

    Private Sub lstLEDCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLEDCollection.SelectedIndexChanged
        InitLEDItem()
    End Sub

    ''' <summary>
    ''' The new LED is added to the control's Container before its Site.Name is read, because the
    ''' list shows the name the container assigns through the site.
    ''' </summary>
    Private Sub cmdLEDAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLEDAdd.Click
        Dim pItem As New LedItem

        defMyControl.Container.Add(pItem)
        defMyControl.Leds.Add(pItem)

        ' A count of 1 means the collection has just gone from empty to one item, so the per-item
        ' controls are enabled again.
        If defMyControl.Leds.Count = 1 Then
            EnableLEDControls(True)
        End If

        lstLEDCollection.Items.Add(pItem.Site.Name)
        ' Selecting the new last entry raises SelectedIndexChanged, which loads the new LED into
        ' the editors.
        lstLEDCollection.SelectedIndex = lstLEDCollection.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Removes the selected LED at the same index from the collection, the container and the list,
    ''' which keeps the three aligned. The selection then stays at the same position, or moves back
    ''' one if the last entry was removed. For example, with 3 LEDs, removing index 2 clamps the
    ''' selection to 1, while removing index 0 keeps 0, which now shows the former index 1. Removing
    ''' the only LED sets SelectedIndex to -1 and disables the controls.
    ''' </summary>
    Private Sub cmdLEDRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLEDRemove.Click
        Dim pPrevIndex As Integer = lstLEDCollection.SelectedIndex
        ' The reference is kept so the item can still be removed from the Container after it has
        ' left the Leds collection.
        Dim pItem As LedItem = defMyControl.Leds(lstLEDCollection.SelectedIndex)

        defMyControl.Leds.RemoveAt(lstLEDCollection.SelectedIndex)
        defMyControl.Container.Remove(pItem)
        lstLEDCollection.Items.RemoveAt(lstLEDCollection.SelectedIndex)
        lstLEDCollection.Refresh()

        If pPrevIndex >= defMyControl.Leds.Count Then
            pPrevIndex = defMyControl.Leds.Count - 1
        End If
        lstLEDCollection.SelectedIndex = pPrevIndex

        If defMyControl.Leds.Count = 0 Then
            EnableLEDControls(False)
        End If

    End Sub

    ''' <summary>
    ''' Writes the style ID of the LED selected in the list, then redraws. The scrollbar's range
    ''' comes from the LedStyles count, which is refreshed whenever this tab is selected.
    ''' </summary>
    Private Sub vscLEDStyleID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscLedStyleID.ValueChanged
        If m_LEDInitFlag = False Then
            defMyControl.Leds(lstLEDCollection.SelectedIndex).LedStyleID = vscLedStyleID.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' This handler and the two below change control-wide LED settings. They are skipped only while
    ''' InitLEDItem runs, because that is the only place that raises m_LEDInitFlag.
    ''' </summary>
    Private Sub vscLEDSeparation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscLedSeparation.ValueChanged
        If m_LEDInitFlag = False Then
            defMyControl.LedSeparation = vscLedSeparation.Value
        End If
    End Sub

    Private Sub vscLEDWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscLedWidth.ValueChanged
        If m_LEDInitFlag = False Then
            defMyControl.LedWidth = vscLedWidth.Value
        End If
    End Sub

    Private Sub vscLEDHeight_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscLedHeight.ValueChanged
        If m_LEDInitFlag = False Then
            defMyControl.LedHeight = vscLedHeight.Value
        End If
    End Sub

#End Region

#Region "LEDStyle"

    ''' <summary>
    ''' Same pattern as the LED tab: list index i stands for LedStyles(i), and selecting index 0
    ''' loads the first style through InitLEDStyleItem.
    ''' </summary>
    Private Sub tabLEDStyle_InitValues()
        With defMyControl
            If .LedStyles.Count > 0 Then
                For i As Integer = 0 To .LedStyles.Count - 1
                    lstLedStyleCollection.Items.Add(.LedStyles.Item(i).Site.Name)
                Next
                lstLedStyleCollection.SelectedIndex = 0
            Else
                EnableLEDStyleControls(False)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads every editor from the selected style under m_LEDStyleInitFlag. The picture buttons
    ''' receive the same Image objects the style holds, which is why the color handlers dispose and
    ''' clear the picture through both the button and the style.
    ''' </summary>
    Private Sub InitLEDStyleItem()
        m_LEDStyleInitFlag = True
        If (lstLedStyleCollection.SelectedIndex >= 0) And (lstLedStyleCollection.SelectedIndex < lstLedStyleCollection.Items.Count) Then
            With defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex)
                cmbLedStyleShape.SelectedIndex = .Shape
                cmbLedStyleLibrary.SelectedIndex = .Library
                cmdLedStyleOffColor.BackColor = .OffColor
                cmdLedStyleOffPicture.Image = .OffPicture
                cmdLedStyleOnColor.BackColor = .OnColor
                cmdLedStyleOnPicture.Image = .OnPicture
                chkLEDStylePictureTransparent.Checked = .PictureTransparent
                cmdLEDStylePictureTransColor.BackColor = .PictureTransColor
            End With
        End If
        m_LEDStyleInitFlag = False
    End Sub

    ''' <summary>
    ''' Switches every per-style editor plus Remove. Add stays enabled so that a first style can
    ''' always be created.
    ''' </summary>
    Private Sub EnableLEDStyleControls(ByVal Flag As Boolean)
        cmbLedStyleShape.Enabled = Flag
        cmbLedStyleLibrary.Enabled = Flag
        cmdLedStyleOffColor.Enabled = Flag
        cmdLedStyleOffPicture.Enabled = Flag
        cmdLedStyleOnColor.Enabled = Flag
        cmdLedStyleOnPicture.Enabled = Flag
        chkLEDStylePictureTransparent.Enabled = Flag
        cmdLEDStylePictureTransColor.Enabled = Flag
        cmdLedStyleRemove.Enabled = Flag
    End Sub

    Private Sub lstLedStyleCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLedStyleCollection.SelectedIndexChanged
        InitLEDStyleItem()
    End Sub

    ''' <summary>
    ''' Same steps as adding an LED: the container assigns a site name, the style joins LedStyles,
    ''' and selecting the new entry loads it. When the count reaches 1, the editors are enabled
    ''' again.
    ''' </summary>
    Private Sub cmdLedStyleAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLedStyleAdd.Click
        Dim pItem As New LedStyleItem

        defMyControl.Container.Add(pItem)
        defMyControl.LedStyles.Add(pItem)

        If defMyControl.LedStyles.Count = 1 Then
            EnableLEDStyleControls(True)
        End If

        lstLedStyleCollection.Items.Add(pItem.Site.Name)
        lstLedStyleCollection.SelectedIndex = lstLedStyleCollection.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Keeps the collection, the container and the list aligned by removing at one index. The
    ''' selection is clamped the same way as for LEDs: removing the last of 4 styles selects index
    ''' 2, and removing the only style gives -1 and disables the editors.
    ''' </summary>
    Private Sub cmdLedStyleRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLedStyleRemove.Click
        Dim pPrevIndex As Integer = lstLedStyleCollection.SelectedIndex
        Dim pItem As LedStyleItem = defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex)

        defMyControl.LedStyles.RemoveAt(lstLedStyleCollection.SelectedIndex)
        defMyControl.Container.Remove(pItem)
        lstLedStyleCollection.Items.RemoveAt(lstLedStyleCollection.SelectedIndex)
        lstLedStyleCollection.Refresh()

        If pPrevIndex >= defMyControl.LedStyles.Count Then
            pPrevIndex = defMyControl.LedStyles.Count - 1
        End If
        lstLedStyleCollection.SelectedIndex = pPrevIndex

        If defMyControl.LedStyles.Count = 0 Then
            EnableLEDStyleControls(False)
        End If

    End Sub

    ''' <summary>
    ''' Writes the shape as the combo index to the selected style, then redraws.
    ''' </summary>
    Private Sub cmbLedStyleShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLedStyleShape.SelectedIndexChanged
        If m_LEDStyleInitFlag = False Then
            defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).Shape = cmbLedStyleShape.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The previews are reloaded after cstRedraw, so they show the style's pictures as they stand
    ''' once the Library change and the redraw have been applied.
    ''' </summary>
    Private Sub cmbLedStyleLibrary_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLedStyleLibrary.SelectedIndexChanged
        If m_LEDStyleInitFlag = False Then
            defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).Library = cmbLedStyleLibrary.SelectedIndex
            defMyControl.cstRedraw()

            'Must do it, or on-picture and off-picture will change when Shape is RoundBall3D
            With defMyControl.LedStyles
                cmdLedStyleOffPicture.Image = .Item(lstLedStyleCollection.SelectedIndex).OffPicture
                cmdLedStyleOnPicture.Image = .Item(lstLedStyleCollection.SelectedIndex).OnPicture
            End With
        End If
    End Sub

    ''' <summary>
    ''' On OK, picking an off color drops the style's off picture, disposing it through both the
    ''' preview and the style. The color is then written and the control redrawn.
    ''' </summary>
    Private Sub cmdLedStyleOffColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLedStyleOffColor.Click
        Dim pSelectColor As New ColorDialog

        pSelectColor.AllowFullOpen = True
        pSelectColor.ShowHelp = False
        pSelectColor.Color = cmdLedStyleOffColor.BackColor
        If pSelectColor.ShowDialog() = DialogResult.OK Then
            cmdLedStyleOffColor.BackColor = pSelectColor.Color

            If cmdLedStyleOffPicture.Image IsNot Nothing Then
                cmdLedStyleOffPicture.Image.Dispose()
                cmdLedStyleOffPicture.Image = Nothing
                ' Indexing by SelectedIndex relies on a selection existing. These buttons are
                ' enabled only while at least one style exists, and the add, remove and init
                ' routines always leave a valid selection in that case.
                defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).OffPicture.Dispose()
                defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).OffPicture = Nothing
            End If

            If m_LEDStyleInitFlag = False Then
                defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).OffColor = cmdLedStyleOffColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If

    End Sub

    ''' <summary>
    ''' If LoadPicture returns Nothing, everything is left unchanged. Otherwise the one new image
    ''' becomes both the preview and the selected style's OffPicture, and the control is redrawn.
    ''' </summary>
    Private Sub cmdLedStyleOffPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLedStyleOffPicture.Click
        Dim pDlg As New OpenFileDialog

        pDlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        pDlg.RestoreDirectory = True
        If pDlg.ShowDialog() = DialogResult.OK Then
            If pDlg.FileName <> "" Then
                Dim newPicture As Image = LoadPicture(pDlg.FileName)
                If newPicture Is Nothing Then Exit Sub
                cmdLedStyleOffPicture.Image = newPicture
                If m_LEDStyleInitFlag = False Then
                    defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).OffPicture = cmdLedStyleOffPicture.Image
                    defMyControl.cstRedraw()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the off color handler, but for the on state: the on picture is disposed and
    ''' cleared, then OnColor is written and the control redrawn.
    ''' </summary>
    Private Sub cmdLedStyleOnColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLedStyleOnColor.Click
        Dim pSelectColor As New ColorDialog

        pSelectColor.AllowFullOpen = True
        pSelectColor.ShowHelp = False
        pSelectColor.Color = cmdLedStyleOnColor.BackColor
        If pSelectColor.ShowDialog() = DialogResult.OK Then
            cmdLedStyleOnColor.BackColor = pSelectColor.Color

            If cmdLedStyleOnPicture.Image IsNot Nothing Then
                cmdLedStyleOnPicture.Image.Dispose()
                cmdLedStyleOnPicture.Image = Nothing
                defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).OnPicture.Dispose()
                defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).OnPicture = Nothing
            End If

            If m_LEDStyleInitFlag = False Then
                defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).OnColor = cmdLedStyleOnColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Works like the off picture handler, but assigns the loaded image to OnPicture.
    ''' </summary>
    Private Sub cmdLedStyleOnPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLedStyleOnPicture.Click
        Dim pDlg As New OpenFileDialog

        pDlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        pDlg.RestoreDirectory = True
        If pDlg.ShowDialog() = DialogResult.OK Then
            If pDlg.FileName <> "" Then
                Dim newPicture As Image = LoadPicture(pDlg.FileName)
                If newPicture Is Nothing Then Exit Sub
                cmdLedStyleOnPicture.Image = newPicture
                If m_LEDStyleInitFlag = False Then
                    defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).OnPicture = cmdLedStyleOnPicture.Image
                    defMyControl.cstRedraw()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the checkbox state straight to the selected style's PictureTransparent, then redraws.
    ''' </summary>
    Private Sub chkLEDStylePictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLEDStylePictureTransparent.CheckedChanged
        If m_LEDStyleInitFlag = False Then
            defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).PictureTransparent = chkLEDStylePictureTransparent.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Changing the transparency color keeps both pictures, unlike changing the on or off color.
    ''' </summary>
    Private Sub cmdLedStylePictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLEDStylePictureTransColor.Click
        Dim pSelectColor As New ColorDialog

        pSelectColor.AllowFullOpen = True
        pSelectColor.ShowHelp = False
        pSelectColor.Color = cmdLEDStylePictureTransColor.BackColor
        If pSelectColor.ShowDialog() = DialogResult.OK Then
            cmdLEDStylePictureTransColor.BackColor = pSelectColor.Color

            If m_LEDStyleInitFlag = False Then
                defMyControl.LedStyles(lstLedStyleCollection.SelectedIndex).PictureTransColor = cmdLEDStylePictureTransColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

#End Region

#Region "Caption"

    ''' <summary>
    ''' Same pattern as the other list tabs: list index i stands for Captions.Item(i), and an empty
    ''' collection disables the caption editors.
    ''' </summary>
    Private Sub tabCaption_InitValues()
        With defMyControl
            If .Captions.Count > 0 Then
                For i As Integer = 0 To .Captions.Count - 1
                    lstCaptionCollection.Items.Add(.Captions.Item(i).Site.Name)
                Next
                lstCaptionCollection.SelectedIndex = 0
            Else
                EnableCaptionControls(False)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the selected caption under m_CaptionInitFlag. Each alpha scrollbar takes the A channel
    ''' of its color; for example, a color with A = 128 sets its alpha scrollbar to 128. The font
    ''' sample label gets the caption's text and font, then is centered in its group box.
    ''' </summary>
    Private Sub InitCaptionItem()
        m_CaptionInitFlag = True
        If (lstCaptionCollection.SelectedIndex >= 0) And (lstCaptionCollection.SelectedIndex < lstCaptionCollection.Items.Count) Then
            With defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
                txtCaptionText.Text = .Text
                vscCaptionX.Value = .X
                vscCaptionY.Value = .Y
                vscCaptionWidth.Value = .Width
                vscCaptionHeight.Value = .Height
                vscCaptionAngle.Value = .Angle
                cmbCaptionAlignMode.SelectedIndex = .AlignMode
                lblCaptionFontExample.Text = txtCaptionText.Text
                lblCaptionFontExample.Font = .Font
                ' The label is centered using its size after Text and Font have been set. CInt
                ' rounds halves to even: a group 201 wide and a label 80 wide give 100.5 - 40 =
                ' 60.5, which becomes a Left of 60.
                lblCaptionFontExample.Left = CInt((grpCaptionFont.Width / 2) - (lblCaptionFontExample.Width / 2))
                lblCaptionFontExample.Top = CInt((grpCaptionFont.Height / 2) - (lblCaptionFontExample.Height / 2))
                cmdCaptionColor.BackColor = .Color
                ' The color button holds the full color, including alpha, while this scrollbar
                ' only displays the alpha component.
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
    ''' Switches every per-caption editor, the font sample and Remove, while Add stays enabled.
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

    Private Sub lstCaptionCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCaptionCollection.SelectedIndexChanged
        InitCaptionItem()
    End Sub

    ''' <summary>
    ''' The caption's Text is set from the site name, which exists only after Container.Add, so a
    ''' new caption starts out showing its own name. Selecting it loads the editors, and unlike the
    ''' LED and style tabs, adding a caption also redraws the control.
    ''' </summary>
    Private Sub cmdCaptionAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionAdd.Click
        Dim pItem As New CaptionItem

        defMyControl.Container.Add(pItem)
        pItem.Text = pItem.Site.Name

        defMyControl.Captions.Add(pItem)

        If defMyControl.Captions.Count = 1 Then
            EnableCaptionControls(True)
        End If

        lstCaptionCollection.Items.Add(pItem.Site.Name)
        lstCaptionCollection.SelectedIndex = lstCaptionCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Uses the same index-aligned removal and selection clamp as the other lists: removing index 1
    ''' of 2 selects 0, and removing the only caption gives -1 and disables the editors. The control
    ''' is then redrawn so the removed caption is no longer drawn.
    ''' </summary>
    Private Sub cmdCaptionRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionRemove.Click
        Dim pPrevIndex As Integer = lstCaptionCollection.SelectedIndex
        Dim pItem As CaptionItem = defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)

        defMyControl.Captions.RemoveAt(lstCaptionCollection.SelectedIndex)
        defMyControl.Container.Remove(pItem)
        lstCaptionCollection.Items.RemoveAt(lstCaptionCollection.SelectedIndex)
        lstCaptionCollection.Refresh()

        If pPrevIndex >= defMyControl.Captions.Count Then
            pPrevIndex = defMyControl.Captions.Count - 1
        End If
        lstCaptionCollection.SelectedIndex = pPrevIndex

        If defMyControl.Captions.Count = 0 Then
            EnableCaptionControls(False)
        End If

        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Writes the new text to the selected caption and redraws, then updates the sample label and
    ''' centers it again the same way InitCaptionItem does.
    ''' </summary>
    Private Sub txtCaptionText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCaptionText.TextChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Text = txtCaptionText.Text
            defMyControl.cstRedraw()

            lblCaptionFontExample.Text = txtCaptionText.Text
            lblCaptionFontExample.Left = CInt((grpCaptionFont.Width / 2) - (lblCaptionFontExample.Width / 2))
            lblCaptionFontExample.Top = CInt((grpCaptionFont.Height / 2) - (lblCaptionFontExample.Height / 2))
        End If
    End Sub

    ''' <summary>
    ''' Writes the scrollbar value as the selected caption's X, then redraws.
    ''' </summary>
    Private Sub vscCaptionX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionX.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).X = vscCaptionX.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Writes the scrollbar value as the selected caption's Y, then redraws.
    ''' </summary>
    Private Sub vscCaptionY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionY.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Y = vscCaptionY.Value
            defMyControl.cstRedraw()
        End If
    End Sub

#End Region

End Class
#End Region

End Namespace
