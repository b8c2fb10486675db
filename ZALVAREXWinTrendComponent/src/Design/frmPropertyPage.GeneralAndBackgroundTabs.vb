Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>Loads the Trend's values into the tabs.</summary>
    Private Sub AllPages_InitValues()
        ' The caller's AutoRedraw is kept in m_SaveAutoRedraw and forced on while the page edits
        ' the Trend; OK and Cancel give it back.
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = True

        tabGeneral_InitValues()
        tabBackground_InitValues()
        tabTrack_InitValues()
        tabMisc_InitValues()
        tabVar_InitValues()
        tabXAxis_InitValues()
        tabDataCursor_InitValues()
        tabXBand_InitValues()
        tabLegend_InitValues()
        tabCaption_InitValues()
        tabMark_InitValues()
        tabAnnotation_InitValues()
    End Sub

    ''' <summary>
    ''' The designer parks the Scale group below the Track tab: it is put beside the track tree,
    ''' where the Track group stands, moved left as far as its width needs.
    ''' </summary>
    Private Sub frmPropertyPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grpScale.Location = New Point(tabTrack.ClientSize.Width - grpScale.Width, grpTrack.Top)
        grpScale.BringToFront()
    End Sub

    ''' <summary>
    ''' Tracks may be added or removed on the Track tab in between, so the track id of the Variable,
    ''' Mark and Annotation tabs ranges over the tracks that exist when the tab is shown.
    ''' </summary>
    Private Sub tabPropertyPages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabPropertyPages.SelectedIndexChanged
        If tabPropertyPages.SelectedTab Is tabVar Then
            vscVarTrackID.Maximum = LastTrackID()
        ElseIf tabPropertyPages.SelectedTab Is tabMark Then
            vscMarkTrackID.Maximum = LastTrackID()
        ElseIf tabPropertyPages.SelectedTab Is tabAnnotation Then
            vscAnnotationTrackID.Maximum = LastTrackID()
        End If
    End Sub

    ''' <summary>The highest track id, 0 when there is no track.</summary>
    Private Function LastTrackID() As Integer
        Return Math.Max(defMyControl.Tracks.Count - 1, 0)
    End Function

    ''' <summary>
    ''' The scale id ranges over the scales of the given track, 0 when the track or its scales do
    ''' not exist.
    ''' </summary>
    Private Sub SetScaleIDRange(ByVal vscScaleID As NumericUpDown, ByVal TrackID As Integer)
        If TrackID < defMyControl.Tracks.Count AndAlso defMyControl.Tracks(TrackID).Scales.Count > 0 Then
            vscScaleID.Maximum = defMyControl.Tracks(TrackID).Scales.Count - 1
        Else
            vscScaleID.Maximum = 0
        End If
    End Sub

    ''' <summary>
    ''' Opens a colour dialog at the button's colour made opaque, as ColorDialog has no alpha. On
    ''' OK the button takes the chosen colour with the alpha of the up-down control beside it, and
    ''' True is returned.
    ''' </summary>
    Private Function PickColor(ByVal Button As Button, ByVal Alpha As Decimal) As Boolean
        Dim dlg As New ColorDialog
        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = Color.FromArgb(255, Button.BackColor)
        If dlg.ShowDialog() <> DialogResult.OK Then Return False
        Button.BackColor = Color.FromArgb(Convert.ToInt32(Alpha), dlg.Color)
        Return True
    End Function

    ''' <summary>
    ''' Gives the colour the alpha of the up-down control, keeping its RGB, and shows the result
    ''' on the button.
    ''' </summary>
    Private Function WithAlpha(ByVal Button As Button, ByVal Alpha As NumericUpDown, ByVal Value As Color) As Color
        Button.BackColor = Color.FromArgb(Convert.ToInt32(Alpha.Value), Value)
        Return Button.BackColor
    End Function

    ''' <summary>
    ''' Opens a picture file and shows it on the button; True when one was loaded. The picture is
    ''' read from an in-memory copy, so the file is not kept open; a file that is not an image
    ''' gives False.
    ''' </summary>
    Private Function PickPicture(ByVal Button As Button) As Boolean
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        dlg.RestoreDirectory = True
        If dlg.ShowDialog() <> DialogResult.OK OrElse dlg.FileName = "" Then Return False
        Try
            Button.Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dlg.FileName)))
        Catch ex As ArgumentException
            Return False
        End Try
        Return True
    End Function

    ''' <summary>OK and Cancel both close the page; the edits are on the Trend already.</summary>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub

#Region "tabGeneral"

    Private Sub tabGeneral_InitValues()
        m_GeneralInitFlag = True
        With defMyControl
            txtBufferSize.Text = CStr(.BufferSize)
            cmbOrientation.SelectedIndex = .Orientation
            cmbDirection.SelectedIndex = .Direction
            cmbDisplayMode.SelectedIndex = .DisplayMode
            vscAreaLeft.Value = CDec(.AreaLeft)
            vscAreaTop.Value = CDec(.AreaTop)
            vscAreaWidth.Value = CDec(.AreaWidth)
            vscAreaHeight.Value = CDec(.AreaHeight)
            cmbGridStyle.SelectedIndex = .GridStyle
            cmdGridColor.BackColor = .GridColor
            chkGridMove.Checked = .GridMove
            chkGridFore.Checked = .GridFore
            cmdSweepLineColor.BackColor = .SweepLineColor
            vscSweepLineWidth.Value = .SweepLineWidth
            chkEnablePanning.Checked = .EnablePanning
            chkEnableTrackSizing.Checked = .EnableTrackSizing
            chkStatEnabled.Checked = .StatEnabled
        End With
        m_GeneralInitFlag = False
    End Sub

    ''' <summary>Each keystroke sets the size; text that is not a number gives 0, which is refused.</summary>
    Private Sub txtBufferSize_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBufferSize.TextChanged
        If m_GeneralInitFlag = False Then
            defMyControl.BufferSize = MyCInt(txtBufferSize.Text)
        End If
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

    ''' <summary>The sweep mode turns the moving grid off: the check box shows it.</summary>
    Private Sub cmbDisplayMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDisplayMode.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.DisplayMode = cmbDisplayMode.SelectedIndex
            chkGridMove.Checked = defMyControl.GridMove
        End If
    End Sub

    Private Sub vscAreaLeft_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAreaLeft.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaLeft = CDbl(vscAreaLeft.Value)
        End If
    End Sub

    Private Sub vscAreaTop_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAreaTop.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaTop = CDbl(vscAreaTop.Value)
        End If
    End Sub

    Private Sub vscAreaWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAreaWidth.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaWidth = CDbl(vscAreaWidth.Value)
        End If
    End Sub

    Private Sub vscAreaHeight_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscAreaHeight.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaHeight = CDbl(vscAreaHeight.Value)
        End If
    End Sub

    Private Sub cmbGridStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGridStyle.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.GridStyle = cmbGridStyle.SelectedIndex
        End If
    End Sub

    Private Sub cmdGridColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGridColor.Click
        If PickColor(cmdGridColor, 255) AndAlso m_GeneralInitFlag = False Then
            defMyControl.GridColor = cmdGridColor.BackColor
        End If
    End Sub

    ''' <summary>The Trend keeps the moving grid off in sweep mode and on a log X axis: the check box shows what it kept.</summary>
    Private Sub chkGridMove_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGridMove.CheckedChanged
        If m_GeneralInitFlag = False Then
            defMyControl.GridMove = chkGridMove.Checked
            chkGridMove.Checked = defMyControl.GridMove
        End If
    End Sub

    Private Sub chkGridFore_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGridFore.CheckedChanged
        If m_GeneralInitFlag = False Then
            defMyControl.GridFore = chkGridFore.Checked
        End If
    End Sub

    Private Sub cmdSweepLineColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSweepLineColor.Click
        If PickColor(cmdSweepLineColor, 255) AndAlso m_GeneralInitFlag = False Then
            defMyControl.SweepLineColor = cmdSweepLineColor.BackColor
        End If
    End Sub

    Private Sub vscSweepLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscSweepLineWidth.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.SweepLineWidth = Convert.ToInt32(vscSweepLineWidth.Value)
        End If
    End Sub

    Private Sub chkEnablePanning_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnablePanning.CheckedChanged
        If m_GeneralInitFlag = False Then
            defMyControl.EnablePanning = chkEnablePanning.Checked
        End If
    End Sub

    Private Sub chkEnableTrackSizing_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnableTrackSizing.CheckedChanged
        If m_GeneralInitFlag = False Then
            defMyControl.EnableTrackSizing = chkEnableTrackSizing.Checked
        End If
    End Sub

    Private Sub chkStatEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStatEnabled.CheckedChanged
        If m_GeneralInitFlag = False Then
            defMyControl.StatEnabled = chkStatEnabled.Checked
        End If
    End Sub

#End Region

#Region "tabBackground"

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
            ' The line style lists start at style 1.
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

    ''' <summary>A fill colour replaces the back picture.</summary>
    Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
        If PickColor(cmdBackFillStartColor, 255) AndAlso m_BackgroundInitFlag = False Then
            cmdBackPicture.Image = Nothing
            defMyControl.BackPicture = Nothing
            defMyControl.BackFillStartColor = cmdBackFillStartColor.BackColor
        End If
    End Sub

    Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
        If PickColor(cmdBackFillEndColor, 255) AndAlso m_BackgroundInitFlag = False Then
            cmdBackPicture.Image = Nothing
            defMyControl.BackPicture = Nothing
            defMyControl.BackFillEndColor = cmdBackFillEndColor.BackColor
        End If
    End Sub

    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
        End If
    End Sub

    Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click
        If PickPicture(cmdBackPicture) AndAlso m_BackgroundInitFlag = False Then
            defMyControl.BackPicture = cmdBackPicture.Image
        End If
    End Sub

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

    Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        If PickColor(cmdBorderColor, 255) AndAlso m_BackgroundInitFlag = False Then
            defMyControl.BorderColor = cmdBorderColor.BackColor
        End If
    End Sub

    Private Sub cmdBorderLight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        If PickColor(cmdBorderLight, 255) AndAlso m_BackgroundInitFlag = False Then
            defMyControl.BorderLight = cmdBorderLight.BackColor
        End If
    End Sub

    Private Sub cmdBorderShadow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        If PickColor(cmdBorderShadow, 255) AndAlso m_BackgroundInitFlag = False Then
            defMyControl.BorderShadow = cmdBorderShadow.BackColor
        End If
    End Sub

    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
        End If
    End Sub

    Private Sub cmbInlineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
        End If
    End Sub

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

End Class
End Namespace
