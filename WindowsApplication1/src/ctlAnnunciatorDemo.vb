' Animates a set of annunciator controls for a demo. One timer steps eight of them by 10 and wraps
' each to zero once it passes 900, while a second timer steps Ann8 by 50 and wraps it past 1300.
' Ann8's alarm event switches its blink mode between off and the mode picked in the combo box, and
' a checkbox toggles its glass effect. The timers run only outside the designer and are stopped on
' disposal.
Imports ZALVAREX.Win.AnnunciatorComponent


Public Class ctlAnnunciatorDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object,
                            ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each value is incremented before the wrap checks, so 900 becomes 910 and is reset to 0
        ' in the same tick.
        Ann1.Value = Ann1.Value + 10
        Ann2.Value = Ann2.Value + 10
        Ann3.Value = Ann3.Value + 10
        Ann4.Value = Ann4.Value + 10
        Ann5.Value = Ann5.Value + 10
        Ann6.Value = Ann6.Value + 10
        Ann7.Value = Ann7.Value + 10
        Ann9.Value = Ann9.Value + 10
        If Ann1.Value > 900 Then Ann1.Value = 0
        If Ann2.Value > 900 Then Ann2.Value = 0
        If Ann3.Value > 900 Then Ann3.Value = 0
        If Ann4.Value > 900 Then Ann4.Value = 0
        If Ann5.Value > 900 Then Ann5.Value = 0
        If Ann6.Value > 900 Then Ann6.Value = 0
        If Ann7.Value > 900 Then Ann7.Value = 0
        If Ann9.Value > 900 Then Ann9.Value = 0
    End Sub

    Private Sub Ann8_cstAlarm(ByVal AlarmID As Integer) Handles Ann8.cstAlarm
        ' An alarm ID of 0 turns blinking off; any other ID uses the combo box index directly as
        ' the blink mode, so the item order must match the BlinkMode values.
        If AlarmID = 0 Then
            Ann8.BlinkMode = 0
        Else
            Ann8.BlinkMode = cmbAlarmBlinkMode.SelectedIndex
        End If
    End Sub

    Private Sub chkGlassEffect_CheckedChanged(ByVal sender As System.Object,
                                              ByVal e As System.EventArgs) Handles chkGlassEffect.CheckedChanged
        If chkGlassEffect.Checked = True Then
            Ann8.Effect = EffectMode.RoundGlass
        Else
            Ann8.Effect = ZALVAREX.Win.AnnunciatorComponent.EffectMode.None
        End If
        Ann8.cstRedrawDynamic()
    End Sub

    Private Sub ctlAnnunciatorDemo_Load(ByVal sender As System.Object,
                                        ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the values still while the control is shown in the designer.
        If Not Me.DesignMode Then
            Timer1.Enabled = True
            Timer2.Enabled = True
        Else
            Timer1.Enabled = False
            Timer2.Enabled = False
        End If
        ' Starts the combo box on Ann8's current blink mode, using the same index-to-mode mapping
        ' as the alarm handler.
        cmbAlarmBlinkMode.SelectedIndex = Ann8.BlinkMode
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object,
                            ByVal e As System.EventArgs) Handles Timer2.Tick
        Ann8.Value = Ann8.Value + 50
        ' For example, 1300 becomes 1350 and is reset to 0.
        If Ann8.Value > 1300 Then Ann8.Value = 0
    End Sub

    Private Sub ctlAnnunciatorDemo_Disposed(ByVal sender As System.Object,
                                            ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Stops the ticks so they no longer update the annunciators once disposal begins.
        Timer1.Enabled = False
        Timer2.Enabled = False
    End Sub

End Class
