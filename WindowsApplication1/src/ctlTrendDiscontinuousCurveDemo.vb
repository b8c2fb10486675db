''' <summary>
''' Drives a live trend demo: a timer adds a sine sample at the current time to series 0 of Trend6
''' and redraws it. Pausing stops the samples, and resuming adds a broken point at the last sample
''' time so the gap is not bridged. Load sets up the buffer and a one-minute window. DateToDouble
''' and DoubleToDate convert between dates and the chart's day-count X values.
''' </summary>
Public Class ctlTrendDiscontinuousCurveDemo
    Dim m_BrokenTime As Double
    Dim m_Angle As Integer

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Dim dt As Double = DateToDouble(Date.Now)
        ' Remembered so that resuming after a pause can mark the break at the last plotted time.
        m_BrokenTime = dt

        With Trend6
            ' Twice the angle in degrees becomes radians, so Y stays between 4 and 6; for example,
            ' m_Angle=45 gives 90° and Y=6.
            .cstAddXY(0, dt, CSng(5 + Math.Sin((m_Angle * 2) * 3.1415927 / 360)))
            .cstRedrawDynamic()

            m_Angle += 20
            ' Keeps the counter bounded; it resets after reaching 3620.
            If m_Angle > 3600 Then m_Angle = 0
        End With

    End Sub

    Private Sub Trend6_cstDataCursorChanged(ByVal X As Double) Handles Trend6.cstDataCursorChanged
        Dim _xStr As String
        Dim _yStr As String

        _yStr = Format(Trend6.cstCursorValue(0), "##0.0")
        _xStr = Format(DoubleToDate(X), Trend6.XLabelFormat)

        Trend6.DataCursorWindowtext = "[X=" & _xStr & "] , " & "[Y=" & _yStr & "]"
    End Sub

    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click

        Timer6.Enabled = Not Timer6.Enabled

        If Timer6.Enabled Then
            btnPause.Text = "Pause"
            ' Without this break, the curve would join the last sample before the pause to the
            ' first one after it.
            Trend6.cstAddBrokenPoint(0, m_BrokenTime)
        Else
            btnPause.Text = "Run"
        End If

    End Sub

    Private Function DateToDouble(ByVal dt As Date) As Double
        Dim _ts As New TimeSpan(dt.Ticks - (New System.DateTime(1899, 12, 30, 12, 0, 0)).Ticks)

        ' Adding 0.5 back measures from midnight of the epoch day, so noon on that day gives 0.5.
        Return _ts.TotalDays + 0.5
    End Function

    Private Function DoubleToDate(ByVal dt As Double) As Date
        Dim _dt As New Date(1899, 12, 30, 12, 0, 0)

        ' Inverse of DateToDouble: removes the 0.5 offset and adds days to the noon epoch.
        Return _dt.AddDays(dt - 0.5)
    End Function

    Private Sub ctlTrendBrokenLineDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Me.DesignMode Then
            Timer6.Enabled = False
        Else
            Timer6.Enabled = True
        End If

        With Trend6
            .AutoRedraw = False
            .cstAllocateBuffer()

            .XMax = DateToDouble(Date.Now)
            ' 1/(24*60) of a day is one minute of X range.
            .XMin = .XMax - 1 / (24 * 60)
            .cstSetXDisplay(.XMin, .XMax)
            .XLabelFormat = "HH:mm:ss"
        End With

    End Sub

    Private Sub ctlTrendBrokenLineDemo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Timer6.Enabled = False
    End Sub


    Private Sub btnClearAllBrokenPoints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllBrokenPoints.Click
        Trend6.cstClearAllBrokenPoints()
        Trend6.cstRedrawDynamic()
    End Sub

    Private Sub cmbGraphType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGraphType.SelectedIndexChanged
        ' The combo's item order must match the graph type numbering, because the index is
        ' assigned directly.
        Trend6.Vars(0).GraphType = cmbGraphType.SelectedIndex
        Trend6.cstRedrawDynamic()
    End Sub

    Private Sub chkAreaFill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAreaFill.CheckedChanged
        Trend6.Vars(0).AreaFill = chkAreaFill.Checked
        Trend6.cstRedrawDynamic()
    End Sub
End Class
