''' <summary>
''' Demo wiring several Selector controls to other controls. A combo box sets Selector1's mouse
''' mode, a label shows Selector2's value, and Selector6 shows the image matching its value. A timer
''' cycles Selector5 through 0–7 and redraws it explicitly each tick, since Load turns its
''' AutoRedraw off. The timer runs only outside design mode.
''' </summary>
Public Class ctlSelectorDemo

    Private Sub cmbMouseControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMouseControl.SelectedIndexChanged

        ' The index is used directly as the mode, so the item order must match the mode values.
        Selector1.MouseControl = cmbMouseControl.SelectedIndex

    End Sub

    Private Sub Selector2_cstValueChanged() Handles Selector2.cstValueChanged

        lblValue.Text = Selector2.Value

    End Sub

    Private Sub Selector6_cstValueChanged() Handles Selector6.cstValueChanged
        With Selector6
            ' Values 0–9 each pick one image; any other value keeps the current picture.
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
                Case Else
            End Select
        End With
    End Sub

    Dim i As Integer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        Selector5.Value = i
        Selector5.cstRedrawDynamic()
        i += 1
        ' Wraps after 7, so the shown values cycle 0 through 7.
        If i > 7 Then i = 0

    End Sub

    Private Sub ctlSelectorDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Keeps the animation from running in the designer.
        If Me.DesignMode Then Timer1.Enabled = False Else Timer1.Enabled = True

        Selector5.AutoRedraw = False
    End Sub

    Private Sub ctlSelectorDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Timer1.Enabled = False
    End Sub
End Class
