' Keeps sample data for each variable in ring buffers and draws it inside a vertical trend layout.
' SaveDataToBuf writes each X/Y sample into the main buffers, or into the temp buffers while
' paused. VShowXYDataSingle reads the main buffers through mi_BufOffset and maps X data onto the
' vertical pixel axis and the value onto the horizontal span of the variable's scale band. It
' draws the result as a line, step, digital or target-bar graph, with DrawPoint drawing the
' markers. ResizeFunction rebuilds track rectangles first and then the slider rectangles.
' SetUpdateXDisplay and SetXDisplaySld convert between slider pixel positions and the displayed X
' range in opposite directions.
#Region "Imports"
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports System.IO
Imports System.Drawing.Design
Imports System.Xml.Serialization
Imports System.Threading
Imports ZALVAREX.Win.TrendComponent.Design
#End Region
Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl
#Region "Method functions"
    ''' <summary>
    ''' Draws one variable over the X data range nXDispMin..nXDispMax, clipped to the sub-range
    ''' nStartValue..nStopValue. X data runs vertically and the value runs horizontally across the
    ''' variable's scale band. Consecutive buffer samples are joined pair by pair, and each pair is
    ''' drawn only when part of it can fall inside the display range.
    ''' </summary>
    Private Sub VShowXYDataSingle(ByVal g As System.Drawing.Graphics, ByVal nVarID As Integer, _
        ByVal nXDispMin As Double, ByVal nXDispMax As Double, ByVal nStartValue As Double, ByVal nStopValue As Double)
        ' Scratch polygon kept between calls. All four entries are written before each use, so
        ' values left from an earlier call never reach the drawing.
        Static p(3) As Point
        ' A TrackID past the end falls back to the last track. The routine returns early when that
        ' track has no scales, because the scale index clamp below would otherwise give -1.
        If m_Tracks(Math.Min(m_Vars(nVarID).TrackID, m_Tracks.Count - 1)).Scales.Count = 0 Then Exit Sub
        ' m_BufIndex is reset to 0 only just before a write that raises it to 1, so zero here
        ' means no sample has been stored yet.
        If m_Vars(nVarID).m_BufIndex = 0 Then Exit Sub
        If Not m_Vars(nVarID).Visible Then Exit Sub
        Dim gp As New Drawing2D.GraphicsPath
        Dim nTrackID As Integer
        Dim nScaleID As Integer
        Dim rcTrack As Rectangle
        Dim rcClient As Rectangle
        Dim rcClip As Rectangle
        Dim rcRect As Rectangle
        Dim nStartXPos As Integer
        Dim nStopXPos As Integer
        Dim nYDataType As Integer
        Dim bInvert As Boolean
        Dim nMinYValue As Double
        Dim nMaxYValue As Double
        Dim nDisplayYWindow As Double
        Dim nPreviousBufIndex As Integer
        Dim nCurrentBufIndex As Integer
        Dim nBufIndex As Integer
        Dim IsGap1 As Boolean
        Dim IsGap2 As Boolean
        Dim IsCrossVisible As Boolean
        Dim nPreviousXData As Double
        Dim nCurrentXData As Double
        Dim IsVXDisp1 As Boolean
        Dim IsVXDisp2 As Boolean
        Dim IsVDisp As Boolean
        Dim nGraphType As Integer
        Dim nLineColor As Color
        Dim bAreaFill As Boolean
        Dim nSetPointValue As Double
        Dim nLineWidth As Integer
        Dim nPointShape As Integer
        Dim nPointSize As Integer
        Dim nPointFillStartColor As Color
        Dim nPointFillEndColor As Color
        Dim nPointGradientMode As Integer
        Dim nPointBorderWidth As Integer
        Dim nPointBorderColor As Color
        Dim nPointShadowWidth As Integer
        Dim X As Integer
        Dim nPreviousYData As Double
        Dim nCurrentYData As Double
        Dim nPreviousY As Integer
        Dim nPreviousX As Integer
        Dim nCurrentY As Integer
        Dim nCurrentX As Integer
        Dim nLinePointBorderWidth As Integer
        Dim ptCenter As Point
        Dim rcVar As Rectangle
        Dim rcShadow As Rectangle

        ' Divisor of every X-data-to-pixel mapping in this routine.
        Dim nDisplayXWindow As Double = nXDispMax - nXDispMin
        nTrackID = m_Vars(nVarID).TrackID
        ' The same fallback as the early exit check, so an out-of-range TrackID uses the last
        ' track.
        If nTrackID >= m_Tracks.Count Then nTrackID = m_Tracks.Count - 1
        nScaleID = m_Vars(nVarID).ScaleID
        If nScaleID >= m_Tracks(nTrackID).Scales.Count Then nScaleID = m_Tracks(nTrackID).Scales.Count - 1
        rcTrack = m_Tracks(nTrackID).Rect
        rcClient = m_Tracks(nTrackID).ClientRect
        rcClip = rcClient

        ' The clip is narrowed only when the requested start/stop range differs from the full
        ' display range. Example with direction 0, track Top 0, Height 200, display 0..100, start
        ' 20, stop 60: Y = 200 - 200*80/100 = 40 and Height = 200 - 200*40/100 - 40 = 80, so only
        ' rows 40..120 are painted.
        If ((nStartValue <> nXDispMin) Or (nStopValue <> nXDispMax)) Then
            If m_Direction = 0 Then
                rcClip.Y = rcTrack.Bottom - rcTrack.Height * (nXDispMax - nStartValue) / nDisplayXWindow
                rcClip.Height = rcTrack.Bottom - rcTrack.Height * (nXDispMax - nStopValue) / nDisplayXWindow - rcClip.Top
            Else
                rcClip.Y = rcTrack.Top + rcTrack.Height * (nXDispMax - nStopValue) / nDisplayXWindow
                rcClip.Height = rcTrack.Top + rcTrack.Height * (nXDispMax - nStartValue) / nDisplayXWindow - rcClip.Top
            End If
            ' Keeps the narrowed clip inside the track's client area, so borders drawn around the
            ' track are not painted over.
            If rcClip.Top < rcClient.Top Then rcClip.Y = rcClient.Top
            If rcClip.Bottom > rcClient.Bottom Then rcClip.Height = rcClient.Bottom - rcClip.Top
        End If
        ' Everything drawn below is cut to this rectangle. The clip is removed again after the
        ' loop.
        g.SetClip(rcClip)

        rcRect = rcTrack
        ' StartPos and StopPos are fractions of the track width measured from its right edge.
        ' Example with Right 300, Width 200, StartPos 0.25, StopPos 0.75: the positions are 250
        ' and 150, they are swapped, and the band becomes X 150, Width 100.
        nStartXPos = rcTrack.Right - CInt(m_Tracks(nTrackID).Scales(nScaleID).StartPos * rcTrack.Width)
        nStopXPos = rcTrack.Right - CInt(m_Tracks(nTrackID).Scales(nScaleID).StopPos * rcTrack.Width)
        If nStartXPos > nStopXPos Then
            Swap(nStartXPos, nStopXPos)
        End If
        rcRect.X = nStartXPos
        rcRect.Width = nStopXPos - nStartXPos

        With m_Tracks(nTrackID).Scales(nScaleID)
            nYDataType = .DataType
            bInvert = .Invert
            ' A nonzero DataType passes the display bounds, every sample value and the set point
            ' through MyLog10. The pixel mapping is then linear in log space.
            If nYDataType = 0 Then
                nMinYValue = .DisplayMin
                nMaxYValue = .DisplayMax
            Else
                nMinYValue = MyLog10(.DisplayMin)
                nMaxYValue = MyLog10(.DisplayMax)
            End If
            nDisplayYWindow = nMaxYValue - nMinYValue
        End With

        With m_Vars(nVarID)
            nGraphType = .GraphType
            nLineColor = .LineColor
            bAreaFill = .AreaFill
            nSetPointValue = .SetPointValue
            nLineWidth = .LineWidth
            nPointShape = .PointShape
            nPointSize = .PointSize
            nPointFillStartColor = .PointFillStartColor
            nPointFillEndColor = .PointFillEndColor
            nPointGradientMode = .PointGradientMode
            nPointBorderWidth = .PointBorderWidth
            nPointBorderColor = .PointBorderColor
            nPointShadowWidth = .PointShadowWidth
        End With
        ' The set point is converted like the data, then placed on the horizontal axis. It is the
        ' baseline for area fills and target bars. Example with band 150..250 and display 0..100:
        ' set point 25, not inverted, gives X = 250 - 75*100/100 = 175.
        If nYDataType <> 0 Then nSetPointValue = MyLog10(nSetPointValue)
        If Not bInvert Then
            X = rcRect.Right - (nMaxYValue - nSetPointValue) * rcRect.Width / nDisplayYWindow
        Else
            X = rcRect.Left + (nMaxYValue - nSetPointValue) * rcRect.Width / nDisplayYWindow
        End If
        ' Clamps the baseline into the band, so a set point outside the display range sits on the
        ' nearer edge.
        If X < rcRect.Left Then X = rcRect.Left
        If X > rcRect.Right Then X = rcRect.Right

        ' Pens below use at least width 1 even when the line itself is switched off with width 0.
        If nLineWidth > 0 Then
            nLinePointBorderWidth = nLineWidth
        Else
            nLinePointBorderWidth = 1
        End If

        ' IsGap1 starts False and is only changed inside the IsGap2 test. If IsBrokenVar returns
        ' False, no segment is treated as a gap. Otherwise the gap is decided by IsBrokenX on the
        ' previous sample's X.
        IsGap2 = IsBrokenVar(nVarID)
        GetMinMaxBufIndex(nVarID)
        ' The loop bounds mi_MinBufIndex and mi_MaxBufIndex are read right after
        ' GetMinMaxBufIndex(nVarID).
        For nBufIndex = mi_MinBufIndex To mi_MaxBufIndex
            ' Logical index to ring-buffer slot. A single subtraction of m_BufferSize assumes the
            ' sum stays below twice the buffer size. Example with size 1000, offset 990, index 15:
            ' slot 1004 becomes slot 4.
            nPreviousBufIndex = mi_BufOffset + nBufIndex - 1
            If (nPreviousBufIndex > m_BufferSize - 1) Then nPreviousBufIndex = nPreviousBufIndex - m_BufferSize

            ' The first sample has no predecessor, so the previous-point values are read only from
            ' the second iteration on.
            If nBufIndex > mi_MinBufIndex Then
                If m_XDataType = 0 Then
                    nPreviousXData = mi_XDataBuf(nPreviousBufIndex, nVarID)
                Else
                    nPreviousXData = MyLog10(mi_XDataBuf(nPreviousBufIndex, nVarID))
                End If
                If nYDataType = 0 Then
                    nPreviousYData = mi_YDataBuf(nPreviousBufIndex, nVarID)
                Else
                    nPreviousYData = MyLog10(mi_YDataBuf(nPreviousBufIndex, nVarID))
                End If
                IsVXDisp2 = ((nPreviousXData >= nXDispMin) And (nPreviousXData <= nXDispMax))
                If IsGap2 Then IsGap1 = IsBrokenX(mi_XDataBuf(nPreviousBufIndex, nVarID))
            End If
            nCurrentBufIndex = mi_BufOffset + nBufIndex
            If (nCurrentBufIndex > m_BufferSize - 1) Then nCurrentBufIndex = nCurrentBufIndex - m_BufferSize
            If m_XDataType = 0 Then
                nCurrentXData = mi_XDataBuf(nCurrentBufIndex, nVarID)
            Else
                nCurrentXData = MyLog10(mi_XDataBuf(nCurrentBufIndex, nVarID))
            End If
            If nYDataType = 0 Then
                nCurrentYData = mi_YDataBuf(nCurrentBufIndex, nVarID)
            Else
                nCurrentYData = MyLog10(mi_YDataBuf(nCurrentBufIndex, nVarID))
            End If

            IsVXDisp1 = ((nCurrentXData >= nXDispMin) And (nCurrentXData <= nXDispMax))
            If nBufIndex > mi_MinBufIndex Then
                ' True when the segment jumps across the whole display range. Example with display
                ' 20..60, previous 10, current 80: neither end is visible, but the line through
                ' the window must still be drawn.
                IsCrossVisible = (nPreviousXData < nXDispMin) And (nCurrentXData > nXDispMax) Or (nCurrentXData < nXDispMin) And (nPreviousXData > nXDispMax)
            End If
            ';如果上一点或目前点在显示区内，或(上一点在区间左方且目前点在区间右方)或(目前点在区间左方且上一点在区间右方)
            If IsVXDisp2 Or IsVXDisp1 Or IsCrossVisible Then
                'if not the first visible point in the X display range then
                If nBufIndex > mi_MinBufIndex Then
                    ' With direction 0 the largest X data sits at the bottom. Otherwise it sits at
                    ' the top. Example with rcRect 0..200, display 0..100, X 75: direction 0 gives
                    ' 200 - 200*25/100 = 150, and the other direction gives 50.
                    If m_Direction = 0 Then
                        nPreviousY = rcRect.Bottom - rcRect.Height * (nXDispMax - nPreviousXData) / nDisplayXWindow
                    Else
                        nPreviousY = rcRect.Top + rcRect.Height * (nXDispMax - nPreviousXData) / nDisplayXWindow
                    End If
                    If Not bInvert Then
                        ' Not inverted puts DisplayMax at the right edge, inverted puts it at the
                        ' left. Example with band 150..250, display 0..100, value 40: not inverted
                        ' gives 250 - 100*60/100 = 190, inverted gives 150 + 60 = 210.
                        nPreviousX = rcRect.Right - rcRect.Width * (nMaxYValue - nPreviousYData) / nDisplayYWindow
                    Else
                        nPreviousX = rcRect.Left + rcRect.Width * (nMaxYValue - nPreviousYData) / nDisplayYWindow
                    End If
                End If
                If m_Direction = 0 Then
                    nCurrentY = rcRect.Bottom - rcRect.Height * (nXDispMax - nCurrentXData) / nDisplayXWindow
                Else
                    nCurrentY = rcRect.Top + rcRect.Height * (nXDispMax - nCurrentXData) / nDisplayXWindow
                End If
                If Not bInvert Then
                    nCurrentX = rcRect.Right - rcRect.Width * (nMaxYValue - nCurrentYData) / nDisplayYWindow
                Else
                    nCurrentX = rcRect.Left + rcRect.Width * (nMaxYValue - nCurrentYData) / nDisplayYWindow
                End If

                Select Case nGraphType
                    Case 0 '*--------------------------------I.Draw point or line graph------------------------------------------------
                        ' A lone first sample is shown as a small square in the line color, as
                        ' wide as the line, plus its marker when a shape is set.
                        If nBufIndex = mi_MinBufIndex Then
                            If nLineWidth > 0 Then 'draw a vertical unconnected linear graph
                                DrawPoint(g, 1, nLineWidth, nLineColor, nLineColor, 0, 0, nLineColor, nCurrentX, nCurrentY)
                            End If
                            If nPointShape > 0 Then
                                ' The shadow is drawn first in translucent black, offset right and
                                ' down, so the real marker painted afterwards covers most of it.
                                If nPointShadowWidth > 0 Then
                                    DrawPoint(g, nPointShape, nPointSize, Color.FromArgb(96, Color.Black), _
                                        Color.FromArgb(96, Color.Black), 0, nPointBorderWidth, Color.FromArgb(96, Color.Black), nCurrentX + nPointShadowWidth, nCurrentY + nPointShadowWidth)
                                End If
                                DrawPoint(g, nPointShape, nPointSize, nPointFillStartColor, _
                                    nPointFillEndColor, nPointGradientMode, nPointBorderWidth, nPointBorderColor, nCurrentX, nCurrentY)
                            End If
                        Else
                            ' The fill is a quadrilateral between the set-point baseline X and the
                            ' segment, from the previous row to the current row.
                            If (Not IsGap1) And bAreaFill Then                 'if fill the vertical area.
                                p(0).Y = nPreviousY
                                p(0).X = X
                                p(1).Y = nPreviousY
                                p(1).X = nPreviousX
                                p(2).Y = nCurrentY
                                p(2).X = nCurrentX
                                p(3).Y = nCurrentY
                                p(3).X = X
                                ' Skipped when both segment ends lie on the baseline, because the
                                ' polygon would have no area.
                                If (p(1).X <> p(0).X) Or (p(2).X <> p(0).X) Then
                                    If nPointGradientMode = 0 Then
                                        Using fillBrush As New SolidBrush(nPointFillStartColor)
                                            g.FillPolygon(fillBrush, p)
                                        End Using
                                    Else
                                        gp.AddPolygon(p)
                                        rcVar = Rectangle.Truncate(gp.GetBounds)
                                        ' In gradient mode 1 the gradient bounds are stretched to
                                        ' the whole scale band. The colors then depend on the
                                        ' horizontal position rather than on each segment's own
                                        ' extent.
                                        If nPointGradientMode = 1 Then
                                            rcVar.X = rcRect.Left
                                            rcVar.Width = rcRect.Width
                                        End If
                                        DrawGradientPath(g, gp, rcVar, nPointFillStartColor, nPointFillEndColor, nPointGradientMode)
                                        ' gp is reused for every segment, so it is emptied after
                                        ' each fill.
                                        gp.Reset()
                                    End If
                                End If
                            End If
                            ' The segment is drawn only when it is not a gap, the line width is
                            ' positive and the two ends are on different pixels.
                            If (Not IsGap1) And nLineWidth > 0 And ((nPreviousX <> nCurrentX) Or (nPreviousY <> nCurrentY)) Then
                                Using linePen As New Pen(nLineColor, nLinePointBorderWidth)
                                    g.DrawLine(linePen, nPreviousX, nPreviousY, nCurrentX, nCurrentY)
                                End Using
                            End If
                            ' Markers go at both ends of each segment. An interior sample is
                            ' marked twice, once as the current point and once as the previous
                            ' point of the next segment.
                            If nPointShape > 0 Then
                                If nPointShadowWidth > 0 Then
                                    DrawPoint(g, nPointShape, nPointSize, Color.FromArgb(96, Color.Black), _
                                        Color.FromArgb(96, Color.Black), 0, nPointBorderWidth, Color.FromArgb(96, Color.Black), nPreviousX + nPointShadowWidth, nPreviousY + nPointShadowWidth)
                                    DrawPoint(g, nPointShape, nPointSize, Color.FromArgb(96, Color.Black), _
                                        Color.FromArgb(96, Color.Black), 0, nPointBorderWidth, Color.FromArgb(96, Color.Black), nCurrentX + nPointShadowWidth, nCurrentY + nPointShadowWidth)
                                End If
                                DrawPoint(g, nPointShape, nPointSize, nPointFillStartColor, _
                                    nPointFillEndColor, nPointGradientMode, nPointBorderWidth, nPointBorderColor, nPreviousX, nPreviousY)
                                DrawPoint(g, nPointShape, nPointSize, nPointFillStartColor, _
                                    nPointFillEndColor, nPointGradientMode, nPointBorderWidth, nPointBorderColor, nCurrentX, nCurrentY)
                            End If
                        End If '*----------------------------End of I.------------------------------------------
                    ' Step graph: the previous value is held down to the current row, then the
                    ' trace moves across to the current value.
                    Case 1 '*-------------------------------II.Draw rectangular graph-----------------------------------------------
                        If nBufIndex = mi_MinBufIndex Then
                            If nLineWidth > 0 Then 'draw a start unconnected linear graph
                                DrawPoint(g, 1, nLineWidth, nLineColor, nLineColor, 0, 0, nLineColor, nCurrentX, nCurrentY)
                            End If
                        Else
                            If (Not IsGap1) And bAreaFill Then  'if fill the rectangular area.
                                p(0).Y = nPreviousY
                                p(0).X = X
                                p(1).Y = p(0).Y
                                p(1).X = nPreviousX
                                p(2).Y = nCurrentY
                                p(2).X = nPreviousX
                                p(3).Y = p(2).Y
                                p(3).X = X
                                ' The filled area uses only the previous value, so it is skipped
                                ' when that value lies on the baseline.
                                If (p(1).X <> p(0).X) Then
                                    If nPointGradientMode = 0 Then
                                        Using fillBrush As New SolidBrush(nPointFillStartColor)
                                            g.FillPolygon(fillBrush, p)
                                        End Using
                                    Else
                                        gp.AddPolygon(p)
                                        rcVar = Rectangle.Truncate(gp.GetBounds)
                                        If nPointGradientMode = 1 Then
                                            rcVar.X = rcRect.Left
                                            rcVar.Width = rcRect.Width
                                        End If
                                        DrawGradientPath(g, gp, rcVar, nPointFillStartColor, nPointFillEndColor, nPointGradientMode)
                                        gp.Reset()
                                    End If
                                End If
                            End If
                            ' Vertical leg at the previous value, then the horizontal jump to the
                            ' current value on the current row.
                            If (Not IsGap1) And (nLineWidth > 0) And ((nPreviousX <> nCurrentX) Or (nPreviousY <> nCurrentY)) Then
                                g.DrawLine(New Pen(nLineColor, nLinePointBorderWidth), nPreviousX, nPreviousY, nPreviousX, nCurrentY)
                                g.DrawLine(New Pen(nLineColor, nLinePointBorderWidth), nPreviousX, nCurrentY, nCurrentX, nCurrentY)
                            End If
                        End If '*----------------------------End of II.-----------------------------------------------
                    Case 2 '*----------------------------------III.Draw digital graph------------------------------------------
                        ' Digital graph: the raw stored value, not its log, is tested against 0.
                        ' Zero places the trace 10 px inside the left edge and any other value
                        ' places it 10 px inside the right edge; inversion swaps the sides.
                        If (Not IsGap1) And (nLineWidth > 0) Then
                            'In ths staircase graph, the first unconnected graph point is the same as the first connected graph point.
                            If mi_YDataBuf(nCurrentBufIndex, nVarID) = 0 Then
                                nCurrentX = rcRect.Left + 10
                                If bInvert = True Then nCurrentX = rcRect.Right - 10
                            Else
                                nCurrentX = rcRect.Right - 10
                                If bInvert = True Then nCurrentX = rcRect.Left + 10
                            End If
                            ' The first sample only gets the small square, because there is
                            ' nothing to join it to.
                            If nBufIndex = mi_MinBufIndex Then
                                DrawPoint(g, 1, nLineWidth, nLineColor, nLineColor, 0, 0, nLineColor, nCurrentX, nCurrentY)
                            Else
                                If mi_YDataBuf(nPreviousBufIndex, nVarID) = 0 Then
                                    nPreviousX = rcRect.Left + 10
                                    If bInvert = True Then nPreviousX = rcRect.Right - 10
                                Else
                                    nPreviousX = rcRect.Right - 10
                                    If bInvert = True Then nPreviousX = rcRect.Left + 10
                                End If
                                If (nPreviousX <> nCurrentX) Or (nPreviousY <> nCurrentY) Then
                                    ' When the state is unchanged, a single vertical line is
                                    ' drawn. When it changed, a vertical leg at the old side is
                                    ' drawn and then a horizontal jump on the current row.
                                    If nCurrentX = nPreviousX Then
                                        g.DrawLine(New Pen(nLineColor, nLinePointBorderWidth), nPreviousX, nPreviousY, nCurrentX, nCurrentY)
                                    Else
                                        g.DrawLine(New Pen(nLineColor, nLinePointBorderWidth), nPreviousX, nPreviousY, nPreviousX, nCurrentY)
                                        g.DrawLine(New Pen(nLineColor, nLinePointBorderWidth), nPreviousX, nCurrentY, nCurrentX, nCurrentY)
                                    End If
                                End If
                            End If
                        End If '*-----------------------End of III.---------------------------------------
                    Case 3 'IV.Draw Target graph
                        ' Target bars share the code after the label, which the other graph types
                        ' skip through Continue For.
                        GoTo labDrawTarget
                End Select
                Continue For

labDrawTarget:
                ' The bar runs horizontally from the baseline X to the current value and is
                ' nPointSize tall, centred on the current row. Points 0 and 2 hold opposite
                ' corners, and points 1 and 3 copy them.
                p(0).Y = nCurrentY - nPointSize / 2
                p(0).X = X
                p(2).Y = p(0).Y + nPointSize
                p(2).X = nCurrentX
                p(1) = p(0)
                p(3) = p(2)
                ' No bar is drawn when the value equals the set point.
                If p(2).X <> p(0).X Then
                    rcVar = GetRectByPt(p)
                    If nPointGradientMode = 0 Then
                        g.FillRectangle(New SolidBrush(nPointFillStartColor), rcVar)
                        If nPointBorderWidth > 0 Then
                            g.DrawRectangle(New Pen(nPointBorderColor, nPointBorderWidth), rcVar)
                        End If
                    Else
                        ' In gradient modes the shadow rectangle is filled and outlined first,
                        ' offset by the shadow width. The path is then reset before the real bar
                        ' is added.
                        If nPointShadowWidth > 0 Then
                            rcShadow = rcVar
                            rcShadow.X = rcVar.X + nPointShadowWidth
                            rcShadow.Y = rcVar.Y + nPointShadowWidth
                            gp.AddRectangle(rcShadow)
                            DrawGradientPath(g, gp, rcShadow, Color.FromArgb(96, Color.Black), Color.FromArgb(96, Color.Black), 0)
                            If nPointBorderWidth > 0 Then
                                g.DrawPath(New Pen(Color.FromArgb(96, Color.Black), nPointBorderWidth), gp)
                            End If
                            gp.Reset()
                        End If
                        gp.AddRectangle(rcVar)
                        ' In mode 1 the two colors are exchanged when the bar extends right of the
                        ' baseline, so the color order is mirrored about the set point.
                        If nPointGradientMode = 1 Then
                            If p(2).X < p(0).X Then
                                DrawGradientPath(g, gp, rcVar, nPointFillStartColor, nPointFillEndColor, nPointGradientMode)
                            Else
                                DrawGradientPath(g, gp, rcVar, nPointFillEndColor, nPointFillStartColor, nPointGradientMode)
                            End If
                        Else
                            DrawGradientPath(g, gp, rcVar, nPointFillStartColor, nPointFillEndColor, nPointGradientMode)
                        End If
                        If nPointBorderWidth > 0 Then
                            g.DrawPath(New Pen(nPointBorderColor, nPointBorderWidth), gp)
                        End If
                        gp.Reset()
                    End If
                End If
                ' After the bar, the previous and current values are joined with a line, except
                ' for the first sample and across gaps.
                If nBufIndex = mi_MinBufIndex Then Continue For
                If (Not IsGap1) And (nLineWidth > 0) And ((nPreviousX <> nCurrentX) Or (nPreviousY <> nCurrentY)) Then
                    g.DrawLine(New Pen(nLineColor, nLinePointBorderWidth), nPreviousX, nPreviousY, nCurrentX, nCurrentY)
                End If
            End If
        Next
        ' Removes the clip so later drawing on g is not limited to this variable's range.
        g.ResetClip()
        If Not gp Is Nothing Then
            gp.Dispose()
            gp = Nothing
        End If
    End Sub
    '*-------------------------------------------------------------------------------
    '*Name    : DrawPoint
    '*Purpose : Draw point shape in Graphic for given X,Y position.
    '*
    '*Inputs  : 1)g  2)nPointShape  3)nPointSize  4)nStartColor
    '           5)nEndColor  6)nGradientMode  7)nPointBorderWidth  8)nPointBorderColor
    '           9)X  10)Y
    '*Outputs :
    '*Note    : This function is only used to draw the point in graphic. The small square
    '           is also used to draw as the litter slider in the scroll bar.
    '*-------------------------------------------------------------------------------
    Private Sub DrawPoint(ByVal g As System.Drawing.Graphics, ByVal nPointShape As Integer, _
        ByVal nPointSize As Integer, ByVal nStartColor As System.Drawing.Color, ByVal nEndColor As System.Drawing.Color, _
        ByVal nGradientMode As Integer, ByVal nPointBorderWidth As Integer, ByVal nPointBorderColor As System.Drawing.Color, _
        ByVal X As Integer, ByVal Y As Integer)
        Dim rcPointRect As Rectangle
        Dim gp As Drawing2D.GraphicsPath

        ' The marker square is centred on X,Y. nPointSize / 2 is a Double and CInt rounds halves
        ' to even. Example with size 5 and X 100: 2.5 rounds to 2, so the square spans 98..103.
        rcPointRect.X = X - CInt(nPointSize / 2)
        rcPointRect.Y = Y - CInt(nPointSize / 2)
        rcPointRect.Width = nPointSize
        rcPointRect.Height = nPointSize
        ' Solid drawing is used when no gradient is asked for, and always for shapes 4 and 5,
        ' which are only strokes. This branch returns early; the other builds a path for a
        ' gradient fill.
        If nGradientMode = 0 Or nPointShape > 3 Then
            Select Case nPointShape
                Case 1  'square
                    g.FillRectangle(New SolidBrush(nStartColor), rcPointRect)
                    If nPointBorderWidth > 0 Then
                        g.DrawRectangle(New Pen(nPointBorderColor, nPointBorderWidth), rcPointRect)
                    End If
                Case 2  'circular
                    g.FillEllipse(New SolidBrush(nStartColor), rcPointRect)
                    If nPointBorderWidth > 0 Then
                        g.DrawEllipse(New Pen(nPointBorderColor, nPointBorderWidth), rcPointRect)
                    End If
                Case 3, 4  'diamond or cross shape
                    ' The diamond's vertices are the midpoints of the square's sides. The cross
                    ' joins the left and right midpoints, and the top and bottom midpoints.
                    Static p(3) As Point
                    p(0).X = rcPointRect.X
                    p(0).Y = Y
                    p(1).X = X
                    p(1).Y = rcPointRect.Y
                    p(2).X = rcPointRect.Right
                    p(2).Y = Y
                    p(3).X = X
                    p(3).Y = rcPointRect.Bottom
                    If nPointShape = 3 Then
                        g.FillPolygon(New SolidBrush(nStartColor), p)
                        If nPointBorderWidth > 0 Then
                            g.DrawPolygon(New Pen(nPointBorderColor, nPointBorderWidth), p)
                        End If
                    ElseIf nPointShape = 4 Then
                        ' The cross and the x shape are drawn only with the border color and
                        ' width. The fill colors are not used for them.
                        g.DrawLine(New Pen(nPointBorderColor, nPointBorderWidth), p(0), p(2))
                        g.DrawLine(New Pen(nPointBorderColor, nPointBorderWidth), p(1), p(3))
                    End If
                Case 5  'x shape
                    g.DrawLine(New Pen(nPointBorderColor, nPointBorderWidth), rcPointRect.X, rcPointRect.Y, rcPointRect.Right, rcPointRect.Bottom)
                    g.DrawLine(New Pen(nPointBorderColor, nPointBorderWidth), rcPointRect.X, rcPointRect.Bottom, rcPointRect.Right, rcPointRect.Top)
            End Select
            Exit Sub
        Else
            gp = New Drawing2D.GraphicsPath
        End If

        ' Only shapes 1 to 3 add a figure to the path. The gradient is laid over the marker
        ' square, and the border is stroked along the same path.
        Select Case nPointShape
            Case 1  'square
                gp.AddRectangle(rcPointRect)
            Case 2  'circular
                gp.AddEllipse(rcPointRect)
            Case 3  'diamond shape
                Dim tmpP(3) As Point
                tmpP(0).X = rcPointRect.X
                tmpP(0).Y = Y
                tmpP(1).X = X
                tmpP(1).Y = rcPointRect.Y
                tmpP(2).X = rcPointRect.Right
                tmpP(2).Y = Y
                tmpP(3).X = X
                tmpP(3).Y = rcPointRect.Bottom
                gp.AddPolygon(tmpP)
        End Select
        DrawGradientPath(g, gp, rcPointRect, nStartColor, nEndColor, nGradientMode)
        If nPointBorderWidth > 0 Then
            g.DrawPath(New Pen(nPointBorderColor, nPointBorderWidth), gp)
        End If
        If Not gp Is Nothing Then
            gp.Dispose()
            gp = Nothing
        End If
    End Sub
    '*-----------------------------------------------------------------------------
    '*Name    : SaveDataToBuf
    '*Purpose : First to save value and XData to temp buffer when timer1_tick event is triggered, 
    '           then copy data to global buffer prior to every pan animation. If Pause state is isuing,
    '           then save data to global buffer only.  
    '*Inputs  : 1)nVarID  2)nXData  3)nYData
    '*Outputs :
    '*Note    : voff file and just begin to run, show variables and save data continuously in   
    '           global buffer,until mi_minBufIndex equal m_BufferSize-1, save data in temp
    '           buffer. Else if voff file is running for long time, all buffers are full data 
    '*-----------------------------------------------------------------------------
    Private Sub SaveDataToBuf(ByVal nVarID As Integer, ByVal nXData As Double, ByVal nYData As Double)
        ' Stores one sample of variable nVarID. The variable's index selects the column in each
        ' two-dimensional buffer.
        Dim varItem As VarItem
        varItem = m_Vars(nVarID)
        ' While paused, samples go only to the temp buffers and mi_tmpXMax. The main buffers and
        ' m_XMax, which the drawing and PrintDigital read, are left unchanged.
        If m_Pause = False Then
            ' Ring-buffer write: the index wraps to 0 at m_BufferSize and the full flag is set.
            ' Example with size 500: after 500 writes the index is 500, so the 501st write sets
            ' the flag, fills slot 0 and leaves the index at 1.
            If varItem.m_BufIndex >= m_BufferSize Then
                varItem.m_IsBufferFull = True 'the buffer is full flag
                varItem.m_BufIndex = 0  'reset m_BufIndex so that write data from start position
            End If
            mi_YDataBuf(varItem.m_BufIndex, nVarID) = nYData
            mi_XDataBuf(varItem.m_BufIndex, nVarID) = nXData
            varItem.LastX = nXData
            varItem.m_BufIndex = varItem.m_BufIndex + 1
            ' m_XMax only grows here. It tracks the largest X data received.
            If nXData > m_XMax Then m_XMax = nXData
        Else
            ' Same wrap rule as the main buffers, applied to the temp index and its own full flag.
            If varItem.m_tmpBufIndex >= m_BufferSize Then
                varItem.m_tmpIsBufferFull = True
                varItem.m_tmpBufIndex = 0
            End If
            mi_tmpYDataBuf(varItem.m_tmpBufIndex, nVarID) = nYData
            mi_tmpXDataBuf(varItem.m_tmpBufIndex, nVarID) = nXData
            varItem.LastX = nXData
            varItem.m_tmpBufIndex = varItem.m_tmpBufIndex + 1
            If nXData > mi_tmpXMax Then mi_tmpXMax = nXData
        End If
    End Sub
    '*-----------------------------------------------------------------------------
    '*Name    : SetUpdateXDisplay
    '*Purpose : calculate the mi_XDisplayMax according new mi_XMin and memorize mi_rcLeftSld
    '           and mi_rcRightSld's offset from the start position of track,if the size of track
    '           change, calculate the current offset and set the mi_XDisplayMin and mi_XDisplayMax
    '*Inputs  :
    '*Outputs :
    '*Note    : Used by TickEvent
    '*-----------------------------------------------------------------------------
    Private Sub SetUpdateXDisplay()
        Dim rcLastTrack As Rectangle
        Dim nXDisplayWindow As Double

        'set mi_XMin and mi_bufXMin has been set 
        If GetIsVarBufferFull() Then m_XMin = GetXMin()
        'X_Convert(True) is between m_XDataType and gotta one of variables' TimeBase(0 or 1) as common type ,
        'then decide real Data Type to convert. If yes m_XDataType=0 and one of variables' TimeBase=1, then
        'convert X value to the two relative log value; else m_XDataType=1 and one of variables' TimeBase=0, 
        'also convert the X value; otherwise now that both the two are 0 or 1(log),does not covert value of
        'both into normal value.
        X_Convert(True)

        ' The window width is kept from the current display range, so the view keeps its size
        ' while the slider moves its upper end.
        nXDisplayWindow = mi_XDisplayMax - mi_XDisplayMin
        ' The slider pixels are measured against the last track, the same rectangle that
        ' LocateXSlider and SetXDisplaySld use.
        rcLastTrack = m_Tracks(m_Tracks.Count - 1).Rect
        If m_Orientation = 0 Then
            If m_Direction = 0 Then
                ' The right slider's centre gives the distance from the track's right end as a
                ' fraction of the track width. Example with range 0..1000, track 0..400, centre
                ' 300: max = 1000 - 1000*100/400 = 750. With a window of 200 the min becomes 550.
                mi_XDisplayMax = mi_XMax - (mi_XMax - mi_XMin) * _
                        (rcLastTrack.Right - (mi_RightSldDblLeft + mi_rcRightSld.Width / 2)) / rcLastTrack.Width
            Else
                ' In the other direction the left slider marks the display maximum, measured from
                ' the track's left edge.
                mi_XDisplayMax = mi_XMax - (mi_XMax - mi_XMin) * _
                    (mi_LeftSldDblLeft + mi_rcLeftSld.Width / 2 - rcLastTrack.Left) / rcLastTrack.Width
            End If
        Else
            ' Vertical layout uses the same mapping with Top, Bottom and Height in place of Left,
            ' Right and Width.
            If m_Direction = 0 Then
                mi_XDisplayMax = mi_XMax - (mi_XMax - mi_XMin) * _
                    (rcLastTrack.Bottom - (mi_RightSldDblTop + mi_rcRightSld.Height / 2)) / rcLastTrack.Height
            Else
                mi_XDisplayMax = mi_XMax - (mi_XMax - mi_XMin) * _
                        (mi_LeftSldDblTop + mi_rcLeftSld.Height / 2 - rcLastTrack.Top) / rcLastTrack.Height
            End If
        End If
        ' The clamps keep the display range inside mi_XMin..mi_XMax. Clamping the minimum does not
        ' move the maximum, so the window can shrink near the lower end.
        If mi_XDisplayMax > mi_XMax Then mi_XDisplayMax = mi_XMax
        mi_XDisplayMin = mi_XDisplayMax - nXDisplayWindow
        If mi_XDisplayMin < mi_XMin Then mi_XDisplayMin = mi_XMin
        ' Closes the X_Convert(True) bracket opened before the slider arithmetic.
        X_Convert(False)
    End Sub
    '*-----------------------------------------------------------------------------
    '*Name    : PrintDigital
    '*Purpose : display digital string of variables in digital type
    '*Inputs  : 1)g
    '*Outputs :
    '*Note    :
    '*-----------------------------------------------------------------------------
    Private Sub PrintDigital(ByVal g As System.Drawing.Graphics)
        Dim sDigit As String
        Dim nDigitX As Integer
        Dim nDigitY As Integer
        Dim nVarID As Integer
        Dim nLatestBufIndex As Integer
        Dim dblLastValue As Double

        ' Draws each variable's most recent displayed value as text.
        For nVarID = 0 To m_Vars.Count - 1
            ' GetDispLatestBufIndex gives the buffer slot whose value is shown.
            nLatestBufIndex = GetDispLatestBufIndex(nVarID)
            With m_Vars(nVarID)
                ' Shows 0 before the data buffers have been created.
                If mi_YDataBuf Is Nothing Then
                    dblLastValue = 0
                Else
                    dblLastValue = mi_YDataBuf(nLatestBufIndex, nVarID)
                End If
                ' Digital-type variables print as whole numbers. The others use m_DigitalFormat.
                If .GraphType = 2 Then
                    sDigit = Format(dblLastValue, "#0")
                Else
                    sDigit = Format(dblLastValue, m_DigitalFormat)
                End If
                ' DigitalX and DigitalY are fractions of the control size that give the text's
                ' centre. Example with Width 400, DigitalX 0.5 and text 40 wide: nDigitX = 200 -
                ' 20 = 180.
                nDigitX = .DigitalX * Me.Width - g.MeasureString(sDigit, m_DigitalFont).Width / 2
                nDigitY = .DigitalY * Me.Height - g.MeasureString(sDigit, m_DigitalFont).Height / 2
                g.DrawString(sDigit, m_DigitalFont, New SolidBrush(.DigitalColor), nDigitX, nDigitY)
            End With
        Next
    End Sub
    '*-----------------------------------------------------------------------------
    '*Name    : ResizeFunction
    '*Purpose : reset the track's size and the two sliders position and current displaying
    '           Min and Max value
    '*Inputs  :1)o
    '*Outputs :
    '*Note    : used by Paint objects
    '*-----------------------------------------------------------------------------
    Private Sub ResizeFunction()
        ' The layout routines below index the last track, so they need at least one.
        If m_Tracks.Count = 0 Then Exit Sub
        ' Order matters: LocateXSlider reads the new track rectangle, and SetXDisplaySld places
        ' the sliders along that rectangle.
        SetTrackRects()
        LocateXSlider()
        SetXDisplaySld()
    End Sub
    '*-----------------------------------------------------------------------------
    '*Name    : SetTrackRects
    '*Purpose : set ClientRect for each track according to format and m_Orientation
    '*Inputs  :1)o
    '*Outputs :
    '*Note    :
    '*-----------------------------------------------------------------------------
    Private Sub SetTrackRects()
        Dim trackItem As TrackItem
        Dim rcArea As Rectangle
        Dim rcTrack As Rectangle
        '(1)caluate all the track rects according to m_AreaLeft_ etc. 
        rcArea.X = Me.Width * m_AreaLeft
        rcArea.Width = Me.Width * m_AreaWidth
        rcArea.Y = Me.Height * m_AreaTop
        rcArea.Height = Me.Height * m_AreaHeight
        ' Horizontal layout stacks tracks top to bottom, with StartPos and StopPos as fractions of
        ' the area height. Example with area Y 20 and Height 200, StartPos 0.5, StopPos 1: Y = 120
        ' and Height = CInt(220) - 120 = 100. Taking the end edge as its own rounded value lets
        ' neighbouring tracks meet without gaps.
        If m_Orientation = 0 Then ' if Trend is horizontal
            For Each trackItem In m_Tracks
                rcTrack.X = rcArea.Left
                rcTrack.Width = rcArea.Width
                rcTrack.Y = rcArea.Y + rcArea.Height * trackItem.StartPos
                rcTrack.Height = CInt(rcArea.Y + rcArea.Height * trackItem.StopPos) - rcTrack.Y
                trackItem.Rect = rcTrack
            Next
        Else
            ' Vertical layout places tracks across the width, measured from the right edge.
            ' Example with area 0..300, StartPos 0, StopPos 0.5: X = 150 and Width = 300 - 150 =
            ' 150.
            For Each trackItem In m_Tracks
                rcTrack.X = rcArea.Right - rcArea.Width * trackItem.StopPos
                rcTrack.Width = CInt(rcArea.Right - rcArea.Width * trackItem.StartPos) - rcTrack.X
                rcTrack.Y = rcArea.Top
                rcTrack.Height = rcArea.Height
                trackItem.Rect = rcTrack
            Next
        End If
        '(2)Set the ClientRect property of all tracks respectively according to m_TrackBorder's value
        For Each trackItem In m_Tracks
            ' With a drawn border, the client area is inset 2 px at the left and top and ends 1 px
            ' before the right and bottom edges. Example with Rect X 10 and Width 100: the client
            ' area is X 12, Width 97.
            If m_TrackBorder = MySTTrackBorder.tbdDraw Then
                rcTrack = trackItem.Rect
                rcTrack.X = rcTrack.X + 2
                rcTrack.Width = rcTrack.Width - 3
                rcTrack.Y = rcTrack.Y + 2
                rcTrack.Height = rcTrack.Height - 3
                trackItem.ClientRect = rcTrack
            Else
                trackItem.ClientRect = trackItem.Rect
            End If
        Next
    End Sub
    '*-----------------------------------------------------------------------------
    '*Name    : LocateXSlider
    '*Purpose : locate the two x axis slider according to m_Orientation
    '*Inputs  :1)o
    '*Outputs :
    '*Note    :
    '*-----------------------------------------------------------------------------
    Private Sub LocateXSlider()
        Dim rcTrack As Rectangle
        ' Only the cross-axis position is set here: the sliders sit XTicOffset beyond the last
        ' track, below it when horizontal and to its left when vertical. SetXDisplaySld sets the
        ' position along the axis.
        rcTrack = m_Tracks(m_Tracks.Count - 1).Rect
        If m_Orientation = 0 Then    'if trend is horizontal
            mi_rcLeftSld.Height = 10
            mi_rcLeftSld.Width = 8
            mi_rcLeftSld.Y = rcTrack.Bottom + m_Tracks(m_Tracks.Count - 1).XTicOffset
            mi_rcRightSld.Height = 10
            mi_rcRightSld.Width = 8
            mi_rcRightSld.Y = mi_rcLeftSld.Top
        Else
            mi_rcLeftSld.Height = 8
            mi_rcLeftSld.Width = 10
            mi_rcLeftSld.X = rcTrack.Left - m_Tracks(m_Tracks.Count - 1).XTicOffset - mi_rcLeftSld.Width
            mi_rcRightSld.Height = 8
            mi_rcRightSld.Width = 10
            mi_rcRightSld.X = mi_rcLeftSld.Left
        End If
    End Sub
    '*-----------------------------------------------------------------------------
    '*Name    : SetXDisplaySld
    '*Purpose : set displaysld property by convert mi_xmin,mi_xmax,and mi_XDisplayMin or mi_XDisplayMax
    '           to current dispaly area range
    '*Inputs  :
    '*Outputs :
    '*Note    : Used by trackchanged event and timer tick event
    '*-----------------------------------------------------------------------------
    Private Sub SetXDisplaySld()
        ' Any exception in this routine jumps to the end, leaving the slider rectangles where they
        ' were.
        On Error GoTo NotSetSld
        X_Convert(True)
        Dim rcTrack As Rectangle
        rcTrack = m_Tracks(m_Tracks.Count - 1).Rect
        If m_Orientation = 0 Then 'if trend is horizontal
            If m_Direction = 0 Then
                ' Maps the display minimum to the left slider's centre, then subtracts half the
                ' slider width to get its left edge. Example with track 0..400, range 0..1000, min
                ' 250, slider width 8: 100 - 4 = 96.
                mi_LeftSldDblLeft = rcTrack.Left + rcTrack.Width * (mi_XDisplayMin - mi_XMin) / (mi_XMax - mi_XMin) - mi_rcLeftSld.Width / 2
                ' The raw position is always kept, but the rectangle moves only when the position
                ' is not left of the track start and not negative.
                If mi_LeftSldDblLeft >= rcTrack.Left - mi_rcLeftSld.Width / 2 And mi_LeftSldDblLeft >= 0 Then mi_rcLeftSld.X = mi_LeftSldDblLeft
                ' The right slider is measured back from the track's right end. With display max
                ' 750 in the example above: 400 - 400*250/1000 - 4 = 296, which is centre 300, the
                ' inverse of SetUpdateXDisplay.
                mi_RightSldDblLeft = rcTrack.Right - rcTrack.Width * (mi_XMax - mi_XDisplayMax) / (mi_XMax - mi_XMin) - mi_rcRightSld.Width / 2
                If mi_RightSldDblLeft <= rcTrack.Right - mi_rcRightSld.Width / 2 And mi_RightSldDblLeft >= 0 Then mi_rcRightSld.X = mi_RightSldDblLeft
            Else
                ' In the other direction the roles swap: the left slider marks the display maximum
                ' and the right slider marks the minimum.
                mi_LeftSldDblLeft = rcTrack.Left + rcTrack.Width * (mi_XMax - mi_XDisplayMax) / (mi_XMax - mi_XMin) - mi_rcLeftSld.Width / 2
                If mi_LeftSldDblLeft >= rcTrack.Left - mi_rcLeftSld.Width / 2 And mi_LeftSldDblLeft >= 0 Then mi_rcLeftSld.X = mi_LeftSldDblLeft
                mi_RightSldDblLeft = rcTrack.Right - rcTrack.Width * (mi_XDisplayMin - mi_XMin) / (mi_XMax - mi_XMin) - mi_rcRightSld.Width / 2
                If mi_RightSldDblLeft <= rcTrack.Right - mi_rcRightSld.Width / 2 And mi_RightSldDblLeft >= 0 Then mi_rcRightSld.X = mi_RightSldDblLeft
            End If
        Else
            ' Vertical layout repeats the same arithmetic along Top, Bottom and Height.
            If m_Direction = 0 Then
                mi_LeftSldDblTop = rcTrack.Top + rcTrack.Height * (mi_XDisplayMin - mi_XMin) / (mi_XMax - mi_XMin) - mi_rcLeftSld.Height / 2
                If mi_LeftSldDblTop >= rcTrack.Top - mi_rcLeftSld.Height / 2 And mi_LeftSldDblTop >= 0 Then mi_rcLeftSld.Y = mi_LeftSldDblTop
                mi_RightSldDblTop = rcTrack.Bottom - rcTrack.Height * (mi_XMax - mi_XDisplayMax) / (mi_XMax - mi_XMin) - mi_rcRightSld.Height / 2
                If mi_RightSldDblTop <= rcTrack.Bottom - mi_rcRightSld.Height / 2 And mi_RightSldDblTop >= 0 Then mi_rcRightSld.Y = mi_RightSldDblTop
            Else
                mi_LeftSldDblTop = rcTrack.Top + rcTrack.Height * (mi_XMax - mi_XDisplayMax) / (mi_XMax - mi_XMin) - mi_rcLeftSld.Height / 2
                If mi_LeftSldDblTop >= rcTrack.Top - mi_rcLeftSld.Height / 2 And mi_LeftSldDblTop >= 0 Then mi_rcLeftSld.Y = mi_LeftSldDblTop
                mi_RightSldDblTop = rcTrack.Bottom - rcTrack.Height * (mi_XDisplayMin - mi_XMin) / (mi_XMax - mi_XMin) - mi_rcRightSld.Height / 2
                If mi_RightSldDblTop <= rcTrack.Bottom - mi_rcRightSld.Height / 2 And mi_RightSldDblTop >= 0 Then mi_rcRightSld.Y = mi_RightSldDblTop
            End If
        End If
NotSetSld:
    End Sub
#End Region
End Class
