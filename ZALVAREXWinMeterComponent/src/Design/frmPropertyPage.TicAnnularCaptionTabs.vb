' Handles the tic, annular and caption tabs of a property page that edits the meter control held
' in defMyControl. Each editor event copies a value from its control into the item of
' defMyControl.Tics, Annulars or Captions that is selected in the matching list box, then calls
' cstRedraw so the control repaints. Selecting a list entry runs InitAnnularItem or
' InitCaptionItem, which load that item back into the editors while m_AnnularInitFlag or
' m_CaptionInitFlag is True, so the change events raised by the loading do not write values back.
' Add and Remove buttons keep the component container, the item collection and the list box in
' step, and they enable or disable the editors when a collection gains its first item or loses its
' last. Annular and caption colours are split between a colour button that shows the full colour
' and a separate alpha control.
Option Strict Off
Option Explicit On

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Stores the tic count that MyCInt takes from the text box into the selected tic. Like every
    ''' tic handler here, it writes only while m_TicInitFlag is False, and it assumes
    ''' lstTicCollection has a selection, because its SelectedIndex indexes Tics directly.
    ''' </summary>
    Private Sub txtTicLineNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicLineNum.TextChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Num = MyCInt(txtTicLineNum.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The combo's SelectedIndex is stored as the shape value itself, so the order of the items in
    ''' cmbTicLineShape must match the numbering that the tic's Shape expects.
    ''' </summary>
    Private Sub cmbTicLineShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTicLineShape.SelectedIndexChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Shape = cmbTicLineShape.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Convert.ToInt32 rounds a fractional value half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' The other integer properties set through Convert.ToInt32 below follow the same rule.
    ''' </summary>
    Private Sub vscTicLineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicLineWidth.ValueChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Width = Convert.ToInt32(vscTicLineWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTicLineLength_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscTicLineLength.ValueChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Length = Convert.ToInt32(vscTicLineLength.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Radius is kept as a Double, so the control's value passes through without the rounding
    ''' applied to the integer width and length above.
    ''' </summary>
    Private Sub vscTicLineRadius_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscTicLineRadius.ValueChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Radius = Convert.ToDouble(vscTicLineRadius.Value)
            defMyControl.cstRedraw()
        End If
    End Sub
    Private Sub vscTicMajorTicNum_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscTicMajorTicNum.ValueChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).MajorTicNum = Convert.ToInt32(vscTicMajorTicNum.Value)
            defMyControl.cstRedraw()
        End If
    End Sub


    ''' <summary>
    ''' Copies the check state straight into MajorTicVisible and repaints, so the major tics appear
    ''' or vanish at once.
    ''' </summary>
    Private Sub chkTicMajorTicVisible_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTicMajorTicVisible.CheckedChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).MajorTicVisible = chkTicMajorTicVisible.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Opens a colour dialog seeded with the button's current colour, and Cancel leaves both the
    ''' button and the tic unchanged. The chosen colour is copied whole, alpha included, first to
    ''' the button and then to the tic, so the button's BackColor serves as the on-screen copy of
    ''' FillStartColor.
    ''' </summary>
    Private Sub cmdTicFillStartColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdTicFillStartColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        mySelectColor.Color = cmdTicFillStartColor.BackColor
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        ' The button is recoloured even while m_TicInitFlag is True. Only the write to the tic and
        ' the redraw depend on the flag.
        cmdTicFillStartColor.BackColor = mySelectColor.Color
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).FillStartColor = cmdTicFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If

    End Sub

    ''' <summary>
    ''' Same dialog flow as the fill start colour, applied to FillEndColor of the selected tic.
    ''' </summary>
    Private Sub cmdTicFillEndColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdTicFillEndColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        mySelectColor.Color = cmdTicFillEndColor.BackColor
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        cmdTicFillEndColor.BackColor = mySelectColor.Color
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).FillEndColor = cmdTicFillEndColor.BackColor
            defMyControl.cstRedraw()
        End If

    End Sub

    ''' <summary>
    ''' GradientMode takes the combo index as it is, so the item order of cmbTicGradientMode defines
    ''' the mapping to gradient modes.
    ''' </summary>
    Private Sub cmbTicGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTicGradientMode.SelectedIndexChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).GradientMode = cmbTicGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscTicBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscTicBorderWidth.ValueChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).BorderWidth = Convert.ToInt32(vscTicBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Same dialog flow as the fill colours, for the tic's BorderColor. The alpha of the picked
    ''' colour is kept unchanged.
    ''' </summary>
    Private Sub cmdTicBorderColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdTicBorderColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        mySelectColor.Color = cmdTicBorderColor.BackColor
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        cmdTicBorderColor.BackColor = mySelectColor.Color
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).BorderColor = cmdTicBorderColor.BackColor
            defMyControl.cstRedraw()
        End If

    End Sub

    Private Sub vscTicShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscTicShadowWidth.ValueChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscTicShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' This method is bound to chkTicNumerical through its Handles clause. Its own name plays no
    ''' part in wiring the event.
    ''' </summary>
    Private Sub chkTicNumerial_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTicNumerical.CheckedChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).Numerical = chkTicNumerical.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdTicNumberColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdTicNumberColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        mySelectColor.Color = cmdTicNumberColor.BackColor
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        cmdTicNumberColor.BackColor = mySelectColor.Color
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).NumberColor = cmdTicNumberColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke writes the whole text as the number format and redraws. A partly typed format
    ''' is therefore applied to the tic while the user is still editing.
    ''' </summary>
    Private Sub txtTicNumberFormat_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtTicNumberFormat.TextChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFormat = txtTicNumberFormat.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' NumberRadius is a Double, so the control's value is stored without rounding.
    ''' </summary>
    Private Sub vscTicNumberRadius_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscTicNumberRadius.ValueChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).NumberRadius = Convert.ToDouble(vscTicNumberRadius.Value)
            defMyControl.cstRedraw()
        End If

    End Sub

    ''' <summary>
    ''' Seeds the font dialog from the tic's own NumberFont, not from a preview label. On OK it
    ''' writes the font and redraws; unlike the other tic handlers, it does not consult
    ''' m_TicInitFlag.
    ''' </summary>
    Private Sub cmdTicNumberFont_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdTicNumberFont.Click
        Dim myFont As FontDialog
        myFont = New FontDialog
        myFont.Font = defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFont
        If myFont.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        defMyControl.Tics(lstTicCollection.SelectedIndex).NumberFont = myFont.Font
        defMyControl.cstRedraw()
    End Sub

    Private Sub chkTicNumberRotateEnabled_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTicNumberRotateEnabled.CheckedChanged
        If m_TicInitFlag = False Then
            defMyControl.Tics(lstTicCollection.SelectedIndex).NumberRotateEnabled = chkTicNumberRotateEnabled.Checked
            defMyControl.cstRedraw()
        End If

    End Sub

    ''' <summary>
    ''' Fills the annular list with each item's Site.Name in collection order, so list index i
    ''' matches Annulars(i) as long as the list started empty. Setting SelectedIndex to 0 raises
    ''' SelectedIndexChanged, which loads the first annular into the editors. With no annulars, the
    ''' editors are disabled instead and nothing is selected.
    ''' </summary>
    Private Sub tabAnnular_InitValues()
        Dim i As Integer
        If defMyControl.Annulars.Count > 0 Then
            For i = 0 To defMyControl.Annulars.Count - 1
                lstAnnularCollection.Items.Add(defMyControl.Annulars(i).Site.Name)
            Next
            lstAnnularCollection.SelectedIndex = 0
        Else
            EnableAnnularControls(False)
        End If
    End Sub


    ''' <summary>
    ''' Loads the selected annular into the editors. m_AnnularInitFlag is raised first because each
    ''' assignment below fires its control's change event. Without the flag, those handlers would
    ''' write half-loaded values back into the item and redraw once per field.
    ''' </summary>
    Private Sub InitAnnularItem()
        m_AnnularInitFlag = True
        ' A SelectedIndex of -1 fails this check. The remove handler sets -1 after deleting the
        ' last annular, and in that case the editors keep their old values and only the flag is
        ' reset.
        If lstAnnularCollection.SelectedIndex >= 0 And lstAnnularCollection.SelectedIndex < lstAnnularCollection.Items.Count Then
            With defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
                ' PanelID is assigned without conversion, relying on Option Strict Off. The angles
                ' and radius are Doubles converted to Decimal for their controls.
                vscAnnularPanelID.Value = .PanelID
                vscAnnularStartAngle.Value = CType(.StartAngle, Decimal)
                vscAnnularSpanAngle.Value = CType(.SpanAngle, Decimal)
                vscAnnularRadius.Value = CType(.Radius, Decimal)
                vscAnnularStartWidth.Value = .StartWidth
                vscAnnularEndWidth.Value = .EndWidth

                cmdAnnularFillStartColor.BackColor = .FillStartColor
                ' Each colour's alpha goes to its own control, while the button shows the full
                ' ARGB colour. The colour handlers below recombine the two.
                vscAnnularFillStartColorAlpha.Value = .FillStartColor.A
                cmdAnnularFillEndColor.BackColor = .FillEndColor
                vscAnnularFillEndColorAlpha.Value = .FillEndColor.A
                ' The stored gradient mode is used directly as the combo index, the inverse of
                ' what cmbAnnularGradientMode_SelectedIndexChanged stores.
                cmbAnnularGradientMode.SelectedIndex = .GradientMode

                vscAnnularBorderWidth.Value = .BorderWidth
                cmdAnnularBorderColor.BackColor = .BorderColor
                vscAnnularBorderColorAlpha.Value = .BorderColor.A


                vscAnnularShadowWidth.Value = .ShadowWidth
            End With
        End If

        ' The flag is cleared whether or not an item was loaded, so later edits by the user are
        ' written through again.
        m_AnnularInitFlag = False
    End Sub

    ''' <summary>
    ''' Turns every annular editor and the Remove button on or off together. The Add button and the
    ''' list are not touched, so the first annular can still be created while the editors are
    ''' disabled.
    ''' </summary>
    Private Sub EnableAnnularControls(ByVal Flag As Boolean)
        vscAnnularPanelID.Enabled = Flag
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

    ''' <summary>
    ''' Reloads the editors whenever the selection moves. This includes selections made in code by
    ''' the init, add and remove routines.
    ''' </summary>
    Private Sub lstAnnularCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAnnularCollection.SelectedIndexChanged
        InitAnnularItem()
    End Sub

    ''' <summary>
    ''' Container.Add comes first because adding the component to the container gives it the Site
    ''' whose Name becomes the list entry. The item is then appended to Annulars and to the list,
    ''' keeping both in the same order. The editors are enabled only when the count reaches 1, the
    ''' one case in which they were disabled. Selecting the new last entry loads it into the
    ''' editors.
    ''' </summary>
    Private Sub cmdAnnularAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAnnularAdd.Click
        Dim myAnnular As AnnularItem
        myAnnular = New AnnularItem
        defMyControl.Container.Add(myAnnular)
        defMyControl.Annulars.Add(myAnnular)
        If defMyControl.Annulars.Count = 1 Then EnableAnnularControls(True)
        lstAnnularCollection.Items.Add(myAnnular.Site.Name)
        lstAnnularCollection.SelectedIndex = lstAnnularCollection.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Removes the selected annular from Annulars, from the container and from the list box, in
    ''' that order. The index is captured first because removing the list entry changes
    ''' SelectedIndex.
    ''' </summary>
    Private Sub cmdAnnularRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAnnularRemove.Click
        Dim myAnnular As AnnularItem
        Dim index As Integer

        index = lstAnnularCollection.SelectedIndex
        myAnnular = defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
        defMyControl.Annulars.RemoveAt(lstAnnularCollection.SelectedIndex)
        defMyControl.Container.Remove(myAnnular)
        lstAnnularCollection.Items.RemoveAt(lstAnnularCollection.SelectedIndex)
        lstAnnularCollection.Refresh()

        ' Clamps the old index to the new last position. Removing index 2 of 3 leaves 2 items, so
        ' 2 becomes 1; removing index 1 of 3 keeps 1, which now holds the item that followed.
        ' Removing the only item gives 0 - 1 = -1, which clears the selection.
        If index >= defMyControl.Annulars.Count Then
            index = defMyControl.Annulars.Count - 1
        End If

        lstAnnularCollection.SelectedIndex = index
        ' The editors are disabled only once the collection is empty, after the selection has been
        ' cleared above.
        If defMyControl.Annulars.Count = 0 Then EnableAnnularControls(False)
    End Sub

    ''' <summary>
    ''' The control's value is assigned to PanelID with an implicit conversion under Option Strict
    ''' Off.
    ''' </summary>
    Private Sub vscAnnularPanelID_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularPanelID.ValueChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).PanelID = vscAnnularPanelID.Value
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Angles are stored as Doubles, so fractional values from the control are kept unchanged.
    ''' </summary>
    Private Sub vscAnnularStartAngle_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularStartAngle.ValueChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).StartAngle = Convert.ToDouble(vscAnnularStartAngle.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnularSpanAngle_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularSpanAngle.ValueChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).SpanAngle = Convert.ToDouble(vscAnnularSpanAngle.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnularRadius_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularRadius.ValueChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).Radius = Convert.ToDouble(vscAnnularRadius.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' StartWidth and EndWidth are separate integers, each rounded half to even by Convert.ToInt32.
    ''' </summary>
    Private Sub vscAnnularStartWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularStartWidth.ValueChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).StartWidth = Convert.ToInt32(vscAnnularStartWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscAnnularEndWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularEndWidth.ValueChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).EndWidth = Convert.ToInt32(vscAnnularEndWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Seeds the dialog with the current RGB at alpha 255, so the dialog always starts from an
    ''' opaque colour. The result keeps the dialog's RGB and takes its alpha from
    ''' vscAnnularFillStartColorAlpha. For example, a button colour of ARGB (128, 255, 0, 0) opens
    ''' as (255, 255, 0, 0), and choosing pure blue with the alpha control at 128 yields (128, 0, 0,
    ''' 255).
    ''' </summary>
    Private Sub cmdAnnularFillStartColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAnnularFillStartColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog
        Dim myColor As Color

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        myColor = cmdAnnularFillStartColor.BackColor
        mySelectColor.Color = Color.FromArgb(255, myColor.R, myColor.G, myColor.B)
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        ' Color.FromArgb(alpha, baseColor) keeps the base colour's RGB and replaces only its
        ' alpha, so any alpha the dialog returns is dropped.
        cmdAnnularFillStartColor.BackColor = Color.FromArgb(Convert.ToInt32(vscAnnularFillStartColorAlpha.Value), mySelectColor.Color)
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).FillStartColor = cmdAnnularFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds FillStartColor from the new alpha and the item's existing RGB, then copies it to
    ''' the button so the button and the item show the same colour. For example, alpha 64 applied to
    ''' (255, 10, 20, 30) gives (64, 10, 20, 30).
    ''' </summary>
    Private Sub vscAnnularFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularFillStartColorAlpha.ValueChanged
        If m_AnnularInitFlag = False Then
            With defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
                .FillStartColor = Color.FromArgb(Convert.ToInt32(vscAnnularFillStartColorAlpha.Value), .FillStartColor.R, .FillStartColor.G, .FillStartColor.B)
                cmdAnnularFillStartColor.BackColor = .FillStartColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Same opaque seeding and alpha recombination as the fill start colour, using
    ''' vscAnnularFillEndColorAlpha for FillEndColor.
    ''' </summary>
    Private Sub cmdAnnularFillEndColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAnnularFillEndColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog
        Dim myColor As Color

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        myColor = cmdAnnularFillEndColor.BackColor
        mySelectColor.Color = Color.FromArgb(255, myColor.R, myColor.G, myColor.B)
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        cmdAnnularFillEndColor.BackColor = Color.FromArgb(Convert.ToInt32(vscAnnularFillEndColorAlpha.Value), mySelectColor.Color)
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).FillEndColor = cmdAnnularFillEndColor.BackColor
            defMyControl.cstRedraw()
        End If

    End Sub

    ''' <summary>
    ''' Replaces only the alpha of FillEndColor, keeps its RGB, and mirrors the result onto the
    ''' button.
    ''' </summary>
    Private Sub vscAnnularFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularFillEndColorAlpha.ValueChanged
        If m_AnnularInitFlag = False Then
            With defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
                .FillEndColor = Color.FromArgb(Convert.ToInt32(vscAnnularFillEndColorAlpha.Value), .FillEndColor.R, .FillEndColor.G, .FillEndColor.B)
                cmdAnnularFillEndColor.BackColor = .FillEndColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Stores the combo index as the annular's gradient mode; InitAnnularItem reads it back as an
    ''' index.
    ''' </summary>
    Private Sub cmbAnnularGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAnnularGradientMode.SelectedIndexChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).GradientMode = cmbAnnularGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub


    Private Sub vscAnnularBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularBorderWidth.ValueChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).BorderWidth = Convert.ToInt32(vscAnnularBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Border colour follows the same pattern: the dialog sees an opaque colour, and the stored
    ''' alpha comes from vscAnnularBorderColorAlpha.
    ''' </summary>
    Private Sub cmdAnnularBorderColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAnnularBorderColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog
        Dim myColor As Color

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        myColor = cmdAnnularBorderColor.BackColor
        mySelectColor.Color = Color.FromArgb(255, myColor.R, myColor.G, myColor.B)
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        cmdAnnularBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscAnnularBorderColorAlpha.Value), mySelectColor.Color)
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).BorderColor = cmdAnnularBorderColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Changes the alpha of BorderColor while keeping its RGB, then updates the button to match.
    ''' </summary>
    Private Sub vscAnnularBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularBorderColorAlpha.ValueChanged
        If m_AnnularInitFlag = False Then
            With defMyControl.Annulars(lstAnnularCollection.SelectedIndex)
                .BorderColor = Color.FromArgb(Convert.ToInt32(vscAnnularBorderColorAlpha.Value), .BorderColor.R, .BorderColor.G, .BorderColor.B)
                cmdAnnularBorderColor.BackColor = .BorderColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Shadow width is stored as an integer after half-to-even rounding.
    ''' </summary>
    Private Sub vscAnnularShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscAnnularShadowWidth.ValueChanged
        If m_AnnularInitFlag = False Then
            defMyControl.Annulars(lstAnnularCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscAnnularShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Fills the caption list from Captions by Site.Name and selects the first entry, which loads
    ''' it through InitCaptionItem. An empty collection disables the caption editors instead.
    ''' </summary>
    Private Sub tabCaption_InitValues()
        Dim i As Integer
        If defMyControl.Captions.Count > 0 Then
            For i = 0 To defMyControl.Captions.Count - 1
                lstCaptionCollection.Items.Add(defMyControl.Captions(i).Site.Name)
            Next
            lstCaptionCollection.SelectedIndex = 0
        Else
            EnableCaptionControls(False)
        End If


    End Sub

    ''' <summary>
    ''' Loads the selected caption into the editors with m_CaptionInitFlag raised, so the change
    ''' events fired by these assignments, including the preview label's FontChanged, do not write
    ''' back into the caption.
    ''' </summary>
    Private Sub InitCaptionItem()
        m_CaptionInitFlag = True
        If lstCaptionCollection.SelectedIndex >= 0 And lstCaptionCollection.SelectedIndex < lstCaptionCollection.Items.Count Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                ' The text box is filled before the preview label copies txtCaptionText.Text, so
                ' the label shows this caption's text and not the previous one.
                txtCaptionText.Text = .Text
                vscCaptionX.Value = CType(.X, Decimal)
                vscCaptionY.Value = CType(.Y, Decimal)
                vscCaptionWidth.Value = CType(.Width, Decimal)
                vscCaptionHeight.Value = CType(.Height, Decimal)
                vscCaptionAngle.Value = CType(.Angle, Decimal)
                cmbCaptionAlignMode.SelectedIndex = .AlignMode
                lblCaptionFontExample.Text = txtCaptionText.Text
                ' Setting the label's font raises FontChanged. The flag prevents
                ' lblCaptionFontExample_FontChanged from storing the font back into the caption.
                lblCaptionFontExample.Font = .Font
                ' Centres the preview label in grpCaptionFont. With a group 200 wide and a label
                ' 75 wide, 100 - 37.5 = 62.5, which Option Strict Off converts to Integer by
                ' rounding half to even, giving 62.
                lblCaptionFontExample.Left = grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2
                lblCaptionFontExample.Top = grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2
                cmdCaptionColor.BackColor = .Color
                vscCaptionColorAlpha.Value = .Color.A
                cmbCaptionStyle.SelectedIndex = .Style
                vscCaptionShadowWidth.Value = CType(.ShadowWidth, Decimal)

                cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
                vscCaptionBackFillStartColorAlpha.Value = .BackFillStartColor.A
                cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
                vscCaptionBackFillEndColorAlpha.Value = .BackFillEndColor.A
                cmbCaptionBackGradientMode.SelectedIndex = .BackGradientMode

                vscCaptionBackShadowWidth.Value = CType(.BackShadowWidth, Decimal)
                vscCaptionBorderWidth.Value = CType(.BorderWidth, Decimal)
                cmdCaptionBorderColor.BackColor = .BorderColor
                vscCaptionBorderColorAlpha.Value = .BorderColor.A
            End With
        End If

        m_CaptionInitFlag = False
    End Sub

    ''' <summary>
    ''' Enables or disables all caption editors, the preview label and the Remove button together.
    ''' Add and the list stay usable.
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
    ''' Reloads the caption editors whenever the caption selection changes, whether the user or code
    ''' changed it.
    ''' </summary>
    Private Sub lstCaptionCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCaptionCollection.SelectedIndexChanged
        InitCaptionItem()
    End Sub

    ''' <summary>
    ''' Text is set to the site name right after Container.Add gives the caption its Site, so a new
    ''' caption starts out showing its own name. The redraw at the end makes the new caption appear
    ''' on the control at once.
    ''' </summary>
    Private Sub cmdCaptionAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCaptionAdd.Click
        Dim myCaption As CaptionItem
        myCaption = New CaptionItem
        defMyControl.Container.Add(myCaption)
        myCaption.Text = myCaption.Site.Name
        defMyControl.Captions.Add(myCaption)
        If defMyControl.Captions.Count = 1 Then EnableCaptionControls(True)
        lstCaptionCollection.Items.Add(myCaption.Site.Name)
        lstCaptionCollection.SelectedIndex = lstCaptionCollection.Items.Count - 1
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Mirrors the annular removal: it captures the index, removes the caption from the collection,
    ''' the container and the list, clamps the index to the new last position (-1 when empty), and
    ''' then redraws so the removed caption disappears.
    ''' </summary>
    Private Sub cmdCaptionRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCaptionRemove.Click
        Dim myCaption As CaptionItem
        Dim index As Integer
        index = lstCaptionCollection.SelectedIndex
        myCaption = defMyControl.Captions(lstCaptionCollection.SelectedIndex)
        defMyControl.Captions.RemoveAt(lstCaptionCollection.SelectedIndex)
        defMyControl.Container.Remove(myCaption)
        lstCaptionCollection.Items.RemoveAt(lstCaptionCollection.SelectedIndex)
        lstCaptionCollection.Refresh()

        If index >= defMyControl.Captions.Count Then
            index = defMyControl.Captions.Count - 1
        End If

        lstCaptionCollection.SelectedIndex = index
        If defMyControl.Captions.Count = 0 Then EnableCaptionControls(False)
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Writes the text and redraws, then copies the text to the preview label and recentres it
    ''' using the label's current size.
    ''' </summary>
    Private Sub txtCaptionText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtCaptionText.TextChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Text = txtCaptionText.Text
            defMyControl.cstRedraw()
            lblCaptionFontExample.Text = txtCaptionText.Text
            lblCaptionFontExample.Left = grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2
            lblCaptionFontExample.Top = grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2
        End If

    End Sub

    ''' <summary>
    ''' Caption coordinates and size are stored as integers, each rounded half to even by
    ''' Convert.ToInt32.
    ''' </summary>
    Private Sub vscCaptionX_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscCaptionX.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).X = Convert.ToInt32(vscCaptionX.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionY_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscCaptionY.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Y = Convert.ToInt32(vscCaptionY.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscCaptionWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Width = Convert.ToInt32(vscCaptionWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionHeight_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscCaptionHeight.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Height = Convert.ToInt32(vscCaptionHeight.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Angle is stored as an integer, so a fractional angle from the control is rounded half to
    ''' even.
    ''' </summary>
    Private Sub vscCaptionAngle_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscCaptionAngle.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Angle = Convert.ToInt32(vscCaptionAngle.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The align mode is the combo index itself, so the combo's item order must match the caption's
    ''' AlignMode numbering.
    ''' </summary>
    Private Sub cmbCaptionAlignMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbCaptionAlignMode.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).AlignMode = cmbCaptionAlignMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The dialog starts from the preview label's font, which InitCaptionItem took from the
    ''' selected caption. On OK it changes only the label and recentres it. The caption receives the
    ''' new font through lblCaptionFontExample_FontChanged, which that assignment raises.
    ''' </summary>
    Private Sub cmdCaptionFont_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCaptionFont.Click
        Dim myFont As FontDialog
        myFont = New FontDialog
        myFont.Font = lblCaptionFontExample.Font
        If myFont.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        lblCaptionFontExample.Font = myFont.Font
        lblCaptionFontExample.Left = grpCaptionFont.Width / 2 - lblCaptionFontExample.Width / 2
        lblCaptionFontExample.Top = grpCaptionFont.Height / 2 - lblCaptionFontExample.Height / 2
    End Sub

    ''' <summary>
    ''' Stores the label's font into the selected caption unless InitCaptionItem is loading. This is
    ''' the only place in this file where a caption's Font is set.
    ''' </summary>
    Private Sub lblCaptionFontExample_FontChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lblCaptionFontExample.FontChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Font = lblCaptionFontExample.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Caption colour uses the same split as the annular colours. The dialog is seeded opaque, and
    ''' the final alpha comes from vscCaptionColorAlpha.
    ''' </summary>
    Private Sub cmdCaptionColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCaptionColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog
        Dim myColor As Color

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        myColor = cmdCaptionColor.BackColor
        mySelectColor.Color = Color.FromArgb(255, myColor.R, myColor.G, myColor.B)
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        cmdCaptionColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionColorAlpha.Value), mySelectColor.Color)
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Color = cmdCaptionColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the caption colour's RGB, applies the new alpha, and mirrors the result onto the
    ''' button.
    ''' </summary>
    Private Sub vscCaptionColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscCaptionColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                .Color = Color.FromArgb(Convert.ToInt32(vscCaptionColorAlpha.Value), .Color.R, .Color.G, .Color.B)
                cmdCaptionColor.BackColor = .Color
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Style is stored as the combo index, so the item order in cmbCaptionStyle defines the
    ''' mapping.
    ''' </summary>
    Private Sub cmbCaptionStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbCaptionStyle.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).Style = cmbCaptionStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Text shadow width is stored as an integer after rounding.
    ''' </summary>
    Private Sub vscCaptionShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscCaptionShadowWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).ShadowWidth = Convert.ToInt32(vscCaptionShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Back fill start colour follows the same pattern: an opaque dialog seed, RGB from the dialog,
    ''' and alpha from vscCaptionBackFillStartColorAlpha. The button is updated even while loading,
    ''' and the caption only when m_CaptionInitFlag is False.
    ''' </summary>
    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCaptionBackFillStartColor.Click
        Dim mySelectColor As Windows.Forms.ColorDialog
        Dim myColor As Color

        mySelectColor = New Windows.Forms.ColorDialog
        mySelectColor.AllowFullOpen = True
        mySelectColor.ShowHelp = False

        myColor = cmdCaptionBackFillStartColor.BackColor
        mySelectColor.Color = Color.FromArgb(255, myColor.R, myColor.G, myColor.B)
        If mySelectColor.ShowDialog <> DialogResult.OK Then
            Exit Sub
        End If
        cmdCaptionBackFillStartColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), mySelectColor.Color)
        If m_CaptionInitFlag = False Then
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillStartColor = cmdCaptionBackFillStartColor.BackColor
            defMyControl.cstRedraw()
        End If
    End Sub
End Class
End Namespace
