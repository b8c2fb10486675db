Public Class ctlNumberLEDDemo

    ''' <summary>
    ''' Ticks every 500 ms: the first counter gains 0.01, the second falls by 7 through zero into
    ''' negative values, and the clock shows the time of day.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        NumberLed1.Value += 0.01
        NumberLed2.Value -= 7
        NumberLed3.Value = Hour(Now) * 10000 + Minute(Now) * 100 + Second(Now)
    End Sub

    ''' <summary>
    ''' The timer starts enabled, so stop it once the screen is disposed.
    ''' </summary>
    Private Sub ctlNumberLEDDemo_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        Timer1.Enabled = False
    End Sub
End Class
