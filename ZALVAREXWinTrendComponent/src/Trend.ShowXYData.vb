' Paints the trend curves of the Trend control's X-Y chart onto a Graphics surface. ShowXYData
' picks scroll or sweep display from m_DisplayMode and afterwards refreshes per-variable
' statistics. Scroll mode draws every variable once over the whole X window. Sweep mode works in
' pages one window span wide. It draws the current page up to the largest last X from GetMaxLastX.
' Once that reaches the window maximum, it also draws the tail of the previous page, then paints a
' sweep line across every track. HShowXYDataSingle draws one variable in horizontal orientation:
' it clips to the requested X band, maps ring-buffer samples to pixels on the variable's track and
' scale, and draws lines, steps, two-level traces or bars.
Imports System
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports System.Drawing.Design
Imports ZALVAREX.Win.TrendComponent.Design
Imports System.Drawing.Drawing2D
Imports System.ComponentModel.Design.Serialization

Partial Public Class Trend
    Inherits UserControl

    ''' <summary>
    ''' Entry point for painting the data. Nothing is drawn when there are no variables or at design
    ''' time. Statistics are recomputed after drawing, over m_XDisplayMin to m_XDisplayMax.
    ''' </summary>
    Private Sub ShowXYData(ByVal g As Graphics)
        ' Static, so it keeps its value between calls, but the For loop reassigns it before each
        ' use.
        Static i As Integer

        If m_Vars.Count <= 0 Then Exit Sub
        If Me.DesignMode = True Then Exit Sub

        ' m_DisplayMode 0 selects scroll display; any other value selects sweep display.
        If m_DisplayMode = 0 Then
            ShowScrollXY(g)
        Else
            ShowSweepXY(g)
        End If

        '2003/06/21 Add 顯示各資料軌統計資料
        If m_StatEnabled = True Then
            ' Exiting here skips only the statistics, because the drawing above has already
            ' finished.
            If mi_YDataBuf Is Nothing Then Exit Sub
            For i = 0 To m_Vars.Count - 1
                GetVisibleStatistic(i, m_XDisplayMin, m_XDisplayMax)
            Next
        End If
    End Sub

    ''' <summary>
    ''' In scroll mode the X window and the drawing band are the same range, so HShowXYDataSingle
    ''' keeps its clip at the track's full client rectangle.
    ''' </summary>
    Private Sub ShowScrollXY(ByVal g As Graphics)
        Dim nVarID As Integer                        '物理資料軌編號

        For nVarID = 0 To m_Vars.Count - 1
            ' m_Orientation 0 draws horizontally with HShowXYDataSingle; any other value uses
            ' VShowXYDataSingle with the same arguments.
            If m_Orientation = 0 Then
                HShowXYDataSingle(g, nVarID, mi_XDisplayMin, mi_XDisplayMax, mi_XDisplayMin, mi_XDisplayMax)
            Else
                VShowXYDataSingle(g, nVarID, mi_XDisplayMin, mi_XDisplayMax, mi_XDisplayMin, mi_XDisplayMax)
            End If 'If m_Orientation = 0 Then

        Next 'For nVarID = 0 To m_Vars.Count - 1
    End Sub

    Private Sub ShowSweepXY(ByVal g As Graphics)
        ' These Static values persist between calls, but each is assigned in this call before it
        ' is read.
        Static d_XDispMin, d_XDispMax, g_StartValue, g_StopValue As Double
        Static nVarID As Integer                        '資料軌編號，Index從零開始

        ' mi_InitXMin stays linear; on a log X axis it is taken as log10 here, as X_Convert takes
        ' the display limits.
        Dim nInitXMin As Double = mi_InitXMin
        If m_XDataType > 0 Then nInitXMin = MyLog10(mi_InitXMin)
        'Sweep模式用
        mi_SpanValue = (mi_XDisplayMax - nInitXMin) / (mi_XDisplayMax - mi_XDisplayMin)
        ' mi_SpanValue first holds how many window spans fit between nInitXMin and mi_XDisplayMax.
        ' It then becomes the start of the page that holds mi_XDisplayMax. A fractional count is
        ' truncated; an exact count steps back one page, so the maximum sits at a page's right end
        ' instead of opening an empty page. Example: init 0, span 50, max 160 gives 3.2, so the
        ' page starts at 150; max 150 gives exactly 3, so the page starts at 100.
        If Fix(mi_SpanValue) < mi_SpanValue Then
            mi_SpanValue = nInitXMin + Fix(mi_SpanValue) * (mi_XDisplayMax - mi_XDisplayMin)
        Else
            mi_SpanValue = nInitXMin + (Fix(mi_SpanValue) - 1) * (mi_XDisplayMax - mi_XDisplayMin)
        End If

        ' The current page spans d_XDispMin to d_XDispMax. The drawing band runs from the page
        ' start to the last X, capped at mi_XDisplayMax. Example: page 150 to 200 with max 160
        ' gives band 150 to 160.
        d_XDispMin = mi_SpanValue
        d_XDispMax = d_XDispMin + (mi_XDisplayMax - mi_XDisplayMin)
        g_StartValue = d_XDispMin
        g_StopValue = GetMaxLastX()
        If g_StopValue >= mi_XDisplayMax Then g_StopValue = mi_XDisplayMax

        ' The first pass draws the part of the current page already swept, on the near side of the
        ' sweep line.
        For nVarID = 0 To m_Vars.Count - 1
            'Sweep模式用
            If m_Orientation = 0 Then
                HShowXYDataSingle(g, nVarID, d_XDispMin, d_XDispMax, g_StartValue, g_StopValue)
            Else
                VShowXYDataSingle(g, nVarID, d_XDispMin, d_XDispMax, g_StartValue, g_StopValue)
            End If
        Next 'For nVarID = 0 To m_Vars.Count - 1

        '顯示不可見範圍
        If g_StopValue = mi_XDisplayMax Then
            ' When the band has reached mi_XDisplayMax, the rest of the track shows the previous
            ' page. Its window ends where the current page starts, and its band runs from one span
            ' before mi_XDisplayMax up to that end. Example: page 150 to 200 and max 160 give a
            ' window of 100 to 150 and a band of 110 to 150. With direction 0 and a 500-pixel
            ' track, that band fills pixels 100 to 500, beyond the sweep line.
            d_XDispMax = mi_SpanValue   '更換Start與Stop
            d_XDispMin = d_XDispMax - (mi_XDisplayMax - mi_XDisplayMin)
            g_StartValue = mi_XDisplayMax - (mi_XDisplayMax - mi_XDisplayMin)
            g_StopValue = d_XDispMax

            For nVarID = 0 To m_Vars.Count - 1
                'Sweep模式用
                If m_Orientation = 0 Then
                    HShowXYDataSingle(g, nVarID, d_XDispMin, d_XDispMax, g_StartValue, g_StopValue)
                Else
                    VShowXYDataSingle(g, nVarID, d_XDispMin, d_XDispMax, g_StartValue, g_StopValue)
                End If
            Next 'For nVarID = 0 To m_Vars.Count - 1
        End If

        ' The current page window is restored because the sweep line is placed on it, not on the
        ' previous page.
        d_XDispMin = mi_SpanValue   '還原
        d_XDispMax = d_XDispMin + (mi_XDisplayMax - mi_XDisplayMin)

        Static rcTrack As Rectangle                   '資料軌位置大小
        Static rcClient As Rectangle                  '資料軌顯示區域
        Static rcLine As Rectangle

        ' The sweep value is capped like the drawing band, so the line sits where the current
        ' page's trace ends.
        mi_SweepValue = GetMaxLastX() '取Sweep Line最後X位置
        If mi_SweepValue >= mi_XDisplayMax Then mi_SweepValue = mi_XDisplayMax

        ' The line's position along X is computed once, from track 0. The same position is then
        ' used for every track.
        rcTrack = m_Tracks(0).Rect
        rcClient = m_Tracks(0).ClientRect

        If m_Orientation = 0 Then
            If m_Direction = 0 Then
                ' This centres the line on the sweep value, measuring from the left for direction
                ' 0 and from the right otherwise. Example: track left 0, width 500, page 150 to
                ' 200, sweep 160, line width 4: 0 + 500*10/50 - 2 = 98. The Double result becomes
                ' an Integer on assignment.
                rcLine.X = rcTrack.Left + rcTrack.Width * (mi_SweepValue - d_XDispMin) / (d_XDispMax - d_XDispMin) - m_SweepLineWidth / 2
            Else
                rcLine.X = rcTrack.Right - rcTrack.Width * (mi_SweepValue - d_XDispMin) / (d_XDispMax - d_XDispMin) - m_SweepLineWidth / 2
            End If
            ' The line is clamped to lie wholly inside track 0's client area. mi_SweepLinePos
            ' records the clamped leading edge.
            If rcLine.Left < rcClient.Left Then
                rcLine.X = rcClient.Left
            End If
            If rcLine.Left > rcClient.Right - m_SweepLineWidth Then
                rcLine.X = rcClient.Right - m_SweepLineWidth
            End If
            rcLine.Width = m_SweepLineWidth
            mi_SweepLinePos = rcLine.Left
        Else
            ' Vertical orientation uses the same mapping and clamping along Y, with Top and Bottom
            ' in place of Left and Right.
            If m_Direction = 0 Then
                rcLine.Y = rcTrack.Top + rcTrack.Height * (mi_SweepValue - d_XDispMin) / (d_XDispMax - d_XDispMin) - m_SweepLineWidth / 2
            Else
                rcLine.Y = rcTrack.Bottom - rcTrack.Height * (mi_SweepValue - d_XDispMin) / (d_XDispMax - d_XDispMin) - m_SweepLineWidth / 2
            End If
            If rcLine.Top < rcClient.Top Then
                rcLine.Y = rcClient.Top
            End If
            If rcLine.Top > rcClient.Bottom - m_SweepLineWidth Then
                rcLine.Y = rcClient.Bottom - m_SweepLineWidth
            End If
            rcLine.Height = m_SweepLineWidth
            mi_SweepLinePos = rcLine.Top
        End If

        ' Each track gets the line across its own client extent on the other axis, while the
        ' along-axis position from track 0 is kept. A new brush is created and disposed for each
        ' track.
        For nVarID = 0 To m_Tracks.Count - 1
            rcClient = m_Tracks(nVarID).ClientRect
            If m_Orientation = 0 Then
                rcLine.Y = rcClient.Top
                rcLine.Height = rcClient.Height
            Else
                rcLine.X = rcClient.Left
                rcLine.Width = rcClient.Width
            End If
            Using br As New SolidBrush(m_SweepLineColor)
                g.FillRectangle(br, rcLine)
            End Using
        Next 'For nVarID = 0 To m_Tracks.Count - 1
    End Sub

    '水平模式資料顯示函數
    '目的:顯示單一趨勢線
    '輸入：nVarID:物理資料軌編號(Index從零開始)
    Private Sub HShowXYDataSingle(ByVal g As Graphics, _
                                 ByVal nVarID As Integer, _
                                 ByVal nXDispMin As Double, _
                                 ByVal nXDispMax As Double, _
                                 ByVal nStartValue As Double, _
                                 ByVal nStopValue As Double)
        ' The X window nXDispMin to nXDispMax maps onto the full track width. nStartValue to
        ' nStopValue narrows only the clip to the band being drawn, which lets sweep mode show two
        ' pages side by side.
        Dim l_HasBrokenData As Boolean      '資料軌是否有斷線資料，有為True，否為False
        Dim b_IsBrokenX, b_IsVisibleX, b_IsCrossVisibleL, b_IsCrossVisibleR As Boolean
        ' Static locals keep values between calls. Every one is assigned in this call before it is
        ' read, so no value passes from one call to the next.
        Static pnt(3) As Point
        Dim nIdx As Integer                 '索引值
        Static nCurBufIdx As Integer, nPreBufIdx As Integer             '目前,前一點Buffer索引
        Static nCurPntX As Integer, nPrePntX As Integer                 '目前,前一點位置(水平)
        Static nCurPntY As Integer, nPrePntY As Integer                 '目前,前一點位置(垂直)
        Static rc, rcClient As Rectangle
        Static dCur_PntXVal, dCur_PntYVal As Double                  '目前點數值
        Static dPre_PntXVal, dPre_PntYVal As Double                  '前一點數值
        Static nTrackID As Integer                   '資料軌ID
        Static nScaleID As Integer                   '刻度軸ID
        Static g_DataType As Integer                   '資料數值類別
        Static Sub1LogMin, Sub1LogMax As Double    '刻度軸顯示最小與最大值
        Static g_GraphType As Integer                          '圖形類別，預設為零
        Static g_LineColor As Color                '曲線顏色
        Static g_AreaFill As Boolean                               '是否填滿區域
        Static g_SetPointValue As Double                       '畫線基準值
        Static g_LineWidth As Integer                  '趨勢線寬
        Static g_PointShape As Integer                           '樣本點外觀
        Static g_PointSize As Integer                    '樣本點大小
        Static g_FillStartColor As Color               '填滿起始顏色
        Static g_FillEndColor As Color                 '填滿結束顏色
        Static g_GradientMode As Integer            '漸層模式
        Static g_BorderSize As Integer                 '邊線寬度
        Static g_BorderColor As Color                           '邊線顏色
        Static g_ShadowWidth As Integer
        Static g_IsInvert As Boolean                       '刻度是否反轉
        Static g_XSpanDisp, g_YSpanDispSub1 As Double       '刻度軸顯示範圍
        Static nSetPointPosY As Integer     '畫線基準點位置
        Static nLineWidth As Integer        '畫線寬度

        Static m_Rect As Rectangle          '資料軌顯示框
        Static rcScale As Rectangle
        Static nScaleStartPos As Integer    '刻度軸起始位置
        Static nScaleStopPos As Integer     '刻度軸終止位置
        Dim rcBound As Rectangle            '填滿區域外框

        Dim GP As Drawing2D.GraphicsPath

        ' TrackID is clamped to the last track here, as nTrackID is below. A track with no scales,
        ' a variable with m_BufIndex 0, or a hidden variable draws nothing.
        If m_Tracks(Math.Min(m_Vars(nVarID).TrackID, m_Tracks.Count - 1)).Scales.Count = 0 Then Exit Sub
        If m_Vars(nVarID).m_BufIndex = 0 Then Exit Sub
        If m_Vars(nVarID).Visible = False Then Exit Sub
        ' This one path is reused for every gradient polygon and bar. It is Reset after each use
        ' and disposed at the end.
        GP = New Drawing2D.GraphicsPath

        g_XSpanDisp = nXDispMax - nXDispMin

        ' A TrackID or ScaleID past the end of its collection falls back to the last entry.
        nTrackID = m_Vars(nVarID).TrackID
        If nTrackID >= m_Tracks.Count Then nTrackID = m_Tracks.Count - 1
        nScaleID = m_Vars(nVarID).ScaleID
        If nScaleID >= m_Tracks(nTrackID).Scales.Count Then nScaleID = m_Tracks(nTrackID).Scales.Count - 1

        m_Rect = m_Tracks(nTrackID).Rect
        rcClient = m_Tracks(nTrackID).ClientRect
        rc = rcClient
        ' The clip is narrowed only when the band differs from the window. Example, direction 0:
        ' track Rect left 0, width 500, window 150 to 200, band 150 to 160. rc.X = 500 - 500*50/50
        ' = 0 and width = 500 - 500*40/50 - 0 = 100. Direction 1 mirrors this from the left edge.
        ' The clip keeps the client rectangle's vertical extent.
        If nStartValue <> nXDispMin Or nStopValue <> nXDispMax Then
            If m_Direction = 0 Then  'X軸顯示方向：左至右
                rc.X = m_Rect.Right - m_Rect.Width * (nXDispMax - nStartValue) / g_XSpanDisp
                rc.Width = m_Rect.Right - m_Rect.Width * (nXDispMax - nStopValue) / g_XSpanDisp - rc.Left
            Else                            '負值
                rc.X = m_Rect.Left + m_Rect.Width * (nXDispMax - nStopValue) / g_XSpanDisp
                rc.Width = m_Rect.Left + m_Rect.Width * (nXDispMax - nStartValue) / g_XSpanDisp - rc.X
            End If
            ' The band is mapped with the track Rect but must stay inside ClientRect, so both
            ' edges are clamped to it.
            If rc.Left < rcClient.Left Then     '防呆
                rc.X = rcClient.Left
            End If
            If rc.Right > rcClient.Right Then     '防呆
                rc.Width = rcClient.Right - rc.Left
            End If
        End If
        ' Every fill, line and marker below is confined to rc until ResetClip at the end.
        g.SetClip(rc) ' Set clipping area.

        rcScale = m_Rect
        ' StartPos and StopPos are fractions of the track height that give the scale's vertical
        ' band. They are swapped if needed so the band has a non-negative height. Example: track
        ' top 0, height 400, fractions 0.25 and 0.75 give the band 100 to 300.
        nScaleStartPos = m_Rect.Top + CInt(m_Tracks(nTrackID).Scales(nScaleID).StartPos * m_Rect.Height)
        nScaleStopPos = m_Rect.Top + CInt(m_Tracks(nTrackID).Scales(nScaleID).StopPos * m_Rect.Height)
        If nScaleStartPos > nScaleStopPos Then Swap(nScaleStartPos, nScaleStopPos)
        rcScale.Y = nScaleStartPos
        rcScale.Height = nScaleStopPos - nScaleStartPos

        With m_Tracks(nTrackID).Scales(nScaleID)
            g_DataType = .DataType
            g_IsInvert = .Invert
            ' DataType 0 is linear. Any other value takes log10 of the display limits, and later
            ' of each Y value and of the set point, so the pixel mapping stays linear in log
            ' space.
            If g_DataType = 0 Then
                Sub1LogMin = .DisplayMin
                Sub1LogMax = .DisplayMax
            Else
                Sub1LogMin = MyLog10(.DisplayMin)
                Sub1LogMax = MyLog10(.DisplayMax)
            End If
            g_YSpanDispSub1 = Sub1LogMax - Sub1LogMin
        End With

        With m_Vars(nVarID)
            g_GraphType = .GraphType
            g_LineColor = .LineColor
            g_AreaFill = .AreaFill
            g_SetPointValue = .SetPointValue
            ' The set point is converted into the same space as the scale limits before its pixel
            ' position is computed.
            If g_DataType <> 0 Then g_SetPointValue = MyLog10(g_SetPointValue)
            g_LineWidth = .LineWidth
            g_PointShape = .PointShape
            g_PointSize = .PointSize
            g_FillStartColor = .PointFillStartColor
            g_FillEndColor = .PointFillEndColor
            g_GradientMode = .PointGradientMode
            g_BorderSize = .PointBorderWidth
            g_BorderColor = .PointBorderColor
            g_ShadowWidth = .PointShadowWidth
        End With

        '水平模式與畫線基準點
        If g_IsInvert = False Then
            ' The baseline sits (max - value)/span of the band height below the top, or above the
            ' bottom when the scale is inverted. It is clamped into the band, so fills never pass
            ' the scale. Example: scale 0 to 100, band top 10, height 200, set point 25: 10 +
            ' 200*75/100 = 160, or 210 - 150 = 60 when inverted.
            nSetPointPosY = rcScale.Top + (Sub1LogMax - g_SetPointValue) * rcScale.Height / g_YSpanDispSub1
        Else
            nSetPointPosY = rcScale.Bottom - (Sub1LogMax - g_SetPointValue) * rcScale.Height / g_YSpanDispSub1
        End If
        If nSetPointPosY < rcScale.Top Then nSetPointPosY = rcScale.Top
        If nSetPointPosY > rcScale.Bottom Then nSetPointPosY = rcScale.Bottom

        If g_LineWidth > 0 Then
            nLineWidth = g_LineWidth
        Else
            nLineWidth = 1
        End If

        'HasBrokenData:是否斷線發生
        l_HasBrokenData = IsBrokenVar(nVarID)

        '設定最小與最大索引值
        GetMinMaxBufIndex(nVarID)

        '顯示最小與最大索引範圍內所有趨勢資訊
        For nIdx = mi_MinBufIndex To mi_MaxBufIndex
            '計算顯示現職值、實際值
            nPreBufIdx = mi_BufOffset + nIdx - 1
            ' Ring buffer: each step joins sample nIdx-1 (nPreBufIdx) to sample nIdx (nCurBufIdx).
            ' A single subtraction wraps only once, so mi_BufOffset plus an index must stay below
            ' twice m_BufferSize. Example: size 1000, offset 990 and nIdx 15 give slots 4 and 5.
            If nPreBufIdx > (m_BufferSize - 1) Then
                nPreBufIdx = nPreBufIdx - m_BufferSize
            End If
            ' The older sample is read only after the first index. On the first index nPreBufIdx
            ' may point outside the stored range, and nothing derived from it is used there.
            If nIdx > mi_MinBufIndex Then
                ' The older sample's X and Y are converted to log10 when the X type or the scale
                ' type is nonzero, matching the limits they are compared with.
                If m_XDataType = 0 Then
                    dPre_PntXVal = mi_XDataBuf(nPreBufIdx, nVarID)
                Else 'If m_XDataType = 0 Then
                    dPre_PntXVal = MyLog10(mi_XDataBuf(nPreBufIdx, nVarID))
                End If 'If m_XDataType = 0 Then
                If g_DataType = 0 Then
                    dPre_PntYVal = mi_YDataBuf(nPreBufIdx, nVarID)
                Else 'If g_DataType = 0 Then
                    dPre_PntYVal = MyLog10(mi_YDataBuf(nPreBufIdx, nVarID))
                End If 'If g_DataType = 0 Then
                b_IsVisibleX = dPre_PntXVal >= nXDispMin And dPre_PntXVal <= nXDispMax
                ' The broken test uses the raw X value and runs only for variables that
                ' IsBrokenVar flags. For other variables b_IsBrokenX stays False, as it started in
                ' this call.
                If l_HasBrokenData Then b_IsBrokenX = IsBrokenX(mi_XDataBuf(nPreBufIdx, nVarID))
            End If 'If nIdx > mi_MinBufIndex Then

            ' The current sample uses the same single wrap as the older one.
            nCurBufIdx = mi_BufOffset + nIdx
            If nCurBufIdx > (m_BufferSize - 1) Then
                nCurBufIdx = nCurBufIdx - m_BufferSize
            End If
            If m_XDataType = 0 Then
                dCur_PntXVal = mi_XDataBuf(nCurBufIdx, nVarID)
            Else 'If m_XDataType = 0 Then
                dCur_PntXVal = MyLog10(mi_XDataBuf(nCurBufIdx, nVarID))
            End If 'If m_XDataType = 0 Then
            If g_DataType = 0 Then
                dCur_PntYVal = mi_YDataBuf(nCurBufIdx, nVarID)
            Else 'If g_DataType = 0 Then
                dCur_PntYVal = MyLog10(mi_YDataBuf(nCurBufIdx, nVarID))
            End If 'If g_DataType = 0 Then
            b_IsCrossVisibleR = dCur_PntXVal >= nXDispMin And dCur_PntXVal <= nXDispMax
            ' This is true when the step spans the whole window, with its two ends outside on
            ' opposite sides. On the first index this flag and b_IsVisibleX have not been set yet
            ' in this call, so they are still False and only the current sample's X decides.
            If nIdx > mi_MinBufIndex Then
                b_IsCrossVisibleL = (dPre_PntXVal < nXDispMin And dCur_PntXVal > nXDispMax) _
                    Or (dCur_PntXVal < nXDispMin And dPre_PntXVal > nXDispMax)
            End If 'If nIdx > mi_MinBufIndex Then

            ' A step is drawn when either end lies in the window or the step crosses it. A step
            ' with both ends on the same side draws nothing, not even markers.
            If b_IsVisibleX = True Or b_IsCrossVisibleR = True Or b_IsCrossVisibleL = True Then
                If nIdx > mi_MinBufIndex Then
                    If m_Direction = 0 Then
                        ' Example, direction 0: rcScale left 0, width 500, window 150 to 200, X
                        ' 160 gives 500 - 500*40/50 = 100. Direction 1 gives 0 + 400 = 400.
                        nPrePntX = rcScale.Right - rcScale.Width * (nXDispMax - dPre_PntXVal) / g_XSpanDisp
                    Else
                        nPrePntX = rcScale.Left + rcScale.Width * (nXDispMax - dPre_PntXVal) / g_XSpanDisp
                    End If
                    If g_IsInvert = False Then
                        ' Y uses the same mapping as the baseline, so the values and the set point
                        ' line up.
                        nPrePntY = rcScale.Top + rcScale.Height * (Sub1LogMax - dPre_PntYVal) / g_YSpanDispSub1
                    Else
                        nPrePntY = rcScale.Bottom - rcScale.Height * (Sub1LogMax - dPre_PntYVal) / g_YSpanDispSub1
                    End If
                End If
                If m_Direction = 0 Then
                    nCurPntX = rcScale.Right - rcScale.Width * (nXDispMax - dCur_PntXVal) / g_XSpanDisp
                Else
                    nCurPntX = rcScale.Left + rcScale.Width * (nXDispMax - dCur_PntXVal) / g_XSpanDisp
                End If
                If g_IsInvert = False Then
                    nCurPntY = rcScale.Top + rcScale.Height * (Sub1LogMax - dCur_PntYVal) / g_YSpanDispSub1
                Else
                    nCurPntY = rcScale.Bottom - rcScale.Height * (Sub1LogMax - dCur_PntYVal) / g_YSpanDispSub1
                End If

                ' Type 0 joins samples with straight lines and type 1 with steps. Type 2 draws a
                ' two-level trace, and type 3 draws bars with joining lines. Any other value draws
                ' nothing.
                Select Case g_GraphType
                    Case 0
                        '取起始點上一點資料，如果某數值為Broken，則該軸也要斷線,不亦斷線不可連續
                        If nIdx = mi_MinBufIndex Then
                            ' The first index has no earlier point, so only a dot the size of the
                            ' line width and the marker with its shadow are drawn.
                            If g_LineWidth > 0 Then DrawPoint(g, 1, g_LineWidth, g_LineColor, g_LineColor, 0, 0, g_LineColor, nCurPntX, nCurPntY)
                            If g_PointShape > 0 Then
                                If g_ShadowWidth > 0 Then DrawPoint(g, g_PointShape, g_PointSize, Color.FromArgb(96, Color.Black), Color.FromArgb(96, Color.Black), 0, g_BorderSize, Color.FromArgb(96, Color.Black), nCurPntX + g_ShadowWidth, nCurPntY + g_ShadowWidth)
                                DrawPoint(g, g_PointShape, g_PointSize, g_FillStartColor, g_FillEndColor, g_GradientMode, g_BorderSize, g_BorderColor, nCurPntX, nCurPntY)
                            End If
                            Continue For
                        End If 'If nIdx = mi_MinBufIndex Then
                        ' The fill is a quad from the baseline up to the previous point, across to
                        ' the current point and back down to the baseline. It is skipped when the
                        ' previous sample is broken.
                        If b_IsBrokenX = False And g_AreaFill = True Then
                            pnt(0).X = nPrePntX : pnt(0).Y = nSetPointPosY      '起始點用指定值
                            pnt(1).X = pnt(0).X : pnt(1).Y = nPrePntY           '起點增加的Y值資料點
                            pnt(2).X = nCurPntX : pnt(2).Y = nCurPntY           '當時趨勢值所在位置
                            pnt(3).X = pnt(2).X : pnt(3).Y = nSetPointPosY      '最終點用指定值
                            ' A quad whose two data points both lie on the baseline has no area,
                            ' so it is not filled.
                            If pnt(1).Y <> pnt(0).Y Or pnt(2).Y <> pnt(0).Y Then
                                If g_GradientMode = 0 Then
                                    'Draw Area
                                    Using sb As New SolidBrush(g_FillStartColor)
                                        g.FillPolygon(sb, pnt)
                                    End Using
                                Else 'If g_GradientMode = 0 Then
                                    GP.AddPolygon(pnt)
                                    rcBound = Rectangle.Truncate(GP.GetBounds)
                                    ' Mode 2 stretches the gradient bounds to the whole scale
                                    ' band. Every segment's gradient is then laid over the same
                                    ' vertical range instead of its own quad.
                                    If g_GradientMode = 2 Then
                                        rcBound.Y = rcScale.Top
                                        rcBound.Height = rcScale.Height
                                    End If 'If g_GradientMode = 2 Then
                                    DrawGradientPath(g, GP, rcBound, g_FillStartColor, g_FillEndColor, g_GradientMode)
                                    ' Resetting keeps the next quad from being added to this path.
                                    GP.Reset()
                                End If 'If g_GradientMode = 0 Then
                            End If
                        End If 'If b_IsBrokenX = False And g_AreaFill = True Then
                        ' A broken earlier sample suppresses this step's fill and line, but its
                        ' markers are still drawn below.
                        If b_IsBrokenX = False Then
                            If g_LineWidth > 0 Then
                                If nPrePntX <> nCurPntX Or nPrePntY <> nCurPntY Then
                                    'Draw Line
                                    Using pn As New Pen(g_LineColor, nLineWidth)
                                        g.DrawLine(pn, nPrePntX, nPrePntY, nCurPntX, nCurPntY)
                                    End Using
                                End If 'If nPrePntX <> nCurPntX Or nPrePntY <> nCurPntY Then
                            End If 'If g_LineWidth > 0 Then
                        End If 'If b_IsBrokenX = False Then
                        ' Shadows are black at alpha 96, offset by g_ShadowWidth on both axes, and
                        ' drawn before the markers so the markers sit on top.
                        If g_PointShape > 0 Then
                            If g_ShadowWidth > 0 Then
                                DrawPoint(g, g_PointShape, g_PointSize, Color.FromArgb(96, Color.Black), Color.FromArgb(96, Color.Black), 0, g_BorderSize, Color.FromArgb(96, Color.Black), nPrePntX + g_ShadowWidth, nPrePntY + g_ShadowWidth)
                                DrawPoint(g, g_PointShape, g_PointSize, Color.FromArgb(96, Color.Black), Color.FromArgb(96, Color.Black), 0, g_BorderSize, Color.FromArgb(96, Color.Black), nCurPntX + g_ShadowWidth, nCurPntY + g_ShadowWidth)
                            End If
                            DrawPoint(g, g_PointShape, g_PointSize, g_FillStartColor, g_FillEndColor, g_GradientMode, g_BorderSize, g_BorderColor, nPrePntX, nPrePntY)
                            DrawPoint(g, g_PointShape, g_PointSize, g_FillStartColor, g_FillEndColor, g_GradientMode, g_BorderSize, g_BorderColor, nCurPntX, nCurPntY)
                        End If 'If g_PointShape > 0 Then
                    Case 1
                        ' In step mode the first index gets only a dot; no point markers are drawn
                        ' in this mode at all.
                        If nIdx = mi_MinBufIndex Then
                            If g_LineWidth > 0 Then DrawPoint(g, 1, g_LineWidth, g_LineColor, g_LineColor, 0, 0, g_LineColor, nCurPntX, nCurPntY)
                            Continue For
                        End If 'If nIdx = mi_MinBufIndex Then
                        ' Step: the older value holds until the newer sample's X. The fill uses
                        ' nPrePntY across the whole width, and the line goes across first, then up
                        ' or down.
                        If b_IsBrokenX = False And g_AreaFill = True Then
                            pnt(0).X = nPrePntX : pnt(0).Y = nSetPointPosY      '起始點用指定值
                            pnt(1).X = pnt(0).X : pnt(1).Y = nPrePntY           '起點增加的Y值資料點
                            pnt(2).X = nCurPntX : pnt(2).Y = pnt(1).Y           '當時趨勢值所在位置
                            pnt(3).X = pnt(2).X : pnt(3).Y = nSetPointPosY      '最終點用指定值
                            ' Only the previous point's height matters here, since the filled
                            ' block keeps that height across the whole step.
                            If pnt(1).Y <> pnt(0).Y Then
                                If g_GradientMode = 0 Then
                                    'Draw Area
                                    Using sb As New SolidBrush(g_FillStartColor)
                                        g.FillPolygon(sb, pnt)
                                    End Using
                                Else 'If g_GradientMode = 0 Then
                                    GP.AddPolygon(pnt)
                                    rcBound = Rectangle.Truncate(GP.GetBounds)
                                    If g_GradientMode = 2 Then
                                        rcBound.Y = rcScale.Top
                                        rcBound.Height = rcScale.Height
                                    End If 'If g_GradientMode = 2 Then
                                    DrawGradientPath(g, GP, rcBound, g_FillStartColor, g_FillEndColor, g_GradientMode)
                                    GP.Reset()
                                End If 'If g_GradientMode = 0 Then
                            End If
                        End If 'If b_IsBrokenX = False And g_AreaFill = True Then
                        If b_IsBrokenX = False Then
                            If g_LineWidth > 0 Then
                                If nPrePntX <> nCurPntX Or nPrePntY <> nCurPntY Then
                                    'Draw Line_H
                                    g.DrawLine(New Pen(g_LineColor, nLineWidth), nPrePntX, nPrePntY, nCurPntX, nPrePntY)
                                    'Draw Line_V
                                    g.DrawLine(New Pen(g_LineColor, nLineWidth), nCurPntX, nPrePntY, nCurPntX, nCurPntY)
                                End If 'If nPrePntX <> nCurPntX Or nPrePntY <> nCurPntY Then
                            End If 'If g_LineWidth > 0 Then
                        End If 'If b_IsBrokenX = False Then
                    Case 2
                        If b_IsBrokenX = False Then
                            If g_LineWidth > 0 Then
                                ' The height ignores the scale. A raw zero goes 10 pixels above
                                ' the band bottom and any other value 10 pixels below the top;
                                ' inversion swaps the two. Example: band top 10, height 200 gives
                                ' 200 for zero and 20 otherwise. Everything in this case, the
                                ' first-index dot included, needs a line width above 0 and an
                                ' unbroken earlier sample.
                                If mi_YDataBuf(nCurBufIdx, nVarID) = 0 Then
                                    nCurPntY = rcScale.Bottom - 10
                                    If g_IsInvert = True Then nCurPntY = rcScale.Top + 10
                                Else 'If mi_YDataBuf(nCurBufIdx, nVarID) = 0 Then
                                    nCurPntY = rcScale.Top + 10
                                    If g_IsInvert = True Then nCurPntY = rcScale.Bottom - 10
                                End If 'If mi_YDataBuf(nCurBufIdx, nVarID) = 0 Then
                                If nIdx = mi_MinBufIndex Then
                                    'Draw Line
                                    DrawPoint(g, 1, g_LineWidth, g_LineColor, g_LineColor, 0, 0, g_LineColor, nCurPntX, nCurPntY)
                                    Continue For
                                End If 'If nIdx = mi_MinBufIndex Then
                                If mi_YDataBuf(nPreBufIdx, nVarID) = 0 Then
                                    nPrePntY = rcScale.Bottom - 10
                                    If g_IsInvert = True Then nPrePntY = rcScale.Top + 10
                                Else 'If mi_YDataBuf(nPreBufIdx, nVarID) = 0 Then
                                    nPrePntY = rcScale.Top + 10
                                    If g_IsInvert = True Then nPrePntY = rcScale.Bottom - 10
                                End If 'If mi_YDataBuf(nPreBufIdx, nVarID) = 0 Then
                                If nPrePntX <> nCurPntX Or nPrePntY <> nCurPntY Then
                                    ' When both samples are at the same level, one horizontal
                                    ' segment is drawn. Otherwise the line runs across at the old
                                    ' level and then vertically to the new one.
                                    If nCurPntY = nPrePntY Then
                                        'Draw Line_H to End
                                        g.DrawLine(New Pen(g_LineColor, nLineWidth), nPrePntX, nPrePntY, nCurPntX, nCurPntY)
                                    Else 'If nCurPntY = nPrePntY Then
                                        'Draw Line_H From Start
                                        g.DrawLine(New Pen(g_LineColor, nLineWidth), nPrePntX, nPrePntY, nCurPntX, nPrePntY)
                                        'Draw Line_V to End
                                        g.DrawLine(New Pen(g_LineColor, nLineWidth), nCurPntX, nPrePntY, nCurPntX, nCurPntY)
                                    End If 'If nCurPntY = nPrePntY Then
                                End If 'If nPrePntX <> nCurPntX Or nPrePntY <> nCurPntY Then
                            End If 'If g_LineWidth > 0 Then
                        End If 'If b_IsBrokenX = False Then
                    Case 3
                        ' The bar is g_PointSize wide, centred on the current X, and runs from the
                        ' baseline to the current Y. Example: X 100, size 10 gives 95 to 105. Bars
                        ' are drawn for the first index too.
                        pnt(0).X = nCurPntX - g_PointSize / 2
                        pnt(0).Y = nSetPointPosY     '起始點用指定值
                        pnt(2).X = pnt(0).X + g_PointSize
                        pnt(2).Y = nCurPntY          '當時趨勢值所在位置
                        pnt(1) = pnt(0)
                        pnt(3) = pnt(2)
                        ' A bar with zero height is not drawn.
                        If pnt(2).Y <> pnt(0).Y Then
                            rcBound = GetRectByPt(pnt)
                            If g_GradientMode = 0 Then
                                'Draw Area
                                g.FillRectangle(New SolidBrush(g_FillStartColor), rcBound)
                                If g_BorderSize > 0 Then
                                    'Draw Border
                                    g.DrawRectangle(New Pen(g_BorderColor, g_BorderSize), rcBound)
                                End If 'If g_BorderSize > 0 Then
                            Else 'If g_GradientMode = 0 Then
                                ' A shadow is drawn only in gradient modes: a copy of the bar
                                ' offset by g_ShadowWidth and painted first.
                                If g_ShadowWidth > 0 Then
                                    Dim rcShad As Rectangle = rcBound
                                    rcShad.X = rcBound.X + g_ShadowWidth
                                    rcShad.Y = rcBound.Y + g_ShadowWidth
                                    GP.AddRectangle(rcShad)
                                    DrawGradientPath(g, GP, rcShad, Color.FromArgb(96, Color.Black), Color.FromArgb(96, Color.Black), 0)
                                    If g_BorderSize > 0 Then
                                        'Draw Shadow
                                        g.DrawPath(New Pen(Color.FromArgb(96, Color.Black), g_BorderSize), GP)
                                    End If 'If g_BorderSize > 0 Then
                                    GP.Reset()
                                End If 'If g_ShadowWidth > 0 Then
                                GP.AddRectangle(rcBound)
                                ' In mode 2 the colour order is swapped for bars that reach below
                                ' the baseline on screen. The gradient's order then follows the
                                ' bar's direction from the baseline.
                                If g_GradientMode = 2 Then
                                    If pnt(2).Y < pnt(0).Y Then
                                        DrawGradientPath(g, GP, rcBound, g_FillStartColor, g_FillEndColor, g_GradientMode)
                                    Else 'If pnt(2).Y < pnt(0).Y Then
                                        DrawGradientPath(g, GP, rcBound, g_FillEndColor, g_FillStartColor, g_GradientMode)
                                    End If 'If pnt(2).Y < pnt(0).Y Then
                                Else 'If g_GradientMode = 2 Then
                                    DrawGradientPath(g, GP, rcBound, g_FillStartColor, g_FillEndColor, g_GradientMode)
                                End If 'If g_GradientMode = 2 Then
                                If g_BorderSize > 0 Then
                                    'Draw Border
                                    g.DrawPath(New Pen(g_BorderColor, g_BorderSize), GP)
                                End If 'If g_BorderSize > 0 Then
                                GP.Reset()
                            End If 'If g_GradientMode = 0 Then
                        End If 'If pnt(2).Y <> pnt(0).Y Then
                        ' From the second index on, the tops of consecutive bars are also joined
                        ' by a line, unless the earlier sample is broken.
                        If nIdx > mi_MinBufIndex Then
                            If b_IsBrokenX = False Then
                                If g_LineWidth > 0 Then
                                    If nPrePntX <> nCurPntX Or nPrePntY <> nCurPntY Then
                                        'Draw Line
                                        g.DrawLine(New Pen(g_LineColor, nLineWidth), nPrePntX, nPrePntY, nCurPntX, nCurPntY)
                                    End If
                                End If 'If g_LineWidth > 0 Then
                            End If 'If b_IsBrokenX = False Then
                        End If
                    Case Else
                End Select 'Select Case g_GraphType
            End If 'If b_IsVisibleX = True Or b_IsCrossVisibleR = True Or b_IsCrossVisibleL = True Then

        Next 'For nIdx = mi_MinBufIndex To mi_MaxBufIndex
        ' The clip is cleared so later painting is not confined to this variable's band.
        g.ResetClip()

        If Not (GP Is Nothing) Then
            GP.Dispose()
            GP = Nothing
        End If
    End Sub


End Class
