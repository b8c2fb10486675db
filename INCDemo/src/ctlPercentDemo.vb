''' <summary>
''' Animates a demo panel of Percent controls: a timer tick pushes two wrapping counters and random
''' values into their portions and redraws them, while slide and value-change events on Percent4 and
''' Percent6 redraw their linked controls. Load turns off AutoRedraw on exactly the controls the
''' tick redraws, so the tick's explicit cstRedrawDynamic calls drive their updates.
''' </summary>
Public Class ctlPercentDemo
  Dim slowValue As Integer, fastValue As Integer

  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    PortionItem1.Value = fastValue
    Percent1.cstRedrawDynamic()
    Percent9.cstRedrawDynamic()
    Percent10.cstRedrawDynamic()
    Percent11.cstRedrawDynamic()
    Percent2.Portions(0).Value = fastValue
    Percent2.cstRedrawDynamic()
    Percent3.Portions(0).Value = fastValue
    Percent3.cstRedrawDynamic()
    Percent7.Portions(0).Value = slowValue
    Percent7.cstRedrawDynamic()

    ' Each item gets its base plus up to 10, because Rnd returns a value from 0 to just under 1.
    PortionItem7.Value = 12 + 10 * Rnd()
    PortionItem8.Value = 20 + 10 * Rnd()
    PortionItem9.Value = 18 + 10 * Rnd()
    PortionItem10.Value = 25 + 10 * Rnd()
    PortionItem11.Value = 15 + 10 * Rnd()
    Percent12.cstRedrawDynamic()
    Percent13.cstRedrawDynamic()

    ' At 4 per tick, fastValue runs 0, 4, and so on up to 200, then 204 resets it to 0; slowValue
    ' covers the same range at half speed.
    fastValue += 4 : slowValue += 2
    If fastValue > 200 Then fastValue = 0
    If slowValue > 200 Then slowValue = 0
  End Sub

  Private Sub Percent4_cstSlide() Handles Percent4.cstSlide
    Percent6.cstRedrawDynamic()
    Percent14.cstRedrawDynamic()
  End Sub

  Private Sub Percent6_cstValueChanged() Handles Percent6.cstValueChanged
    Percent4.cstRedrawDynamic()
    Percent14.cstRedrawDynamic()
  End Sub

  Private Sub chkGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGrid.Click
    If chkGrid.Checked = False Then
      Percent8.PercentStyle = ZALVAREX.Win.PercentComponent.Percent.PercentStyles.Normal
    Else
      Percent8.PercentStyle = ZALVAREX.Win.PercentComponent.Percent.PercentStyles.Grid
    End If
  End Sub

  Private Sub ctlPercentDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    Percent1.AutoRedraw = False
    Percent2.AutoRedraw = False
    Percent3.AutoRedraw = False
    Percent7.AutoRedraw = False
    Percent9.AutoRedraw = False
    Percent10.AutoRedraw = False
    Percent11.AutoRedraw = False
    Percent12.AutoRedraw = False
    Percent13.AutoRedraw = False
  End Sub

  Private Sub ctlPercentDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    ' Stops further ticks from updating controls on a disposed panel.
    Timer1.Enabled = False
  End Sub
End Class
