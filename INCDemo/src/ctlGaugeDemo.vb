''' <summary>
''' Animates six gauge controls from a timer, where each tick sets random pointer or band values and
''' then redraws each gauge. Load turns AutoRedraw off on all six, so the gauges only repaint
''' through the explicit redraw calls. Gauge2's first pointer follows its second pointer's
''' StopValue.
''' </summary>
Public Class ctlGaugeDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        With Gauge1
            ' Rnd() returns a value in [0, 1), so the target lies in [20, 25).
            .Pointers(0).StopValue = 20 + 5 * Rnd()
            Gauge1.cstRedrawDynamic()
        End With

        With Gauge2
            ' Adds up to 0.5 above pointer 1's stop value, so 30 gives a value in [30, 30.5).
            .Pointers(0).Value = .Pointers(1).StopValue + Rnd() / 2
            .cstRedrawDynamic()
        End With

        With Gauge3
            .Pointers(0).Value = 60 + 5 * Rnd()
            .cstRedrawDynamic()
        End With

        With Gauge4
            .Pointers(0).StopValue = 40 + 9 * Rnd()
            .cstRedrawDynamic()
        End With

        With Gauge5
            .Pointers(0).StopValue = 7 + Rnd()
            .Pointers(1).StopValue = 3 + Rnd()
            .Pointers(2).StopValue = 5 + Rnd()
            .Pointers(3).StopValue = 8 + Rnd()
            .Pointers(4).StopValue = 9 + Rnd()
            .cstRedrawDynamic()
        End With

        With Gauge6
            Dim v As Double
            ' v lies in [50, 70), so 65 gives a white-to-red fill and 55 gives red-to-black.
            v = 50 + 20 * Rnd()
            .Bands(0).StopValue = v
            If v > 60 Then
                .Pointers(0).FillStartColor = System.Drawing.Color.White
                .Pointers(0).FillEndColor = System.Drawing.Color.Red
            Else
                .Pointers(0).FillStartColor = System.Drawing.Color.Red
                .Pointers(0).FillEndColor = System.Drawing.Color.Black
            End If

            ' This gauge calls cstRedraw, not cstRedrawDynamic, after its band and colours change.
            .cstRedraw()
        End With
    End Sub

    Private Sub Gauge2_cstPointerChanged(ByVal PointerID As Integer, ByVal Value As Double) Handles Gauge2.cstPointerChanged
        ' Only changes from pointer 1 are mirrored onto pointer 0.
        If PointerID = 1 Then
            With Gauge2
                .Pointers(0).Value = .Pointers(1).StopValue
                .cstRedrawDynamic()
            End With
        End If
    End Sub

    Private Sub ctlGaugeDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Gauge1.AutoRedraw = False
        Gauge2.AutoRedraw = False
        Gauge3.AutoRedraw = False
        Gauge4.AutoRedraw = False
        Gauge5.AutoRedraw = False
        Gauge6.AutoRedraw = False
    End Sub

    Private Sub ctlGaugeDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Keeps ticks from touching the gauges after disposal.
        Timer1.Enabled = False
    End Sub

    Private Sub chkHighSpeedDemo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHighSpeedDemo.CheckedChanged
        If chkHighSpeedDemo.Checked Then
            ' The interval is 10 ms in high-speed mode and 500 ms otherwise.
            Timer1.Interval = 10
        Else
            Timer1.Interval = 500
        End If
    End Sub
End Class
