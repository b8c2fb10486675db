''' <summary>
''' Demonstrates a trend chart control fed one whole X/Y array at a time, with the on-screen
''' controls changing how that series is drawn. The Load handler prepares the chart and then fills
''' it through LoadData, which the load button calls again. LoadData computes the data, then reads
''' the chart's max and min statistics to place two annotations and two marks. Every style handler
''' changes chart or series-0 properties and then asks the chart to redraw.
''' </summary>
Public Class ctlTrendAddArrayDemo

    Private Sub btnLoadData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadData.Click
        LoadData()
        ' LoadData only replaces data, so the chart is redrawn here to show the new random noise.
        Trend2.cstRedrawDynamic()
    End Sub
    Private Sub cmbPointShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointShape.SelectedIndexChanged
        ' The combo index is stored as the shape value directly, so the combo's item order must
        ' match the shape values.
        Trend2.Vars(0).PointShape = cmbPointShape.SelectedIndex
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub radHorizontal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radHorizontal.Click, radVertical.Click
        ' One handler serves both radio buttons, and the sender picks the orientation: 0 for
        ' horizontal, 1 for vertical.
        If sender Is radHorizontal Then
            Trend2.Orientation = 0
        Else
            Trend2.Orientation = 1
        End If
        Trend2.cstRedraw()

    End Sub

    Private Sub radForward_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles radBackward.Click, radForward.Click
        ' Same sender test as the orientation handler: forward gives direction 0, backward gives
        ' 1.
        If sender Is radForward Then
            Trend2.Direction = 0
        Else
            Trend2.Direction = 1
        End If
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub LoadData()
        Dim i As Integer
        Dim X As Double
        Dim Value(,) As Double
        ' The bounds are inclusive, so this makes 2 rows of 101 points: row 0 holds X, row 1 holds
        ' Y.
        ReDim Value(1, 100)

        ' Old data is cleared first so the statistics read below come only from this array.
        Trend2.cstClearAll()
        i = 0
        Do
            ' X is stepped before it is used, so the first point uses X=0.1. Its Y is
            ' 8*sin(0.01)*cos(0.1), about 0.08, plus up to 5 of noise.
            X = X + 0.1
            Value(0, i) = i
            Value(1, i) = 8 * Math.Sin(X * 0.1) * Math.Cos(X) + 5 * Rnd()
            i = i + 1
        Loop While i <= 100
        ' The whole array goes into series 0 in one call, and the statistics read below come from
        ' that series.
        Trend2.cstAddXYArray(0, Value)
        Trend2.Annotations(0).Text = "Max=" & Format(Trend2.Vars(0).StatMax, "##0.0") & ", X=" & Format(Trend2.Vars(0).StatMaxToX, "#0")
        Trend2.Annotations(0).XValue = Trend2.Vars(0).StatMaxToX
        Trend2.Annotations(0).YValue = Trend2.Vars(0).StatMax

        ' Each mark sits on the same point as its annotation, at the series maximum (0) or minimum
        ' (1).
        Trend2.Marks(0).XValue = Trend2.Annotations(0).XValue
        Trend2.Marks(0).YValue = Trend2.Annotations(0).YValue

        Trend2.Annotations(1).Text = "Min=" & Format(Trend2.Vars(0).StatMin, "##0.0") & ", X=" & Format(Trend2.Vars(0).StatMinToX, "#0")
        Trend2.Annotations(1).XValue = Trend2.Vars(0).StatMinToX
        Trend2.Annotations(1).YValue = Trend2.Vars(0).StatMin

        Trend2.Marks(1).XValue = Trend2.Annotations(1).XValue
        Trend2.Marks(1).YValue = Trend2.Annotations(1).YValue
    End Sub

    Private Sub Trend2_cstDataCursorChanged(ByVal X As Double) Handles Trend2.cstDataCursorChanged
        Dim Y As String
        Dim mX As String
        ' The Y shown is series 0's value at the cursor, with one decimal place.
        Y = Format(Trend2.cstCursorValue(0), "##0.0")
        mX = Format(X, "")
        Trend2.DataCursorWindowtext = "X=" & mX & ",Y=" & Y
    End Sub

    Private Sub ctlTrendAddArrayDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Trend2
            .AutoRedraw = False
            ' The buffer is allocated here, before LoadData adds any points.
            .cstAllocateBuffer()
            .DataCursorWindowBackFillStartColor = Color.FromArgb(128, Color.LightYellow)
            .DataCursorWindowBackGradientMode = ZALVAREX.Win.TrendComponent.cstGradientMode.None

        End With

        LoadData()
    End Sub

    Private Sub chkAreaFill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAreaFill.CheckedChanged
        ' Area fill is only offered in point mode. In bar mode a message is shown and nothing
        ' changes.
        If Me.radBar.Checked = True Then
            MsgBox("Please select Point first")
        Else
            If chkAreaFill.Checked = True Then
                Trend2.Vars(0).AreaFill = True
                Trend2.Vars(0).PointGradientMode = ZALVAREX.Win.TrendComponent.cstGradientMode.TopBottom
                ' Smoothing is set the same way as in chkSmooth_CheckedChanged: 2 when checked, 1
                ' otherwise.
                If chkSmooth.Checked = False Then
                    Trend2.GraphicSmooth = 1
                Else
                    Trend2.GraphicSmooth = 2
                End If
            Else
                ' Unchecking clears only the fill, so the gradient mode set above stays.
                Trend2.Vars(0).AreaFill = False
            End If
            Trend2.cstRedrawDynamic()
        End If
    End Sub

    Private Sub cmbLineWidth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLineWidth.SelectedIndexChanged
        ' The selected text is assigned to the property, relying on Visual Basic's implicit
        ' conversion.
        Trend2.Vars(0).LineWidth = cmbLineWidth.SelectedItem.ToString
        Trend2.cstRedrawDynamic()
    End Sub


    Private Sub cmbPointSize_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointSize.SelectedIndexChanged
        Trend2.Vars(0).PointSize = cmbPointSize.SelectedItem.ToString
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub radBar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radBar.CheckedChanged, radPoint.CheckedChanged
        If sender Is radBar Then
            Trend2.Vars(0).GraphType = ZALVAREX.Win.TrendComponent.cstGraphType.Bar
            ' Bar mode sets SetPointValue to 0 and point mode sets it to -10.
            Trend2.Vars(0).SetPointValue = 0
        Else
            Trend2.Vars(0).GraphType = ZALVAREX.Win.TrendComponent.cstGraphType.Point
            Trend2.Vars(0).SetPointValue = -10
        End If
        Trend2.cstRedrawDynamic()

    End Sub

    Private Sub cmbPointGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointGradientMode.SelectedIndexChanged
        ' Like the shape combo, the index is used as the gradient mode value.
        Trend2.Vars(0).PointGradientMode = cmbPointGradientMode.SelectedIndex
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub cmbPointShadowWidth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointShadowWidth.SelectedIndexChanged
        Trend2.Vars(0).PointShadowWidth = cmbPointShadowWidth.SelectedItem.ToString
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub chkSmooth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSmooth.CheckedChanged
        If chkSmooth.Checked = True Then
            Trend2.GraphicSmooth = 2
        Else
            Trend2.GraphicSmooth = 1
        End If
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub chkGridFore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGridFore.CheckedChanged
        Trend2.GridFore = chkGridFore.Checked
        ' The grid setting is redrawn with cstRedraw, not cstRedrawDynamic.
        Trend2.cstRedraw()
    End Sub
End Class
