' Drives the background, panel, tic and pointer pages of a property form that edits defMyControl
' directly. AllPages_InitValues fills every tab from the control's current values. While a tab is
' being filled, its flag (m_BackgroundInitFlag, m_PanelInitFlag or m_TicInitFlag) is raised, so
' the change events fired by the filling itself do not write the same values back. After that,
' each handler copies one edited field into the control or into the item selected in that tab's
' list box. Panels and tics are components that are added to and removed from both their
' collection and the control's Container, keeping the list box index equal to the collection
' index.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports System.CodeDom

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " AllPages "
    '----------------------------------------------------------------------------------------------------
    ' Namen:
    '   AllPages_InitValues
    ' Beschreibung:
    '   Here we prepare the PropertyPages for displaying and changing all the properties
    '----------------------------------------------------------------------------------------------------
    Private Sub AllPages_InitValues()
        ' The original AutoRedraw setting is kept in m_SaveAutoRedraw before it is forced on. The
        ' background handlers below assign properties without calling cstRedraw, unlike the panel
        ' and tic handlers.
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        If Not m_SaveAutoRedraw Then
            ' Only switched when it was off, so a control that already redraws is left untouched.
            defMyControl.AutoRedraw = True
        End If

        ' fill datafields
        tabBackground_InitValues()
        ' The background tab copies values straight into its fields. The panel, tic and pointer
        ' tabs instead fill their list boxes, and the list selection loads the first item.
        tabPanel_InitValues()
        tabTic_InitValues()
        tabPointer_InitValues()
        tabBand_InitValues()
        tabCaption_InitValues()
    End Sub
#End Region

    ''' <summary>
    ''' Runs each time the user switches tabs, so panels added or removed on the panel tab are
    ''' reflected in the PanelID range before a tic, pointer or band is edited.
    ''' </summary>
    Private Sub tabPropertyPages_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabPropertyPages.SelectedIndexChanged
        If tabPropertyPages.SelectedTab Is tabTic Then
            If defMyControl.Panels.Count > 0 Then
                ' The PanelID is a zero-based index into Panels, so the top of the range is Count
                ' - 1. For example, 3 panels give a Maximum of 2.
                vscTicPanelID.Maximum = defMyControl.Panels.Count - 1
            Else
                ' With no panels the range collapses to 0 rather than -1, which leaves the
                ' selector with a single valid value.
                vscTicPanelID.Maximum = 0
            End If
        ElseIf tabPropertyPages.SelectedTab Is tabPointer Then
            If defMyControl.Panels.Count > 0 Then
                vscPointerPanelID.Maximum = defMyControl.Panels.Count - 1
            Else
                vscPointerPanelID.Maximum = 0
            End If
        ElseIf tabPropertyPages.SelectedTab Is tabBand Then
            If defMyControl.Panels.Count > 0 Then
                vscBandPanelID.Maximum = defMyControl.Panels.Count - 1
            Else
                vscBandPanelID.Maximum = 0
            End If
        End If
    End Sub

#Region " tabBackground "
    '----------------------------------------------------------------------------------------------------
    ' Namen:
    '   tabBackground_InitValues
    ' Beschreibung:
    '   here we initialize the values for the background properties
    ' Hinweise:
    '   BackFillStartColor, BackFillEndColor, BackGradientMode, BackPicture
    '   OutLineWidth, InLineWidth, BorderWidth
    '   BorderLight, BorderShadow, BorderColor, InLineStyle, OutLineStyle
    '   BorderShape, BorderMode, BorderGradientMode, GraphicSmooth, Effect
    '----------------------------------------------------------------------------------------------------
    Private Sub tabBackground_InitValues()
        ' Raised for the whole block, because every assignment below fires the matching
        ' SelectedIndexChanged or ValueChanged handler, which would otherwise write the value
        ' straight back into the control.
        m_BackgroundInitFlag = True

        With defMyControl
            cmdBackFillStartColor.BackColor = .BackFillStartColor
            cmdBackFillEndColor.BackColor = .BackFillEndColor
            ' The enum-like properties are used directly as combo indexes, so the combo item order
            ' must match the property's numbering starting at 0.
            cmbBackGradientMode.SelectedIndex = .BackGradientMode
            cmdBackPicture.Image = .BackPicture
            vscOutLineWidth.Value = .OutLineWidth
            vscInLineWidth.Value = .InLineWidth
            vscBorderWidth.Value = .BorderWidth
            cmdBorderLight.BackColor = .BorderLight
            cmdBorderShadow.BackColor = .BorderShadow
            cmdBorderColor.BackColor = .BorderColor
            ' The line style properties are numbered from 1 while the combo is zero-based, so
            ' style 1 shows as index 0. The handler at cmbOutLineStyle adds the 1 back.
            cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
            cmbInlineStyle.SelectedIndex = .InLineStyle - 1
            cmbBorderShape.SelectedIndex = .BorderShape
            cmbBorderMode.SelectedIndex = .BorderMode
            cmbBorderGradientMode.SelectedIndex = .BorderGradientMode
            cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
            cmbEffect.SelectedIndex = .Effect
        End With
        ' Lowered only after all fields are set. From here on, every change event is treated as a
        ' user edit.
        m_BackgroundInitFlag = False
    End Sub

    ''' <summary>
    ''' Opens a color dialog seeded with the button's current color. The button's BackColor serves
    ''' as both the preview and the value that is written to the control.
    ''' </summary>
    Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
        Dim dlg As New ColorDialog()
        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdBackFillStartColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdBackFillStartColor.BackColor = dlg.Color
            ' A gradient color and a back picture exclude each other here. Choosing a fill color
            ' throws away the picture on the button and on the control, disposing both before
            ' clearing the references.
            If cmdBackPicture.Image IsNot Nothing Then
                ' clear picture image
                cmdBackPicture.Image.Dispose()
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture.Dispose()
                defMyControl.BackPicture = Nothing
            End If

            ' Writes only after the button preview has been updated, so the control receives
            ' exactly the color shown on the button.
            If Not m_BackgroundInitFlag Then
                defMyControl.BackFillStartColor = cmdBackFillStartColor.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the start color handler. It also discards any back picture before storing the end
    ''' color.
    ''' </summary>
    Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
        Dim dlg As New ColorDialog()
        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdBackFillEndColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdBackFillEndColor.BackColor = dlg.Color
            If cmdBackPicture.Image IsNot Nothing Then
                ' clear picture image
                cmdBackPicture.Image.Dispose()
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture.Dispose()
                defMyControl.BackPicture = Nothing
            End If

            If Not m_BackgroundInitFlag Then
                defMyControl.BackFillEndColor = cmdBackFillEndColor.BackColor
            End If
        End If
    End Sub

    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            ' The combo index is stored as the gradient mode unchanged, matching the direct
            ' mapping used in tabBackground_InitValues.
            defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick an image file and installs it on both the button preview and the control,
    ''' then disposes the image it replaced.
    ''' </summary>
    Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click
        Dim dlg As New OpenFileDialog()

        ' Two filter entries are offered: common image types, and all files. The second one can
        ' pass a file that is not an image.
        dlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        dlg.RestoreDirectory = True

        If dlg.ShowDialog() = DialogResult.OK Then
            ' Guards against an empty file name even after OK.
            If dlg.FileName <> "" Then
                ' Image.FromFile keeps the file locked until the image is disposed. LoadPicture
                ' gives Nothing for a file that is not a readable image, which the "All files"
                ' filter lets through.
                Dim newImage As Image = LoadPicture(dlg.FileName)
                ' A file that cannot be loaded leaves the current picture in place, both on the
                ' button and on the control.
                If newImage Is Nothing Then Exit Sub
                ' The old image is remembered and disposed only after the new one is in place on
                ' the button and the control, so neither is left pointing at a disposed image in
                ' between.
                Dim oldImage As System.Drawing.Image = cmdBackPicture.Image
                cmdBackPicture.Image = newImage
                If Not m_BackgroundInitFlag Then
                    defMyControl.BackPicture = cmdBackPicture.Image
                End If
                If oldImage IsNot Nothing Then
                    oldImage.Dispose()
                End If
            End If
        End If
    End Sub

    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged
        If Not m_BackgroundInitFlag Then
            ' The control's width properties take integers, so the scroll value is converted with
            ' CInt.
            defMyControl.OutLineWidth = CInt(vscOutLineWidth.Value)
        End If
    End Sub

    Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.InLineWidth = CInt(vscInLineWidth.Value)
        End If
    End Sub

    Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.BorderWidth = CInt(vscBorderWidth.Value)
        End If
    End Sub

    ''' <summary>
    ''' Same dialog pattern as the fill colors, but the border color does not clear the back
    ''' picture.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        Dim dlg As New ColorDialog()

        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdBorderColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdBorderColor.BackColor = dlg.Color
            If Not m_BackgroundInitFlag Then
                defMyControl.BorderColor = cmdBorderColor.BackColor
            End If
        End If
    End Sub

    Private Sub cmdBorderLight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        Dim dlg As New ColorDialog()

        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdBorderLight.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdBorderLight.BackColor = dlg.Color
            If Not m_BackgroundInitFlag Then
                defMyControl.BorderLight = cmdBorderLight.BackColor
            End If
        End If
    End Sub

    Private Sub cmdBorderShadow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        Dim dlg As New ColorDialog()

        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdBorderShadow.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdBorderShadow.BackColor = dlg.Color
            If Not m_BackgroundInitFlag Then
                defMyControl.BorderShadow = cmdBorderShadow.BackColor
            End If
        End If
    End Sub

    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            ' Undoes the -1 offset from tabBackground_InitValues. Index 0 becomes style 1 on the
            ' control.
            defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
        End If
    End Sub

    Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            ' Same +1 mapping as the outline style. The control name uses different casing, which
            ' Visual Basic ignores.
            defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
        End If
    End Sub

    Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderShape.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            ' Shape, mode, gradient mode, smoothing and effect all use the combo index as the
            ' property value with no offset.
            defMyControl.BorderShape = cmbBorderShape.SelectedIndex
        End If
    End Sub

    Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.BorderMode = cmbBorderMode.SelectedIndex
        End If
    End Sub

    Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.BorderGradientMode = cmbBorderGradientMode.SelectedIndex
        End If
    End Sub

    Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex
        End If
    End Sub

    Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEffect.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.Effect = cmbEffect.SelectedIndex
        End If
    End Sub
#End Region

#Region " tabPanel "
    '----------------------------------------------------------------------------------------------------
    ' Namen:
    '   tabPanel_InitValues
    ' Beschreibung:
    '   here we initialize the values for the panels
    ' Hinweise:
    '   Panel.Min, Max, Orientation, Direction, StartPos, StopPos
    '----------------------------------------------------------------------------------------------------
    Private Sub tabPanel_InitValues()
        ' Fills the panel list with each item's Site name. This requires every panel in the
        ' collection to be sited in a container.
        Dim I As Integer

        ' fill listbox with existing Panel items
        If defMyControl.Panels.Count > 0 Then
            For I = 0 To defMyControl.Panels.Count - 1
                lstPanelCollection.Items.Add(defMyControl.Panels(I).Site.Name)
            Next I
            ' select first item
            lstPanelCollection.SelectedIndex = 0
        Else
            ' With an empty collection there is nothing to select, so the editing fields and the
            ' remove button are disabled. Add stays available.
            EnablePanelControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected panel's values into the editing fields while m_PanelInitFlag suppresses
    ''' write-back from the change events this fires.
    ''' </summary>
    Private Sub InitPanelItem()
        m_PanelInitFlag = True
        ' Skips loading when nothing is selected (SelectedIndex -1), which happens after the last
        ' panel is removed. The flag is still cleared afterwards.
        If lstPanelCollection.SelectedIndex >= 0 And lstPanelCollection.SelectedIndex < lstPanelCollection.Items.Count Then
            With defMyControl.Panels(lstPanelCollection.SelectedIndex)
                ' Min and Max are shown with two decimals. For example, 5 displays as "5.00" and
                ' 0.5 as "0.50". The TextChanged handlers parse the text back with MyCDbl.
                txtPanelMin.Text = Format(.Min, "#0.00")
                txtPanelMax.Text = Format(.Max, "#0.00")
                cmbPanelOrientation.SelectedIndex = .Orientation
                cmbPanelDirection.SelectedIndex = .Direction
                vscPanelStartPos.Value = .StartPos
                vscPanelStopPos.Value = .StopPos
            End With
        End If
        m_PanelInitFlag = False
    End Sub

    ''' <summary>
    ''' Switches every per-panel field and the remove button together. The add button is excluded,
    ''' so a panel can always be created.
    ''' </summary>
    Private Sub EnablePanelControls(ByVal Flag As Boolean)
        txtPanelMin.Enabled = Flag
        txtPanelMax.Enabled = Flag
        cmbPanelOrientation.Enabled = Flag
        cmbPanelDirection.Enabled = Flag
        vscPanelStartPos.Enabled = Flag
        vscPanelStopPos.Enabled = Flag
        cmdPanelRemove.Enabled = Flag
    End Sub

    Private Sub lstPanelCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPanelCollection.SelectedIndexChanged
        ' Every selection change, whether by the user or by code, reloads the fields for the newly
        ' selected panel.
        InitPanelItem()
    End Sub

    Private Sub cmdPanelAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelAdd.Click
        ' create new PanelItem and add it to collection
        Dim aPanelItem As New PanelItem()
        ' Adding to the Container first gives the new item a Site with a generated name. That name
        ' is read for the list entry below, so this must come before the list is updated.
        defMyControl.Container.Add(aPanelItem)
        defMyControl.Panels.Add(aPanelItem)
        ' A count of 1 after adding means the collection was empty and the fields were disabled
        ' until now.
        If defMyControl.Panels.Count = 1 Then
            EnablePanelControls(True)
        End If
        lstPanelCollection.Items.Add(aPanelItem.Site.Name)
        ' Selecting the new last entry fires InitPanelItem, which shows the new panel's default
        ' values.
        lstPanelCollection.SelectedIndex = lstPanelCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdPanelRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelRemove.Click
        ' delete the selected Panel item
        Dim aPanelItem As PanelItem
        ' The selected position is captured first, because the removals below change what
        ' SelectedIndex returns.
        Dim Index As Integer = lstPanelCollection.SelectedIndex
        aPanelItem = defMyControl.Panels(lstPanelCollection.SelectedIndex)
        ' The item is taken out of the collection before it leaves the Container, and the list
        ' entry is removed at the same position to keep both indexes aligned.
        defMyControl.Panels.RemoveAt(lstPanelCollection.SelectedIndex)
        defMyControl.Container.Remove(aPanelItem)
        lstPanelCollection.Items.RemoveAt(lstPanelCollection.SelectedIndex)
        lstPanelCollection.Refresh()
        ' Keeps the selection on the same position when possible, otherwise on the new last item.
        ' For example, removing entry 2 of 3 leaves 2 items, so selection moves to 1. Removing the
        ' only panel gives -1, which selects nothing.
        If Index >= defMyControl.Panels.Count Then
            Index = defMyControl.Panels.Count - 1
        End If
        lstPanelCollection.SelectedIndex = Index
        ' Once the collection is empty, the fields are disabled, so no per-item handler can run
        ' with index -1.
        If defMyControl.Panels.Count = 0 Then
            EnablePanelControls(False)
        End If
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Each edit of the text is parsed and stored on the selected panel, followed by a redraw.
    ''' </summary>
    Private Sub txtPanelMin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelMin.TextChanged
        If Not m_PanelInitFlag Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Min = MyCDbl(txtPanelMin.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtPanelMax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelMax.TextChanged
        If Not m_PanelInitFlag Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Max = MyCDbl(txtPanelMax.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbPanelOrientation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPanelOrientation.SelectedIndexChanged
        If Not m_PanelInitFlag Then
            ' Orientation and direction use the combo index as the property value, matching
            ' InitPanelItem.
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Orientation = cmbPanelOrientation.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbPanelDirection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPanelDirection.SelectedIndexChanged
        If Not m_PanelInitFlag Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Direction = cmbPanelDirection.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPanelStartPos_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelStartPos.ValueChanged
        If Not m_PanelInitFlag Then
            ' The scroll value is converted with CDbl because the panel stores its start and stop
            ' positions as Double.
            defMyControl.Panels(lstPanelCollection.SelectedIndex).StartPos = CDbl(vscPanelStartPos.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPanelStopPos_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelStopPos.ValueChanged
        If Not m_PanelInitFlag Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).StopPos = CDbl(vscPanelStopPos.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
#End Region

#Region " tabTic "
    '----------------------------------------------------------------------------------------------------
    ' Namen:
    '   tabTic_InitValues
    ' Beschreibung:
    '   here we initialize the values for the tics
    ' Hinweise:
    '   Tic.PanelID, Tic.MinNumber, Tic.MaxNumber, Tic.Numerical,
    '    Tic.StartValue, Tic.StopValue, Tic.NumberColor, Tic.NumberFormat,
    '    Tic.NumberPosition, Tic.Num, Tic.Width, Tic.Inner, Tic.Outer,
    '   Tic.Shape, Tic.MajorTicVisible, Tic.MajorTicNum,
    '    Tic.FillStartColor, Tic.FillEndColor, Tic.GradientMode,
    '   Tic.BorderWidth, Tic.BorderColor, Tic.ShadowWidth
    '----------------------------------------------------------------------------------------------------
    Private Sub tabTic_InitValues()
        ' Same list setup as the panel tab, using the control's Tics collection and its own enable
        ' routine.
        Dim I As Integer

        ' fill listbox with existing Tic items
        If defMyControl.Tics.Count > 0 Then
            For I = 0 To defMyControl.Tics.Count - 1
                lstTicCollection.Items.Add(defMyControl.Tics(I).Site.Name)
            Next I
            ' select first item
            lstTicCollection.SelectedIndex = 0
        Else
            EnableTicControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Loads every editable value of the selected tic into the fields under m_TicInitFlag. The
    ''' number font has no field here and is edited only through its dialog.
    ''' </summary>
    Private Sub InitTicItem()
        m_TicInitFlag = True
        If lstTicCollection.SelectedIndex >= 0 And lstTicCollection.SelectedIndex < lstTicCollection.Items.Count Then
            With defMyControl.Tics(lstTicCollection.SelectedIndex)
                ' The PanelID selector's upper bound comes from
                ' tabPropertyPages_SelectedIndexChanged, based on the current panel count.
                vscTicPanelID.Value = .PanelID
                ' The four numeric ranges use the same two-decimal format as the panel Min and
                ' Max. The TextChanged handlers read them back with MyCDbl.
                txtTicMinNumber.Text = Format(.MinNumber, "#0.00")
                txtTicMaxNumber.Text = Format(.MaxNumber, "#0.00")
                txtTicStartValue.Text = Format(.StartValue, "#0.00")
                txtTicStopValue.Text = Format(.StopValue, "#0.00")
                chkTicNumerical.Checked = .Numerical
                cmdTicNumberColor.BackColor = .NumberColor
                txtTicNumberFormat.Text = .NumberFormat
                vscTicNumberPosition.Value = .NumberPosition
                ' Num is shown as plain integer text, and txtTicNum_TextChanged reads it back with
                ' MyCInt.
                txtTicNum.Text = .Num.ToString()
                vscTicWidth.Value = .Width
                vscTicInner.Value = .Inner
                vscTicOuter.Value = .Outer
                cmbTicShape.SelectedIndex = .Shape
                vscTicMajorTicNum.Value = .MajorTicNum
                chkTicMajorTicVisible.Checked = .MajorTicVisible
                cmdTicFillStartColor.BackColor = .FillStartColor
                cmdTicFillEndColor.BackColor = .FillEndColor
                cmbTicGradientMode.SelectedIndex = .GradientMode
                vscTicBorderWidth.Value = .BorderWidth
                cmdTicBorderColor.BackColor = .BorderColor
                vscTicShadowWidth.Value = .ShadowWidth
            End With
        End If
        m_TicInitFlag = False
    End Sub

    ''' <summary>
    ''' Enables or disables every per-tic field, the font button and the remove button together. Add
    ''' is left out, so the first tic can always be created.
    ''' </summary>
    Private Sub EnableTicControls(ByVal Flag As Boolean)
        vscTicPanelID.Enabled = Flag
        txtTicMinNumber.Enabled = Flag
        txtTicMaxNumber.Enabled = Flag
        txtTicStartValue.Enabled = Flag
        txtTicStopValue.Enabled = Flag
        chkTicNumerical.Enabled = Flag
        cmdTicNumberColor.Enabled = Flag
        txtTicNumberFormat.Enabled = Flag
        vscTicNumberPosition.Enabled = Flag
        cmdTicNumberFont.Enabled = Flag
        txtTicNum.Enabled = Flag
        vscTicWidth.Enabled = Flag
        vscTicInner.Enabled = Flag
        vscTicOuter.Enabled = Flag
        cmbTicShape.Enabled = Flag
        vscTicMajorTicNum.Enabled = Flag
        chkTicMajorTicVisible.Enabled = Flag
        cmdTicFillStartColor.Enabled = Flag
        cmdTicFillEndColor.Enabled = Flag
        cmbTicGradientMode.Enabled = Flag
        vscTicBorderWidth.Enabled = Flag
        cmdTicBorderColor.Enabled = Flag
        vscTicShadowWidth.Enabled = Flag
        cmdTicRemove.Enabled = Flag
    End Sub

    Private Sub lstTicCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTicCollection.SelectedIndexChanged
        ' Selecting a tic in the list, including by code after add or remove, reloads all its
        ' fields.
        InitTicItem()
    End Sub

    Private Sub cmdTicAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicAdd.Click
        ' create new TicItem and add it to collection
        Dim aTicItem As New TicItem()
        ' Siting the new tic in the Container gives it the Site name shown in the list. Unlike
        ' panel add, no redraw is requested here.
        defMyControl.Container.Add(aTicItem)
        defMyControl.Tics.Add(aTicItem)
        If defMyControl.Tics.Count = 1 Then
            EnableTicControls(True)
        End If
        lstTicCollection.Items.Add(aTicItem.Site.Name)
        ' Moving the selection to the new entry loads its defaults through InitTicItem.
        lstTicCollection.SelectedIndex = lstTicCollection.Items.Count - 1
    End Sub

    Private Sub cmdTicRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicRemove.Click
        ' delete the selected Tic item
        Dim aTicItem As TicItem
        ' Captured before removal so the selection can be placed next to the removed position.
        Dim Index As Integer = lstTicCollection.SelectedIndex
        aTicItem = defMyControl.Tics(lstTicCollection.SelectedIndex)
        defMyControl.Tics.RemoveAt(lstTicCollection.SelectedIndex)
        defMyControl.Container.Remove(aTicItem)
        lstTicCollection.Items.RemoveAt(lstTicCollection.SelectedIndex)
        lstTicCollection.Refresh()
        ' Clamps the selection to the remaining count. Removing the only tic yields -1, and the
        ' fields are then disabled below.
        If Index >= defMyControl.Tics.Count Then
            Index = defMyControl.Tics.Count - 1
        End If
        lstTicCollection.SelectedIndex = Index
        If defMyControl.Tics.Count = 0 Then
            EnableTicControls(False)
        End If
    End Sub

    Private Sub vscTicPanelID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicPanelID.ValueChanged
        If Not m_TicInitFlag Then
            ' Stores which panel the tic belongs to as an index into Panels, bounded by the range
            ' set when this tab was selected.
            defMyControl.Tics(lstTicCollection.SelectedIndex).PanelID = CInt(vscTicPanelID.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtTicMinNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicMinNumber.TextChanged
        If Not m_TicInitFlag Then
            ' Each keystroke stores the parsed value immediately, so intermediate text such as a
            ' lone "-" also goes through MyCDbl.
            defMyControl.Tics(lstTicCollection.SelectedIndex).MinNumber = MyCDbl(txtTicMinNumber.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtTicMaxNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicMaxNumber.TextChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).MaxNumber = MyCDbl(txtTicMaxNumber.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtTicStartValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicStartValue.TextChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).StartValue = MyCDbl(txtTicStartValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtTicStopValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicStopValue.TextChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).StopValue = MyCDbl(txtTicStopValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The checkbox maps directly to the Numerical flag of the selected tic.
    ''' </summary>
    Private Sub chkTicNumerial_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTicNumerical.CheckedChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Numerical = chkTicNumerical.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The button's BackColor is the preview. It is updated before the write, so the stored color
    ''' and the displayed color match.
    ''' </summary>
    Private Sub cmdTicNumberColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicNumberColor.Click
        Dim dlg As New ColorDialog()

        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdTicNumberColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdTicNumberColor.BackColor = dlg.Color
            If Not m_TicInitFlag Then
                defMyControl.Tics(lstTicCollection.SelectedIndex).NumberColor = cmdTicNumberColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub txtTicNumberFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicNumberFormat.TextChanged
        If Not m_TicInitFlag Then
            ' The format text is passed through unchanged. Its meaning is left to the tic's own
            ' number drawing.
            defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFormat = txtTicNumberFormat.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTicNumberPosition_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicNumberPosition.ValueChanged
        If Not m_TicInitFlag Then
            ' Converted to Double because NumberPosition is stored as a Double, unlike the integer
            ' width values.
            defMyControl.Tics(lstTicCollection.SelectedIndex).NumberPosition = CDbl(vscTicNumberPosition.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Not guarded by m_TicInitFlag, since it runs only on a click. The dialog opens with the tic's
    ''' current font, and only OK replaces it.
    ''' </summary>
    Private Sub cmdTicNumberFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicNumberFont.Click
        ' setzt den Font
        Dim dlg As New FontDialog()

        dlg.Font = defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFont
        If dlg.ShowDialog() = DialogResult.OK Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFont = dlg.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtTicNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicNum.TextChanged
        If Not m_TicInitFlag Then
            ' Uses MyCInt, not MyCDbl, because the tic count is an integer.
            defMyControl.Tics(lstTicCollection.SelectedIndex).Num = MyCInt(txtTicNum.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTicWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicWidth.ValueChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Width = CInt(vscTicWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTicInner_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicInner.ValueChanged
        If Not m_TicInitFlag Then
            ' Inner and Outer are converted to Double, while Width above uses CInt. The conversion
            ' follows each property's type.
            defMyControl.Tics(lstTicCollection.SelectedIndex).Inner = CDbl(vscTicInner.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTicOuter_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicOuter.ValueChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Outer = CDbl(vscTicOuter.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbTicShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTicShape.SelectedIndexChanged
        If Not m_TicInitFlag Then
            ' Shape and gradient mode use the combo index directly as the property value.
            defMyControl.Tics(lstTicCollection.SelectedIndex).Shape = cmbTicShape.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTicMajorTicNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicMajorTicNum.ValueChanged
        If Not m_TicInitFlag Then
            ' The major tic interval is taken from its scroll value as an integer.
            defMyControl.Tics(lstTicCollection.SelectedIndex).MajorTicNum = CInt(vscTicMajorTicNum.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub chkTicMajorTicVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTicMajorTicVisible.CheckedChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).MajorTicVisible = chkTicMajorTicVisible.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdTicFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicFillStartColor.Click
        Dim dlg As New ColorDialog()

        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdTicFillStartColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdTicFillStartColor.BackColor = dlg.Color
            If Not m_TicInitFlag Then
                ' Same color dialog pattern as the number color. The write and redraw happen only
                ' when OK was chosen.
                defMyControl.Tics(lstTicCollection.SelectedIndex).FillStartColor = cmdTicFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub cmdTicFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicFillEndColor.Click
        Dim dlg As New ColorDialog()

        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdTicFillEndColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdTicFillEndColor.BackColor = dlg.Color
            If Not m_TicInitFlag Then
                defMyControl.Tics(lstTicCollection.SelectedIndex).FillEndColor = cmdTicFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub cmbTicGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTicGradientMode.SelectedIndexChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).GradientMode = cmbTicGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTicBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicBorderWidth.ValueChanged
        If Not m_TicInitFlag Then
            ' Border and shadow widths are stored as integers via CInt.
            defMyControl.Tics(lstTicCollection.SelectedIndex).BorderWidth = CInt(vscTicBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdTicBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicBorderColor.Click
        Dim dlg As New ColorDialog()

        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = cmdTicBorderColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            cmdTicBorderColor.BackColor = dlg.Color
            If Not m_TicInitFlag Then
                ' The chosen border color goes to the tic selected in the list, followed by a
                ' redraw.
                defMyControl.Tics(lstTicCollection.SelectedIndex).BorderColor = cmdTicBorderColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscTicShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicShadowWidth.ValueChanged
        If Not m_TicInitFlag Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).ShadowWidth = CInt(vscTicShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
#End Region

#Region " tabPointer "
    '----------------------------------------------------------------------------------------------------
    ' Namen:
    '   tabPointer_InitValues
    ' Beschreibung:
    '   here we initialize the values for the pointers
    '----------------------------------------------------------------------------------------------------
    Private Sub tabPointer_InitValues()
        ' Fills the pointer list the same way as the panel and tic lists, naming each entry by its
        ' Site name.
        Dim I As Integer

        ' fill listbox with existing Pointer items
        If defMyControl.Pointers.Count > 0 Then
            For I = 0 To defMyControl.Pointers.Count - 1
                lstPointerCollection.Items.Add(defMyControl.Pointers(I).Site.Name)
            Next I
            ' select first item
            lstPointerCollection.SelectedIndex = 0
        Else
            ' With no pointers, the pointer fields are disabled so nothing can be edited without a
            ' selection.
            EnablePointerControls(False)
        End If
    End Sub
#End Region

End Class
