' Property-page form code that edits an annunciator control held in defMyControl, split into
' general, background, alarm and caption tabs. Each tab has a loader that copies the control's
' properties into its widgets, and AllPages_InitValues runs all four loaders after forcing
' AutoRedraw on. While a loader fills its widgets, a region flag (m_GeneralInitFlag,
' m_BackgroundInitFlag, m_AlarmInitFlag or m_CaptionInitFlag) is raised so the change handlers do
' not write those values back. Outside loading, a change in a widget is written straight into the
' control. Alarms and captions are edited through list boxes whose positions match the indexes of
' the control's Alarms and Captions collections, and the list selection decides which item the
' widgets show and change.
Option Strict Off
Option Explicit On 
Imports System.Drawing.Drawing2D
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form
	
#Region "Annunciator"
    ''' <summary>
    ''' Fills every tab from the control. The control's AutoRedraw value is kept in m_SaveAutoRedraw
    ''' before being forced to True, so the setting the page found is not lost. The general and
    ''' background loaders guard themselves with their own flags. The alarm and caption loaders fill
    ''' their lists and select the first entry, which loads that item's widgets through the list's
    ''' SelectedIndexChanged handler.
    ''' </summary>
    Private Sub AllPages_InitValues()
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        If Not m_SaveAutoRedraw Then
            defMyControl.AutoRedraw = True
        End If
        tabGeneral_InitValues()
        tabBackground_InitValues()
        tabAlarm_InitValues()
        tabCaption_InitValues()
    End Sub
#End Region

#Region "Background"
    ''' <summary>
    ''' Copies the control's background and border settings into the widgets. Setting Value or
    ''' SelectedIndex here raises the same change events a user would, so m_BackgroundInitFlag is
    ''' raised first and lowered last. While it is raised, each setter handler in this region skips
    ''' writing back to the control.
    ''' </summary>
    Private Sub tabBackground_InitValues()
        m_BackgroundInitFlag = True
        With defMyControl
            cmdBackFillStartColor.BackColor = .BackFillStartColor
            cmdBackFillEndColor.BackColor = .BackFillEndColor
            ' With Option Strict Off, the control's property values and the integer SelectedIndex
            ' convert implicitly in both directions, here and in the handlers below. The order of
            ' the combo's items must therefore match the numbering of the property.
            cmbBackGradientMode.SelectedIndex = .BackGradientMode
            ' The button's image is what the fill-colour handlers test to decide whether a
            ' background picture is in use.
            cmdBackPicture.Image = .BackPicture
            vscOutLineWidth.Value = .OutLineWidth
            vscInLineWidth.Value = .InLineWidth
            vscBorderWidth.Value = .BorderWidth
            cmdBorderLight.BackColor = .BorderLight
            cmdBorderShadow.BackColor = .BorderShadow
            cmdBorderColor.BackColor = .BorderColor
            ' The two line styles are stored one higher than the combo position. For example, an
            ' OutLineStyle of 1 selects the first entry, index 0. The matching handlers add the 1
            ' back.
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

    ''' <summary>
    ''' Opens a colour dialog seeded with the button's current colour, and nothing changes unless
    ''' the user presses OK. The button's BackColor serves as the displayed value, and the control
    ''' is then updated from that button.
    ''' </summary>
    Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        ChooseColor.Color = cmdBackFillStartColor.BackColor
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdBackFillStartColor.BackColor = ChooseColor.Color

            ' A new fill colour also discards the background picture. The button's image and the
            ' control's BackPicture are both disposed and set to Nothing.
            If Not cmdBackPicture.Image Is Nothing Then
                cmdBackPicture.Image.Dispose()
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture.Dispose()
                defMyControl.BackPicture = Nothing
            End If

            If Not m_BackgroundInitFlag Then defMyControl.BackFillStartColor = cmdBackFillStartColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the start-colour handler, applied to BackFillEndColor. Here too, picking a
    ''' colour discards any background picture.
    ''' </summary>
    Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        ChooseColor.Color = cmdBackFillEndColor.BackColor
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdBackFillEndColor.BackColor = ChooseColor.Color

            If Not cmdBackPicture.Image Is Nothing Then
                cmdBackPicture.Image.Dispose()
                cmdBackPicture.Image = Nothing
                defMyControl.BackPicture.Dispose()
                defMyControl.BackPicture = Nothing
            End If

            If Not m_BackgroundInitFlag Then defMyControl.BackFillEndColor = cmdBackFillEndColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The selected position is stored as the mode number, so a combo showing its third entry sets
    ''' BackGradientMode to 2.
    ''' </summary>
    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Lets the user choose an image file. A cancelled dialog or an empty file name leaves the
    ''' button and the control unchanged.
    ''' </summary>
    Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBackPicture.Click
        Dim SelectPicture As New System.Windows.Forms.OpenFileDialog
        SelectPicture.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        SelectPicture.RestoreDirectory = True
        If SelectPicture.ShowDialog() = DialogResult.OK Then
            If SelectPicture.FileName <> "" Then
                ' FromFile keeps the file open until the image is disposed. A file that cannot be
                ' read as an image is refused here, before the button or the control has changed.
                Dim OldBackPicture As Image = cmdBackPicture.Image
                Dim newPicture As Image = LoadPicture(SelectPicture.FileName)
                ' Leaving here when the load gives Nothing keeps the old image on both the button
                ' and the control.
                If newPicture Is Nothing Then Exit Sub
                cmdBackPicture.Image = newPicture

                ' The control is given the same Image object that the button now shows.
                If Not m_BackgroundInitFlag Then defMyControl.BackPicture = cmdBackPicture.Image
                ' The previous image is disposed only after the button and the control both refer
                ' to the new one. When there was no earlier picture, OldBackPicture is Nothing and
                ' no image is disposed.
                If Not OldBackPicture Is Nothing Then OldBackPicture.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' CInt turns the spinner's value into a whole number, rounding halves to the even neighbour,
    ''' so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged
        If Not m_BackgroundInitFlag Then defMyControl.OutLineWidth = CInt(vscOutLineWidth.Value)
    End Sub

    Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged
        If Not m_BackgroundInitFlag Then defMyControl.InLineWidth = CInt(vscInLineWidth.Value)
    End Sub

    Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged
        If Not m_BackgroundInitFlag Then defMyControl.BorderWidth = CInt(vscBorderWidth.Value)
    End Sub

    ''' <summary>
    ''' Unlike the fill-colour handlers, the three border-colour handlers leave the background
    ''' picture alone.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        ChooseColor.Color = cmdBorderColor.BackColor
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdBorderColor.BackColor = ChooseColor.Color
            If Not m_BackgroundInitFlag Then defMyControl.BorderColor = cmdBorderColor.BackColor
        End If
    End Sub

    Private Sub cmdBorderLight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        ChooseColor.Color = cmdBorderLight.BackColor
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdBorderLight.BackColor = ChooseColor.Color
            If Not m_BackgroundInitFlag Then defMyControl.BorderLight = cmdBorderLight.BackColor
        End If
    End Sub

    Private Sub cmdBorderShadow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        ChooseColor.Color = cmdBorderShadow.BackColor
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdBorderShadow.BackColor = ChooseColor.Color
            If Not m_BackgroundInitFlag Then defMyControl.BorderShadow = cmdBorderShadow.BackColor
        End If
    End Sub

    ''' <summary>
    ''' This reverses the loader's offset: selecting the first entry (index 0) stores OutLineStyle
    ''' 1, and index 2 stores 3.
    ''' </summary>
    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
    End Sub

    Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
    End Sub

    ''' <summary>
    ''' The shape, mode, gradient, smoothing and effect combos all store their position unchanged as
    ''' the property's number.
    ''' </summary>
    Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderShape.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.BorderShape = cmbBorderShape.SelectedIndex
    End Sub

    Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.BorderMode = cmbBorderMode.SelectedIndex
    End Sub

    Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.BorderGradientMode = cmbBorderGradientMode.SelectedIndex
    End Sub

    Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex
    End Sub

    Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEffect.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then defMyControl.Effect = cmbEffect.SelectedIndex
    End Sub
#End Region

#Region "General"
    ''' <summary>
    ''' Loads the numeric readout and blink settings. m_GeneralInitFlag silences this region's
    ''' handlers while their widgets are set, so loading does not push values back into the control.
    ''' </summary>
    Private Sub tabGeneral_InitValues()
        m_GeneralInitFlag = True
        With defMyControl
            ' The readout position is converted with CDec for the spinner's Value, and the
            ' handlers below turn it back into a Double with CDbl.
            vscDigitalX.Value = CDec(.DigitalX)
            vscDigitalY.Value = CDec(.DigitalY)
            txtDigitalFormat.Text = .DigitalFormat
            cmdDigitalColor.BackColor = .DigitalColor
            chkDigitalVisible.Checked = .DigitalVisible
            chkAlarmEventEnabled.Checked = .AlarmEventEnabled
            ' The value is shown with two decimals, so 0.5 appears as "0.50" and 3.14159 as
            ' "3.14". Without the flag, the TextChanged handler would write that shortened text
            ' back into Value.
            txtValue.Text = Format(.Value, "#0.00")
            cmbBlinkMode.SelectedIndex = .BlinkMode
            txtBlinkRate.Text = .BlinkRate.ToString
        End With
        m_GeneralInitFlag = False
    End Sub

    Private Sub vscDigitalX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDigitalX.ValueChanged
        If Not m_GeneralInitFlag Then defMyControl.DigitalX = CDbl(vscDigitalX.Value)
    End Sub

    Private Sub vscDigitalY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDigitalY.ValueChanged
        If Not m_GeneralInitFlag Then defMyControl.DigitalY = CDbl(vscDigitalY.Value)
    End Sub

    Private Sub txtDigitalFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDigitalFormat.TextChanged
        If Not m_GeneralInitFlag Then defMyControl.DigitalFormat = txtDigitalFormat.Text
    End Sub

    Private Sub cmdDigitalColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDigitalColor.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        ChooseColor.Color = cmdDigitalColor.BackColor
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdDigitalColor.BackColor = ChooseColor.Color
            If Not m_GeneralInitFlag Then defMyControl.DigitalColor = cmdDigitalColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Neither a button colour nor the loading flag is involved here. The dialog starts from the
    ''' control's own DigitalFont, and a font confirmed with OK goes straight back into that
    ''' property.
    ''' </summary>
    Private Sub cmdDigitalFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDigitalFont.Click
        Dim ChooseFont As New System.Windows.Forms.FontDialog
        ChooseFont.Font = defMyControl.DigitalFont
        If ChooseFont.ShowDialog() = DialogResult.OK Then
            defMyControl.DigitalFont = ChooseFont.Font
        End If
    End Sub

    Private Sub chkDigitalVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDigitalVisible.CheckedChanged
        If Not m_GeneralInitFlag Then defMyControl.DigitalVisible = chkDigitalVisible.Checked
    End Sub

    Private Sub chkAlarmEventEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlarmEventEnabled.CheckedChanged
        If Not m_GeneralInitFlag Then defMyControl.AlarmEventEnabled = chkAlarmEventEnabled.Checked
    End Sub

    Private Sub txtValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        ' Runs on every keystroke, so partial entries such as "1." or "-" are passed to MyCDbl
        ' exactly as typed.
        If Not m_GeneralInitFlag Then defMyControl.Value = MyCDbl(txtValue.Text)
    End Sub

    Private Sub cmbBlinkMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBlinkMode.SelectedIndexChanged
        If Not m_GeneralInitFlag Then defMyControl.BlinkMode = cmbBlinkMode.SelectedIndex
    End Sub

    Private Sub txtBlinkRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBlinkRate.TextChanged
        ' Like the value box, each keystroke re-converts the whole text with MyCInt and stores it
        ' as BlinkRate.
        If Not m_GeneralInitFlag Then defMyControl.BlinkRate = MyCInt(txtBlinkRate.Text)
    End Sub
#End Region

#Region "Alarm"
    Private Sub tabAlarm_InitValues()
        Dim I As Integer
        If defMyControl.Alarms.Count > 0 Then
            For I = 0 To defMyControl.Alarms.Count - 1
                lstAlarmCollection.Items.Add(defMyControl.Alarms.Item(I).Site.Name)
            Next I
            ' Selecting the first entry raises SelectedIndexChanged, which calls InitAlarmItem to
            ' load that alarm into the widgets.
            lstAlarmCollection.SelectedIndex = 0
        Else
            ' With no alarms, the editing widgets are disabled, since each of their handlers
            ' indexes Alarms by the list selection.
            Call EnableAlarmControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Shows the selected alarm in the widgets, with m_AlarmInitFlag raised so the alarm handlers
    ''' do not write back or redraw while loading.
    ''' </summary>
    Private Sub InitAlarmItem()
        m_AlarmInitFlag = True
        ' The selection is -1 when nothing is selected, for example after the last alarm is
        ' removed. In that case no alarm is read and the widgets keep their old contents.
        If lstAlarmCollection.SelectedIndex >= 0 And lstAlarmCollection.SelectedIndex < lstAlarmCollection.Items.Count Then
            With defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex)
                cmdAlarmFillStartColor.BackColor = .FillStartColor
                ' The button holds the full ARGB colour, while the scroll bar holds its alpha
                ' separately. For example, a colour of alpha 128 and RGB 255,0,0 sets the scroll
                ' bar to 128.
                vscAlarmFillStartColorAlpha.Value = CInt(.FillStartColor.A)

                cmdAlarmFillEndColor.BackColor = .FillEndColor
                vscAlarmFillEndColorAlpha.Value = CInt(.FillEndColor.A)

                cmbAlarmGradientMode.SelectedIndex = .GradientMode
                cmdAlarmPicture.Image = .Picture
                chkAlarmPictureTransparent.Checked = .PictureTransparent
                cmdAlarmPictureTransColor.BackColor = .PictureTransColor

                txtAlarmSound.Text = .Sound
                ' The start value is shown with two decimals, so 7 appears as "7.00".
                txtAlarmStartValue.Text = Format(.StartValue, "#0.00")

                vscAlarmTextX.Value = CDec(.TextX)
                vscAlarmTextY.Value = CDec(.TextY)
                txtAlarmText.Text = .Text
                cmdAlarmTextColor.BackColor = .TextColor
                chkAlarmTextVisible.Checked = .TextVisible
            End With
        End If
        m_AlarmInitFlag = False
    End Sub

    ''' <summary>
    ''' Turns every alarm editing widget on or off together. The add button and the list are not
    ''' touched, so a first alarm can still be added when the collection is empty.
    ''' </summary>
    Private Sub EnableAlarmControls(ByVal Flag As Boolean)
        cmdAlarmFillStartColor.Enabled = Flag
        vscAlarmFillStartColorAlpha.Enabled = Flag
        cmdAlarmFillEndColor.Enabled = Flag
        vscAlarmFillEndColorAlpha.Enabled = Flag
        cmbAlarmGradientMode.Enabled = Flag
        cmdAlarmPicture.Enabled = Flag
        chkAlarmPictureTransparent.Enabled = Flag
        cmdAlarmPictureTransColor.Enabled = Flag

        cmdAlarmSound.Enabled = Flag
        txtAlarmSound.Enabled = Flag
        txtAlarmStartValue.Enabled = Flag
        vscAlarmTextX.Enabled = Flag
        vscAlarmTextY.Enabled = Flag
        txtAlarmText.Enabled = Flag
        cmdAlarmTextFont.Enabled = Flag
        cmdAlarmTextColor.Enabled = Flag
        chkAlarmTextVisible.Enabled = Flag
        cmdAlarmTextFont.Enabled = Flag

        cmdAlarmRemove.Enabled = Flag
    End Sub

    Private Sub lstAlarmCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAlarmCollection.SelectedIndexChanged
        InitAlarmItem()
    End Sub

    ''' <summary>
    ''' Creates a new alarm, names it, appends it to both the collection and the list, and selects
    ''' it for editing.
    ''' </summary>
    Private Sub cmdAlarmAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlarmAdd.Click
        Dim NewItem As New AlarmItem
        ' Adding the item to the control's container is what gives it a Site, so this must come
        ' before Site.Name is read on the next line.
        defMyControl.Container.Add(NewItem)
        NewItem.Text = NewItem.Site.Name
        defMyControl.Alarms.Add(NewItem)
        ' A count of 1 means the collection was empty a moment ago, which is when the widgets were
        ' disabled.
        If defMyControl.Alarms.Count = 1 Then EnableAlarmControls(True)
        lstAlarmCollection.Items.Add(NewItem.Site.Name)
        ' Selecting the new last entry raises SelectedIndexChanged and loads the new alarm into
        ' the widgets.
        lstAlarmCollection.SelectedIndex = lstAlarmCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Removes the selected alarm from the collection, the container and the list, then moves the
    ''' selection to a neighbouring item.
    ''' </summary>
    Private Sub cmdAlarmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlarmRemove.Click
        Dim OldSelectIndex As Integer
        Dim OldItem As AlarmItem
        OldSelectIndex = lstAlarmCollection.SelectedIndex
        ' The item is read before RemoveAt so that it can still be taken out of the container
        ' afterwards.
        OldItem = defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex)
        defMyControl.Alarms.RemoveAt(lstAlarmCollection.SelectedIndex)
        defMyControl.Container.Remove(OldItem)
        lstAlarmCollection.Items.RemoveAt(lstAlarmCollection.SelectedIndex)
        lstAlarmCollection.Refresh()
        ' Keeps the selection in range. Removing index 2 of three alarms leaves two, so 2 is
        ' lowered to 1. Removing index 0 keeps 0, which now shows the next alarm. Removing the
        ' only alarm gives -1, which leaves nothing selected.
        If OldSelectIndex >= defMyControl.Alarms.Count Then OldSelectIndex = defMyControl.Alarms.Count - 1
        lstAlarmCollection.SelectedIndex = OldSelectIndex
        ' Once the last alarm is gone, the widgets are disabled, because their handlers would
        ' index an empty collection.
        If defMyControl.Alarms.Count = 0 Then Call EnableAlarmControls(False)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The dialog is seeded with an opaque copy of the button colour, and the alpha from the scroll
    ''' bar is put back afterwards. For example, a button colour of alpha 128 and RGB 255,0,0 opens
    ''' the dialog at 255,0,0; picking 0,0,255 with the bar at 128 gives alpha 128 and RGB 0,0,255.
    ''' </summary>
    Private Sub cmdAlarmFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAlarmFillStartColor.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        With cmdAlarmFillStartColor.BackColor()
            ChooseColor.Color = Color.FromArgb(255, .R, .G, .B)
        End With
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdAlarmFillStartColor.BackColor = Color.FromArgb(CInt(vscAlarmFillStartColorAlpha.Value), ChooseColor.Color)

            ' Picking a fill colour disposes and clears the selected alarm's picture, both on the
            ' button and on the alarm itself.
            If Not cmdAlarmPicture.Image Is Nothing Then
                cmdAlarmPicture.Image.Dispose()
                cmdAlarmPicture.Image = Nothing
                defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).Picture.Dispose()
                defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).Picture = Nothing
            End If

            If Not m_AlarmInitFlag Then
                defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).FillStartColor = cmdAlarmFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the fill colour with the new alpha and the alarm's existing RGB. For example, alpha
    ''' 255 and RGB 10,20,30 with the bar moved to 100 gives alpha 100 and RGB 10,20,30. The button
    ''' is then refreshed from the alarm.
    ''' </summary>
    Private Sub vscAlarmFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscAlarmFillStartColorAlpha.ValueChanged
        If Not m_AlarmInitFlag Then
            With defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex)
                .FillStartColor = Color.FromArgb(CInt(vscAlarmFillStartColorAlpha.Value), .FillStartColor.R, .FillStartColor.G, .FillStartColor.B)
                cmdAlarmFillStartColor.BackColor = .FillStartColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdAlarmFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAlarmFillEndColor.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        With cmdAlarmFillEndColor.BackColor()
            ChooseColor.Color = Color.FromArgb(255, .R, .G, .B)
        End With
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdAlarmFillEndColor.BackColor = Color.FromArgb(CInt(vscAlarmFillEndColorAlpha.Value), ChooseColor.Color)

            If Not cmdAlarmPicture.Image Is Nothing Then
                cmdAlarmPicture.Image.Dispose()
                cmdAlarmPicture.Image = Nothing
                defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).Picture.Dispose()
                defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).Picture = Nothing
            End If

            If Not m_AlarmInitFlag Then
                defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).FillEndColor = cmdAlarmFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscAlarmFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscAlarmFillEndColorAlpha.ValueChanged
        If Not m_AlarmInitFlag Then
            With defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex)
                .FillEndColor = Color.FromArgb(CInt(vscAlarmFillEndColorAlpha.Value), .FillEndColor.R, .FillEndColor.G, .FillEndColor.B)
                cmdAlarmFillEndColor.BackColor = .FillEndColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The combo position is stored as the alarm's gradient mode number, followed by a redraw.
    ''' </summary>
    Private Sub cmbAlarmGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAlarmGradientMode.SelectedIndexChanged
        If Not m_AlarmInitFlag Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).GradientMode = cmbAlarmGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as the background picture, applied to the selected alarm, with a redraw once
    ''' the alarm holds the new image.
    ''' </summary>
    Private Sub cmdAlarmPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAlarmPicture.Click
        Dim SelectPicture As New System.Windows.Forms.OpenFileDialog
        SelectPicture.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        SelectPicture.RestoreDirectory = True
        If SelectPicture.ShowDialog() = DialogResult.OK Then
            If SelectPicture.FileName <> "" Then
                ' Same as the background picture: the file stays open while the image lives, and
                ' an unreadable file is refused before anything changes.
                Dim OldAlarmPicture As Image = cmdAlarmPicture.Image
                Dim newPicture As Image = LoadPicture(SelectPicture.FileName)
                If newPicture Is Nothing Then Exit Sub
                cmdAlarmPicture.Image = newPicture

                If Not m_AlarmInitFlag Then
                    ' The alarm is given the same Image object the button shows, so the old one
                    ' can be disposed afterwards.
                    defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).Picture = cmdAlarmPicture.Image
                    defMyControl.cstRedraw()
                End If
                If Not OldAlarmPicture Is Nothing Then OldAlarmPicture.Dispose()
            End If
        End If
    End Sub

    Private Sub chkAlarmPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlarmPictureTransparent.CheckedChanged
        If Not m_AlarmInitFlag Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).PictureTransparent = chkAlarmPictureTransparent.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdAlarmPictureTransColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAlarmPictureTransColor.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        ChooseColor.Color = cmdAlarmPictureTransColor.BackColor
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdAlarmPictureTransColor.BackColor = ChooseColor.Color

            If Not m_AlarmInitFlag Then
                defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).PictureTransColor = cmdAlarmPictureTransColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writing the file name into the text box raises TextChanged, which already stores Sound. The
    ''' assignment below then stores the same value again.
    ''' </summary>
    Private Sub cmdAlarmSound_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAlarmSound.Click
        Dim SelectSound As New System.Windows.Forms.OpenFileDialog
        SelectSound.Filter = "Sound files(*.wav)|*.wav"
        SelectSound.RestoreDirectory = True
        If SelectSound.ShowDialog() = DialogResult.OK Then
            If SelectSound.FileName <> "" Then
                txtAlarmSound.Text = SelectSound.FileName

                If Not m_AlarmInitFlag Then
                    defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).Sound = txtAlarmSound.Text
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Typing a path stores it on every keystroke. No redraw is requested for the sound.
    ''' </summary>
    Private Sub txtAlarmSound_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlarmSound.TextChanged
        If Not m_AlarmInitFlag Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).Sound = txtAlarmSound.Text
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke re-parses the start value with MyCDbl and redraws the control.
    ''' </summary>
    Private Sub txtAlarmStartValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlarmStartValue.TextChanged
        If Not m_AlarmInitFlag Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).StartValue = MyCDbl(txtAlarmStartValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The text position spinners are converted with CDbl, and the control is redrawn after each
    ''' step.
    ''' </summary>
    Private Sub vscAlarmTextX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscAlarmTextX.ValueChanged
        If Not m_AlarmInitFlag Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).TextX = CDbl(vscAlarmTextX.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAlarmTextY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscAlarmTextY.ValueChanged
        If Not m_AlarmInitFlag Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).TextY = CDbl(vscAlarmTextY.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtAlarmText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlarmText.TextChanged
        If Not m_AlarmInitFlag Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).Text = txtAlarmText.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The dialog starts from the selected alarm's own TextFont, because no button mirrors the
    ''' font. A font confirmed with OK is stored on the alarm and the control is redrawn.
    ''' </summary>
    Private Sub cmdAlarmTextFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAlarmTextFont.Click
        Dim ChooseFont As New System.Windows.Forms.FontDialog
        ChooseFont.Font = defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).TextFont
        If ChooseFont.ShowDialog() = DialogResult.OK Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).TextFont = ChooseFont.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdAlarmTextColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAlarmTextColor.Click
        Dim ChooseColor As New System.Windows.Forms.ColorDialog
        ChooseColor.AllowFullOpen = True
        ChooseColor.ShowHelp = False
        ChooseColor.Color = cmdAlarmTextColor.BackColor
        If ChooseColor.ShowDialog() = DialogResult.OK Then
            cmdAlarmTextColor.BackColor = ChooseColor.Color

            If Not m_AlarmInitFlag Then
                defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).TextColor = cmdAlarmTextColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub chkAlarmTextVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlarmTextVisible.CheckedChanged
        If Not m_AlarmInitFlag Then
            defMyControl.Alarms.Item(lstAlarmCollection.SelectedIndex).TextVisible = chkAlarmTextVisible.Checked
            defMyControl.cstRedraw()
        End If
    End Sub
#End Region

#Region "Caption"
    Private Sub tabCaption_InitValues()
        Dim I As Integer
        If defMyControl.Captions.Count > 0 Then
            For I = 0 To defMyControl.Captions.Count - 1
                lstCaptionCollection.Items.Add(defMyControl.Captions.Item(I).Site.Name)
            Next I
            lstCaptionCollection.SelectedIndex = 0
        Else
            Call EnableCaptionControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Shows the selected caption in the widgets, with m_CaptionInitFlag raised for the whole load.
    ''' A selection of -1 skips loading, in the same way as for alarms.
    ''' </summary>
    Private Sub InitCaptionItem()
        m_CaptionInitFlag = True
        If lstCaptionCollection.SelectedIndex >= 0 And lstCaptionCollection.SelectedIndex < lstCaptionCollection.Items.Count Then
            With defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
                txtCaptionText.Text = .Text
                vscCaptionX.Value = CDec(.X)
                vscCaptionY.Value = CDec(.Y)
                vscCaptionWidth.Value = CDec(.Width)
                vscCaptionHeight.Value = CDec(.Height)
                vscCaptionAngle.Value = CDec(.Angle)
                cmbCaptionAlignMode.SelectedIndex = .AlignMode

                ' The sample label takes the caption's text and font and is then centred in its
                ' group. It uses the label's size as it stands after that change. For example, a
                ' group 200 wide and a label 81 wide give 100 - 40.5 = 59.5, which CInt rounds to
                ' 60.
                lblCaptionFontExample.Text = txtCaptionText.Text
                lblCaptionFontExample.Font = .Font
                lblCaptionFontExample.Left = CInt(grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2)
                lblCaptionFontExample.Top = CInt(grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2)

                cmdCaptionColor.BackColor = .Color
                ' As with alarms, each colour button holds the full ARGB value, while its scroll
                ' bar holds the alpha on its own.
                vscCaptionColorAlpha.Value = CInt(.Color.A)
                cmbCaptionStyle.SelectedIndex = .Style
                vscCaptionShadowWidth.Value = CDec(.ShadowWidth)

                cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
                vscCaptionBackFillStartColorAlpha.Value = CInt(.BackFillStartColor.A)
                cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
                vscCaptionBackFillEndColorAlpha.Value = CInt(.BackFillEndColor.A)
                cmbCaptionBackGradientMode.SelectedIndex = .BackGradientMode
                vscCaptionBackShadowWidth.Value = CDec(.BackShadowWidth)

                vscCaptionBorderWidth.Value = CDec(.BorderWidth)
                cmdCaptionBorderColor.BackColor = .BorderColor
                vscCaptionBorderColorAlpha.Value = CInt(.BorderColor.A)
            End With
        End If
        m_CaptionInitFlag = False
    End Sub

    ''' <summary>
    ''' Turns every caption editing widget on or off together, including the remove button. The add
    ''' button and the list stay usable.
    ''' </summary>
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

    Private Sub lstCaptionCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCaptionCollection.SelectedIndexChanged
        InitCaptionItem()
    End Sub

    ''' <summary>
    ''' Same steps as adding an alarm. The caption is placed in the container first to get a Site
    ''' name, then added to the collection and the list. Its text is set to that name, and the new
    ''' entry is selected so that InitCaptionItem loads it.
    ''' </summary>
    Private Sub cmdCaptionAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionAdd.Click
        Dim NewItem As New CaptionItem
        defMyControl.Container.Add(NewItem)
        NewItem.Text = NewItem.Site.Name
        defMyControl.Captions.Add(NewItem)
        If defMyControl.Captions.Count = 1 Then EnableCaptionControls(True)
        lstCaptionCollection.Items.Add(NewItem.Site.Name)
        lstCaptionCollection.SelectedIndex = lstCaptionCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub
#End Region

End Class
End Namespace
