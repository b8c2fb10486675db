''' <summary>
''' Drives six gauge controls with random values on each timer tick and redraws each one after its
''' pointers or band change. The timer runs only outside the designer and is switched off on
''' disposal. Automatic redraw is turned off at load, so each gauge is redrawn through the explicit
''' calls in the tick handler.
''' </summary>
Public Class ctlGaugeDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        With Gauge1
            ' Rnd() returns a value in [0,1), so the stop value falls between 20 and just under
            ' 25.
            .Pointers(0).StopValue = 20 + Rnd() * 5
            .cstRedrawDynamic()
        End With

        With Gauge2
            ' Pointer 0 jitters up to 0.5 above pointer 1's stop value.
            .Pointers(0).Value = .Pointers(1).StopValue + Rnd() / 2
            .cstRedrawDynamic()

        End With


        With Gauge3
            .Pointers(0).Value = 60 + Rnd() * 5
            .cstRedrawDynamic()

        End With

        With Gauge4
            .Pointers(0).StopValue = 40 + Rnd() * 9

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

            ' dvalue spans 50 to under 70; for example, 65 is above 60 and gives a white-to-red
            ' fill.
            Dim dvalue As Double = 50 + Rnd() * 20
            .Bands(0).StopValue = dvalue
            If dvalue > 60 Then
                .Pointers(0).FillStartColor = Color.White
                .Pointers(0).FillEndColor = Color.Red
            Else
                .Pointers(0).FillStartColor = Color.Red
                .Pointers(0).FillEndColor = Color.Black
            End If
            ' Unlike the other gauges, this one calls cstRedraw, after changing a band and the
            ' pointer colours.
            .cstRedraw()

        End With

    End Sub

    Private Sub Gauge2_cstPointerChanged(ByVal PointerID As Integer, ByVal Value As Double) Handles Gauge2.cstPointerChanged
        ' Only changes to pointer 1 are mirrored onto pointer 0.
        If PointerID = 1 Then
            Gauge2.Pointers(0).Value = Gauge2.Pointers(1).Value
            Gauge2.cstRedrawDynamic()

        End If

    End Sub

    Private Sub ctlGaugeDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The random updates run only at runtime, never in the designer.
        If Me.DesignMode = False Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If
        Gauge1.AutoRedraw = False
        Gauge2.AutoRedraw = False
        Gauge3.AutoRedraw = False
        Gauge4.AutoRedraw = False
        Gauge5.AutoRedraw = False
        Gauge6.AutoRedraw = False


    End Sub

    Private Sub ctlGaugeDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Disabling the timer stops further ticks from updating the gauges.
        Timer1.Enabled = False
    End Sub
End Class
