' A user control that demonstrates an indicator of eight bars. A timer gives the bars new random
' values and redraws them on every tick. Radio buttons and check boxes change orientation,
' direction, slider, set point, border and tags. Each handler sets properties and then calls a
' redraw method itself. Load sets the start-up state and Disposed stops the timer. The Print
' button renders the indicator image through a print dialog.
Imports ZALVAREX.Win.IndicatorComponent
Public Class ctlIndicatorDemo

    ''' <summary>
    ''' Runs only while Timer1 is enabled, which Load does only at run time. Rnd() returns a value
    ''' in [0, 1), so bar 0 gets a value from 40 up to 45, and bar 3 from 85 up to 90.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Declare variables
        Dim t(1, 3) As Integer
        Dim c(1) As Color
        ' Initiate list
        t(0, 0) = 0 : t(0, 1) = 1 : t(0, 2) = 2 : t(0, 3) = 3
        t(1, 0) = 4 : t(1, 1) = 5 : t(1, 2) = 6 : t(1, 3) = 7
        c(0) = Color.Lime : c(1) = Color.Black

        With Indicator1
            .Bars(0).Value = 40 + 5 * Rnd()
            .Bars(1).Value = 50 + 5 * Rnd()
            .Bars(2).Value = 75 + 5 * Rnd()
            .Bars(3).Value = 85 + 5 * Rnd()
            .Bars(4).Value = 20 + 5 * Rnd()
            .Bars(5).Value = 25 + 5 * Rnd()
            .Bars(6).Value = 40 + 5 * Rnd()
            .Bars(7).Value = 55 + 5 * Rnd()
            If chkLinkBar.Checked Then
                .cstLinkBarByLine(t, 2, c, 8)
            Else
                .cstRedrawDynamic()
            End If
        End With

    End Sub
    ''' <summary>
    ''' One handler serves both radio buttons and tells them apart with sender. AdjustOrientation
    ''' must run before the redraw so the bar and caption layout fits the new orientation.
    ''' </summary>
    Private Sub radHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radHorizontal.Click, radVertical.Click
        If sender Is radHorizontal Then
            Indicator1.Orientation = OrientationMode.Horizontal
        ElseIf sender Is radVertical Then
            Indicator1.Orientation = OrientationMode.Vertical
        End If
        ' Resetting orientation
        AdjustOrientation()
        Indicator1.cstRedraw()
    End Sub
    Private Sub radForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radForward.Click, radBackward.Click
        If sender Is radForward Then
            Indicator1.Direction = DirectionMode.Forward
        ElseIf sender Is radBackward Then
            Indicator1.Direction = DirectionMode.Backward
        End If
        Indicator1.cstRedraw()
    End Sub
    ''' <summary>
    ''' Horizontal layout uses 24-wide bars with gradient ExtractOut. Vertical layout uses 40-wide
    ''' bars with gradient Angle. Bars 5–8 start a fixed offset after bars 1–4, so they sit beside
    ''' them in pairs. For example, horizontal gives 10 and 40 (offset 30) and vertical gives 10 and
    ''' 55 (offset 45).
    ''' </summary>
    Private Sub AdjustOrientation()
        If Indicator1.Orientation = OrientationMode.Horizontal Then
            BarItem1.Start = 10 : BarItem1.Width = 24 : BarItem1.GradientMode = GradientMode.ExtractOut
            BarItem2.Start = 77 : BarItem2.Width = 24 : BarItem2.GradientMode = GradientMode.ExtractOut
            BarItem3.Start = 144 : BarItem3.Width = 24 : BarItem3.GradientMode = GradientMode.ExtractOut
            BarItem4.Start = 210 : BarItem4.Width = 24 : BarItem4.GradientMode = GradientMode.ExtractOut

            BarItem5.Start = 40 : BarItem5.Width = 24 : BarItem5.GradientMode = GradientMode.ExtractOut
            BarItem6.Start = 107 : BarItem6.Width = 24 : BarItem6.GradientMode = GradientMode.ExtractOut
            BarItem7.Start = 173 : BarItem7.Width = 24 : BarItem7.GradientMode = GradientMode.ExtractOut
            BarItem8.Start = 240 : BarItem8.Width = 24 : BarItem8.GradientMode = GradientMode.ExtractOut

            ' In horizontal mode the captions form a column near X 11–14. In vertical mode they
            ' all share Y 320 and form a row along the bottom instead.
            CaptionItem5.X = 14 : CaptionItem5.Y = 261
            CaptionItem6.X = 11 : CaptionItem6.Y = 288
            CaptionItem7.X = 14 : CaptionItem7.Y = 127
            CaptionItem8.X = 11 : CaptionItem8.Y = 153

            CaptionItem9.X = 14 : CaptionItem9.Y = 60
            CaptionItem10.X = 11 : CaptionItem10.Y = 86
            CaptionItem11.X = 13 : CaptionItem11.Y = 194
            CaptionItem12.X = 11 : CaptionItem12.Y = 220
        Else
            BarItem1.Start = 10 : BarItem1.Width = 40 : BarItem1.GradientMode = GradientMode.Angle
            BarItem2.Start = 117 : BarItem2.Width = 40 : BarItem2.GradientMode = GradientMode.Angle
            BarItem3.Start = 225 : BarItem3.Width = 40 : BarItem3.GradientMode = GradientMode.Angle
            BarItem4.Start = 331 : BarItem4.Width = 40 : BarItem4.GradientMode = GradientMode.Angle

            BarItem5.Start = 55 : BarItem5.Width = 40 : BarItem5.GradientMode = GradientMode.Angle
            BarItem6.Start = 163 : BarItem6.Width = 40 : BarItem6.GradientMode = GradientMode.Angle
            BarItem7.Start = 270 : BarItem7.Width = 40 : BarItem7.GradientMode = GradientMode.Angle
            BarItem8.Start = 376 : BarItem8.Width = 40 : BarItem8.GradientMode = GradientMode.Angle

            CaptionItem5.X = 384 : CaptionItem5.Y = 320
            CaptionItem6.X = 433 : CaptionItem6.Y = 320
            CaptionItem7.X = 169 : CaptionItem7.Y = 320
            CaptionItem8.X = 219 : CaptionItem8.Y = 320

            CaptionItem9.X = 60 : CaptionItem9.Y = 320
            CaptionItem10.X = 110 : CaptionItem10.Y = 320
            CaptionItem11.X = 277 : CaptionItem11.Y = 320
            CaptionItem12.X = 326 : CaptionItem12.Y = 320
        End If
    End Sub

    Private Sub chkSlider_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSlider.Click
        ' Flips the slider between 0 and 1. This holds only while Slider is 0 or 1, since a value
        ' of 2 would become -1.
        Indicator1.Slider = 1 - Indicator1.Slider
        Indicator1.cstRedraw()
    End Sub

    Private Sub chkSetPoint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSetPoint.Click
        If chkSetPoint.Checked Then
            ' Checked shows a set point at 50, and unchecked sets it to 0.
            Indicator1.SetPointValue = 50
        Else
            Indicator1.SetPointValue = 0
        End If
        Indicator1.cstRedraw()
    End Sub

    Private Sub chkBorder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBorder.Click
        If chkBorder.Checked Then
            Indicator1.AreaBorder = 1
        Else
            Indicator1.AreaBorder = 0
        End If
        Indicator1.cstRedraw()
    End Sub
    Private Sub chkTag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTag.Click
        ' Only the first four bars get tags. Unchecking clears them to empty strings, and the
        ' redraw uses cstRedrawDynamic, as the timer tick does.
        If chkTag.Checked = False Then
            BarItem1.Tag = "" : BarItem2.Tag = ""
            BarItem3.Tag = "" : BarItem4.Tag = ""
        Else
            BarItem1.Tag = "PDA" : BarItem2.Tag = "Server"
            BarItem3.Tag = "Printer" : BarItem4.Tag = "PC"
        End If
        Indicator1.cstRedrawDynamic()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim objPrintDialog As New PrintDialog()
        ' The dialog edits the printer settings of PrintDocument1, and Print runs only when the
        ' user confirms with OK.
        objPrintDialog.Document = PrintDocument1
        Dim result As DialogResult = objPrintDialog.ShowDialog
        If result = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' CType needs Image to be a Bitmap or Nothing. The image is stretched into a fixed 400 by
        ' 300 rectangle at the top-left corner of the page margins, whatever its own size.
        Dim objBMP As Bitmap = CType(Indicator1.Image, Bitmap)
        Dim imgRect As Rectangle = e.MarginBounds
        imgRect.Width = 400 : imgRect.Height = 300
        If Not IsNothing(objBMP) Then
            e.Graphics.DrawImage(objBMP, imgRect)
        Else
            ' When there is no image, the message box appears from inside the print job, and the
            ' page is still sent without content.
            MessageBox.Show("Nothing Print!")
        End If
    End Sub

    Private Sub ctlIndicatorDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Keeps the timer off in the designer, so random updates run only in the live control.
        If Not Me.DesignMode Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If

        ' AutoRedraw is off, and every handler here follows its property changes with an explicit
        ' cstRedraw or cstRedrawDynamic call.
        Indicator1.AutoRedraw = False
        Indicator1.Orientation = OrientationMode.Vertical
        Indicator1.Direction = DirectionMode.Backward
        ' Resetting orientation
        AdjustOrientation()
    End Sub

    Private Sub ctlIndicatorDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Stops ticks after disposal, so Timer1_Tick no longer writes to the indicator's bars.
        Timer1.Enabled = False
    End Sub
End Class
