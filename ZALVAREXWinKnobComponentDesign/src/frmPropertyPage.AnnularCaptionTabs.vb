Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "Tab Annular"

    Private Sub tabAnnular_InitValues()
        If defMyControl.Annulars.Count > 0 Then
            For i As Integer = 0 To defMyControl.Annulars.Count - 1
                lstAnnularCollection.Items.Add(defMyControl.Annulars(i).Site.Name)
            Next
            lstAnnularCollection.SelectedIndex = 0
        Else
            EnableAnnularControls(False)
        End If
    End Sub

    Private Sub InitAnnularItem()
        m_AnnularInitFlag = True
        If lstAnnularCollection.SelectedIndex >= 0 And lstAnnularCollection.SelectedIndex < lstAnnularCollection.Items.Count Then
            With defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
                vscAnnularStartAngle.Value = Convert.ToDecimal(.StartAngle)
                vscAnnularSpanAngle.Value = Convert.ToDecimal(.SpanAngle)
                vscAnnularRadius.Value = Convert.ToDecimal(.Radius)
                vscAnnularStartWidth.Value = .StartWidth
                vscAnnularEndWidth.Value = .EndWidth
                cmdAnnularFillStartColor.BackColor = .FillStartColor
                vscAnnularFillStartColorAlpha.Value = .FillStartColor.A
                cmdAnnularFillEndColor.BackColor = .FillEndColor
                vscAnnularFillEndColorAlpha.Value = .FillEndColor.A
                cmbAnnularGradientMode.SelectedIndex = .GradientMode
                vscAnnularBorderWidth.Value = .BorderWidth
                cmdAnnularBorderColor.BackColor = .BorderColor
                vscAnnularBorderColorAlpha.Value = .BorderColor.A
                vscAnnularShadowWidth.Value = .ShadowWidth
            End With
        End If
        m_AnnularInitFlag = False
    End Sub

    Private Sub EnableAnnularControls(ByVal Flag As Boolean)
        vscAnnularStartAngle.Enabled = Flag
        vscAnnularSpanAngle.Enabled = Flag
        vscAnnularRadius.Enabled = Flag
        vscAnnularStartWidth.Enabled = Flag
        vscAnnularEndWidth.Enabled = Flag
        cmdAnnularFillStartColor.Enabled = Flag
        vscAnnularFillStartColorAlpha.Enabled = Flag
        cmdAnnularFillEndColor.Enabled = Flag
        vscAnnularFillEndColorAlpha.Enabled = Flag
        cmbAnnularGradientMode.Enabled = Flag
        vscAnnularBorderWidth.Enabled = Flag
        cmdAnnularBorderColor.Enabled = Flag
        vscAnnularBorderColorAlpha.Enabled = Flag
        vscAnnularShadowWidth.Enabled = Flag
        cmdAnnularRemove.Enabled = Flag
    End Sub

    Private Sub lstAnnularCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAnnularCollection.SelectedIndexChanged
        InitAnnularItem()
    End Sub

    Private Sub cmdAnnularAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnularAdd.Click
        Dim item As New Global.ZALVAREX.Win.KnobComponent.AnnularItem()
        defMyControl.Container.Add(item)
        defMyControl.Annulars.Add(item)
        If defMyControl.Annulars.Count = 1 Then EnableAnnularControls(True)
        lstAnnularCollection.Items.Add(item.Site.Name)
        lstAnnularCollection.SelectedIndex = lstAnnularCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdAnnularRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnularRemove.Click
        Dim index As Integer = lstAnnularCollection.SelectedIndex
        Dim item As AnnularItem = defMyControl.Annulars(index)
        defMyControl.Annulars.RemoveAt(index)
        defMyControl.Container.Remove(item)
        lstAnnularCollection.Items.RemoveAt(index)
        If index >= defMyControl.Annulars.Count Then index = defMyControl.Annulars.Count - 1
        lstAnnularCollection.SelectedIndex = index
        If defMyControl.Annulars.Count = 0 Then EnableAnnularControls(False)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularStartAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularStartAngle.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).StartAngle = vscAnnularStartAngle.Value
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularSpanAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularSpanAngle.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).SpanAngle = vscAnnularSpanAngle.Value
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularRadius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularRadius.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).Radius = vscAnnularRadius.Value
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularStartWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularStartWidth.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).StartWidth = CInt(vscAnnularStartWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularEndWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularEndWidth.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).EndWidth = CInt(vscAnnularEndWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdAnnularFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnularFillStartColor.Click
        If Not PickColor(cmdAnnularFillStartColor, vscAnnularFillStartColorAlpha) OrElse m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).FillStartColor = cmdAnnularFillStartColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularFillStartColorAlpha.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        With defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
            .FillStartColor = Color.FromArgb(CInt(vscAnnularFillStartColorAlpha.Value), .FillStartColor)
            cmdAnnularFillStartColor.BackColor = .FillStartColor
        End With
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdAnnularFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnularFillEndColor.Click
        If Not PickColor(cmdAnnularFillEndColor, vscAnnularFillEndColorAlpha) OrElse m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).FillEndColor = cmdAnnularFillEndColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularFillEndColorAlpha.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        With defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
            .FillEndColor = Color.FromArgb(CInt(vscAnnularFillEndColorAlpha.Value), .FillEndColor)
            cmdAnnularFillEndColor.BackColor = .FillEndColor
        End With
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmbAnnularGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnnularGradientMode.SelectedIndexChanged
        If m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).GradientMode = cmbAnnularGradientMode.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularBorderWidth.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).BorderWidth = CInt(vscAnnularBorderWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdAnnularBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnularBorderColor.Click
        If Not PickColor(cmdAnnularBorderColor, vscAnnularBorderColorAlpha) OrElse m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).BorderColor = cmdAnnularBorderColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularBorderColorAlpha.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        With defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
            .BorderColor = Color.FromArgb(CInt(vscAnnularBorderColorAlpha.Value), .BorderColor)
            cmdAnnularBorderColor.BackColor = .BorderColor
        End With
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscAnnularShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnularShadowWidth.ValueChanged
        If m_AnnularInitFlag Then Exit Sub
        defMyControl.Annulars(lstAnnularCollection.SelectedIndex).ShadowWidth = CInt(vscAnnularShadowWidth.Value)
        defMyControl.cstRedraw()
    End Sub

#End Region

#Region "Tab Caption"

    Private Sub tabCaption_InitValues()
        If defMyControl.Captions.Count > 0 Then
            For i As Integer = 0 To defMyControl.Captions.Count - 1
                lstCaptionCollection.Items.Add(defMyControl.Captions(i).Site.Name)
            Next
            lstCaptionCollection.SelectedIndex = 0
        Else
            EnableCaptionControls(False)
        End If
    End Sub

    ''' <summary>Puts the font sample in the middle of its frame.</summary>
    Private Sub CenterCaptionFontExample()
        lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2)
        lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2)
    End Sub

    Private Sub InitCaptionItem()
        m_CaptionInitFlag = True
        If lstCaptionCollection.SelectedIndex >= 0 And lstCaptionCollection.SelectedIndex < lstCaptionCollection.Items.Count Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                txtCaptionText.Text = .Text
                vscCaptionX.Value = .X
                vscCaptionY.Value = .Y
                vscCaptionWidth.Value = .Width
                vscCaptionHeight.Value = .Height
                vscCaptionAngle.Value = .Angle
                cmbCaptionAlignMode.SelectedIndex = .AlignMode
                lblCaptionFontExample.Text = .Text
                lblCaptionFontExample.Font = .Font
                CenterCaptionFontExample()
                cmdCaptionColor.BackColor = .Color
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

    Private Sub cmdCaptionAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionAdd.Click
        Dim item As New Global.ZALVAREX.Win.KnobComponent.CaptionItem()
        defMyControl.Container.Add(item)
        item.Text = item.Site.Name
        defMyControl.Captions.Add(item)
        If defMyControl.Captions.Count = 1 Then EnableCaptionControls(True)
        lstCaptionCollection.Items.Add(item.Site.Name)
        lstCaptionCollection.SelectedIndex = lstCaptionCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdCaptionRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionRemove.Click
        Dim index As Integer = lstCaptionCollection.SelectedIndex
        Dim item As CaptionItem = defMyControl.Captions(index)
        defMyControl.Captions.RemoveAt(index)
        defMyControl.Container.Remove(item)
        lstCaptionCollection.Items.RemoveAt(index)
        If index >= defMyControl.Captions.Count Then index = defMyControl.Captions.Count - 1
        lstCaptionCollection.SelectedIndex = index
        If defMyControl.Captions.Count = 0 Then EnableCaptionControls(False)
        defMyControl.cstRedraw()
    End Sub

    Private Sub txtCaptionText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCaptionText.TextChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Text = txtCaptionText.Text
        defMyControl.cstRedraw()
        lblCaptionFontExample.Text = txtCaptionText.Text
        CenterCaptionFontExample()
    End Sub

    Private Sub vscCaptionX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionX.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).X = CInt(vscCaptionX.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionY.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Y = CInt(vscCaptionY.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionWidth.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Width = CInt(vscCaptionWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionHeight_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionHeight.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Height = CInt(vscCaptionHeight.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionAngle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionAngle.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Angle = CInt(vscCaptionAngle.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmbCaptionAlignMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionAlignMode.SelectedIndexChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).AlignMode = cmbCaptionAlignMode.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>The font picked goes to the sample; its FontChanged hands it to the caption.</summary>
    Private Sub cmdCaptionFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionFont.Click
        Dim fdTmp As New FontDialog()
        fdTmp.Font = lblCaptionFontExample.Font
        If fdTmp.ShowDialog() = DialogResult.OK Then
            lblCaptionFontExample.Font = fdTmp.Font
            CenterCaptionFontExample()
        End If
    End Sub

    Private Sub lblCaptionFontExample_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCaptionFontExample.FontChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Font = lblCaptionFontExample.Font
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdCaptionColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionColor.Click
        If Not PickColor(cmdCaptionColor, vscCaptionColorAlpha) OrElse m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Color = cmdCaptionColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionColorAlpha.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            .Color = Color.FromArgb(CInt(vscCaptionColorAlpha.Value), .Color)
            cmdCaptionColor.BackColor = .Color
        End With
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmbCaptionStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionStyle.SelectedIndexChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).Style = cmbCaptionStyle.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionShadowWidth.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).ShadowWidth = CInt(vscCaptionShadowWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillStartColor.Click
        If Not PickColor(cmdCaptionBackFillStartColor, vscCaptionBackFillStartColorAlpha) OrElse m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillStartColor = cmdCaptionBackFillStartColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            .BackFillStartColor = Color.FromArgb(CInt(vscCaptionBackFillStartColorAlpha.Value), .BackFillStartColor)
            cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
        End With
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
        If Not PickColor(cmdCaptionBackFillEndColor, vscCaptionBackFillEndColorAlpha) OrElse m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillEndColor = cmdCaptionBackFillEndColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            .BackFillEndColor = Color.FromArgb(CInt(vscCaptionBackFillEndColorAlpha.Value), .BackFillEndColor)
            cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
        End With
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackShadowWidth = CInt(vscCaptionBackShadowWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdCaptionBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
        If Not PickColor(cmdCaptionBorderColor, vscCaptionBorderColorAlpha) OrElse m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderColor = cmdCaptionBorderColor.BackColor
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
            .BorderColor = Color.FromArgb(CInt(vscCaptionBorderColorAlpha.Value), .BorderColor)
            cmdCaptionBorderColor.BackColor = .BorderColor
        End With
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
        If m_CaptionInitFlag Then Exit Sub
        defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderWidth = CInt(vscCaptionBorderWidth.Value)
        defMyControl.cstRedraw()
    End Sub

#End Region

    ''' <summary>The edits are made as they happen; OK and Cancel both close the page and give AutoRedraw back.</summary>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If Not m_SaveAutoRedraw Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If Not m_SaveAutoRedraw Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub

End Class
