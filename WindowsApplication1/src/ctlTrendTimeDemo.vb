''' <summary>
''' Runs a live demo of a trend chart, Trend3, whose X axis holds clock time as a Double counted in
''' days. Each timer tick appends one point to each of two series, redraws the chart and refreshes
''' the statistics labels. The other controls change the cursor mode, scale inversion, Y range,
''' smoothing and label format. DateToDouble and DoubleToDate convert between clock time and X
''' values, so axis labels, cursor text and statistics all go through DoubleToDate with
''' XLabelFormat. The smoothing handler does nothing until Load has set m_InitFlagBeforeLoad.
''' </summary>
Public Class ctlTrendTimeDemo

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' Static keeps iCount between ticks; it sets the sine phase and cycles through 0 to 500.
        Static iCount As Integer
        Dim dblNow As Double
        Dim s As Single

        'for add data 
        dblNow = DateToDouble(Date.Now)

        ' Series 0 is a sine with a period of 104 ticks, scaled by 9 and a Rnd factor in [0,1), so
        ' each value stays strictly between -9 and 9.
        s = Math.Sin(3.14159265 * iCount / 52) * 9 * Rnd()
        ' Both series take the same dblNow, so their points line up in X.
        Trend3.cstAddXY(0, dblNow, s)
        ' Series 1 swings below 10 by up to 80; at iCount=16 the sine is 1, so s falls in (-70,
        ' 10].
        s = 10 - Math.Sin(3.14159265 * iCount / 32) * 80 * Rnd()
        Trend3.cstAddXY(1, dblNow, s)

        Trend3.cstRedrawDynamic()

        iCount = iCount + 1
        ' Resets after 501 ticks so the phase argument stays small.
        If iCount > 500 Then iCount = 0

        'Statistic calculcation can affect performance
        DisplayStatistic()

    End Sub

 
    Private Sub Trend3_cstDataCursorChanged(ByVal X As Double) Handles Trend3.cstDataCursorChanged
        Dim strLine1, strX, strLine2 As String

        ' Shows both series' values at the cursor to one decimal, with X printed in the same
        ' format as the axis labels.
        strLine1 = Format(Trend3.cstCursorValue(0), "##0.0")
        strX = DoubleToDate(X).ToString(Trend3.XLabelFormat)
        strLine2 = Format(Trend3.cstCursorValue(1), "##0.0")

        Trend3.DataCursorWindowtext = "[X=" & strX & "] , [Line1=" & strLine1 & "] , [Line2=" & strLine2 & "]"

    End Sub

    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click

        Timer3.Enabled = Not Timer3.Enabled

        ' The button caption names the action its next click will perform.
        If Timer3.Enabled Then btnPause.Text = "Pause" Else btnPause.Text = "Run"

    End Sub

    Private Sub radDisabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDisabled.Click, radEnabled.Click, radSnapValue.Click
        ' One handler serves three radio buttons, and sender picks the cursor mode.
        If sender Is radDisabled Then Trend3.DataCursorMode = ZALVAREX.Win.TrendComponent.CursorMode.Disabled Else If sender Is radEnabled Then Trend3.DataCursorMode = ZALVAREX.Win.TrendComponent.CursorMode.Enabled Else If sender Is radSnapValue Then Trend3.DataCursorMode = ZALVAREX.Win.TrendComponent.CursorMode.SnapDisplay
    End Sub

    Private Sub DisplayStatistic()

        Dim n As Integer

        ' Any state except radLine1 being checked selects series 1.
        If radLine1.Checked Then n = 0 Else n = 1

        ' Label colours follow the selected line so the statistics match it on screen.
        lblMax.ForeColor = Trend3.Vars.Item(n).LineColor
        lblMin.ForeColor = Trend3.Vars.Item(n).LineColor
        lblAvg.ForeColor = Trend3.Vars.Item(n).LineColor
        lblVisibleMax.ForeColor = Trend3.Vars.Item(n).LineColor
        lblVisibleMin.ForeColor = Trend3.Vars.Item(n).LineColor
        lblVisibleAvg.ForeColor = Trend3.Vars.Item(n).LineColor

        lblMaxtoX.ForeColor = Trend3.Vars.Item(n).LineColor
        lblMintoX.ForeColor = Trend3.Vars.Item(n).LineColor

        With Trend3
            lblMax.Text = Format(.Vars.Item(n).StatMax, "##0.00")
            lblMin.Text = Format(.Vars.Item(n).StatMin, "##0.00")
            lblAvg.Text = Format(.Vars.Item(n).StatAvg, "##0.00")
            lblVisibleMax.Text = Format(.Vars.Item(n).StatVisibleMax, "##0.00")
            lblVisibleMin.Text = Format(.Vars.Item(n).StatVisibleMin, "##0.00")
            lblVisibleAvg.Text = Format(.Vars.Item(n).StatVisibleAvg, "##0.00")

            ' StatMaxToX and StatMinToX are X positions, so they go back through DoubleToDate to
            ' show clock times.
            lblMaxtoX.Text = DoubleToDate(.Vars.Item(n).StatMaxToX).ToString(Trend3.XLabelFormat)
            lblMintoX.Text = DoubleToDate(.Vars.Item(n).StatMinToX).ToString(Trend3.XLabelFormat)
        End With

    End Sub

    Private Sub Trend3_cstPan() Handles Trend3.cstPan
        ' Panning changes the visible range, so the visible statistics are refreshed.
        DisplayStatistic()
    End Sub

    Private Sub radLine1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radLine1.Click, radLine2.Click

        DisplayStatistic()

        ' Keeps the checkbox in step with the scale of the selected line; scale index equals
        ' series index in track 0.
        If radLine1.Checked Then chkYInvert.Checked = Trend3.Tracks.Item(0).Scales.Item(0).Invert Else chkYInvert.Checked = Trend3.Tracks.Item(0).Scales.Item(1).Invert

    End Sub

    '-----------------------------------------------------------------------------------
    ' Function Name   : DateToDouble
    ' Purpose         : 把date时间转化成double
    '-----------------------------------------------------------------------------------
    Private Function DateToDouble(ByVal dt As DateTime) As Double
        Dim tSpan As TimeSpan

        ' TotalDays turns the tick difference into days, so one second equals 1/86400.
        tSpan = New TimeSpan(dt.Ticks - 599264784000000000)

        Return tSpan.TotalDays + 0.5
    End Function

    '-----------------------------------------------------------------------------------
    ' Function Name   : DoubleToDate
    ' Purpose         : 把double时间转化成date
    '-----------------------------------------------------------------------------------
    Private Function DoubleToDate(ByVal dt As Double) As DateTime
        Dim d As DateTime

        d = New DateTime(599264784000000000)

        ' Undoes DateToDouble: subtracting the same 0.5 and adding back the same tick base returns
        ' the original time, up to rounding.
        Return d.AddDays(dt - 0.5)
    End Function

    Private Sub chkYInvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkYInvert.Click

        If radLine1.Checked Then Trend3.Tracks(0).Scales.Item(0).Invert = chkYInvert.Checked _
        Else If radLine2.Checked Then Trend3.Tracks(0).Scales.Item(1).Invert = chkYInvert.Checked

        Trend3.cstRedraw()

    End Sub

    Private Sub cmbSmooth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSmooth.SelectedIndexChanged
        ' Skips changes raised before Load finishes, including the one raised when Load sets index
        ' 2.
        If Not Me.m_InitFlagBeforeLoad Then Exit Sub

        Trend3.GraphicSmooth = cmbSmooth.SelectedIndex

        Trend3.cstRedraw()
    End Sub
    Private m_InitFlagBeforeLoad As Boolean = False
    Private Sub ctlTrendTimeDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Keeps the timer off in the designer so no data is added at design time.
        If Me.DesignMode Then Timer3.Enabled = False Else Timer3.Enabled = True

        With Trend3
            .AutoRedraw = False
            .cstAllocateBuffer()

            .XMax = DateToDouble(Date.Now)
            ' The window spans 60 seconds, which is 60/86400, about 0.000694 days.
            .XMin = .XMax - 60 / (24 * 60 * 60)
            .cstSetXDisplay(.XMin, .XMax)
            .XLabelFormat = "HH:mm:ss"

            ' The bands sit ahead of the first point, at 0 to 10 s and 50 to 60 s after start.
            .XBands(0).StartValue = .XMax
            .XBands(0).StopValue = .XMax + 10 / (24 * 60 * 60)
            .XBands(1).StartValue = .XMax + 50 / (24 * 60 * 60)
            .XBands(1).StopValue = .XMax + 60 / (24 * 60 * 60)

            ' Stop value minus half the width gives the band centre; for band 0 this is 5 s after
            ' start.
            .Annotations(0).XValue = .XBands(0).StopValue - (.XBands(0).StopValue - .XBands(0).StartValue) / 2
            .Annotations(1).XValue = .XBands(1).StopValue - (.XBands(1).StopValue - .XBands(1).StartValue) / 2
            .Annotations(0).YValue = 9
            .Annotations(1).YValue = 9

        End With
        cmbSmooth.SelectedIndex = 2
        m_InitFlagBeforeLoad = True
    End Sub

    Private Sub ctlTrendTimeDemo_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Stops the timer so no further ticks add data once the control is disposed.
        Timer3.Enabled = False
    End Sub


    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click

        With Trend3
            ' Raises scale 0's maximum by one, then re-applies the current X range and redraws.
            .Tracks(0).Scales(0).Max += 1

            .cstSetXDisplay(.XMin, .XMax)

            .cstRedraw()
        End With


    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click

        With Trend3
            ' Lowers scale 0's minimum by one, with the same refresh as btnUp.
            Trend3.Tracks(0).Scales(0).Min -= 1

            .cstSetXDisplay(.XMin, .XMax)

            Trend3.cstRedraw()
        End With

    End Sub

    '-----------------------------------------------------------------------------------
    ' Function Name   : chkMilliSecond_CheckedChanged
    ' Purpose         : 是否添加毫秒
    '-----------------------------------------------------------------------------------
    Private Sub chkMilliSecond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMilliSecond.CheckedChanged

        If chkMilliSecond.Checked Then
            ' fff adds milliseconds after a colon; cstRedrawDynamic applies the new format.
            Trend3.XLabelFormat = "HH:mm:ss:fff"
        Else
            Trend3.XLabelFormat = "HH:mm:ss"
        End If
        Trend3.cstRedrawDynamic()

    End Sub

End Class
