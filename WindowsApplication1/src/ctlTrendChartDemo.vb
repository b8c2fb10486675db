''' <summary>
''' Runs a live demo of a five-series trend chart whose values come from sine formulas of the shared
''' m_Angle phase. Timer1 adds either one point per series or, when radVeryFast is checked, a batch
''' of 100 per series. Both paths advance the same phase, so switching speed continues the waveform.
''' Radio buttons and a checkbox change orientation, direction, display mode, grid movement and tick
''' interval, each followed by a redraw. Load allocates the chart buffer before InitializeTrend sets
''' the X window and legend colours, and Clear repeats that initialization after wiping the data.
''' </summary>
Public Class ctlTrendChartDemo

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If radVeryFast.Checked = True Then
            AddValueArray()
        Else
            AddValue()
        End If
    End Sub

    ''' <summary>
    ''' While paused, AddValue and AddValueArray still add data but skip cstRedrawDynamic, so the
    ''' cstRedraw below gives a single repaint in the new state.
    ''' </summary>
    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click
        With Trend1
            If .Pause = False Then
                .Pause = True
                CaptionItem1.Text = "Continues to cache data while paused"
                btnPause.Text = "Run"
            Else
                .Pause = False
                CaptionItem1.Text = "Century Soar Super Trend"
                btnPause.Text = "Pause"
            End If
            .cstRedraw()
        End With
    End Sub

    ''' <summary>
    ''' InitializeTrend runs after cstClearAll and before the redraw so the X range, LastX values
    ''' and legend colours are set again before anything is drawn.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Trend1.cstClearAll()
        InitializeTrend()
        Trend1.cstRedrawDynamic()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dlgPrint As New PrintDialog

        dlgPrint.Document = PrintDocument1

        Dim dlgResult As DialogResult = dlgPrint.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' The chart image goes at the top-left of the page margins and is stretched to 400 by 300
    ''' whatever its own shape; if Trend1.Image is Nothing, a message box is shown and the page
    ''' prints empty.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim bmp As Bitmap
        Dim RT As Rectangle

        bmp = Trend1.Image

        ''Direct print to reporting engine 
        RT = e.MarginBounds
        'Modify the size according to the requirement 
        RT.Width = 400
        RT.Height = 300
        If IsNothing(bmp) = False Then
            e.Graphics.DrawImage(bmp, RT)
        Else
            MessageBox.Show("Nothing!")
        End If
    End Sub

    Private Sub radHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radHorizontal.Click, radVertical.Click
        If sender Is radHorizontal Then Trend1.Orientation = ZALVAREX.Win.TrendComponent.OrientationEnum.Horizontal Else Trend1.Orientation = ZALVAREX.Win.TrendComponent.OrientationEnum.Vertical
        Trend1.cstRedraw()
    End Sub

    Private Sub radForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radForward.Click, radBackward.Click
        If sender Is radForward Then Trend1.Direction = ZALVAREX.Win.TrendComponent.DirectionEnum.Forward Else Trend1.Direction = ZALVAREX.Win.TrendComponent.DirectionEnum.Backward
        Trend1.cstRedrawDynamic()
    End Sub

    Private Sub radScroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radScroll.Click, radSweep.Click
        If sender Is radScroll Then Trend1.DisplayMode = ZALVAREX.Win.TrendComponent.DisplayModeEnum.Scroll Else Trend1.DisplayMode = ZALVAREX.Win.TrendComponent.DisplayModeEnum.Sweep
        ' The checkbox is refreshed from the GridMove value the chart reports after the mode
        ' change.
        chkGridMove.Checked = Trend1.GridMove
        Trend1.cstRedraw()
    End Sub

    Private Sub chkGridMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGridMove.Click
        ' GridMove is only written in Scroll mode; in Sweep mode a click just toggles the
        ' checkbox.
        If Trend1.DisplayMode = ZALVAREX.Win.TrendComponent.DisplayModeEnum.Scroll Then
            Trend1.GridMove = chkGridMove.Checked
            Trend1.cstRedraw()
        End If
    End Sub

    ''' <summary>
    ''' Intervals are in milliseconds; radVeryFast also makes Timer1_Tick use the 100-point batch
    ''' path.
    ''' </summary>
    Private Sub radSlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radVeryFast.Click, radFast.Click, radSlow.Click
        If sender Is radSlow Then
            Timer1.Interval = 500
        ElseIf sender Is radFast Then
            Timer1.Interval = 60
        ElseIf sender Is radVeryFast Then
            Timer1.Interval = 10
        End If
    End Sub

#Region " Code using normal value add "

    Private Sub AddValue()
        Dim interv As Double
        Dim interv1 As Double
        Dim interv2 As Double
        Dim interv3 As Double
        Dim interv4 As Double

        With Trend1
            ' At m_Angle 0 the angle term is 60, so series 0 is 5 + |4.5·sin(60π/180)| ≈ 8.90; it
            ' always stays between 5 and 9.5.
            interv = 5 + Math.Abs((4.5 * Math.Sin((((m_Angle + 30) * 2) * 3.1415927) / 180)))
            .cstAddY(0, interv)
            interv1 = 4 * Math.Sin((((m_Angle + 30) * 2) * 3.1415927) / 270)
            .cstAddY(1, interv1)
            ' At m_Angle 0 this gives 8·sin(60π/360) = 4, so series 3 is 0 and series 4 is 3.
            interv2 = 8 * Math.Sin((((m_Angle + 30) * 2) * 3.1415927) / 360)
            .cstAddY(2, interv2)

            ' Series 3 is a 0/1 flag that is 1 only while series 2 lies outside ±5.
            If interv2 > 5 Or interv2 < -5 Then
                interv3 = 1
            Else
                interv3 = 0
            End If
            .cstAddY(3, interv3)

            interv4 = interv2 - 1
            .cstAddY(4, interv4)

            If .Pause = False Then
                .cstRedrawDynamic()
            End If
        End With

        ' m_Angle advances 10 per point and resets to 0 once it exceeds 3600, so the values used
        ' run from 0 to 3600.
        m_Angle += 10
        If m_Angle > 3600 Then m_Angle = 0
    End Sub

#End Region

#Region " Code using value add by array "

    Private Sub AddValueArray()
        Dim i As Integer
        Dim ArrValue As Double(), ArrValue1 As Double(), ArrValue2 As Double(), ArrValue3 As Double(), ArrValue4 As Double()

        ' ReDim with an upper bound of 99 gives 100 elements per series.
        ReDim ArrValue(99)
        ReDim ArrValue1(99)
        ReDim ArrValue2(99)
        ReDim ArrValue3(99)
        ReDim ArrValue4(99)

        ' Each element uses the same formulas as AddValue and moves m_Angle forward by 10, so one
        ' batch covers 1000 phase units.
        For i = 0 To 99
            ArrValue(i) = 5 + Math.Abs((4.5 * Math.Sin((((m_Angle + 30) * 2) * 3.1415927) / 180)))
            ArrValue1(i) = 4 * Math.Sin((((m_Angle + 30) * 2) * 3.1415927) / 270)
            ArrValue2(i) = 8 * Math.Sin((((m_Angle + 30) * 2) * 3.1415927) / 360)

            If ArrValue2(i) > 5 Or ArrValue2(i) < -5 Then
                ArrValue3(i) = 1
            Else
                ArrValue3(i) = 0
            End If

            ArrValue4(i) = ArrValue2(i) - 1

            m_Angle += 10
            If m_Angle > 3600 Then m_Angle = 0
        Next i

        ' The five arrays are added only after the loop has finished, with series indices 0 to 4
        ' matching AddValue.
        With Trend1
            .cstAddYArray(0, ArrValue)
            .cstAddYArray(1, ArrValue1)
            .cstAddYArray(2, ArrValue2)
            .cstAddYArray(3, ArrValue3)
            .cstAddYArray(4, ArrValue4)

            If .Pause = False Then
                .cstRedrawDynamic()
            End If
        End With
    End Sub

#End Region

    Private Sub InitializeTrend()
        Dim icount As Integer

        With Trend1
            .AutoRedraw = False
            .XMin = 0
            .XMax = 40
            ' The visible X window is set to the same 0–40 span as XMin and XMax.
            .cstSetXDisplay(0, 40)

            ' Indices 0 to 4 cover the five series that the add methods write to.
            For icount = 0 To 4
                .Vars(icount).LastX = -1
            Next

            ' Each legend takes its series' point fill start colour, so the legend and the plotted
            ' points match.
            .Legends(0).FillStartColor = .Vars(0).PointFillStartColor
            .Legends(1).FillStartColor = .Vars(1).PointFillStartColor
            .Legends(2).FillStartColor = .Vars(2).PointFillStartColor
            .Legends(3).FillStartColor = .Vars(3).PointFillStartColor
            .Legends(4).FillStartColor = .Vars(4).PointFillStartColor
        End With
    End Sub

    Private Sub ctlTrendChartDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The timer stays off in the designer, so data is only generated while the control runs.
        If Me.DesignMode = True Then
            Timer1.Enabled = False
        Else
            Timer1.Enabled = True
        End If

        'Pre-Allocate memory for buffering data
        Trend1.cstAllocateBuffer()

        ' This runs after cstAllocateBuffer, so the buffer exists before the series are
        ' initialized.
        InitializeTrend()
    End Sub

    Private Sub ctlTrendChartDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' The timer is stopped so no further ticks try to add data to the disposed chart.
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' This is the phase counter shared by AddValue and AddValueArray.
    ''' </summary>
    Dim m_Angle As Integer
End Class
