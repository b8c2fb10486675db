''' <summary>
''' Drives a five-series trend chart from a timer, feeding it sine-based values one sample per tick
''' or in batches of 100, and lets the user pause, clear, print and change orientation, direction,
''' display mode and speed. On load the chart buffer is allocated and then InitializeTrend sets the
''' x range, each series' LastX and the legend colours; Clear runs cstClearAll and then repeats that
''' initialization. The m_Angle field is shared by AddValue and AddValueArray, so switching speed
''' carries on the same waveform. While paused, samples are still added and only the dynamic redraw
''' is skipped.
''' </summary>
Public Class ctlTrendChartDemo
    ''' <summary>
    ''' Waveform phase: it grows by 10 for each sample and is reset to 0 once it exceeds 3600.
    ''' </summary>
    Private m_Angle As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Very fast mode runs on a 10 ms interval and adds 100 samples per tick, while the other
        ' speeds add one.
        If radVeryFast.Checked Then
            Call AddValueArray()
        Else
            Call AddValue()
        End If
    End Sub

    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click
        With Me.Trend1
            ' Pause only toggles the flag and the captions; the adders keep calling cstAddY while
            ' paused and just skip cstRedrawDynamic.
            If Not .Pause Then
                .Pause = True
                Me.CaptionItem1.Text = "Continues to cache data while paused"
                Me.btnPause.Text = "Run"
            Else
                .Pause = False
                Me.CaptionItem1.Text = "Century Soar Super Trend"
                Me.btnPause.Text = "Pause"
            End If
            .cstRedraw()
        End With
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Me.Trend1.cstClearAll()
        ' InitializeTrend reapplies the x range and sets LastX to -1, so the next sample added
        ' starts a fresh curve.
        Call InitializeTrend()
        Me.Trend1.cstRedrawDynamic()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim pd As New PrintDialog
        pd.Document = Me.PrintDocument1
        Dim result As DialogResult = pd.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim bmp As Bitmap
        Dim rect As Rectangle
        bmp = Me.Trend1.Image
        rect = e.MarginBounds
        ' The image is printed at a fixed 400 by 300 from the top-left corner of the margins,
        ' whatever the margin size or the image's aspect ratio.
        rect.Width = 400
        rect.Height = 300
        If Not IsNothing(bmp) Then
            e.Graphics.DrawImage(bmp, rect)
        Else
            MessageBox.Show("Nothing!")
        End If
    End Sub

    Private Sub radHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radVertical.Click, radHorizontal.Click
        If sender Is radHorizontal Then
            Me.Trend1.Orientation = ZALVAREX.Win.TrendComponent.cstOrientation.Horizontal
        Else
            Me.Trend1.Orientation = ZALVAREX.Win.TrendComponent.cstOrientation.Vertical
        End If
        Me.Trend1.cstRedraw()
    End Sub

    Private Sub radForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radForward.Click, radBackward.Click
        If sender Is radForward Then
            Me.Trend1.Direction = ZALVAREX.Win.TrendComponent.cstDirection.Forward
        Else
            Me.Trend1.Direction = ZALVAREX.Win.TrendComponent.cstDirection.Backward
        End If
        Me.Trend1.cstRedrawDynamic()
    End Sub

    Private Sub radScroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radScroll.Click, radSweep.Click
        If sender Is radScroll Then
            Me.Trend1.DisplayMode = ZALVAREX.Win.TrendComponent.cstDisplayMode.Scroll
        Else
            Me.Trend1.DisplayMode = ZALVAREX.Win.TrendComponent.cstDisplayMode.Sweep
        End If
        ' The checkbox is reloaded from the chart after the mode switch so that it shows the
        ' chart's current GridMove value.
        Me.chkGridMove.Checked = Me.Trend1.GridMove
        Me.Trend1.cstRedraw()
    End Sub

    Private Sub chkGridMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGridMove.Click
        ' GridMove is only passed to the chart in Scroll mode; in Sweep mode a click changes the
        ' checkbox but not the chart.
        If Me.Trend1.DisplayMode = ZALVAREX.Win.TrendComponent.cstDisplayMode.Scroll Then
            Me.Trend1.GridMove = chkGridMove.Checked
            Me.Trend1.cstRedraw()
        End If
    End Sub

    Private Sub radSlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radFast.Click, radVeryFast.Click, radSlow.Click
        If sender Is radSlow Then
            ' Intervals are in milliseconds.
            Me.Timer1.Interval = 500
        ElseIf sender Is radFast Then
            Me.Timer1.Interval = 60
        ElseIf sender Is radVeryFast Then
            Me.Timer1.Interval = 10
        End If
    End Sub

    Private Sub AddValue()
        With Trend1
            ' For example, with m_Angle = 0 the argument is 60: NumY1 = 5 + 4.5*sin(60°) ≈ 8.90,
            ' NumY2 = 4*sin(0.698 rad) ≈ 2.57 and NumY3 = 8*sin(30°) = 4, so NumY4 = 0 and NumY5 =
            ' 3. NumY1 stays between 5 and 9.5.
            Dim NumY1 As Double = 5 + Math.Abs(4.5 * Math.Sin(((m_Angle + 30) * 2) * 3.1415927 / 180))
            .cstAddY(0, NumY1)

            Dim NumY2 As Double = 4 * Math.Sin(((m_Angle + 30) * 2) * 3.1415927 / 270)
            .cstAddY(1, NumY2)

            Dim NumY3 As Double = 8 * Math.Sin(((m_Angle + 30) * 2) * 3.1415927 / 360)
            .cstAddY(2, NumY3)

            Dim NumY4 As Double
            ' Series 3 is a 0/1 flag that is 1 only while series 2 is outside ±5.
            If NumY3 > 5 Or NumY3 < -5 Then
                NumY4 = 1
            Else
                NumY4 = 0
            End If
            .cstAddY(3, NumY4)

            Dim NumY5 As Double = NumY3 - 1
            .cstAddY(4, NumY5)
            ' Skipping the redraw while paused leaves the display frozen, while the added data is
            ' still handed to the chart.
            If Not .Pause Then
                .cstRedrawDynamic()
            End If
        End With
        m_Angle = m_Angle + 10
        If m_Angle > 3600 Then
            m_Angle = 0
        End If
    End Sub

    Private Sub AddValueArray()
        ' Each array holds 100 elements, indices 0 to 99.
        Dim NumY1(99) As Double
        Dim NumY2(99) As Double
        Dim NumY3(99) As Double
        Dim NumY4(99) As Double
        Dim NumY5(99) As Double
        For T As Integer = 0 To 99
            ' These are the same formulas as AddValue, but m_Angle advances inside the loop, so
            ' one batch moves the phase forward by 1000.
            NumY1(T) = 5 + Math.Abs(4.5 * Math.Sin(((m_Angle + 30) * 2) * 3.1415927 / 180))

            NumY2(T) = 4 * Math.Sin(((m_Angle + 30) * 2) * 3.1415927 / 270)

            NumY3(T) = 8 * Math.Sin(((m_Angle + 30) * 2) * 3.1415927 / 360)

            If NumY3(T) > 5 Or NumY3(T) < -5 Then
                NumY4(T) = 1
            Else
                NumY4(T) = 0
            End If

            NumY5(T) = NumY3(T) - 1
            m_Angle = m_Angle + 10
            If m_Angle > 3600 Then
                m_Angle = 0
            End If
        Next
        With Trend1
            ' Each series receives its whole batch in one call, followed by a single redraw.
            .cstAddYArray(0, NumY1)
            .cstAddYArray(1, NumY2)
            .cstAddYArray(2, NumY3)
            .cstAddYArray(3, NumY4)
            .cstAddYArray(4, NumY5)
            If Not .Pause Then
                .cstRedrawDynamic()
            End If
        End With
    End Sub

    Private Sub InitializeTrend()
        With Me.Trend1
            ' With automatic redraw off, the display only updates through the explicit cstRedraw
            ' and cstRedrawDynamic calls in this class.
            .AutoRedraw = False
            '设置XMin
            .XMin = 0
            .XMax = 40

            ' The visible window matches XMin and XMax, 0 to 40.
            .cstSetXDisplay(0, 40)
            '设置 LastX 使第一个添加的数Y值作为曲线起点。
            '指定数据曲线LastX为一很小的负数，这样运行时添加的第一个数将作为曲线的起点
            '指定图例的颜色
            Dim t As Integer
            For t = 0 To 4
                .Vars(t).LastX = -1
            Next
            ' Legends 0 to 4 take the point fill colour of the series with the same index.
            .Legends(0).FillStartColor = .Vars(0).PointFillStartColor
            .Legends(1).FillStartColor = .Vars(1).PointFillStartColor
            .Legends(2).FillStartColor = .Vars(2).PointFillStartColor
            .Legends(3).FillStartColor = .Vars(3).PointFillStartColor
            .Legends(4).FillStartColor = .Vars(4).PointFillStartColor
        End With
    End Sub

    Private Sub ctlTrendChartDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The buffer is allocated before InitializeTrend configures the series.
        Me.Trend1.cstAllocateBuffer()
        Call InitializeTrend()
    End Sub

    Private Sub ctlTrendChartDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Disabling the timer on dispose stops the Tick handler from adding further data to the
        ' chart.
        Me.Timer1.Enabled = False
    End Sub
End Class
