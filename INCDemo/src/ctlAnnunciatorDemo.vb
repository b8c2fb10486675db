''' <summary>
''' Animates a demo of annunciator controls. Timer1 adds 10 to each of Ann1–Ann7 and Ann9 per tick
''' and wraps each back to 0 once it passes 900, while Timer2 does the same for Ann8 in steps of 50
''' up to 1300. Ann8's alarm event turns its blinking off for AlarmID 0, and otherwise sets it to
''' the mode picked in cmbAlarmBlinkMode. The checkbox toggles Ann8's outline effect, and Disposed
''' stops both timers.
''' </summary>
Public Class ctlAnnunciatorDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Ann1.Value = Ann1.Value + 10

        Ann2.Value = Ann2.Value + 10

        Ann3.Value = Ann3.Value + 10

        Ann4.Value = Ann4.Value + 10

        Ann5.Value = Ann5.Value + 10

        Ann6.Value = Ann6.Value + 10

        Ann7.Value = Ann7.Value + 10

        Ann9.Value = Ann9.Value + 10

        ' Each value is incremented before it is checked, so 900 is still shown, then 910 is reset
        ' to 0 on the same tick.
        If Ann1.Value > 900 Then
            Ann1.Value = 0
        End If

        If Ann2.Value > 900 Then
            Ann2.Value = 0
        End If

        If Ann3.Value > 900 Then
            Ann3.Value = 0
        End If

        If Ann4.Value > 900 Then
            Ann4.Value = 0
        End If

        If Ann5.Value > 900 Then
            Ann5.Value = 0
        End If

        If Ann6.Value > 900 Then
            Ann6.Value = 0
        End If

        If Ann7.Value > 900 Then
            Ann7.Value = 0
        End If
        If Ann9.Value > 900 Then
            Ann9.Value = 0
        End If
    End Sub

    Private Sub Ann8_cstAlarm(ByVal AlarmID As Integer) Handles Ann8.cstAlarm
        If AlarmID = 0 Then
            Ann8.BlinkMode = ZALVAREX.Win.AnnunciatorComponent.BlinkMode.None
        Else
            ' The combo index is used directly as the BlinkMode value, so the combo items must
            ' follow the enum's order.
            Ann8.BlinkMode = cmbAlarmBlinkMode.SelectedIndex
        End If

    End Sub

    Private Sub chkGlassEffect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGlassEffect.CheckedChanged
        If chkGlassEffect.Checked Then
            Ann8.Effect = ZALVAREX.Win.AnnunciatorComponent.AnnunciatorEffect.Outline
        Else
            Ann8.Effect = ZALVAREX.Win.AnnunciatorComponent.AnnunciatorEffect.None
        End If
        Ann8.cstRedrawDynamic()

    End Sub

    Private Sub ctlAnnunciatorDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbAlarmBlinkMode.SelectedIndex = Ann8.BlinkMode
    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Ann8.Value += 50
        ' Following 1250, 1300 is kept, and the next step to 1350 is reset to 0.
        If Ann8.Value > 1300 Then
            Ann8.Value = 0
        End If
    End Sub

    Private Sub ctlAnnunciatorDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Timer1.Enabled = False
        Timer2.Enabled = False
    End Sub
End Class
