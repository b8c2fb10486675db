' Lets the user edit an odometer control's appearance and value on three tabs (background and
' border, digits and reset button, wheel). Each edit is written to defMyControl at once.
' AllPages_InitValues copies the control's current properties into the editors, and each tab's
' init method first raises its own flag. While that flag is set, the change events fired by those
' copies do not write the values back. Buttons store colors and pictures in their BackColor and
' Image, and scrollbars store alpha values. OK and Cancel both only restore the saved AutoRedraw
' setting and close the form, so every edit made before then stays on the control.
#Region "Imports"
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Drawing2D
#End Region

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    '------------------------ All Pages----------------------------------
    '''<summary>Give the selectedObject coming from design a value to read back.</summary>
    Private Sub AllPages_InitValues()

        ' The original AutoRedraw value is kept in m_SaveAutoRedraw so that cmdOK_Click and
        ' cmdCancel_Click can put it back. It is switched on only when it was off, so those
        ' handlers restore it only in that case.
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        If m_SaveAutoRedraw = False Then
            defMyControl.AutoRedraw = True
        End If

        ' Each tab init sets and clears its own flag (m_BackgroundInitFlag, m_GeneralInitFlag,
        ' m_WheelInitFlag), so the three calls can run in any order.
        tabBackground_InitValues()
        tabGeneral_InitValues()
        tabWheel_InitValues()
    End Sub

    '------------------------ Page1 Color ---------------------------------- 1
    '''<summary>Give the selectedObject coming from design a value to read back.</summary>
    Private Sub tabBackground_InitValues()
        ' Assigning SelectedIndex, Value or Checked below raises the matching change handlers.
        ' With this flag set, those handlers skip the write-back, so loading the page does not
        ' reassign every property on the control.
        m_BackgroundInitFlag = True
        With defMyControl
            ' Color buttons hold the current color in their BackColor. The click handlers read it
            ' back to seed the ColorDialog and then send it to the control.
            cmdBackFillStartColor.BackColor = .BackFillStartColor
            cmdBackFillEndColor.BackColor = .BackFillEndColor
            ' The property's numeric value is used directly as the combo index, so the combo items
            ' must be listed in the same order as those values.
            cmbBackGradientMode.SelectedIndex = .BackGradientMode
            cmdBackPicture.Image = .BackPicture

            ' A ScrollBar throws ArgumentOutOfRangeException if Value is outside Minimum..Maximum,
            ' so the scrollbar ranges must cover every value the control can hold.
            vscOutLineWidth.Value = .OutLineWidth
            vscInLineWidth.Value = .InLineWidth
            vscBorderWidth.Value = .BorderWidth
            cmdBorderLight.BackColor = .BorderLight
            cmdBorderShadow.BackColor = .BorderShadow
            cmdBorderColor.BackColor = .BorderColor
            ' The line style values start at 1 while combo indexes start at 0. Style 1 maps to
            ' index 0 and style 3 to index 2, and the handlers add 1 back.
            cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
            cmbInlineStyle.SelectedIndex = .InLineStyle - 1

            cmbBorderShape.SelectedIndex = .BorderShape
            cmbBorderMode.SelectedIndex = .BorderMode
            cmbBorderGradientMode.SelectedIndex = .BorderGradientMode

            cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
            cmbEffect.SelectedIndex = .Effect
        End With

        ' Cleared only after every editor is loaded, so the handlers write to the control only for
        ' changes the user makes afterwards.
        m_BackgroundInitFlag = False

    End Sub
    Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click

        ' The dialog is seeded with the button's current color, so Cancel leaves both the button
        ' and the control unchanged.
        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdBackFillStartColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdBackFillStartColor.BackColor = tmpDialog.Color
            ' Picking a fill color removes any background picture. The preview image and the
            ' control's BackPicture are both disposed and set to Nothing, so the gradient colors
            ' are what remains on the control.
            If Not cmdBackPicture.Image Is Nothing Then
                cmdBackPicture.Image.Dispose()
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture.Dispose()
                defMyControl.BackPicture = Nothing
            End If
            If m_BackgroundInitFlag = False Then
                defMyControl.BackFillStartColor = cmdBackFillStartColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdBackFillEndColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdBackFillEndColor.BackColor = tmpDialog.Color
            If Not cmdBackPicture.Image Is Nothing Then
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
    ''' Sends the new index unchanged as the gradient mode, matching the direct index mapping used
    ''' in tabBackground_InitValues.
    ''' </summary>
    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
        End If
    End Sub
    Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click

        ' The filter offers the common image types plus an "All files" entry. LoadPicture is the
        ' only check on whether the chosen file can be read.
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        dlg.RestoreDirectory = True

        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            If dlg.FileName <> "" Then
                ' The old image is kept so it can be disposed after the new picture has replaced
                ' it on both the button and the control.
                Dim oldImage As Image = cmdBackPicture.Image
                Dim newPicture As Image = LoadPicture(dlg.FileName)
                ' When LoadPicture returns Nothing, the handler leaves the button, the control and
                ' the old image untouched.
                If newPicture Is Nothing Then Return
                cmdBackPicture.Image = newPicture
                If m_BackgroundInitFlag = False Then
                    defMyControl.BackPicture = cmdBackPicture.Image
                End If
                ' Disposal comes last, so neither the button nor the control is left holding a
                ' disposed image.
                If Not oldImage Is Nothing Then
                    oldImage.Dispose()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The scrollbar Value is passed unchanged as the width. Any clamping is done by the
    ''' scrollbar's Minimum and Maximum.
    ''' </summary>
    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.OutLineWidth = vscOutLineWidth.Value
        End If
    End Sub
    Private Sub vscInLineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.InLineWidth = vscInLineWidth.Value
        End If
    End Sub
    Private Sub vscBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.BorderWidth = vscBorderWidth.Value
        End If
    End Sub
    ''' <summary>
    ''' Border color, light and shadow use the same dialog pattern as the fill colors, but they do
    ''' not clear the background picture.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdBorderColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdBorderColor.BackColor = tmpDialog.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderColor = cmdBorderColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdBorderLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdBorderLight.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdBorderLight.BackColor = tmpDialog.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderLight = cmdBorderLight.BackColor
            End If
        End If
    End Sub
    Private Sub cmdBorderShadow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdBorderShadow.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdBorderShadow.BackColor = tmpDialog.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderShadow = cmdBorderShadow.BackColor
            End If
        End If
    End Sub
    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged

        If m_BackgroundInitFlag = False Then
            ' Inverse of the mapping in tabBackground_InitValues. Index 0 becomes style 1.
            defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
        End If
    End Sub
    Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged

        If m_BackgroundInitFlag = False Then
            ' Same plus-one mapping as OutLineStyle. The Handles clause names the control
            ' cmbInlineStyle, with a lower-case l.
            defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
        End If
    End Sub
    Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderShape.SelectedIndexChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.BorderShape = cmbBorderShape.SelectedIndex
        End If
    End Sub
    Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderMode.SelectedIndexChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.BorderMode = cmbBorderMode.SelectedIndex
        End If
    End Sub
    Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.BorderGradientMode = cmbBorderGradientMode.SelectedIndex
        End If
    End Sub
    ''' <summary>
    ''' GraphicSmooth and Effect use the combo index directly as their value, like the other
    ''' enumerated settings on this tab.
    ''' </summary>
    Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex
        End If
    End Sub
    Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEffect.SelectedIndexChanged

        If m_BackgroundInitFlag = False Then
            defMyControl.Effect = cmbEffect.SelectedIndex
        End If
    End Sub

    '------------------------ Page3 Style properties ---------------------------------- 2
    '''<summary>Give the selectedObject coming from design a value to read back.</summary>
    Private Sub tabGeneral_InitValues()
        ' This flag guards only the handlers on this tab. The background and wheel tabs keep their
        ' own flags.
        m_GeneralInitFlag = True

        With defMyControl
            ' DigitNum, DigitSeparation, ResetButtonWidth and Decimals go into scrollbars, so each
            ' must lie inside that scrollbar's range or the assignment throws.
            vscDigitNum.Value = .DigitNum
            vscDigitSeparation.Value = .DigitSeparation
            cmdDigitColor.BackColor = .DigitColor
            cmbDigitStyle.SelectedIndex = .DigitStyle

            chkResetButton.Checked = .ResetButton
            vscResetButtonWidth.Value = .ResetButtonWidth
            cmdResetColor.BackColor = .ResetColor
            cmdResetPicture.Image = .ResetPicture
            chkResetPictureTransparent.Checked = .ResetPictureTransparent
            cmdResetPictureTransColor.BackColor = .ResetPictureTransColor

            vscDecimals.Value = .Decimals
            cmdDecimalColor.BackColor = .DecimalColor
            cmdDecimalBackColor.BackColor = .DecimalBackColor

            ' The value is shown with two decimals: 12.5 becomes "12.50", and 0.5 becomes "0.50"
            ' because of the leading 0 in the pattern. Setting Text here raises
            ' txtValue_TextChanged, which the flag suppresses.
            txtValue.Text = Format(.Value, "#0.00")
            chkDecayEnabled.Checked = .DecayEnabled
        End With

        m_GeneralInitFlag = False

    End Sub
    Private Sub vscDigitNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDigitNum.ValueChanged

        If m_GeneralInitFlag = False Then
            defMyControl.DigitNum = vscDigitNum.Value
        End If
    End Sub
    Private Sub vscDigitSeparation_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDigitSeparation.ValueChanged

        If m_GeneralInitFlag = False Then
            defMyControl.DigitSeparation = vscDigitSeparation.Value
        End If
    End Sub
    Private Sub cmdDigitColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDigitColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdDigitColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdDigitColor.BackColor = tmpDialog.Color
            If m_GeneralInitFlag = False Then
                defMyControl.DigitColor = cmdDigitColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFont.Click

        'set the new font to the odometer control
        Dim tmpDialog As New FontDialog
        ' The font is not shown anywhere on the page. The dialog reads it straight from the
        ' control and writes it straight back, with no init flag involved.
        tmpDialog.Font = defMyControl.Font
        If tmpDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            defMyControl.Font = tmpDialog.Font
        End If
    End Sub
    Private Sub cmbDigitStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDigitStyle.SelectedIndexChanged

        If m_GeneralInitFlag = False Then
            defMyControl.DigitStyle = cmbDigitStyle.SelectedIndex
        End If
    End Sub
    Private Sub cmdResetColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdResetColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            ' The chosen color is stored on the button before the picture preview is cleared and
            ' before the color is sent to the control.
            cmdResetColor.BackColor = tmpDialog.Color

            If Not cmdResetPicture.Image Is Nothing Then
                cmdResetPicture.Image = Nothing
            End If

            If m_GeneralInitFlag = False Then
                defMyControl.ResetColor = cmdResetColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdResetPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetPicture.Click

        ' Uses the same file filter and the same LoadPicture call as the background picture.
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        dlg.RestoreDirectory = True

        'If file was selected
        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            If dlg.FileName <> "" Then
                Dim newPicture As Image = LoadPicture(dlg.FileName)
                ' An image that could not be loaded leaves the current reset picture in place.
                If newPicture Is Nothing Then Return
                cmdResetPicture.Image = newPicture
                If m_GeneralInitFlag = False Then
                    ' The button and the control are given the same Image instance.
                    defMyControl.ResetPicture = cmdResetPicture.Image
                End If
            End If
        End If
    End Sub
    Private Sub chkResetPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkResetPictureTransparent.CheckedChanged

        If m_GeneralInitFlag = False Then
            ' This sets whether the reset picture is drawn with a transparent color. That color
            ' comes from cmdResetPictureTransColor.
            defMyControl.ResetPictureTransparent = chkResetPictureTransparent.Checked
        End If
    End Sub
    Private Sub cmdResetPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetPictureTransColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdResetPictureTransColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdResetPictureTransColor.BackColor = tmpDialog.Color
            If m_GeneralInitFlag = False Then
                defMyControl.ResetPictureTransColor = cmdResetPictureTransColor.BackColor
            End If
        End If
    End Sub
    Private Sub vscResetButtonWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscResetButtonWidth.ValueChanged

        If m_GeneralInitFlag = False Then
            defMyControl.ResetButtonWidth = vscResetButtonWidth.Value
        End If
    End Sub
    Private Sub chkResetButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkResetButton.CheckedChanged

        If m_GeneralInitFlag = False Then
            ' Turning the reset button on or off leaves the other reset settings alone. They keep
            ' their values on the control.
            defMyControl.ResetButton = chkResetButton.Checked
        End If
    End Sub
    Private Sub vscDecimals_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDecimals.ValueChanged

        If m_GeneralInitFlag = False Then
            ' The number of decimals is taken from the scrollbar as is. DecimalColor and
            ' DecimalBackColor are set separately below.
            defMyControl.Decimals = vscDecimals.Value
        End If
    End Sub
    Private Sub cmdDecimalColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDecimalColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdDecimalColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdDecimalColor.BackColor = tmpDialog.Color
            If m_GeneralInitFlag = False Then
                defMyControl.DecimalColor = cmdDecimalColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdDecimalBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDecimalBackColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdDecimalBackColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdDecimalBackColor.BackColor = tmpDialog.Color
            If m_GeneralInitFlag = False Then
                defMyControl.DecimalBackColor = cmdDecimalBackColor.BackColor
            End If
        End If
    End Sub
    Private Sub txtValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged

        If m_GeneralInitFlag = False Then
            ' This runs on every keystroke, so the control is updated with each partly typed text.
            ' How text that is not a number is handled depends on MyCDbl.
            defMyControl.Value = MyCDbl(txtValue.Text)
        End If
    End Sub
    Private Sub chkDecayEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDecayEnabled.CheckedChanged

        If m_GeneralInitFlag = False Then
            defMyControl.DecayEnabled = chkDecayEnabled.Checked
        End If
    End Sub

    '------------------------ Page4 Wheel ----------------------------------  3
    '''<summary>Give the selectedObject coming from design a value to read back.</summary>
    Private Sub tabWheel_InitValues()
        ' Same suppression pattern as the other tabs. It also keeps the alpha handlers from
        ' rebuilding the wheel colors while they are loaded.
        m_WheelInitFlag = True
        With defMyControl
            vscWheelWidth.Value = .WheelWidth
            vscWheelHeight.Value = .WheelHeight
            cmbWheelShape.SelectedIndex = .WheelShape
            cmdWheelFillStartColor.BackColor = .WheelFillStartColor
            ' The alpha of each wheel color is shown in its own scrollbar. Color.A is a Byte, so
            ' the value is 0 to 255. The scrollbar's range must include the alpha values used.
            vscWheelFillStartColorAlpha.Value = CInt(.WheelFillStartColor.A)
            cmdWheelFillEndColor.BackColor = .WheelFillEndColor
            vscWheelFillEndColorAlpha.Value = CInt(.WheelFillEndColor.A)
            cmbWheelGradientMode.SelectedIndex = .WheelGradientMode
            cmdWheelPicture.Image = .WheelPicture
            chkWheelPictureTransparent.Checked = .WheelPictureTransparent
            cmdWheelPictureTransColor.BackColor = .WheelPictureTransColor
            vscWheelBorderWidth.Value = .WheelBorderWidth
            cmdWheelBorderColor.BackColor = .WheelBorderColor
            vscWheelBorderColorAlpha.Value = CInt(.WheelBorderColor.A)
            vscWheelShadowWidth.Value = .WheelShadowWidth
        End With
        m_WheelInitFlag = False
    End Sub
    Private Sub vscWheelWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscWheelWidth.ValueChanged

        If m_WheelInitFlag = False Then
            ' Wheel width and height are sent separately, each straight from its own scrollbar.
            defMyControl.WheelWidth = vscWheelWidth.Value
        End If
    End Sub
    Private Sub vscWheelHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscWheelHeight.ValueChanged

        If m_WheelInitFlag = False Then
            defMyControl.WheelHeight = vscWheelHeight.Value
        End If
    End Sub
    Private Sub cmbWheelShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWheelShape.SelectedIndexChanged

        If m_WheelInitFlag = False Then
            defMyControl.WheelShape = cmbWheelShape.SelectedIndex
        End If
    End Sub
    Private Sub cmdWheelFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdWheelFillStartColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        ' ColorDialog edits only RGB. It is seeded with an opaque copy of the stored color so the
        ' dialog shows the plain color.
        Dim tmpColor As Color = cmdWheelFillStartColor.BackColor
        tmpDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            ' The chosen RGB is joined with the alpha scrollbar's value. For example, alpha 128
            ' with pure red gives ARGB (128, 255, 0, 0), so a dialog pick never changes
            ' transparency.
            cmdWheelFillStartColor.BackColor = Color.FromArgb(vscWheelFillStartColorAlpha.Value, tmpDialog.Color)
            ' As on the background tab, choosing a fill color removes the wheel picture from both
            ' the button and the control.
            If Not cmdWheelPicture.Image Is Nothing Then
                cmdWheelPicture.Image.Dispose()
                cmdWheelPicture.Image = Nothing
                defMyControl.WheelPicture.Dispose()
                defMyControl.WheelPicture = Nothing
            End If
            If m_WheelInitFlag = False Then
                defMyControl.WheelFillStartColor = cmdWheelFillStartColor.BackColor
            End If
        End If
    End Sub
    Private Sub vscWheelFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscWheelFillStartColorAlpha.ValueChanged

        If m_WheelInitFlag = False Then
            With defMyControl
                ' Here the control's current RGB is the source rather than the button. The alpha
                ' is replaced and the result is copied back to the button. Example: (255, 10, 20,
                ' 30) with a scrollbar value of 100 becomes (100, 10, 20, 30).
                .WheelFillStartColor = Color.FromArgb(vscWheelFillStartColorAlpha.Value, .WheelFillStartColor.R, .WheelFillStartColor.G, .WheelFillStartColor.B)
                cmdWheelFillStartColor.BackColor = .WheelFillStartColor
            End With
        End If
    End Sub
    Private Sub cmdWheelFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdWheelFillEndColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        Dim tmpColor As Color = cmdWheelFillEndColor.BackColor
        tmpDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)

        If tmpDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Same alpha join as the start color, using vscWheelFillEndColorAlpha.
            cmdWheelFillEndColor.BackColor = Color.FromArgb(vscWheelFillEndColorAlpha.Value, tmpDialog.Color)
            If Not cmdWheelPicture.Image Is Nothing Then
                cmdWheelPicture.Image.Dispose()
                cmdWheelPicture.Image = Nothing
                defMyControl.WheelPicture.Dispose()
                defMyControl.WheelPicture = Nothing
            End If
            If m_WheelInitFlag = False Then
                defMyControl.WheelFillEndColor = cmdWheelFillEndColor.BackColor
            End If
        End If
    End Sub
    Private Sub vscWheelFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscWheelFillEndColorAlpha.ValueChanged

        If m_WheelInitFlag = False Then
            With defMyControl
                ' Rebuilds the end color from the control's RGB with the new alpha, the same way
                ' as the start color handler.
                .WheelFillEndColor = Color.FromArgb(vscWheelFillEndColorAlpha.Value, .WheelFillEndColor.R, .WheelFillEndColor.G, .WheelFillEndColor.B)
                cmdWheelFillEndColor.BackColor = .WheelFillEndColor
            End With
        End If
    End Sub
    Private Sub cmbWheelGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWheelGradientMode.SelectedIndexChanged

        If m_WheelInitFlag = False Then
            ' The wheel gradient mode uses the combo index directly, like the background gradient
            ' mode.
            defMyControl.WheelGradientMode = cmbWheelGradientMode.SelectedIndex
        End If
    End Sub
    Private Sub cmdWheelPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWheelPicture.Click

        Dim dlg As New OpenFileDialog
        dlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        dlg.RestoreDirectory = True

        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            If dlg.FileName <> "" Then
                ' Same loading pattern as the reset picture. A failed load returns before either
                ' the button or the control changes.
                Dim newPicture As Image = LoadPicture(dlg.FileName)
                If newPicture Is Nothing Then Return
                cmdWheelPicture.Image = newPicture
                If m_WheelInitFlag = False Then
                    defMyControl.WheelPicture = cmdWheelPicture.Image
                End If
            End If
        End If
    End Sub
    Private Sub chkWheelPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWheelPictureTransparent.CheckedChanged

        If m_WheelInitFlag = False Then
            ' The transparent flag is stored on the control only. The transparent color is chosen
            ' separately with cmdWheelPictureTransColor.
            defMyControl.WheelPictureTransparent = chkWheelPictureTransparent.Checked
        End If
    End Sub
    Private Sub cmdWheelPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWheelPictureTransColor.Click

        ' The picture's transparent color is edited with full alpha and has no alpha scrollbar. It
        ' is stored and sent exactly as the dialog returns it.
        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        tmpDialog.Color = cmdWheelPictureTransColor.BackColor

        If tmpDialog.ShowDialog() = DialogResult.OK Then
            cmdWheelPictureTransColor.BackColor = tmpDialog.Color
            If m_WheelInitFlag = False Then
                defMyControl.WheelPictureTransColor = cmdWheelPictureTransColor.BackColor
            End If
        End If
    End Sub
    Private Sub vscWheelBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscWheelBorderWidth.ValueChanged

        If m_WheelInitFlag = False Then
            defMyControl.WheelBorderWidth = vscWheelBorderWidth.Value
        End If
    End Sub
    Private Sub cmdWheelBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWheelBorderColor.Click

        Dim tmpDialog As New ColorDialog
        tmpDialog.AllowFullOpen = True
        tmpDialog.ShowHelp = False
        Dim tmpColor As Color = cmdWheelBorderColor.BackColor
        ' The border color keeps its alpha in vscWheelBorderColorAlpha, so the dialog is seeded
        ' with an opaque copy, as for the fill colors.
        tmpDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)


        If tmpDialog.ShowDialog() = DialogResult.OK Then
            ' Unlike the fill colors, picking a border color leaves the wheel picture in place.
            cmdWheelBorderColor.BackColor = Color.FromArgb(vscWheelBorderColorAlpha.Value, tmpDialog.Color)
            If m_WheelInitFlag = False Then
                defMyControl.WheelBorderColor = cmdWheelBorderColor.BackColor
            End If
        End If
    End Sub
    Private Sub vscWheelBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscWheelBorderColorAlpha.ValueChanged

        If m_WheelInitFlag = False Then
            With defMyControl
                ' Keeps the control's border RGB and applies the new alpha. The result is then
                ' copied back to the button.
                .WheelBorderColor = Color.FromArgb(vscWheelBorderColorAlpha.Value, .WheelBorderColor.R, .WheelBorderColor.G, .WheelBorderColor.B)
                cmdWheelBorderColor.BackColor = .WheelBorderColor
            End With

        End If
    End Sub
    Private Sub vscWheelShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscWheelShadowWidth.ValueChanged

        If m_WheelInitFlag = False Then
            ' The shadow width is passed straight from the scrollbar to the control.
            defMyControl.WheelShadowWidth = vscWheelShadowWidth.Value
        End If
    End Sub

    '''<summary>This is the method that gets called when the user clicks the OK button.</summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' Runs only when AllPages_InitValues forced AutoRedraw on. If it was already True, it was
        ' never changed and is left alone.
        If m_SaveAutoRedraw = False Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Same restore as OK. Edits were already applied to the control as they were made, and
        ' this handler does not reverse them.
        If m_SaveAutoRedraw = False Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Me.Close()
    End Sub
End Class
