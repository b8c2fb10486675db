''' <summary>
''' Drives three sliders with random values on each timer tick and redraws them explicitly, because
''' their automatic redraw is switched off at load. Two other sliders mirror each other's value, and
''' the timer stops on dispose.
''' </summary>
Public Class ctlSliderDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rnd returns a value in [0,1), so this lands from 58 up to just under 63.
        Slider1.Value = 58 + 5 * Rnd()
        Slider1.cstRedrawDynamic()

        Slider3.Value = 78 + 5 * Rnd()
        Slider3.cstRedrawDynamic()

        Slider11.Value = 70 + 10 * Rnd()
        Slider11.cstRedrawDynamic()
    End Sub


    Private Sub Slider9_cstKnobChanged() Handles Slider9.cstKnobChanged
        Slider10.Value = Slider9.Value
    End Sub

    ''' <summary>
    ''' Sliding Slider10 copies its value back into Slider9.
    ''' </summary>
    Private Sub Slider10_cstKnobSlide() Handles Slider10.cstKnobSlide
        Slider9.Value = Slider10.Value
    End Sub

    Private Sub ctlSliderDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without this, each tick would rely on automatic redraw rather than the explicit
        ' cstRedrawDynamic calls.
        Slider1.AutoRedraw = False
        Slider3.AutoRedraw = False
        Slider11.AutoRedraw = False
    End Sub

    Private Sub ctlSliderDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Timer1.Enabled = False
    End Sub
End Class
