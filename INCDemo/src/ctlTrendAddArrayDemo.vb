' Demo form that fills curve 0 of the Trend2 chart from a two-row X/Y array and lets the user
' change how it is drawn. LoadData builds the array, adds it in one call, then reads the curve's
' max/min statistics to place two annotations and two marks. LoadData runs once from the load
' handler, after AutoRedraw is turned off and the buffer is allocated, and again from the reload
' button. Each option handler sets one chart or curve-0 property and then redraws, with cstRedraw
' for orientation and grid and cstRedrawDynamic for the rest.
Option Strict Off
Option Explicit On
Public Class ctlTrendAddArrayDemo

    Private Sub btnLoadData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadData.Click
        LoadData()
        ' LoadData does not redraw, so the button redraws after reloading.
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub cmbPointShape_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointShape.SelectedIndexChanged
        ' SelectedIndex is used directly as the shape value, so the combo items must be in the
        ' same order as the component's shape numbering.
        Trend2.Vars.Item(0).PointShape = cmbPointShape.SelectedIndex
        Trend2.cstRedrawDynamic()
    End Sub

    ''' <summary>
    ''' Shared by both radio buttons; sender picks the orientation.
    ''' </summary>
    Private Sub radHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radHorizontal.Click, radVertical.Click

        If sender Is radHorizontal Then
            Trend2.Orientation = ZALVAREX.Win.TrendComponent.cstOrientation.Horizontal
        Else
            Trend2.Orientation = ZALVAREX.Win.TrendComponent.cstOrientation.Vertical
        End If
        Trend2.cstRedraw()
    End Sub

    Private Sub radForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radForward.Click, radBackward.Click

        If sender Is radForward Then
            Trend2.Direction = ZALVAREX.Win.TrendComponent.cstDirection.Forward
        Else
            Trend2.Direction = ZALVAREX.Win.TrendComponent.cstDirection.Backward
        End If
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub LoadData()
        Dim i As Integer
        Dim dX As Double
        ' Bounds (1,100) give rows 0..1 and columns 0..100: 101 points, with X in row 0 and Y in
        ' row 1.
        Dim vData(1, 100) As Double

        Trend2.cstClearAll()

        dX = 0

        For i = 0 To 100
            ' dX is raised before use, so point 0 uses dX=0.1 and point 100 uses about 10.1. Y(0)
            ' is about 8*sin(0.01)*cos(0.1), roughly 0.08, plus Rnd noise in [0,5).
            dX = dX + 0.1
            vData(0, i) = i
            vData(1, i) = 8 * System.Math.Sin(dX * 0.1) * System.Math.Cos(dX) + (5 * Rnd())
        Next i

        ' The Stat* values read below are taken only after this array is added.
        Trend2.cstAddXYArray(0, vData)

        With Trend2.Annotations(0)
            ' "##0.0" gives one decimal and "#0" none, so a max of 11.37 at X=42 shows "Max=11.4,
            ' X=42".
            .Text = "Max=" & Format(Trend2.Vars(0).StatMax, "##0.0") & ", X=" & Format(Trend2.Vars(0).StatMaxToX, "#0")
            .XValue = Trend2.Vars(0).StatMaxToX : .YValue = Trend2.Vars(0).StatMax
        End With

        ' Mark 0 copies the annotation's position so both sit on the max point. Mark 1 does the
        ' same for the min.
        Trend2.Marks(0).XValue = Trend2.Annotations(0).XValue : Trend2.Marks(0).YValue = Trend2.Annotations(0).YValue

        With Trend2.Annotations(1)
            .Text = "Min=" & Format(Trend2.Vars(0).StatMin, "##0.0") & ", X=" & Format(Trend2.Vars(0).StatMinToX, "#0")
            .XValue = Trend2.Vars(0).StatMinToX : .YValue = Trend2.Vars(0).StatMin
        End With

        Trend2.Marks(1).XValue = Trend2.Annotations(1).XValue : Trend2.Marks(1).YValue = Trend2.Annotations(1).YValue

    End Sub

    Private Sub Trend2_cstDataCursorChanged(ByVal X As Double) Handles Trend2.cstDataCursorChanged
        Dim Xtemp As String
        Dim Ytemp As String

        Ytemp = Format(Trend2.cstCursorValue(0), "##0.0")           '获取Trend2控件下标为0的曲线的趋势值
        Xtemp = Format(X, "")
        Trend2.DataCursorWindowtext = "X=" & Xtemp & ",Y=" & Ytemp
    End Sub

    Private Sub ctlTrendAddArrayDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With Trend2
            .AutoRedraw = False
            .cstAllocateBuffer()
            .DataCursorWindowBackFillStartColor = Color.FromArgb(128, Color.LightYellow)
            .DataCursorWindowBackGradientMode = ZALVAREX.Win.TrendComponent.GradientMode.None
        End With
        LoadData()

    End Sub

    Private Sub chkAreaFill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAreaFill.CheckedChanged
        ' In bar mode this shows a message and leaves curve 0 unchanged.
        If radBar.Checked = True Then
            MsgBox("Please select Point first")
            Exit Sub
        End If

        If chkAreaFill.Checked = True Then
            Trend2.Vars.Item(0).AreaFill = True
            Trend2.Vars.Item(0).PointGradientMode = 2 'TopBottom
            ' Uses the same smoothing mapping as chkSmooth: 2 when checked, 1 otherwise.
            If chkSmooth.Checked = False Then
                Trend2.GraphicSmooth = 1
            Else
                Trend2.GraphicSmooth = 2
            End If
        Else
            Trend2.Vars.Item(0).AreaFill = False
        End If

        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub cmbLineWidth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLineWidth.SelectedIndexChanged
        ' CInt parses the item text, so every item must be numeric. The same applies to point size
        ' and shadow width.
        Trend2.Vars.Item(0).LineWidth = CInt(cmbLineWidth.SelectedItem.ToString)
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub cmbPointSize_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointSize.SelectedIndexChanged
        Trend2.Vars.Item(0).PointSize = CInt(cmbPointSize.SelectedItem.ToString)
        Trend2.cstRedrawDynamic()
    End Sub

    ''' <summary>
    ''' Handles both buttons' CheckedChanged and branches only on sender, not on Checked. Bar uses
    ''' GraphType 3 with SetPointValue 0; point uses GraphType 0 with -10.
    ''' </summary>
    Private Sub radBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBar.CheckedChanged, radPoint.CheckedChanged

        If sender Is radBar Then
            Trend2.Vars.Item(0).GraphType = 3
            Trend2.Vars.Item(0).SetPointValue = 0
        Else
            Trend2.Vars.Item(0).GraphType = 0
            Trend2.Vars.Item(0).SetPointValue = -10
        End If
        Trend2.cstRedrawDynamic()

    End Sub

    Private Sub cmbPointGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointGradientMode.SelectedIndexChanged
        ' The index is the gradient mode number; 2 is the TopBottom value that area fill sets.
        Trend2.Vars.Item(0).PointGradientMode = cmbPointGradientMode.SelectedIndex
        Trend2.cstRedrawDynamic()
    End Sub

    Private Sub cmbPointShadowWidth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPointShadowWidth.SelectedIndexChanged
        Trend2.Vars.Item(0).PointShadowWidth = CInt(cmbPointShadowWidth.SelectedItem.ToString)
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

        ' GridFore follows the checkbox directly and is followed by a full cstRedraw.
        Trend2.GridFore = chkGridFore.Checked
        Trend2.cstRedraw()
    End Sub

End Class
