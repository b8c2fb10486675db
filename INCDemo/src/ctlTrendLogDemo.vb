''' <summary>
''' Demonstrates a trend control, Trend4, with a logarithmic X axis. On load it sets up the buffer
''' and the 0.01 to 1000 X range, then fills three variables from one reused 2x14 array. The buttons
''' reload random data, clip the buffer and toggle a list of variable 0's buffered points. The scale
''' list and the two checkboxes read and write the grid and slider visibility of the chosen scale on
''' track 0. m_InitFlagBeforeLoad keeps the list handler idle until Load has finished.
''' </summary>
Public Class ctlTrendLogDemo
    Private m_InitFlagBeforeLoad As Boolean = False

    Private Sub LoadLogData()
        'Create Dummy data
        Dim xyData(, ) As Double
        ' Row 0 holds the X values and row 1 the Y values, so the bounds (1, 13) give 14 points.
        ReDim xyData(1, 13)

        Trend4.cstClearAll()

        ' The X values run from 0.01 to 1000 and are all positive, which a log axis needs. They
        ' match XMin and XMax set in Load.
        xyData(0, 0) = 0.01
        xyData(0, 1) = 0.1
        xyData(0, 2) = 1
        xyData(0, 3) = 10
        xyData(0, 4) = 20
        xyData(0, 5) = 30
        xyData(0, 6) = 40
        xyData(0, 7) = 50
        xyData(0, 8) = 60
        xyData(0, 9) = 70
        xyData(0, 10) = 80
        xyData(0, 11) = 90
        xyData(0, 12) = 100
        xyData(0, 13) = 1000

        ' Rnd is in [0, 1), so CInt(5 * Rnd()) is 0 to 5. For example, Rnd = 0.5 gives 2.5, which
        ' CInt rounds to 2 (it rounds halves to even), so this point is 5.
        xyData(1, 0) = 3 + CInt(5 * Rnd())
        xyData(1, 1) = -2 + CInt(5 * Rnd())
        xyData(1, 2) = 1 + CInt(5 * Rnd())
        xyData(1, 3) = 0 + CInt(5 * Rnd())
        xyData(1, 4) = -1 + CInt(5 * Rnd())
        xyData(1, 5) = -4 + CInt(5 * Rnd())
        xyData(1, 6) = 1 + CInt(5 * Rnd())
        xyData(1, 7) = 2 + CInt(5 * Rnd())
        xyData(1, 8) = -3 + CInt(5 * Rnd())
        xyData(1, 9) = 1 + CInt(5 * Rnd())
        xyData(1, 10) = -2 + CInt(5 * Rnd())
        xyData(1, 11) = 0 + CInt(5 * Rnd())
        xyData(1, 12) = 4 + CInt(5 * Rnd())
        xyData(1, 13) = 5 + CInt(5 * Rnd())

        Trend4.cstAddXYArray(0, xyData)

        ' The annotations copy Y values from row 1 before that row is reassigned for the next
        ' variables.
        Trend4.Annotations(0).XValue = 0.1
        Trend4.Annotations(0).YValue = xyData(1, 1)
        ' "##0.0" always shows one decimal, so 5 is shown as 5.0.
        Trend4.Annotations(0).Text = Format(Trend4.Annotations(0).YValue, "##0.0")
        Trend4.Annotations(1).XValue = 1
        Trend4.Annotations(1).YValue = xyData(1, 2)
        Trend4.Annotations(1).Text = Format(Trend4.Annotations(1).YValue, "##0.0")
        Trend4.Annotations(2).XValue = 0.01
        Trend4.Annotations(2).YValue = xyData(1, 0)
        Trend4.Annotations(2).Text = Format(Trend4.Annotations(2).YValue, "##0.0")

        'change data for VAR3
        xyData(1, 0) = 5 + CInt(5 * Rnd())
        xyData(1, 1) = -1 + CInt(5 * Rnd())
        xyData(1, 2) = 1 + CInt(5 * Rnd())
        xyData(1, 3) = 0 + CInt(5 * Rnd())
        xyData(1, 4) = -1 + CInt(5 * Rnd())
        xyData(1, 5) = -4 + CInt(5 * Rnd())
        xyData(1, 6) = 1 + CInt(5 * Rnd())
        xyData(1, 7) = 2 + CInt(5 * Rnd())
        xyData(1, 8) = -3 + CInt(5 * Rnd())
        xyData(1, 9) = 1 + CInt(5 * Rnd())
        xyData(1, 10) = -2 + CInt(5 * Rnd())
        xyData(1, 11) = 0 + CInt(5 * Rnd())
        xyData(1, 12) = 1 + CInt(5 * Rnd())
        xyData(1, 13) = 3 + CInt(5 * Rnd())
        Trend4.cstAddXYArray(2, xyData)

        'update data for VAR2
        xyData(1, 0) = 0.1
        xyData(1, 1) = 0.01
        xyData(1, 2) = 1
        xyData(1, 3) = 10
        xyData(1, 4) = 0.1
        xyData(1, 5) = 1
        xyData(1, 6) = 0.1
        xyData(1, 7) = 10
        xyData(1, 8) = 1
        xyData(1, 9) = 10
        xyData(1, 10) = 100
        xyData(1, 11) = 10
        xyData(1, 12) = 1
        xyData(1, 13) = 0.1
        Trend4.cstAddXYArray(1, xyData)
    End Sub

    Private Sub btnLoadLogData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadLogData.Click
        LoadLogData()
        ' LoadLogData does not redraw by itself, so the new data only shows after this call.
        Trend4.cstRedrawDynamic()
    End Sub

    Private Sub btnClipData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClipData.Click
        With Trend4
            .cstClearAfter(100)
            .cstClearBefore(10)

            ' The annotations sit at X = 0.01, 0.1 and 1, so their labels are cleared along with
            ' the clip.
            .Annotations(0).Text = ""
            .Annotations(1).Text = ""
            .Annotations(2).Text = ""

            .cstRedrawDynamic()
        End With
    End Sub

    Private Sub ListScale_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListScale.SelectedIndexChanged
        ' Setting SelectedIndex in Load raises this event before the flag is set, so that first
        ' call returns at once.
        If Not m_InitFlagBeforeLoad Then
            Exit Sub
        End If

        ' Setting Checked here can raise the checkbox handlers, which write the same value back
        ' and redraw.
        chkGrid.Checked = Trend4.Tracks(0).Scales(ListScale.SelectedIndex).GridVisible
        chkScaleSlider.Checked = Trend4.Tracks(0).Scales(ListScale.SelectedIndex).SliderVisible
    End Sub

    Private Sub chkGrid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrid.CheckedChanged
        Trend4.Tracks(0).Scales(ListScale.SelectedIndex).GridVisible = chkGrid.Checked
        Trend4.cstRedraw()
    End Sub

    Private Sub chkScaleSlider_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkScaleSlider.CheckedChanged
        Trend4.Tracks(0).Scales(ListScale.SelectedIndex).SliderVisible = chkScaleSlider.Checked
        Trend4.cstRedraw()
    End Sub

    Private Sub ctlTrendLogDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'define buffer
        With Trend4
            ' AutoRedraw is turned off before the buffer is allocated and the data is loaded.
            .AutoRedraw = False
            .cstAllocateBuffer()

            .XDataType = ZALVAREX.Win.TrendComponent.XDataType.LOG
            'Define X display range
            .XMax = 1000
            .XMin = 0.01
            .cstSetXDisplay(.XMin, .XMax)
        End With

        LoadLogData()

        ListScale.SelectedIndex = 0
        m_InitFlagBeforeLoad = True
    End Sub

    Private Sub btnGetDataFromBuf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDataFromBuf.Click
        Dim i As Integer
        Dim XX As Double
        Dim YY As Double
        Dim ind As Integer
        ' The button toggles the list, so a second click only hides it.
        If lstData.Visible Then
            lstData.Visible = False
            Exit Sub
        End If

        lstData.Items.Clear()

        ' Zero means variable 0 holds no points, and the list stays hidden.
        ind = Trend4.Vars(0).CurrentBufIndex
        If ind = 0 Then
            Exit Sub
        End If

        ' The loop reads buffer positions 1 through ind of variable 0 and lists one line for each
        ' point.
        For i = 1 To ind
            Trend4.cstGetXYValueFromBuf(0, i, XX, YY)
            lstData.Items.Add(i.ToString & "     X=" & XX.ToString & " , Y=" & Format(YY, "##0.0"))
        Next

        lstData.Visible = True
    End Sub
End Class
