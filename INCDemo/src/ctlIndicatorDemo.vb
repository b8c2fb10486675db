''' <summary>
''' A user control that animates a bar-chart indicator and lets checkboxes, radio buttons and a
''' print button change or output it. A timer tick writes jittered values into the eight bars and
''' redraws them, either with link lines or with a plain dynamic redraw. Orientation changes re-lay
''' out bars and captions through AdjustOrientation before a full redraw, and Load applies the same
''' layout once with AutoRedraw off. Printing renders the indicator's current image onto one page,
''' and disposal stops the timer.
''' </summary>
Public Class ctlIndicatorDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' ValueList has two rows of four: row 0 holds 0 to 3 and row 1 holds 4 to 7, the same
        ' indices as the eight bars set below.
        Dim ValueList(1, 3) As Integer
        Dim LinkBarColor(1) As Color
        ValueList(0, 0) = 0
        ValueList(0, 1) = 1
        ValueList(0, 2) = 2
        ValueList(0, 3) = 3
        ValueList(1, 0) = 4
        ValueList(1, 1) = 5
        ValueList(1, 2) = 6
        ValueList(1, 3) = 7

        ' Two colours, one for each row of ValueList.
        LinkBarColor(0) = Color.Lime
        LinkBarColor(1) = Color.Black

        With Indicator1
            ' Rnd returns a value in [0, 1), so each bar gets its base plus up to just under 5;
            ' for example 40 + 5 * 0.6 = 43 for bar 0.
            .Bars(0).Value = 40 + 5 * Rnd()
            .Bars(1).Value = 50 + 5 * Rnd()
            .Bars(2).Value = 75 + 5 * Rnd()
            .Bars(3).Value = 85 + 5 * Rnd()
            .Bars(4).Value = 20 + 5 * Rnd()
            .Bars(5).Value = 25 + 5 * Rnd()
            .Bars(6).Value = 40 + 5 * Rnd()
            .Bars(7).Value = 55 + 5 * Rnd()
            ' With the checkbox set, the link-bar call draws the chart; otherwise only the dynamic
            ' redraw runs.
            If chkLinkBar.Checked Then
                .cstLinkBarByLine(ValueList, 2, LinkBarColor, 8)
            Else
                .cstRedrawDynamic()
            End If
        End With
    End Sub

    ''' <summary>
    ''' One handler serves both radio buttons, and sender picks the orientation. AdjustOrientation
    ''' has to run before cstRedraw so the redraw uses the new bar and caption positions.
    ''' </summary>
    Private Sub radHorizontal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radVertical.Click, radHorizontal.Click
        If sender Is radHorizontal Then
            Indicator1.Orientation = ZALVAREX.Win.IndicatorComponent.Orientation.Horizontal
        ElseIf sender Is radVertical Then
            Indicator1.Orientation = ZALVAREX.Win.IndicatorComponent.Orientation.Vertical
        End If
        Call AdjustOrientation()
        Indicator1.cstRedraw()
    End Sub

    ''' <summary>
    ''' Direction needs no layout change, so only a redraw follows.
    ''' </summary>
    Private Sub radForward_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radBackward.Click, radForward.Click
        If sender Is radForward Then
            Indicator1.Direction = ZALVAREX.Win.IndicatorComponent.Direction.Forward
        ElseIf sender Is radBackward Then
            Indicator1.Direction = ZALVAREX.Win.IndicatorComponent.Direction.Backward
        End If
        Indicator1.cstRedraw()
    End Sub

    ''' <summary>
    ''' Gives each orientation its own layout. BarItem1 to 4 and BarItem5 to 8 form two interleaved
    ''' groups: in horizontal mode the second group starts about 30 after the first (10 then 40, 77
    ''' then 107), and in vertical mode about 45 after it (10 then 55).
    ''' </summary>
    Private Sub AdjustOrientation()
        If Indicator1.Orientation = ZALVAREX.Win.IndicatorComponent.Orientation.Horizontal Then

            BarItem1.Start = 10
            BarItem1.Width = 24
            BarItem1.GradientMode = 7
            BarItem2.Start = 77
            BarItem2.Width = 24
            BarItem2.GradientMode = 7
            BarItem3.Start = 144
            BarItem3.Width = 24
            BarItem3.GradientMode = 7
            BarItem4.Start = 210
            BarItem4.Width = 24
            BarItem4.GradientMode = 7
            BarItem5.Start = 40
            BarItem5.Width = 24
            BarItem5.GradientMode = 7
            BarItem6.Start = 107
            BarItem6.Width = 24
            BarItem6.GradientMode = 7
            BarItem7.Start = 173
            BarItem7.Width = 24
            BarItem7.GradientMode = 7
            BarItem8.Start = 240
            BarItem8.Width = 24
            BarItem8.GradientMode = 7

            ' Horizontal captions sit near the left edge at X 11 to 14 and are spread out by Y.
            CaptionItem5.X = 14
            CaptionItem5.Y = 261
            CaptionItem6.X = 11
            CaptionItem6.Y = 288
            CaptionItem7.X = 14
            CaptionItem7.Y = 127
            CaptionItem8.X = 11
            CaptionItem8.Y = 153
            CaptionItem9.X = 14
            CaptionItem9.Y = 60
            CaptionItem10.X = 11
            CaptionItem10.Y = 86
            CaptionItem11.X = 13
            CaptionItem11.Y = 194
            CaptionItem12.X = 11
            CaptionItem12.Y = 220
        Else
            ' Vertical bars are wider at 40 and use gradient mode 6 instead of 24 and mode 7.
            BarItem1.Start = 10
            BarItem1.Width = 40
            BarItem1.GradientMode = 6
            BarItem2.Start = 117
            BarItem2.Width = 40
            BarItem2.GradientMode = 6
            BarItem3.Start = 225
            BarItem3.Width = 40
            BarItem3.GradientMode = 6
            BarItem4.Start = 331
            BarItem4.Width = 40
            BarItem4.GradientMode = 6
            BarItem5.Start = 55
            BarItem5.Width = 40
            BarItem5.GradientMode = 6
            BarItem6.Start = 163
            BarItem6.Width = 40
            BarItem6.GradientMode = 6
            BarItem7.Start = 270
            BarItem7.Width = 40
            BarItem7.GradientMode = 6
            BarItem8.Start = 376
            BarItem8.Width = 40
            BarItem8.GradientMode = 6

            ' Vertical captions share Y 320 and are spread out by X.
            CaptionItem5.X = 384
            CaptionItem5.Y = 320
            CaptionItem6.X = 433
            CaptionItem6.Y = 320
            CaptionItem7.X = 169
            CaptionItem7.Y = 320
            CaptionItem8.X = 219
            CaptionItem8.Y = 320
            CaptionItem9.X = 60
            CaptionItem9.Y = 320
            CaptionItem10.X = 110
            CaptionItem10.Y = 320
            CaptionItem11.X = 277
            CaptionItem11.Y = 320
            CaptionItem12.X = 326
            CaptionItem12.Y = 320
        End If
    End Sub

    Private Sub chkSlider_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSlider.Click
        ' 1 - Slider turns 0 into 1 and 1 into 0, so this toggles only while Slider holds one of
        ' those two values.
        Indicator1.Slider = 1 - Indicator1.Slider
        Indicator1.cstRedraw()
    End Sub

    Private Sub chkSetPoint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSetPoint.Click
        ' Checked sets the set point to 50, and unchecked sets it to 0.
        If chkSetPoint.Checked = True Then
            Indicator1.SetPointValue = 50
        Else
            Indicator1.SetPointValue = 0
        End If
        Indicator1.cstRedraw()
    End Sub

    Private Sub chkBorder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBorder.Click
        If chkBorder.Checked = True Then
            Indicator1.AreaBorder = 1
        Else
            Indicator1.AreaBorder = 0
        End If
        Indicator1.cstRedraw()
    End Sub

    Private Sub chkTag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTag.Click
        ' Only the first four bars get tags. Unchecking clears them to empty strings before the
        ' redraw.
        If chkTag.Checked = False Then
            BarItem1.Tag = ""
            BarItem2.Tag = ""
            BarItem3.Tag = ""
            BarItem4.Tag = ""
        Else
            BarItem1.Tag = "PDA"
            BarItem2.Tag = "Server"
            BarItem3.Tag = "Printer"
            BarItem4.Tag = "PC"
        End If
        Indicator1.cstRedrawDynamic()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Attaching PrintDocument1 makes the printer chosen in the dialog apply to it, and
        ' printing starts only on OK.
        Dim pd As New PrintDialog
        pd.Document = PrintDocument1
        Dim dgResult As DialogResult = pd.ShowDialog()
        If dgResult = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The image is drawn into a 400 by 300 rectangle at the top-left of the page margins.
        ' HasMorePages is not set, so exactly one page is printed.
        Dim bmp As Bitmap = Indicator1.Image
        Dim rect As Rectangle
        rect = e.MarginBounds
        rect.Width = 400
        rect.Height = 300
        If IsNothing(bmp) = False Then
            e.Graphics.DrawImage(bmp, rect)
        Else
            MessageBox.Show("Nothing Print!")
        End If
    End Sub

    Private Sub ctlIndicatorDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The designer sets Indicator1 to Horizontal and Forward, but radVertical and radBackward
        ' start checked, so setting Vertical and Backward here makes the chart agree with the radio
        ' buttons.
        Indicator1.AutoRedraw = False
        Indicator1.Orientation = ZALVAREX.Win.IndicatorComponent.Orientation.Vertical
        Indicator1.Direction = ZALVAREX.Win.IndicatorComponent.Direction.Backward
        AdjustOrientation()
    End Sub

    Private Sub ctlIndicatorDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Stopping the timer keeps Tick from running against the indicator after the control is
        ' disposed.
        Timer1.Enabled = False
    End Sub
End Class
