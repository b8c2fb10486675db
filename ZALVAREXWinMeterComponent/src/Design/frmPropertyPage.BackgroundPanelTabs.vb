' Fills the property page's tab controls from the edited control (defMyControl) and writes each
' user edit back to it, covering the background settings, the panel collection and the hand
' collection. AllPages_InitValues runs the per-tab init routines. Each routine copies properties
' into controls while its m_*InitFlag is set, so the change events raised by those assignments do
' not write the same values back. The Panel and Hand tabs each hold a list box whose item i names
' Panels(i) or Hands(i), and each panel edit handler addresses the panel at the list's
' SelectedIndex. Panel edits call cstRedraw on the control after each change; background edits
' only assign the property.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel.Design
Imports Microsoft.Win32

Namespace Design
Partial Public Class frmPropertyPage

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every tab. AutoRedraw is forced on for the editing session after its current value is
    ''' kept in m_SaveAutoRedraw. The init routines then run in turn, each guarding its own tab with
    ''' its own flag.
    ''' </summary>
    Private Sub AllPages_InitValues()
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        ' Only a False value is overwritten; a control already set to AutoRedraw is left as it is.
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = True

        tabBackground_InitValues()
        tabPanel_InitValues()
        tabTic_InitValues()
        tabHand_InitValues()
        tabAnnular_InitValues()
        tabCaption_InitValues()

    End Sub

#Region "TabPage Select"

    ''' <summary>
    ''' Recomputes the upper bound of the panel selector on the Tic, Annular and Hand tabs each time
    ''' one of them is shown, so panels added or removed on the Panel tab are reflected there. The
    ''' selector ranges over panel indexes 0..Count-1: with 3 panels Maximum becomes 2, and with no
    ''' panels it stays at 0 rather than going to -1.
    ''' </summary>
    Private Sub tabPropertyPages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabPropertyPages.SelectedIndexChanged
        If tabPropertyPages.SelectedTab Is tabTic Then
            If defMyControl.Panels.Count > 0 Then
                vscTicPanelID.Maximum = defMyControl.Panels.Count - 1
            Else
                vscTicPanelID.Maximum = 0
            End If
        ElseIf tabPropertyPages.SelectedTab Is tabAnnular Then
            If defMyControl.Panels.Count > 0 Then
                vscAnnularPanelID.Maximum = defMyControl.Panels.Count - 1
            Else
                vscAnnularPanelID.Maximum = 0
            End If
        ElseIf tabPropertyPages.SelectedTab Is tabHand Then
            If defMyControl.Panels.Count > 0 Then
                vscHandPanelID.Maximum = defMyControl.Panels.Count - 1
            Else
                vscHandPanelID.Maximum = 0
            End If
        End If
    End Sub

#End Region

#Region "TabItem-Background"

    ''' <summary>
    ''' Copies the control's background and border properties into the tab's controls.
    ''' m_BackgroundInitFlag stays True throughout because assigning SelectedIndex or Value raises
    ''' the matching change event, and each handler below checks the flag before writing to
    ''' defMyControl. Enum-backed combos rely on their item order matching the property's numeric
    ''' values. Each numeric property must lie within its control's Minimum..Maximum, since an
    ''' out-of-range Value throws.
    ''' </summary>
    Private Sub tabBackground_InitValues()
        m_BackgroundInitFlag = True
        With defMyControl
            cmdBackFillStartColor.BackColor = .BackFillStartColor
            cmdBackFillEndColor.BackColor = .BackFillEndColor
            cmbBackGradientMode.SelectedIndex = .BackGradientMode
            ' The button is given the same Image object the control holds; no copy is made here.
            cmdBackPicture.Image = .BackPicture
            vscOutLineWidth.Value = .OutLineWidth
            vscInLineWidth.Value = .InLineWidth
            vscBorderWidth.Value = .BorderWidth
            cmdBorderLight.BackColor = .BorderLight
            cmdBorderShadow.BackColor = .BorderShadow
            cmdBorderColor.BackColor = .BorderColor
            ' The two line-style combos are offset by one: a stored style of 1 shows as index 0
            ' and style 3 as index 2. The SelectedIndexChanged handlers add the 1 back.
            cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
            cmbInlineStyle.SelectedIndex = .InLineStyle - 1
            cmbBorderShape.SelectedIndex = .BorderShape
            cmbBorderMode.SelectedIndex = .BorderMode
            cmbBorderGradientMode.SelectedIndex = .BorderGradientMode
            cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
            cmbEffect.SelectedIndex = .Effect
        End With
        ' Cleared only after every assignment, so that later user edits reach the control.
        m_BackgroundInitFlag = False
    End Sub

    ''' <summary>
    ''' Opens a color dialog seeded with the button's current color; Cancel leaves both the button
    ''' and the control unchanged. On OK the chosen color goes into the button, and picking a fill
    ''' color also discards any background picture from both the button and the control.
    ''' </summary>
    Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdBackFillStartColor.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdBackFillStartColor.BackColor = myColorDialog.Color
        ' The picture removal is not gated by m_BackgroundInitFlag; it runs whenever the button
        ' holds an image.
        If Not cmdBackPicture.Image Is Nothing Then
            cmdBackPicture.Image.Dispose()
            cmdBackPicture.Image = Nothing

            defMyControl.BackPicture.Dispose()
            defMyControl.BackPicture = Nothing
        End If

        ' Outside initialization, the button's color, now the dialog's choice, is written to the
        ' control.
        If m_BackgroundInitFlag = False Then
            defMyControl.BackFillStartColor = cmdBackFillStartColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the start color: seed the dialog, confirm, store the color in the button,
    ''' discard any background picture, then write the end color to the control.
    ''' </summary>
    Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdBackFillEndColor.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdBackFillEndColor.BackColor = myColorDialog.Color
        If Not cmdBackPicture.Image Is Nothing Then
            cmdBackPicture.Image.Dispose()
            cmdBackPicture.Image = Nothing

            defMyControl.BackPicture.Dispose()
            defMyControl.BackPicture = Nothing
        End If
        If m_BackgroundInitFlag = False Then
            defMyControl.BackFillEndColor = cmdBackFillEndColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The combo index is stored directly as the gradient mode, so the item order must match the
    ''' property's values.
    ''' </summary>
    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
        End If
    End Sub


    ''' <summary>
    ''' Lets the user choose an image file and installs it as the control's background. The previous
    ''' button image is captured first so that it can be disposed only after the new one has
    ''' replaced it. If the dialog is cancelled, the name is empty or loading yields Nothing, the
    ''' method exits before anything is changed or disposed.
    ''' </summary>
    Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click
        Dim myOpenFileDialog As New OpenFileDialog
        myOpenFileDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        myOpenFileDialog.RestoreDirectory = True
        If myOpenFileDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' An OK with no file name is treated the same as Cancel.
        If myOpenFileDialog.FileName = "" Then Exit Sub

        ' Image.FromFile keeps the file locked until the image is disposed. LoadPicture
        ' gives Nothing for a file GDI+ cannot decode, which the "All files" filter allows the
        ' user to pick.
        Dim OldPicture As System.Drawing.Image = cmdBackPicture.Image
        Dim newPicture As Image = LoadPicture(myOpenFileDialog.FileName)
        ' A file that cannot be decoded stops here, before the old image is touched.
        If newPicture Is Nothing Then Exit Sub
        cmdBackPicture.Image = newPicture
        If m_BackgroundInitFlag = False Then
            defMyControl.BackPicture = cmdBackPicture.Image
        End If
        ' The old image is released only after the new one is in place on the button.
        If Not OldPicture Is Nothing Then OldPicture.Dispose()
    End Sub

    ''' <summary>
    ''' Width handlers convert the control's Value to Int32. Convert.ToInt32 rounds a fractional
    ''' value to the nearest even integer rather than truncating, so 2.5 becomes 2 and 3.5 becomes
    ''' 4.
    ''' </summary>
    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.OutLineWidth = Convert.ToInt32(vscOutLineWidth.Value)
        End If
    End Sub

    Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.InLineWidth = Convert.ToInt32(vscInLineWidth.Value)
        End If
    End Sub

    Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderWidth = Convert.ToInt32(vscBorderWidth.Value)
        End If
    End Sub

    ''' <summary>
    ''' The border color pickers follow the fill-color pattern but leave any background picture in
    ''' place.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdBorderColor.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdBorderColor.BackColor = myColorDialog.Color
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderColor = cmdBorderColor.BackColor
        End If
    End Sub

    Private Sub cmdBorderLight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdBorderLight.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdBorderLight.BackColor = myColorDialog.Color
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderLight = cmdBorderLight.BackColor
        End If
    End Sub

    Private Sub cmdBorderShadow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdBorderShadow.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdBorderShadow.BackColor = myColorDialog.Color
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderShadow = cmdBorderShadow.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Adds back the offset applied in tabBackground_InitValues, so index 0 stores style 1.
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
    ''' The border shape, mode, gradient mode, smoothing and effect combos store SelectedIndex
    ''' unchanged as the property value.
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

#Region "TabItem-Panel"

    ''' <summary>
    ''' Lists each panel by its Site.Name in collection order, so list item i always stands for
    ''' Panels(i). Setting SelectedIndex to 0 raises SelectedIndexChanged, which loads the first
    ''' panel's values through InitPanelItem. With no panels, the editing controls are disabled
    ''' instead and the list stays empty.
    ''' </summary>
    Private Sub tabPanel_InitValues()
        If defMyControl.Panels.Count > 0 Then
            Dim i As Integer
            ' Panel indexes run 0..Count-1, matching the list positions at which the names are
            ' added.
            For i = 0 To defMyControl.Panels.Count - 1
                lstPanelCollection.Items.Add(defMyControl.Panels(i).Site.Name)
            Next
            lstPanelCollection.SelectedIndex = 0
        Else
            EnablePanelControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected panel's properties into the Panel tab under m_PanelInitFlag, so the
    ''' change handlers fired by these assignments skip both the write-back and the redraw. The
    ''' range check lets a SelectedIndex of -1 (an empty or cleared list) pass without touching the
    ''' controls, which then keep whatever the previous panel showed.
    ''' </summary>
    Private Sub InitPanelItem()
        m_PanelInitFlag = True

        If lstPanelCollection.SelectedIndex >= 0 And lstPanelCollection.SelectedIndex < lstPanelCollection.Items.Count Then
            With defMyControl.Panels(lstPanelCollection.SelectedIndex)
                chkPanelVisible.Checked = .Visible
                cmbPanelEffect.SelectedIndex = .Effect
                vscPanelLeft.Value = .Left
                vscPanelTop.Value = .Top
                vscPanelWidth.Value = .Width
                vscPanelHeight.Value = .Height
                vscPanelOriginX.Value = .OriginX
                vscPanelOriginY.Value = .OriginY
                cmdPanelFillStartColor.BackColor = .FillStartColor
                cmdPanelFillEndColor.BackColor = .FillEndColor
                cmbPanelGradientMode.SelectedIndex = .GradientMode
                ' The button is given the panel's own image object, the one the panel fill-color
                ' handlers dispose when a fill color is picked.
                cmdPanelBackPicture.Image = .BackPicture
                chkPanelBackPictureTransparent.Checked = .BackPictureTransparent
                cmdPanelBackPictureTransColor.BackColor = .BackPictureTransColor
                cmbPanelBorderShape.SelectedIndex = .BorderShape
                cmbPanelBorderMode.SelectedIndex = .BorderMode
                cmbPanelBorderGradientMode.SelectedIndex = .BorderGradientMode
                cmdPanelBorderFillStartColor.BackColor = .BorderFillStartColor
                cmdPanelBorderFillEndColor.BackColor = .BorderFillEndColor
                vscPanelBorderOuterWidth.Value = .BorderOuterWidth
                vscPanelBorderInnerWidth.Value = .BorderInnerWidth
            End With
        End If

        m_PanelInitFlag = False

    End Sub

    ''' <summary>
    ''' Turns every per-panel editor and the Remove button on or off together. The Add button is not
    ''' touched, so a panel can always be created, even when the collection is empty.
    ''' </summary>
    Private Sub EnablePanelControls(ByVal Flag As Boolean)
        chkPanelVisible.Enabled = Flag
        cmbPanelEffect.Enabled = Flag
        vscPanelLeft.Enabled = Flag
        vscPanelTop.Enabled = Flag
        vscPanelWidth.Enabled = Flag
        vscPanelHeight.Enabled = Flag
        vscPanelOriginX.Enabled = Flag
        vscPanelOriginY.Enabled = Flag
        cmdPanelFillStartColor.Enabled = Flag
        cmdPanelFillEndColor.Enabled = Flag
        cmbPanelGradientMode.Enabled = Flag
        cmdPanelBackPicture.Enabled = Flag
        chkPanelBackPictureTransparent.Enabled = Flag
        cmdPanelBackPictureTransColor.Enabled = Flag
        cmbPanelBorderShape.Enabled = Flag
        cmbPanelBorderMode.Enabled = Flag
        cmbPanelBorderGradientMode.Enabled = Flag
        cmdPanelBorderFillStartColor.Enabled = Flag
        cmdPanelBorderFillEndColor.Enabled = Flag
        vscPanelBorderOuterWidth.Enabled = Flag
        vscPanelBorderInnerWidth.Enabled = Flag

        cmdPanelRemove.Enabled = Flag
    End Sub


    ''' <summary>
    ''' Every selection change reloads the panel editors, including changes set in code by the init,
    ''' add and remove routines.
    ''' </summary>
    Private Sub lstPanelCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPanelCollection.SelectedIndexChanged
        InitPanelItem()
    End Sub


    ''' <summary>
    ''' Creates a panel and registers it with the control's Container before adding it to Panels;
    ''' siting the component through the container is what provides the Site.Name shown in the list.
    ''' The list entry is appended last to keep list index i aligned with Panels(i). Selecting the
    ''' new entry then loads the new panel's values into the editors.
    ''' </summary>
    Private Sub cmdPanelAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelAdd.Click
        Dim NewPanel As New PanelItem

        defMyControl.Container.Add(NewPanel)
        defMyControl.Panels.Add(NewPanel)
        ' Count equals 1 only when the collection was empty before this add, which is the one case
        ' where the editors were disabled.
        If defMyControl.Panels.Count = 1 Then
            EnablePanelControls(True)
        End If

        ' Site.Name is read only after Container.Add, once the panel has been sited.
        lstPanelCollection.Items.Add(NewPanel.Site.Name)
        lstPanelCollection.SelectedIndex = lstPanelCollection.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Removes the selected panel from Panels, from the Container and from the list, at matching
    ''' positions so that the index alignment holds. The index is captured first because removing
    ''' the list item changes SelectedIndex.
    ''' </summary>
    Private Sub cmdPanelRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelRemove.Click
        Dim Index As Integer = lstPanelCollection.SelectedIndex
        ' The panel object is fetched before RemoveAt so it can still be removed from the
        ' Container afterwards.
        Dim myPanel As PanelItem = defMyControl.Panels(lstPanelCollection.SelectedIndex)

        defMyControl.Panels.RemoveAt(lstPanelCollection.SelectedIndex)

        defMyControl.Container.Remove(myPanel)
        lstPanelCollection.Items.RemoveAt(lstPanelCollection.SelectedIndex)
        lstPanelCollection.Refresh()

        ' Keeps the selection at the same position, or on the new last item if the removed one was
        ' last: removing index 2 of 3 leaves 2 panels, so Index drops to 1. Removing the only
        ' panel gives Index -1, which clears the selection, and the editors are then disabled.
        If Index >= defMyControl.Panels.Count Then Index = defMyControl.Panels.Count - 1
        lstPanelCollection.SelectedIndex = Index

        If defMyControl.Panels.Count = 0 Then
            EnablePanelControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Each panel editor writes to the panel at the list's current SelectedIndex and then calls
    ''' cstRedraw; during InitPanelItem the flag suppresses both steps.
    ''' </summary>
    Private Sub chkPanelVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPanelVisible.CheckedChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Visible = chkPanelVisible.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbPanelEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPanelEffect.SelectedIndexChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Effect = cmbPanelEffect.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPanelLeft_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelLeft.ValueChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Left = Convert.ToInt32(vscPanelLeft.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPanelTop_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelTop.ValueChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Top = Convert.ToInt32(vscPanelTop.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPanelWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelWidth.ValueChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Width = Convert.ToInt32(vscPanelWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPanelHeight_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelHeight.ValueChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).Height = Convert.ToInt32(vscPanelHeight.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The origins are assigned as Double, unlike the position and size values, which are converted
    ''' to Int32.
    ''' </summary>
    Private Sub vscPanelOriginX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelOriginX.ValueChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).OriginX = Convert.ToDouble(vscPanelOriginX.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPanelOriginY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelOriginY.ValueChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).OriginY = Convert.ToDouble(vscPanelOriginY.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' As with the background fill colors, picking a panel fill color discards the panel's
    ''' background picture from both the button and the panel, whether or not initialization is in
    ''' progress.
    ''' </summary>
    Private Sub cmdPanelFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelFillStartColor.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdPanelFillStartColor.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdPanelFillStartColor.BackColor = myColorDialog.Color

        If Not cmdPanelBackPicture.Image Is Nothing Then
            cmdPanelBackPicture.Image.Dispose()
            cmdPanelBackPicture.Image = Nothing

            ' The panel is looked up by SelectedIndex here as well, so this path expects a
            ' selected panel; the editors are disabled when the collection is empty.
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BackPicture.Dispose()
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BackPicture = Nothing
        End If

        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).FillStartColor = cmdPanelFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdPanelFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelFillEndColor.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdPanelFillEndColor.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdPanelFillEndColor.BackColor = myColorDialog.Color

        If Not cmdPanelBackPicture.Image Is Nothing Then
            cmdPanelBackPicture.Image.Dispose()
            cmdPanelBackPicture.Image = Nothing

            defMyControl.Panels(lstPanelCollection.SelectedIndex).BackPicture.Dispose()
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BackPicture = Nothing
        End If

        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).FillEndColor = cmdPanelFillEndColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub


    Private Sub cmbPanelGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPanelGradientMode.SelectedIndexChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).GradientMode = cmbPanelGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors cmdBackPicture_Click for the selected panel: the old image is captured, and a
    ''' Nothing result from LoadPicture aborts without changes. Otherwise the new image goes to the
    ''' button and the panel, cstRedraw is called, and the old image is disposed last.
    ''' </summary>
    Private Sub cmdPanelBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelBackPicture.Click
        Dim myOpenFileDialog As New OpenFileDialog
        myOpenFileDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        myOpenFileDialog.RestoreDirectory = True
        If myOpenFileDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        If myOpenFileDialog.FileName = "" Then Exit Sub

        Dim OldPanelPicture As System.Drawing.Image = cmdPanelBackPicture.Image
        Dim newPicture As Image = LoadPicture(myOpenFileDialog.FileName)
        If newPicture Is Nothing Then Exit Sub
        cmdPanelBackPicture.Image = newPicture
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BackPicture = cmdPanelBackPicture.Image
            defMyControl.cstRedraw()
        End If
        If Not OldPanelPicture Is Nothing Then OldPanelPicture.Dispose()
    End Sub

    Private Sub chkPanelBackPictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPanelBackPictureTransparent.CheckedChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BackPictureTransparent = chkPanelBackPictureTransparent.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Choosing the transparency color leaves the panel's picture in place, unlike the fill colors.
    ''' </summary>
    Private Sub cmdPanelBackPictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelBackPictureTransColor.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdPanelBackPictureTransColor.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdPanelBackPictureTransColor.BackColor = myColorDialog.Color

        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BackPictureTransColor = cmdPanelBackPictureTransColor.BackColor
            defMyControl.cstRedraw()
        End If

    End Sub

    Private Sub cmbPanelBorderShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPanelBorderShape.SelectedIndexChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BorderShape = cmbPanelBorderShape.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbPanelBorderMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPanelBorderMode.SelectedIndexChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BorderMode = cmbPanelBorderMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbPanelBorderGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPanelBorderGradientMode.SelectedIndexChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BorderGradientMode = cmbPanelBorderGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdPanelBorderFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelBorderFillStartColor.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdPanelBorderFillStartColor.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdPanelBorderFillStartColor.BackColor = myColorDialog.Color

        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BorderFillStartColor = cmdPanelBorderFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdPanelBorderFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPanelBorderFillEndColor.Click
        Dim myColorDialog As New ColorDialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False
        myColorDialog.Color = cmdPanelBorderFillEndColor.BackColor
        If myColorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        cmdPanelBorderFillEndColor.BackColor = myColorDialog.Color

        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BorderFillEndColor = cmdPanelBorderFillEndColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The border widths are rounded through Convert.ToInt32 like the other integer editors.
    ''' </summary>
    Private Sub vscPanelBorderOuterWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelBorderOuterWidth.ValueChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BorderOuterWidth = Convert.ToInt32(vscPanelBorderOuterWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPanelBorderInnerWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscPanelBorderInnerWidth.ValueChanged
        If m_PanelInitFlag = False Then
            defMyControl.Panels(lstPanelCollection.SelectedIndex).BorderInnerWidth = Convert.ToInt32(vscPanelBorderInnerWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
#End Region

#Region "TabItem-Hand"

    ''' <summary>
    ''' Lists the hands by Site.Name in collection order, so list item i stands for Hands(i). With
    ''' hands present, the first entry is selected; with none, the hand editors are disabled.
    ''' </summary>
    Private Sub tabHand_InitValues()
        If defMyControl.Hands.Count > 0 Then
            Dim i As Integer
            For i = 0 To defMyControl.Hands.Count - 1
                lstHandCollection.Items.Add(defMyControl.Hands(i).Site.Name)
            Next
            lstHandCollection.SelectedIndex = 0
        Else
            EnableHandControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected hand's properties into the Hand tab under m_HandInitFlag and shows only
    ''' the groups that apply to the hand's type. An out-of-range selection, such as -1 for an empty
    ''' list, skips the copy entirely.
    ''' </summary>
    Private Sub InitHandItem()
        m_HandInitFlag = True

        If lstHandCollection.SelectedIndex >= 0 And lstHandCollection.SelectedIndex < lstHandCollection.Items.Count Then
            With defMyControl.Hands(lstHandCollection.SelectedIndex)
                ' vscHandPanelID's Maximum is set to Panels.Count-1 only in the tab-selection
                ' handler, so PanelID must fit the Maximum the control has at this point.
                vscHandPanelID.Value = .PanelID
                ' Min, Max and Value are shown with two decimals and at least one integer digit: 3
                ' shows as 3.00, 0.5 as 0.50 and 12.3 as 12.30.
                txtHandMin.Text = Format(.Min, "#0.00")
                txtHandMax.Text = Format(.Max, "#0.00")
                vscHandStartAngle.Value = .StartAngle
                vscHandSpanAngle.Value = .SpanAngle
                cmbHandDirection.SelectedIndex = .Direction
                cmbHandMouseControl.SelectedIndex = .MouseControl
                vscHandRadius.Value = .Radius
                vscHandWidth.Value = .Width

                txtHandValue.Text = Format(.Value, "#0.00")
                vscHandDigitalX.Value = .DigitalX
                vscHandDigitalY.Value = .DigitalY
                txtHandDigitalFormat.Text = .DigitalFormat
                cmdHandDigitalColor.BackColor = .DigitalColor
                ' Each color's alpha is shown on its own slider, read from the color's A component
                ' (0 to 255).
                vscHandDigitalColorAlpha.Value = .DigitalColor.A
                chkHandDigitalVisible.Checked = .DigitalVisible

                ' The type and shape combos use the enum values as indexes, as the other combos
                ' do.
                cmbHandType.SelectedIndex = .Type
                cmbHandShape.SelectedIndex = .Shape
                cmdHandPicture.Image = .Picture

                vscHandPictureOriginX.Value = .PictureOriginX
                vscHandPictureOriginY.Value = .PictureOriginY
                cmdHandPictureTransColor.BackColor = .PictureTransColor

                cmbHandMarkShape.SelectedIndex = .MarkShape
                vscHandMarkLength.Value = .MarkLength
                ' The type combo's index is compared with HandItem.HandTypeEnum values, so its
                ' items must follow that enum's order. Needle shows the shape selector and the
                ' needle-picture group. Digital hides the shape selector and both groups. Any
                ' other type shows only the mark group, moved to Left 12.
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
                    grpHandMark.Left = 12
                End If

                cmdHandFillStartColor.BackColor = .FillStartColor
                vscHandFillStartColorAlpha.Value = .FillStartColor.A
                cmdHandFillEndColor.BackColor = .FillEndColor
                vscHandFillEndColorAlpha.Value = .FillEndColor.A
                cmbHandGradientMode.SelectedIndex = .GradientMode

                vscHandBorderWidth.Value = .BorderWidth
                cmdHandBorderColor.BackColor = .BorderColor
                vscHandBorderColorAlpha.Value = .BorderColor.A
                vscHandShadowWidth.Value = .ShadowWidth

                chkHandRotorVisible.Checked = .RotorVisible
                chkHandRotorOnTop.Checked = .RotorOnTop
                cmbHandRotorReflectionStyle.SelectedIndex = .RotorReflectionStyle
                vscHandRotorWidth.Value = .RotorWidth
                cmdHandRotorFillStartColor.BackColor = .RotorFillStartColor
                vscHandRotorFillStartColorAlpha.Value = .RotorFillStartColor.A
                cmdHandRotorFillEndColor.BackColor = .RotorFillEndColor
                vscHandRotorFillEndColorAlpha.Value = .RotorFillEndColor.A
                cmbHandRotorGradientMode.SelectedIndex = .RotorGradientMode
                cmdHandRotorPicture.Image = .RotorPicture
                cmdHandRotorPictureTransColor.BackColor = .RotorPictureTransColor
            End With
        End If

        m_HandInitFlag = False

    End Sub

    ''' <summary>
    ''' Enables or disables every hand editor and the Remove button together, including
    ''' cmdHandDigitalFont, which InitHandItem does not fill.
    ''' </summary>
    Private Sub EnableHandControls(ByVal Flag As Boolean)
        vscHandPanelID.Enabled = Flag
        txtHandMin.Enabled = Flag
        txtHandMax.Enabled = Flag
        vscHandStartAngle.Enabled = Flag
        vscHandSpanAngle.Enabled = Flag
        cmbHandDirection.Enabled = Flag
        cmbHandMouseControl.Enabled = Flag
        vscHandRadius.Enabled = Flag
        vscHandWidth.Enabled = Flag

        txtHandValue.Enabled = Flag
        vscHandDigitalX.Enabled = Flag
        vscHandDigitalY.Enabled = Flag
        txtHandDigitalFormat.Enabled = Flag
        cmdHandDigitalColor.Enabled = Flag
        vscHandDigitalColorAlpha.Enabled = Flag
        chkHandDigitalVisible.Enabled = Flag
        cmdHandDigitalFont.Enabled = Flag

        cmbHandType.Enabled = Flag
        cmbHandShape.Enabled = Flag
        cmdHandPicture.Enabled = Flag
        vscHandPictureOriginX.Enabled = Flag
        vscHandPictureOriginY.Enabled = Flag
        cmdHandPictureTransColor.Enabled = Flag

        cmbHandMarkShape.Enabled = Flag
        vscHandMarkLength.Enabled = Flag

        cmdHandFillStartColor.Enabled = Flag
        vscHandFillStartColorAlpha.Enabled = Flag
        cmdHandFillEndColor.Enabled = Flag
        vscHandFillEndColorAlpha.Enabled = Flag
        cmbHandGradientMode.Enabled = Flag
        vscHandBorderWidth.Enabled = Flag
        cmdHandBorderColor.Enabled = Flag
        vscHandBorderColorAlpha.Enabled = Flag

        chkHandRotorVisible.Enabled = Flag
        chkHandRotorOnTop.Enabled = Flag
        cmbHandRotorReflectionStyle.Enabled = Flag
        vscHandRotorWidth.Enabled = Flag
        cmdHandRotorFillStartColor.Enabled = Flag
        vscHandRotorFillStartColorAlpha.Enabled = Flag
        cmdHandRotorFillEndColor.Enabled = Flag
        vscHandRotorFillEndColorAlpha.Enabled = Flag
        cmbHandRotorGradientMode.Enabled = Flag
        cmdHandRotorPicture.Enabled = Flag
        cmdHandRotorPictureTransColor.Enabled = Flag

        cmdHandRemove.Enabled = Flag
    End Sub

#End Region

End Class
End Namespace
