Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "tabCaption: back and border"

    ''' <summary>The selected caption; the handlers below need one selected.</summary>
    Private ReadOnly Property SelectedCaption() As CaptionItem
        Get
            Return defMyControl.Captions(lstCaptionCollection.SelectedIndex)
        End Get
    End Property

    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillStartColor.Click
        If PickColor(cmdCaptionBackFillStartColor, vscCaptionBackFillStartColorAlpha.Value) AndAlso m_CaptionInitFlag = False Then
            SelectedCaption.BackFillStartColor = cmdCaptionBackFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            SelectedCaption.BackFillStartColor = WithAlpha(cmdCaptionBackFillStartColor, vscCaptionBackFillStartColorAlpha, SelectedCaption.BackFillStartColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
        If PickColor(cmdCaptionBackFillEndColor, vscCaptionBackFillEndColorAlpha.Value) AndAlso m_CaptionInitFlag = False Then
            SelectedCaption.BackFillEndColor = cmdCaptionBackFillEndColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            SelectedCaption.BackFillEndColor = WithAlpha(cmdCaptionBackFillEndColor, vscCaptionBackFillEndColorAlpha, SelectedCaption.BackFillEndColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            SelectedCaption.BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            SelectedCaption.BackShadowWidth = Convert.ToInt32(vscCaptionBackShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
        If PickColor(cmdCaptionBorderColor, vscCaptionBorderColorAlpha.Value) AndAlso m_CaptionInitFlag = False Then
            SelectedCaption.BorderColor = cmdCaptionBorderColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            SelectedCaption.BorderColor = WithAlpha(cmdCaptionBorderColor, vscCaptionBorderColorAlpha, SelectedCaption.BorderColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            SelectedCaption.BorderWidth = Convert.ToInt32(vscCaptionBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

#End Region

#Region "tabMark"

    Private Sub tabMark_InitValues()
        If defMyControl.Marks.Count > 0 Then
            For i As Integer = 0 To defMyControl.Marks.Count - 1
                lstMarkCollection.Items.Add(defMyControl.Marks(i).Site.Name)
            Next
            lstMarkCollection.SelectedIndex = 0
        Else
            EnableMarkControls(False)
        End If
    End Sub

    ''' <summary>The selected mark; the handlers below need one selected.</summary>
    Private ReadOnly Property SelectedMark() As MarkItem
        Get
            Return defMyControl.Marks(lstMarkCollection.SelectedIndex)
        End Get
    End Property

    ''' <summary>
    ''' Loads the selected mark. With none selected the flag stays set, so the handlers, which need
    ''' one, do nothing (the tab switch may still move the track id).
    ''' </summary>
    Private Sub InitMarkItem()
        m_MarkInitFlag = True
        If lstMarkCollection.SelectedIndex >= 0 And lstMarkCollection.SelectedIndex < lstMarkCollection.Items.Count Then
            With SelectedMark
                txtMarkXValue.Text = Format(.XValue, "#0.00")
                txtMarkYValue.Text = Format(.YValue, "#0.00")
                ' The ids range over the tracks and the track's scales that exist; the Trend draws
                ' a mark whose ids are out of range on track 0, scale 0.
                vscMarkTrackID.Maximum = LastTrackID()
                vscMarkTrackID.Value = Math.Min(.TrackID, vscMarkTrackID.Maximum)
                SetScaleIDRange(vscMarkScaleID, .TrackID)
                vscMarkScaleID.Value = Math.Min(.ScaleID, vscMarkScaleID.Maximum)
                cmbMarkXAlignMode.SelectedIndex = .XAlignMode
                cmbMarkYAlignMode.SelectedIndex = .YAlignMode
                vscMarkXOffset.Value = .XOffset
                vscMarkYOffset.Value = .YOffset
                vscMarkWidth.Value = .Width
                vscMarkHeight.Value = .Height
                cmbMarkShape.SelectedIndex = .Shape
                cmdMarkFillStartColor.BackColor = .FillStartColor
                vscMarkFillStartColorAlpha.Value = .FillStartColor.A
                cmdMarkFillEndColor.BackColor = .FillEndColor
                vscMarkFillEndColorAlpha.Value = .FillEndColor.A
                cmbMarkGradientMode.SelectedIndex = .GradientMode
                cmdMarkBorderColor.BackColor = .BorderColor
                vscMarkBorderColorAlpha.Value = .BorderColor.A
                vscMarkBorderWidth.Value = .BorderWidth
                cmdMarkPicture.Image = .Picture
                chkMarkPictureTransparent.Checked = .PictureTransparent
                cmdMarkPictureTransColor.BackColor = .PictureTransColor
                vscMarkShadowWidth.Value = .ShadowWidth
            End With
            m_MarkInitFlag = False
        End If
    End Sub

    ''' <summary>cmdMarkAdd is not in this list, so a mark can be added when none exists.</summary>
    Private Sub EnableMarkControls(ByVal Flag As Boolean)
        txtMarkXValue.Enabled = Flag
        txtMarkYValue.Enabled = Flag
        vscMarkTrackID.Enabled = Flag
        vscMarkScaleID.Enabled = Flag
        cmbMarkXAlignMode.Enabled = Flag
        cmbMarkYAlignMode.Enabled = Flag
        vscMarkXOffset.Enabled = Flag
        vscMarkYOffset.Enabled = Flag
        vscMarkWidth.Enabled = Flag
        vscMarkHeight.Enabled = Flag
        cmbMarkShape.Enabled = Flag
        cmdMarkFillStartColor.Enabled = Flag
        vscMarkFillStartColorAlpha.Enabled = Flag
        cmdMarkFillEndColor.Enabled = Flag
        vscMarkFillEndColorAlpha.Enabled = Flag
        cmbMarkGradientMode.Enabled = Flag
        cmdMarkBorderColor.Enabled = Flag
        vscMarkBorderColorAlpha.Enabled = Flag
        vscMarkBorderWidth.Enabled = Flag
        cmdMarkPicture.Enabled = Flag
        chkMarkPictureTransparent.Enabled = Flag
        cmdMarkPictureTransColor.Enabled = Flag
        vscMarkShadowWidth.Enabled = Flag
        cmdMarkRemove.Enabled = Flag
    End Sub

    Private Sub lstMarkCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstMarkCollection.SelectedIndexChanged
        InitMarkItem()
    End Sub

    Private Sub cmdMarkAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkAdd.Click
        Dim CurrentItem As New MarkItem
        ' The container gives the mark its Site and Name before the list needs them.
        defMyControl.Container.Add(CurrentItem)
        defMyControl.Marks.Add(CurrentItem)
        If defMyControl.Marks.Count = 1 Then
            EnableMarkControls(True)
        End If
        lstMarkCollection.Items.Add(CurrentItem.Site.Name)
        lstMarkCollection.SelectedIndex = lstMarkCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdMarkRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkRemove.Click
        Dim NewIndex As Integer = lstMarkCollection.SelectedIndex
        Dim CurrentItem As MarkItem = SelectedMark
        defMyControl.Marks.Remove(CurrentItem)
        defMyControl.Container.Remove(CurrentItem)
        lstMarkCollection.Items.RemoveAt(lstMarkCollection.SelectedIndex)
        lstMarkCollection.Refresh()
        ' Keeps the selection at the same place, or on the new last mark; -1 when none is left.
        If NewIndex >= defMyControl.Marks.Count Then NewIndex = defMyControl.Marks.Count - 1
        lstMarkCollection.SelectedIndex = NewIndex
        If defMyControl.Marks.Count = 0 Then
            EnableMarkControls(False)
        End If
        defMyControl.cstRedraw()
    End Sub

    Private Sub txtMarkXValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMarkXValue.TextChanged
        If m_MarkInitFlag = False Then
            SelectedMark.XValue = MyCDbl(txtMarkXValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtMarkYValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMarkYValue.TextChanged
        If m_MarkInitFlag = False Then
            SelectedMark.YValue = MyCDbl(txtMarkYValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>As for a variable: the scale id starts again at 0 on the new track, whose scales it ranges over.</summary>
    Private Sub vscMarkTrackID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkTrackID.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.TrackID = Convert.ToInt32(vscMarkTrackID.Value)
            vscMarkScaleID.Value = 0
            SetScaleIDRange(vscMarkScaleID, SelectedMark.TrackID)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkScaleID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkScaleID.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.ScaleID = Convert.ToInt32(vscMarkScaleID.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbMarkXAlignMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkXAlignMode.SelectedIndexChanged
        If m_MarkInitFlag = False Then
            SelectedMark.XAlignMode = cmbMarkXAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbMarkYAlignMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkYAlignMode.SelectedIndexChanged
        If m_MarkInitFlag = False Then
            SelectedMark.YAlignMode = cmbMarkYAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkXOffset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkXOffset.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.XOffset = Convert.ToInt32(vscMarkXOffset.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkYOffset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkYOffset.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.YOffset = Convert.ToInt32(vscMarkYOffset.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkWidth.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.Width = Convert.ToInt32(vscMarkWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkHeight_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkHeight.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.Height = Convert.ToInt32(vscMarkHeight.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbMarkShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkShape.SelectedIndexChanged
        If m_MarkInitFlag = False Then
            SelectedMark.Shape = cmbMarkShape.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>A fill colour replaces the mark's picture.</summary>
    Private Sub cmdMarkFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkFillStartColor.Click
        If PickColor(cmdMarkFillStartColor, vscMarkFillStartColorAlpha.Value) AndAlso m_MarkInitFlag = False Then
            cmdMarkPicture.Image = Nothing
            SelectedMark.Picture = Nothing
            SelectedMark.FillStartColor = cmdMarkFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkFillStartColorAlpha.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.FillStartColor = WithAlpha(cmdMarkFillStartColor, vscMarkFillStartColorAlpha, SelectedMark.FillStartColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdMarkFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkFillEndColor.Click
        If PickColor(cmdMarkFillEndColor, vscMarkFillEndColorAlpha.Value) AndAlso m_MarkInitFlag = False Then
            cmdMarkPicture.Image = Nothing
            SelectedMark.Picture = Nothing
            SelectedMark.FillEndColor = cmdMarkFillEndColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkFillEndColorAlpha.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.FillEndColor = WithAlpha(cmdMarkFillEndColor, vscMarkFillEndColorAlpha, SelectedMark.FillEndColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbMarkGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMarkGradientMode.SelectedIndexChanged
        If m_MarkInitFlag = False Then
            SelectedMark.GradientMode = cmbMarkGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdMarkBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkBorderColor.Click
        If PickColor(cmdMarkBorderColor, vscMarkBorderColorAlpha.Value) AndAlso m_MarkInitFlag = False Then
            SelectedMark.BorderColor = cmdMarkBorderColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkBorderColorAlpha.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.BorderColor = WithAlpha(cmdMarkBorderColor, vscMarkBorderColorAlpha, SelectedMark.BorderColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkBorderWidth.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.BorderWidth = Convert.ToInt32(vscMarkBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdMarkPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkPicture.Click
        If PickPicture(cmdMarkPicture) AndAlso m_MarkInitFlag = False Then
            SelectedMark.Picture = cmdMarkPicture.Image
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub chkMarkPictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMarkPictureTransparent.CheckedChanged
        If m_MarkInitFlag = False Then
            SelectedMark.PictureTransparent = chkMarkPictureTransparent.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdMarkPictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMarkPictureTransColor.Click
        If PickColor(cmdMarkPictureTransColor, 255) AndAlso m_MarkInitFlag = False Then
            SelectedMark.PictureTransColor = cmdMarkPictureTransColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscMarkShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscMarkShadowWidth.ValueChanged
        If m_MarkInitFlag = False Then
            SelectedMark.ShadowWidth = Convert.ToInt32(vscMarkShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

#End Region

#Region "tabAnnotation"

    Private Sub tabAnnotation_InitValues()
        If defMyControl.Annotations.Count > 0 Then
            For i As Integer = 0 To defMyControl.Annotations.Count - 1
                lstAnnotationCollection.Items.Add(defMyControl.Annotations(i).Site.Name)
            Next
            lstAnnotationCollection.SelectedIndex = 0
        Else
            EnableAnnotationControls(False)
        End If
    End Sub

    ''' <summary>The selected annotation; the handlers below need one selected.</summary>
    Private ReadOnly Property SelectedAnnotation() As AnnotationItem
        Get
            Return defMyControl.Annotations(lstAnnotationCollection.SelectedIndex)
        End Get
    End Property

    ''' <summary>Loads the selected annotation; with none selected the flag stays set, as for marks.</summary>
    Private Sub InitAnnotationItem()
        m_AnnotationInitFlag = True
        If lstAnnotationCollection.SelectedIndex >= 0 And lstAnnotationCollection.SelectedIndex < lstAnnotationCollection.Items.Count Then
            With SelectedAnnotation
                txtAnnotationText.Text = .Text
                txtAnnotationXValue.Text = Format(.XValue, "#0.00")
                txtAnnotationYValue.Text = Format(.YValue, "#0.00")
                vscAnnotationTrackID.Maximum = LastTrackID()
                vscAnnotationTrackID.Value = Math.Min(.TrackID, vscAnnotationTrackID.Maximum)
                SetScaleIDRange(vscAnnotationScaleID, .TrackID)
                vscAnnotationScaleID.Value = Math.Min(.ScaleID, vscAnnotationScaleID.Maximum)
                cmbAnnotationXAlignMode.SelectedIndex = .XAlignMode
                cmbAnnotationYAlignMode.SelectedIndex = .YAlignMode
                vscAnnotationXOffset.Value = .XOffset
                vscAnnotationYOffset.Value = .YOffset
                cmdAnnotationTextColor.BackColor = .TextColor
                vscAnnotationTextColorAlpha.Value = .TextColor.A
                cmdAnnotationBackFillStartColor.BackColor = .BackFillStartColor
                vscAnnotationBackFillStartColorAlpha.Value = .BackFillStartColor.A
                cmdAnnotationBackFillEndColor.BackColor = .BackFillEndColor
                vscAnnotationBackFillEndColorAlpha.Value = .BackFillEndColor.A
                cmbAnnotationBackGradientMode.SelectedIndex = .BackGradientMode
                vscAnnotationBackShadowWidth.Value = .BackShadowWidth
                cmdAnnotationBorderColor.BackColor = .BorderColor
                vscAnnotationBorderColorAlpha.Value = .BorderColor.A
                vscAnnotationBorderWidth.Value = .BorderWidth
            End With
            m_AnnotationInitFlag = False
        End If
    End Sub

    ''' <summary>cmdAnnotationAdd is not in this list, so an annotation can be added when none exists.</summary>
    Private Sub EnableAnnotationControls(ByVal Flag As Boolean)
        txtAnnotationText.Enabled = Flag
        txtAnnotationXValue.Enabled = Flag
        txtAnnotationYValue.Enabled = Flag
        vscAnnotationTrackID.Enabled = Flag
        vscAnnotationScaleID.Enabled = Flag
        cmbAnnotationXAlignMode.Enabled = Flag
        cmbAnnotationYAlignMode.Enabled = Flag
        vscAnnotationXOffset.Enabled = Flag
        vscAnnotationYOffset.Enabled = Flag
        cmdAnnotationFont.Enabled = Flag
        cmdAnnotationTextColor.Enabled = Flag
        vscAnnotationTextColorAlpha.Enabled = Flag
        cmdAnnotationBackFillStartColor.Enabled = Flag
        vscAnnotationBackFillStartColorAlpha.Enabled = Flag
        cmdAnnotationBackFillEndColor.Enabled = Flag
        vscAnnotationBackFillEndColorAlpha.Enabled = Flag
        cmbAnnotationBackGradientMode.Enabled = Flag
        vscAnnotationBackShadowWidth.Enabled = Flag
        cmdAnnotationBorderColor.Enabled = Flag
        vscAnnotationBorderColorAlpha.Enabled = Flag
        vscAnnotationBorderWidth.Enabled = Flag
        cmdAnnotationRemove.Enabled = Flag
    End Sub

    Private Sub lstAnnotationCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAnnotationCollection.SelectedIndexChanged
        InitAnnotationItem()
    End Sub

    Private Sub cmdAnnotationAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnotationAdd.Click
        Dim CurrentItem As New AnnotationItem
        ' The container gives the annotation its Site and Name; the name is its first text.
        defMyControl.Container.Add(CurrentItem)
        CurrentItem.Text = CurrentItem.Site.Name
        defMyControl.Annotations.Add(CurrentItem)
        If defMyControl.Annotations.Count = 1 Then
            EnableAnnotationControls(True)
        End If
        lstAnnotationCollection.Items.Add(CurrentItem.Site.Name)
        lstAnnotationCollection.SelectedIndex = lstAnnotationCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdAnnotationRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnotationRemove.Click
        Dim NewIndex As Integer = lstAnnotationCollection.SelectedIndex
        Dim CurrentItem As AnnotationItem = SelectedAnnotation
        defMyControl.Annotations.Remove(CurrentItem)
        defMyControl.Container.Remove(CurrentItem)
        lstAnnotationCollection.Items.RemoveAt(lstAnnotationCollection.SelectedIndex)
        lstAnnotationCollection.Refresh()
        If NewIndex >= defMyControl.Annotations.Count Then NewIndex = defMyControl.Annotations.Count - 1
        lstAnnotationCollection.SelectedIndex = NewIndex
        If defMyControl.Annotations.Count = 0 Then
            EnableAnnotationControls(False)
        End If
        defMyControl.cstRedraw()
    End Sub

    Private Sub txtAnnotationText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnnotationText.TextChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.Text = txtAnnotationText.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtAnnotationXValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnnotationXValue.TextChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.XValue = MyCDbl(txtAnnotationXValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtAnnotationYValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnnotationYValue.TextChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.YValue = MyCDbl(txtAnnotationYValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationTrackID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationTrackID.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.TrackID = Convert.ToInt32(vscAnnotationTrackID.Value)
            vscAnnotationScaleID.Value = 0
            SetScaleIDRange(vscAnnotationScaleID, SelectedAnnotation.TrackID)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationScaleID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationScaleID.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.ScaleID = Convert.ToInt32(vscAnnotationScaleID.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbAnnotationXAlignMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnnotationXAlignMode.SelectedIndexChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.XAlignMode = cmbAnnotationXAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbAnnotationYAlignMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnnotationYAlignMode.SelectedIndexChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.YAlignMode = cmbAnnotationYAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationXOffset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationXOffset.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.XOffset = Convert.ToInt32(vscAnnotationXOffset.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationYOffset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationYOffset.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.YOffset = Convert.ToInt32(vscAnnotationYOffset.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>No control shows this font: the dialog starts from the annotation's and writes to it.</summary>
    Private Sub cmdAnnotationFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnotationFont.Click
        Dim dlg As New FontDialog
        dlg.Font = SelectedAnnotation.Font
        If dlg.ShowDialog() = DialogResult.OK AndAlso m_AnnotationInitFlag = False Then
            SelectedAnnotation.Font = dlg.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdAnnotationTextColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnotationTextColor.Click
        If PickColor(cmdAnnotationTextColor, vscAnnotationTextColorAlpha.Value) AndAlso m_AnnotationInitFlag = False Then
            SelectedAnnotation.TextColor = cmdAnnotationTextColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationTextColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationTextColorAlpha.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.TextColor = WithAlpha(cmdAnnotationTextColor, vscAnnotationTextColorAlpha, SelectedAnnotation.TextColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdAnnotationBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnotationBackFillStartColor.Click
        If PickColor(cmdAnnotationBackFillStartColor, vscAnnotationBackFillStartColorAlpha.Value) AndAlso m_AnnotationInitFlag = False Then
            SelectedAnnotation.BackFillStartColor = cmdAnnotationBackFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationBackFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationBackFillStartColorAlpha.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.BackFillStartColor = WithAlpha(cmdAnnotationBackFillStartColor, vscAnnotationBackFillStartColorAlpha, SelectedAnnotation.BackFillStartColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdAnnotationBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnotationBackFillEndColor.Click
        If PickColor(cmdAnnotationBackFillEndColor, vscAnnotationBackFillEndColorAlpha.Value) AndAlso m_AnnotationInitFlag = False Then
            SelectedAnnotation.BackFillEndColor = cmdAnnotationBackFillEndColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationBackFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationBackFillEndColorAlpha.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.BackFillEndColor = WithAlpha(cmdAnnotationBackFillEndColor, vscAnnotationBackFillEndColorAlpha, SelectedAnnotation.BackFillEndColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbAnnotationBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnnotationBackGradientMode.SelectedIndexChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.BackGradientMode = cmbAnnotationBackGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationBackShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationBackShadowWidth.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.BackShadowWidth = Convert.ToInt32(vscAnnotationBackShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdAnnotationBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnotationBorderColor.Click
        If PickColor(cmdAnnotationBorderColor, vscAnnotationBorderColorAlpha.Value) AndAlso m_AnnotationInitFlag = False Then
            SelectedAnnotation.BorderColor = cmdAnnotationBorderColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationBorderColorAlpha.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.BorderColor = WithAlpha(cmdAnnotationBorderColor, vscAnnotationBorderColorAlpha, SelectedAnnotation.BorderColor)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnotationBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAnnotationBorderWidth.ValueChanged
        If m_AnnotationInitFlag = False Then
            SelectedAnnotation.BorderWidth = Convert.ToInt32(vscAnnotationBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

#End Region

End Class
End Namespace
