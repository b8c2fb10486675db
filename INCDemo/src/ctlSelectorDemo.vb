' Connects the demo's selector controls to form events: a combo box sets Selector1's mouse mode,
' Selector2's value is echoed to a label, Selector6 swaps its background image to match its value,
' and a timer steps Selector5 through its values. Selector5's automatic redraw is turned off at
' load, and the timer calls cstRedrawDynamic explicitly after each value change.
Partial Public Class ctlSelectorDemo

    Private Sub cmbMouseControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMouseControl.SelectedIndexChanged
        ' The combo index is passed straight through, so the order of the combo's items must match
        ' the MouseControl values.
        Me.Selector1.MouseControl = cmbMouseControl.SelectedIndex
    End Sub

    Private Sub Selector2_cstValueChanged() Handles Selector2.cstValueChanged
        lblValue.Text = Selector2.Value
    End Sub

    Private Sub Selector6_cstValueChanged() Handles Selector6.cstValueChanged
        With Selector6
            ' Only values 0 to 9 have a case, so any other value leaves the current picture in
            ' place.
            Select Case .Value
                Case 0
                    .BackPicture = picSelectorItem0.Image
                Case 1
                    .BackPicture = picSelectorItem1.Image
                Case 2
                    .BackPicture = picSelectorItem2.Image
                Case 3
                    .BackPicture = picSelectorItem3.Image
                Case 4
                    .BackPicture = picSelectorItem4.Image
                Case 5
                    .BackPicture = picSelectorItem5.Image
                Case 6
                    .BackPicture = picSelectorItem6.Image
                Case 7
                    .BackPicture = picSelectorItem7.Image
                Case 8
                    .BackPicture = picSelectorItem8.Image
                Case 9
                    .BackPicture = picSelectorItem9.Image
            End Select
        End With
    End Sub
    Dim selector5Value As Integer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' selector5Value cycles 0 to 7, matching Selector5's eight selections.
        Selector5.Value = selector5Value
        Selector5.cstRedrawDynamic()
        selector5Value += 1
        ' When the value is 7, it is shown, becomes 8, then resets, so the next tick shows 0.
        If selector5Value > 7 Then selector5Value = 0
    End Sub

    Private Sub ctlSelectorDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Selector5.AutoRedraw = False
    End Sub

    Private Sub ctlSelectorDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Timer1.Enabled = False
    End Sub

End Class
