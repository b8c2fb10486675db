' Connects the Tic, Knob and Caption tabs of a property-page form to the slider held in
' defMyControl, so each editor shows and changes one property of that control or of one of its tic
' or caption items. Each tab has a load routine that copies the control's current values into its
' editors while a per-tab flag (m_TicInitFlag, m_KnobInitFlag or m_CaptionInitFlag) is True, and
' each change handler returns at once while its flag is set, so loading never writes back. Outside
' loading, every handler writes its editor's value to the control as soon as it changes, so edits
' show up at once. Color editors pair a button whose BackColor shows the color with an alpha
' spinner: the color dialog picks RGB and the spinner supplies alpha. Captions are added to and
' removed from both the control's Captions list and its Container, and the caption list box stays
' index-aligned with Captions.
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports System.ComponentModel
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.ComponentModel.Com2Interop
Imports ZALVAREX.Cls.Win.Slider

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the spinner value to the tic selected in lstTicCollection, then redraws. The list
    ''' index is used directly as the index into Tics, so the list and the collection must stay in
    ''' the same order.
    ''' </summary>
    Private Sub vscTicBorderWidth_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscTicBorderWidth.ValueChanged
        ' This runs while the tic editors are being loaded from the control, so the value being
        ' set here already came from the control and must not be written back.
        If (m_TicInitFlag = True) Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).BorderWidth = _
         Convert.ToInt32(vscTicBorderWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub cmdTicBorderColor_Click( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs _
     ) Handles cmdTicBorderColor.Click
        ' The dialog starts at the button's current color. The button is then updated before the
        ' init check, so it always shows the user's choice.
        Dim objColorBorderColor As New ColorDialog()
        objColorBorderColor.AllowFullOpen = True
        objColorBorderColor.ShowHelp = False
        objColorBorderColor.Color = cmdTicBorderColor.BackColor
        If objColorBorderColor.ShowDialog() = DialogResult.OK Then
            cmdTicBorderColor.BackColor = objColorBorderColor.Color
            ' Only the write to the selected tic and the redraw are skipped during loading; the
            ' button has already been recolored above.
            If (m_TicInitFlag = True) Then Exit Sub
            defMyControl.Tics(lstTicCollection.SelectedIndex).BorderColor = cmdTicBorderColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Works like the border-width handler above: the spinner value goes into ShadowWidth of the
    ''' selected tic, followed by a redraw.
    ''' </summary>
    Private Sub vscTicShadowWidth_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscTicShadowWidth.ValueChanged
        If (m_TicInitFlag = True) Then Exit Sub
        defMyControl.Tics(lstTicCollection.SelectedIndex).ShadowWidth = _
         Convert.ToInt32(vscTicShadowWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Fills every Knob-tab editor from defMyControl. Setting each editor fires its change handler.
    ''' Those handlers see m_KnobInitFlag = True and return, so the control is read but never
    ''' written while this runs.
    ''' </summary>
    Private Sub tabKnob_InitValues()
        m_KnobInitFlag = True
        With defMyControl
            ' The library, shape and mouse-control values are used directly as combo indices, so
            ' each combo's items must be listed in the numeric order of those values.
            cmbKnobLibrary.SelectedIndex = .KnobLibrary
            cmbKnobShape.SelectedIndex = .KnobShape
            cmbMouseControl.SelectedIndex = .MouseControl
            vscKnobInner.Value = Convert.ToDecimal(.KnobInner)
            vscKnobOuter.Value = Convert.ToDecimal(.KnobOuter)
            vscKnobWidth.Value = Convert.ToDecimal(.KnobWidth)
            ' "#0.00" always shows two decimals and at least one integer digit. For example, 3.5
            ' is shown as "3.50" and 0.25 as "0.25".
            txtSnapValue.Text = Format(.SnapValue, "#0.00")
            chkSnapEnabled.Checked = .SnapEnabled
            vscDigitalX.Value = Convert.ToDecimal(.DigitalX)
            vscDigitalY.Value = Convert.ToDecimal(.DigitalY)
            cmdDigitalColor.BackColor = .DigitalColor
            cmbDigitalStyle.SelectedIndex = .DigitalStyle
            txtDigitalFormat.Text = .DigitalFormat
            txtValue.Text = Format(.Value, "#0.00")

            cmdKnobFillStartColor.BackColor = .KnobFillStartColor
            ' The fill colors carry their own alpha. The button receives the whole color, and the
            ' alpha spinner receives only the A component (0 to 255), which the alpha handlers
            ' later merge back with the RGB.
            vscKnobFillStartColorAlpha.Value = Convert.ToDecimal(.KnobFillStartColor.A)
            cmdKnobFillEndColor.BackColor = .KnobFillEndColor
            vscKnobFillEndColorAlpha.Value = Convert.ToDecimal(.KnobFillEndColor.A)

            cmbKnobGradientMode.SelectedIndex = .KnobGradientMode

            ' The button receives the control's knob image so that it shows a preview. A Nothing
            ' image leaves the button without a picture.
            cmdKnobPicture.Image = .KnobPicture
            chkKnobPictureTransparent.Checked = .KnobPictureTransparent
            cmdKnobPictureTransColor.BackColor = .KnobPictureTransColor

            vscKnobBorderWidth.Value = Convert.ToDecimal(.KnobBorderWidth)
            cmdKnobBorderColor.BackColor = .KnobBorderColor
            vscKnobBorderColorAlpha.Value = Convert.ToDecimal(.KnobBorderColor.A)
            vscKnobShadowWidth.Value = Convert.ToDecimal(.KnobShadowWidth)
        End With
        ' From here on, the knob handlers write each change straight to defMyControl.
        m_KnobInitFlag = False
    End Sub

    Private Sub cmbKnobLibrary_SelectedIndexChanged( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs _
     ) Handles cmbKnobLibrary.SelectedIndexChanged
        ' Knob setters are assigned here without a cstRedraw call, while the tic and caption
        ' handlers in this class call cstRedraw after each change.
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobLibrary = cmbKnobLibrary.SelectedIndex
    End Sub

    Private Sub cmbKnobShape_SelectedIndexChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles cmbKnobShape.SelectedIndexChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobShape = cmbKnobShape.SelectedIndex
    End Sub

    Private Sub cmbMouseControl_SelectedIndexChanged( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs _
     ) Handles cmbMouseControl.SelectedIndexChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.MouseControl = cmbMouseControl.SelectedIndex
    End Sub

    Private Sub vscKnobInner_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscKnobInner.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobInner = Convert.ToDouble(vscKnobInner.Value)
    End Sub

    Private Sub vscKnobOuter_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscKnobOuter.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobOuter = Convert.ToDouble(vscKnobOuter.Value)
    End Sub

    Private Sub vscKnobWidth_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscKnobWidth.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobWidth = Convert.ToInt32(vscKnobWidth.Value)
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so SnapValue follows partial text as it is typed. MyCDbl turns the
    ''' text into a Double.
    ''' </summary>
    Private Sub txtSnapValue_TextChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles txtSnapValue.TextChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.SnapValue = MyCDbl(txtSnapValue.Text)
    End Sub

    Private Sub chkSnapEnabled_CheckedChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles chkSnapEnabled.CheckedChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.SnapEnabled = chkSnapEnabled.Checked
    End Sub

    Private Sub vscDigitalX_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscDigitalX.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.DigitalX = Convert.ToDouble(vscDigitalX.Value)
    End Sub

    Private Sub vscDigitalY_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscDigitalY.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.DigitalY = Convert.ToDouble(vscDigitalY.Value)
    End Sub

    ''' <summary>
    ''' Like the tic border color picker: the button shows the choice, and only the write to
    ''' DigitalColor is skipped during loading.
    ''' </summary>
    Private Sub cmdDigitalColor_Click( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles cmdDigitalColor.Click
        Dim objColorDigitalColor As New ColorDialog()
        objColorDigitalColor.AllowFullOpen = True
        objColorDigitalColor.ShowHelp = False
        objColorDigitalColor.Color = cmdDigitalColor.BackColor
        If objColorDigitalColor.ShowDialog() = DialogResult.OK Then
            cmdDigitalColor.BackColor = objColorDigitalColor.Color
            If (m_KnobInitFlag = True) Then Exit Sub
            defMyControl.DigitalColor = cmdDigitalColor.BackColor
        End If
    End Sub

    Private Sub cmbDigitalStyle_SelectedIndexChanged( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs _
     ) Handles cmbDigitalStyle.SelectedIndexChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.DigitalStyle = cmbDigitalStyle.SelectedIndex
    End Sub

    ''' <summary>
    ''' Edits DigitalFont directly and has no init-flag check, because it only runs on a button
    ''' click. The dialog starts at the control's current font.
    ''' </summary>
    Private Sub cmdDigitalFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDigitalFont.Click
        Dim objFont As New FontDialog()
        objFont.Font = defMyControl.DigitalFont
        If objFont.ShowDialog() = DialogResult.OK Then
            defMyControl.DigitalFont = objFont.Font
        End If
    End Sub

    Private Sub txtDigitalFormat_TextChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles txtDigitalFormat.TextChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.DigitalFormat = txtDigitalFormat.Text
    End Sub

    ''' <summary>
    ''' Converts the text on each keystroke with MyCDbl and writes it to Value, so the knob's value
    ''' follows the text box live.
    ''' </summary>
    Private Sub txtValue_TextChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles txtValue.TextChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.Value = MyCDbl(txtValue.Text)
    End Sub

    ''' <summary>
    ''' The dialog is seeded with the current color made fully opaque, because it picks only RGB.
    ''' The alpha stays under the control of vscKnobFillStartColorAlpha.
    ''' </summary>
    Private Sub cmdKnobFillStartColor_Click( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles cmdKnobFillStartColor.Click
        Dim objColorKnobFillStartColor As New ColorDialog()
        objColorKnobFillStartColor.AllowFullOpen = True
        objColorKnobFillStartColor.ShowHelp = False
        With cmdKnobFillStartColor.BackColor
            objColorKnobFillStartColor.Color = _
             System.Drawing.Color.FromArgb(255, .R, .G, .B)
        End With
        If objColorKnobFillStartColor.ShowDialog() = DialogResult.OK Then
            ' Color.FromArgb(alpha, baseColor) keeps the dialog's RGB and uses the spinner's
            ' alpha. For example, with the spinner at 128 and (255,10,20,30) picked, the button
            ' becomes (128,10,20,30).
            cmdKnobFillStartColor.BackColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscKnobFillStartColorAlpha.Value), _
               objColorKnobFillStartColor.Color)


            ' Picking a fill color disposes and clears the knob picture on both the preview button
            ' and the control. This branch assumes the control's KnobPicture is set whenever the
            ' button has an image.
            If Me.cmdKnobPicture.Image Is Nothing Then
            Else
                Me.cmdKnobPicture.Image.Dispose()
                Me.cmdKnobPicture.Image = Nothing
                defMyControl.KnobPicture.Dispose()
                defMyControl.KnobPicture = Nothing
            End If

            ' During loading the picture is still cleared above; only the write of the fill color
            ' to the control is skipped.
            If (m_KnobInitFlag = True) Then Exit Sub
            defMyControl.KnobFillStartColor = cmdKnobFillStartColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Merges the new alpha with the control's current fill RGB. For example, an alpha of 64 over a
    ''' start color of (255,200,0,0) gives (64,200,0,0). The merged color is stored on the control
    ''' and then copied to the button.
    ''' </summary>
    Private Sub vscKnobFillStartColorAlpha_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscKnobFillStartColorAlpha.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        With defMyControl
            .KnobFillStartColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscKnobFillStartColorAlpha.Value), _
               .KnobFillStartColor.R, _
                .KnobFillStartColor.G, _
                 .KnobFillStartColor.B)
            ' The button is refreshed from the control so that it matches what was stored,
            ' including the new alpha.
            cmdKnobFillStartColor.BackColor = .KnobFillStartColor
        End With

    End Sub

    ''' <summary>
    ''' Same as the fill-start picker, but for KnobFillEndColor and its alpha spinner. It also
    ''' disposes and clears any knob picture.
    ''' </summary>
    Private Sub cmdKnobFillEndColor_Click( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles cmdKnobFillEndColor.Click
        Dim objColorKnobFillEndColor As New ColorDialog()
        objColorKnobFillEndColor.AllowFullOpen = True
        objColorKnobFillEndColor.ShowHelp = False
        With cmdKnobFillEndColor.BackColor
            objColorKnobFillEndColor.Color = _
             System.Drawing.Color.FromArgb(255, .R, .G, .B)
        End With
        If objColorKnobFillEndColor.ShowDialog() = DialogResult.OK Then
            cmdKnobFillEndColor.BackColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscKnobFillEndColorAlpha.Value), _
               objColorKnobFillEndColor.Color)


            If Me.cmdKnobPicture.Image Is Nothing Then
            Else
                Me.cmdKnobPicture.Image.Dispose()
                Me.cmdKnobPicture.Image = Nothing
                defMyControl.KnobPicture.Dispose()
                defMyControl.KnobPicture = Nothing
            End If

            If (m_KnobInitFlag = True) Then Exit Sub
            defMyControl.KnobFillEndColor = cmdKnobFillEndColor.BackColor
        End If

    End Sub

    ''' <summary>
    ''' Same alpha merge as for the start color, applied to KnobFillEndColor and mirrored onto its
    ''' button.
    ''' </summary>
    Private Sub vscKnobFillEndColorAlpha_ValueChanged( _
     ByVal sender As Object, _
     ByVal e As System.EventArgs _
     ) Handles vscKnobFillEndColorAlpha.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        With defMyControl
            .KnobFillEndColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscKnobFillEndColorAlpha.Value), _
               .KnobFillEndColor.R, _
                .KnobFillEndColor.G, _
                 .KnobFillEndColor.B)
            cmdKnobFillEndColor.BackColor = .KnobFillEndColor
        End With
    End Sub

    ''' <summary>
    ''' The combo index is stored as KnobGradientMode, so the order of the combo items defines the
    ''' value numbers.
    ''' </summary>
    Private Sub cmbKnobGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKnobGradientMode.SelectedIndexChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobGradientMode = cmbKnobGradientMode.SelectedIndex
    End Sub

    ''' <summary>
    ''' Lets the user pick an image file, loads it with LoadPicture, shows it on the button and then
    ''' hands the button's image to the control.
    ''' </summary>
    Private Sub cmdKnobPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKnobPicture.Click
        Dim objOFD As New OpenFileDialog()
        ' Two filter entries: the common image extensions first (the default), then all files.
        objOFD.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        objOFD.RestoreDirectory = True
        If objOFD.ShowDialog() = DialogResult.OK Then
            ' An empty file name or a failed load (Nothing) ends the handler before anything is
            ' changed, so the current picture stays in place.
            If objOFD.FileName = "" Then Exit Sub
            Dim newPicture As Image = LoadPicture(objOFD.FileName)
            If newPicture Is Nothing Then Exit Sub
            Me.cmdKnobPicture.Image = newPicture
            ' During loading the button still shows the new image, but the control is not updated.
            If (m_KnobInitFlag = True) Then Exit Sub
            defMyControl.KnobPicture = Me.cmdKnobPicture.Image
        End If

    End Sub

    ''' <summary>
    ''' Copies the check state into KnobPictureTransparent. The color chosen through
    ''' cmdKnobPictureTransColor is stored in the separate KnobPictureTransColor property.
    ''' </summary>
    Private Sub chkKnobPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKnobPictureTransparent.CheckedChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobPictureTransparent = chkKnobPictureTransparent.Checked
    End Sub

    ''' <summary>
    ''' Unlike the fill and border pickers, this color has no alpha spinner, so the dialog result is
    ''' stored as it is.
    ''' </summary>
    Private Sub cmdKnobPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKnobPictureTransColor.Click
        Dim objColorKnobPictureTrans As New ColorDialog()
        objColorKnobPictureTrans.AllowFullOpen = True
        objColorKnobPictureTrans.ShowHelp = False
        objColorKnobPictureTrans.Color = cmdKnobPictureTransColor.BackColor
        If objColorKnobPictureTrans.ShowDialog() = DialogResult.OK Then
            cmdKnobPictureTransColor.BackColor = objColorKnobPictureTrans.Color
            If (m_KnobInitFlag = True) Then Exit Sub
            defMyControl.KnobPictureTransColor = cmdKnobPictureTransColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' The spinner's Decimal is converted to Int32 for KnobBorderWidth.
    ''' </summary>
    Private Sub vscKnobBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscKnobBorderWidth.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobBorderWidth = Convert.ToInt32(vscKnobBorderWidth.Value)
    End Sub

    ''' <summary>
    ''' Same opaque-seed and alpha-merge pattern as the fill pickers, using vscKnobBorderColorAlpha.
    ''' It does not touch the knob picture.
    ''' </summary>
    Private Sub cmdKnobBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKnobBorderColor.Click
        Dim objColorKnobBorderColor As New ColorDialog()
        objColorKnobBorderColor.AllowFullOpen = True
        objColorKnobBorderColor.ShowHelp = False
        With cmdKnobBorderColor.BackColor
            objColorKnobBorderColor.Color = _
             System.Drawing.Color.FromArgb( _
              255, _
               .R, _
                .G, _
                 .B)
        End With
        If objColorKnobBorderColor.ShowDialog() = DialogResult.OK Then
            cmdKnobBorderColor.BackColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscKnobBorderColorAlpha.Value), _
               objColorKnobBorderColor.Color)
            If (m_KnobInitFlag = True) Then Exit Sub
            defMyControl.KnobBorderColor = cmdKnobBorderColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Keeps the control's border RGB and replaces only A with the spinner value, then mirrors the
    ''' result onto the button.
    ''' </summary>
    Private Sub vscKnobBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscKnobBorderColorAlpha.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        With defMyControl
            .KnobBorderColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscKnobBorderColorAlpha.Value), _
               .KnobBorderColor.R, _
                .KnobBorderColor.G, _
                 .KnobBorderColor.B)
            cmdKnobBorderColor.BackColor = .KnobBorderColor
        End With
    End Sub

    ''' <summary>
    ''' The spinner's Decimal is converted to Int32 for KnobShadowWidth.
    ''' </summary>
    Private Sub vscKnobShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscKnobShadowWidth.ValueChanged
        If (m_KnobInitFlag = True) Then Exit Sub
        defMyControl.KnobShadowWidth = Convert.ToInt32(vscKnobShadowWidth.Value)
    End Sub

    ''' <summary>
    ''' Fills the caption list with one entry per caption, named by its Site.Name. This relies on
    ''' every caption being sited in a container, and the list order matches Captions, so list
    ''' indices can be used as collection indices.
    ''' </summary>
    Private Sub tabCaption_InitValues()
        Dim intC As Int32
        If defMyControl.Captions.Count > 0 Then
            For intC = 0 To defMyControl.Captions.Count - 1
                lstCaptionCollection.Items.Add(defMyControl.Captions(intC).Site.Name)
            Next
            ' Selecting the first entry fires lstCaptionCollection_SelectedIndexChanged, which
            ' loads caption 0 into the editors.
            lstCaptionCollection.SelectedIndex = 0
        Else
            ' With no captions there is nothing to edit, so every caption editor and the Remove
            ' button are disabled. cmdCaptionAdd_Click enables them again.
            EnableCaptionControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected caption's properties into the caption editors while m_CaptionInitFlag
    ''' suppresses their change handlers.
    ''' </summary>
    Private Sub InitCaptionItem()
        m_CaptionInitFlag = True
        ' SelectedIndex is -1 when nothing is selected. In that case the editors keep their old
        ' contents, but the flag is still cleared below.
        If lstCaptionCollection.SelectedIndex >= 0 And lstCaptionCollection.SelectedIndex < lstCaptionCollection.Items.Count Then
            With defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
                txtCaptionText.Text = .Text
                vscCaptionX.Value = Convert.ToDecimal(.X)
                vscCaptionY.Value = Convert.ToDecimal(.Y)
                vscCaptionWidth.Value = Convert.ToDecimal(.Width)
                vscCaptionHeight.Value = Convert.ToDecimal(.Height)
                vscCaptionAngle.Value = .Angle
                cmbCaptionAlignMode.SelectedIndex = .AlignMode
                lblCaptionFontExample.Text = txtCaptionText.Text
                ' Setting the font here fires lblCaptionFontExample_FontChanged, which ignores it
                ' because m_CaptionInitFlag is True.
                lblCaptionFontExample.Font = .Font
                ' Centers the sample label in grpCaptionFont. For example, a group 200 wide and a
                ' label 80 wide give Left = 100 - 40 = 60. Top is centered the same way.
                lblCaptionFontExample.Left = grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2
                lblCaptionFontExample.Top = grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2

                cmdCaptionColor.BackColor = .Color
                ' The button receives the full color, and the spinner receives only its alpha. The
                ' caption's back-fill and border colors are split the same way below.
                vscCaptionColorAlpha.Value = Convert.ToDecimal(.Color.A)
                ' Style and BackGradientMode are used as combo indices, so the combo items must
                ' follow the values' numeric order.
                cmbCaptionStyle.SelectedIndex = .Style
                vscCaptionShadowWidth.Value = Convert.ToDecimal(.ShadowWidth)

                cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
                vscCaptionBackFillStartColorAlpha.Value = Convert.ToDecimal(.BackFillStartColor.A)
                cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
                vscCaptionBackFillEndColorAlpha.Value = Convert.ToDecimal(.BackFillEndColor.A)
                cmbCaptionBackGradientMode.SelectedIndex = .BackGradientMode
                vscCaptionBackShadowWidth.Value = Convert.ToDecimal(.BackShadowWidth)

                vscCaptionBorderWidth.Value = Convert.ToDecimal(.BorderWidth)
                cmdCaptionBorderColor.BackColor = .BorderColor
                vscCaptionBorderColorAlpha.Value = Convert.ToDecimal(.BorderColor.A)
            End With
        End If
        ' Clearing the flag lets later edits in the caption editors write to the selected caption.
        m_CaptionInitFlag = False
    End Sub

    ''' <summary>
    ''' Enables or disables all caption editors together. Add stays enabled, so a caption can always
    ''' be created.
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

    ''' <summary>
    ''' Each change of selection, including the ones made in code by the load, add and remove
    ''' routines, reloads the editors from the newly selected caption.
    ''' </summary>
    Private Sub lstCaptionCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCaptionCollection.SelectedIndexChanged
        InitCaptionItem()
    End Sub

    ''' <summary>
    ''' Creates a caption, registers it with the control's Container, adds it to Captions and to the
    ''' list, then selects it.
    ''' </summary>
    Private Sub cmdCaptionAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionAdd.Click
        Dim caption As New CaptionItem
        ' Adding the caption to the Container gives it a Site. Site.Name is read on the next line,
        ' so this order is required.
        defMyControl.Container.Add(caption)
        ' A new caption's text starts out as its site name.
        caption.Text = caption.Site.Name
        defMyControl.Captions.Add(caption)
        ' A count of 1 means the list was empty before, so the editors disabled earlier are turned
        ' back on.
        If defMyControl.Captions.Count = 1 Then
            EnableCaptionControls(True)
        End If
        lstCaptionCollection.Items.Add(caption.Site.Name)
        ' Selecting the new last entry loads it into the editors through the SelectedIndexChanged
        ' handler.
        lstCaptionCollection.SelectedIndex = lstCaptionCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Removes the selected caption from Captions, the Container and the list, then selects a
    ''' neighbouring entry. The selection is read again on each line, so the list must not change
    ''' between these steps.
    ''' </summary>
    Private Sub cmdCaptionRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionRemove.Click
        Dim newIndex As Int32
        newIndex = lstCaptionCollection.SelectedIndex
        Dim caption As CaptionItem
        ' Keeps a reference to the caption so that it can still be taken out of the Container
        ' after it leaves Captions.
        caption = defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
        defMyControl.Captions.RemoveAt(lstCaptionCollection.SelectedIndex)
        defMyControl.Container.Remove(caption)
        lstCaptionCollection.Items.RemoveAt(lstCaptionCollection.SelectedIndex)
        lstCaptionCollection.Refresh()
        ' Clamps the previous index to the new range. For example, with 3 captions and the last
        ' one (index 2) removed, 2 >= 2, so index 1 is selected. When the count drops to 0 the
        ' index becomes -1, which clears the selection.
        If newIndex >= defMyControl.Captions.Count Then newIndex = defMyControl.Captions.Count - 1
        lstCaptionCollection.SelectedIndex = newIndex

        ' When the last caption is removed, the editors are disabled so nothing can be written to
        ' a missing item.
        If defMyControl.Captions.Count = 0 Then
            EnableCaptionControls(False)
        End If
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Writes the new text to the selected caption and redraws. The sample label then shows the
    ''' same text and is re-centered, because its width changes with the text.
    ''' </summary>
    Private Sub txtCaptionText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCaptionText.TextChanged
        If m_CaptionInitFlag = True Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Text = txtCaptionText.Text
        defMyControl.cstRedraw()
        lblCaptionFontExample.Text = txtCaptionText.Text
        lblCaptionFontExample.Left = grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2
        lblCaptionFontExample.Top = grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2
    End Sub

    ''' <summary>
    ''' Caption X, Y, Width and Height are stored as Int32 from the spinner, and each change is
    ''' followed by a redraw.
    ''' </summary>
    Private Sub vscCaptionX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionX.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).X = Convert.ToInt32(vscCaptionX.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionY.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Y = Convert.ToInt32(vscCaptionY.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionWidth.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Width = Convert.ToInt32(vscCaptionWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionHeight.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Height = Convert.ToInt32(vscCaptionHeight.Value)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The angle spinner value is converted to Int32 and stored as the caption's Angle.
    ''' </summary>
    Private Sub vscCaptionAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionAngle.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Angle = Convert.ToInt32(vscCaptionAngle.Value)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The combo index is stored as the caption's AlignMode, so the order of the combo items
    ''' defines the values.
    ''' </summary>
    Private Sub cmbCaptionAlignMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionAlignMode.SelectedIndexChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).AlignMode = cmbCaptionAlignMode.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Only the sample label receives the chosen font. Its FontChanged handler then copies that
    ''' font to the selected caption, so the caption's font always follows the label's.
    ''' </summary>
    Private Sub cmdCaptionFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionFont.Click
        Dim objFont As New FontDialog()
        objFont.Font = lblCaptionFontExample.Font
        If objFont.ShowDialog() = DialogResult.OK Then
            ' The new font changes the label's size, so the label is centered in the group again.
            lblCaptionFontExample.Font = objFont.Font
            lblCaptionFontExample.Left = grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2
            lblCaptionFontExample.Top = grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2
        End If
    End Sub

    ''' <summary>
    ''' Carries the label's font to the selected caption. It is skipped during loading, because the
    ''' label's font was just taken from that caption.
    ''' </summary>
    Private Sub lblCaptionFontExample_FontChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCaptionFontExample.FontChanged
        If m_CaptionInitFlag = True Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Font = lblCaptionFontExample.Font
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Same opaque-seed and alpha-merge pattern as the knob color pickers, using
    ''' vscCaptionColorAlpha and writing to the selected caption's Color.
    ''' </summary>
    Private Sub cmdCaptionColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionColor.Click
        Dim objCaptionColor As New ColorDialog()
        objCaptionColor.AllowFullOpen = True
        objCaptionColor.ShowHelp = False
        With cmdCaptionColor.BackColor
            objCaptionColor.Color = _
             System.Drawing.Color.FromArgb(255, .R, .G, .B)
        End With
        If objCaptionColor.ShowDialog() = DialogResult.OK Then
            cmdCaptionColor.BackColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscCaptionColorAlpha.Value), _
               objCaptionColor.Color)
            If (m_CaptionInitFlag = True) Then Exit Sub
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Color = _
             cmdCaptionColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the alpha of the selected caption's Color with the spinner value, shows the result
    ''' on the button and redraws.
    ''' </summary>
    Private Sub vscCaptionColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionColorAlpha.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        With defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
            .Color = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscCaptionColorAlpha.Value), _
               .Color.R, _
                .Color.G, _
                 .Color.B)
            cmdCaptionColor.BackColor = .Color
        End With
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The combo index is stored as the caption's Style value.
    ''' </summary>
    Private Sub cmbCaptionStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionStyle.SelectedIndexChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).Style = cmbCaptionStyle.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionShadowWidth.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscCaptionShadowWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Picks the RGB of the caption's background start color and combines it with
    ''' vscCaptionBackFillStartColorAlpha before storing it.
    ''' </summary>
    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillStartColor.Click
        Dim objColorBackFillStartColor As New ColorDialog()
        objColorBackFillStartColor.AllowFullOpen = True
        objColorBackFillStartColor.ShowHelp = False
        With cmdCaptionBackFillStartColor.BackColor
            objColorBackFillStartColor.Color = _
             System.Drawing.Color.FromArgb(255, .R, .G, .B)
        End With
        If objColorBackFillStartColor.ShowDialog() = DialogResult.OK Then
            cmdCaptionBackFillStartColor.BackColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), _
               objColorBackFillStartColor.Color)
            If (m_CaptionInitFlag = True) Then Exit Sub
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BackFillStartColor = cmdCaptionBackFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the RGB of BackFillStartColor and replaces only its alpha, then mirrors the result
    ''' onto the button and redraws.
    ''' </summary>
    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        With defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
            .BackFillStartColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), _
               .BackFillStartColor.R, _
                .BackFillStartColor.G, _
                 .BackFillStartColor.B)
            cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
        End With
        defMyControl.cstRedraw()

    End Sub

    ''' <summary>
    ''' Same as the start-color picker, but for BackFillEndColor and its alpha spinner.
    ''' </summary>
    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
        Dim objColorBackFillEndColor As New ColorDialog()
        objColorBackFillEndColor.AllowFullOpen = True
        objColorBackFillEndColor.ShowHelp = False
        With cmdCaptionBackFillEndColor.BackColor
            objColorBackFillEndColor.Color = _
             System.Drawing.Color.FromArgb(255, .R, .G, .B)
        End With
        If objColorBackFillEndColor.ShowDialog() = DialogResult.OK Then
            cmdCaptionBackFillEndColor.BackColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), _
               objColorBackFillEndColor.Color)
            If (m_CaptionInitFlag = True) Then Exit Sub
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BackFillEndColor = cmdCaptionBackFillEndColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Alpha-only update of BackFillEndColor, mirrored onto its button.
    ''' </summary>
    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        With defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
            .BackFillEndColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), _
               .BackFillEndColor.R, _
                .BackFillEndColor.G, _
                 .BackFillEndColor.B)
            cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
        End With
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The combo index is stored as BackGradientMode.
    ''' </summary>
    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
        defMyControl.cstRedraw()
    End Sub

    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BackShadowWidth = Convert.ToInt32(vscCaptionBackShadowWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Picks the RGB of the caption border color and combines it with vscCaptionBorderColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
        Dim objCaptionBorderColor As New ColorDialog()
        objCaptionBorderColor.AllowFullOpen = True
        objCaptionBorderColor.ShowHelp = False
        With cmdCaptionBorderColor.BackColor
            objCaptionBorderColor.Color = _
             System.Drawing.Color.FromArgb(255, .R, .G, .B)
        End With
        If objCaptionBorderColor.ShowDialog() = DialogResult.OK Then
            cmdCaptionBorderColor.BackColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscCaptionBorderColorAlpha.Value), _
               objCaptionBorderColor.Color)
            If (m_CaptionInitFlag = True) Then Exit Sub
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BorderColor = cmdCaptionBorderColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Alpha-only update of the caption's BorderColor, mirrored onto its button and followed by a
    ''' redraw.
    ''' </summary>
    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        With defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
            .BorderColor = _
             System.Drawing.Color.FromArgb( _
              Convert.ToInt32(vscCaptionBorderColorAlpha.Value), _
               .BorderColor.R, _
                .BorderColor.G, _
                 .BorderColor.B)
            cmdCaptionBorderColor.BackColor = .BorderColor
        End With
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' The spinner's Decimal is converted to Int32 for the caption's BorderWidth.
    ''' </summary>
    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
        If (m_CaptionInitFlag = True) Then Exit Sub
        defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BorderWidth = Convert.ToInt32(vscCaptionBorderWidth.Value)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Every edit has already been written to the control, so OK only restores AutoRedraw and
    ''' closes the form.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' m_SaveAutoRedraw is written back only when it is False. When it is True, AutoRedraw is
        ' left as it is.
        If m_SaveAutoRedraw = False Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Close()
    End Sub

    ''' <summary>
    ''' Runs the same steps as cmdOK_Click. Edits already written to the control stay in place when
    ''' the form closes.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If m_SaveAutoRedraw = False Then
            defMyControl.AutoRedraw = m_SaveAutoRedraw
        End If
        Close()
    End Sub
End Class
End Namespace
