' Binds the property page's Background, General, Y-axis and Bar tabs to the indicator control
' being edited, held in defMyControl. Each tab has an InitValues routine that copies the control's
' current properties into its color buttons, combo boxes, spinners and text boxes, and one change
' handler per input that writes the new value straight back to the control. Each tab owns a
' Boolean init flag that is raised while its inputs are being filled, so the change events fired
' by that filling do not push values back. Color buttons show their color as BackColor and open a
' ColorDialog, and picture buttons load a file through LoadPicture. On the Bar tab, the list box
' selection chooses which item of the Bars collection the per-bar inputs edit, and Add and Remove
' keep the list, the Bars collection and the control's Container in step.
Option Strict On
Option Explicit On 

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel

Imports ZALVAREX.Win.IndicatorComponent.Design.CommonModule

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Code to all pages "
    ''' <summary>
    ''' Fills every tab from the control. The control's AutoRedraw setting is saved in
    ''' m_SaveAutoRedraw and then forced on, so each edit made on the page repaints the control at
    ''' once. The tab routines run in a fixed order, and each one is guarded by its own init flag.
    ''' </summary>
    Private Sub AllPages_InitValues()
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = True
        tabBackground_InitValues()
        tabGeneral_InitValues()
        tabYAxis_InitValues()
        tabBar_InitValues()
        tabBand_InitValues()
        tabLegend_InitValues()
        tabCaption_InitValues()
    End Sub
#End Region

#Region " Code to tabBackground "
    ''' <summary>
    ''' Copies the control's background and border properties into the Background tab. Raising
    ''' m_BackgroundInitFlag first keeps the SelectedIndexChanged and ValueChanged events fired by
    ''' these assignments from writing the same values back to the control.
    ''' </summary>
    Private Sub tabBackground_InitValues()
        m_BackgroundInitFlag = True
        With defMyControl
            cmdBackFillStartColor.BackColor = .BackFillStartColor
            cmdBackFillEndColor.BackColor = .BackFillEndColor
            ' Integer style and mode properties map one-to-one onto combo box positions, so each
            ' combo's items must stay in the same order as the property's values.
            cmbBackGradientMode.SelectedIndex = .BackGradientMode
            ' The button shows the control's own BackPicture object, not a copy, because Image is
            ' a reference type.
            cmdBackPicture.Image = .BackPicture
            vscOutLineWidth.Value = .OutLineWidth
            vscInLineWidth.Value = .InLineWidth
            vscBorderWidth.Value = .BorderWidth
            cmdBorderLight.BackColor = .BorderLight
            cmdBorderShadow.BackColor = .BorderShadow
            cmdBorderColor.BackColor = .BorderColor
            ' Line styles are numbered from 1 while combo indices start at 0, hence the minus one
            ' here and the plus one in the handlers: OutLineStyle 3 selects index 2.
            cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
            cmbInlineStyle.SelectedIndex = .InLineStyle - 1
            cmbBorderShape.SelectedIndex = .BorderShape
            cmbBorderMode.SelectedIndex = .BorderMode
            cmbBorderGradientMode.SelectedIndex = .BorderGradientMode
            cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
            cmbEffect.SelectedIndex = .Effect
        End With
        ' Lowering the flag at the end is what lets later user edits reach the control; if it
        ' stayed raised, every handler on this tab would do nothing.
        m_BackgroundInitFlag = False
    End Sub
    ''' <summary>
    ''' Lets the user pick the gradient start color. The dialog opens on the button's current color,
    ''' and only an OK result changes anything. Choosing a fill color also disposes any background
    ''' picture and clears it from both the button and the control. That test goes by the button's
    ''' image, so it relies on the button and the control holding the picture together.
    ''' </summary>
    Private Sub cmdBackFillStartColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBackFillStartColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdBackFillStartColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdBackFillStartColor.BackColor = aColorDialog.Color
            If cmdBackPicture.Image IsNot Nothing Then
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

    ''' <summary>
    ''' Follows the same flow as the start color: pick the end color, clear any background picture,
    ''' then store the color on the control.
    ''' </summary>
    Private Sub cmdBackFillEndColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBackFillEndColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdBackFillEndColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdBackFillEndColor.BackColor = aColorDialog.Color
            If cmdBackPicture.Image IsNot Nothing Then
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
    ''' The gradient mode is stored as the raw selected index.
    ''' </summary>
    Private Sub cmbBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbBackGradientMode.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BackGradientMode = cmbBackGradientMode.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Loads a background image from a file the user picks. If LoadPicture returns Nothing, the
    ''' method exits and the old picture stays in place. Otherwise the button's previous image is
    ''' disposed, and the new image is shown on the button and handed to the control, so both refer
    ''' to the same Image instance.
    ''' </summary>
    Private Sub cmdBackPicture_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBackPicture.Click
        Dim aOpenFileDialog As New OpenFileDialog
        aOpenFileDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf" & _
            "|All files (*.*)|*.*"
        aOpenFileDialog.RestoreDirectory = True
        ' A Cancel result or an empty file name leaves everything unchanged.
        If (aOpenFileDialog.ShowDialog = DialogResult.OK) AndAlso (aOpenFileDialog.FileName <> "") Then
            Dim aImage As Image = LoadPicture(aOpenFileDialog.FileName)
            If aImage Is Nothing Then Exit Sub
            ' Only the button's old image is disposed here; the control receives the new image a
            ' few lines below.
            If cmdBackPicture.Image IsNot Nothing Then cmdBackPicture.Image.Dispose()
            cmdBackPicture.Image = aImage
            If m_BackgroundInitFlag = False Then
                defMyControl.BackPicture = cmdBackPicture.Image
            End If
        End If
    End Sub

    ''' <summary>
    ''' Spinner values go through CInt because Option Strict On allows no implicit narrowing; a
    ''' fractional value is rounded to a whole number.
    ''' </summary>
    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscOutLineWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.OutLineWidth = CInt(vscOutLineWidth.Value)
        End If
    End Sub

    Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscInLineWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.InLineWidth = CInt(vscInLineWidth.Value)
        End If
    End Sub

    Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscBorderWidth.ValueChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderWidth = CInt(vscBorderWidth.Value)
        End If
    End Sub

    ''' <summary>
    ''' The border color, light and shadow handlers share one pattern: open the dialog on the
    ''' button's color, show the choice on the button, then store it on the control. None of them
    ''' touches the background picture.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdBorderColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdBorderColor.BackColor = aColorDialog.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderColor = cmdBorderColor.BackColor
            End If
        End If
    End Sub

    Private Sub cmdBorderLight_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdBorderLight.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdBorderLight.BackColor = aColorDialog.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderLight = cmdBorderLight.BackColor
            End If
        End If
    End Sub

    Private Sub cmdBorderShadow_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdBorderShadow.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdBorderShadow.BackColor = aColorDialog.Color
            If m_BackgroundInitFlag = False Then
                defMyControl.BorderShadow = cmdBorderShadow.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts back from the zero-based combo index, so index 0 stores style 1.
    ''' </summary>
    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
        End If
    End Sub

    Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
        End If
    End Sub

    Private Sub cmbBorderShape_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbBorderShape.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderShape = cmbBorderShape.SelectedIndex
        End If
    End Sub

    Private Sub cmbBorderMode_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbBorderMode.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderMode = cmbBorderMode.SelectedIndex
        End If
    End Sub

    Private Sub cmbBorderGradientMode_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbBorderGradientMode.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.BorderGradientMode = cmbBorderGradientMode.SelectedIndex
        End If
    End Sub

    Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Effect, like the other combo-backed properties, takes the raw selected index.
    ''' </summary>
    Private Sub cmbEffect_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbEffect.SelectedIndexChanged
        If m_BackgroundInitFlag = False Then
            defMyControl.Effect = cmbEffect.SelectedIndex
        End If
    End Sub
#End Region

#Region " Code to tabGeneral "
    ''' <summary>
    ''' Fills the General tab from the control under m_GeneralInitFlag. Area position and size are
    ''' converted to Decimal for the spinners and back with CDbl in the handlers. AreaBorder and
    ''' Slider are numbers shown as check boxes: CBool maps 0 to unchecked and any other value to
    ''' checked.
    ''' </summary>
    Private Sub tabGeneral_InitValues()
        m_GeneralInitFlag = True
        With defMyControl
            cmbOrientation.SelectedIndex = .Orientation
            cmbDirection.SelectedIndex = .Direction
            vscAreaLeft.Value = CDec(.AreaLeft)
            vscAreaTop.Value = CDec(.AreaTop)
            vscAreaWidth.Value = CDec(.AreaWidth)
            vscAreaHeight.Value = CDec(.AreaHeight)
            cmdAreaBackFillStartColor.BackColor = .AreaBackFillStartColor
            cmdAreaBackFillEndColor.BackColor = .AreaBackFillEndColor
            cmbAreaBackGradientMode.SelectedIndex = .AreaBackGradientMode
            ' As on the Background tab, the button and the control share the same Image instance.
            cmdAreaBackPicture.Image = .AreaBackPicture
            chkAreaBorder.Checked = CBool(.AreaBorder)
            cmbGridStyle.SelectedIndex = .GridStyle
            cmdGridColor.BackColor = .GridColor
            chkSlider.Checked = CBool(.Slider)
        End With
        m_GeneralInitFlag = False
    End Sub

    Private Sub cmbOrientation_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbOrientation.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.Orientation = cmbOrientation.SelectedIndex
        End If
    End Sub

    Private Sub cmbDirection_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbDirection.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.Direction = cmbDirection.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' CDbl keeps any fractional part of the area values, unlike the CInt used for the widths.
    ''' </summary>
    Private Sub vscAreaLeft_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscAreaLeft.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaLeft = CDbl(vscAreaLeft.Value)
        End If
    End Sub

    Private Sub vscAreaTop_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscAreaTop.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaTop = CDbl(vscAreaTop.Value)
        End If
    End Sub

    Private Sub vscAreaWidth_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscAreaWidth.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaWidth = CDbl(vscAreaWidth.Value)
        End If
    End Sub

    Private Sub vscAreaHeight_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscAreaHeight.ValueChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaHeight = CDbl(vscAreaHeight.Value)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same start-color flow as the Background tab, here to the plotting area's fill
    ''' and picture.
    ''' </summary>
    Private Sub cmdAreaBackFillStartColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdAreaBackFillStartColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdAreaBackFillStartColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdAreaBackFillStartColor.BackColor = aColorDialog.Color
            If cmdAreaBackPicture.Image IsNot Nothing Then
                cmdAreaBackPicture.Image.Dispose()
                cmdAreaBackPicture.Image = Nothing
                defMyControl.AreaBackPicture.Dispose()
                defMyControl.AreaBackPicture = Nothing
            End If
            If m_GeneralInitFlag = False Then
                defMyControl.AreaBackFillStartColor = cmdAreaBackFillStartColor.BackColor
            End If
        End If
    End Sub

    Private Sub cmdAreaBackFillEndColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdAreaBackFillEndColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdAreaBackFillEndColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdAreaBackFillEndColor.BackColor = aColorDialog.Color
            If cmdAreaBackPicture.Image IsNot Nothing Then
                cmdAreaBackPicture.Image.Dispose()
                cmdAreaBackPicture.Image = Nothing
                defMyControl.AreaBackPicture.Dispose()
                defMyControl.AreaBackPicture = Nothing
            End If
            If m_GeneralInitFlag = False Then
                defMyControl.AreaBackFillEndColor = cmdAreaBackFillEndColor.BackColor
            End If
        End If
    End Sub

    Private Sub cmbAreaBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbAreaBackGradientMode.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.AreaBackGradientMode = cmbAreaBackGradientMode.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Loads the area picture. A failed load exits and keeps the old picture; otherwise the old
    ''' button image is disposed and the new image goes to both the button and the control.
    ''' </summary>
    Private Sub cmdAreaBackPicture_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdAreaBackPicture.Click
        Dim aOpenFileDialog As New OpenFileDialog
        aOpenFileDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf" & _
            "|All files (*.*)|*.*"
        aOpenFileDialog.RestoreDirectory = True
        If (aOpenFileDialog.ShowDialog() = DialogResult.OK) AndAlso (aOpenFileDialog.FileName <> "") Then
            Dim aImage As Image = LoadPicture(aOpenFileDialog.FileName)
            If aImage Is Nothing Then Exit Sub
            If cmdAreaBackPicture.Image IsNot Nothing Then cmdAreaBackPicture.Image.Dispose()
            cmdAreaBackPicture.Image = aImage
            If m_GeneralInitFlag = False Then
                defMyControl.AreaBackPicture = cmdAreaBackPicture.Image
            End If
        End If
    End Sub

    ''' <summary>
    ''' AreaBorder is stored as 1 or 0 rather than as a Boolean, which matches the CBool read in
    ''' tabGeneral_InitValues.
    ''' </summary>
    Private Sub chkAreaBorder_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkAreaBorder.CheckedChanged
        If m_GeneralInitFlag = False Then
            If chkAreaBorder.Checked = True Then
                defMyControl.AreaBorder = 1
            Else
                defMyControl.AreaBorder = 0
            End If
        End If
    End Sub

    Private Sub cmbGridStyle_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbGridStyle.SelectedIndexChanged
        If m_GeneralInitFlag = False Then
            defMyControl.GridStyle = cmbGridStyle.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Grid color follows the plain dialog pattern and has no picture to clear.
    ''' </summary>
    Private Sub cmdGridColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdGridColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdGridColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdGridColor.BackColor = aColorDialog.Color
            If m_GeneralInitFlag = False Then
                defMyControl.GridColor = cmdGridColor.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slider uses the same 1/0 encoding as AreaBorder.
    ''' </summary>
    Private Sub chkSlider_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkSlider.CheckedChanged
        If m_GeneralInitFlag = False Then
            If chkSlider.Checked = True Then
                defMyControl.Slider = 1
            Else
                defMyControl.Slider = 0
            End If
        End If
    End Sub
#End Region

#Region " Code to tabYAxis "
    ''' <summary>
    ''' Fills the Y-axis tab under m_YAxisInitFlag. Range values are shown with the format "#0.00",
    ''' which always gives two decimals and at least one integer digit: 5 shows as "5.00" and 0.5 as
    ''' "0.50". Setting these text boxes raises TextChanged, and the flag keeps the rounded text
    ''' from being parsed back; without it, a value such as 1.234 would return to the control as
    ''' 1.23.
    ''' </summary>
    Private Sub tabYAxis_InitValues()
        m_YAxisInitFlag = True
        With defMyControl
            txtYMin.Text = Format(.YMin, "#0.00")
            txtYMax.Text = Format(.YMax, "#0.00")
            txtYDisplayMin.Text = Format(.YDisplayMin, "#0.00")
            txtYDisplayMax.Text = Format(.YDisplayMax, "#0.00")
            txtSetPointValue.Text = Format(.SetPointValue, "#0.00")
            vscYMinorTicNum.Value = .YMinorTicNum
            vscYMajorTicNum.Value = .YMajorTicNum
            vscYMinorTicLen.Value = .YMinorTicLen
            vscYMajorTicLen.Value = .YMajorTicLen
            cmbYTicStyle.SelectedIndex = .YTicStyle
            cmbYTicMode.SelectedIndex = .YTicMode
            cmdYTicColor.BackColor = .YTicColor
            vscYLabelOffset.Value = .YLabelOffset
            cmbYLabelAlign.SelectedIndex = .YLabelAlign
            txtYLabelFormat.Text = .YLabelFormat
            ' Under Option Strict, assigning YLabel directly to Checked means YLabel is a Boolean
            ' on the control.
            chkYLabel.Checked = .YLabel
        End With
        m_YAxisInitFlag = False
    End Sub

    ''' <summary>
    ''' TextChanged fires on every keystroke, so YMin is reassigned from MyCDbl's reading of each
    ''' intermediate text, such as "1" and then "12" while typing 12.
    ''' </summary>
    Private Sub txtYMin_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtYMin.TextChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YMin = MyCDbl(txtYMin.Text)
        End If
    End Sub

    Private Sub txtYMax_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtYMax.TextChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YMax = MyCDbl(txtYMax.Text)
        End If
    End Sub

    ''' <summary>
    ''' YDisplayMin and YDisplayMax are set independently of YMin and YMax and of each other.
    ''' </summary>
    Private Sub txtYDisplayMin_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtYDisplayMin.TextChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YDisplayMin = MyCDbl(txtYDisplayMin.Text)
        End If
    End Sub

    Private Sub txtYDisplayMax_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtYDisplayMax.TextChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YDisplayMax = MyCDbl(txtYDisplayMax.Text)
        End If
    End Sub

    ''' <summary>
    ''' The set point goes through the same keystroke-by-keystroke parsing as the range values.
    ''' </summary>
    Private Sub txtSetPointValue_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtSetPointValue.TextChanged
        If m_YAxisInitFlag = False Then
            defMyControl.SetPointValue = MyCDbl(txtSetPointValue.Text)
        End If
    End Sub

    ''' <summary>
    ''' The tic counts and lengths are whole numbers, so their spinner values pass through CInt.
    ''' </summary>
    Private Sub vscYMinorTicNum_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscYMinorTicNum.ValueChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YMinorTicNum = CInt(vscYMinorTicNum.Value)
        End If
    End Sub

    Private Sub vscYMajorTicNum_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscYMajorTicNum.ValueChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YMajorTicNum = CInt(vscYMajorTicNum.Value)
        End If
    End Sub

    Private Sub vscYMinorTicLen_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscYMinorTicLen.ValueChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YMinorTicLen = CInt(vscYMinorTicLen.Value)
        End If
    End Sub

    Private Sub vscYMajorTicLen_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscYMajorTicLen.ValueChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YMajorTicLen = CInt(vscYMajorTicLen.Value)
        End If
    End Sub

    Private Sub cmbYTicStyle_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbYTicStyle.SelectedIndexChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YTicStyle = cmbYTicStyle.SelectedIndex
        End If
    End Sub

    Private Sub cmbYTicMode_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbYTicMode.SelectedIndexChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YTicMode = cmbYTicMode.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Tic color follows the plain dialog pattern: show the choice on the button, then store it on
    ''' the control.
    ''' </summary>
    Private Sub cmdYTicColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdYTicColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdYTicColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdYTicColor.BackColor = aColorDialog.Color
            If m_YAxisInitFlag = False Then
                defMyControl.YTicColor = cmdYTicColor.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a font dialog seeded with the control's current label font and applies the choice only
    ''' on OK. It does not consult m_YAxisInitFlag; the init routine never triggers this handler.
    ''' </summary>
    Private Sub cmdYLabelFont_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdYLabelFont.Click
        Dim aFontDialog As New FontDialog
        aFontDialog.Font = defMyControl.YLabelFont
        If aFontDialog.ShowDialog = DialogResult.OK Then
            defMyControl.YLabelFont = aFontDialog.Font
        End If
    End Sub

    Private Sub vscYLabelOffset_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscYLabelOffset.ValueChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YLabelOffset = CInt(vscYLabelOffset.Value)
        End If
    End Sub

    Private Sub cmbYLabelAlign_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbYLabelAlign.SelectedIndexChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YLabelAlign = cmbYLabelAlign.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' The label format text goes to the control verbatim on every keystroke, with no parsing.
    ''' </summary>
    Private Sub txtYLabelFormat_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtYLabelFormat.TextChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YLabelFormat = txtYLabelFormat.Text
        End If
    End Sub

    Private Sub chkYLabel_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkYLabel.CheckedChanged
        If m_YAxisInitFlag = False Then
            defMyControl.YLabel = chkYLabel.Checked
        End If
    End Sub
#End Region

#Region " Code to tabBar "
    ''' <summary>
    ''' Fills the bar list with each bar's Site name in collection order, so list position i stands
    ''' for Bars item i; the handlers below rely on this to index Bars by SelectedIndex. Selecting
    ''' item 0 raises SelectedIndexChanged, which loads that bar's values. With no bars, the per-bar
    ''' inputs are disabled instead.
    ''' </summary>
    Private Sub tabBar_InitValues()
        With defMyControl
            If .Bars.Count > 0 Then
                For I As Integer = 0 To .Bars.Count - 1
                    ' Site is Nothing for a component that was never added to a container, so each
                    ' bar listed here must already be sited.
                    lstBarCollection.Items.Add(.Bars.Item(I).Site.Name)
                Next I
                lstBarCollection.SelectedIndex = 0
            Else
                EnableBarControls(False)
            End If
            ' DigitalStyle is set while m_BarInitFlag is down, so its handler runs and writes the
            ' same index back to the control.
            cmbDigitalStyle.SelectedIndex = .DigitalStyle
        End With
    End Sub

    ''' <summary>
    ''' Loads the selected bar's properties into the per-bar inputs, guarded by m_BarInitFlag. A
    ''' SelectedIndex of -1, as after removing the last bar, fails the range check and leaves the
    ''' inputs as they were. The alpha spinners are seeded from each color's A channel, so a fill
    ''' color with alpha 128 shows 128 beside its button.
    ''' </summary>
    Private Sub InitBarItem()
        m_BarInitFlag = True
        If (lstBarCollection.SelectedIndex >= 0) And (lstBarCollection.SelectedIndex < lstBarCollection.Items.Count) Then
            With defMyControl.Bars.Item(lstBarCollection.SelectedIndex)
                txtBarValue.Text = Format(.Value, "#0.00")
                cmbBarStyle.SelectedIndex = .Style
                vscBarStart.Value = .Start
                vscBarWidth.Value = .Width
                txtBarTag.Text = .Tag
                cmdBarDigitalColor.BackColor = .DigitalColor
                txtBarDigitalFormat.Text = .DigitalFormat
                vscBarDigitalX.Value = CDec(.DigitalX)
                vscBarDigitalY.Value = CDec(.DigitalY)
                vscBarDigitalOffset.Value = .DigitalOffset
                cmdBarFillStartColor.BackColor = .FillStartColor
                vscBarFillStartColorAlpha.Value = CInt(.FillStartColor.A)
                cmdBarFillEndColor.BackColor = .FillEndColor
                vscBarFillEndColorAlpha.Value = CInt(.FillEndColor.A)
                cmbBarGradientMode.SelectedIndex = .GradientMode
                vscBarBorderWidth.Value = CDec(.BorderWidth)
                cmdBarBorderColor.BackColor = .BorderColor
                vscBarBorderColorAlpha.Value = CInt(.BorderColor.A)
                ' The button shows the bar's Picture object itself.
                cmdBarPicture.Image = .Picture
                chkBarPictureTransparent.Checked = .PictureTransparent
                cmdBarPictureTransColor.BackColor = .PictureTransColor
            End With
        End If
        m_BarInitFlag = False
    End Sub

    ''' <summary>
    ''' Enables or disables every per-bar input together, including Remove, so no bar can be edited
    ''' or removed while the collection is empty. cmdBarAdd is not in this list, so adding stays
    ''' possible.
    ''' </summary>
    Private Sub EnableBarControls(ByVal Flag As Boolean)
        txtBarValue.Enabled = Flag
        cmbBarStyle.Enabled = Flag
        vscBarStart.Enabled = Flag
        vscBarWidth.Enabled = Flag
        txtBarTag.Enabled = Flag
        cmdBarDigitalColor.Enabled = Flag
        txtBarDigitalFormat.Enabled = Flag
        cmdBarDigitalFont.Enabled = Flag
        vscBarDigitalX.Enabled = Flag
        vscBarDigitalY.Enabled = Flag
        vscBarDigitalOffset.Enabled = Flag
        cmdBarFillStartColor.Enabled = Flag
        vscBarFillStartColorAlpha.Enabled = Flag
        cmdBarFillEndColor.Enabled = Flag
        vscBarFillEndColorAlpha.Enabled = Flag
        cmbBarGradientMode.Enabled = Flag
        vscBarBorderWidth.Enabled = Flag
        cmdBarBorderColor.Enabled = Flag
        vscBarBorderColorAlpha.Enabled = Flag
        cmdBarPicture.Enabled = Flag
        chkBarPictureTransparent.Enabled = Flag
        cmdBarPictureTransColor.Enabled = Flag
        cmdBarRemove.Enabled = Flag
    End Sub

    ''' <summary>
    ''' Every selection change reloads the per-bar inputs, including the changes made in code by Add
    ''' and Remove.
    ''' </summary>
    Private Sub lstBarCollection_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles lstBarCollection.SelectedIndexChanged
        InitBarItem()
    End Sub

    ''' <summary>
    ''' Creates a bar and adds it first to the control's Container and then to Bars. Adding it to
    ''' the container sites the component, which supplies the Site.Name the list shows. The first
    ''' bar re-enables the inputs, and selecting the new list entry loads its values through
    ''' InitBarItem.
    ''' </summary>
    Private Sub cmdBarAdd_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBarAdd.Click
        Dim aBarItem As New BarItem
        defMyControl.Container.Add(aBarItem)
        defMyControl.Bars.Add(aBarItem)
        If defMyControl.Bars.Count = 1 Then
            EnableBarControls(True)
        End If
        lstBarCollection.Items.Add(aBarItem.Site.Name)
        ' Selecting the last entry keeps the list index equal to the new bar's position in Bars.
        lstBarCollection.SelectedIndex = lstBarCollection.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Removes the selected bar from Bars, from the control's Container and from the list. The
    ''' saved index is then clamped to the new count and reselected. Removing index 2 of 3 bars
    ''' leaves a count of 2, so index 1 is selected. Removing the only bar gives -1, which clears
    ''' the selection, and the inputs are then disabled.
    ''' </summary>
    Private Sub cmdBarRemove_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBarRemove.Click
        Dim aIndex As Integer
        Dim aBarItem As BarItem
        aIndex = lstBarCollection.SelectedIndex
        ' These reads of SelectedIndex come before the list entry is removed, so all of them name
        ' the same bar.
        aBarItem = defMyControl.Bars.Item(lstBarCollection.SelectedIndex)
        defMyControl.Bars.RemoveAt(lstBarCollection.SelectedIndex)
        defMyControl.Container.Remove(aBarItem)
        lstBarCollection.Items.RemoveAt(lstBarCollection.SelectedIndex)
        lstBarCollection.Refresh()
        If aIndex >= defMyControl.Bars.Count Then
            aIndex = defMyControl.Bars.Count - 1
        End If
        lstBarCollection.SelectedIndex = aIndex
        If defMyControl.Bars.Count = 0 Then
            EnableBarControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Bar edits write to the selected item in Bars and then call cstRedraw on the control. The
    ''' value text is parsed by MyCDbl on each keystroke.
    ''' </summary>
    Private Sub txtBarValue_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtBarValue.TextChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).Value = MyCDbl(txtBarValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbBarStyle_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbBarStyle.SelectedIndexChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).Style = cmbBarStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Start and Width are stored as integers, so the spinner values are rounded by CInt.
    ''' </summary>
    Private Sub vscBarStart_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscBarStart.ValueChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).Start = CInt(vscBarStart.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscBarWidth_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscBarWidth.ValueChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).Width = CInt(vscBarWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtBarTag_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtBarTag.TextChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).Tag = txtBarTag.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The digital color uses the plain dialog pattern and then redraws the control.
    ''' </summary>
    Private Sub cmdBarDigitalColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBarDigitalColor.Click
        Dim aColorDialog As New ColorDialog
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        aColorDialog.Color = cmdBarDigitalColor.BackColor
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdBarDigitalColor.BackColor = aColorDialog.Color
            If m_BarInitFlag = False Then
                defMyControl.Bars.Item(lstBarCollection.SelectedIndex).DigitalColor = cmdBarDigitalColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The digital label position is kept as Double, unlike the integer DigitalOffset.
    ''' </summary>
    Private Sub vscBarDigitalX_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscBarDigitalX.ValueChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).DigitalX = CDbl(vscBarDigitalX.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscBarDigitalY_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscBarDigitalY.ValueChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).DigitalY = CDbl(vscBarDigitalY.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtBarDigitalFormat_TextChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtBarDigitalFormat.TextChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).DigitalFormat = txtBarDigitalFormat.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Opens a font dialog on the selected bar's digital font; on OK it stores the font and
    ''' redraws. It needs a valid selection, which the disabled button guarantees when there are no
    ''' bars.
    ''' </summary>
    Private Sub cmdBarDigitalFont_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBarDigitalFont.Click
        Dim aFontDialog As New FontDialog
        aFontDialog.Font = defMyControl.Bars.Item(lstBarCollection.SelectedIndex).DigitalFont
        If aFontDialog.ShowDialog = DialogResult.OK Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).DigitalFont = aFontDialog.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' DigitalStyle belongs to the control rather than to a bar. It is therefore written without a
    ''' cstRedraw call, and the list selection plays no part.
    ''' </summary>
    Private Sub cmbDigitalStyle_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmbDigitalStyle.SelectedIndexChanged
        If m_BarInitFlag = False Then
            defMyControl.DigitalStyle = cmbDigitalStyle.SelectedIndex
        End If
    End Sub

    Private Sub vscBarDigitalOffset_ValueChanged(ByVal sender As Object, _
    ByVal e As EventArgs) Handles vscBarDigitalOffset.ValueChanged
        If m_BarInitFlag = False Then
            defMyControl.Bars.Item(lstBarCollection.SelectedIndex).DigitalOffset = CInt(vscBarDigitalOffset.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Picks the bar's fill start color while keeping the alpha set by the spinner. The dialog
    ''' opens on an opaque copy because ColorDialog works in RGB only. The result is then given the
    ''' spinner's alpha, so alpha 128 with red picked gives ARGB 128,255,0,0. Choosing the color
    ''' also disposes the button's picture and clears the bar's Picture.
    ''' </summary>
    Private Sub cmdBarFillStartColor_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdBarFillStartColor.Click
        Dim aColorDialog As New ColorDialog
        Dim tColor As Color
        aColorDialog.AllowFullOpen = True
        aColorDialog.ShowHelp = False
        tColor = cmdBarFillStartColor.BackColor
        aColorDialog.Color = Color.FromArgb(255, tColor.R, tColor.G, tColor.B)
        If aColorDialog.ShowDialog() = DialogResult.OK Then
            cmdBarFillStartColor.BackColor = Color.FromArgb(CInt(vscBarFillStartColorAlpha.Value), aColorDialog.Color)
            If cmdBarPicture.Image IsNot Nothing Then
                cmdBarPicture.Image.Dispose()
                cmdBarPicture.Image = Nothing
                defMyControl.Bars.Item(lstBarCollection.SelectedIndex).Picture = Nothing
            End If
            If m_BarInitFlag = False Then
                defMyControl.Bars.Item(lstBarCollection.SelectedIndex).FillStartColor = cmdBarFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

#End Region

End Class
End Namespace
