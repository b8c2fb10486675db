Namespace Design
Partial Public Class frmPropertyPage

#Region " Code to tabBar, appearance "
    ''' <summary>
    ''' Opens a colour dialog at the button's colour made opaque, and puts the chosen colour on the
    ''' button with the alpha of the up-down control. False on Cancel.
    ''' </summary>
    Private Function PickBarColor(ByVal Button As Button, ByVal Alpha As Integer) As Boolean
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = Color.FromArgb(255, Button.BackColor)
        If aColorDialog.ShowDialog() <> DialogResult.OK Then Return False
        Button.BackColor = Color.FromArgb(Alpha, aColorDialog.Color)
        Return True
    End Function

    Private ReadOnly Property SelectedBar() As BarItem
        Get
            Return defMyControl.Bars.Item(lstBarCollection.SelectedIndex)
        End Get
    End Property

    Private Sub cmdBarFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarFillEndColor.Click
        If PickBarColor(cmdBarFillEndColor, CInt(vscBarFillEndColorAlpha.Value)) Then
            ' As with the start colour, a fill colour drops the bar's picture.
            If cmdBarPicture.Image IsNot Nothing Then
                cmdBarPicture.Image.Dispose()
                cmdBarPicture.Image = Nothing
                SelectedBar.Picture = Nothing
            End If
            If m_BarInitFlag = False Then
                SelectedBar.FillEndColor = cmdBarFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>The alpha handlers keep the colour's RGB and show the result on the button.</summary>
    Private Sub vscBarFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscBarFillStartColorAlpha.ValueChanged
        If m_BarInitFlag = False Then
            SelectedBar.FillStartColor = Color.FromArgb(CInt(vscBarFillStartColorAlpha.Value), SelectedBar.FillStartColor)
            cmdBarFillStartColor.BackColor = SelectedBar.FillStartColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscBarFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscBarFillEndColorAlpha.ValueChanged
        If m_BarInitFlag = False Then
            SelectedBar.FillEndColor = Color.FromArgb(CInt(vscBarFillEndColorAlpha.Value), SelectedBar.FillEndColor)
            cmdBarFillEndColor.BackColor = SelectedBar.FillEndColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbBarGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBarGradientMode.SelectedIndexChanged
        If m_BarInitFlag = False Then
            SelectedBar.GradientMode = cmbBarGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdBarPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarPicture.Click
        Dim aOpenFileDialog As New OpenFileDialog
        aOpenFileDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf" & _
            "|All files (*.*)|*.*"
        aOpenFileDialog.RestoreDirectory = True
        If (aOpenFileDialog.ShowDialog() = DialogResult.OK) AndAlso (aOpenFileDialog.FileName <> "") Then
            Dim aImage As Image = LoadPicture(aOpenFileDialog.FileName)
            If aImage Is Nothing Then Exit Sub
            If cmdBarPicture.Image IsNot Nothing Then cmdBarPicture.Image.Dispose()
            cmdBarPicture.Image = aImage
            If m_BarInitFlag = False Then
                SelectedBar.Picture = cmdBarPicture.Image
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub chkBarPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarPictureTransparent.CheckedChanged
        If m_BarInitFlag = False Then
            SelectedBar.PictureTransparent = chkBarPictureTransparent.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdBarPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarPictureTransColor.Click
        If PickBarColor(cmdBarPictureTransColor, 255) AndAlso m_BarInitFlag = False Then
            SelectedBar.PictureTransColor = cmdBarPictureTransColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdBarBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBarBorderColor.Click
        If PickBarColor(cmdBarBorderColor, CInt(vscBarBorderColorAlpha.Value)) AndAlso m_BarInitFlag = False Then
            SelectedBar.BorderColor = cmdBarBorderColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscBarBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscBarBorderColorAlpha.ValueChanged
        If m_BarInitFlag = False Then
            SelectedBar.BorderColor = Color.FromArgb(CInt(vscBarBorderColorAlpha.Value), SelectedBar.BorderColor)
            cmdBarBorderColor.BackColor = SelectedBar.BorderColor
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscBarBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscBarBorderWidth.ValueChanged
        If m_BarInitFlag = False Then
            SelectedBar.BorderWidth = CInt(vscBarBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
#End Region

#Region " Code to tabBand "
    Private Sub tabBand_InitValues()
        m_BandInitFlag = True
        chkBandFore.Checked = defMyControl.BandFore
        If defMyControl.Bands.Count > 0 Then
            For i As Integer = 0 To defMyControl.Bands.Count - 1
                lstBandCollection.Items.Add(defMyControl.Bands(i).Site.Name)
            Next
            ' Selecting the first entry loads that band through InitBandItem.
            lstBandCollection.SelectedIndex = 0
        Else
            EnableBandControls(False)
        End If
        m_BandInitFlag = False
    End Sub

    Private Sub InitBandItem()
        m_BandInitFlag = True
        If lstBandCollection.SelectedIndex >= 0 And lstBandCollection.SelectedIndex < lstBandCollection.Items.Count Then
            With defMyControl.Bands(lstBandCollection.SelectedIndex)
                cmdBandColor.BackColor = .Color
                cmdBandPicture.Image = .Picture
                txtBandStartValue.Text = Format(.StartValue, "#0.00")
                txtBandStopValue.Text = Format(.StopValue, "#0.00")
            End With
        End If
        m_BandInitFlag = False
    End Sub

    ''' <summary>cmdBandAdd and chkBandFore stay enabled, so a band can be added when none exists.</summary>
    Private Sub EnableBandControls(ByVal Flag As Boolean)
        cmdBandColor.Enabled = Flag
        cmdBandPicture.Enabled = Flag
        txtBandStartValue.Enabled = Flag
        txtBandStopValue.Enabled = Flag
        cmdBandRemove.Enabled = Flag
    End Sub

    Private Sub chkBandFore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBandFore.CheckedChanged
        If m_BandInitFlag = False Then
            defMyControl.BandFore = chkBandFore.Checked
        End If
    End Sub

    Private Sub lstBandCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstBandCollection.SelectedIndexChanged
        InitBandItem()
    End Sub

    Private Sub cmdBandAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandAdd.Click
        Dim aBandItem As New BandItem
        ' The container gives the band the Site whose Name the list shows.
        defMyControl.Container.Add(aBandItem)
        defMyControl.Bands.Add(aBandItem)
        If defMyControl.Bands.Count = 1 Then
            EnableBandControls(True)
        End If
        lstBandCollection.Items.Add(aBandItem.Site.Name)
        lstBandCollection.SelectedIndex = lstBandCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdBandRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandRemove.Click
        Dim aIndex As Integer = lstBandCollection.SelectedIndex
        Dim aBandItem As BandItem = defMyControl.Bands(aIndex)
        defMyControl.Bands.RemoveAt(aIndex)
        defMyControl.Container.Remove(aBandItem)
        lstBandCollection.Items.RemoveAt(aIndex)
        lstBandCollection.Refresh()
        ' Keeps the selection at the same place, or on the new last band; -1 when none is left.
        If aIndex >= defMyControl.Bands.Count Then aIndex = defMyControl.Bands.Count - 1
        lstBandCollection.SelectedIndex = aIndex
        If defMyControl.Bands.Count = 0 Then
            EnableBandControls(False)
        End If
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdBandColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdBandColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdBandColor.BackColor = aColorDialog.Color
            ' A band shows either its colour or its picture: a colour drops the picture.
            If cmdBandPicture.Image IsNot Nothing Then
                cmdBandPicture.Image.Dispose()
                cmdBandPicture.Image = Nothing
                defMyControl.Bands(lstBandCollection.SelectedIndex).Picture = Nothing
            End If
            If m_BandInitFlag = False Then
                defMyControl.Bands(lstBandCollection.SelectedIndex).Color = cmdBandColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub cmdBandPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandPicture.Click
        Dim aOpenFileDialog As New OpenFileDialog
        aOpenFileDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf" & _
            "|All files (*.*)|*.*"
        aOpenFileDialog.RestoreDirectory = True
        If (aOpenFileDialog.ShowDialog() = DialogResult.OK) AndAlso (aOpenFileDialog.FileName <> "") Then
            Dim aImage As Image = LoadPicture(aOpenFileDialog.FileName)
            If aImage Is Nothing Then Exit Sub
            If cmdBandPicture.Image IsNot Nothing Then cmdBandPicture.Image.Dispose()
            cmdBandPicture.Image = aImage
            If m_BandInitFlag = False Then
                defMyControl.Bands(lstBandCollection.SelectedIndex).Picture = cmdBandPicture.Image
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub txtBandStartValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBandStartValue.TextChanged
        If m_BandInitFlag = False Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).StartValue = MyCDbl(txtBandStartValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtBandStopValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBandStopValue.TextChanged
        If m_BandInitFlag = False Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).StopValue = MyCDbl(txtBandStopValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub
#End Region

End Class
End Namespace
