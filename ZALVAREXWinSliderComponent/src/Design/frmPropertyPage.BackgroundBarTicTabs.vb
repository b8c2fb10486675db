' Lets the user edit a slider control, held in defMyControl, through the background, bar and tic
' tabs of this form. AllPages_InitValues turns on the control's AutoRedraw and calls each tab's
' init routine to copy the control's current settings into the tab's widgets. While copying, each
' routine raises its own flag so that the widgets' change events do not write the same values
' back. After that, the change and click handlers write each widget's value straight into
' defMyControl, mapping combo indexes to property values and getting colors, fonts and pictures
' through the standard dialogs. The tic tab edits one item of defMyControl.Tics at a time, chosen
' in lstTicCollection, and adds or removes items both in Tics and in the control's Container.
#Region " Imports "
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
#End Region

Namespace Design

    Partial Public Class frmPropertyPage
        Inherits System.Windows.Forms.Form

#Region " Private methods "
        ''' <summary>
        ''' Prepares the whole page before it is used. The control's AutoRedraw is forced on so that
        ''' each edit made through the page is drawn at once, and the value it had is kept in
        ''' m_SaveAutoRedraw. Each tab's init routine then copies the control's current settings
        ''' into its widgets.
        ''' </summary>
        Private Sub AllPages_InitValues()
            m_SaveAutoRedraw = defMyControl.AutoRedraw
            If Not (m_SaveAutoRedraw) Then
                defMyControl.AutoRedraw = True
            End If

            Call tabBackground_InitValues()
            Call tabBar_InitValues()
            Call tabTic_InitValues()
            Call tabKnob_InitValues()
            Call tabCaption_InitValues()
        End Sub

#End Region

#Region " Our events procedures "

#Region " Background tab "
        ''' <summary>
        ''' Copies the background and border properties of defMyControl into the background tab.
        ''' m_BackgroundInitFlag stays True for the whole copy because assigning Value or
        ''' SelectedIndex raises the widgets' change events. The handlers see the flag and skip
        ''' writing the same value back to the control.
        ''' </summary>
        Private Sub tabBackground_InitValues()
            m_BackgroundInitFlag = True

            With defMyControl
                Me.cmdBackFillStartColor.BackColor = .BackFillStartColor
                Me.cmdBackFillEndColor.BackColor = .BackFillEndColor
                Me.cmbBackGradientMode.SelectedIndex = .BackGradientMode
                Me.cmdBackPicture.Image = .BackPicture

                Me.vscOutLineWidth.Value = .OutLineWidth
                Me.vscInLineWidth.Value = .InLineWidth
                Me.vscBorderWidth.Value = .BorderWidth
                Me.cmdBorderLight.BackColor = .BorderLight
                Me.cmdBorderShadow.BackColor = .BorderShadow
                Me.cmdBorderColor.BackColor = .BorderColor
                ' OutLineStyle and InLineStyle are stored one higher than their combo position, so
                ' a style of 1 selects index 0 and a style of 3 selects index 2. The
                ' SelectedIndexChanged handlers add the 1 back. The other combos use the property
                ' value as the index directly.
                Me.cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
                Me.cmbInlineStyle.SelectedIndex = .InLineStyle - 1
                Me.cmbBorderShape.SelectedIndex = .BorderShape
                Me.cmbBorderMode.SelectedIndex = .BorderMode
                Me.cmbBorderGradientMode.SelectedIndex = .BorderGradientMode
                Me.cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
                Me.cmbEffect.SelectedIndex = .Effect
            End With

            ' The flag is cleared only after every widget is set, so from here on any widget
            ' change is written to the control.
            m_BackgroundInitFlag = False
        End Sub

        ''' <summary>
        ''' Lets the user pick the start color of the background fill. The dialog opens on the
        ''' button's current color. On OK the button shows the new color and the control receives
        ''' it; Cancel leaves both unchanged.
        ''' </summary>
        Private Sub cmdBackFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = Me.cmdBackFillStartColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdBackFillStartColor.BackColor = dlgSetColor.Color

                ' Picking a fill color drops any background picture. The button's preview and the
                ' control's BackPicture are both disposed and cleared, so the control goes back to
                ' a color fill.
                If Not (cmdBackPicture.Image Is Nothing) Then
                    cmdBackPicture.Image.Dispose()
                    cmdBackPicture.Image = Nothing

                    defMyControl.BackPicture.Dispose()
                    defMyControl.BackPicture = Nothing

                End If

                If Not (m_BackgroundInitFlag) Then
                    defMyControl.BackFillStartColor = Me.cmdBackFillStartColor.BackColor

                End If
            End If
        End Sub

        ''' <summary>
        ''' Works like the start color handler, for the end color of the background fill, and it
        ''' also removes any background picture.
        ''' </summary>
        Private Sub cmdBackFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdBackFillEndColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdBackFillEndColor.BackColor = dlgSetColor.Color

                If Not (cmdBackPicture.Image Is Nothing) Then
                    cmdBackPicture.Image.Dispose()
                    cmdBackPicture.Image = Nothing

                    defMyControl.BackPicture.Dispose()
                    defMyControl.BackPicture = Nothing

                End If

                If Not (m_BackgroundInitFlag) Then
                    defMyControl.BackFillEndColor = cmdBackFillEndColor.BackColor

                End If
            End If
        End Sub

        ''' <summary>
        ''' The combo index is stored as BackGradientMode unchanged, which matches the direct
        ''' mapping used when the tab is filled.
        ''' </summary>
        Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex

            End If
        End Sub

        ''' <summary>
        ''' Loads a background picture from a file the user chooses and hands it to both the preview
        ''' button and the control.
        ''' </summary>
        Private Sub cmdBackPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click
            Dim dlgFileOpen As OpenFileDialog = New OpenFileDialog()

            dlgFileOpen.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
            dlgFileOpen.RestoreDirectory = True

            If (dlgFileOpen.ShowDialog() = DialogResult.OK) Then
                ' An OK with an empty FileName does nothing.
                If (dlgFileOpen.FileName <> "") Then
                    ' Image.FromFile keeps the file open until the image is disposed. A file it
                    ' cannot decode, which the All files filter allows, gives
                    ' no picture, and the current picture is then kept.
                    Dim oldImage As Image = cmdBackPicture.Image
                    Dim newPicture As Image = LoadPicture(dlgFileOpen.FileName)
                    If newPicture Is Nothing Then Exit Sub
                    cmdBackPicture.Image = newPicture

                    If Not (m_BackgroundInitFlag) Then
                        defMyControl.BackPicture = cmdBackPicture.Image

                    End If
                    ' The previous image is disposed only after the new one is on the button and
                    ' the control, so neither still refers to it when it is freed. If loading
                    ' failed, the early exit above leaves the old image in use.
                    If Not (oldImage Is Nothing) Then
                        oldImage.Dispose()
                    End If
                End If
            End If
        End Sub

        ''' <summary>
        ''' The scroll bar values go straight into the width properties; during tab filling the flag
        ''' stops these writes.
        ''' </summary>
        Private Sub vscOutLineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.OutLineWidth = Me.vscOutLineWidth.Value

            End If
        End Sub

        Private Sub vscInLineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.InLineWidth = Me.vscInLineWidth.Value

            End If
        End Sub

        Private Sub vscBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.BorderWidth = Me.vscBorderWidth.Value

            End If
        End Sub

        Private Sub cmdBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdBorderColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdBorderColor.BackColor = dlgSetColor.Color

                If Not (m_BackgroundInitFlag) Then
                    defMyControl.BorderColor = cmdBorderColor.BackColor

                End If
            End If
        End Sub

        Private Sub cmdBorderLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdBorderLight.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdBorderLight.BackColor = dlgSetColor.Color

                If Not (m_BackgroundInitFlag) Then
                    defMyControl.BorderLight = cmdBorderLight.BackColor

                End If
            End If
        End Sub

        Private Sub cmdBorderShadow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdBorderShadow.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdBorderShadow.BackColor = dlgSetColor.Color

                If Not (m_BackgroundInitFlag) Then
                    defMyControl.BorderShadow = cmdBorderShadow.BackColor

                End If
            End If
        End Sub

        ''' <summary>
        ''' Converts the zero-based combo position back to the style value, reversing the minus one
        ''' applied in tabBackground_InitValues: index 0 gives OutLineStyle 1 and index 2 gives 3.
        ''' </summary>
        Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1

            End If
        End Sub

        ''' <summary>
        ''' Uses the same index plus one mapping as the outline style, for InLineStyle.
        ''' </summary>
        Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1

            End If
        End Sub

        ''' <summary>
        ''' The border shape, mode, gradient, smoothing and effect combos all store their index
        ''' directly as the property value.
        ''' </summary>
        Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderShape.SelectedIndexChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.BorderShape = cmbBorderShape.SelectedIndex

            End If
        End Sub

        Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderMode.SelectedIndexChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.BorderMode = cmbBorderMode.SelectedIndex

            End If
        End Sub

        Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.BorderGradientMode = cmbBorderGradientMode.SelectedIndex

            End If
        End Sub

        Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex

            End If
        End Sub

        Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEffect.SelectedIndexChanged
            If Not (m_BackgroundInitFlag) Then
                defMyControl.Effect = cmbEffect.SelectedIndex

            End If
        End Sub
#End Region

#Region " Bar tab "
        ''' <summary>
        ''' Copies the range, geometry, on and off appearance and border settings into the bar tab.
        ''' m_BarInitFlag is set during the copy so the widgets' change events do not write values
        ''' back to the control.
        ''' </summary>
        Private Sub tabBar_InitValues()
            m_BarInitFlag = True

            With defMyControl
                ' Min and Max are shown with two decimals, so 5 appears as "5.00" and 0.25 as
                ' "0.25". The text is read back through MyCDbl in the TextChanged handlers.
                Me.txtMin.Text = Format(.Min, "#0.00")
                Me.txtMax.Text = Format(.Max, "#0.00")
                Me.cmbOrientation.SelectedIndex = .Orientation
                Me.cmbDirection.SelectedIndex = .Direction
                Me.vscBarInner.Value = .BarInner
                Me.vscBarOuter.Value = .BarOuter
                Me.vscBarStart.Value = .BarStart
                Me.vscBarStop.Value = .BarStop
                Me.cmbBarShape.SelectedIndex = .BarShape
                Me.cmbBarStyle.SelectedIndex = .BarStyle
                Me.chkBarOnEnabled.Checked = .BarOnEnabled
                Me.cmbBarOnLibrary.SelectedIndex = .BarOnLibrary
                Me.cmdBarOnColor.BackColor = .BarOnColor
                Me.cmdBarOnPicture.Image = .BarOnPicture

                ' The color and picture buttons can be used only when the library index is 0; any
                ' other index disables them. The same rule is applied again whenever the library
                ' combo changes.
                If (Me.cmbBarOnLibrary.SelectedIndex = 0) Then
                    Me.cmdBarOnColor.Enabled = True
                    Me.cmdBarOnPicture.Enabled = True
                Else
                    Me.cmdBarOnColor.Enabled = False
                    Me.cmdBarOnPicture.Enabled = False
                End If

                Me.cmbBarOffLibrary.SelectedIndex = .BarOffLibrary
                Me.cmdBarOffColor.BackColor = .BarOffColor
                Me.cmdBarOffPicture.Image = .BarOffPicture

                ' Applies the same enabling rule to the off state buttons, keyed on
                ' cmbBarOffLibrary.
                If (Me.cmbBarOffLibrary.SelectedIndex = 0) Then
                    Me.cmdBarOffColor.Enabled = True
                    Me.cmdBarOffPicture.Enabled = True
                Else
                    Me.cmdBarOffColor.Enabled = False
                    Me.cmdBarOffPicture.Enabled = False
                End If

                Me.chkBarPictureTransparent.Checked = .BarPictureTransparent
                Me.cmdBarPictureTransColor.BackColor = .BarPictureTransColor
                Me.vscBarBorderWidth.Value = .BarBorderWidth
                Me.cmdBarBorderColor.BackColor = .BarBorderColor
                ' The alpha scroll bar is loaded from the border color's alpha channel, so a color
                ' with alpha 128 shows the bar at 128. The color button keeps the full ARGB value.
                Me.vscBarBorderColorAlpha.Value = .BarBorderColor.A
            End With

            m_BarInitFlag = False
        End Sub

        ''' <summary>
        ''' Runs on each keystroke, so every partial text is converted with MyCDbl and written to
        ''' Min as it is typed. Typing 12.5, for example, first passes "1" and then "12".
        ''' </summary>
        Private Sub txtMin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMin.TextChanged
            If Not (m_BarInitFlag) Then
                defMyControl.Min = MyCDbl(txtMin.Text)

            End If
        End Sub

        ''' <summary>
        ''' Does the same per-keystroke conversion for Max.
        ''' </summary>
        Private Sub txtMax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMax.TextChanged
            If Not (m_BarInitFlag) Then
                defMyControl.Max = MyCDbl(txtMax.Text)

            End If
        End Sub

        ''' <summary>
        ''' The orientation and direction combo indexes are written as the property values
        ''' unchanged.
        ''' </summary>
        Private Sub cmbOrientation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOrientation.SelectedIndexChanged
            If Not (m_BarInitFlag) Then
                defMyControl.Orientation = cmbOrientation.SelectedIndex

            End If
        End Sub

        Private Sub cmbDirection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDirection.SelectedIndexChanged
            If Not (m_BarInitFlag) Then
                defMyControl.Direction = cmbDirection.SelectedIndex

            End If
        End Sub

        ''' <summary>
        ''' The four bar geometry scroll bars write their Value straight into BarInner, BarOuter,
        ''' BarStart and BarStop.
        ''' </summary>
        Private Sub vscBarInner_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBarInner.ValueChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarInner = vscBarInner.Value

            End If
        End Sub

        Private Sub vscBarOuter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBarOuter.ValueChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarOuter = vscBarOuter.Value

            End If
        End Sub

        Private Sub vscBarStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBarStart.ValueChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarStart = vscBarStart.Value

            End If
        End Sub

        Private Sub vscBarStop_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBarStop.ValueChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarStop = vscBarStop.Value

            End If
        End Sub

        Private Sub cmbBarShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBarShape.SelectedIndexChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarShape = cmbBarShape.SelectedIndex

            End If
        End Sub

        Private Sub cmbBarStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBarStyle.SelectedIndexChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarStyle = cmbBarStyle.SelectedIndex

            End If
        End Sub

        Private Sub chkBarOnEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarOnEnabled.CheckedChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarOnEnabled = chkBarOnEnabled.Checked

            End If
        End Sub

        ''' <summary>
        ''' Sets the library first and then reads BarOnPicture back from the control. The preview
        ''' therefore shows the picture the control reports for the new library, not the one that
        ''' was on the button. The color and picture buttons are then enabled only for index 0, as
        ''' in tabBar_InitValues.
        ''' </summary>
        Private Sub cmbBarOnLibrary_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBarOnLibrary.SelectedIndexChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarOnLibrary = cmbBarOnLibrary.SelectedIndex
                Me.cmdBarOnPicture.Image = defMyControl.BarOnPicture

                If (Me.cmbBarOnLibrary.SelectedIndex = 0) Then
                    Me.cmdBarOnColor.Enabled = True
                    Me.cmdBarOnPicture.Enabled = True
                Else
                    Me.cmdBarOnColor.Enabled = False
                    Me.cmdBarOnPicture.Enabled = False
                End If
            End If
        End Sub

        ''' <summary>
        ''' On OK the button takes the new color and its picture preview is cleared, so the button
        ''' shows the color. Only BarOnColor is written to the control here.
        ''' </summary>
        Private Sub cmdBarOnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarOnColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdBarOnColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdBarOnColor.BackColor = dlgSetColor.Color

                If Not (cmdBarOnPicture.Image Is Nothing) Then
                    cmdBarOnPicture.Image = Nothing

                End If

                If Not (m_BarInitFlag) Then
                    defMyControl.BarOnColor = cmdBarOnColor.BackColor

                End If
            End If
        End Sub

        ''' <summary>
        ''' Loads a picture for the bar's on state. If LoadPicture gives Nothing, the button and the
        ''' control stay as they were.
        ''' </summary>
        Private Sub cmdBarOnPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarOnPicture.Click
            Dim dlgFileOpen As OpenFileDialog = New OpenFileDialog()

            dlgFileOpen.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
            dlgFileOpen.RestoreDirectory = True

            If (dlgFileOpen.ShowDialog() = DialogResult.OK) Then
                If (dlgFileOpen.FileName <> "") Then
                    Dim newPicture As Image = LoadPicture(dlgFileOpen.FileName)
                    If newPicture Is Nothing Then Exit Sub
                    cmdBarOnPicture.Image = newPicture

                    If Not (m_BarInitFlag) Then
                        defMyControl.BarOnPicture = cmdBarOnPicture.Image

                    End If
                End If
            End If
        End Sub

        ''' <summary>
        ''' Does for the off state what cmbBarOnLibrary_SelectedIndexChanged does for the on state.
        ''' It sets BarOffLibrary, shows the control's BarOffPicture and enables the buttons only
        ''' for index 0.
        ''' </summary>
        Private Sub cmbBarOffLibrary_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBarOffLibrary.SelectedIndexChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarOffLibrary = cmbBarOffLibrary.SelectedIndex
                Me.cmdBarOffPicture.Image = defMyControl.BarOffPicture

                If (Me.cmbBarOffLibrary.SelectedIndex = 0) Then
                    Me.cmdBarOffColor.Enabled = True
                    Me.cmdBarOffPicture.Enabled = True
                Else
                    Me.cmdBarOffColor.Enabled = False
                    Me.cmdBarOffPicture.Enabled = False
                End If
            End If
        End Sub

        ''' <summary>
        ''' Works like the on color handler, for the off state. On OK it shows the color, clears the
        ''' button's picture preview and writes BarOffColor.
        ''' </summary>
        Private Sub cmdBarOffColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarOffColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdBarOffColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdBarOffColor.BackColor = dlgSetColor.Color

                If Not (cmdBarOffPicture.Image Is Nothing) Then
                    cmdBarOffPicture.Image = Nothing

                End If

                If Not (m_BarInitFlag) Then
                    defMyControl.BarOffColor = cmdBarOffColor.BackColor

                End If
            End If
        End Sub

        ''' <summary>
        ''' Loads a picture for the bar's off state. A file that LoadPicture cannot read leaves the
        ''' button and the control unchanged.
        ''' </summary>
        Private Sub cmdBarOffPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarOffPicture.Click
            Dim dlgFileOpen As OpenFileDialog = New OpenFileDialog()

            dlgFileOpen.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
            dlgFileOpen.RestoreDirectory = True

            If (dlgFileOpen.ShowDialog() = DialogResult.OK) Then
                If (dlgFileOpen.FileName <> "") Then
                    Dim newPicture As Image = LoadPicture(dlgFileOpen.FileName)
                    If newPicture Is Nothing Then Exit Sub
                    cmdBarOffPicture.Image = newPicture

                    If Not (m_BarInitFlag) Then
                        defMyControl.BarOffPicture = cmdBarOffPicture.Image

                    End If
                End If
            End If
        End Sub

        Private Sub chkBarPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarPictureTransparent.CheckedChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarPictureTransparent = chkBarPictureTransparent.Checked

            End If
        End Sub

        Private Sub cmdBarPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarPictureTransColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdBarPictureTransColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdBarPictureTransColor.BackColor = dlgSetColor.Color

                If Not (m_BarInitFlag) Then
                    defMyControl.BarPictureTransColor = cmdBarPictureTransColor.BackColor

                End If
            End If
        End Sub

        Private Sub vscBarBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBarBorderWidth.ValueChanged
            If Not (m_BarInitFlag) Then
                defMyControl.BarBorderWidth = vscBarBorderWidth.Value

            End If
        End Sub

        ''' <summary>
        ''' Lets the user pick the red, green and blue of the bar border while keeping the alpha set
        ''' on vscBarBorderColorAlpha.
        ''' </summary>
        Private Sub cmdBarBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarBorderColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()
            Dim newColor As Color

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False

            newColor = cmdBarBorderColor.BackColor
            ' The dialog opens on a fully opaque copy of the current color, because ColorDialog
            ' works only with RGB; the alpha is left to the scroll bar.
            dlgSetColor.Color = Color.FromArgb(255, newColor.R, newColor.G, newColor.B)

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                ' Joins the dialog's RGB with the scroll bar's alpha. With the bar at 128 and pure
                ' red picked, the result is ARGB (128, 255, 0, 0).
                cmdBarBorderColor.BackColor = Color.FromArgb(vscBarBorderColorAlpha.Value, dlgSetColor.Color)

                If Not (m_BarInitFlag) Then
                    defMyControl.BarBorderColor = cmdBarBorderColor.BackColor

                End If
            End If
        End Sub

        ''' <summary>
        ''' Changes only the alpha of BarBorderColor, rebuilding the color from the control's
        ''' current red, green and blue. The result is then copied to the button so the button and
        ''' the control match. A border of (255, 0, 0, 255), for example, becomes (64, 0, 0, 255)
        ''' when the bar is moved to 64.
        ''' </summary>
        Private Sub vscBarBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBarBorderColorAlpha.ValueChanged
            If Not (m_BarInitFlag) Then
                With defMyControl
                    .BarBorderColor = Color.FromArgb(vscBarBorderColorAlpha.Value, .BarBorderColor.R, .BarBorderColor.G, .BarBorderColor.B)
                    Me.cmdBarBorderColor.BackColor = .BarBorderColor
                End With
            End If
        End Sub
#End Region

#Region " Tic tab "
        ''' <summary>
        ''' Lists every tic in the control by its site name. Selecting index 0 raises
        ''' lstTicCollection_SelectedIndexChanged, which loads the first tic into the editing
        ''' widgets through InitTicItem. With no tics there is nothing to edit, so the editing
        ''' widgets and the remove button are disabled instead.
        ''' </summary>
        Private Sub tabTic_InitValues()
            Dim i As System.Int32

            If (defMyControl.Tics.Count > 0) Then
                For i = 0 To defMyControl.Tics.Count - 1
                    ' Each tic's name comes from Site.Name, so each listed tic must already be
                    ' sited. Tics added on this page are sited by Container.Add in
                    ' cmdTicAdd_Click.
                    Me.lstTicCollection.Items.Add(defMyControl.Tics(i).Site.Name)
                Next

                Me.lstTicCollection.SelectedIndex = 0
            Else
                Call EnableTicControls(False)

            End If
        End Sub

        ''' <summary>
        ''' Copies the properties of the tic selected in lstTicCollection into the tic widgets.
        ''' m_TicInitFlag is set during the copy so the widgets' change events neither write back
        ''' into the tic nor trigger a redraw.
        ''' </summary>
        Private Sub InitTicItem()
            m_TicInitFlag = True

            ' The range check skips loading when the list has no selection, as after the last tic
            ' is removed and SelectedIndex becomes -1. The widgets then keep their previous
            ' values.
            If Not (Me.lstTicCollection.SelectedIndex < 0 Or Me.lstTicCollection.SelectedIndex >= Me.lstTicCollection.Items.Count) Then
                With defMyControl.Tics(lstTicCollection.SelectedIndex)
                    Me.txtTicMinNumber.Text = Format(.MinNumber, "#0.00")
                    Me.txtTicMaxNumber.Text = Format(.MaxNumber, "#0.00")
                    Me.txtTicStartValue.Text = Format(.StartValue, "#0.00")
                    Me.txtTicStopValue.Text = Format(.StopValue, "#0.00")
                    Me.chkTicNumerical.Checked = .Numerical
                    Me.cmdTicNumberColor.BackColor = .NumberColor
                    Me.txtTicNumberFormat.Text = .NumberFormat
                    Me.vscTicNumberPosition.Value = .NumberPosition
                    ' Num is an integer shown with ToString, unlike the number fields above, which
                    ' use two decimals. txtTicNum_TextChanged reads it back with MyCInt.
                    Me.txtTicNum.Text = .Num.ToString
                    Me.vscTicWidth.Value = .Width
                    Me.vscTicInner.Value = .Inner
                    Me.vscTicOuter.Value = .Outer
                    Me.cmbTicShape.SelectedIndex = .Shape
                    Me.vscTicMajorTicNum.Value = .MajorTicNum
                    Me.chkTicMajorTicVisible.Checked = .MajorTicVisible
                    Me.cmdTicFillStartColor.BackColor = .FillStartColor
                    Me.cmdTicFillEndColor.BackColor = .FillEndColor
                    Me.cmbTicGradientMode.SelectedIndex = .GradientMode
                    Me.vscTicBorderWidth.Value = .BorderWidth
                    Me.cmdTicBorderColor.BackColor = .BorderColor
                    Me.vscTicShadowWidth.Value = .ShadowWidth
                End With
            End If

            m_TicInitFlag = False
        End Sub

        ''' <summary>
        ''' Enables or disables every tic editing widget and the remove button together. cmdTicAdd
        ''' is not in the list, so a tic can still be added when the collection is empty.
        ''' </summary>
        Private Sub EnableTicControls(ByVal Flag As Boolean)
            Me.txtTicMinNumber.Enabled = Flag
            Me.txtTicMaxNumber.Enabled = Flag
            Me.txtTicStartValue.Enabled = Flag
            Me.txtTicStopValue.Enabled = Flag
            Me.chkTicNumerical.Enabled = Flag
            Me.cmdTicNumberColor.Enabled = Flag
            Me.txtTicNumberFormat.Enabled = Flag
            Me.vscTicNumberPosition.Enabled = Flag
            Me.cmdTicNumberFont.Enabled = Flag
            Me.txtTicNum.Enabled = Flag
            Me.vscTicWidth.Enabled = Flag
            Me.vscTicInner.Enabled = Flag
            Me.vscTicOuter.Enabled = Flag
            Me.cmbTicShape.Enabled = Flag
            Me.vscTicMajorTicNum.Enabled = Flag
            Me.chkTicMajorTicVisible.Enabled = Flag
            Me.cmdTicFillStartColor.Enabled = Flag
            Me.cmdTicFillEndColor.Enabled = Flag
            Me.cmbTicGradientMode.Enabled = Flag
            Me.vscTicBorderWidth.Enabled = Flag
            Me.cmdTicBorderColor.Enabled = Flag
            Me.vscTicShadowWidth.Enabled = Flag
            Me.cmdTicRemove.Enabled = Flag
        End Sub

        ''' <summary>
        ''' Every change of selection reloads the widgets from the newly selected tic, including
        ''' changes made in code by the init, add and remove routines.
        ''' </summary>
        Private Sub lstTicCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTicCollection.SelectedIndexChanged
            Call InitTicItem()
        End Sub

        ''' <summary>
        ''' Creates a new tic and adds it to the control's Container before adding it to Tics.
        ''' Adding it to the container gives the component its Site, whose Name is then shown in the
        ''' list.
        ''' </summary>
        Private Sub cmdTicAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTicAdd.Click
            Dim item As New TicItem()

            defMyControl.Container.Add(item)
            defMyControl.Tics.Add(item)

            ' A count of 1 right after adding means the collection was empty and the widgets were
            ' disabled, so they are turned back on.
            If defMyControl.Tics.Count = 1 Then
                Call EnableTicControls(True)

            End If

            lstTicCollection.Items.Add(item.Site.Name)
            ' Selecting the new last entry loads the new tic into the widgets through the
            ' selection handler.
            lstTicCollection.SelectedIndex = lstTicCollection.Items.Count - 1

        End Sub

        ''' <summary>
        ''' Removes the selected tic from Tics, from the container and from the list, then selects a
        ''' nearby entry.
        ''' </summary>
        Private Sub cmdTicRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTicRemove.Click
            Dim SelectPosition As Int32
            Dim oldTicItem As TicItem

            ' The position is kept before removal so that the selection can stay at the same place
            ' in the list.
            SelectPosition = lstTicCollection.SelectedIndex
            oldTicItem = defMyControl.Tics.Item(lstTicCollection.SelectedIndex)

            defMyControl.Tics.RemoveAt(lstTicCollection.SelectedIndex)
            defMyControl.Container.Remove(oldTicItem)

            lstTicCollection.Items.RemoveAt(lstTicCollection.SelectedIndex)
            lstTicCollection.Refresh()

            ' If the removed tic was the last entry, the selection moves to the new last one: with
            ' three tics and index 2 removed, the count is 2 and index 1 is selected. Removing the
            ' only tic gives -1, which clears the selection.
            If (SelectPosition >= defMyControl.Tics.Count) Then
                SelectPosition = defMyControl.Tics.Count - 1

            End If

            lstTicCollection.SelectedIndex = SelectPosition

            ' An empty collection leaves nothing to edit, so the widgets and the remove button
            ' stay disabled until a tic is added.
            If defMyControl.Tics.Count = 0 Then
                Call EnableTicControls(False)

            End If
        End Sub

        ''' <summary>
        ''' Each tic handler writes to the tic at the list's selected index and then calls cstRedraw
        ''' so the control is drawn with the change. The text handlers run on each keystroke, so
        ''' every partial entry is converted with MyCDbl and drawn.
        ''' </summary>
        Private Sub txtTicMinNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTicMinNumber.TextChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).MinNumber = MyCDbl(txtTicMinNumber.Text)

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub txtTicMaxNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTicMaxNumber.TextChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).MaxNumber = MyCDbl(txtTicMaxNumber.Text)

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub txtTicStartValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTicStartValue.TextChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).StartValue = MyCDbl(txtTicStartValue.Text)

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub txtTicStopValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTicStopValue.TextChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).StopValue = MyCDbl(txtTicStopValue.Text)

                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' The checkbox state is written to the selected tic's Numerical flag as is, followed by a
        ''' redraw.
        ''' </summary>
        Private Sub chkTicNumerial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTicNumerical.CheckedChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).Numerical = chkTicNumerical.Checked

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub cmdTicNumberColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTicNumberColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdTicNumberColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdTicNumberColor.BackColor = dlgSetColor.Color

                If Not (m_TicInitFlag) Then
                    defMyControl.Tics(Me.lstTicCollection.SelectedIndex).NumberColor = cmdTicNumberColor.BackColor
                    defMyControl.cstRedraw()

                End If
            End If
        End Sub

        ''' <summary>
        ''' The format text is stored as typed on every keystroke, without any conversion, and the
        ''' control is redrawn with it.
        ''' </summary>
        Private Sub txtTicNumberFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTicNumberFormat.TextChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).NumberFormat = txtTicNumberFormat.Text

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub vscTicNumberPosition_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicNumberPosition.ValueChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).NumberPosition = vscTicNumberPosition.Value

                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' Opens the font dialog on the selected tic's current NumberFont. On OK it assigns the
        ''' chosen font and redraws. It is not gated by m_TicInitFlag, since it runs only from a
        ''' click.
        ''' </summary>
        Private Sub cmdTicNumberFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTicNumberFont.Click
            Dim dlgSetFont As FontDialog = New FontDialog()

            dlgSetFont.Font = defMyControl.Tics(Me.lstTicCollection.SelectedIndex).NumberFont

            If (dlgSetFont.ShowDialog() = DialogResult.OK) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).NumberFont = dlgSetFont.Font
                defMyControl.cstRedraw()

            End If
        End Sub

        ''' <summary>
        ''' Num is read with MyCInt rather than MyCDbl, matching the integer shown by InitTicItem.
        ''' </summary>
        Private Sub txtTicNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTicNum.TextChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).Num = MyCInt(txtTicNum.Text)

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub vscTicWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicWidth.ValueChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).Width = vscTicWidth.Value

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub vscTicInner_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicInner.ValueChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).Inner = vscTicInner.Value

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub vscTicOuter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicOuter.ValueChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).Outer = vscTicOuter.Value

                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' Shape and GradientMode take the combo index directly, as in InitTicItem.
        ''' </summary>
        Private Sub cmbTicShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTicShape.SelectedIndexChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).Shape = cmbTicShape.SelectedIndex

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub vscTicMajorTicNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicMajorTicNum.ValueChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).MajorTicNum = vscTicMajorTicNum.Value

                defMyControl.cstRedraw()
            End If
        End Sub

        Private Sub chkTicMajorTicVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTicMajorTicVisible.CheckedChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).MajorTicVisible = chkTicMajorTicVisible.Checked

                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' A color picked for the tic is shown on the button and written to the selected tic,
        ''' followed by a redraw. Cancel leaves both unchanged.
        ''' </summary>
        Private Sub cmdTicFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTicFillStartColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog()

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = Me.cmdTicFillStartColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdTicFillStartColor.BackColor = dlgSetColor.Color

                If Not (m_TicInitFlag) Then
                    defMyControl.Tics(Me.lstTicCollection.SelectedIndex).FillStartColor = Me.cmdTicFillStartColor.BackColor

                    defMyControl.cstRedraw()
                End If
            End If
        End Sub

        Private Sub cmdTicFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTicFillEndColor.Click
            Dim dlgSetColor As ColorDialog = New ColorDialog

            dlgSetColor.AllowFullOpen = True
            dlgSetColor.ShowHelp = False
            dlgSetColor.Color = cmdTicFillEndColor.BackColor

            If (dlgSetColor.ShowDialog() = DialogResult.OK) Then
                cmdTicFillEndColor.BackColor = dlgSetColor.Color

                If Not (m_TicInitFlag) Then
                    defMyControl.Tics(Me.lstTicCollection.SelectedIndex).FillEndColor = cmdTicFillEndColor.BackColor

                    defMyControl.cstRedraw()
                End If
            End If
        End Sub

        Private Sub cmbTicGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTicGradientMode.SelectedIndexChanged
            If Not (m_TicInitFlag) Then
                defMyControl.Tics(Me.lstTicCollection.SelectedIndex).GradientMode = cmbTicGradientMode.SelectedIndex

                defMyControl.cstRedraw()
            End If
        End Sub
#End Region

#End Region

    End Class


End Namespace
