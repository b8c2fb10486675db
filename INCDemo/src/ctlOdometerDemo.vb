''' <summary>
''' Drives six odometer controls from two timers as a demo. Timer1 moves odometers 1 to 3 at
''' different step sizes, with the third counting down, and Timer2 advances odometers 4 to 6. Load
''' turns AutoRedraw off, so each tick sets Value and then calls cstRedrawDynamic itself. Disposed
''' stops both timers.
''' </summary>
Public Class ctlOdometerDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Odometer1.Value += 0.001
        Odometer2.Value += 0.01
        Odometer3.Value -= 0.1
        ' AutoRedraw is off from Load, so each control is redrawn explicitly after its Value
        ' changes.
        Odometer1.cstRedrawDynamic()
        Odometer2.cstRedrawDynamic()
        Odometer3.cstRedrawDynamic()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Odometer4.Value += 0.1
        Odometer4.cstRedrawDynamic()
        Odometer5.Value += 0.1
        Odometer5.cstRedrawDynamic()
        Odometer6.Value += 0.1
        Odometer6.cstRedrawDynamic()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Only Odometer4 is reset; Odometers 5 and 6 keep counting.
        Odometer4.cstReset()
    End Sub


    Private Sub ctlOdometerDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Odometer1.AutoRedraw = False
        Odometer2.AutoRedraw = False
        Odometer3.AutoRedraw = False
        Odometer4.AutoRedraw = False
        Odometer5.AutoRedraw = False
        Odometer6.AutoRedraw = False
    End Sub

    Private Sub ctlOdometerDemo_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Stops both timers so that no later tick touches the odometers after disposal.
        Timer1.Enabled = False
        Timer2.Enabled = False
    End Sub
End Class
