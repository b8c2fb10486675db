' Lets a property page edit the pointer and band collections of the gauge held in defMyControl.
' Each collection has a list box whose positions match the collection's indexes one to one.
' Selecting a list entry copies that item's properties into the editing controls while an init
' flag is raised, so the change events that loading fires do not write anything back. Once the
' flag is clear, each control's change handler writes its value into the item at the list's
' selected index and calls cstRedraw so the gauge repaints. Add and remove keep the list, the
' collection and the control's Container in step, and switch the editors on or off when the
' collection becomes empty or gains its first item.
Option Strict Off
Option Explicit On

Imports ZALVAREX.Win.GaugeComponent

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " m_Pointer Functions "
    ''' <summary>
    ''' Loads the selected pointer into the editing controls. m_PointerInitFlag is raised for the
    ''' whole method because every assignment below fires that control's change event. Without the
    ''' flag, those handlers would write the just-read values back and call cstRedraw once per
    ''' control, and the data-type handler would reset the shape to index 1.
    ''' </summary>
    Private Sub InitPointerItem()
        m_PointerInitFlag = True
        ' The range check skips loading when nothing is selected (SelectedIndex -1), as after
        ' removing the last pointer; the controls then keep their previous contents.
        If lstPointerCollection.SelectedIndex >= 0 And _
                lstPointerCollection.SelectedIndex < lstPointerCollection.Items.Count Then
            Dim tempPointerItem As PointerItem
            tempPointerItem = defMyControl.Pointers(lstPointerCollection.SelectedIndex)

            ' Setting a scroll bar's Value throws ArgumentOutOfRangeException when the number lies
            ' outside that bar's Minimum..Maximum, so a pointer's numbers must fit the ranges of
            ' these bars. Option Strict Off lets the item's properties be converted to and from
            ' the bars' Integer values implicitly.
            vscPointerPanelID.Value = tempPointerItem.PanelID
            vscPointerInner.Value = tempPointerItem.Inner
            vscPointerOuter.Value = tempPointerItem.Outer
            ' "#0.00" shows at least one integer digit and exactly two decimals, e.g. 3.14159
            ' becomes "3.14" and 0.5 becomes "0.50". Because the init flag blocks TextChanged,
            ' this rounding is not stored on the item unless the user later edits the box.
            txtPointerStartValue.Text = Format(tempPointerItem.StartValue, "#0.00")
            txtPointerStopValue.Text = Format(tempPointerItem.StopValue, "#0.00")
            vscPointerWidth.Value = tempPointerItem.Width
            txtPointerValue.Text = Format(tempPointerItem.Value, "#0.00")
            cmbPointerMouseControl.SelectedIndex = tempPointerItem.MouseControl
            ' The data type is selected before the shape list is built, so the branch below can
            ' read it back from the combo box.
            cmbPointerDataType.SelectedIndex = tempPointerItem.DataType
            ' Data type 0 edits a single Value and offers eight shapes; any other data type edits
            ' a Start/Stop range and offers six. The same Shape number therefore names different
            ' shapes: 4 is Diamond for type 0 but Triangle otherwise. Shape must also fit the list
            ' for its type, since a SelectedIndex past the item count throws.
            If cmbPointerDataType.SelectedIndex = 0 Then
                txtPointerValue.Enabled = True
                txtPointerStartValue.Enabled = False
                txtPointerStopValue.Enabled = False
                cmbPointerShape.Items.Clear()
                cmbPointerShape.Items.Add("0-None")
                cmbPointerShape.Items.Add("1-Rectangle")
                cmbPointerShape.Items.Add("2-Ellipse")
                cmbPointerShape.Items.Add("3-Triangle")
                cmbPointerShape.Items.Add("4-Diamond")
                cmbPointerShape.Items.Add("5-Trapezoid")
                cmbPointerShape.Items.Add("6-Wedge")
                cmbPointerShape.Items.Add("7-Star")
            Else
                txtPointerValue.Enabled = False
                txtPointerStartValue.Enabled = True
                txtPointerStopValue.Enabled = True
                cmbPointerShape.Items.Clear()
                cmbPointerShape.Items.Add("0-None")
                cmbPointerShape.Items.Add("1-Rectangle")
                cmbPointerShape.Items.Add("2-Ellipse")
                cmbPointerShape.Items.Add("3-RoundRect")
                cmbPointerShape.Items.Add("4-Triangle")
                cmbPointerShape.Items.Add("5-Thermometer")
            End If
            ' Shape is selected only after the list for this data type has been rebuilt, because
            ' Items.Clear discards the previous selection.
            cmbPointerShape.SelectedIndex = tempPointerItem.Shape
            ' Each alpha bar is loaded from the A channel of its color, so the separate alpha
            ' editors agree with the colors the buttons display.
            cmdPointerFillStartColor.BackColor = tempPointerItem.FillStartColor
            vscPointerFillStartColorAlpha.Value = CType(tempPointerItem.FillStartColor.A, Int32)
            cmdPointerFillEndColor.BackColor = tempPointerItem.FillEndColor
            vscPointerFillEndColorAlpha.Value = CType(tempPointerItem.FillEndColor.A, Int32)
            cmbPointerGradientMode.SelectedIndex = tempPointerItem.GradientMode
            vscPointerBorderWidth.Value = tempPointerItem.BorderWidth
            cmdPointerBorderColor.BackColor = tempPointerItem.BorderColor
            vscPointerBorderColorAlpha.Value = CType(tempPointerItem.BorderColor.A, Int32)
            vscPointerShadowWidth.Value = tempPointerItem.ShadowWidth
            ' After this line the button and the pointer refer to the same Image object. The
            ' picture and fill-color handlers rely on that when they dispose or replace it.
            cmdPointerPicture.Image = tempPointerItem.Picture
            chkPointerPictureTransparent.Checked = tempPointerItem.PictureTransparent
            cmdPointerPictureTransColor.BackColor = tempPointerItem.PictureTransColor
            cmbPointerDigitalStyle.SelectedIndex = tempPointerItem.DigitalStyle
            vscPointerDigitalX.Value = tempPointerItem.DigitalX
            vscPointerDigitalY.Value = tempPointerItem.DigitalY
            cmdPointerDigitalColor.BackColor = tempPointerItem.DigitalColor
            ' DigitalFont has no control here; cmdPointerDigitalFont_Click reads it from the item
            ' when its dialog opens.
            txtPointerDigitalFormat.Text = tempPointerItem.DigitalFormat
            tempPointerItem = Nothing
        End If
        ' The flag is lowered only after every assignment, so that later user edits reach the
        ' item.
        m_PointerInitFlag = False
    End Sub

    ''' <summary>
    ''' Enables or disables every pointer editor and the Remove button together; the list and the
    ''' Add button are not touched. It is called with False when the collection becomes empty and
    ''' with True when it gains its first item. True switches on the Value box and the Start/Stop
    ''' boxes at once, so InitPointerItem must run afterwards to re-apply the data-type split.
    ''' </summary>
    Private Sub EnablePointerControls(ByVal Flag As Boolean)
        vscPointerPanelID.Enabled = Flag
        vscPointerInner.Enabled = Flag
        vscPointerOuter.Enabled = Flag
        txtPointerStartValue.Enabled = Flag
        txtPointerStopValue.Enabled = Flag
        vscPointerWidth.Enabled = Flag
        txtPointerValue.Enabled = Flag
        cmbPointerMouseControl.Enabled = Flag
        cmbPointerShape.Enabled = Flag
        cmbPointerDataType.Enabled = Flag
        cmdPointerFillStartColor.Enabled = Flag
        vscPointerFillStartColorAlpha.Enabled = Flag
        cmdPointerFillEndColor.Enabled = Flag
        vscPointerFillEndColorAlpha.Enabled = Flag
        cmbPointerGradientMode.Enabled = Flag
        vscPointerBorderWidth.Enabled = Flag
        cmdPointerBorderColor.Enabled = Flag
        vscPointerBorderColorAlpha.Enabled = Flag
        vscPointerShadowWidth.Enabled = Flag
        cmdPointerPicture.Enabled = Flag
        chkPointerPictureTransparent.Enabled = Flag
        cmdPointerPictureTransColor.Enabled = Flag
        cmbPointerDigitalStyle.Enabled = Flag
        vscPointerDigitalX.Enabled = Flag
        vscPointerDigitalY.Enabled = Flag
        cmdPointerDigitalColor.Enabled = Flag
        txtPointerDigitalFormat.Enabled = Flag
        cmdPointerDigitalFont.Enabled = Flag
        cmdPointerRemove.Enabled = Flag
    End Sub

    ''' <summary>
    ''' Every change of selection, including the ones made by add and remove, reloads the editors
    ''' from the newly selected pointer.
    ''' </summary>
    Private Sub lstPointerCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPointerCollection.SelectedIndexChanged
        InitPointerItem()
    End Sub

    ''' <summary>
    ''' Creates a default pointer, registers it in the control's Container and appends it to
    ''' Pointers, so its collection index equals the new last list position.
    ''' </summary>
    Private Sub cmdPointerAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerAdd.Click
        Dim tempPointerItem As PointerItem
        tempPointerItem = New PointerItem()
        ' Container.Add sites the component, and the list shows its Site.Name, so this call must
        ' come before Site.Name is read below.
        defMyControl.Container.Add(tempPointerItem)
        defMyControl.Pointers.Add(tempPointerItem)
        ' A count of 1 means the collection was empty and the editors were disabled, so they are
        ' switched on before the new item is selected.
        If defMyControl.Pointers.Count = 1 Then
            EnablePointerControls(True)
        End If
        lstPointerCollection.Items.Add(tempPointerItem.Site.Name)
        ' Selecting the new last entry raises SelectedIndexChanged, and InitPointerItem then runs
        ' after EnablePointerControls. That order leaves the data-type enabling correct.
        lstPointerCollection.SelectedIndex = lstPointerCollection.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Removes the selected pointer from Pointers, the Container and the list, then selects a
    ''' neighbour. Every step indexes with SelectedIndex, so a pointer must be selected.
    ''' </summary>
    Private Sub cmdPointerRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerRemove.Click
        Dim tempPointerItem As PointerItem
        Dim CurrIndex As Int32
        ' The index is saved first because removing the list entry changes the list's selection.
        CurrIndex = lstPointerCollection.SelectedIndex
        ' The collection and the container are both updated while SelectedIndex still points at
        ' this item; the list entry is removed last.
        tempPointerItem = defMyControl.Pointers(lstPointerCollection.SelectedIndex)
        defMyControl.Pointers.RemoveAt(lstPointerCollection.SelectedIndex)
        defMyControl.Container.Remove(tempPointerItem)

        lstPointerCollection.Items.RemoveAt(lstPointerCollection.SelectedIndex)
        lstPointerCollection.Refresh()
        ' The selection stays at the same position when an item follows it, otherwise it moves to
        ' the new last item. For example, removing index 2 of 3 leaves 2 items and selects index
        ' 1. Removing the only pointer gives -1, which clears the selection.
        If CurrIndex >= defMyControl.Pointers.Count Then
            CurrIndex = defMyControl.Pointers.Count - 1
        End If
        ' Setting the index raises SelectedIndexChanged; with -1, InitPointerItem loads nothing
        ' because of its range check.
        lstPointerCollection.SelectedIndex = CurrIndex
        ' Once the last pointer is gone, the editors are disabled so no handler can index an empty
        ' collection.
        If defMyControl.Pointers.Count = 0 Then
            EnablePointerControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Each value handler below follows the same pattern: do nothing while the init flag is raised,
    ''' otherwise write the control's value into the pointer at the selected list index and redraw
    ''' the gauge. All of them assume a pointer is selected.
    ''' </summary>
    Private Sub vscPointerPanelID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerPanelID.ValueChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).PanelID = _
                CType(vscPointerPanelID.Value, Int32)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The bar's Integer value is widened to Double, so this page can set Inner only to whole
    ''' numbers; Outer below works the same way.
    ''' </summary>
    Private Sub vscPointerInner_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerInner.ValueChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).Inner = _
                CType(vscPointerInner.Value, Double)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPointerOuter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerOuter.ValueChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).Outer = _
                CType(vscPointerOuter.Value, Double)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so each partial entry is stored and drawn as it is typed; turning
    ''' the text into a number is left to MyCDbl.
    ''' </summary>
    Private Sub txtPointerStartValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointerStartValue.TextChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).StartValue = MyCDbl(txtPointerStartValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtPointerStopValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointerStopValue.TextChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).StopValue = MyCDbl(txtPointerStopValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPointerWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerWidth.ValueChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).Width = CType(vscPointerWidth.Value, Int32)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' This box is enabled only for data type 0, where Value is edited instead of StartValue and
    ''' StopValue.
    ''' </summary>
    Private Sub txtPointerValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointerValue.TextChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).Value = MyCDbl(txtPointerValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The combo's SelectedIndex is stored directly as MouseControl, so the order of the combo's
    ''' items must match that numbering.
    ''' </summary>
    Private Sub cmbPointerMouseControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointerMouseControl.SelectedIndexChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).MouseControl = cmbPointerMouseControl.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The stored index is read against whichever shape list the data-type code loaded last.
    ''' </summary>
    Private Sub cmbPointerShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointerShape.SelectedIndexChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).Shape = cmbPointerShape.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one also reshapes the page. It stores the data type,
    ''' switches between the Value box and the Start/Stop boxes, and rebuilds the shape list for the
    ''' new type, in the same way as InitPointerItem.
    ''' </summary>
    Private Sub cmbPointerDataType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointerDataType.SelectedIndexChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).DataType = cmbPointerDataType.SelectedIndex
            If cmbPointerDataType.SelectedIndex = 0 Then
                txtPointerValue.Enabled = True
                txtPointerStartValue.Enabled = False
                txtPointerStopValue.Enabled = False
                cmbPointerShape.Items.Clear()
                cmbPointerShape.Items.Add("0-None")
                cmbPointerShape.Items.Add("1-Rectangle")
                cmbPointerShape.Items.Add("2-Ellipse")
                cmbPointerShape.Items.Add("3-Triangle")
                cmbPointerShape.Items.Add("4-Diamond")
                cmbPointerShape.Items.Add("5-Trapezoid")
                cmbPointerShape.Items.Add("6-Wedge")
                cmbPointerShape.Items.Add("7-Star")
            Else
                txtPointerValue.Enabled = False
                txtPointerStartValue.Enabled = True
                txtPointerStopValue.Enabled = True
                cmbPointerShape.Items.Clear()
                cmbPointerShape.Items.Add("0-None")
                cmbPointerShape.Items.Add("1-Rectangle")
                cmbPointerShape.Items.Add("2-Ellipse")
                cmbPointerShape.Items.Add("3-RoundRect")
                cmbPointerShape.Items.Add("4-Triangle")
                cmbPointerShape.Items.Add("5-Thermometer")
            End If
            ' Rectangle is index 1 in both lists. The init flag is clear here, so setting the
            ' index fires the shape handler, which stores Shape 1 on the pointer; changing the
            ' data type therefore always resets the shape to Rectangle.
            cmbPointerShape.SelectedIndex = 1
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbPointerDigitalStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointerDigitalStyle.SelectedIndexChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).DigitalStyle = cmbPointerDigitalStyle.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' DigitalX and DigitalY take whole numbers widened to Double, as with Inner and Outer.
    ''' </summary>
    Private Sub vscPointerDigitalX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerDigitalX.ValueChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).DigitalX = CType(vscPointerDigitalX.Value, Double)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPointerDigitalY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerDigitalY.ValueChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).DigitalY = CType(vscPointerDigitalY.Value, Double)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The dialog is seeded with the button's color as it is, because the digital color has no
    ''' alpha bar. The chosen color goes to the button first and is copied from there to the item.
    ''' </summary>
    Private Sub cmdPointerDigitalColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerDigitalColor.Click
        Dim NewDialog As ColorDialog
        NewDialog = New ColorDialog()
        NewDialog.AllowFullOpen = True
        NewDialog.ShowHelp = False
        NewDialog.Color = cmdPointerDigitalColor.BackColor
        If NewDialog.ShowDialog() = DialogResult.OK Then
            cmdPointerDigitalColor.BackColor = NewDialog.Color
            If Not m_PointerInitFlag Then
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).DigitalColor = cmdPointerDigitalColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub txtPointerDigitalFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointerDigitalFormat.TextChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).DigitalFormat = txtPointerDigitalFormat.Text
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The font is kept only on the pointer, so the dialog is seeded from the item's DigitalFont.
    ''' On OK the font is written back without checking the init flag.
    ''' </summary>
    Private Sub cmdPointerDigitalFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerDigitalFont.Click
        Dim NewDialog As FontDialog
        NewDialog = New FontDialog()
        NewDialog.Font = defMyControl.Pointers(lstPointerCollection.SelectedIndex).DigitalFont
        If NewDialog.ShowDialog() = DialogResult.OK Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).DigitalFont = NewDialog.Font
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The fill-start color is edited in two parts: the dialog chooses RGB and the alpha bar
    ''' supplies A. The dialog is seeded with alpha forced to 255, and on OK the bar's alpha is
    ''' recombined. For example, with the bar at 128 and red chosen, the result is ARGB (128, 255,
    ''' 0, 0).
    ''' </summary>
    Private Sub cmdPointerFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerFillStartColor.Click
        Dim NewDialog As ColorDialog
        NewDialog = New ColorDialog()
        NewDialog.AllowFullOpen = True
        NewDialog.ShowHelp = False
        Dim NewColor As Color
        NewColor = cmdPointerFillStartColor.BackColor
        NewDialog.Color = Color.FromArgb(255, NewColor.R, NewColor.G, NewColor.B)
        If NewDialog.ShowDialog() = DialogResult.OK Then
            cmdPointerFillStartColor.BackColor = Color.FromArgb( _
                Convert.ToInt32(vscPointerFillStartColorAlpha.Value), NewDialog.Color)
            ' Picking a fill color also disposes any picture shown on the button and the one held
            ' by the pointer, leaving the pointer with no picture.
            If Not cmdPointerPicture.Image Is Nothing Then
                cmdPointerPicture.Image.Dispose()
                cmdPointerPicture.Image = Nothing
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).Picture.Dispose()
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).Picture = Nothing
            End If
            If Not m_PointerInitFlag Then
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).FillStartColor = cmdPointerFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the RGB channels and replaces only A. For example, (255, 0, 0, 255) with the bar at 64
    ''' becomes (64, 0, 0, 255). The result is also copied to the button so its BackColor matches.
    ''' </summary>
    Private Sub vscPointerFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerFillStartColorAlpha.ValueChanged
        If Not m_PointerInitFlag Then
            Dim TempPointerItem As PointerItem
            TempPointerItem = defMyControl.Pointers(lstPointerCollection.SelectedIndex)
            TempPointerItem.FillStartColor = Color.FromArgb(Convert.ToInt32(vscPointerFillStartColorAlpha.Value), TempPointerItem.FillStartColor.R, TempPointerItem.FillStartColor.G, TempPointerItem.FillStartColor.B)
            cmdPointerFillStartColor.BackColor = TempPointerItem.FillStartColor
            TempPointerItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Works like the fill-start handler, but for FillEndColor and its alpha bar, and likewise
    ''' removes any picture.
    ''' </summary>
    Private Sub cmdPointerFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerFillEndColor.Click
        Dim NewDialog As ColorDialog
        NewDialog = New ColorDialog()
        NewDialog.AllowFullOpen = True
        NewDialog.ShowHelp = False
        Dim NewColor As Color
        NewColor = cmdPointerFillEndColor.BackColor
        NewDialog.Color = Color.FromArgb(255, NewColor.R, NewColor.G, NewColor.B)
        If NewDialog.ShowDialog() = DialogResult.OK Then
            cmdPointerFillEndColor.BackColor = Color.FromArgb( _
                Convert.ToInt32(vscPointerFillEndColorAlpha.Value), NewDialog.Color)
            If Not cmdPointerPicture.Image Is Nothing Then
                cmdPointerPicture.Image.Dispose()
                cmdPointerPicture.Image = Nothing
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).Picture.Dispose()
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).Picture = Nothing
            End If
            If Not m_PointerInitFlag Then
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).FillEndColor = cmdPointerFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces only the alpha of FillEndColor and mirrors the result on the button.
    ''' </summary>
    Private Sub vscPointerFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerFillEndColorAlpha.ValueChanged
        If Not m_PointerInitFlag Then
            Dim TempPointerItem As PointerItem
            TempPointerItem = defMyControl.Pointers(lstPointerCollection.SelectedIndex)
            TempPointerItem.FillEndColor = Color.FromArgb(Convert.ToInt32(vscPointerFillEndColorAlpha.Value), TempPointerItem.FillEndColor.R, TempPointerItem.FillEndColor.G, TempPointerItem.FillEndColor.B)
            cmdPointerFillEndColor.BackColor = TempPointerItem.FillEndColor
            TempPointerItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbPointerGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointerGradientMode.SelectedIndexChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).GradientMode = cmbPointerGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPointerBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerBorderWidth.ValueChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).BorderWidth = CType(vscPointerBorderWidth.Value, Int32)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Splits the color and alpha in the same way as the fill handlers, but leaves any picture in
    ''' place.
    ''' </summary>
    Private Sub cmdPointerBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerBorderColor.Click
        Dim NewDialog As ColorDialog
        NewDialog = New ColorDialog()
        NewDialog.AllowFullOpen = True
        NewDialog.ShowHelp = False
        Dim NewColor As Color
        NewColor = cmdPointerBorderColor.BackColor
        NewDialog.Color = Color.FromArgb(255, NewColor.R, NewColor.G, NewColor.B)
        If NewDialog.ShowDialog() = DialogResult.OK Then
            cmdPointerBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscPointerBorderColorAlpha.Value), NewDialog.Color)
            If Not m_PointerInitFlag Then
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).BorderColor = cmdPointerBorderColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces only the alpha of BorderColor, e.g. (255, 10, 20, 30) with the bar at 100 becomes
    ''' (100, 10, 20, 30).
    ''' </summary>
    Private Sub vscPointerBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerBorderColorAlpha.ValueChanged
        If Not m_PointerInitFlag Then
            Dim TempPointerItem As PointerItem
            TempPointerItem = defMyControl.Pointers(lstPointerCollection.SelectedIndex)
            TempPointerItem.BorderColor = Color.FromArgb(Convert.ToInt32(vscPointerBorderColorAlpha.Value), TempPointerItem.BorderColor.R, TempPointerItem.BorderColor.G, TempPointerItem.BorderColor.B)
            cmdPointerBorderColor.BackColor = TempPointerItem.BorderColor
            TempPointerItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPointerShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscPointerShadowWidth.ValueChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).ShadowWidth = CType(vscPointerShadowWidth.Value, Int32)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Loads an image file as the pointer's picture. The filter offers common image types plus all
    ''' files, and RestoreDirectory puts the current directory back after the dialog closes.
    ''' </summary>
    Private Sub cmdPointerPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerPicture.Click
        Dim NewDialog As OpenFileDialog
        NewDialog = New OpenFileDialog()
        NewDialog.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
        NewDialog.RestoreDirectory = True
        If NewDialog.ShowDialog = DialogResult.OK Then
            ' An empty file name changes nothing.
            If Not NewDialog.FileName = "" Then
                Dim NewImage As Image
                ' Image.FromFile throws on a missing or unreadable file. The message is shown and
                ' the method returns before the existing picture is disposed, so a failed load
                ' leaves the pointer as it was.
                Try
                    NewImage = Image.FromFile(NewDialog.FileName)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Exit Sub
                End Try
                ' The previous image is shared with the pointer, and it is replaced on both below.
                If Not cmdPointerPicture.Image Is Nothing Then
                    cmdPointerPicture.Image.Dispose()
                End If
                ' The new image goes on the button, and the pointer is given the same object.
                cmdPointerPicture.Image = NewImage
                If Not m_PointerInitFlag Then
                    defMyControl.Pointers(lstPointerCollection.SelectedIndex).Picture = cmdPointerPicture.Image
                    defMyControl.cstRedraw()
                End If
            End If
        End If
    End Sub

    Private Sub chkPointerPictureTransparent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPointerPictureTransparent.CheckedChanged
        If Not m_PointerInitFlag Then
            defMyControl.Pointers(lstPointerCollection.SelectedIndex).PictureTransparent = chkPointerPictureTransparent.Checked
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Seeded with the button's color as it is; this color has no alpha bar.
    ''' </summary>
    Private Sub cmdPointerPictureTransColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPointerPictureTransColor.Click
        Dim NewDialog As ColorDialog
        NewDialog = New ColorDialog()
        NewDialog.AllowFullOpen = True
        NewDialog.ShowHelp = False
        NewDialog.Color = cmdPointerPictureTransColor.BackColor
        If NewDialog.ShowDialog = DialogResult.OK Then
            cmdPointerPictureTransColor.BackColor = NewDialog.Color
            If Not m_PointerInitFlag Then
                defMyControl.Pointers(lstPointerCollection.SelectedIndex).PictureTransColor = cmdPointerPictureTransColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub
#End Region

#Region " m_Band Functions "
    ''' <summary>
    ''' Fills the band list from Bands in collection order, so list positions match indexes. It then
    ''' selects the first band, which raises SelectedIndexChanged and loads it through InitBandItem.
    ''' With no bands nothing can be selected, so the editors are disabled instead.
    ''' </summary>
    Private Sub tabBand_InitValues()
        If defMyControl.Bands.Count > 0 Then
            For i As Int32 = 0 To defMyControl.Bands.Count - 1
                lstBandCollection.Items.Add(defMyControl.Bands(i).Site.Name)
            Next
            lstBandCollection.SelectedIndex = 0
        Else
            EnableBandControls(False)
        End If
    End Sub

    ''' <summary>
    ''' Does for bands what InitPointerItem does for pointers, using m_BandInitFlag as the guard.
    ''' Bands have no data type, so the shape list is not rebuilt and Shape is selected against the
    ''' items the combo already holds. There are no Value, mouse or digital settings to load.
    ''' </summary>
    Private Sub InitBandItem()
        m_BandInitFlag = True
        If lstBandCollection.SelectedIndex >= 0 And _
                lstBandCollection.SelectedIndex < lstBandCollection.Items.Count Then
            Dim tempBandItem As BandItem
            tempBandItem = defMyControl.Bands(lstBandCollection.SelectedIndex)

            ' As with pointers, each value must fall within its scroll bar's range, or the
            ' assignment throws.
            vscBandPanelID.Value = tempBandItem.PanelID
            cmbBandShape.SelectedIndex = tempBandItem.Shape
            vscBandInner.Value = tempBandItem.Inner
            vscBandOuter.Value = tempBandItem.Outer
            ' Shown with two decimals, e.g. 10 becomes "10.00"; the flag keeps that rounding off
            ' the item.
            txtBandStartValue.Text = Format(tempBandItem.StartValue, "#0.00")
            txtBandStopValue.Text = Format(tempBandItem.StopValue, "#0.00")
            cmdBandFillStartColor.BackColor = tempBandItem.FillStartColor
            vscBandFillStartColorAlpha.Value = CType(tempBandItem.FillStartColor.A, Int32)
            cmdBandFillEndColor.BackColor = tempBandItem.FillEndColor
            vscBandFillEndColorAlpha.Value = CType(tempBandItem.FillEndColor.A, Int32)
            cmbBandGradientMode.SelectedIndex = tempBandItem.GradientMode
            ' From here on the button and the band share the same Image object.
            cmdBandPicture.Image = tempBandItem.Picture
            chkBandPictureTransparent.Checked = tempBandItem.PictureTransparent
            cmdBandPictureTransColor.BackColor = tempBandItem.PictureTransColor
            vscBandBorderWidth.Value = tempBandItem.BorderWidth
            cmdBandBorderColor.BackColor = tempBandItem.BorderColor
            vscBandBorderColorAlpha.Value = CType(tempBandItem.BorderColor.A, Int32)
            vscBandShadowWidth.Value = tempBandItem.ShadowWidth
            ' The picture transparency, border and shadow values are loaded like the pointer's;
            ' only the band's own settings are involved.
            tempBandItem = Nothing
        End If
        m_BandInitFlag = False
    End Sub

    ''' <summary>
    ''' Turns every band editor and the Remove button on or off together. Bands have no
    ''' Value/Start-Stop split, so nothing needs to be re-applied afterwards.
    ''' </summary>
    Private Sub EnableBandControls(ByVal Flag As Boolean)
        vscBandPanelID.Enabled = Flag
        cmbBandShape.Enabled = Flag
        vscBandInner.Enabled = Flag
        vscBandOuter.Enabled = Flag
        txtBandStartValue.Enabled = Flag
        txtBandStopValue.Enabled = Flag
        cmdBandFillStartColor.Enabled = Flag
        vscBandFillStartColorAlpha.Enabled = Flag
        cmdBandFillEndColor.Enabled = Flag
        vscBandFillEndColorAlpha.Enabled = Flag
        cmbBandGradientMode.Enabled = Flag
        cmdBandPicture.Enabled = Flag
        chkBandPictureTransparent.Enabled = Flag
        cmdBandPictureTransColor.Enabled = Flag
        vscBandBorderWidth.Enabled = Flag
        cmdBandBorderColor.Enabled = Flag
        vscBandBorderColorAlpha.Enabled = Flag
        vscBandShadowWidth.Enabled = Flag
        cmdBandRemove.Enabled = Flag
    End Sub

    Private Sub lstBandCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBandCollection.SelectedIndexChanged
        InitBandItem()
    End Sub

    ''' <summary>
    ''' Adds a band in the same order as pointers: the Container first (so Site.Name exists), then
    ''' Bands, then the list, whose selection loads the new band.
    ''' </summary>
    Private Sub cmdBandAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandAdd.Click
        Dim tempBandItem As BandItem
        tempBandItem = New BandItem()
        defMyControl.Container.Add(tempBandItem)
        defMyControl.Bands.Add(tempBandItem)
        If defMyControl.Bands.Count = 1 Then
            EnableBandControls(True)
        End If
        lstBandCollection.Items.Add(tempBandItem.Site.Name)
        lstBandCollection.SelectedIndex = lstBandCollection.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Removes the selected band from Bands, the Container and the list, clamping the saved index.
    ''' For example, removing index 0 of 1 gives -1, which clears the selection before the editors
    ''' are disabled.
    ''' </summary>
    Private Sub cmdBandRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandRemove.Click
        Dim tempBandItem As BandItem
        Dim CurrIndex As Int32
        CurrIndex = lstBandCollection.SelectedIndex
        tempBandItem = defMyControl.Bands(lstBandCollection.SelectedIndex)
        defMyControl.Bands.RemoveAt(lstBandCollection.SelectedIndex)
        defMyControl.Container.Remove(tempBandItem)
        lstBandCollection.Items.RemoveAt(lstBandCollection.SelectedIndex)
        lstBandCollection.Refresh()
        If CurrIndex >= defMyControl.Bands.Count Then
            CurrIndex = defMyControl.Bands.Count - 1
        End If
        lstBandCollection.SelectedIndex = CurrIndex
        If defMyControl.Bands.Count = 0 Then
            EnableBandControls(False)
        End If
    End Sub

    ''' <summary>
    ''' The band handlers skip while m_BandInitFlag is raised; otherwise they write into the band at
    ''' the selected list index and redraw.
    ''' </summary>
    Private Sub vscBandPanelID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBandPanelID.ValueChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).PanelID = CType(vscBandPanelID.Value, Int32)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbBandShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBandShape.SelectedIndexChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).Shape = cmbBandShape.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Inner and Outer receive the bar's whole number widened to Double.
    ''' </summary>
    Private Sub vscBandInner_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBandInner.ValueChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).Inner = CType(vscBandInner.Value, Double)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscBandOuter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBandOuter.ValueChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).Outer = CType(vscBandOuter.Value, Double)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so each partial entry is parsed by MyCDbl and drawn right away.
    ''' </summary>
    Private Sub txtBandStartValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBandStartValue.TextChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).StartValue = MyCDbl(txtBandStartValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtBandStopValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBandStopValue.TextChanged
        If Not m_BandInitFlag Then
            defMyControl.Bands(lstBandCollection.SelectedIndex).StopValue = MyCDbl(txtBandStopValue.Text)
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' The dialog is seeded opaque and the band's alpha bar is recombined on OK. Any picture on the
    ''' button and the band is disposed, so the band is left with no picture.
    ''' </summary>
    Private Sub cmdBandFillStartColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandFillStartColor.Click
        Dim NewDialog As ColorDialog
        NewDialog = New ColorDialog()
        NewDialog.AllowFullOpen = True
        NewDialog.ShowHelp = False
        Dim NewColor As Color
        NewColor = cmdBandFillStartColor.BackColor
        NewDialog.Color = Color.FromArgb(255, NewColor.R, NewColor.G, NewColor.B)
        If NewDialog.ShowDialog() = DialogResult.OK Then
            cmdBandFillStartColor.BackColor = _
                Color.FromArgb(Convert.ToInt32(vscBandFillStartColorAlpha.Value), NewDialog.Color)
            If Not cmdBandPicture.Image Is Nothing Then
                cmdBandPicture.Image.Dispose()
                cmdBandPicture.Image = Nothing
                defMyControl.Bands(lstBandCollection.SelectedIndex).Picture.Dispose()
                defMyControl.Bands(lstBandCollection.SelectedIndex).Picture = Nothing
            End If
            If Not m_BandInitFlag Then
                defMyControl.Bands(lstBandCollection.SelectedIndex).FillStartColor = cmdBandFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces only the alpha, e.g. (200, 10, 20, 30) with the bar at 100 becomes (100, 10, 20,
    ''' 30), and copies the result to the button.
    ''' </summary>
    Private Sub vscBandFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscBandFillStartColorAlpha.ValueChanged
        If Not m_BandInitFlag Then
            Dim TempBandItem As BandItem
            TempBandItem = defMyControl.Bands(lstBandCollection.SelectedIndex)
            TempBandItem.FillStartColor = Color.FromArgb(Convert.ToInt32(vscBandFillStartColorAlpha.Value), TempBandItem.FillStartColor.R, TempBandItem.FillStartColor.G, TempBandItem.FillStartColor.B)
            cmdBandFillStartColor.BackColor = TempBandItem.FillStartColor
            TempBandItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Works like the band fill-start handler, but for FillEndColor and its alpha bar, and also
    ''' removes any band picture.
    ''' </summary>
    Private Sub cmdBandFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBandFillEndColor.Click
        Dim NewDialog As ColorDialog
        NewDialog = New ColorDialog()
        NewDialog.AllowFullOpen = True
        NewDialog.ShowHelp = False
        Dim NewColor As Color
        NewColor = cmdBandFillEndColor.BackColor
        NewDialog.Color = Color.FromArgb(255, NewColor.R, NewColor.G, NewColor.B)
        If NewDialog.ShowDialog() = DialogResult.OK Then
            cmdBandFillEndColor.BackColor = _
                Color.FromArgb(Convert.ToInt32(vscBandFillEndColorAlpha.Value), NewDialog.Color)
            If Not cmdBandPicture.Image Is Nothing Then
                cmdBandPicture.Image.Dispose()
                cmdBandPicture.Image = Nothing
                defMyControl.Bands(lstBandCollection.SelectedIndex).Picture.Dispose()
                defMyControl.Bands(lstBandCollection.SelectedIndex).Picture = Nothing
            End If
            If Not m_BandInitFlag Then
                defMyControl.Bands(lstBandCollection.SelectedIndex).FillEndColor = cmdBandFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

#End Region

End Class
