' Moves settings between the trend control's track, scale, band and variable objects and the
' editors on this property page, in both directions. GetScaleValue, GetTrackBandValue and
' InitVarItem copy an object into the controls while raising an init flag. The change handlers
' test that flag and skip their work during a load. Outside a load, each handler writes the
' control's value back to m_Track, m_Scale, m_TrackBand, the selected entry of defMyControl.Vars
' or defMyControl itself, and many then call defMyControl.cstRedraw. A variable's position in
' lstVarCollection is its index in defMyControl.Vars, and adding or removing a variable keeps the
' list, Vars and defMyControl.Container in step.
Imports ZALVAREX.Common
Imports ZALVAREX.Win.Trend
Imports System.Drawing.Drawing2D

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    '****************************************
    '**状态控件初始化:把控件的属性值传到界面中
    Private Sub GetScaleValue(ByVal nScaleItem As ScaleItem)

        ' The flag stays up for the whole fill, so the handlers fired by each assignment below
        ' neither write to m_Scale nor call cstRedraw. Values are read from the item passed in,
        ' while the handlers write to m_Scale.
        m_ScaleInitFlag = True

        With nScaleItem
            ' A scroll bar throws ArgumentOutOfRangeException for a Value outside its
            ' Minimum..Maximum, so each stored position and count must fit the range set on its
            ' bar.
            vscScaleStartPos.Value = .StartPos
            vscScaleStopPos.Value = .StopPos
            chkScaleVisible.Checked = .Visible
            chkScaleGridVisible.Checked = .GridVisible
            chkScaleSliderVisible.Checked = .SliderVisible
            ' The stored number is used directly as the list position, so the combo's items must
            ' follow the same numbering; a value at or beyond the item count throws.
            cmbScaleDataType.SelectedIndex = .DataType
            ' "#0.00" always gives two decimals and at least one integer digit: 5 shows as "5.00",
            ' 0.5 as "0.50" and -3.456 as "-3.46".
            txtScaleMin.Text = Format(.Min, "#0.00")
            txtScaleMax.Text = Format(.Max, "#0.00")

            txtScaleDisplayMin.Text = Format(.DisplayMin, "#0.00")
            txtScaleDisplayMax.Text = Format(.DisplayMax, "#0.00")
            chkScaleInvert.Checked = .Invert
            ' Colors are kept as the button's background, and the color handlers read them back
            ' from there to seed their dialogs.
            cmdScaleLabelColor.BackColor = .LabelColor

            vscScaleLabelOffset.Value = .LabelOffset
            cmbScaleLabelAlignMode.SelectedIndex = .LabelAlignMode
            ' No label font is loaded here; the font handler seeds its dialog from
            ' m_Scale.LabelFont instead.
            txtScaleLabelFormat.Text = .LabelFormat
            chkScaleLabelVisible.Checked = .LabelVisible
            vscScaleMajorTicNum.Value = .MajorTicNum
            vscScaleMinorTicNum.Value = .MinorTicNum
            cmdScaleTicColor.BackColor = .TicColor

            vscScaleTicOffset.Value = .TicOffset
            cmbScaleTicMode.SelectedIndex = .TicMode
            cmbScaleTicLineStyle.SelectedIndex = .TicLineStyle
        End With
        ' Lowering the flag re-enables the scale handlers; if it were left up, every later scale
        ' edit would be ignored.
        m_ScaleInitFlag = False
    End Sub

    Private Sub GetTrackBandValue(ByVal nBandItem As BandItem)

        ' Same guard as the scale load: while this flag is up, the band handlers do not write to
        ' m_TrackBand.
        m_TrackBandInitFlag = True
        With nBandItem
            cmdTrackBandColor.BackColor = .Color
            cmdTrackBandPicture.Image = .Picture

            txtTrackBandStartValue.Text = Format(.StartValue, "#0.00")
            txtTrackBandStopValue.Text = Format(.StopValue, "#0.00")

        End With
        m_TrackBandInitFlag = False
    End Sub

    ''' <summary>
    ''' These handlers write straight to properties of defMyControl itself, are guarded by
    ''' m_MiscInitFlag, and make no cstRedraw call of their own.
    ''' </summary>
    Private Sub vscMajorTicLen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscMajorTicLen.ValueChanged
        If m_MiscInitFlag = False Then
            defMyControl.MajorTicLen = vscMajorTicLen.Value
        End If
    End Sub

    Private Sub vscMinorTicLen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscMinorTicLen.ValueChanged
        If m_MiscInitFlag = False Then
            defMyControl.MinorTicLen = vscMinorTicLen.Value
        End If
    End Sub
    Private Sub vscTrackSeparation_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTrackSeparation.ValueChanged
        If m_MiscInitFlag = False Then
            defMyControl.TrackSeparation = vscTrackSeparation.Value
        End If
    End Sub

    Private Sub chkTrackBorder_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTrackBorder.CheckedChanged
        If m_MiscInitFlag = False Then
            ' The checkbox maps onto two enum members: checked stores tbdDraw and unchecked stores
            ' tbdNone.
            If chkTrackBorder.Checked = True Then
                defMyControl.TrackBorder = MySTTrackBorder.tbdDraw
            Else
                defMyControl.TrackBorder = MySTTrackBorder.tbdNone
            End If
        End If
    End Sub

    '=============================================================
    '========================tabTrack========================
    Private Sub cmdTrackBackFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrackBackFillStartColor.Click
        ' The dialog opens on the button's current color; cancelling leaves both the button and
        ' m_Track unchanged.
        Dim frmDialog As New ColorDialog
        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        frmDialog.Color = cmdTrackBackFillStartColor.BackColor
        If frmDialog.ShowDialog = DialogResult.OK Then
            cmdTrackBackFillStartColor.BackColor = frmDialog.Color
            ' Picking a fill color discards any back picture, on the button and on m_Track,
            ' whether or not the init flag is up.
            If Not (cmdTrackBackPicture.Image Is Nothing) Then
                cmdTrackBackPicture.Image = Nothing
                m_Track.BackPicture = Nothing
            End If
            ' The color reaches m_Track only when no load is in progress, followed by cstRedraw,
            ' as in every track and scale handler below.
            If m_TrackInitFlag = False Then
                m_Track.BackFillStartColor = cmdTrackBackFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub cmdTrackBackFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrackBackFillEndColor.Click
        Dim frmDialog As New ColorDialog
        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        frmDialog.Color = cmdTrackBackFillEndColor.BackColor
        If frmDialog.ShowDialog = DialogResult.OK Then
            cmdTrackBackFillEndColor.BackColor = frmDialog.Color
            If Not (cmdTrackBackPicture.Image Is Nothing) Then
                cmdTrackBackPicture.Image = Nothing
                m_Track.BackPicture = Nothing
            End If
            If m_TrackInitFlag = False Then
                m_Track.BackFillEndColor = cmdTrackBackFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub cmbTrackBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTrackBackGradientMode.SelectedIndexChanged
        If m_TrackInitFlag = False Then
            m_Track.BackGradientMode = cmbTrackBackGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The chosen file becomes the track's back picture, replacing any fill.
    ''' </summary>
    Private Sub cmdTrackBackPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrackBackPicture.Click
        Dim frmDialog As New OpenFileDialog
        With frmDialog
            .Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
            .RestoreDirectory = True
            If .ShowDialog() = DialogResult.OK Then
                ' An empty file name after OK is treated like a cancel.
                If .FileName <> "" Then
                    ' The image is read from an in-memory copy, so the file is not kept open. It
                    ' raises ArgumentException when the file is not an image GDI+ can read, which
                    ' the "All files" filter allows; such a file is ignored.
                    Dim oldImage As Image = cmdTrackBackPicture.Image
                    Try
                        cmdTrackBackPicture.Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(frmDialog.FileName)))
                    Catch ex As ArgumentException
                        Return
                    End Try
                    ' While the init flag is up, only the button shows the new image and m_Track
                    ' keeps its old one.
                    If m_TrackInitFlag = False Then
                        m_Track.BackPicture = cmdTrackBackPicture.Image
                        defMyControl.cstRedraw()
                    End If
                    ' The previous image is disposed only when m_Track no longer refers to it.
                    ' After a normal update m_Track holds the new image, so the old one is freed.
                    ' During a load m_Track may still hold the old image, and then it is kept.
                    ' IsNot compares references, not pixels.
                    If oldImage IsNot Nothing AndAlso oldImage IsNot m_Track.BackPicture Then
                        oldImage.Dispose()
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' The scroll bar positions are copied to m_Track unchanged, with no check that StartPos stays
    ''' below StopPos.
    ''' </summary>
    Private Sub vscTrackStartPos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTrackStartPos.ValueChanged
        If m_TrackInitFlag = False Then
            m_Track.StartPos = vscTrackStartPos.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTrackStopPos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTrackStopPos.ValueChanged
        If m_TrackInitFlag = False Then
            m_Track.StopPos = vscTrackStopPos.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdTrackXTicColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrackXTicColor.Click
        Dim frmDialog As New ColorDialog
        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        frmDialog.Color = cmdTrackXTicColor.BackColor
        If frmDialog.ShowDialog = DialogResult.OK Then
            cmdTrackXTicColor.BackColor = frmDialog.Color
            If m_TrackInitFlag = False Then
                m_Track.XTicColor = cmdTrackXTicColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' As with the scale combos, the list position is stored as the tick mode, so item order must
    ''' match that numbering.
    ''' </summary>
    Private Sub cmbTrackXTicMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTrackXTicMode.SelectedIndexChanged
        If m_TrackInitFlag = False Then
            m_Track.XTicMode = cmbTrackXTicMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTrackXTicOffset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTrackXTicOffset.ValueChanged
        If m_TrackInitFlag = False Then
            m_Track.XTicOffset = vscTrackXTicOffset.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbTrackXTicLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTrackXTicLineStyle.SelectedIndexChanged
        If m_TrackInitFlag = False Then
            m_Track.XTicLineStyle = cmbTrackXTicLineStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The scale handlers all follow the same pattern against m_Scale: skip while m_ScaleInitFlag
    ''' is up, otherwise write and redraw.
    ''' </summary>
    Private Sub vscScaleStartPos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscScaleStartPos.ValueChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.StartPos = vscScaleStartPos.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscScaleStopPos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscScaleStopPos.ValueChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.StopPos = vscScaleStopPos.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub chkScaleVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkScaleVisible.CheckedChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.Visible = chkScaleVisible.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub chkScaleGridVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkScaleGridVisible.CheckedChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.GridVisible = chkScaleGridVisible.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub chkScaleSliderVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkScaleSliderVisible.CheckedChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.SliderVisible = chkScaleSliderVisible.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbScaleDataType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbScaleDataType.SelectedIndexChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.DataType = cmbScaleDataType.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtScaleMin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScaleMin.TextChanged
        If (m_ScaleInitFlag = False) Then
            Try
                ' CDbl parses with the current culture. Text that is not a number, such as an
                ' empty box or the lone "-" typed on the way to "-5", throws InvalidCastException.
                ' The exception is swallowed, so m_Scale keeps its last good value and no redraw
                ' happens until the text parses again.
                m_Scale.Min = CDbl(txtScaleMin.Text)
                defMyControl.cstRedraw()
            Catch ex As InvalidCastException
            End Try
        End If
    End Sub

    Private Sub txtScaleMax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScaleMax.TextChanged
        If (m_ScaleInitFlag = False) Then
            Try
                ' Min and Max are stored independently, so either may briefly exceed the other
                ' while the user types.
                m_Scale.Max = CDbl(txtScaleMax.Text)
                defMyControl.cstRedraw()
            Catch ex As InvalidCastException
            End Try
        End If
    End Sub

    Private Sub txtScaleDisplayMin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScaleDisplayMin.TextChanged
        If (m_ScaleInitFlag = False) Then
            Try
                m_Scale.DisplayMin = CDbl(txtScaleDisplayMin.Text)
                defMyControl.cstRedraw()
            Catch ex As InvalidCastException
            End Try
        End If
    End Sub

    Private Sub txtScaleDisplayMax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScaleDisplayMax.TextChanged
        If (m_ScaleInitFlag = False) Then
            Try
                m_Scale.DisplayMax = CDbl(txtScaleDisplayMax.Text)
                defMyControl.cstRedraw()
            Catch ex As InvalidCastException
            End Try
        End If
    End Sub

    Private Sub chkScaleInvert_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkScaleInvert.CheckedChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.Invert = chkScaleInvert.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdScaleLabelColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScaleLabelColor.Click
        Dim frmDialog As New ColorDialog
        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        frmDialog.Color = cmdScaleLabelColor.BackColor
        If (frmDialog.ShowDialog = DialogResult.OK) Then
            cmdScaleLabelColor.BackColor = frmDialog.Color
            If (m_ScaleInitFlag = False) Then
                m_Scale.LabelColor = cmdScaleLabelColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' No button mirrors the font, so the dialog is seeded from m_Scale.LabelFont, and the page
    ''' itself shows no change when a font is chosen.
    ''' </summary>
    Private Sub cmdScaleLabelFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScaleLabelFont.Click
        Dim frmDialog As New FontDialog
        ' Passing m_Scale's font object to the dialog means a cancelled dialog leaves it
        ' untouched, because the write happens only on OK.
        frmDialog.Font = m_Scale.LabelFont
        If (frmDialog.ShowDialog = DialogResult.OK) Then
            If (m_ScaleInitFlag = False) Then
                m_Scale.LabelFont = frmDialog.Font
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscScaleLabelOffset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscScaleLabelOffset.ValueChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.LabelOffset = vscScaleLabelOffset.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbScaleLabelAlighMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbScaleLabelAlignMode.SelectedIndexChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.LabelAlignMode = cmbScaleLabelAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The format text is stored on every keystroke without validation; the control receives
    ''' partial strings while the user types.
    ''' </summary>
    Private Sub txtScaleLabelFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtScaleLabelFormat.TextChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.LabelFormat = txtScaleLabelFormat.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub chkScaleLabelVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkScaleLabelVisible.CheckedChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.LabelVisible = chkScaleLabelVisible.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscScaleMajorTicNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscScaleMajorTicNum.ValueChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.MajorTicNum = vscScaleMajorTicNum.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscScaleMinorTicNum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscScaleMinorTicNum.ValueChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.MinorTicNum = vscScaleMinorTicNum.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdScaleTicColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScaleTicColor.Click
        Dim frmDialog As New ColorDialog
        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        frmDialog.Color = cmdScaleTicColor.BackColor
        If (frmDialog.ShowDialog = DialogResult.OK) Then
            cmdScaleTicColor.BackColor = frmDialog.Color
            If (m_ScaleInitFlag = False) Then
                m_Scale.TicColor = cmdScaleTicColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscScaleTicOffset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscScaleTicOffset.ValueChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.TicOffset = vscScaleTicOffset.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbScaleTicMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbScaleTicMode.SelectedIndexChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.TicMode = cmbScaleTicMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbScaleTicLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbScaleTicLineStyle.SelectedIndexChanged
        If (m_ScaleInitFlag = False) Then
            m_Scale.TicLineStyle = cmbScaleTicLineStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The band color button follows the back fill pattern: choosing a color clears any band
    ''' picture, on the button and on m_TrackBand.
    ''' </summary>
    Private Sub cmdTrackBandColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrackBandColor.Click
        Dim frmDialog As New ColorDialog
        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        frmDialog.Color = cmdTrackBandColor.BackColor
        If (frmDialog.ShowDialog = DialogResult.OK) Then
            cmdTrackBandColor.BackColor = frmDialog.Color
            If Not (cmdTrackBandPicture.Image Is Nothing) Then
                cmdTrackBandPicture.Image = Nothing
                m_TrackBand.Picture = Nothing
            End If
            If (m_TrackBandInitFlag = False) Then
                m_TrackBand.Color = cmdTrackBandColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub


    Private Sub cmdTrackBandPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrackBandPicture.Click
        Dim frmDialog As New OpenFileDialog
        With frmDialog
            .Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
            .RestoreDirectory = True
            If .ShowDialog() = DialogResult.OK Then
                If .FileName <> "" Then
                    ' Same loading behaviour as the track back picture: the file is not kept open,
                    ' and a non-image file is ignored.
                    Dim tmpImage As Image
                    ' The decoded image is held in a local first, so a file that fails to load
                    ' leaves the button's current picture in place.
                    Try
                        tmpImage = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(frmDialog.FileName)))
                    Catch ex As ArgumentException
                        Return
                    End Try
                    ' Unlike the back picture handler, the image this replaces is not disposed
                    ' here.
                    cmdTrackBandPicture.Image = tmpImage
                    If (m_TrackBandInitFlag = False) Then
                        m_TrackBand.Picture = cmdTrackBandPicture.Image
                        defMyControl.cstRedraw()
                    End If
                End If
            End If
        End With
    End Sub

    Private Sub txtTrackBandStartValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTrackBandStartValue.TextChanged
        If (m_TrackBandInitFlag = False) Then
            Try
                ' Same parsing rule as the scale limits: text that fails to convert is ignored,
                ' and the band keeps its previous start value.
                m_TrackBand.StartValue = CDbl(txtTrackBandStartValue.Text)
                defMyControl.cstRedraw()
            Catch ex As InvalidCastException
            End Try
        End If
    End Sub

    Private Sub txtTrackBandStopValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTrackBandStopValue.TextChanged
        If (m_TrackBandInitFlag = False) Then
            Try
                m_TrackBand.StopValue = CDbl(txtTrackBandStopValue.Text)
                defMyControl.cstRedraw()
            Catch ex As InvalidCastException
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Names are appended in Vars order, so list position i always names Vars(i); every variable
    ''' handler relies on this when it indexes Vars with lstVarCollection.SelectedIndex. The list
    ''' must start empty for the positions to line up.
    ''' </summary>
    Private Sub tabVar_InitValues()
        Dim i As Integer

        If defMyControl.Vars.Count > 0 Then
            For i = 0 To defMyControl.Vars.Count - 1
                Me.lstVarCollection.Items.Add(defMyControl.Vars(i).Site.Name)
            Next i
            ' Selecting the first entry raises SelectedIndexChanged, which loads that variable
            ' through InitVarItem.
            Me.lstVarCollection.SelectedIndex = 0
        Else
            ' With no variables, the editors are disabled so nothing can be edited while there is
            ' no selection.
            EnableVarControls(False)
        End If

    End Sub

    Private Sub InitVarItem()

        ' While this flag is up, the variable handlers do not write back, so loading one variable
        ' cannot overwrite it or the previous one.
        m_VarInitFlag = True

        ' SelectedIndex is -1 when nothing is selected, for example after the last variable is
        ' removed. In that case nothing is loaded, but the flag is still raised and lowered. VB's
        ' And evaluates both comparisons, which is harmless here.
        If lstVarCollection.SelectedIndex >= 0 And lstVarCollection.SelectedIndex < lstVarCollection.Items.Count Then
            Dim tmpVarItem As VarItem = defMyControl.Vars(lstVarCollection.SelectedIndex)
            With tmpVarItem
                ' TrackID is set first because the scale bar's range depends on the chosen track.
                ' Its change handler is suppressed by the flag, so ScaleID is not reset to 0 as it
                ' is after a user edit.
                vscVarTrackID.Value = .TrackID
                ' AndAlso keeps Tracks(...) from being indexed when there are no tracks. Maximum
                ' is set before Value so the stored ScaleID fits: a track with 3 scales gives
                ' Maximum 2, allowing 0 to 2. With no tracks or no scales, the bar is pinned to 0.
                If defMyControl.Tracks.Count > 0 AndAlso defMyControl.Tracks(vscVarTrackID.Value).Scales.Count > 0 Then
                    vscVarScaleID.Maximum = defMyControl.Tracks(vscVarTrackID.Value).Scales.Count - 1
                    vscVarScaleID.Value = .ScaleID
                Else
                    vscVarScaleID.Maximum = 0
                    vscVarScaleID.Value = 0
                End If

                cmdVarLineColor.BackColor = .LineColor
                vscVarLineWidth.Value = .LineWidth
                cmbVarGraphType.SelectedIndex = .GraphType
                txtVarSetPointValue.Text = Format(.SetPointValue, "#0.00")

                txtVardeltaX.Text = Format(.DeltaX, "#0.00")
                txtvarlastx.Text = Format(.LastX, "#0.00")
                chkVarAreaFill.Checked = .AreaFill
                chkVarVisible.Checked = .Visible
                cmbVarPointShape.SelectedIndex = .PointShape
                vscVarPointSize.Value = .PointSize

                cmdVarPointFillStartColor.BackColor = .PointFillStartColor
                ' Each point color's alpha goes to its own scroll bar because ColorDialog edits
                ' only RGB; the alpha handlers later merge the bar's value with the stored RGB.
                vscVarPointFillStartColorAlpha.Value = .PointFillStartColor.A

                cmdVarPointFillEndColor.BackColor = .PointFillEndColor
                vscVarPointFillEndColorAlpha.Value = .PointFillEndColor.A

                cmbVarPointGradientMode.SelectedIndex = .PointGradientMode
                vscVarPointBorderWidth.Value = .PointBorderWidth
                cmdVarPointBorderColor.BackColor = .PointBorderColor
                vscVarPointBorderColorAlpha.Value = .PointBorderColor.A
                vscVarPointShadowWidth.Value = .PointShadowWidth


                ' Digital style and format come from defMyControl itself and are shared by all
                ' variables, while the digital position and color belong to each variable.
                cmbVarDigitalStyle.SelectedIndex = defMyControl.DigitalStyle
                txtVarDigitalFormat.Text = defMyControl.DigitalFormat
                vscVarDigitalX.Value = .DigitalX
                vscVarDigitalY.Value = .DigitalY
                cmdVarDigitalColor.BackColor = .DigitalColor
            End With

        End If
        m_VarInitFlag = False
    End Sub

    ''' <summary>
    ''' Toggles every per-variable editor plus the Remove button; the list and the Add button are
    ''' left alone, so a variable can always be added. Disabling Remove when Vars is empty keeps
    ''' cmdVarRemove_Click from running without a selection.
    ''' </summary>
    Private Sub EnableVarControls(ByVal Flag As Boolean)

        vscVarTrackID.Enabled = Flag
        vscVarScaleID.Enabled = Flag
        cmdVarLineColor.Enabled = Flag
        vscVarLineWidth.Enabled = Flag
        cmbVarGraphType.Enabled = Flag
        txtVarSetPointValue.Enabled = Flag
        txtVarDeltaX.Enabled = Flag
        txtVarLastX.Enabled = Flag
        chkVarAreaFill.Enabled = Flag
        chkVarVisible.Enabled = Flag
        cmbVarPointShape.Enabled = Flag
        vscVarPointSize.Enabled = Flag
        cmdVarPointFillStartColor.Enabled = Flag
        vscVarPointFillStartColorAlpha.Enabled = Flag
        cmdVarPointFillEndColor.Enabled = Flag
        vscVarPointFillEndColorAlpha.Enabled = Flag
        cmbVarPointGradientMode.Enabled = Flag
        vscVarPointBorderWidth.Enabled = Flag
        cmdVarPointBorderColor.Enabled = Flag
        vscVarPointBorderColorAlpha.Enabled = Flag
        vscVarPointShadowWidth.Enabled = Flag
        cmbVarDigitalStyle.Enabled = Flag
        txtVarDigitalFormat.Enabled = Flag
        cmdVarDigitalFont.Enabled = Flag
        vscVarDigitalX.Enabled = Flag
        vscVarDigitalY.Enabled = Flag
        cmdVarDigitalColor.Enabled = Flag
        cmdVarRemove.Enabled = Flag

    End Sub

    ''' <summary>
    ''' Every selection change reloads the editors, including changes made in code by
    ''' tabVar_InitValues, cmdVarAdd_Click and cmdVarRemove_Click.
    ''' </summary>
    Private Sub lstVarCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVarCollection.SelectedIndexChanged
        InitVarItem()
    End Sub

    Private Sub cmdVarAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVarAdd.Click
        Dim tempVarItem As VarItem
        tempVarItem = New VarItem()
        ' Adding to the container sites the new item, and its Site.Name is read for the list
        ' below, so this call must come before that read. The item is then appended to Vars, so
        ' Vars and the list both grow at the end.
        defMyControl.Container.Add(tempVarItem)
        defMyControl.Vars.Add(tempVarItem)

        ' A count of 1 means Vars was empty before, so the editors were disabled and must be
        ' re-enabled.
        If defMyControl.Vars.Count = 1 Then
            EnableVarControls(True)
        End If

        Me.lstVarCollection.Items.Add(tempVarItem.Site.Name)

        ' Selecting the new last entry raises SelectedIndexChanged, which loads the new item's
        ' initial values into the editors.
        lstVarCollection.SelectedIndex = lstVarCollection.Items.Count - 1
    End Sub

    Private Sub cmdVarRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVarRemove.Click
        Dim tmpVarItem As VarItem
        Dim tmpIndex As Integer

        ' The position is saved first because removing the list entry changes the list's
        ' selection.
        tmpIndex = lstVarCollection.SelectedIndex
        tmpVarItem = defMyControl.Vars(lstVarCollection.SelectedIndex)

        ' Vars, the container and the list all lose the entry at the same position, keeping the
        ' index alignment the handlers depend on.
        defMyControl.Vars.RemoveAt(lstVarCollection.SelectedIndex)
        defMyControl.Container.Remove(tmpVarItem)

        ' SelectedIndex still points at the removed variable here, because the list has not been
        ' changed yet.
        Me.lstVarCollection.Items.RemoveAt(lstVarCollection.SelectedIndex)
        lstVarCollection.Refresh()

        ' Keeps the selection at the same position or moves it to the new last entry. With 3
        ' variables, removing index 2 leaves a count of 2, so tmpIndex becomes 1. Removing index 0
        ' keeps 0, which is now the former second entry. Removing the only variable gives -1,
        ' which clears the selection and makes InitVarItem skip loading.
        If tmpIndex >= defMyControl.Vars.Count Then tmpIndex = defMyControl.Vars.Count - 1
        lstVarCollection.SelectedIndex = tmpIndex
        If defMyControl.Vars.Count = 0 Then
            EnableVarControls(False)
        End If
    End Sub

    Private Sub vscVarTrackID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarTrackID.ValueChanged
        If (m_VarInitFlag = False) Then
            ' The variable's track is stored before the scale controls change.
            defMyControl.Vars(lstVarCollection.SelectedIndex).TrackID = vscVarTrackID.Value
            ' Resetting ScaleID to 0 before Maximum changes keeps the value in range for any
            ' track. This assignment also fires vscVarScaleID_ValueChanged, which stores ScaleID 0
            ' on the variable.
            vscVarScaleID.Value = 0

            ' The new track's scale count sets the bar's range: a track with 4 scales gives
            ' Maximum 3; with no tracks or no scales the range is just 0.
            If defMyControl.Tracks.Count > 0 AndAlso defMyControl.Tracks(vscVarTrackID.Value).Scales.Count > 0 Then
                vscVarScaleID.Maximum = defMyControl.Tracks(vscVarTrackID.Value).Scales.Count - 1
            Else
                vscVarScaleID.Maximum = 0
            End If
        End If

    End Sub

    Private Sub vscVarScaleID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarScaleID.ValueChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).ScaleID = vscVarScaleID.Value
        End If
    End Sub

    Private Sub cmdVarLineColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVarLineColor.Click
        Dim frmDialog As New ColorDialog
        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        frmDialog.Color = cmdVarLineColor.BackColor
        If (frmDialog.ShowDialog = DialogResult.OK) Then
            cmdVarLineColor.BackColor = frmDialog.Color

            ' The line settings are written only to the selected Vars entry; these handlers make
            ' no cstRedraw call, unlike the point fill, gradient and border handlers further down.
            If (m_VarInitFlag = False) Then
                defMyControl.Vars(lstVarCollection.SelectedIndex).LineColor = cmdVarLineColor.BackColor
            End If
        End If
    End Sub

    Private Sub vscVarLineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarLineWidth.ValueChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).LineWidth = vscVarLineWidth.Value
        End If
    End Sub

    Private Sub cmbVarGraphType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVarGraphType.SelectedIndexChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).GraphType = cmbVarGraphType.SelectedIndex
        End If
    End Sub

    Private Sub txtVarSetPointValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVarSetPointValue.TextChanged
        If (m_VarInitFlag = False) Then
            ' These text boxes go through MyCDbl rather than CDbl inside a Try, and every
            ' keystroke stores the result on the selected variable.
            defMyControl.Vars(lstVarCollection.SelectedIndex).SetPointValue = MyCDbl(txtVarSetPointValue.Text)
        End If
    End Sub

    Private Sub txtVarDeltaX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVarDeltaX.TextChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).DeltaX = MyCDbl(txtVarDeltaX.Text)
        End If
    End Sub

    Private Sub txtVarLastX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVarLastX.TextChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).LastX = MyCDbl(txtVarLastX.Text)
        End If
    End Sub

    Private Sub chkVarAreaFill_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkVarAreaFill.CheckedChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).AreaFill = chkVarAreaFill.Checked
        End If
    End Sub

    Private Sub chkVarVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkVarVisible.CheckedChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).Visible = chkVarVisible.Checked
        End If
    End Sub

    Private Sub cmbVarPointShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVarPointShape.SelectedIndexChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).PointShape = cmbVarPointShape.SelectedIndex
        End If
    End Sub

    Private Sub vscVarPointSize_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarPointSize.ValueChanged
        If (m_VarInitFlag = False) Then
            defMyControl.Vars(lstVarCollection.SelectedIndex).PointSize = vscVarPointSize.Value
        End If
    End Sub

    Private Sub cmdVarPointFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVarPointFillStartColor.Click
        Dim frmDialog As New ColorDialog
        Dim tmpColor As Color

        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        tmpColor = cmdVarPointFillStartColor.BackColor
        ' The dialog is opened on the opaque version of the current color, since it ignores alpha.
        frmDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
        If (frmDialog.ShowDialog = DialogResult.OK) Then
            ' The chosen RGB is combined with the alpha bar. For example, the button holds
            ' (128,255,0,0), so the dialog shows opaque red; picking blue with the bar at 128
            ' stores (128,0,0,255).
            cmdVarPointFillStartColor.BackColor = Color.FromArgb(vscVarPointFillStartColorAlpha.Value, frmDialog.Color)
            If (m_VarInitFlag = False) Then
                defMyControl.Vars(lstVarCollection.SelectedIndex).PointFillStartColor = cmdVarPointFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscVarPointFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarPointFillStartColorAlpha.ValueChanged
        If (m_VarInitFlag = False) Then
            With defMyControl.Vars(lstVarCollection.SelectedIndex)
                ' Only the alpha is replaced, and the stored RGB is kept: moving the bar from 255
                ' to 64 on (255,0,128,0) gives (64,0,128,0). The button then mirrors the stored
                ' color.
                .PointFillStartColor = Color.FromArgb(vscVarPointFillStartColorAlpha.Value, .PointFillStartColor.R, .PointFillStartColor.G, .PointFillStartColor.B)
                cmdVarPointFillStartColor.BackColor = .PointFillStartColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdVarPointFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVarPointFillEndColor.Click
        Dim frmDialog As New ColorDialog
        Dim tmpColor As Color

        frmDialog.AllowFullOpen = True
        frmDialog.ShowHelp = False
        tmpColor = cmdVarPointFillEndColor.BackColor
        ' Same as the start color: the dialog works on RGB only, and the end color's alpha comes
        ' from its own bar.
        frmDialog.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
        If (frmDialog.ShowDialog = DialogResult.OK) Then
            cmdVarPointFillEndColor.BackColor = Color.FromArgb(vscVarPointFillEndColorAlpha.Value, frmDialog.Color)
            If (m_VarInitFlag = False) Then
                defMyControl.Vars(lstVarCollection.SelectedIndex).PointFillEndColor = cmdVarPointFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscVarPointFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarPointFillEndColorAlpha.ValueChanged
        If (m_VarInitFlag = False) Then
            With defMyControl.Vars(lstVarCollection.SelectedIndex)
                ' Rebuilds the stored end color with the bar's alpha and the same RGB, then
                ' mirrors it on the button.
                .PointFillEndColor = Color.FromArgb(vscVarPointFillEndColorAlpha.Value, .PointFillEndColor.R, .PointFillEndColor.G, .PointFillEndColor.B)
                cmdVarPointFillEndColor.BackColor = .PointFillEndColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbVarPointGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVarPointGradientMode.SelectedIndexChanged
        If (m_VarInitFlag = False) Then
            ' The list position is stored as the gradient mode, so item order must follow that
            ' numbering.
            defMyControl.Vars(lstVarCollection.SelectedIndex).PointGradientMode = cmbVarPointGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscVarPointBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarPointBorderWidth.ValueChanged
        If (m_VarInitFlag = False) Then
            ' The border width goes to the selected variable, followed by a redraw like the other
            ' point handlers.
            defMyControl.Vars(lstVarCollection.SelectedIndex).PointBorderWidth = vscVarPointBorderWidth.Value
            defMyControl.cstRedraw()
        End If
    End Sub

End Class
End Namespace
