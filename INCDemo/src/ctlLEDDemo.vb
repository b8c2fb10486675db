' Drives a panel of LED controls from a timer: each tick gives most LEDs new pseudo-random values
' and steps Led9 through a repeating 0 to 10 count. The load handler turns AutoRedraw off for LEDs
' 9, 10, 11 and 25 to 30, so the tick handler and the glass-effect checkbox call cstRedrawDynamic
' on them after each change. Any change to Led12's value is copied as text into a label, and
' disposal stops the timer.
Partial Public Class ctlLEDDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rnd returns a value in [0, 1) and CInt rounds to the nearest integer, so each value
        ' falls within base to base + 4; for example, 24 + 4 * 0.6 = 26.4 becomes 26.
        Led1.Value = CInt(24 + 4 * Rnd())
        Led2.Value = CInt(32 + 4 * Rnd())
        Led3.Value = CInt(8 + 4 * Rnd())
        Led4.Value = CInt(16 + 4 * Rnd())
        Led5.Value = CInt(18 + 4 * Rnd())
        Led6.Value = CInt(35 + 4 * Rnd())
        Led7.Value = CInt(6 + 4 * Rnd())
        Led8.Value = CInt(12 + 4 * Rnd())

        ' 2 * Rnd() lies in [0, 2), so CInt yields 0, 1 or 2.
        Led13.Value = CInt(2 * Rnd())
        Led14.Value = CInt(2 * Rnd())
        Led15.Value = CInt(2 * Rnd())
        Led16.Value = CInt(2 * Rnd())
        Led17.Value = CInt(2 * Rnd())
        Led18.Value = CInt(2 * Rnd())
        Led19.Value = CInt(2 * Rnd())
        Led20.Value = CInt(2 * Rnd())
        Led21.Value = CInt(2 * Rnd())
        Led22.Value = CInt(2 * Rnd())
        Led23.Value = CInt(2 * Rnd())
        Led24.Value = CInt(2 * Rnd())

        ' led9Value steps from 0 to 10 and then wraps, one step per 500 ms tick, so a full sweep
        ' takes 5.5 s.
        Led9.Value = led9Value
        ' The redraw is called explicitly because the load handler turned AutoRedraw off for this
        ' LED.
        Led9.cstRedrawDynamic()
        led9Value = led9Value + 1
        If led9Value > 10 Then
            led9Value = 0
        End If

        Led10.Value = CInt(5 + 4 * Rnd())
        Led10.cstRedrawDynamic()

        Led11.Value = CInt(30 + 4 * Rnd())
        Led11.cstRedrawDynamic()

        ' Rnd() is below 1, so CInt yields only 0 or 1.
        Led25.Value = CInt(Rnd())
        Led25.cstRedrawDynamic()
        Led26.Value = CInt(Rnd())
        Led26.cstRedrawDynamic()
        Led27.Value = CInt(Rnd())
        Led27.cstRedrawDynamic()
        Led28.Value = CInt(Rnd())
        Led28.cstRedrawDynamic()
        Led29.Value = CInt(Rnd())
        Led29.cstRedrawDynamic()
        Led30.Value = CInt(Rnd())
        Led30.cstRedrawDynamic()

    End Sub

    Private Sub Led12_cstValueChanged() Handles Led12.cstValueChanged
        lblBinary.Text = Led12.Value.ToString
    End Sub

    ''' <summary>
    ''' Keeps Led9's count between ticks; it starts at 0, so the first tick shows 0.
    ''' </summary>
    Private led9Value As Integer
    Private Sub chkGlassEffect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlassEffect.CheckedChanged
        If chkGlassEffect.Checked Then
            Led9.Effect = ZALVAREX.Win.LEDComponent.LedEffect.Glass
        Else
            Led9.Effect = ZALVAREX.Win.LEDComponent.LedEffect.Default
        End If

        Led9.cstRedrawDynamic()
    End Sub

    Private Sub ctlLEDDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These nine LEDs are redrawn only through cstRedrawDynamic calls elsewhere in this class.
        Led9.AutoRedraw = False
        Led10.AutoRedraw = False
        Led11.AutoRedraw = False

        Led25.AutoRedraw = False
        Led26.AutoRedraw = False
        Led27.AutoRedraw = False
        Led28.AutoRedraw = False
        Led29.AutoRedraw = False
        Led30.AutoRedraw = False
    End Sub

    Private Sub ctlLEDDemo_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Stops further ticks from writing to LEDs that are being disposed.
        Timer1.Enabled = False
    End Sub

End Class
