' Animates and restyles a set of meter controls. Timer1 turns Meter2 into a clock. Timer2 moves
' Meter1, Meter3, Meter4 and Meter5 with wrapping counters, back-and-forth sweeps and random
' jitter. The combo boxes restyle the first hand of Meter6, and the checkbox switches the panel
' effect of Meter2 and Meter3. Each handler sets hand or panel properties and then calls
' cstRedrawDynamic on the meter it changed.
Imports ZALVAREX.Win.MeterComponent

Public Class ctlMeterDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim t As Date = Now()
        With Meter2
            ' Seconds and minutes are divided by 5, putting them on the same 0 to 12 scale as the
            ' hour hand, so 30 seconds gives 6.
            .Hands(0).Value = Second(t) / 5
            .Hands(1).Value = Minute(t) / 5
            ' Hour Mod 12 folds the 24-hour clock, and the minute fraction moves the hand between
            ' hours, so 14:30 gives 2.5.
            .Hands(2).Value = CDbl(Hour(t) Mod 12) + Minute(t) / 60
            .cstRedrawDynamic()
        End With
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        With Meter1
            ' Static locals keep their values between ticks. Each counter is stepped before it is
            ' checked, so the first tick shows 10, 20 and 500. x10Value shows 90 and then resets
            ' to 0, and x100Value does the same at 1000. rpmValue jumps from 149500 to -30000.
            Static x10Value As Integer
            Static x100Value As Integer
            Static rpmValue As Integer

            x10Value += 10
            x100Value += 20
            rpmValue += 500

            If x10Value >= 100 Then
                x10Value = 0
            End If
            If x100Value >= 1000 Then
                x100Value = 0
            End If
            If rpmValue >= 150000 Then
                rpmValue = -30000
            End If

            .Hands(0).Value = rpmValue
            .Hands(1).Value = x10Value
            .Hands(2).Value = x100Value

            .cstRedrawDynamic()
        End With

        With Meter3 'The code to make the display three meter pointer
            Static value3 As Integer = -50
            Static step3 As Integer = 1

            ' (Rnd() - 0.75) * 20 lies from -15 to 5, and multiplying by step3 makes the jitter
            ' lean mostly against the direction of travel.
            .Hands(0).Value = value3 + step3 * (Rnd() - 0.75) * 20
            .cstRedrawDynamic()

            ' Starting at -50, value3 climbs by 3 per tick, turns down once it passes 950 and
            ' turns up again once it falls below -80.
            If value3 > 950 Then
                step3 = -1
            End If
            If value3 < -80 Then
                step3 = 1
            End If
            If step3 = 1 Then
                value3 += 3
            Else
                value3 -= 3
            End If
        End With

        With Meter5
            ' Meter5 hands only jitter inside fixed bands: 83 to 87, 3 to 4, and 53 to 57.
            .Hands(0).Value = 83 + Rnd() * 4
            .Hands(1).Value = 3 + Rnd()
            .Hands(2).Value = 53 + Rnd() * 4
            .cstRedrawDynamic()
        End With

        With Meter4 'The code to make the display four meter pointer
            Static value4 As Integer = 10
            Static step4 As Integer = 1

            ' This is the same sweep as Meter3, moving by 1 per tick and turning above 95 and
            ' below 8, with jitter from -4.5 to 1.5.
            .Hands(0).Value = value4 + step4 * (Rnd() - 0.75) * 6
            .Hands(1).Value = 30 + Rnd() * 5
            ' The third hand's fill end turns red only while the first hand is strictly between 60
            ' and 100.
            If .Hands(0).Value > 60 And .Hands(0).Value < 100 Then
                .Hands(2).FillEndColor = Color.Red
            Else
                .Hands(2).FillEndColor = Color.Black
            End If
            .cstRedrawDynamic()

            If value4 > 95 Then
                step4 = -1
            End If
            If value4 < 8 Then
                step4 = 1
            End If
            If step4 = 1 Then
                value4 += 1
            Else
                value4 -= 1
            End If
        End With
    End Sub

    Private Sub cmbHandType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandType.SelectedIndexChanged
        ' The list position itself is used as the setting, so the item order in the combo box
        ' decides which value is applied.
        Meter6.Hands(0).Type = cmbHandType.SelectedIndex
        Meter6.cstRedrawDynamic()
    End Sub

    Private Sub cmbHandMarkShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandMarkShape.SelectedIndexChanged
        Meter6.Hands(0).MarkShape = cmbHandMarkShape.SelectedIndex
        Meter6.cstRedrawDynamic()
    End Sub

    Private Sub cmbHandShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHandShape.SelectedIndexChanged
        Meter6.Hands(0).Shape = cmbHandShape.SelectedIndex
        Meter6.cstRedrawDynamic()
    End Sub

    Private Sub chkGlassEffect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlassEffect.CheckedChanged
        If chkGlassEffect.Checked = True Then
            Meter2.Panels(0).Effect = enuEffect.cEffect1
            Meter3.Panels(0).Effect = enuEffect.cEffect1
        Else
            Meter2.Panels(0).Effect = enuEffect.cEffect0
            Meter3.Panels(0).Effect = enuEffect.cEffect0
        End If

        Meter2.cstRedrawDynamic()
        Meter3.cstRedrawDynamic()
    End Sub

    Private Sub ctlMeterDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Timers are left off in the designer so the meters do not animate there.
        If Me.DesignMode Then
            Me.Timer1.Enabled = False
            Me.Timer2.Enabled = False
        Else
            Me.Timer1.Enabled = True
            Me.Timer2.Enabled = True
        End If

        Meter1.AutoRedraw = False
        Meter2.AutoRedraw = False
        Meter3.AutoRedraw = False
        Meter4.AutoRedraw = False
        Meter5.AutoRedraw = False
    End Sub

    Private Sub ctlMeterDemo_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Stopping both timers keeps further ticks from updating the meters after disposal.
        Me.Timer1.Enabled = False
        Me.Timer2.Enabled = False
    End Sub
End Class
