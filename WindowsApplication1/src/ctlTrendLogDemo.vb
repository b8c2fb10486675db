' A user control that demonstrates a trend chart, Trend4, over an X range of 0.01 to 1000. On load
' it sets up the buffer and X axis, fills three series of 14 points each, and selects the first
' entry of ListScale. Buttons reload random data, clip the buffered data, and toggle a list of the
' points buffered for series 0. The checkboxes read and write the grid and slider settings of the
' scale selected in ListScale for track 0.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports ZALVAREX.Win.TrendComponent

Public Class ctlTrendLogDemo

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器要求此调用。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stays False until Load has filled the chart and set ListScale.SelectedIndex to 0, so the
    ''' SelectedIndexChanged raised by that assignment exits before touching the checkboxes.
    ''' </summary>
    Dim m_InitFlagBeforeLoad As Boolean = False

#End Region


    Private Sub LoadLogData()
        ' Row 0 holds X values and row 1 Y values, 14 columns each; the same array is reused for
        ' all three series, with only row 1 changing between calls.
        Dim dataP(1, 13) As Double

        Trend4.cstClearAll()

        dataP(0, 0) = 0.01
        dataP(0, 1) = 0.1
        dataP(0, 2) = 1
        dataP(0, 3) = 10
        dataP(0, 4) = 20
        dataP(0, 5) = 30
        dataP(0, 6) = 40
        dataP(0, 7) = 50
        dataP(0, 8) = 60
        dataP(0, 9) = 70
        dataP(0, 10) = 80
        dataP(0, 11) = 90
        dataP(0, 12) = 100
        dataP(0, 13) = 1000

        ' Rnd returns a value in [0,1), so CInt(5 * Rnd()) adds 0 to 5 to each fixed offset, e.g.
        ' offset 3 yields 3 to 8.
        dataP(1, 0) = 3 + CInt(5 * Rnd())
        dataP(1, 1) = -2 + CInt(5 * Rnd())
        dataP(1, 2) = 1 + CInt(5 * Rnd())
        dataP(1, 3) = 0 + CInt(5 * Rnd())
        dataP(1, 4) = -1 + CInt(5 * Rnd())
        dataP(1, 5) = -4 + CInt(5 * Rnd())
        dataP(1, 6) = 1 + CInt(5 * Rnd())
        dataP(1, 7) = 2 + CInt(5 * Rnd())
        dataP(1, 8) = -3 + CInt(5 * Rnd())
        dataP(1, 9) = 1 + CInt(5 * Rnd())
        dataP(1, 10) = -2 + CInt(5 * Rnd())
        dataP(1, 11) = 0 + CInt(5 * Rnd())
        dataP(1, 12) = 4 + CInt(5 * Rnd())
        dataP(1, 13) = 5 + CInt(5 * Rnd())

        Trend4.cstAddXYArray(0, dataP)
        
        ' The three annotations mark X = 0.1, 1 and 0.01 of series 0, taking Y from row 1 before
        ' it is overwritten; "##0.0" prints 7 as "7.0".
        Trend4.Annotations(0).XValue = 0.1
        Trend4.Annotations(0).YValue = dataP(1, 1)
        Trend4.Annotations(0).Text = Format(Trend4.Annotations(0).YValue, "##0.0")
        
        Trend4.Annotations(1).XValue = 1
        Trend4.Annotations(1).YValue = dataP(1, 2)
        Trend4.Annotations(1).Text = Format(Trend4.Annotations(1).YValue, "##0.0")
        
        Trend4.Annotations(2).XValue = 0.01
        Trend4.Annotations(2).YValue = dataP(1, 0)
        Trend4.Annotations(2).Text = Format(Trend4.Annotations(2).YValue, "##0.0")

        ' New random Y values, added under index 2 with the same X row.
        dataP(1, 0) = 5 + CInt(5 * Rnd())
        dataP(1, 1) = -1 + CInt(5 * Rnd())
        dataP(1, 2) = 1 + CInt(5 * Rnd())
        dataP(1, 3) = 0 + CInt(5 * Rnd())
        dataP(1, 4) = -1 + CInt(5 * Rnd())
        dataP(1, 5) = -4 + CInt(5 * Rnd())
        dataP(1, 6) = 1 + CInt(5 * Rnd())
        dataP(1, 7) = 2 + CInt(5 * Rnd())
        dataP(1, 8) = -3 + CInt(5 * Rnd())
        dataP(1, 9) = 1 + CInt(5 * Rnd())
        dataP(1, 10) = -2 + CInt(5 * Rnd())
        dataP(1, 11) = 0 + CInt(5 * Rnd())
        dataP(1, 12) = 1 + CInt(5 * Rnd())
        dataP(1, 13) = 3 + CInt(5 * Rnd())
        Trend4.cstAddXYArray(2, dataP)

        ' Fixed Y values between 0.01 and 100 for index 1.
        dataP(1, 0) = 0.1
        dataP(1, 1) = 0.01
        dataP(1, 2) = 1
        dataP(1, 3) = 10
        dataP(1, 4) = 0.1
        dataP(1, 5) = 1
        dataP(1, 6) = 0.1
        dataP(1, 7) = 10
        dataP(1, 8) = 1
        dataP(1, 9) = 10
        dataP(1, 10) = 100
        dataP(1, 11) = 10
        dataP(1, 12) = 1
        dataP(1, 13) = 0.1

        Trend4.cstAddXYArray(1, dataP)

    End Sub

    Private Sub btnLoadLogData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadLogData.Click
        LoadLogData()
        ' Load turns AutoRedraw off, so the handler redraws explicitly after loading.
        Trend4.cstRedrawDynamic()
    End Sub

    Private Sub btnClipData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClipData.Click
        With Trend4
            .cstClearAfter(100)
            .cstClearBefore(10)
            ' Blanking the texts hides the values LoadLogData wrote until the next load.
            .Annotations(0).Text = ""
            .Annotations(1).Text = ""
            .Annotations(2).Text = ""
            .cstRedrawDynamic()

        End With
    End Sub

    Private Sub ListScale_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListScale.SelectedIndexChanged
        If m_InitFlagBeforeLoad = False Then
            Exit Sub
        End If

        ' Setting Checked raises the checkbox handlers, which write the same value back to the
        ' scale and redraw.
        chkGrid.Checked = Trend4.Tracks(0).Scales(ListScale.SelectedIndex).GridVisible
        chkScaleSlider.Checked = Trend4.Tracks(0).Scales(ListScale.SelectedIndex).SliderVisible
    End Sub

    Private Sub chkGrid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrid.CheckedChanged
        ' Writes to whichever scale ListScale currently selects.
        Trend4.Tracks(0).Scales(ListScale.SelectedIndex).GridVisible = chkGrid.Checked
        Trend4.cstRedraw()
    End Sub

    Private Sub chkScaleSlider_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkScaleSlider.CheckedChanged
        Trend4.Tracks(0).Scales(ListScale.SelectedIndex).SliderVisible = chkScaleSlider.Checked
        Trend4.cstRedraw()
    End Sub

    Private Sub ctlTrendLogDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Trend4
            ' Handlers redraw by explicit cstRedraw or cstRedrawDynamic calls; the buffer is
            ' allocated before axis settings and data.
            .AutoRedraw = False
            .cstAllocateBuffer()
            .XDataType = 1
            .XMax = 1000
            .XMin = 0.01
            ' The displayed window spans the full X range, matching the first and last X in
            ' LoadLogData.
            .cstSetXDisplay(.XMin, .XMax)

            'load data to buffer
        End With
        LoadLogData()

        Me.ListScale.SelectedIndex = 0
        m_InitFlagBeforeLoad = True

    End Sub

    Private Sub btnGetDataFromBuf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDataFromBuf.Click
        Dim lastIndex As Integer
        Dim xx, yy As Double
        Dim i As Integer

        ' The button toggles: a visible list is hidden, otherwise it is rebuilt and shown.
        If lstData.Visible Then
            lstData.Visible = False
        Else
            lstData.Items.Clear()

            ' Points are read from index 1 through CurrentBufIndex; when that is 0 the list is
            ' left empty and hidden.
            lastIndex = Trend4.Vars(0).CurrentBufIndex
            If lastIndex = 0 Then
                Exit Sub
            End If

            For i = 1 To lastIndex
                ' Fills xx and yy with the X and Y stored at buffer position i of series 0.
                Trend4.cstGetXYValueFromBuf(0, i, xx, yy)
                lstData.Items.Add(i.ToString & "     X=" & xx.ToString & " , Y=" & Format(yy, "##0.0"))
            Next
            lstData.Visible = True

        End If

    End Sub
End Class
