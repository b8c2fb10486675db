Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "Tab Mark"

    Private Sub tabMark_InitValues()
        m_MarkInitFlag = True
        With defMyControl
            cmbMarkShape.SelectedIndex = .MarkShape
            vscMarkRadius.Value = Convert.ToDecimal(.MarkRadius)
            vscMarkWidth.Value = .MarkWidth
            vscMarkLength.Value = .MarkLength
            cmdMarkFillStartColor.BackColor = .MarkFillStartColor
            vscMarkFillStartColorAlpha.Value = .MarkFillStartColor.A
            cmdMarkFillEndColor.BackColor = .MarkFillEndColor
            vscMarkFillEndColorAlpha.Value = .MarkFillEndColor.A
            cmbMarkGradientMode.SelectedIndex = .MarkGradientMode
            chkMarkGradientRotated.Checked = .MarkGradientRotated
            cmdMarkPicture.Image = .MarkPicture
            chkMarkPictureTransparent.Checked = .MarkPictureTransparent
            cmdMarkPictureTransColor.BackColor = .MarkPictureTransColor
            vscMarkBorderWidth.Value = .MarkBorderWidth
            cmdMarkBorderColor.BackColor = .MarkBorderColor
            vscMarkBorderColorAlpha.Value = .MarkBorderColor.A
            vscMarkShadowWidth.Value = .MarkShadowWidth
        End With
        m_MarkInitFlag = False
    End Sub

    Private Sub cmbMarkShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkShape.SelectedIndexChanged
        If Not m_MarkInitFlag Then defMyControl.MarkShape = cmbMarkShape.SelectedIndex
    End Sub

    Private Sub vscMarkRadius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkRadius.ValueChanged
        If Not m_MarkInitFlag Then defMyControl.MarkRadius = vscMarkRadius.Value
    End Sub

    Private Sub vscMarkWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkWidth.ValueChanged
        If Not m_MarkInitFlag Then defMyControl.MarkWidth = CInt(vscMarkWidth.Value)
    End Sub

    Private Sub vscMarkLength_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkLength.ValueChanged
        If Not m_MarkInitFlag Then defMyControl.MarkLength = CInt(vscMarkLength.Value)
    End Sub

    Private Sub cmdMarkFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkFillStartColor.Click
        If Not PickColor(cmdMarkFillStartColor, vscMarkFillStartColorAlpha) Then Exit Sub
        If cmdMarkPicture.Image IsNot Nothing Then
            cmdMarkPicture.Image = Nothing
            defMyControl.MarkPicture = Nothing
        End If
        If Not m_MarkInitFlag Then defMyControl.MarkFillStartColor = cmdMarkFillStartColor.BackColor
    End Sub

    Private Sub vscMarkFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkFillStartColorAlpha.ValueChanged
        If m_MarkInitFlag Then Exit Sub
        With defMyControl
            .MarkFillStartColor = Color.FromArgb(CInt(vscMarkFillStartColorAlpha.Value), .MarkFillStartColor)
            cmdMarkFillStartColor.BackColor = .MarkFillStartColor
        End With
    End Sub

    Private Sub cmdMarkFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkFillEndColor.Click
        If Not PickColor(cmdMarkFillEndColor, vscMarkFillEndColorAlpha) Then Exit Sub
        If cmdMarkPicture.Image IsNot Nothing Then
            cmdMarkPicture.Image = Nothing
            defMyControl.MarkPicture = Nothing
        End If
        If Not m_MarkInitFlag Then defMyControl.MarkFillEndColor = cmdMarkFillEndColor.BackColor
    End Sub

    Private Sub vscMarkFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkFillEndColorAlpha.ValueChanged
        If m_MarkInitFlag Then Exit Sub
        With defMyControl
            .MarkFillEndColor = Color.FromArgb(CInt(vscMarkFillEndColorAlpha.Value), .MarkFillEndColor)
            cmdMarkFillEndColor.BackColor = .MarkFillEndColor
        End With
    End Sub

    Private Sub cmbMarkGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkGradientMode.SelectedIndexChanged
        If Not m_MarkInitFlag Then defMyControl.MarkGradientMode = cmbMarkGradientMode.SelectedIndex
    End Sub

    Private Sub chkMarkGradientRotated_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMarkGradientRotated.CheckedChanged
        If Not m_MarkInitFlag Then defMyControl.MarkGradientRotated = chkMarkGradientRotated.Checked
    End Sub

    Private Sub cmdMarkPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkPicture.Click
        If PickPicture(cmdMarkPicture) AndAlso Not m_MarkInitFlag Then defMyControl.MarkPicture = cmdMarkPicture.Image
    End Sub

    Private Sub chkMarkPictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMarkPictureTransparent.CheckedChanged
        If Not m_MarkInitFlag Then defMyControl.MarkPictureTransparent = chkMarkPictureTransparent.Checked
    End Sub

    Private Sub cmdMarkPictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkPictureTransColor.Click
        If PickColor(cmdMarkPictureTransColor) AndAlso Not m_MarkInitFlag Then defMyControl.MarkPictureTransColor = cmdMarkPictureTransColor.BackColor
    End Sub

    Private Sub vscMarkBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkBorderWidth.ValueChanged
        If Not m_MarkInitFlag Then defMyControl.MarkBorderWidth = CInt(vscMarkBorderWidth.Value)
    End Sub

    Private Sub cmdMarkBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkBorderColor.Click
        If PickColor(cmdMarkBorderColor, vscMarkBorderColorAlpha) AndAlso Not m_MarkInitFlag Then defMyControl.MarkBorderColor = cmdMarkBorderColor.BackColor
    End Sub

    Private Sub vscMarkBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkBorderColorAlpha.ValueChanged
        If m_MarkInitFlag Then Exit Sub
        With defMyControl
            .MarkBorderColor = Color.FromArgb(CInt(vscMarkBorderColorAlpha.Value), .MarkBorderColor)
            cmdMarkBorderColor.BackColor = .MarkBorderColor
        End With
    End Sub

    Private Sub vscMarkShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkShadowWidth.ValueChanged
        If Not m_MarkInitFlag Then defMyControl.MarkShadowWidth = CInt(vscMarkShadowWidth.Value)
    End Sub

#End Region

#Region "Tab Tic"

    Private Sub tabTic_InitValues()
        If defMyControl.Tics.Count > 0 Then
            ' Each entry is the item's Site.Name: the items are sited on the design surface.
            For i As Integer = 0 To defMyControl.Tics.Count - 1
                lstTicCollection.Items.Add(defMyControl.Tics(i).Site.Name)
            Next
            lstTicCollection.SelectedIndex = 0
        Else
            EnableTicControls(False)
        End If
    End Sub

    Private Sub InitTicItem()
        m_TicInitFlag = True
        If lstTicCollection.SelectedIndex >= 0 And lstTicCollection.SelectedIndex < lstTicCollection.Items.Count Then
            With defMyControl.Tics(lstTicCollection.SelectedIndex)
                txtTicMin.Text = Format(.Min, "#0.00")
                txtTicMax.Text = Format(.Max, "#0.00")
                vscTicStartAngle.Value = Convert.ToDecimal(.StartAngle)
                vscTicSpanAngle.Value = Convert.ToDecimal(.SpanAngle)
                txtTicLineNum.Text = Format(.Num, "#0")
                cmbTicLineShape.SelectedIndex = .Shape
                vscTicLineWidth.Value = .Width
                vscTicLineLength.Value = .Length
                vscTicLineRadius.Value = Convert.ToDecimal(.Radius)
                vscTicMajorTicNum.Maximum = .Num
                vscTicMajorTicNum.Value = .MajorTicNum
                chkTicMajorTicVisible.Checked = .MajorTicVisible
                cmdTicFillStartColor.BackColor = .FillStartColor
                cmdTicFillEndColor.BackColor = .FillEndColor
                cmbTicGradientMode.SelectedIndex = .GradientMode
                vscTicBorderWidth.Value = .BorderWidth
                cmdTicBorderColor.BackColor = .BorderColor
                vscTicShadowWidth.Value = .ShadowWidth
                chkTicNumerical.Checked = .Numerical
                vscTicNumberRadius.Value = Convert.ToDecimal(.NumberRadius)
                cmdTicNumberColor.BackColor = .NumberColor
                txtTicNumberFormat.Text = .NumberFormat
                chkTicNumberRotateEnabled.Checked = .NumberRotateEnabled
            End With
        End If
        m_TicInitFlag = False
    End Sub

    Private Sub EnableTicControls(ByVal Flag As Boolean)
        txtTicMin.Enabled = Flag
        txtTicMax.Enabled = Flag
        vscTicStartAngle.Enabled = Flag
        vscTicSpanAngle.Enabled = Flag
        txtTicLineNum.Enabled = Flag
        cmbTicLineShape.Enabled = Flag
        vscTicLineWidth.Enabled = Flag
        vscTicLineLength.Enabled = Flag
        vscTicLineRadius.Enabled = Flag
        vscTicMajorTicNum.Enabled = Flag
        chkTicMajorTicVisible.Enabled = Flag
        cmdTicFillStartColor.Enabled = Flag
        cmdTicFillEndColor.Enabled = Flag
        cmbTicGradientMode.Enabled = Flag
        vscTicBorderWidth.Enabled = Flag
        cmdTicBorderColor.Enabled = Flag
        vscTicShadowWidth.Enabled = Flag
        chkTicNumerical.Enabled = Flag
        vscTicNumberRadius.Enabled = Flag
        cmdTicNumberColor.Enabled = Flag
        txtTicNumberFormat.Enabled = Flag
        cmdTicNumberFont.Enabled = Flag
        chkTicNumberRotateEnabled.Enabled = Flag
        cmdTicRemove.Enabled = Flag
    End Sub

    Private Sub lstTicCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTicCollection.SelectedIndexChanged
        InitTicItem()
    End Sub

    Private Sub cmdTicAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicAdd.Click
        Dim item As New Global.ZALVAREX.Win.KnobComponent.TicItem()
        defMyControl.Container.Add(item)
        defMyControl.Tics.Add(item)
        If defMyControl.Tics.Count = 1 Then EnableTicControls(True)
        lstTicCollection.Items.Add(item.Site.Name)
        lstTicCollection.SelectedIndex = lstTicCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdTicRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicRemove.Click
        Dim index As Integer = lstTicCollection.SelectedIndex
        Dim item As TicItem = defMyControl.Tics(index)
        defMyControl.Tics.RemoveAt(index)
        defMyControl.Container.Remove(item)
        lstTicCollection.Items.RemoveAt(index)
        If index >= defMyControl.Tics.Count Then index = defMyControl.Tics.Count - 1
        lstTicCollection.SelectedIndex = index
        If defMyControl.Tics.Count = 0 Then EnableTicControls(False)
        defMyControl.cstRedraw()
    End Sub

    Private Sub txtTicMin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicMin.TextChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).Min = MyCDbl(txtTicMin.Text)
        defMyControl.cstRedraw()
    End Sub

    Private Sub txtTicMax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicMax.TextChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).Max = MyCDbl(txtTicMax.Text)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicStartAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicStartAngle.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).StartAngle = vscTicStartAngle.Value
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicSpanAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicSpanAngle.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).SpanAngle = vscTicSpanAngle.Value
        defMyControl.cstRedraw()
    End Sub

    Private Sub txtTicLineNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicLineNum.TextChanged
        If m_TicInitFlag Then Exit Sub
        With defMyControl.Tics(lstTicCollection.SelectedIndex)
            .Num = MyCInt(txtTicLineNum.Text)
            ' A major tic every MajorTicNum lines needs MajorTicNum below Num.
            vscTicMajorTicNum.Maximum = .Num
        End With
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmbTicLineShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTicLineShape.SelectedIndexChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).Shape = cmbTicLineShape.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicLineWidth.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).Width = CInt(vscTicLineWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicLineLength_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicLineLength.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).Length = CInt(vscTicLineLength.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicLineRadius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicLineRadius.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).Radius = vscTicLineRadius.Value
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicMajorTicNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicMajorTicNum.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).MajorTicNum = CInt(vscTicMajorTicNum.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub chkTicMajorTicVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTicMajorTicVisible.CheckedChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).MajorTicVisible = chkTicMajorTicVisible.Checked
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdTicFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicFillStartColor.Click
        If Not PickColor(cmdTicFillStartColor) OrElse m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).FillStartColor = cmdTicFillStartColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdTicFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicFillEndColor.Click
        If Not PickColor(cmdTicFillEndColor) OrElse m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).FillEndColor = cmdTicFillEndColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmbTicGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTicGradientMode.SelectedIndexChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).GradientMode = cmbTicGradientMode.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicBorderWidth.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).BorderWidth = CInt(vscTicBorderWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdTicBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicBorderColor.Click
        If Not PickColor(cmdTicBorderColor) OrElse m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).BorderColor = cmdTicBorderColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicShadowWidth.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).ShadowWidth = CInt(vscTicShadowWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub chkTicNumerical_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTicNumerical.CheckedChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).Numerical = chkTicNumerical.Checked
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscTicNumberRadius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscTicNumberRadius.ValueChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).NumberRadius = vscTicNumberRadius.Value
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdTicNumberColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicNumberColor.Click
        If Not PickColor(cmdTicNumberColor) OrElse m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).NumberColor = cmdTicNumberColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub txtTicNumberFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicNumberFormat.TextChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFormat = txtTicNumberFormat.Text
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdTicNumberFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTicNumberFont.Click
        Dim myFont As New FontDialog()
        myFont.Font = defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFont
        If myFont.ShowDialog() <> DialogResult.OK Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFont = myFont.Font
        defMyControl.cstRedraw()
    End Sub

    Private Sub chkTicNumberRotateEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTicNumberRotateEnabled.CheckedChanged
        If m_TicInitFlag Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).NumberRotateEnabled = chkTicNumberRotateEnabled.Checked
        defMyControl.cstRedraw()
    End Sub

#End Region

End Class
