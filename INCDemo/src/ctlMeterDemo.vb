''' <summary>
''' Animates demo meters from two timers and lets check boxes and combo boxes change their look.
''' Timer1 sets Meter2's three hands from the clock. Timer2 moves Meter1, Meter3, Meter4 and Meter5
''' using Static counters that keep their sweep state between ticks. Load turns AutoRedraw off on
''' Meter1 to Meter5, and every handler that changes a meter calls cstRedrawDynamic after its
''' changes. The high-speed check box only changes the timer intervals, and Disposed stops both
''' timers.
''' </summary>
Public Class ctlMeterDemo


    '=========================================================================================
    '                      High-Speed Performance Meter Control Demo 
    '=========================================================================================

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        With Me.Meter2
            ' Now is read once so all three hands show the same instant instead of possibly
            ' straddling a second change.
            Dim D1 As DateTime = Now
            ' Every hand uses a scale from 0 to under 12: 30 seconds gives 6, and 14:30 gives 2 +
            ' 30/60 = 2.5 on the hour hand.
            .Hands(0).Value = Second(D1) / 5
            .Hands(1).Value = Minute(D1) / 5
            .Hands(2).Value = (Hour(D1) Mod 12) + Minute(D1) / 60
            .cstRedrawDynamic()
        End With
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Static locals start at 0 or their initializer on the first tick and keep their values on
        ' later ticks.
        Static HandValue1 As Integer
        Static HandValue2 As Integer
        Static HandValue3 As Integer
        Static value3 As Integer = -50
        Static step3 As Integer = 1
        Static value4 As Integer = 10
        Static step4 As Integer = 1
        With Me.Meter1
            HandValue1 += 10
            HandValue2 += 20
            HandValue3 += 500
            ' Each counter is incremented before its wrap test, so the limit itself is never
            ' shown: HandValue1 cycles 0 to 90, HandValue2 cycles 0 to 980, and HandValue3 runs
            ' from -30000 up to 149500 and then jumps back.
            If HandValue1 >= 100 Then HandValue1 = 0
            If HandValue2 >= 1000 Then HandValue2 = 0
            If HandValue3 >= 150000 Then HandValue3 = -30000
            .Hands(0).Value = HandValue3
            .Hands(1).Value = HandValue1
            .Hands(2).Value = HandValue2
            .cstRedrawDynamic()
        End With

        With Me.Meter3
            ' The noise term (Rnd() - 0.75) * 20 lies in [-15, 5), so readings sit mostly below
            ' value3. step3 also flips the sign of the noise when the sweep reverses.
            .Hands(0).Value = value3 + step3 * (Rnd() - 0.75) * 20
            .cstRedrawDynamic()
            ' value3 sweeps by 3 per tick and reverses past 950 or below -80, staying inside
            ' HandItem7's range of -100 to 1000.
            If value3 > 950 Then step3 = -1
            If value3 < -80 Then step3 = 1
            If step3 = 1 Then value3 += 3 Else value3 -= 3
        End With

        With Me.Meter5
            ' Small random jitter around fixed readings: the hands land in [83, 87), [3, 4) and
            ' [53, 57).
            .Hands(0).Value = 83 + Rnd() * 4
            .Hands(1).Value = 3 + Rnd()
            .Hands(2).Value = 53 + Rnd() * 4
            .cstRedrawDynamic()
        End With

        With Me.Meter4
            ' The noise (Rnd() - 0.75) * 6 lies in [-4.5, 1.5), and step4 flips its sign when the
            ' sweep direction changes.
            .Hands(0).Value = value4 + step4 * (Rnd() - 0.75) * 6
            .Hands(1).Value = 30 + Rnd() * 5
            ' The value is read back from the hand just set, so the red fill follows the noisy
            ' reading rather than value4.
            If ((.Hands(0).Value > 60) And (.Hands(0).Value < 100)) Then
                .Hands(2).FillEndColor = Color.Red
            Else
                .Hands(2).FillEndColor = Color.Black
            End If
            .cstRedrawDynamic()
            ' value4 turns at 96 going up and at 7 going down, so the sweep stays between 7 and 96
            ' in steps of 1.
            If value4 > 95 Then step4 = -1
            If value4 < 8 Then step4 = 1
            If step4 = 1 Then value4 += 1 Else value4 -= 1
        End With
    End Sub

    '=========================================================================================
    '                   Hand-Type Meter Control Demo
    '=========================================================================================

    Private Sub cmbHandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandType.SelectedIndexChanged
        ' SelectedIndex is assigned directly, so the order of the combo's items is what selects
        ' each hand Type value.
        Meter6.Hands(0).Type = cmbHandType.SelectedIndex
        Meter6.cstRedrawDynamic()
    End Sub

    '=========================================================================================
    '                   Hand-MarkShape Meter Control Demo
    '=========================================================================================

    Private Sub cmbHandMarkShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandMarkShape.SelectedIndexChanged
        ' As with the hand type, the item order of the combo decides which MarkShape value each
        ' entry sets.
        Meter6.Hands(0).MarkShape = cmbHandMarkShape.SelectedIndex
        Meter6.cstRedrawDynamic()
    End Sub

    '=========================================================================================
    '                     Hand-Shape Meter Control Demo
    '=========================================================================================


    Private Sub cmbHandShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandShape.SelectedIndexChanged
        Meter6.Hands(0).Shape = cmbHandShape.SelectedIndex
        Meter6.cstRedrawDynamic()
    End Sub

    '=========================================================================================
    '                     Glass Effect Demo
    '=========================================================================================

    Private Sub chkGlassEffect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlassEffect.CheckedChanged
        If chkGlassEffect.Checked Then
            ' Only the first panel of Meter2 and Meter3 changes, and Meter2 and Meter3 are the
            ' only meters this check box affects.
            Me.Meter2.Panels(0).Effect = ZALVAREX.Win.MeterComponent.PanelEffect.Glass
            Me.Meter3.Panels(0).Effect = ZALVAREX.Win.MeterComponent.PanelEffect.Glass
        Else
            Me.Meter2.Panels(0).Effect = ZALVAREX.Win.MeterComponent.PanelEffect.None
            Me.Meter3.Panels(0).Effect = ZALVAREX.Win.MeterComponent.PanelEffect.None
        End If
        Me.Meter2.cstRedrawDynamic()
        Me.Meter3.cstRedrawDynamic()
    End Sub

    Private Sub ctlMeterDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Meter6 is left out here, and its combo handlers call cstRedrawDynamic themselves.
        Me.Meter1.AutoRedraw = False
        Me.Meter2.AutoRedraw = False
        Me.Meter3.AutoRedraw = False
        Me.Meter4.AutoRedraw = False
        Me.Meter5.AutoRedraw = False
    End Sub

    Private Sub ctlMeterDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Both timers are stopped so no further Tick handler touches the meters after the control
        ' is disposed.
        Me.Timer1.Enabled = False
        Me.Timer2.Enabled = False
    End Sub

    '=========================================================================================
    '                     High-Speed Performance Meter Control Demo
    '=========================================================================================

    Private Sub chkHighSpeedDemo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHighSpeedDemo.CheckedChanged
        If chkHighSpeedDemo.Checked Then
            ' Timer2 advances the sweeps once per tick, so the interval sets their speed: value3
            ' moves 3 per tick, which is 6 per second at 500 ms.
            Me.Timer1.Interval = 10
            Me.Timer2.Interval = 10
        Else
            Me.Timer1.Interval = 1000
            Me.Timer2.Interval = 500
        End If
    End Sub
End Class
