Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every tab from the Knob. AutoRedraw is kept and switched on while the page is open,
    ''' so each edit of a knob property shows at once; OK and Cancel give it back.
    ''' </summary>
    Private Sub AllPages_InitValues()
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        If Not m_SaveAutoRedraw Then defMyControl.AutoRedraw = True

        tabBackground_InitValues()
        tabKnob_InitValues()
        tabMark_InitValues()
        tabTic_InitValues()
        tabAnnular_InitValues()
        tabCaption_InitValues()
    End Sub

    ''' <summary>Opens the colour dialog on a colour button; on OK the button takes the colour picked, with the alpha of the spinner when one is given.</summary>
    Private Function PickColor(ByVal button As Button, Optional ByVal alpha As NumericUpDown = Nothing) As Boolean
        Dim dlg As New ColorDialog()
        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = Color.FromArgb(255, button.BackColor)
        If dlg.ShowDialog() <> DialogResult.OK Then Return False
        button.BackColor = If(alpha Is Nothing, dlg.Color, Color.FromArgb(CInt(alpha.Value), dlg.Color))
        Return True
    End Function

    ''' <summary>Opens an image file for a picture button; on OK the button shows the picture.</summary>
    Private Function PickPicture(ByVal button As Button) As Boolean
        Dim odf As New OpenFileDialog()
        odf.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        odf.RestoreDirectory = True
        If odf.ShowDialog() <> DialogResult.OK OrElse odf.FileName = "" Then Return False
        Dim newPicture As Image = LoadPicture(odf.FileName)
        If newPicture Is Nothing Then Return False
        button.Image = newPicture
        Return True
    End Function

#Region "Tab Background"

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
            ' The styles are 1-based, the combo indexes 0-based.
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

    Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
        If Not PickColor(cmdBackFillStartColor) Then Exit Sub
        ' A fill colour and a background picture exclude each other.
        If cmdBackPicture.Image IsNot Nothing Then
            cmdBackPicture.Image = Nothing
            defMyControl.BackPicture = Nothing
        End If
        If Not m_BackgroundInitFlag Then defMyControl.BackFillStartColor = cmdBackFillStartColor.BackColor
    End Sub

    Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
        If Not PickColor(cmdBackFillEndColor) Then Exit Sub
        If cmdBackPicture.Image IsNot Nothing Then
            cmdBackPicture.Image = Nothing
            defMyControl.BackPicture = Nothing
        End If
        If Not m_BackgroundInitFlag Then defMyControl.BackFillEndColor = cmdBackFillEndColor.BackColor
    End Sub

    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
    End Sub

    Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click
        If PickPicture(cmdBackPicture) AndAlso Not m_BackgroundInitFlag Then defMyControl.BackPicture = cmdBackPicture.Image
    End Sub

    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged
        If Not m_BackgroundInitFlag Then defMyControl.OutLineWidth = CInt(vscOutLineWidth.Value)
    End Sub

    Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged
        If Not m_BackgroundInitFlag Then defMyControl.InLineWidth = CInt(vscInLineWidth.Value)
    End Sub

    Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged
        If Not m_BackgroundInitFlag Then defMyControl.BorderWidth = CInt(vscBorderWidth.Value)
    End Sub

    Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        If PickColor(cmdBorderColor) AndAlso Not m_BackgroundInitFlag Then defMyControl.BorderColor = cmdBorderColor.BackColor
    End Sub

    Private Sub cmdBorderLight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        If PickColor(cmdBorderLight) AndAlso Not m_BackgroundInitFlag Then defMyControl.BorderLight = cmdBorderLight.BackColor
    End Sub

    Private Sub cmdBorderShadow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        If PickColor(cmdBorderShadow) AndAlso Not m_BackgroundInitFlag Then defMyControl.BorderShadow = cmdBorderShadow.BackColor
    End Sub

    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
    End Sub

    Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
    End Sub

    Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderShape.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.BorderShape = cmbBorderShape.SelectedIndex
    End Sub

    Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.BorderMode = cmbBorderMode.SelectedIndex
    End Sub

    Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.BorderGradientMode = cmbBorderGradientMode.SelectedIndex
    End Sub

    Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex
    End Sub

    Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEffect.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.Effect = cmbEffect.SelectedIndex
    End Sub

#End Region

#Region "Tab Knob"

    Private Sub tabKnob_InitValues()
        m_KnobInitFlag = True
        With defMyControl
            ' General
            txtMin.Text = Format(.Min, "#0.00")
            txtMax.Text = Format(.Max, "#0.00")
            txtValue.Text = Format(.Value, "#0.00")
            txtValuePerTurn.Text = Format(.ValuePerTurn, "#0.00")
            vscStartAngle.Value = Convert.ToDecimal(.StartAngle)
            cmbDirection.SelectedIndex = .Direction
            vscOriginX.Value = Convert.ToDecimal(.OriginX)
            vscOriginY.Value = Convert.ToDecimal(.OriginY)
            cmbMouseControl.SelectedIndex = .MouseControl
            chkSnapEnabled.Checked = .SnapEnabled
            txtSnapValue.Text = Format(.SnapValue, "#0.00")
            cmbKnobShape.SelectedIndex = .KnobShape
            vscKnobWidth.Value = .KnobWidth
            vscKnobLength.Value = .KnobLength

            ' Appearance
            cmdKnobFillStartColor.BackColor = .KnobFillStartColor
            vscKnobFillStartColorAlpha.Value = .KnobFillStartColor.A
            cmdKnobFillEndColor.BackColor = .KnobFillEndColor
            vscKnobFillEndColorAlpha.Value = .KnobFillEndColor.A
            cmbKnobGradientMode.SelectedIndex = .KnobGradientMode
            chkKnobGradientRotated.Checked = .KnobGradientRotated
            cmdKnobPicture.Image = .KnobPicture
            chkKnobPictureTransparent.Checked = .KnobPictureTransparent
            cmdKnobPictureTransColor.BackColor = .KnobPictureTransColor
            vscKnobBorderWidth.Value = .KnobBorderWidth
            cmdKnobBorderColor.BackColor = .KnobBorderColor
            vscKnobBorderColorAlpha.Value = .KnobBorderColor.A
            vscKnobShadowWidth.Value = .KnobShadowWidth

            ' Rotor
            chkRotorVisible.Checked = .RotorVisible
            vscRotorWidth.Value = .RotorWidth
            cmbRotorReflectionStyle.SelectedIndex = .RotorReflectionStyle
            cmdRotorFillStartColor.BackColor = .RotorFillStartColor
            vscRotorFillStartColorAlpha.Value = .RotorFillStartColor.A
            cmdRotorFillEndColor.BackColor = .RotorFillEndColor
            vscRotorFillEndColorAlpha.Value = .RotorFillEndColor.A
            cmbRotorGradientMode.SelectedIndex = .RotorGradientMode
            vscRotorShadowWidth.Value = .RotorShadowWidth

            ' Digital
            chkDigitalVisible.Checked = .DigitalVisible
            vscDigitalX.Value = Convert.ToDecimal(.DigitalX)
            vscDigitalY.Value = Convert.ToDecimal(.DigitalY)
            cmdDigitalColor.BackColor = .DigitalColor
            txtDigitalFormat.Text = .DigitalFormat
        End With
        m_KnobInitFlag = False
    End Sub

    Private Sub txtMin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMin.TextChanged
        If Not m_KnobInitFlag Then defMyControl.Min = MyCDbl(txtMin.Text)
    End Sub

    Private Sub txtMax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMax.TextChanged
        If Not m_KnobInitFlag Then defMyControl.Max = MyCDbl(txtMax.Text)
    End Sub

    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        If Not m_KnobInitFlag Then defMyControl.Value = MyCDbl(txtValue.Text)
    End Sub

    Private Sub txtValuePerTurn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValuePerTurn.TextChanged
        ' The knob refuses 0 and less, so an empty or partial entry leaves the last good value.
        If Not m_KnobInitFlag Then defMyControl.ValuePerTurn = MyCDbl(txtValuePerTurn.Text)
    End Sub

    Private Sub vscStartAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscStartAngle.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.StartAngle = vscStartAngle.Value
    End Sub

    Private Sub cmbDirection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDirection.SelectedIndexChanged
        If Not m_KnobInitFlag Then defMyControl.Direction = cmbDirection.SelectedIndex
    End Sub

    Private Sub vscOriginX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOriginX.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.OriginX = vscOriginX.Value
    End Sub

    Private Sub vscOriginY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOriginY.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.OriginY = vscOriginY.Value
    End Sub

    Private Sub cmbMouseControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMouseControl.SelectedIndexChanged
        If Not m_KnobInitFlag Then defMyControl.MouseControl = cmbMouseControl.SelectedIndex
    End Sub

    Private Sub chkSnapEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSnapEnabled.CheckedChanged
        If Not m_KnobInitFlag Then defMyControl.SnapEnabled = chkSnapEnabled.Checked
    End Sub

    Private Sub txtSnapValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSnapValue.TextChanged
        If Not m_KnobInitFlag Then defMyControl.SnapValue = MyCDbl(txtSnapValue.Text)
    End Sub

    Private Sub cmbKnobShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKnobShape.SelectedIndexChanged
        If Not m_KnobInitFlag Then defMyControl.KnobShape = cmbKnobShape.SelectedIndex
    End Sub

    Private Sub vscKnobWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobWidth.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.KnobWidth = CInt(vscKnobWidth.Value)
    End Sub

    Private Sub vscKnobLength_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobLength.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.KnobLength = CInt(vscKnobLength.Value)
    End Sub

    Private Sub cmdKnobFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobFillStartColor.Click
        If Not PickColor(cmdKnobFillStartColor, vscKnobFillStartColorAlpha) Then Exit Sub
        If cmdKnobPicture.Image IsNot Nothing Then
            cmdKnobPicture.Image = Nothing
            defMyControl.KnobPicture = Nothing
        End If
        If Not m_KnobInitFlag Then defMyControl.KnobFillStartColor = cmdKnobFillStartColor.BackColor
    End Sub

    Private Sub vscKnobFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobFillStartColorAlpha.ValueChanged
        If m_KnobInitFlag Then Exit Sub
        With defMyControl
            .KnobFillStartColor = Color.FromArgb(CInt(vscKnobFillStartColorAlpha.Value), .KnobFillStartColor)
            cmdKnobFillStartColor.BackColor = .KnobFillStartColor
        End With
    End Sub

    Private Sub cmdKnobFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobFillEndColor.Click
        If Not PickColor(cmdKnobFillEndColor, vscKnobFillEndColorAlpha) Then Exit Sub
        If cmdKnobPicture.Image IsNot Nothing Then
            cmdKnobPicture.Image = Nothing
            defMyControl.KnobPicture = Nothing
        End If
        If Not m_KnobInitFlag Then defMyControl.KnobFillEndColor = cmdKnobFillEndColor.BackColor
    End Sub

    Private Sub vscKnobFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobFillEndColorAlpha.ValueChanged
        If m_KnobInitFlag Then Exit Sub
        With defMyControl
            .KnobFillEndColor = Color.FromArgb(CInt(vscKnobFillEndColorAlpha.Value), .KnobFillEndColor)
            cmdKnobFillEndColor.BackColor = .KnobFillEndColor
        End With
    End Sub

    Private Sub cmbKnobGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKnobGradientMode.SelectedIndexChanged
        If Not m_KnobInitFlag Then defMyControl.KnobGradientMode = cmbKnobGradientMode.SelectedIndex
    End Sub

    Private Sub chkKnobGradientRotated_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKnobGradientRotated.CheckedChanged
        If Not m_KnobInitFlag Then defMyControl.KnobGradientRotated = chkKnobGradientRotated.Checked
    End Sub

    Private Sub cmdKnobPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobPicture.Click
        If PickPicture(cmdKnobPicture) AndAlso Not m_KnobInitFlag Then defMyControl.KnobPicture = cmdKnobPicture.Image
    End Sub

    Private Sub chkKnobPictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKnobPictureTransparent.CheckedChanged
        If Not m_KnobInitFlag Then defMyControl.KnobPictureTransparent = chkKnobPictureTransparent.Checked
    End Sub

    Private Sub cmdKnobPictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobPictureTransColor.Click
        If PickColor(cmdKnobPictureTransColor) AndAlso Not m_KnobInitFlag Then defMyControl.KnobPictureTransColor = cmdKnobPictureTransColor.BackColor
    End Sub

    Private Sub vscKnobBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobBorderWidth.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.KnobBorderWidth = CInt(vscKnobBorderWidth.Value)
    End Sub

    Private Sub cmdKnobBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdKnobBorderColor.Click
        If PickColor(cmdKnobBorderColor, vscKnobBorderColorAlpha) AndAlso Not m_KnobInitFlag Then defMyControl.KnobBorderColor = cmdKnobBorderColor.BackColor
    End Sub

    Private Sub vscKnobBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobBorderColorAlpha.ValueChanged
        If m_KnobInitFlag Then Exit Sub
        With defMyControl
            .KnobBorderColor = Color.FromArgb(CInt(vscKnobBorderColorAlpha.Value), .KnobBorderColor)
            cmdKnobBorderColor.BackColor = .KnobBorderColor
        End With
    End Sub

    Private Sub vscKnobShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscKnobShadowWidth.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.KnobShadowWidth = CInt(vscKnobShadowWidth.Value)
    End Sub

    Private Sub chkRotorVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRotorVisible.CheckedChanged
        If Not m_KnobInitFlag Then defMyControl.RotorVisible = chkRotorVisible.Checked
    End Sub

    Private Sub vscRotorWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscRotorWidth.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.RotorWidth = CInt(vscRotorWidth.Value)
    End Sub

    Private Sub cmbRotorReflectionStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRotorReflectionStyle.SelectedIndexChanged
        If Not m_KnobInitFlag Then defMyControl.RotorReflectionStyle = cmbRotorReflectionStyle.SelectedIndex
    End Sub

    Private Sub cmdRotorFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRotorFillStartColor.Click
        If PickColor(cmdRotorFillStartColor, vscRotorFillStartColorAlpha) AndAlso Not m_KnobInitFlag Then defMyControl.RotorFillStartColor = cmdRotorFillStartColor.BackColor
    End Sub

    Private Sub vscRotorFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscRotorFillStartColorAlpha.ValueChanged
        If m_KnobInitFlag Then Exit Sub
        With defMyControl
            .RotorFillStartColor = Color.FromArgb(CInt(vscRotorFillStartColorAlpha.Value), .RotorFillStartColor)
            cmdRotorFillStartColor.BackColor = .RotorFillStartColor
        End With
    End Sub

    Private Sub cmdRotorFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRotorFillEndColor.Click
        If PickColor(cmdRotorFillEndColor, vscRotorFillEndColorAlpha) AndAlso Not m_KnobInitFlag Then defMyControl.RotorFillEndColor = cmdRotorFillEndColor.BackColor
    End Sub

    Private Sub vscRotorFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscRotorFillEndColorAlpha.ValueChanged
        If m_KnobInitFlag Then Exit Sub
        With defMyControl
            .RotorFillEndColor = Color.FromArgb(CInt(vscRotorFillEndColorAlpha.Value), .RotorFillEndColor)
            cmdRotorFillEndColor.BackColor = .RotorFillEndColor
        End With
    End Sub

    Private Sub cmbRotorGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRotorGradientMode.SelectedIndexChanged
        If Not m_KnobInitFlag Then defMyControl.RotorGradientMode = cmbRotorGradientMode.SelectedIndex
    End Sub

    Private Sub vscRotorShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscRotorShadowWidth.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.RotorShadowWidth = CInt(vscRotorShadowWidth.Value)
    End Sub

    Private Sub chkDigitalVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDigitalVisible.CheckedChanged
        If Not m_KnobInitFlag Then defMyControl.DigitalVisible = chkDigitalVisible.Checked
    End Sub

    Private Sub vscDigitalX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscDigitalX.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.DigitalX = vscDigitalX.Value
    End Sub

    Private Sub vscDigitalY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscDigitalY.ValueChanged
        If Not m_KnobInitFlag Then defMyControl.DigitalY = vscDigitalY.Value
    End Sub

    Private Sub cmdDigitalColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDigitalColor.Click
        If PickColor(cmdDigitalColor) AndAlso Not m_KnobInitFlag Then defMyControl.DigitalColor = cmdDigitalColor.BackColor
    End Sub

    Private Sub cmdDigitalFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDigitalFont.Click
        Dim objFont As New FontDialog()
        objFont.Font = defMyControl.DigitalFont
        If objFont.ShowDialog() = DialogResult.OK Then defMyControl.DigitalFont = objFont.Font
    End Sub

    Private Sub txtDigitalFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDigitalFormat.TextChanged
        If Not m_KnobInitFlag Then defMyControl.DigitalFormat = txtDigitalFormat.Text
    End Sub

#End Region

End Class
