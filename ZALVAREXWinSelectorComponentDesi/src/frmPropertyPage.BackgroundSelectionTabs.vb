' Connects the property page's Background, General and Selection editors to defMyControl.
' AllPages_InitValues first records and may switch on AutoRedraw, then each tab initialiser copies
' the control's current values into its editors. During that copy a per-tab flag is raised, so the
' change events fired by the assignments skip their write-back. After loading, every editor event
' writes its value straight to defMyControl. Per-selection editors address defMyControl.Selections
' by the list box's SelectedIndex, which relies on the list and the collection staying in the same
' order through add and remove.
Option Strict Off
Option Explicit On
Imports SELVENO.Win.Global.GlobalCostant
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs all tab initialisers in sequence, with AutoRedraw already settled before any editor is
    ''' loaded.
    ''' </summary>
    Private Sub AllPages_InitValues()

        ' The control's original AutoRedraw setting is kept in m_SaveAutoRedraw before the check
        ' below may force it to True.
        m_SaveAutoRedraw = defMyControl.AutoRedraw

        If m_SaveAutoRedraw = False Then
            ' Control-level properties set by this page are written without a call to
            ' selvenoRedraw; only the per-selection handlers call it.
            defMyControl.AutoRedraw = True
        End If

        ' Each initialiser raises its own init flag where it has one. The tabs can be loaded one
        ' after another without one tab's events writing into another's properties, because every
        ' handler checks only its own tab's flag.
        tabBackground_InitValues()
        tabGeneral_InitValues()
        tabSelection_InitValues()
        tabKnob_InitValues()
        tabMark_InitValues()
        tabCaption_InitValues()

    End Sub

    '---------- TAB Background

    Private Sub tabBackground_InitValues()

        ' While m_BackgroundInitFlag is True, every Background handler below skips its write to
        ' defMyControl. Filling the editors here therefore fires their change events without
        ' pushing values back. The flag must return to False at the end, or every later user edit
        ' on this tab would be ignored.
        m_BackgroundInitFlag = True

        With defMyControl
            cmdBackFillStartColor.BackColor = .BackFillStartColor
            cmdBackFillEndColor.BackColor = .BackFillEndColor
            ' For most combo boxes on this tab the list position equals the property value, so a
            ' BackGradientMode of 2 selects the third entry.
            cmbBackGradientMode.SelectedIndex = .BackGradientMode
            cmdBackPicture.Image = .BackPicture

            vscOutLineWidth.Value = .OutLineWidth
            vscInLineWidth.Value = .InLineWidth
            vscBorderWidth.Value = .BorderWidth

            cmdBorderLight.BackColor = .BorderLight
            cmdBorderShadow.BackColor = .BorderShadow
            cmdBorderColor.BackColor = .BorderColor
            ' OutLineStyle and InLineStyle are stored one higher than their list position: a style
            ' of 1 shows as index 0 and a style of 3 as index 2. The matching handlers add the 1
            ' back.
            cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
            cmbInlineStyle.SelectedIndex = .InLineStyle - 1
            cmbBorderShape.SelectedIndex = .BorderShape
            cmbBorderMode.SelectedIndex = .BorderMode
            cmbBorderGradientMode.SelectedIndex = .BorderGradientMode
            cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
            cmbEffect.SelectedIndex = .Effect

        End With
        m_BackgroundInitFlag = False

    End Sub

    ''' <summary>
    ''' Opens a colour dialog preset to the button's current colour. Only on OK is the button
    ''' recoloured, the background picture dropped and the colour written to the control; Cancel
    ''' changes nothing.
    ''' </summary>
    Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = cmdBackFillStartColor.BackColor

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBackFillStartColor.BackColor = ColorDialog1.Color

            ' Choosing a fill colour removes any background picture from both the button and the
            ' control, so the two never disagree about whether a picture is set.
            If Not (cmdBackPicture.Image Is Nothing) Then
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture = Nothing
            End If

            If (m_BackgroundInitFlag = False) Then defMyControl.BackFillStartColor = cmdBackFillStartColor.BackColor

        End If


    End Sub

    ''' <summary>
    ''' Same steps as the start colour handler, applied to BackFillEndColor, including removal of
    ''' the background picture.
    ''' </summary>
    Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = cmdBackFillEndColor.BackColor

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBackFillEndColor.BackColor = ColorDialog1.Color

            If Not (cmdBackPicture.Image Is Nothing) Then
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture = Nothing
            End If

            If m_BackgroundInitFlag = False Then defMyControl.BackFillEndColor = cmdBackFillEndColor.BackColor

        End If


    End Sub

    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged

        ' The selected position is written unchanged as the gradient mode, mirroring the direct
        ' assignment in tabBackground_InitValues.
        If Not m_BackgroundInitFlag Then
            defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick an image file. The filter lists common image types first, with an "All
    ''' files" fallback; the handler acts only on OK with a non-empty file name.
    ''' </summary>
    Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click
        Dim odf As New OpenFileDialog()

        odf.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"

        odf.RestoreDirectory = True

        If odf.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso _
                  odf.FileName <> "" Then
            ' The current image is held before it is replaced, so it can be disposed once the new
            ' one is in place on the button.
            Dim oldImage As Image = cmdBackPicture.Image
            Dim newPicture As Image = LoadPicture(odf.FileName)
            ' If LoadPicture returns Nothing, the handler leaves without touching the button, the
            ' control or the old image.
            If newPicture Is Nothing Then Exit Sub
            cmdBackPicture.Image = newPicture

            If m_BackgroundInitFlag = False Then defMyControl.BackPicture = cmdBackPicture.Image
            ' Disposal happens last, after the button has been switched to the new image, so the
            ' button never shows a disposed image.
            If Not (oldImage Is Nothing) Then oldImage.Dispose()

        End If


    End Sub

    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged
        ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with ties going to the even
        ' number: 2.5 becomes 2 and 3.5 becomes 4.
        If Not (m_BackgroundInitFlag) Then defMyControl.OutLineWidth = Convert.ToInt32(vscOutLineWidth.Value)
    End Sub

    Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged
        If Not (m_BackgroundInitFlag) Then defMyControl.InLineWidth = Convert.ToInt32(vscInLineWidth.Value)
    End Sub

    Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged

        If Not (m_BackgroundInitFlag) Then defMyControl.BorderWidth = Convert.ToInt32(vscBorderWidth.Value)

    End Sub

    ''' <summary>
    ''' Border colour handlers use the same dialog steps as the fill colours, but they leave the
    ''' background picture alone.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click


        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = cmdBorderColor.BackColor

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBorderColor.BackColor = ColorDialog1.Color
            If Not (m_BackgroundInitFlag) Then defMyControl.BorderColor = cmdBorderColor.BackColor
        End If


    End Sub

    Private Sub cmdBorderLight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = cmdBorderLight.BackColor

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBorderLight.BackColor = ColorDialog1.Color
            If Not (m_BackgroundInitFlag) Then defMyControl.BorderLight = cmdBorderLight.BackColor
        End If
    End Sub

    Private Sub cmdBorderShadow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = cmdBorderShadow.BackColor

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBorderShadow.BackColor = ColorDialog1.Color
            If Not (m_BackgroundInitFlag) Then defMyControl.BorderShadow = cmdBorderShadow.BackColor
        End If
    End Sub

    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
        If Not (m_BackgroundInitFlag) Then
            ' Adds back the offset removed in tabBackground_InitValues: list index 0 writes style
            ' 1, and index 2 writes style 3.
            defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
        End If
    End Sub

    Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
        If Not (m_BackgroundInitFlag) Then
            defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
        End If
    End Sub

    Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderShape.SelectedIndexChanged
        ' BorderShape, BorderMode, BorderGradientMode, GraphicSmooth and Effect all take the list
        ' position unshifted, matching their loads.
        If Not (m_BackgroundInitFlag) Then defMyControl.BorderShape = cmbBorderShape.SelectedIndex
    End Sub

    Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderMode.SelectedIndexChanged
        If Not (m_BackgroundInitFlag) Then defMyControl.BorderMode = cmbBorderMode.SelectedIndex
    End Sub

    Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged
        If Not (m_BackgroundInitFlag) Then defMyControl.BorderGradientMode = cmbBorderGradientMode.SelectedIndex
    End Sub

    Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
        If Not (m_BackgroundInitFlag) Then defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex
    End Sub

    Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEffect.SelectedIndexChanged
        If Not (m_BackgroundInitFlag) Then defMyControl.Effect = cmbEffect.SelectedIndex
    End Sub

    '---------- TAB General

    Private Sub tabGeneral_InitValues()

        ' m_GeneralInitFlag guards the General tab's handlers in the same way m_BackgroundInitFlag
        ' guards the Background tab.
        m_GeneralInitFlag = True

        With defMyControl

            vscOriginX.Value = Convert.ToDecimal(.OriginX)
            vscOriginY.Value = Convert.ToDecimal(.OriginY)

            vscStartAngle.Value = Convert.ToDecimal(.StartAngle)
            vscSpanAngle.Value = Convert.ToDecimal(.SpanAngle)

            cmbDirection.SelectedIndex = .Direction

            ' The "#0" format rounds to a whole number for display, so a Value of 42.6 shows as
            ' 43. Setting Text raises TextChanged, which the flag suppresses here.
            txtValue.Text = Format(.Value, "#0")
            cmbMouseControl.SelectedIndex = .MouseControl

        End With
        m_GeneralInitFlag = False


    End Sub

    Private Sub vscOriginX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOriginX.ValueChanged
        If Not m_GeneralInitFlag Then defMyControl.OriginX = Convert.ToDouble(vscOriginX.Value)
    End Sub

    Private Sub vscOriginY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOriginY.ValueChanged
        If Not m_GeneralInitFlag Then defMyControl.OriginY = Convert.ToDouble(vscOriginY.Value)
    End Sub

    Private Sub vscStartAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscStartAngle.ValueChanged
        If Not m_GeneralInitFlag Then defMyControl.StartAngle = Convert.ToDouble(vscStartAngle.Value)
    End Sub

    Private Sub vscSpanAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSpanAngle.ValueChanged
        If Not m_GeneralInitFlag Then defMyControl.SpanAngle = Convert.ToDouble(vscSpanAngle.Value)
    End Sub


    Private Sub cmbDirection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDirection.SelectedIndexChanged
        If Not m_GeneralInitFlag Then defMyControl.Direction = cmbDirection.SelectedIndex
    End Sub

    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        ' TextChanged fires on every keystroke, so each partial edit of the box is passed through
        ' MyCInt and written to Value immediately.
        If Not m_GeneralInitFlag Then defMyControl.Value = MyCInt(txtValue.Text)
    End Sub

    Private Sub cmbMouseControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMouseControl.SelectedIndexChanged
        If Not m_GeneralInitFlag Then defMyControl.MouseControl = cmbMouseControl.SelectedIndex
    End Sub

    '---------- TAB Selection

    Private Sub tabSelection_InitValues()

        ' Lists each selection by its site name in collection order. As a result, list position i
        ' refers to Selections(i), the mapping every per-item handler depends on.
        Dim i As Integer

        If defMyControl.Selections.Count > 0 Then

            For i = 0 To defMyControl.Selections.Count - 1
                lstSelectionCollection.Items.Add(defMyControl.Selections(i).Site.Name)
            Next i
            ' Setting SelectedIndex raises SelectedIndexChanged, which runs InitSelectionItem and
            ' loads the first item into the per-item editors.
            lstSelectionCollection.SelectedIndex = 0

        Else
            ' With no selections there is no item for the per-item editors to write to, so they
            ' start disabled.
            EnableSelectionControls(False)
        End If

        ' By this point InitSelectionItem has already reset m_SelectionInitFlag to False. The
        ' radius, rotation and highlight assignments below therefore fire handlers that write the
        ' control's own values back to it.
        vscSelectionRadius.Value = Convert.ToDecimal(defMyControl.SelectionRadius)


        chkSelectionRotated.Checked = defMyControl.SelectionRotated


        'HighLight
        cmdHighLightColor.BackColor = defMyControl.HighLightColor
        chkHighLight.Checked = defMyControl.HighLight

    End Sub
    ''' <summary>
    ''' Copies the list's selected item into the per-item editors. m_SelectionInitFlag is held True
    ''' throughout, so the change events these assignments raise skip both the write and the
    ''' selvenoRedraw call.
    ''' </summary>
    Private Sub InitSelectionItem()

        m_SelectionInitFlag = True
        ' SelectedIndex is -1 after the last item is removed or when nothing is selected. In that
        ' case loading is skipped, and the editors keep whatever they last showed.
        If (lstSelectionCollection.SelectedIndex >= 0 And lstSelectionCollection.SelectedIndex < lstSelectionCollection.Items.Count) Then

            With defMyControl.Selections(lstSelectionCollection.SelectedIndex)

                'Immagine
                cmbSelectionShape.SelectedIndex = .Shape
                vscSelectionWidth.Value = Convert.ToDecimal(.Width)
                vscSelectionLength.Value = Convert.ToDecimal(.Length)

                txtSelectionWaveFile.Text = .WaveFile

                cmdSelectionFillStartColor.BackColor = .FillStartColor
                ' Each colour button receives the full ARGB colour, and its alpha byte is also
                ' copied to a separate editor. A fill start colour with alpha 128 sets
                ' vscSelectionFillStartColorAlpha to 128.
                vscSelectionFillStartColorAlpha.Value = Convert.ToInt32(.FillStartColor.A)
                cmdSelectionFillEndColor.BackColor = .FillEndColor
                vscSelectionFillEndColorAlpha.Value = Convert.ToInt32(.FillEndColor.A)

                cmbSelectionGradientMode.SelectedIndex = .GradientMode

                vscSelectionBorderWidth.Value = .BorderWidth
                cmdSelectionBorderColor.BackColor = .BorderColor
                vscSelectionBorderColorAlpha.Value = Convert.ToInt32(.BorderColor.A)

                vscSelectionShadowWidth.Value = .ShadowWidth


                cmdSelectionPicture.Image = .Picture
                chkSelectionPictureTransparent.Checked = .PictureTransparent
                cmdSelectionPictureTransColor.BackColor = .PictureTransColor

                'Caption

                txtSelectionCaption.Text = .Caption
                cmdSelectionCaptionColor.BackColor = .CaptionColor
                vscSelectionCaptionOffsetX.Value = Convert.ToDecimal(.CaptionOffsetX)
                vscSelectionCaptionOffsetY.Value = Convert.ToDecimal(.CaptionOffsetY)

                cmbSelectionCaptionStyle.SelectedIndex = .CaptionStyle


                ' Caption line points 1 to 3 each have an X and a Y offset, loaded from the item's
                ' properties under the names they carry.
                vscSelectionCaptionLinePt1OffsetX.Value = Convert.ToDecimal(.CaptionLinePoint1OffsetsetX)
                vscSelectionCaptionLinePt1OffsetY.Value = Convert.ToDecimal(.CaptionLinePoint1OffsetsetY)

                vscSelectionCaptionLinePt2OffsetX.Value = Convert.ToDecimal(.CaptionLinePoint2OffsetsetX)
                vscSelectionCaptionLinePt2OffsetY.Value = Convert.ToDecimal(.CaptionLinePoint2OffsetsetY)

                vscSelectionCaptionLinePt3OffsetX.Value = Convert.ToDecimal(.CaptionLinePoint3OffsetsetX)
                vscSelectionCaptionLinePt3OffsetY.Value = Convert.ToDecimal(.CaptionLinePoint3OffsetsetY)

                cmdSelectionCaptionLineColor.BackColor = .CaptionLineColor
                vscSelectionCaptionLineWidth.Value = Convert.ToDecimal(.CaptionLineWidth)


            End With

        End If
        ' Cleared after the With block whether or not an item was loaded, so later edits are never
        ' left suppressed.
        m_SelectionInitFlag = False


    End Sub


    ''' <summary>
    ''' Switches every per-item editor and the Remove button together. The Add button and the
    ''' control-level editors for radius, rotation and highlight are not in this list and stay as
    ''' they are.
    ''' </summary>
    Private Sub EnableSelectionControls(ByVal Flag As Boolean)
        'Immagine
        cmbSelectionShape.Enabled = Flag
        vscSelectionWidth.Enabled = Flag
        vscSelectionLength.Enabled = Flag

        txtSelectionWaveFile.Enabled = Flag

        cmdSelectionFillStartColor.Enabled = Flag
        vscSelectionFillStartColorAlpha.Enabled = Flag
        cmdSelectionFillEndColor.Enabled = Flag
        vscSelectionFillEndColorAlpha.Enabled = Flag

        cmbSelectionGradientMode.Enabled = Flag

        vscSelectionBorderWidth.Enabled = Flag
        cmdSelectionBorderColor.Enabled = Flag
        vscSelectionBorderColorAlpha.Enabled = Flag

        vscSelectionShadowWidth.Enabled = Flag

        cmdSelectionPicture.Enabled = Flag
        chkSelectionPictureTransparent.Enabled = Flag
        cmdSelectionPictureTransColor.Enabled = Flag

        'Caption
        txtSelectionCaption.Enabled = Flag
        cmdSelectionCaptionColor.Enabled = Flag
        vscSelectionCaptionOffsetX.Enabled = Flag
        vscSelectionCaptionOffsetY.Enabled = Flag
        cmdSelectionFont.Enabled = Flag

        cmbSelectionCaptionStyle.Enabled = Flag

        vscSelectionCaptionLinePt1OffsetX.Enabled = Flag
        vscSelectionCaptionLinePt1OffsetY.Enabled = Flag
        vscSelectionCaptionLinePt2OffsetX.Enabled = Flag
        vscSelectionCaptionLinePt2OffsetY.Enabled = Flag
        vscSelectionCaptionLinePt3OffsetX.Enabled = Flag
        vscSelectionCaptionLinePt3OffsetY.Enabled = Flag

        cmdSelectionCaptionLineColor.Enabled = Flag
        vscSelectionCaptionLineWidth.Enabled = Flag

        ' Remove is enabled only together with the per-item editors, so it is off while the
        ' collection is empty.
        cmdSelectionRemove.Enabled = Flag


    End Sub

    Private Sub lstSelectionCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSelectionCollection.SelectedIndexChanged
        ' Every change of list selection, including ones set from code in add and remove, reloads
        ' the per-item editors for the new item.
        Call InitSelectionItem()
    End Sub

    Private Sub cmdSelectionAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionAdd.Click

        ' A new SelectionItem is created with whatever defaults its constructor gives.
        Dim NewSelection As New SelectionItem


        ' Adding the component to the designer Container gives it a Site. Its Site.Name is what
        ' the list box shows below, so this must come before the list entry is added.
        defMyControl.Container.Add(NewSelection)

        defMyControl.Selections.Add(NewSelection)

        ' A Count of 1 means the collection was empty until now and the editors were disabled, so
        ' this turns them back on.
        If defMyControl.Selections.Count = 1 Then EnableSelectionControls(True)

        lstSelectionCollection.Items.Add(NewSelection.Site.Name)
        ' Selecting the new last entry runs InitSelectionItem, so the editors show the new item's
        ' values straight away.
        lstSelectionCollection.SelectedIndex = lstSelectionCollection.Items.Count - 1

    End Sub




    ''' <summary>
    ''' Removal keeps three lists in step: the control's Selections, the designer Container and the
    ''' list box. The index is read into intIndex before anything is removed, because removing the
    ''' list entry changes SelectedIndex.
    ''' </summary>
    Private Sub cmdSelectionRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionRemove.Click
        Dim intIndex As Integer
        Dim SelectionTmp As SelectionItem

        intIndex = lstSelectionCollection.SelectedIndex

        ' The item is fetched before RemoveAt, so it can still be removed from the designer
        ' Container afterwards.
        SelectionTmp = defMyControl.Selections(lstSelectionCollection.SelectedIndex)

        defMyControl.Selections.RemoveAt(lstSelectionCollection.SelectedIndex)

        defMyControl.Container.Remove(SelectionTmp)

        ' Removing the list entry last keeps the list and Selections the same length once all
        ' three removals are done.
        lstSelectionCollection.Items.RemoveAt(lstSelectionCollection.SelectedIndex)


        lstSelectionCollection.Refresh()

        ' This clamps the index to the new last item. With three selections and index 2 removed,
        ' Count becomes 2 and intIndex becomes 1. When the only selection is removed, intIndex
        ' becomes -1, which clears the list selection.
        If intIndex >= defMyControl.Selections.Count Then intIndex = defMyControl.Selections.Count - 1

        lstSelectionCollection.SelectedIndex = intIndex

        ' Once the collection is empty, the per-item editors are disabled, matching the state
        ' tabSelection_InitValues sets up for an empty control.
        If defMyControl.Selections.Count = 0 Then EnableSelectionControls(False)

    End Sub

    Private Sub cmbSelectionShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectionShape.SelectedIndexChanged
        ' Indexing Selections with the list's SelectedIndex is valid because add and remove keep
        ' both lists in the same order.
        If (m_SelectionInitFlag = False) Then
            ' Each per-item handler writes to the item selected in the list and then calls
            ' selvenoRedraw itself.
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).Shape = cmbSelectionShape.SelectedIndex
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub vscSelectionWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionWidth.ValueChanged
        If (m_SelectionInitFlag = False) Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).Width = Convert.ToInt32(vscSelectionWidth.Value)
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub vscSelectionLength_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionLength.ValueChanged
        If (m_SelectionInitFlag = False) Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).Length = Convert.ToInt32(vscSelectionLength.Value)
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub vscSelectionRadius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionRadius.ValueChanged
        ' SelectionRadius belongs to the control rather than to one item, so it is written without
        ' indexing Selections and without a selvenoRedraw call.
        If (m_SelectionInitFlag = False) Then defMyControl.SelectionRadius = Convert.ToDouble(vscSelectionRadius.Value)
    End Sub


    ''' <summary>
    ''' HighLightColor is a control-level property, so this handler writes it without a redraw, like
    ''' the background colours.
    ''' </summary>
    Private Sub cmdHighLightColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHighLightColor.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = cmdHighLightColor.BackColor

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdHighLightColor.BackColor = ColorDialog1.Color
            If (m_SelectionInitFlag = False) Then defMyControl.HighLightColor = cmdHighLightColor.BackColor
        End If

    End Sub

    ''' <summary>
    ''' The font dialog starts from the control's current HighLightFont. The result is written on OK
    ''' with no init flag check, since this handler runs only on a user click.
    ''' </summary>
    Private Sub cmdHighLightFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHighLightFont.Click
        Dim FontDialog1 As New FontDialog

        FontDialog1.Font = defMyControl.HighLightFont
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            defMyControl.HighLightFont = FontDialog1.Font
        End If

    End Sub

    Private Sub chkHighLight_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHighLight.CheckedChanged

        If (m_SelectionInitFlag = False) Then defMyControl.HighLight = chkHighLight.Checked

    End Sub

    Private Sub txtSelectionWaveFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSelectionWaveFile.TextChanged
        ' The wave file name is stored on the item on each keystroke, without a selvenoRedraw
        ' call.
        If (m_SelectionInitFlag = False) Then defMyControl.Selections(lstSelectionCollection.SelectedIndex).WaveFile = txtSelectionWaveFile.Text
    End Sub

    Private Sub cmdSelectionFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionFillStartColor.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ' The dialog is preset with the button colour forced to full opacity; only the red, green
        ' and blue values are taken from the current colour.
        ColorDialog1.Color = Color.FromArgb(255, cmdSelectionFillStartColor.BackColor.R, cmdSelectionFillStartColor.BackColor.G, cmdSelectionFillStartColor.BackColor.B)

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The picked colour's RGB is combined with the alpha editor's value. Picking pure red
            ' while the alpha editor reads 128 gives ARGB (128, 255, 0, 0).
            cmdSelectionFillStartColor.BackColor = Color.FromArgb(Convert.ToInt32(vscSelectionFillStartColorAlpha.Value), ColorDialog1.Color)


            ' As with the background, choosing a fill colour removes the item's picture from both
            ' the button and the item.
            If Not (cmdSelectionPicture.Image Is Nothing) Then
                cmdSelectionPicture.Image = Nothing
                defMyControl.Selections(lstSelectionCollection.SelectedIndex).Picture = Nothing
            End If


            If (m_SelectionInitFlag = False) Then
                defMyControl.Selections(lstSelectionCollection.SelectedIndex).FillStartColor = cmdSelectionFillStartColor.BackColor
                defMyControl.selvenoRedraw()
            End If

        End If


    End Sub

    Private Sub vscSelectionFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionFillStartColorAlpha.ValueChanged
        If (m_SelectionInitFlag = False) Then
            With defMyControl.Selections(lstSelectionCollection.SelectedIndex)
                ' Rebuilds the colour with the new alpha and the item's existing RGB, then shows
                ' it on the button. An item colour of (255, 10, 20, 30) with alpha set to 64
                ' becomes (64, 10, 20, 30).
                .FillStartColor = Color.FromArgb(Convert.ToInt32(vscSelectionFillStartColorAlpha.Value), .FillStartColor.R, .FillStartColor.G, .FillStartColor.B)
                cmdSelectionFillStartColor.BackColor = .FillStartColor
            End With
            defMyControl.selvenoRedraw()
        End If

    End Sub

    Private Sub cmdSelectionFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionFillEndColor.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ' Same full-opacity preset as the start colour dialog, so the dialog works only with RGB.
        ColorDialog1.Color = Color.FromArgb(255, cmdSelectionFillEndColor.BackColor.R, cmdSelectionFillEndColor.BackColor.G, cmdSelectionFillEndColor.BackColor.B)

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Combines the picked RGB with the end colour's alpha editor value, then clears the
            ' item picture as the start colour handler does.
            cmdSelectionFillEndColor.BackColor = Color.FromArgb(Convert.ToInt32(vscSelectionFillEndColorAlpha.Value), ColorDialog1.Color)


            If Not (cmdSelectionPicture.Image Is Nothing) Then
                cmdSelectionPicture.Image = Nothing
                defMyControl.Selections(lstSelectionCollection.SelectedIndex).Picture = Nothing
            End If

            If (m_SelectionInitFlag = False) Then
                defMyControl.Selections(lstSelectionCollection.SelectedIndex).FillEndColor = cmdSelectionFillEndColor.BackColor
                defMyControl.selvenoRedraw()
            End If

        End If
    End Sub

    Private Sub vscSelectionFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionFillEndColorAlpha.ValueChanged
        If (m_SelectionInitFlag = False) Then
            With defMyControl.Selections(lstSelectionCollection.SelectedIndex)
                ' Replaces only the alpha byte of FillEndColor and keeps its RGB, in the same way
                ' as the start colour alpha handler.
                .FillEndColor = Color.FromArgb(Convert.ToInt32(vscSelectionFillEndColorAlpha.Value), .FillEndColor.R, .FillEndColor.G, .FillEndColor.B)
                cmdSelectionFillEndColor.BackColor = .FillEndColor
            End With
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub cmbSelectionGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectionGradientMode.SelectedIndexChanged
        If (m_SelectionInitFlag = False) Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).GradientMode = cmbSelectionGradientMode.SelectedIndex
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub chkSelectionRotated_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelectionRotated.CheckedChanged
        ' SelectionRotated is control-level: no item index and no selvenoRedraw call.
        If Not m_SelectionInitFlag Then defMyControl.SelectionRotated = chkSelectionRotated.Checked
    End Sub

    Private Sub vscSelectionBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionBorderWidth.ValueChanged
        If (m_SelectionInitFlag = False) Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).BorderWidth = Convert.ToInt32(vscSelectionBorderWidth.Value)
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub cmdSelectionBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionBorderColor.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = Color.FromArgb(255, cmdSelectionBorderColor.BackColor.R, cmdSelectionBorderColor.BackColor.G, cmdSelectionBorderColor.BackColor.B)

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The border colour takes its alpha from vscSelectionBorderColorAlpha. Unlike the fill
            ' colours, it does not clear the item picture.
            cmdSelectionBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscSelectionBorderColorAlpha.Value), ColorDialog1.Color)
            If (m_SelectionInitFlag = False) Then
                defMyControl.Selections(lstSelectionCollection.SelectedIndex).BorderColor = cmdSelectionBorderColor.BackColor
                defMyControl.selvenoRedraw()
            End If
        End If

    End Sub

    Private Sub vscSelectionBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionBorderColorAlpha.ValueChanged
        If (m_SelectionInitFlag = False) Then
            With defMyControl.Selections(lstSelectionCollection.SelectedIndex)
                ' Swaps only the alpha byte of the item's BorderColor and mirrors the result on
                ' the button before redrawing.
                .BorderColor = Color.FromArgb(Convert.ToInt32(vscSelectionBorderColorAlpha.Value), .BorderColor.R, .BorderColor.G, .BorderColor.B)
                cmdSelectionBorderColor.BackColor = .BorderColor
            End With
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub vscSelectionShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionShadowWidth.ValueChanged
        If (m_SelectionInitFlag = False) Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscSelectionShadowWidth.Value)
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub cmdSelectionPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionPicture.Click
        Dim odf As New OpenFileDialog()

        odf.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"

        odf.RestoreDirectory = True

        If odf.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso _
                  odf.FileName <> "" Then
            ' If LoadPicture returns Nothing, the handler exits and the item keeps its current
            ' picture.
            Dim newPicture As Image = LoadPicture(odf.FileName)
            If newPicture Is Nothing Then Exit Sub
            cmdSelectionPicture.Image = newPicture

            If (m_SelectionInitFlag = False) Then
                ' The item gets the same Image instance now shown on the button.
                defMyControl.Selections(lstSelectionCollection.SelectedIndex).Picture = cmdSelectionPicture.Image
                defMyControl.selvenoRedraw()
            End If

        End If


    End Sub

    Private Sub chkSelectionPictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelectionPictureTransparent.CheckedChanged
        If (m_SelectionInitFlag = False) Then
            ' Toggles whether PictureTransColor is applied to the item's picture, then redraws.
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).PictureTransparent = chkSelectionPictureTransparent.Checked
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub cmdSelectionPictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionPictureTransColor.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = cmdSelectionPictureTransColor.BackColor

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The transparent colour is taken as the dialog returns it, with no separate alpha
            ' editor.
            cmdSelectionPictureTransColor.BackColor = ColorDialog1.Color
            If (m_SelectionInitFlag = False) Then
                defMyControl.Selections(lstSelectionCollection.SelectedIndex).PictureTransColor = cmdSelectionPictureTransColor.BackColor
                defMyControl.selvenoRedraw()
            End If
        End If
    End Sub


    '---------- TAB Captions
    Private Sub txtSelectionCaption_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSelectionCaption.TextChanged
        ' Caption text is written to the item and redrawn on every keystroke.
        If (m_SelectionInitFlag = False) Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).Caption = txtSelectionCaption.Text
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub cmdSelectionCaptionColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionCaptionColor.Click
        Dim ColorDialog1 As New ColorDialog()
        ColorDialog1.AllowFullOpen = True
        ColorDialog1.ShowHelp = False
        ColorDialog1.Color = cmdSelectionCaptionColor.BackColor

        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Caption colour takes the dialog colour directly; the caption has no alpha editor on
            ' this page.
            cmdSelectionCaptionColor.BackColor = ColorDialog1.Color
            If Not (m_SelectionInitFlag) Then
                defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionColor = cmdSelectionCaptionColor.BackColor
                defMyControl.selvenoRedraw()
            End If
        End If

    End Sub

    Private Sub cmdSelectionFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSelectionFont.Click

        Dim FontDialog1 As New FontDialog


        ' The font dialog starts from the selected item's current font. The item font is replaced
        ' and the control redrawn only on OK.
        FontDialog1.Font = defMyControl.Selections(lstSelectionCollection.SelectedIndex).Font
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).Font = FontDialog1.Font
            defMyControl.selvenoRedraw()
        End If

    End Sub

    Private Sub vscSelectionCaptionOffsetX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionOffsetX.ValueChanged
        If Not (m_SelectionInitFlag) Then
            ' Offsets are converted with Convert.ToInt32, so a fractional editor value is rounded
            ' to the nearest integer with ties to even.
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionOffsetX = Convert.ToInt32(vscSelectionCaptionOffsetX.Value)
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub vscSelectionCaptionOffsetY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionOffsetY.ValueChanged
        If Not (m_SelectionInitFlag) Then
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionOffsetY = Convert.ToInt32(vscSelectionCaptionOffsetY.Value)
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub cmbSelectionCaptionStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectionCaptionStyle.SelectedIndexChanged
        If Not (m_SelectionInitFlag) Then
            ' The caption style list position is stored unshifted, matching the load in
            ' InitSelectionItem.
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionStyle = cmbSelectionCaptionStyle.SelectedIndex
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub vscSelectionCaptionLinePt1OffsetX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionLinePt1OffsetX.ValueChanged
        If Not (m_SelectionInitFlag) Then
            ' Caption line point 1's X offset is written under the property name the item uses,
            ' then the control is redrawn.
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionLinePoint1OffsetsetX = Convert.ToInt32(vscSelectionCaptionLinePt1OffsetX.Value)
            defMyControl.selvenoRedraw()
        End If
    End Sub

    Private Sub vscSelectionCaptionLinePt1OffsetY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSelectionCaptionLinePt1OffsetY.ValueChanged
        If Not (m_SelectionInitFlag) Then
            ' Same as the X handler, for point 1's Y offset.
            defMyControl.Selections(lstSelectionCollection.SelectedIndex).CaptionLinePoint1OffsetsetY = Convert.ToInt32(vscSelectionCaptionLinePt1OffsetY.Value)
            defMyControl.selvenoRedraw()
        End If
    End Sub

End Class
