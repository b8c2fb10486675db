' Provides the design-time property page that edits a Toggle control through three groups of
' fields: Background, General and On/Off. The constructor stores the control and builds the form,
' and each group's InitValues routine then copies the control's current properties into the
' fields. While a group loads, its flag is True, so the change events that loading raises do not
' write back. After that, every field change or dialog choice is written straight to the control
' at once. OK and Cancel only put back the control's AutoRedraw setting before closing.
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The Toggle being edited. Every handler writes into this object as soon as a field changes,
    ''' so edits reach the control while the form is still open, not when OK is pressed.
    ''' </summary>
    Dim defMyControl As Toggle
    ''' <summary>
    ''' Holds the control's AutoRedraw value from before the form forced it to True. Both closing
    ''' buttons read it to restore the setting.
    ''' </summary>
    Dim m_SaveAutoRedraw As Boolean
    'Background Page
    Dim m_BackgroundInitFlag As Boolean = True
    'General Page
    Dim m_GeneralInitFlag As Boolean = True
    'On/Off Page
    Dim m_OnOffInitFlag As Boolean = True


    ''' <summary>
    ''' The component must be stored before AllPages_InitValues runs, because that routine reads it.
    ''' InitializeComponent must also run first, because it creates the fields that the InitValues
    ''' routines fill.
    ''' </summary>
    Public Sub New(ByVal component As Toggle)
        defMyControl = component
        InitializeComponent()
        Call AllPages_InitValues()
    End Sub
    Private Sub AllPages_InitValues()
        ' AutoRedraw stays True for as long as the form is open. The original value is restored by
        ' cmdOK_Click or cmdCancel_Click only when it was False, since a True value was never
        ' changed.
        m_SaveAutoRedraw = defMyControl.AutoRedraw
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = True
        ' Each group has its own flag, which is set and cleared inside its own routine, so these
        ' three calls can run in any order.
        Call tabBackground_InitValues()
        Call tabGeneral_InitValues()
        Call tabOnOff_InitValues()
    End Sub
#Region " Background "
    ''' <summary>
    ''' Setting Value, SelectedIndex or BackColor below raises the matching change events. With the
    ''' flag True, those handlers skip the write-back, so loading does not push values back into the
    ''' control. The three flags start as True where they are declared, so events raised while
    ''' InitializeComponent builds the fields are ignored as well.
    ''' </summary>
    Private Sub tabBackground_InitValues()
        m_BackgroundInitFlag = True
        With defMyControl
            Me.vscOutLineWidth.Value = .OutLineWidth
            Me.vscInLineWidth.Value = .InLineWidth
            ' The style combos are zero-based, but the control's style values start at 1. For
            ' example, an OutLineStyle of 1 selects the first entry, index 0, and a style of 3
            ' selects index 2.
            Me.cmbOutLineStyle.SelectedIndex = .OutLineStyle - 1
            Me.cmbInlineStyle.SelectedIndex = .InLineStyle - 1
            Me.vscBorderWidth.Value = .BorderWidth
            Me.cmdBorderLight.BackColor = .BorderLight
            Me.cmdBorderShadow.BackColor = .BorderShadow
            Me.cmdBorderColor.BackColor = .BorderColor
            ' Unlike the line styles, GraphicSmooth maps one-to-one onto the combo index.
            Me.cmbGraphicSmooth.SelectedIndex = .GraphicSmooth
        End With
        ' After this point, any change the user makes in this group is applied to the control
        ' immediately.
        m_BackgroundInitFlag = False
    End Sub
    ''' <summary>
    ''' All the Background handlers follow the same pattern: skip during loading, otherwise copy the
    ''' field's value into the matching control property.
    ''' </summary>
    Private Sub vscOutLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOutLineWidth.ValueChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.OutLineWidth = Me.vscOutLineWidth.Value
        End If
    End Sub
    Private Sub vscInLineWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscInLineWidth.ValueChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.InLineWidth = Me.vscInLineWidth.Value
        End If
    End Sub
    Private Sub vscBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscBorderWidth.ValueChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.BorderWidth = Me.vscBorderWidth.Value
        End If
    End Sub
    Private Sub cmbOutLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOutLineStyle.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            ' This reverses the offset used when loading. Selecting index 0 stores style 1, and
            ' index 2 stores style 3.
            defMyControl.OutLineStyle = cmbOutLineStyle.SelectedIndex + 1
        End If
    End Sub
    Private Sub cmbInLineStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbInlineStyle.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            defMyControl.InLineStyle = cmbInlineStyle.SelectedIndex + 1
        End If
    End Sub
    ''' <summary>
    ''' The button's BackColor serves as both the swatch and the stored value. The dialog starts
    ''' from that color, and if the user cancels, neither the button nor the control changes.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        Dim d As New System.Windows.Forms.ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = False
        d.Color = cmdBorderColor.BackColor
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBorderColor.BackColor = d.Color
            If Not m_BackgroundInitFlag Then
                defMyControl.BorderColor = cmdBorderColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdBorderLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderLight.Click
        Dim d As New System.Windows.Forms.ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = False
        d.Color = cmdBorderLight.BackColor
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBorderLight.BackColor = d.Color
            If Not m_BackgroundInitFlag Then
                defMyControl.BorderLight = cmdBorderLight.BackColor
            End If
        End If
    End Sub
    Private Sub cmdBorderShadow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderShadow.Click
        Dim d As New System.Windows.Forms.ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = False
        d.Color = cmdBorderShadow.BackColor
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdBorderShadow.BackColor = d.Color
            If Not m_BackgroundInitFlag Then
                defMyControl.BorderShadow = cmdBorderShadow.BackColor
            End If
        End If
    End Sub
    Private Sub cmbGraphicSmooth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGraphicSmooth.SelectedIndexChanged
        If Not m_BackgroundInitFlag Then
            ' The combo index is stored as it is, with no offset, matching how
            ' tabBackground_InitValues loads it.
            defMyControl.GraphicSmooth = cmbGraphicSmooth.SelectedIndex
        End If
    End Sub
#End Region
#Region " General "
    ''' <summary>
    ''' Uses the same loading guard as the Background group, with its own m_GeneralInitFlag.
    ''' </summary>
    Private Sub tabGeneral_InitValues()
        m_GeneralInitFlag = True
        With defMyControl
            ' ClickMode and BlinkMode are used directly as combo indexes, so their values must
            ' fall inside each combo's item range.
            Me.cmbClickMode.SelectedIndex = .ClickMode
            Me.chkMouseControl.Checked = .MouseControl
            Me.cmbBlinkMode.SelectedIndex = .BlinkMode
            ' The "#0" format writes the rate with at least one digit and no decimal places. For
            ' example, 250 becomes "250" and 0 becomes "0".
            Me.txtBlinkRate.Text = Format(.BlinkRate, "#0")
        End With
        m_GeneralInitFlag = False
    End Sub
    Private Sub cmbClickMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbClickMode.SelectedIndexChanged
        If Not m_GeneralInitFlag Then
            defMyControl.ClickMode = Me.cmbClickMode.SelectedIndex
        End If
    End Sub
    Private Sub chkMouseControl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMouseControl.CheckedChanged
        If Not m_GeneralInitFlag Then
            defMyControl.MouseControl = chkMouseControl.Checked
        End If
    End Sub
    Private Sub cmbBlinkMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBlinkMode.SelectedIndexChanged
        If Not m_GeneralInitFlag Then
            defMyControl.BlinkMode = Me.cmbBlinkMode.SelectedIndex
        End If
    End Sub
    Private Sub txtBlinkRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBlinkRate.TextChanged
        If Not m_GeneralInitFlag Then
            ' This runs on every edit of the text, so typing "250" writes 2, then 25, then 250 to
            ' the control. Each intermediate string passes through MyCInt before it is stored.
            defMyControl.BlinkRate = MyCInt(txtBlinkRate.Text)
        End If
    End Sub
#End Region
#Region " On/Off "
    ''' <summary>
    ''' Uses the same loading guard as the other groups, with its own m_OnOffInitFlag.
    ''' </summary>
    Private Sub tabOnOff_InitValues()
        m_OnOffInitFlag = True
        With defMyControl
            Me.cmbLibrary.SelectedIndex = .Library
            ' Library index 0 enables both picture buttons, and any higher index disables them.
            ' Separately, only index 1 enables the two fore color buttons. For example, index 2
            ' disables all four buttons, and index 1 disables the picture buttons but enables the
            ' fore color buttons.
            If Me.cmbLibrary.SelectedIndex > 0 Then
                Me.cmdOffPicture.Enabled = False
                Me.cmdOnPicture.Enabled = False
            Else
                Me.cmdOffPicture.Enabled = True
                Me.cmdOnPicture.Enabled = True
            End If
            If Me.cmbLibrary.SelectedIndex = 1 Then
                Me.cmdOnForeColor.Enabled = True
                Me.cmdOffForeColor.Enabled = True
            Else
                Me.cmdOnForeColor.Enabled = False
                Me.cmdOffForeColor.Enabled = False
            End If

            Me.txtOffCaption.Text = .OffCaption
            Me.vscOffCaptionX.Value = .OffCaptionX
            Me.vscOffCaptionY.Value = .OffCaptionY
            Me.cmdOffForeColor.BackColor = .OffForeColor
            Me.cmdOffBackColor.BackColor = .OffBackColor
            ' The picture buttons show the control's current images directly, so the buttons also
            ' act as previews.
            Me.cmdOffPicture.Image = .OffPicture

            Me.txtOnCaption.Text = .OnCaption
            Me.vscOnCaptionX.Value = .OnCaptionX
            Me.vscOnCaptionY.Value = .OnCaptionY
            Me.cmdOnForeColor.BackColor = .OnForeColor
            Me.cmdOnBackColor.BackColor = .OnBackColor
            Me.cmdOnPicture.Image = .OnPicture

            Me.txtOffSound.Text = .OffSound
            Me.txtOnSound.Text = .OnSound
            Me.chkSoundEnabled.Checked = .SoundEnabled
            Me.chkStretch.Checked = .Stretch
            Me.chkValue.Checked = .Value
            Me.chkOnOffPictureTransparent.Checked = .OnOffPictureTransparent
            Me.cmdOnOffPictureTransColor.BackColor = .OnOffPictureTransColor

            ' The Font button displays the control's font as its own, which gives a sample of it.
            Me.cmdFont.Font = .Font
        End With
        m_OnOffInitFlag = False
    End Sub
    Private Sub cmbLibrary_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLibrary.SelectedIndexChanged
        If Not m_OnOffInitFlag Then
            ' The new library is stored first. For index 0, both pictures are cleared on the
            ' control, and the buttons are then refreshed from the control, so they show whatever
            ' the control holds after the switch.
            defMyControl.Library = cmbLibrary.SelectedIndex
            If cmbLibrary.SelectedIndex = 0 Then
                defMyControl.OffPicture = Nothing
                defMyControl.OnPicture = Nothing
            End If
            Me.cmdOffPicture.Image = defMyControl.OffPicture
            Me.cmdOnPicture.Image = defMyControl.OnPicture
            ' This repeats the enable rules from tabOnOff_InitValues. The two blocks must be kept
            ' the same, or the buttons will differ between loading and switching.
            If Me.cmbLibrary.SelectedIndex > 0 Then
                Me.cmdOffPicture.Enabled = False
                Me.cmdOnPicture.Enabled = False
            Else
                Me.cmdOffPicture.Enabled = True
                Me.cmdOnPicture.Enabled = True
            End If
            If Me.cmbLibrary.SelectedIndex = 1 Then
                Me.cmdOnForeColor.Enabled = True
                Me.cmdOffForeColor.Enabled = True
            Else
                Me.cmdOnForeColor.Enabled = False
                Me.cmdOffForeColor.Enabled = False
            End If

        End If
    End Sub
    Private Sub txtOffCaption_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOffCaption.TextChanged
        If Not m_OnOffInitFlag Then
            ' As with the other text fields, this fires on each change to the caption text, so the
            ' control follows the user's typing.
            defMyControl.OffCaption = txtOffCaption.Text
        End If
    End Sub
    Private Sub vscOffCaptionX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOffCaptionX.ValueChanged
        If Not m_OnOffInitFlag Then
            defMyControl.OffCaptionX = vscOffCaptionX.Value
        End If
    End Sub
    Private Sub vscOffCaptionY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOffCaptionY.ValueChanged
        If Not m_OnOffInitFlag Then
            defMyControl.OffCaptionY = vscOffCaptionY.Value
        End If
    End Sub
    Private Sub cmdOffForeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffForeColor.Click
        Dim d As New System.Windows.Forms.ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = False
        d.Color = cmdOffForeColor.BackColor
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.cmdOffForeColor.BackColor = d.Color
            If Not m_OnOffInitFlag Then
                ' The fore color buttons are enabled only when Library index 1 is selected, so
                ' this dialog can only be reached in that mode.
                defMyControl.OffForeColor = cmdOffForeColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdOffBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffBackColor.Click
        Dim d As New System.Windows.Forms.ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = False
        d.Color = cmdOffBackColor.BackColor
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdOffBackColor.BackColor = d.Color
            If Not m_OnOffInitFlag Then
                defMyControl.OffBackColor = cmdOffBackColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdOffPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffPicture.Click
        Dim d As New OpenFileDialog
        ' The first filter lists the image extensions accepted here. The second filter lets any
        ' file be chosen, and such a file is then checked by the Nothing test below.
        d.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        d.RestoreDirectory = True

        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' An empty file name is ignored, leaving the current picture unchanged.
            If d.FileName <> "" Then
                Dim img As Image = LoadPicture(d.FileName)
                ' A Nothing result from LoadPicture counts as an unreadable file. The handler
                ' returns before touching the button or the control, so the old picture stays.
                If img Is Nothing Then
                    MessageBox.Show("The selected file is not a valid image.")
                    Exit Sub
                End If
                Me.cmdOffPicture.Image = img
                If Not m_OnOffInitFlag Then
                    ' The control receives the same Image object that the button now shows.
                    defMyControl.OffPicture = Me.cmdOffPicture.Image
                End If
            End If
        End If
    End Sub
    Private Sub txtOnCaption_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOnCaption.TextChanged
        If Not m_OnOffInitFlag Then
            defMyControl.OnCaption = txtOnCaption.Text
        End If
    End Sub
    Private Sub vscOnCaptionX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOnCaptionX.ValueChanged
        If Not m_OnOffInitFlag Then
            defMyControl.OnCaptionX = vscOnCaptionX.Value
        End If
    End Sub
    Private Sub vscOnCaptionY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscOnCaptionY.ValueChanged
        If Not m_OnOffInitFlag Then
            defMyControl.OnCaptionY = vscOnCaptionY.Value
        End If
    End Sub
    Private Sub cmdOnForeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOnForeColor.Click
        Dim d As New System.Windows.Forms.ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = False
        d.Color = cmdOnForeColor.BackColor
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.cmdOnForeColor.BackColor = d.Color
            If Not m_OnOffInitFlag Then
                defMyControl.OnForeColor = cmdOnForeColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdOnBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOnBackColor.Click
        Dim d As New System.Windows.Forms.ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = False
        d.Color = cmdOnBackColor.BackColor
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdOnBackColor.BackColor = d.Color
            If Not m_OnOffInitFlag Then
                defMyControl.OnBackColor = cmdOnBackColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdOnPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOnPicture.Click
        Dim d As New OpenFileDialog
        d.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        d.RestoreDirectory = True

        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If d.FileName <> "" Then
                ' Same flow as cmdOffPicture_Click: load the file, reject a Nothing result, then
                ' update the button and the control.
                Dim img As Image = LoadPicture(d.FileName)
                If img Is Nothing Then
                    MessageBox.Show("The selected file is not a valid image.")
                    Exit Sub
                End If
                Me.cmdOnPicture.Image = img
                If Not m_OnOffInitFlag Then
                    defMyControl.OnPicture = Me.cmdOnPicture.Image
                End If
            End If
        End If
    End Sub
    Private Sub txtOffSound_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOffSound.TextChanged
        If Not m_OnOffInitFlag Then
            defMyControl.OffSound = txtOffSound.Text
        End If
    End Sub
    Private Sub txtOnSound_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOnSound.TextChanged
        If Not m_OnOffInitFlag Then
            defMyControl.OnSound = txtOnSound.Text
        End If
    End Sub
    Private Sub cmdOffSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffSound.Click
        Dim d As New OpenFileDialog
        d.Filter = "Sound files(*.wav)|*.wav"
        d.RestoreDirectory = True
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If d.FileName <> "" Then
                ' Setting the text raises txtOffSound_TextChanged, which stores the path on the
                ' control. This handler therefore reaches OffSound through the text box rather
                ' than setting it directly.
                txtOffSound.Text = d.FileName
            End If
        End If
    End Sub
    Private Sub cmdOnSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOnSound.Click
        Dim d As New OpenFileDialog
        d.Filter = "Sound files(*.wav)|*.wav"
        d.RestoreDirectory = True
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If d.FileName <> "" Then
                ' As with the Off sound, the path reaches OnSound through the
                ' txtOnSound_TextChanged handler.
                txtOnSound.Text = d.FileName
            End If
        End If
    End Sub
    Private Sub chkSoundEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSoundEnabled.CheckedChanged
        If Not m_OnOffInitFlag Then
            defMyControl.SoundEnabled = chkSoundEnabled.Checked
        End If
    End Sub
    Private Sub chkStretch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStretch.CheckedChanged
        If Not m_OnOffInitFlag Then
            defMyControl.Stretch = chkStretch.Checked
        End If
    End Sub
    Private Sub chkValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkValue.CheckedChanged
        If Not m_OnOffInitFlag Then
            ' Checking this box switches the control's state directly, so the preview shows the On
            ' or Off look.
            defMyControl.Value = chkValue.Checked
        End If
    End Sub
    Private Sub chkOnOffPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnOffPictureTransparent.CheckedChanged
        If Not m_OnOffInitFlag Then
            defMyControl.OnOffPictureTransparent = chkOnOffPictureTransparent.Checked
        End If
    End Sub
    Private Sub cmdOnOffPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOnOffPictureTransColor.Click
        Dim d As New System.Windows.Forms.ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = False
        d.Color = cmdOnOffPictureTransColor.BackColor
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cmdOnOffPictureTransColor.BackColor = d.Color
            If Not m_OnOffInitFlag Then
                defMyControl.OnOffPictureTransColor = cmdOnOffPictureTransColor.BackColor
            End If
        End If
    End Sub
    Private Sub cmdFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFont.Click
        Dim d As New FontDialog
        ' The dialog starts from the control's current font. The chosen font goes to the control
        ' only when the user confirms with OK.
        d.Font = defMyControl.Font
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Not m_OnOffInitFlag Then
                defMyControl.Font = d.Font
            End If
        End If
    End Sub
#End Region

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Edits have already been applied to the control as they were made, so closing only needs
        ' to restore the AutoRedraw value saved in AllPages_InitValues.
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Behaves the same as OK. It restores AutoRedraw and closes, and does not undo the
        ' property changes already written to the control.
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub
End Class
End Namespace
