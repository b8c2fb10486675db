' Loads the settings of the percent control held in defMyControl into the tabs of this property
' form, and writes each edit the user makes back to that control. Each tab has an InitValues
' routine that raises its own init flag while it fills the controls. The flag stops the change
' events raised by that filling from writing the same values straight back. The portion tab also
' keeps a list box in step with the control's Portions collection and its component Container.
' Colour settings that carry transparency keep the alpha on a separate scroll bar and merge it
' with the colour chosen in the dialog.
Option Strict Off
Option Explicit On

Imports System.Drawing

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Initial values and reset for AllPages "
    ''' <summary>
    ''' Entry point that fills every tab from defMyControl. It records the control's current
    ''' AutoRedraw setting in m_SaveAutoRedraw before forcing AutoRedraw on, so that earlier setting
    ''' is kept once it has been overwritten.
    ''' </summary>
    Private Sub AllPages_InitValues()
        ' The saved value has to be read here, before the assignment below replaces it.
        Me.m_SaveAutoRedraw = Me.defMyControl.AutoRedraw
        If Not Me.m_SaveAutoRedraw Then
            Me.defMyControl.AutoRedraw = True
        End If
        ' Each tab routine handles only its own controls and its own flag. They can run in any
        ' order, but all six must run before the form is used, or the untouched tabs show designer
        ' defaults.
        Me.tabBackground_InitValues()
        Me.tabGeneral_InitValues()
        Me.tabFrame_InitValues()
        Me.tabPortion_InitValues()
        Me.tabLegend_InitValues()
        Me.tabCaption_InitValues()
    End Sub
	#End Region

	#Region " Background property pages "
	''' <summary>
	''' Copies the background and border settings into the tab. m_BackgroundInitFlag is True for the
	''' whole copy, so the SelectedIndexChanged, ValueChanged and colour handlers in this region do
	''' not assign anything to the control while it is being read.
	''' </summary>
	Private Sub tabBackground_InitValues()

		Me.m_BackgroundInitFlag = True
		
		With Me.defMyControl
			Me.cmdBackFillStartColor.BackColor = .BackFillStartColor
			Me.cmdBackFillEndColor.BackColor = .BackFillEndColor
			' Most combo boxes use the control's value directly as the item index, so the item
			' order in each combo must match the order of the control's values.
			Me.cmbBackGradientMode.SelectedIndex = .BackGradientMode
			Me.cmdBackPicture.Image = .BackPicture


			Me.vscOutLineWidth.Value = .OutLineWidth
			Me.vscInLineWidth.Value = .InLineWidth
			Me.vscBorderWidth.Value = .BorderWidth

			Me.cmdBorderLight.BackColor = .BorderLight
			Me.cmdBorderShadow.BackColor = .BorderShadow
			Me.cmdBorderColor.BackColor = .BorderColor

			' The line-style values start at 1 while combo indexes start at 0. A style of 3
			' selects item 2, and the matching handlers add 1 back.
			Me.cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
			Me.cmbInLineStyle.SelectedIndex = .InLineStyle - 1
			Me.cmbBorderShape.SelectedIndex = .BorderShape
			Me.cmbBorderMode.SelectedIndex = .BorderMode
			Me.cmbBorderGradientMode.SelectedIndex = .BorderGradientMode
			Me.cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
			Me.cmbEffect.SelectedIndex = .Effect
		End With

		' Cleared only after every control is set. From here on, user edits are written to
		' defMyControl.
		Me.m_BackgroundInitFlag = False
	End Sub
	
	''' <summary>
	''' Lets the user pick the background gradient start colour. The dialog opens on the colour the
	''' button already shows, and the button's BackColor acts as the stored preview of the value.
	''' </summary>
	Private Sub cmdBackFillStartColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBackFillStartColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		dlg.Color = cmdBackFillStartColor.BackColor
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdBackFillStartColor.BackColor = dlg.Color
			' Choosing a fill colour discards any background picture. Both the preview image and
			' the control's BackPicture are disposed and set to Nothing. This step runs whatever
			' the init flag is; only the colour assignment below checks the flag.
			If Not Me.cmdBackPicture.Image Is Nothing Then
				Me.cmdBackPicture.Image.Dispose()
				Me.cmdBackPicture.Image = Nothing
                Me.defMyControl.BackPicture.Dispose()
                Me.defMyControl.BackPicture = Nothing
			End If
			If Not Me.m_BackgroundInitFlag Then
				Me.defMyControl.BackFillStartColor = Me.cmdBackFillStartColor.BackColor
			End If
		End If
	End Sub

	''' <summary>
	''' Same steps as the start colour, applied to the gradient end colour, including dropping the
	''' background picture.
	''' </summary>
	Private Sub cmdBackFillEndColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBackFillEndColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		dlg.Color = cmdBackFillEndColor.BackColor
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdBackFillEndColor.BackColor = dlg.Color
			If Not Me.cmdBackPicture.Image Is Nothing Then
				Me.cmdBackPicture.Image.Dispose()
				Me.cmdBackPicture.Image = Nothing
                Me.defMyControl.BackPicture.Dispose()
                Me.defMyControl.BackPicture = Nothing
			End If
			If Not Me.m_BackgroundInitFlag Then
				Me.defMyControl.BackFillEndColor = Me.cmdBackFillEndColor.BackColor
			End If
		End If
	End Sub

	''' <summary>
	''' The selected index is passed as the gradient mode, so item 0 means mode 0.
	''' </summary>
	Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.BackGradientMode = Me.cmbBackGradientMode.SelectedIndex
		End If
	End Sub
	
	''' <summary>
	''' Loads a background image from a file chosen by the user. Cancelling the dialog, or an empty
	''' file name, leaves everything unchanged.
	''' </summary>
	Private Sub cmdBackPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBackPicture.Click
		Dim openPicture As New OpenFileDialog()
        openPicture.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
		openPicture.RestoreDirectory = True
		If openPicture.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			If openPicture.FileName <> "" Then
				' The previous image is kept so it can be released once the new one has replaced
				' it.
				Dim oldPicture As Image = Me.cmdBackPicture.Image
				Dim newPicture As Image = LoadPicture(openPicture.FileName)
				' When LoadPicture gives back Nothing, the handler leaves at once. The old picture
				' stays on the button and on the control.
				If newPicture Is Nothing Then Exit Sub
				Me.cmdBackPicture.Image = newPicture
				If Not Me.m_BackgroundInitFlag Then
					Me.defMyControl.BackPicture = Me.cmdBackPicture.Image
				End If
				' The old image is disposed only after the button and the control point at the new
				' one, so neither is left holding a disposed image.
				If Not oldPicture Is Nothing Then
					oldPicture.Dispose()
				End If
			End If
		End If
	End Sub
	
	''' <summary>
	''' The scroll-bar widths are written one to one. The scroll bar's Minimum and Maximum are the
	''' only range limit applied on this side.
	''' </summary>
	Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscOutLineWidth.ValueChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.OutLineWidth = Me.vscOutLineWidth.Value
		End If
	End Sub

	Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscInLineWidth.ValueChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.InLineWidth = Me.vscInLineWidth.Value
		End If
	End Sub

	Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscBorderWidth.ValueChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.BorderWidth = Me.vscBorderWidth.Value
		End If
	End Sub
	''' <summary>
	''' The border colours have no alpha scroll bar, so the dialog colour is used as it is, unlike
	''' the frame colours further down.
	''' </summary>
	Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBorderColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		dlg.Color = cmdBorderColor.BackColor
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdBorderColor.BackColor = dlg.Color
			If Not Me.m_BackgroundInitFlag Then
				Me.defMyControl.BorderColor = Me.cmdBorderColor.BackColor
			End If
		End If
	End Sub

	Private Sub cmdBorderLight_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBorderLight.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		dlg.Color = cmdBorderLight.BackColor
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdBorderLight.BackColor = dlg.Color
			If Not Me.m_BackgroundInitFlag Then
				Me.defMyControl.BorderLight = Me.cmdBorderLight.BackColor
			End If
		End If
	End Sub
	Private Sub cmdBorderShadow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBorderShadow.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		dlg.Color = cmdBorderShadow.BackColor
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdBorderShadow.BackColor = dlg.Color
			If Not Me.m_BackgroundInitFlag Then
				Me.defMyControl.BorderShadow = Me.cmdBorderShadow.BackColor
			End If
		End If
	End Sub
	
	''' <summary>
	''' Reverses the offset used when the tab was filled: item 0 is stored as style 1, and item 2 as
	''' style 3.
	''' </summary>
	Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.OutLineStyle = Me.cmbOutLineStyle.SelectedIndex + 1
		End If
	End Sub
	Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.InLineStyle = Me.cmbInlineStyle.SelectedIndex + 1
		End If
	End Sub
	''' <summary>
	''' The border shape, mode, gradient, smoothing and effect combos all map the index straight to
	''' the value, with no offset.
	''' </summary>
	Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbBorderShape.SelectedIndexChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.BorderShape = Me.cmbBorderShape.SelectedIndex
		End If
	End Sub
	Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbBorderMode.SelectedIndexChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.BorderMode = Me.cmbBorderMode.SelectedIndex
		End If
	End Sub
	Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.BorderGradientMode = Me.cmbBorderGradientMode.SelectedIndex
		End If
	End Sub
	
	Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.GraphicSmooth = Me.cmbGraphicSmooth.SelectedIndex
		End If
	End Sub
	Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbEffect.SelectedIndexChanged
		If Not Me.m_BackgroundInitFlag Then
			Me.defMyControl.Effect = Me.cmbEffect.SelectedIndex
		End If
	End Sub
	#End Region
	
	#Region " General property page "
	''' <summary>
	''' Copies the general settings under m_GeneralInitFlag, so that setting the text boxes, scroll
	''' bars and check box here does not write them back through their change handlers.
	''' </summary>
	Private Sub tabGeneral_InitValues()

		Me.m_GeneralInitFlag = True
		
		With Me.defMyControl
			Me.cmbPercentStyle.SelectedIndex = .PercentStyle
			Me.cmbOrientation.SelectedIndex = .Orientation
			Me.cmbDirection.SelectedIndex = .Direction
			Me.cmbDisplayMode.SelectedIndex = .DisplayMode
			Me.cmbPercentMode.SelectedIndex = .PercentMode

			' The "##0.00" format always shows two decimals and at least one integer digit. A Min
			' of 5 shows "5.00", 0 shows "0.00", and 1234.5 shows "1234.50".
			Me.txtMin.Text = Format(.Min, "##0.00")
			Me.txtMax.Text = Format(.Max, "##0.00")

			Me.vscGridWidth.Value = .GridWidth
			Me.vscGridHeight.Value = .GridHeight

			Me.vscStartAngle.Value = .StartAngle

			' Any value other than zero ticks the box. A stored 2 shows as checked, but the
			' handler below writes only 1 or 0, so toggling the box turns that 2 into 1.
			Me.chkMouseControl.Checked = .MouseControl <> 0
		End With

		Me.m_GeneralInitFlag = False
	End Sub
	

	''' <summary>
	''' The general combos all write the selected index straight to the matching property of the
	''' control.
	''' </summary>
	Private Sub cmbPercentStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPercentStyle.SelectedIndexChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.PercentStyle = Me.cmbPercentStyle.SelectedIndex
		End If
	End Sub
	Private Sub cmbOrientation_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbOrientation.SelectedIndexChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.Orientation = Me.cmbOrientation.SelectedIndex
		End If
	End Sub
	Private Sub cmbDirection_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDirection.SelectedIndexChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.Direction = Me.cmbDirection.SelectedIndex
		End If
	End Sub
	Private Sub cmbDisplayMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDisplayMode.SelectedIndexChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.DisplayMode = Me.cmbDisplayMode.SelectedIndex
		End If
	End Sub
	Private Sub cmbPercentMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPercentMode.SelectedIndexChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.PercentMode = Me.cmbPercentMode.SelectedIndex
		End If
	End Sub

	''' <summary>
	''' TextChanged fires on every keystroke, so each partial entry, such as "1" and then "1." while
	''' typing "1.5", is converted by MyCDbl and assigned to Min. Max below works the same way.
	''' </summary>
	Private Sub txtMin_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtMin.TextChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.Min = MyCDbl(Me.txtMin.Text)
		End If
	End Sub
	Private Sub txtMax_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtMax.TextChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.Max = MyCDbl(Me.txtMax.Text)
		End If
	End Sub

	Private Sub vscGridWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscGridWidth.ValueChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.GridWidth = Me.vscGridWidth.Value
		End If
	End Sub
	Private Sub vscGridHeight_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscGridHeight.ValueChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.GridHeight = Me.vscGridHeight.Value
		End If
	End Sub
	Private Sub vscStartAngle_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscStartAngle.ValueChanged
		If Not Me.m_GeneralInitFlag Then
			Me.defMyControl.StartAngle = Me.vscStartAngle.Value
		End If
	End Sub

	''' <summary>
	''' Turns the check state into the control's numeric flag: 1 when ticked, 0 when cleared.
	''' </summary>
	Private Sub chkMouseControl_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkMouseControl.CheckedChanged
		If Not Me.m_GeneralInitFlag Then
            If Me.chkMouseControl.Checked Then
                Me.defMyControl.MouseControl = 1
            Else
                Me.defMyControl.MouseControl = 0
            End If
		End If
	End Sub

    #End Region
	
	#Region " Frame property page "

	''' <summary>
	''' Copies the frame position, size, fill, picture and border settings into the tab while
	''' m_FrameInitFlag is raised.
	''' </summary>
	Private Sub tabFrame_InitValues()
		Me.m_FrameInitFlag = True
		
		With Me.defMyControl
			Me.vscFrameLeft.Value = .FrameLeft
			Me.vscFrameTop.Value = .FrameTop
			Me.vscFrameWidth.Value = .FrameWidth
			Me.vscFrameHeight.Value = .FrameHeight

			Me.cmbFrameShape.SelectedIndex = .FrameShape

			Me.cmdFrameFillStartColor.BackColor = .FrameFillStartColor
			' The alpha scroll bar shows the transparency part of the colour separately. The
			' button keeps the full ARGB colour, so the later handlers can rebuild the colour from
			' either part.
			Me.vscFrameFillStartColorAlpha.Value = .FrameFillStartColor.A
			
			Me.cmdFrameFillEndColor.BackColor = .FrameFillEndColor
			Me.vscFrameFillEndColorAlpha.Value = .FrameFillEndColor.A
			
            Me.cmbFrameGradientMode.SelectedIndex = .FrameGradientMode

			Me.cmdFramePicture.Image = .FramePicture

			Me.chkFramePictureTransparent.Checked = .FramePictureTransparent
			Me.cmdFramePictureTransColor.BackColor = .FramePictureTransColor
			
			Me.vscFrameBorderWidth.Value = .FrameBorderWidth
			
			Me.cmdFrameBorderColor.BackColor = .FrameBorderColor
			Me.vscFrameBorderColorAlpha.Value = .FrameBorderColor.A
			
		End With
		
		Me.m_FrameInitFlag = False
	End Sub

	Private Sub vscFrameLeft_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscFrameLeft.ValueChanged
		If Not Me.m_FrameInitFlag Then
			Me.defMyControl.FrameLeft = Me.vscFrameLeft.Value
		End If
	End Sub
	Private Sub vscFrameTop_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscFrameTop.ValueChanged
		If Not Me.m_FrameInitFlag Then
			Me.defMyControl.FrameTop = Me.vscFrameTop.Value
		End If
	End Sub
	Private Sub vscFrameWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscFrameWidth.ValueChanged
		If Not Me.m_FrameInitFlag Then
			Me.defMyControl.FrameWidth = Me.vscFrameWidth.Value
		End If
	End Sub
	Private Sub vscFrameHeight_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscFrameHeight.ValueChanged
		If Not Me.m_FrameInitFlag Then
			Me.defMyControl.FrameHeight = Me.vscFrameHeight.Value
		End If
	End Sub
	
	Private Sub cmbFrameShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFrameShape.SelectedIndexChanged
		If Not Me.m_FrameInitFlag Then
			Me.defMyControl.FrameShape = Me.cmbFrameShape.SelectedIndex
		End If
	End Sub

	''' <summary>
	''' Picks the frame fill start colour while keeping the alpha from the scroll bar. Choosing it
	''' also drops any frame picture, as on the background tab.
	''' </summary>
	Private Sub cmdFrameFillStartColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdFrameFillStartColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		Dim tmpColor As System.Drawing.Color = cmdFrameFillStartColor.BackColor
		' The dialog is given the colour made fully opaque, because it edits only red, green and
		' blue.
		dlg.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			' The chosen RGB is combined with the scroll-bar alpha. A button colour of (128, 10,
			' 20, 30) opens the dialog at (255, 10, 20, 30); picking pure red then gives (128,
			' 255, 0, 0).
			cmdFrameFillStartColor.BackColor = Color.FromArgb(Me.vscFrameFillStartColorAlpha.Value, dlg.Color)
			' Frame picture and fill colour are treated as alternatives: both the preview and the
			' control's FramePicture are disposed and cleared.
			If Not Me.cmdFramePicture.Image Is Nothing Then
				Me.cmdFramePicture.Image.Dispose()
				Me.cmdFramePicture.Image = Nothing
				Me.defMyControl.FramePicture.Dispose()
				Me.defMyControl.FramePicture = Nothing
			End If
			If Not Me.m_FrameInitFlag Then
				Me.defMyControl.FrameFillStartColor = Me.cmdFrameFillStartColor.BackColor
			End If
		End If
	End Sub

	''' <summary>
	''' Rebuilds the control's start colour from the new alpha and its current RGB, then mirrors the
	''' result on the button, so the button and the control stay equal.
	''' </summary>
	Private Sub vscFrameFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscFrameFillStartColorAlpha.ValueChanged
		If Not Me.m_FrameInitFlag Then
			With Me.defMyControl
				.FrameFillStartColor = Color.FromArgb(Me.vscFrameFillStartColorAlpha.Value, .FrameFillStartColor.R, .FrameFillStartColor.G, .FrameFillStartColor.B)
				Me.cmdFrameFillStartColor.BackColor = .FrameFillStartColor
			End With
		End If
	End Sub

	''' <summary>
	''' Same as the start-colour handler, using the end-colour alpha bar and FrameFillEndColor.
	''' </summary>
	Private Sub cmdFrameFillEndColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdFrameFillEndColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		Dim tmpColor As System.Drawing.Color = cmdFrameFillEndColor.BackColor
		dlg.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdFrameFillEndColor.BackColor = Color.FromArgb(Me.vscFrameFillEndColorAlpha.Value, dlg.Color)
			If Not Me.cmdFramePicture.Image Is Nothing Then
				Me.cmdFramePicture.Image.Dispose()
				Me.cmdFramePicture.Image = Nothing
				Me.defMyControl.FramePicture.Dispose()
				Me.defMyControl.FramePicture = Nothing
			End If
			If Not Me.m_FrameInitFlag Then
				Me.defMyControl.FrameFillEndColor = Me.cmdFrameFillEndColor.BackColor
			End If
		End If
	End Sub

	Private Sub vscFrameFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscFrameFillEndColorAlpha.ValueChanged
		If Not Me.m_FrameInitFlag Then
			With Me.defMyControl
				.FrameFillEndColor = Color.FromArgb(Me.vscFrameFillEndColorAlpha.Value, .FrameFillEndColor.R, .FrameFillEndColor.G, .FrameFillEndColor.B)
				Me.cmdFrameFillEndColor.BackColor = .FrameFillEndColor
			End With
		End If
	End Sub
	
	Private Sub cmbFrameGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbFrameGradientMode.SelectedIndexChanged
		If Not Me.m_FrameInitFlag Then
			Me.defMyControl.FrameGradientMode = Me.cmbFrameGradientMode.SelectedIndex
		End If
	End Sub

	''' <summary>
	''' Same load-and-swap steps as the background picture, applied to FramePicture. A load that
	''' gives Nothing leaves the current image in place.
	''' </summary>
	Private Sub cmdFramePicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdFramePicture.Click
		Dim openPicture As New OpenFileDialog()
        openPicture.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
		openPicture.RestoreDirectory = True
		If openPicture.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			If openPicture.FileName <> "" Then
				Dim oldPicture As Image = Me.cmdFramePicture.Image
				Dim newPicture As Image = LoadPicture(openPicture.FileName)
				If newPicture Is Nothing Then Exit Sub
				Me.cmdFramePicture.Image = newPicture
				If Not Me.m_FrameInitFlag Then
					Me.defMyControl.FramePicture = Me.cmdFramePicture.Image
				End If
				If Not oldPicture Is Nothing Then
					oldPicture.Dispose()
				End If
			End If
		End If
	End Sub

	Private Sub chkFramePictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkFramePictureTransparent.CheckedChanged
		If Not Me.m_FrameInitFlag Then
			Me.defMyControl.FramePictureTransparent = Me.chkFramePictureTransparent.Checked
		End If
	End Sub

    ''' <summary>
    ''' The transparent key colour has no alpha bar and takes the dialog colour unchanged.
    ''' </summary>
    Private Sub cmdFramePictureTransColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdFramePictureTransColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		dlg.Color = cmdFramePictureTransColor.BackColor
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdFramePictureTransColor.BackColor = dlg.Color
			If Not Me.m_FrameInitFlag Then
				Me.defMyControl.FramePictureTransColor = Me.cmdFramePictureTransColor.BackColor
			End If
		End If
	End Sub
	
	Private Sub vscFrameBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscFrameBorderWidth.ValueChanged
		If Not Me.m_FrameInitFlag Then
			Me.defMyControl.FrameBorderWidth = Me.vscFrameBorderWidth.Value
		End If
	End Sub
	
	''' <summary>
	''' The frame border colour follows the fill-colour rule. The dialog works on the opaque RGB,
	''' and the result takes its alpha from vscFrameBorderColorAlpha.
	''' </summary>
	Private Sub cmdFrameBorderColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdFrameBorderColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		Dim tmpColor As System.Drawing.Color = cmdFrameBorderColor.BackColor
		dlg.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdFrameBorderColor.BackColor = Color.FromArgb(Me.vscFrameBorderColorAlpha.Value, dlg.Color)
			If Not Me.m_FrameInitFlag Then
				Me.defMyControl.FrameBorderColor = Me.cmdFrameBorderColor.BackColor
			End If
		End If
	End Sub
    
    ''' <summary>
    ''' Changes only the alpha of FrameBorderColor, keeping its RGB, and copies the result to the
    ''' button.
    ''' </summary>
    Private Sub vscFrameBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscFrameBorderColorAlpha.ValueChanged
		If Not Me.m_FrameInitFlag Then
			With Me.defMyControl
				.FrameBorderColor = Color.FromArgb(Me.vscFrameBorderColorAlpha.Value, .FrameBorderColor.R, .FrameBorderColor.G, .FrameBorderColor.B)
				Me.cmdFrameBorderColor.BackColor = .FrameBorderColor
			End With
		End If
	End Sub
	#End Region

    #Region " Portion property page "
	''' <summary>
	''' Lists every portion by its site name and fills the digital display settings. This routine
	''' raises no init flag itself; the per-portion fields are filled through InitPortionItem.
	''' </summary>
	Private Sub tabPortion_InitValues()
		Dim i As Integer

		With Me.defMyControl

			If .Portions.Count > 0 Then
				For i = 0 To .Portions.Count - 1
					' List position i matches Portions(i). Every add and remove below changes both
					' lists at the same index to keep that match.
					Me.lstPortionCollection.Items.Add(.Portions(i).Site.Name)
				Next
				' Selecting the first entry raises SelectedIndexChanged, which calls
				' InitPortionItem to show that portion.
				Me.lstPortionCollection.SelectedIndex = 0
			Else
				' With no portions, the per-portion controls are disabled, so their handlers
				' cannot run while the list has no selection.
				Me.EnablePortionControls(False)
			End If
			
			' These digital settings belong to the whole control, not to one portion, and they are
			' set without any init flag.
			Me.cmbDigitalStyle.SelectedIndex = .DigitalStyle
			Me.cmbDigitalMode.SelectedIndex = .DigitalMode
			Me.cmbDigitalTextStyle.SelectedIndex = .DigitalTextStyle
			Me.vscDigitalPosition.Value = .DigitalPosition
			Me.txtDigitalFormat.Text = .DigitalFormat
			Me.cmdDigitalBackColor.BackColor = .DigitalBackColor
		End With

	End Sub

	''' <summary>
	''' Shows the selected portion's settings in the per-portion controls, with m_PortionInitFlag
	''' raised so the handlers below do not write them back to the portion.
	''' </summary>
	Private Sub InitPortionItem()
		Me.m_PortionInitFlag = True

		' An index of -1, as when the last portion has just been removed, leaves the controls
		' showing their previous values. The flag is still lowered afterwards.
		If ((Me.lstPortionCollection.SelectedIndex >= 0) And (Me.lstPortionCollection.SelectedIndex < Me.lstPortionCollection.Items.Count)) Then
			With Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex)

                Me.cmdPortionFillStartColor.BackColor = .FillStartColor
				Me.vscPortionFillStartColorAlpha.Value = .FillStartColor.A
				Me.cmdPortionFillEndColor.BackColor = .FillEndColor
				Me.vscPortionFillEndColorAlpha.Value = .FillEndColor.A
                Me.cmbPortionGradientMode.SelectedIndex = .GradientMode
				Me.cmdPortionPicture.Image = .Picture
				Me.chkPortionPictureTransparent.Checked = .PictureTransparent
				Me.cmdPortionPictureTransColor.BackColor = .PictureTransColor
				' The portion value is shown with two decimals, for example 42 as "42.00" and 0.5
				' as "0.50".
				Me.txtPortionValue.Text = Format(.Value, "#0.00")
				Me.vscPortionDigitalX.Value = .DigitalX
				Me.vscPortionDigitalY.Value = .DigitalY
				Me.cmdPortionDigitalColor.BackColor = .DigitalColor
				Me.txtPortionTag.Text = .Tag
			End With
		End If
		Me.m_PortionInitFlag = False
	End Sub
	
	''' <summary>
	''' Enables or disables every control that edits a single portion, including Remove. The Add
	''' button is not changed, so a first portion can always be created.
	''' </summary>
	Private Sub EnablePortionControls(ByVal Flag As Boolean)

		Me.cmdPortionFillStartColor.Enabled = Flag
		Me.vscPortionFillStartColorAlpha.Enabled = Flag
		Me.cmdPortionFillEndColor.Enabled = Flag
		Me.vscPortionFillEndColorAlpha.Enabled = Flag
		Me.cmbPortionGradientMode.Enabled = Flag
		Me.cmdPortionPicture.Enabled = Flag
		Me.chkPortionPictureTransparent.Enabled = Flag
		Me.cmdPortionPictureTransColor.Enabled = Flag
		Me.txtPortionValue.Enabled = Flag
		Me.vscPortionDigitalX.Enabled = Flag
		Me.vscPortionDigitalY.Enabled = Flag
		Me.cmdPortionDigitalColor.Enabled = Flag
		Me.cmdPortionDigitalFont.Enabled = Flag
		Me.txtPortionTag.Enabled = Flag

		Me.cmdPortionRemove.Enabled = Flag
		
	End Sub

	''' <summary>
	''' Each change of selection reloads the per-portion controls from the newly selected item.
	''' </summary>
	Private Sub lstPortionCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstPortionCollection.SelectedIndexChanged

		Me.InitPortionItem()
		
	End Sub
	
	''' <summary>
	''' Creates a new portion, registers it, lists it and selects it, so it can be edited straight
	''' away.
	''' </summary>
	Private Sub cmdPortionAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPortionAdd.Click
		Dim NewPortion As PortionItem = New PortionItem()
		

		' The portion is added to the container first, because a component gets its Site only when
		' it joins a container. The list entry below reads NewPortion.Site.Name.
		Me.defMyControl.Container.Add(NewPortion)
		Me.defMyControl.Portions.Add(NewPortion)
		
		' A count of 1 means the list was empty until now, so the disabled portion controls are
		' turned back on.
		If Me.defMyControl.Portions.Count = 1 Then
			Me.EnablePortionControls(True)
		End If

		Me.lstPortionCollection.Items.Add(NewPortion.Site.Name)
		' Selecting the new last entry triggers InitPortionItem for it.
		Me.lstPortionCollection.SelectedIndex = Me.lstPortionCollection.Items.Count - 1
	End Sub
	
	''' <summary>
	''' Removes the selected portion from Portions, from the container and from the list, then
	''' selects a neighbouring entry.
	''' </summary>
	Private Sub cmdPortionRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPortionRemove.Click
		Dim Current As Integer
		Dim oldPortion As PortionItem
		' The index is saved first, because removing the list item changes the selection.
		Current = Me.lstPortionCollection.SelectedIndex
		oldPortion = Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex)
		Me.defMyControl.Portions.RemoveAt(Me.lstPortionCollection.SelectedIndex)
		Me.defMyControl.Container.Remove(oldPortion)
		Me.lstPortionCollection.Items.RemoveAt(Me.lstPortionCollection.SelectedIndex)
		Me.lstPortionCollection.Refresh()
		' Keeps the next selection inside the shrunk list. With three portions, removing index 2
		' leaves a count of 2, so Current drops to 1. Removing the only portion gives -1, which
		' leaves nothing selected.
		If Current >= Me.defMyControl.Portions.Count Then
			Current = Me.defMyControl.Portions.Count - 1
		End If
		Me.lstPortionCollection.SelectedIndex = Current
		' Once the last portion is gone, the per-portion controls are disabled again.
		If Me.defMyControl.Portions.Count = 0 Then
			Me.EnablePortionControls(False)
		End If
   End Sub

	''' <summary>
	''' Sets the selected portion's fill start colour using the same alpha merge as the frame tab.
	''' Any portion picture is disposed and cleared first.
	''' </summary>
	Private Sub cmdPortionFillStartColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPortionFillStartColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		Dim tmpColor As System.Drawing.Color = cmdPortionFillStartColor.BackColor
		dlg.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdPortionFillStartColor.BackColor = Color.FromArgb(Me.vscPortionFillStartColorAlpha.Value, dlg.Color)
			If Not Me.cmdPortionPicture.Image Is Nothing Then
				Me.cmdPortionPicture.Image.Dispose()
				Me.cmdPortionPicture.Image = Nothing
                Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).Picture.Dispose()
				Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).Picture = Nothing
			End If
			' Unlike the other tabs, the portion handlers call cstRedraw after changing a portion,
			' because they change a property of the portion item rather than of defMyControl
			' itself.
			If Not Me.m_PortionInitFlag Then
				Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).FillStartColor = Me.cmdPortionFillStartColor.BackColor
				Me.defMyControl.cstRedraw()
			End If
		End If
	End Sub
	''' <summary>
	''' Rebuilds the portion's start colour with the new alpha and its existing RGB, mirrors it on
	''' the button, and then redraws the control.
	''' </summary>
	Private Sub vscPortionFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscPortionFillStartColorAlpha.ValueChanged
		If Not Me.m_PortionInitFlag Then
			With Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex)
				.FillStartColor = Color.FromArgb(Me.vscPortionFillStartColorAlpha.Value, .FillStartColor.R, .FillStartColor.G, .FillStartColor.B)
				Me.cmdPortionFillStartColor.BackColor = .FillStartColor
			End With
			Me.defMyControl.cstRedraw()
		End If
	End Sub
	''' <summary>
	''' Same as the start-colour handler, applied to FillEndColor and its alpha bar.
	''' </summary>
	Private Sub cmdPortionFillEndColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPortionFillEndColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		Dim tmpColor As System.Drawing.Color = cmdPortionFillEndColor.BackColor
		dlg.Color = Color.FromArgb(255, tmpColor.R, tmpColor.G, tmpColor.B)
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdPortionFillEndColor.BackColor = Color.FromArgb(Me.vscPortionFillEndColorAlpha.Value, dlg.Color)
			If Not Me.cmdPortionPicture.Image Is Nothing Then
				Me.cmdPortionPicture.Image.Dispose()
				Me.cmdPortionPicture.Image = Nothing
                Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).Picture.Dispose()
				Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).Picture = Nothing
			End If
			If Not Me.m_PortionInitFlag Then
				Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).FillEndColor = Me.cmdPortionFillEndColor.BackColor
				Me.defMyControl.cstRedraw()
			End If
		End If
	End Sub
	Private Sub vscPortionFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscPortionFillEndColorAlpha.ValueChanged
		If Not Me.m_PortionInitFlag Then
			With Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex)
				.FillEndColor = Color.FromArgb(Me.vscPortionFillEndColorAlpha.Value, .FillEndColor.R, .FillEndColor.G, .FillEndColor.B)
				Me.cmdPortionFillEndColor.BackColor = .FillEndColor
			End With
			Me.defMyControl.cstRedraw()
		End If
	End Sub

	''' <summary>
	''' Writes the selected index as the portion's gradient mode and redraws the control.
	''' </summary>
	Private Sub cmbPortionGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPortionGradientMode.SelectedIndexChanged
		If Not Me.m_PortionInitFlag Then
			Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).GradientMode = Me.cmbPortionGradientMode.SelectedIndex
			Me.defMyControl.cstRedraw()
		End If
	End Sub

	''' <summary>
	''' Loads a picture for the selected portion. A Nothing result leaves the current picture in
	''' place, and the old image is disposed only after the swap.
	''' </summary>
	Private Sub cmdPortionPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPortionPicture.Click
		Dim openPicture As New OpenFileDialog()
        openPicture.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
		openPicture.RestoreDirectory = True
		If openPicture.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			If openPicture.FileName <> "" Then
				Dim oldPicture As Image = Me.cmdPortionPicture.Image
				Dim newPicture As Image = LoadPicture(openPicture.FileName)
				If newPicture Is Nothing Then Exit Sub
				Me.cmdPortionPicture.Image = newPicture
				If Not Me.m_PortionInitFlag Then
					Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).Picture = Me.cmdPortionPicture.Image
					Me.defMyControl.cstRedraw()
				End If
				If Not oldPicture Is Nothing Then
					oldPicture.Dispose()
				End If
			End If
		End If
	End Sub

	''' <summary>
	''' Stores the portion's picture transparency flag and redraws the control.
	''' </summary>
	Private Sub chkPortionPictureTransparent_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkPortionPictureTransparent.CheckedChanged
		If Not Me.m_PortionInitFlag Then
			Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).PictureTransparent = Me.chkPortionPictureTransparent.Checked
			Me.defMyControl.cstRedraw()
		End If
	End Sub

	''' <summary>
	''' The portion's transparent key colour is taken from the dialog without any alpha merge, and
	''' the control is redrawn afterwards.
	''' </summary>
	Private Sub cmdPortionPictureTransColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPortionPictureTransColor.Click
		Dim dlg As New ColorDialog()
		dlg.AllowFullOpen = True
		dlg.ShowHelp = False
		dlg.Color = cmdPortionPictureTransColor.BackColor
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			cmdPortionPictureTransColor.BackColor = dlg.Color
			If Not Me.m_PortionInitFlag Then
				Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex).PictureTransColor = Me.cmdPortionPictureTransColor.BackColor
				Me.defMyControl.cstRedraw()
			End If
		End If
	End Sub
	
	#End Region

End Class
End Namespace
