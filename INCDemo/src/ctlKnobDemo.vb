' A demo user control for knob controls. Timer1 animates Knob1 with random values and steps Knob6
' through a counter that is kept between ticks. Knob2 and Knob3 move picCursor across and down.
' The other controls set the timer's run state, its speed, Knob6's direction and Knob1's effect.
' The speed radios set both the tick interval and the size of Knob6's step.
Imports ZALVAREX.Win.KnobComponent

Public Class ctlKnobDemo
    ''' <summary>
    ''' Counter for Knob6, kept between ticks. It starts at 0, so the first Fast or Slow tick shows
    ''' 0.
    ''' </summary>
    Dim knob6Value As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rotate the knob1 randomly
        With Knob1
            ' Rnd() returns a value in [0,1), so Knob1 swings from 65 up to just under 75 before
            ' it is redrawn.
            .Value = 65 + 10 * Rnd()
            ' Update the knob1				
            .cstRedrawDynamic()
        End With

        ' Rotate the knob6 circularly
        Knob6.Value = knob6Value

        ' Knob6 shows the previous tick's value, then knob6Value advances from its initial 0 and wraps
        ' within Knob6's Max of 70. Slow runs 1..70 then 1. Fast steps by 2, e.g. 70 -> 72 -> 2.
        If radSlow.Checked Then
            knob6Value = knob6Value + 1
            If knob6Value > 70 Then knob6Value = 1
        ElseIf radFast.Checked Then
            knob6Value = knob6Value + 2
            If knob6Value > 70 Then knob6Value = 2
        End If
    End Sub

    Private Sub Knob2_cstKnobTurn() Handles Knob2.cstKnobTurn
        With picCursor
            ' Left takes the raw value before the clamp, so a turn to 230 puts the cursor at 230
            ' before Knob2 is set back to 200.
            .Left = Knob2.Value

            If Knob2.Value < 0 Then Knob2.Value = 0
            If Knob2.Value > 200 Then Knob2.Value = 200
        End With
    End Sub


    Private Sub Knob3_cstKnobTurn() Handles Knob3.cstKnobTurn
        With picCursor
            ' Same order as Knob2, but on the vertical axis through Top.
            .Top = Knob3.Value

            If Knob3.Value < 0 Then Knob3.Value = 0
            If Knob3.Value > 200 Then Knob3.Value = 200
        End With
    End Sub

    Private Sub btnStoporRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoporRun.Click
        ' The button text is chosen from the toggled state, so it names the action that will
        ' happen next.
        Timer1.Enabled = Not Timer1.Enabled

        If Timer1.Enabled = True Then
            btnStoporRun.Text = "Stop"
        Else
            btnStoporRun.Text = "Run"

        End If
    End Sub
    Private Sub radFast_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radFast.CheckedChanged
        ' Fast pairs this 50 ms interval with the step of 2 in Timer1_Tick.
        Timer1.Interval = 50
    End Sub

    Private Sub radSlow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSlow.CheckedChanged
        Timer1.Interval = 500
    End Sub
    Private Sub cmbDirection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDirection.SelectedIndexChanged
        ' SelectedIndex is passed straight through, so the order of the combo items must match the
        ' values of Direction.
        Knob6.Direction = cmbDirection.SelectedIndex
    End Sub
    Private Sub chkGlassEffect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlassEffect.CheckedChanged
        If chkGlassEffect.Checked = True Then
            Knob1.Effect = ZALVAREX.Win.KnobComponent.EffectType.Glass
        Else
            Knob1.Effect = ZALVAREX.Win.KnobComponent.EffectType.Normal
        End If
        ' Knob1 has AutoRedraw turned off in Load, so the new effect only appears after this
        ' explicit redraw.
        Knob1.cstRedrawDynamic()
    End Sub
    Private Sub ctlKnobDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Use the Timer to re-paint the Knob dynamic elements only for better performance
        Knob1.AutoRedraw = False
    End Sub
    Private Sub ctlKnobDemo_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Disable the Timer to release system resource
        Timer1.Enabled = False
    End Sub


End Class
