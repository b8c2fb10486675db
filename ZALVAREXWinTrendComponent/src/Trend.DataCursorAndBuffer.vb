' Lets the user drag a scale's value-range sliders, move a data cursor along the X axis and read
' statistics from per-variable ring buffers on the trend control. Mouse handling stores the
' pointer in mi_DataCursorPosX/Y, GetCursorX turns that pixel into an X value, and DrawCursorLine
' maps the X value back to a pixel to paint the line and its label window, so the two mappings
' must stay inverse to each other. The buffer helpers share the fields mi_MinBufIndex,
' mi_MaxBufIndex and mi_BufOffset. GetMinMaxBufIndex must run before any loop that reads them.
' ClearAllBuf sizes the X and Y buffers and resets every variable's fill state.
#Region "Imports"
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
#End Region

Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl

#Region "趋势设置"

#Region "滑尺与滑标处理"
    '滑标显示灰子
    Private Sub MoveYDisplaySld(ByVal X As Integer, ByVal Y As Integer)

        ' mi_YDispSldIndex picks which of the two sliders is dragged. It can switch mid-drag when
        ' the pointer crosses the other slider.
        Dim nTrack As Integer = mi_YDispSldTrack
        Dim nScale As Integer = mi_YDispSldScale '为缩短代码
        Dim nYDispSld As Integer = mi_YDispSldIndex '为缩短代码

        Dim cScale As ScaleItem
        Dim MoveAreaRect As Rectangle
        Dim tmpTrackRect As Rectangle = m_Tracks(nTrack).Rect
        Dim nPos As Integer
        Dim nMax As Double
        Dim nTmpT As Integer
        Dim nTmpB As Integer

        ' Orientation 0 has the value axis running vertically. The scale's StartPos and StopPos
        ' fractions of the track give the pixel band the slider may move in. Only the axis in use
        ' (Y/Height or X/Width) is filled in.
        If m_Orientation = 0 Then
            nTmpT = tmpTrackRect.Top + CInt(m_Tracks(nTrack).Scales(nScale).StartPos * tmpTrackRect.Height)
            nTmpB = tmpTrackRect.Top + CInt(m_Tracks(nTrack).Scales(nScale).StopPos * tmpTrackRect.Height)
            ' StartPos may lie below StopPos. The swap keeps nTmpT at or below nTmpB, so the band
            ' never has a negative size.
            If nTmpT > nTmpB Then
                Swap(nTmpT, nTmpB)
            End If
            MoveAreaRect.Y = nTmpT
            MoveAreaRect.Height = nTmpB - nTmpT
        Else
            nTmpT = tmpTrackRect.Right - CInt(m_Tracks(nTrack).Scales(nScale).StartPos * tmpTrackRect.Width)
            nTmpB = tmpTrackRect.Right - CInt(m_Tracks(nTrack).Scales(nScale).StopPos * tmpTrackRect.Width)
            If nTmpT > nTmpB Then
                Swap(nTmpT, nTmpB)
            End If
            MoveAreaRect.X = nTmpT
            MoveAreaRect.Width = nTmpB - nTmpT
        End If

        '防止灰子移出工作区
        If m_Orientation = 0 Then
            ' Clamping nPos to the band keeps the derived value within mi_YMin..mi_YMax even when
            ' the mouse leaves the scale.
            If Y < MoveAreaRect.Top Then
                nPos = MoveAreaRect.Top
            ElseIf Y > MoveAreaRect.Bottom Then
                nPos = MoveAreaRect.Bottom
            Else
                nPos = Y
            End If
        Else
            If X < MoveAreaRect.Left Then
                nPos = MoveAreaRect.Left
            ElseIf X > MoveAreaRect.Right Then
                nPos = MoveAreaRect.Right
            Else
                nPos = X
            End If
        End If

        '得到最大YDispalyMax或最小值YDispalyMin
        cScale = m_Tracks(nTrack).Scales(nScale)
        ' Y_Convert is called with True here and with False after the new limit is stored. Every
        ' read of mi_YMax, mi_YMin and the display limits below sits between those two calls.
        Y_Convert(cScale, True)

        ' Slider 0 normally sets the upper display limit. If the pointer moves past slider 1's
        ' centre, dragging hands over to slider 1 and nothing changes this time. A band one
        ' slider-size wide around slider 1 is a dead zone that also exits without change.
        If nYDispSld = 0 Then
            If m_Orientation = 0 Then
                If Not cScale.Invert Then
                    If nPos > cScale.rcYDisplaySld(1).Top + cScale.rcYDisplaySld(1).Height / 2.0 Then
                        mi_YDispSldIndex = 1
                        Exit Sub
                    ElseIf nPos > cScale.rcYDisplaySld(1).Top - cScale.rcYDisplaySld(1).Height / 2.0 Then
                        Exit Sub
                    Else
                        ' Linear map from pixel to value, top = mi_YMax. With YMax 100, YMin 0,
                        ' band Top 50, Height 200 and nPos 100, nMax = 100 - 100*50/200 = 75.
                        nMax = mi_YMax - (mi_YMax - mi_YMin) * (nPos - MoveAreaRect.Top) / MoveAreaRect.Height
                    End If
                Else
                    If nPos < cScale.rcYDisplaySld(1).Bottom - cScale.rcYDisplaySld(1).Height / 2.0 Then
                        mi_YDispSldIndex = 1
                        Exit Sub
                    ElseIf nPos < cScale.rcYDisplaySld(1).Bottom + cScale.rcYDisplaySld(1).Height / 2.0 Then
                        Exit Sub
                    Else
                        ' When the scale is inverted, the same map is measured from the bottom
                        ' edge, so the bottom of the band gives mi_YMax.
                        nMax = mi_YMax - (mi_YMax - mi_YMin) * (MoveAreaRect.Bottom - nPos) / MoveAreaRect.Height
                    End If
                End If
            Else
                If Not cScale.Invert Then
                    If nPos < cScale.rcYDisplaySld(1).Left + cScale.rcYDisplaySld(1).Width / 2.0 Then
                        mi_YDispSldIndex = 1
                        Exit Sub
                    ElseIf nPos < cScale.rcYDisplaySld(1).Left + cScale.rcYDisplaySld(1).Width + cScale.rcYDisplaySld(1).Width / 2.0 Then
                        Exit Sub
                    Else
                        ' When the value axis is horizontal, values grow from left to right unless
                        ' the scale is inverted. Here the left edge of the band gives mi_YMin.
                        nMax = mi_YMin + (mi_YMax - mi_YMin) * (nPos - MoveAreaRect.Left) / MoveAreaRect.Width
                    End If
                Else
                    If nPos > cScale.rcYDisplaySld(1).Left + cScale.rcYDisplaySld(1).Width / 2.0 Then
                        mi_YDispSldIndex = 1
                        Exit Sub
                    ElseIf nPos > cScale.rcYDisplaySld(1).Left - cScale.rcYDisplaySld(1).Width / 2.0 Then
                        Exit Sub
                    Else
                        nMax = mi_YMin + (mi_YMax - mi_YMin) * (MoveAreaRect.Right - nPos) / MoveAreaRect.Width
                    End If
                End If
            End If
            ' The new value replaces the upper limit only while it stays above the lower limit.
            ' Otherwise it lowers the lower limit instead, so the display max never falls below
            ' the display min.
            If nMax > mi_YDisplayMin Then
                mi_YDisplayMax = nMax
            Else
                mi_YDisplayMin = nMax
            End If
        Else
            ' Slider 1 mirrors slider 0. It sets the lower limit, hands over to slider 0 when the
            ' pointer crosses slider 0's centre, and has the same dead zone.
            If m_Orientation = 0 Then
                If Not cScale.Invert Then
                    If nPos < cScale.rcYDisplaySld(0).Bottom - cScale.rcYDisplaySld(0).Height / 2.0 Then
                        mi_YDispSldIndex = 0
                        Exit Sub
                    ElseIf nPos < cScale.rcYDisplaySld(0).Bottom + cScale.rcYDisplaySld(0).Height / 2.0 Then
                        Exit Sub
                    Else
                        nMax = mi_YMin + (mi_YMax - mi_YMin) * (MoveAreaRect.Bottom - nPos) / MoveAreaRect.Height
                    End If
                Else
                    If nPos > cScale.rcYDisplaySld(0).Top + cScale.rcYDisplaySld(0).Height / 2.0 Then
                        mi_YDispSldIndex = 0
                        Exit Sub
                    ElseIf nPos > cScale.rcYDisplaySld(0).Top - cScale.rcYDisplaySld(0).Height / 2.0 Then
                        Exit Sub
                    Else
                        nMax = mi_YMin + (mi_YMax - mi_YMin) * (nPos - MoveAreaRect.Top) / MoveAreaRect.Height
                    End If
                End If
            Else
                If Not cScale.Invert Then
                    If nPos > cScale.rcYDisplaySld(0).Left + cScale.rcYDisplaySld(0).Width / 2.0 Then
                        mi_YDispSldIndex = 0
                        Exit Sub
                    ElseIf nPos > cScale.rcYDisplaySld(0).Left - cScale.rcYDisplaySld(0).Width / 2.0 Then
                        Exit Sub
                    Else
                        nMax = mi_YMin + (mi_YMax - mi_YMin) * (nPos - MoveAreaRect.Left) / MoveAreaRect.Width
                    End If
                Else
                    If nPos < cScale.rcYDisplaySld(0).Right - cScale.rcYDisplaySld(0).Width / 2.0 Then
                        mi_YDispSldIndex = 0
                        Exit Sub
                    ElseIf nPos < cScale.rcYDisplaySld(0).Right + cScale.rcYDisplaySld(0).Width / 2.0 Then
                        Exit Sub
                    Else
                        nMax = mi_YMin + (mi_YMax - mi_YMin) * (MoveAreaRect.Right - nPos) / MoveAreaRect.Width
                    End If
                End If
            End If
            ' This mirrors the check for slider 0. A value at or above the current upper limit
            ' moves the upper limit instead, keeping min below max.
            If nMax < mi_YDisplayMax Then
                mi_YDisplayMin = nMax
            Else
                mi_YDisplayMax = nMax
            End If
        End If
        ' The redraw comes only after the limits are converted back, so the graph uses the new
        ' range.
        Y_Convert(cScale, False)
        DrawGraph()
    End Sub
#End Region

#Region "数据曲线"

    ''' <summary>
    ''' The loop does not stop at the first hit. Where client rectangles overlap, the highest index
    ''' wins, and -1 means the point is in no track.
    ''' </summary>
    Private Function IsPointInTracks(ByVal X As Integer, ByVal Y As Integer) As Integer
        Dim nPos As Integer = -1
        Dim cRect As Rectangle
        Dim i As Integer
        For i = 0 To m_Tracks.Count - 1
            cRect = m_Tracks(i).ClientRect
            If cRect.Contains(X, Y) Then
                nPos = i
            End If
        Next
        Return nPos
    End Function

    Private Sub ShowMouseCursorLine(ByVal e As System.Windows.Forms.MouseEventArgs)

        ' Mode 0 turns the data cursor off entirely: no position is stored and no event is raised.
        If m_DataCursorMode = 0 Then Exit Sub

        Dim X As Integer = e.X
        Dim Y As Integer = e.Y
        ' The raw pointer is kept for the cross axis, where it places the label window. Only the
        ' time-axis coordinate is clamped below.
        mi_DataCursorPosX = X
        mi_DataCursorPosY = Y

        Dim nClientRect As Rectangle = m_Tracks(0).ClientRect
        If m_Orientation = 0 Then
            ' The clamp is to one pixel inside track 0's client area. GetCursorX tests for exactly
            ' these edge pixels and snaps them to the range ends.
            If X <= nClientRect.Left + 1 Then
                mi_DataCursorPosX = nClientRect.Left + 1
            End If
            If X >= nClientRect.Right - 1 Then
                mi_DataCursorPosX = nClientRect.Right - 1
            End If
        Else
            If Y <= nClientRect.Top + 1 Then
                mi_DataCursorPosY = nClientRect.Top + 1
            End If
            If Y >= nClientRect.Bottom - 1 Then
                mi_DataCursorPosY = nClientRect.Bottom - 1
            End If
        End If

        ' The cursor's track changes only when the pointer is inside a track. Outside all tracks
        ' the previous track ID is kept.
        Dim nTrackID As Integer = IsPointInTracks(X, Y)
        If nTrackID > -1 Then
            m_DataCursorTrackID = nTrackID
        End If

        ' GetCursorX fills m_DataCursorX, so the event below reports the value for this pointer
        ' position.
        GetCursorX(mi_DataCursorPosX, mi_DataCursorPosY)

        RaiseEvent cstDataCursorChanged(m_DataCursorX)

        ShowDataCursorImage()

    End Sub

    ''' <summary>
    ''' Draws the data cursor line across every track, plus an optional text window beside it. The
    ''' line's position comes from the stored pixel in free mode, or from mi_DataCursorX otherwise.
    ''' </summary>
    Private Sub DrawCursorLine(ByVal g As Graphics, ByVal nMouseMode As Integer)

        Dim i As Integer
        Dim cPen As Pen
        Dim nX As Integer
        Dim nY As Integer
        Dim nActiveRect As Rectangle
        Dim rectWindow As Rectangle
        Dim rectTmp As Rectangle
        Dim rectTmp1 As Rectangle
        Dim path1 As GraphicsPath

        ' Pixel mapping uses the clicked track's rectangle if there is one, otherwise track 0.
        ' Clamping below always uses track 0's client area.
        If m_ClickTrackID > -1 Then
            nActiveRect = m_Tracks(m_ClickTrackID).Rect
        Else
            nActiveRect = m_Tracks(0).Rect
        End If

        ' In free mode during mouse movement, the cursor sits exactly where the pointer was, with
        ' no conversion from an X value.
        If m_DataCursorMode = 1 And nMouseMode = 1 Then 'FREE MODE
            nX = mi_DataCursorPosX
            nY = mi_DataCursorPosY
        Else
            ' A cursor value outside the visible X range draws nothing at all, neither line nor
            ' window.
            If mi_DataCursorX < mi_XDisplayMin Or mi_DataCursorX > mi_XDisplayMax Then
                Exit Sub
            End If
            If m_Orientation = 0 Then
                ' A zero cross-axis position means no pointer has been recorded. The window is
                ' then centred vertically on the active track.
                If mi_DataCursorPosY = 0 Then
                    mi_DataCursorPosY = nActiveRect.Top + nActiveRect.Height / 2.0
                End If
                If m_Direction = 0 Then
                    If m_DisplayMode = 0 Then
                        ' Direction 0 puts the newest X on the right. With Left 0, Right 400,
                        ' XDisplayMin 0, XDisplayMax 100 and cursor 75, nX = 400 - 400*25/100 =
                        ' 300.
                        nX = nActiveRect.Right - (nActiveRect.Right - nActiveRect.Left) * (mi_XDisplayMax - mi_DataCursorX) / (mi_XDisplayMax - mi_XDisplayMin)
                    Else
                        ' For non-zero display modes the track splits at mi_SweepLinePos. Values
                        ' from mi_SpanValue up to mi_SweepValue fill the left part up to the sweep
                        ' line. Earlier values fill the part right of the line, where the span is
                        ' widened by the display width.
                        If mi_DataCursorX >= mi_SpanValue Then
                            nX = nActiveRect.Left + (mi_SweepLinePos - nActiveRect.Left) * (mi_DataCursorX - mi_SpanValue) / (mi_SweepValue - mi_SpanValue)
                        Else
                            nX = nActiveRect.Right - (nActiveRect.Right - mi_SweepLinePos) * (mi_SpanValue - mi_DataCursorX) / (mi_SpanValue - mi_SweepValue + mi_XDisplayMax - mi_XDisplayMin)
                        End If
                    End If
                Else
                    If m_DisplayMode = 0 Then
                        ' Direction 1 mirrors the axis, so mi_XDisplayMax lands on the left edge.
                        nX = nActiveRect.Left + (nActiveRect.Width) * (mi_XDisplayMax - mi_DataCursorX) / (mi_XDisplayMax - mi_XDisplayMin)
                    Else
                        If mi_DataCursorX >= mi_SpanValue Then
                            nX = nActiveRect.Right - (nActiveRect.Right - mi_SweepLinePos) * (mi_DataCursorX - mi_SpanValue) / (mi_SweepValue - mi_SpanValue)
                        Else
                            nX = nActiveRect.Left + (mi_SweepLinePos - nActiveRect.Left) * (mi_SpanValue - mi_DataCursorX) / (mi_SpanValue - mi_SweepValue + mi_XDisplayMax - mi_XDisplayMin)
                        End If
                    End If
                End If
            Else
                If mi_DataCursorPosX = 0 Then
                    mi_DataCursorPosX = nActiveRect.Left + nActiveRect.Width / 2.0
                End If
                If m_Direction = 0 Then
                    If m_DisplayMode = 0 Then
                        ' When the time axis is vertical, the same four mappings apply along Y.
                        ' Bottom plays the role of Right for direction 0.
                        nY = nActiveRect.Bottom - (nActiveRect.Height) * (mi_XDisplayMax - mi_DataCursorX) / (mi_XDisplayMax - mi_XDisplayMin)
                    Else
                        If mi_DataCursorX >= mi_SpanValue Then
                            nY = nActiveRect.Top + (mi_SweepLinePos - nActiveRect.Top) * (mi_DataCursorX - mi_SpanValue) / (mi_SweepValue - mi_SpanValue)
                        Else
                            nY = nActiveRect.Bottom - (nActiveRect.Bottom - mi_SweepLinePos) * (mi_SpanValue - mi_DataCursorX) / (mi_SpanValue - mi_SweepValue + mi_XDisplayMax - mi_XDisplayMin)
                        End If
                    End If
                Else
                    If m_DisplayMode = 0 Then
                        nY = nActiveRect.Top + (nActiveRect.Height) * (mi_XDisplayMax - mi_DataCursorX) / (mi_XDisplayMax - mi_XDisplayMin)
                    Else
                        If mi_DataCursorX >= mi_SpanValue Then
                            nY = nActiveRect.Bottom - (nActiveRect.Bottom - mi_SweepLinePos) * (mi_DataCursorX - mi_SpanValue) / (mi_SweepValue - mi_SpanValue)
                        Else
                            nY = nActiveRect.Top + (mi_SweepLinePos - nActiveRect.Top) * (mi_SpanValue - mi_DataCursorX) / (mi_SpanValue - mi_SweepValue + mi_XDisplayMax - mi_XDisplayMin)
                        End If
                    End If
                End If
            End If
        End If

        Dim nX2 As Integer
        Dim nY2 As Integer
        ' A wide pen is offset by half its width so the span nX..nX2 covers the line's thickness.
        ' The DrawLine call adds the half width back, so the line stays centred on the computed
        ' position.
        If m_DataCursorWidth > 1 Then
            If m_Orientation = 0 Then
                nX = nX - CInt(m_DataCursorWidth / 2.0)
                nX2 = nX + (m_DataCursorWidth)
            Else
                nY = nY - CInt(m_DataCursorWidth / 2.0)
                nY2 = nY + (m_DataCursorWidth)
            End If
        End If

        ' Both axes are clamped to one pixel inside track 0's client area, so the cursor never
        ' draws on the track border. nX2 and nY2 stay 0 for thin pens and are simply clamped too.
        rectTmp = m_Tracks(0).ClientRect
        If nX < rectTmp.Left + 1 Then
            nX = rectTmp.Left + 1
        End If
        If nX > rectTmp.Right - 1 Then
            nX = rectTmp.Right - 1
        End If
        If nX2 < rectTmp.Left + 1 Then
            nX2 = rectTmp.Left + 1
        End If
        If nX2 > rectTmp.Right - 1 Then
            nX2 = rectTmp.Right - 1
        End If

        If nY < rectTmp.Top + 1 Then
            nY = rectTmp.Top + 1
        End If
        If nY > rectTmp.Bottom - 1 Then
            nY = rectTmp.Bottom - 1
        End If
        If nY2 < rectTmp.Top + 1 Then
            nY2 = rectTmp.Top + 1
        End If
        If nY2 > rectTmp.Bottom - 1 Then
            nY2 = rectTmp.Bottom - 1
        End If

        cPen = New Pen(m_DataCursorColor, m_DataCursorWidth)

        ' Style values outside 0 to 4 keep the pen's default solid dash style.
        Select Case m_DataCursorStyle
            Case 0
                cPen.DashStyle = Drawing2D.DashStyle.Solid
            Case 1
                cPen.DashStyle = Drawing2D.DashStyle.Dot
            Case 2
                cPen.DashStyle = Drawing2D.DashStyle.DashDotDot
            Case 3
                cPen.DashStyle = Drawing2D.DashStyle.DashDot
            Case 4
                cPen.DashStyle = Drawing2D.DashStyle.Dash
        End Select

        ' The window is sized from the measured text plus 2 pixels. The same size is used for the
        ' shadow, the fill, the border and the text rectangle.
        rectWindow.Height = CInt(g.MeasureString(m_DataCursorWindowText, m_DataCursorWindowTextFont).Height) + 2
        rectWindow.Width = CInt(g.MeasureString(m_DataCursorWindowText, m_DataCursorWindowTextFont).Width) + 2


        If m_Orientation = 0 Then
            For i = 0 To m_Tracks.Count - 1
                rectTmp1 = m_Tracks(i).ClientRect
                g.DrawLine(cPen, nX + CInt(m_DataCursorWidth / 2.0), rectTmp1.Top, nX + CInt(m_DataCursorWidth / 2.0), rectTmp1.Bottom)
            Next
            ' The window goes 8 pixels to the right of the line. It flips to the left side when it
            ' would run past the control's right edge.
            If nX + 8 + rectWindow.Width <= Me.Width Then
                rectWindow.X = nX + 8
            Else
                rectWindow.X = nX - 8 - rectWindow.Width
            End If
            ' With a vertical cursor line, the window floats just above the pointer's recorded Y
            ' rather than at a fixed height.
            rectWindow.Y = mi_DataCursorPosY - rectWindow.Height - 6
        Else
            For i = 0 To m_Tracks.Count - 1
                rectTmp1 = m_Tracks(i).ClientRect
                g.DrawLine(cPen, rectTmp1.Left, nY + CInt(m_DataCursorWidth / 2.0), rectTmp1.Right, nY + CInt(m_DataCursorWidth / 2.0))
            Next
            ' With a horizontal cursor line, the window is placed relative to the pointer's X and
            ' sits just above the line.
            If mi_DataCursorPosX + 8 + rectWindow.Width <= Me.Width Then
                rectWindow.X = mi_DataCursorPosX + 8
            Else
                rectWindow.X = mi_DataCursorPosX - 8 - rectWindow.Width
            End If
            rectWindow.Y = nY - rectWindow.Height - 8
        End If

        ' Empty window text skips the whole window, including its shadow. Only the line is drawn.
        If m_DataCursorWindowText <> "" Then
            path1 = New GraphicsPath
            rectTmp1 = rectWindow
            ' The shadow is drawn first, offset by the shadow width in both directions and filled
            ' with translucent black, so the main window painted next covers all but its
            ' lower-right edge. The path is reset so it can be reused for the window itself.
            If m_DataCursorWindowShadowWidth > 0 Then
                rectTmp1.X = rectWindow.X + m_DataCursorWindowShadowWidth
                rectTmp1.Y = rectWindow.Y + m_DataCursorWindowShadowWidth
                path1.AddRectangle(rectTmp1)
                DrawGradientPath(g, path1, rectTmp1, Color.FromArgb(96, Color.Black), Color.FromArgb(96, Color.Black), ShowMode.None)
                If m_DataCursorWindowBorderWidth > 0 Then
                    Using shadowPen As New Pen(Color.FromArgb(96, Color.Black), m_DataCursorWindowBorderWidth)
                        g.DrawPath(shadowPen, path1)
                    End Using
                End If
                path1.Reset()
            End If
            path1.AddRectangle(rectWindow)
            DrawGradientPath(g, path1, rectWindow, m_DataCursorWindowBackFillStartColor, m_DataCursorWindowBackFillEndColor, m_DataCursorWindowBackGradientMode)
            If m_DataCursorWindowBorderWidth > 0 Then
                Using borderPen As New Pen(m_DataCursorWindowBorderColor, m_DataCursorWindowBorderWidth)
                    g.DrawPath(borderPen, path1)
                End Using
            End If
            Draw3DText(g, m_DataCursorWindowText, m_DataCursorWindowTextFont, rectWindow, m_DataCursorWindowTextColor, 4, 0, 0, Color.FromArgb(96, Color.Black))
            If Not path1 Is Nothing Then
                path1.Dispose()
                path1 = Nothing
            End If
        End If
        cPen.Dispose()

    End Sub

    'Check the latest data X value and get the data correspond cursor position
    Private Sub GetCursorX(ByVal X As Integer, ByVal Y As Integer)

        ' Pixel-to-value uses the track's Rect, while the edge snapping compares against
        ' ClientRect plus or minus 1. Those are the clamp limits set by ShowMouseCursorLine.
        Dim rectActive As Rectangle = m_Tracks(0).Rect
        Dim nClientRect As Rectangle = m_Tracks(0).ClientRect
        Dim lWidth As Double
        Dim mX As Double

        ' lWidth is the visible X span. It is the scale factor for every linear mapping below.
        lWidth = mi_XDisplayMax - mi_XDisplayMin

        If m_Orientation = 0 Then
            If m_Direction = 0 Then
                If m_DisplayMode = 0 Then
                    ' This is the inverse of DrawCursorLine's direction-0 map. With Left 0, Width
                    ' 400, XDisplayMin 0, XDisplayMax 100 and X = 300, mX = 100 - 100*100/400 =
                    ' 75.
                    mX = (mi_XDisplayMax - lWidth * (rectActive.Right - X) / rectActive.Width)
                    ' The edge pixels return the exact range limits, so rounding never leaves a
                    ' clamped cursor just short of the first or last value.
                    If X = nClientRect.Left + 1 Then
                        mX = mi_XDisplayMin
                    End If
                    If X = nClientRect.Right - 1 Then
                        mX = mi_XDisplayMax
                    End If
                Else
                    ' In sweep mode, the part left of the sweep line runs from mi_SpanValue up to
                    ' mi_SweepValue. The part right of it holds older values, which reach back to
                    ' mi_SpanValue at the far edge. Both edge pixels therefore snap to
                    ' mi_SpanValue.
                    If X <= mi_SweepLinePos Then
                        mX = mi_SpanValue + (mi_SweepValue - mi_SpanValue) * (X - rectActive.Left) / (mi_SweepLinePos - rectActive.Left)
                        If X = nClientRect.Left + 1 Then
                            mX = mi_SpanValue
                        End If
                    Else
                        mX = mi_SpanValue - (mi_SpanValue - mi_SweepValue + lWidth) * (rectActive.Right - X) / (rectActive.Right - mi_SweepLinePos)
                        If X = nClientRect.Right - 1 Then
                            mX = mi_SpanValue
                        End If
                    End If
                End If
            Else
                If m_DisplayMode = 0 Then
                    ' Direction 1 reverses the axis: the left edge gives mi_XDisplayMax and the
                    ' right edge gives mi_XDisplayMin.
                    mX = (mi_XDisplayMax - lWidth * (X - rectActive.Left) / rectActive.Width)
                    If X = nClientRect.Left + 1 Then
                        mX = mi_XDisplayMax
                    End If
                    If X = nClientRect.Right - 1 Then
                        mX = mi_XDisplayMin
                    End If
                Else
                    If X >= mi_SweepLinePos Then
                        mX = mi_SpanValue + (mi_SweepValue - mi_SpanValue) * (rectActive.Right - X) / (rectActive.Right - mi_SweepLinePos)
                        If X = nClientRect.Right - 1 Then
                            mX = mi_SpanValue
                        End If
                    Else
                        mX = mi_SpanValue - (mi_SpanValue - mi_SweepValue + lWidth) * (X - rectActive.Left) / (mi_SweepLinePos - rectActive.Left)
                        If X = nClientRect.Left + 1 Then
                            mX = mi_SpanValue
                        End If
                    End If
                End If
            End If
        Else
            ' A vertical time axis repeats the same formulas using Y. Top and Bottom stand in for
            ' Left and Right.
            If m_Direction = 0 Then
                If m_DisplayMode = 0 Then
                    mX = (mi_XDisplayMax - lWidth * (rectActive.Bottom - Y) / rectActive.Height)
                    If Y = nClientRect.Top + 1 Then
                        mX = mi_XDisplayMin
                    End If
                    If Y = nClientRect.Bottom - 1 Then
                        mX = mi_XDisplayMax
                    End If
                Else
                    If Y <= mi_SweepLinePos Then
                        mX = mi_SpanValue + (mi_SweepValue - mi_SpanValue) * (Y - rectActive.Top) / (mi_SweepLinePos - rectActive.Top)
                        If Y = nClientRect.Top + 1 Then
                            mX = mi_SpanValue
                        End If
                    Else
                        mX = mi_SpanValue - (mi_SpanValue - mi_SweepValue + lWidth) * (rectActive.Bottom - Y) / (rectActive.Bottom - mi_SweepLinePos)
                        If Y = nClientRect.Bottom - 1 Then
                            mX = mi_SpanValue
                        End If
                    End If
                End If
            Else
                If m_DisplayMode = 0 Then
                    mX = (mi_XDisplayMax - lWidth * (Y - rectActive.Top) / rectActive.Height)
                    If Y = nClientRect.Top + 1 Then
                        mX = mi_XDisplayMax
                    End If
                    If Y = nClientRect.Bottom - 1 Then
                        mX = mi_XDisplayMin
                    End If
                Else
                    If Y >= mi_SweepLinePos Then
                        mX = mi_SpanValue + (mi_SweepValue - mi_SpanValue) * (rectActive.Bottom - Y) / (rectActive.Bottom - mi_SweepLinePos)
                        If Y = nClientRect.Bottom - 1 Then
                            mX = mi_SpanValue
                        End If
                    Else
                        mX = mi_SpanValue - (mi_SpanValue - mi_SweepValue + lWidth) * (Y - rectActive.Top) / (mi_SweepLinePos - rectActive.Top)
                        If Y = nClientRect.Top + 1 Then
                            mX = mi_SpanValue
                        End If
                    End If
                End If
            End If
        End If

        ' In free mode the cursor keeps the exact mapped value. For a non-zero X data type the
        ' axis is in log10 units, so 10 ^ mX returns it to data units; for example, mX = 2 gives
        ' 100.
        If m_DataCursorMode = 1 Then ' Free Mode 
            If m_XDataType = 0 Then
                m_DataCursorX = mX
            Else
                m_DataCursorX = 10 ^ mX
            End If
        Else
            ' In other modes the cursor snaps to the X of the nearest stored sample of variable 0,
            ' so it always reports a real data point.
            m_DataCursorX = mi_XDataBuf(GetIndexByCursorX(mX, 0), 0)
        End If

    End Sub

    ''' <summary>
    ''' Linear nearest-neighbour search over the buffer slots in storage order. For a non-zero X
    ''' data type the comparison is in log10 space, to match the axis mapping. The strict comparison
    ''' keeps the first slot on a tie, and slot 0 is the default result.
    ''' </summary>
    Private Function GetIndexByCursorX(ByVal nCursorX As Double, ByVal nVarID As Integer) As Integer

        Dim nMin As Double
        Dim nDif As Double
        Dim nPos As Integer
        Dim i As Integer
        Dim dblX As Double

        If m_XDataType > 0 Then
            dblX = MyLog10(mi_XDataBuf(0, nVarID))
        Else
            dblX = mi_XDataBuf(0, nVarID)
        End If

        nMin = Math.Abs(dblX - nCursorX)

        ' The upper bound is the last written slot, or the whole buffer once it has wrapped.
        ' Because wrapped data is scanned out of time order, only closeness decides the result.
        For i = 1 To LatestBufIndex(nVarID)
            If m_XDataType > 0 Then
                dblX = MyLog10(mi_XDataBuf(i, nVarID))
            Else
                dblX = mi_XDataBuf(i, nVarID)
            End If
            nDif = Math.Abs(dblX - nCursorX)
            If nDif < nMin Then
                nMin = nDif
                nPos = i
            End If
        Next
        Return nPos

    End Function

    ''' <summary>
    ''' A buffer that is not yet full holds data in slots 0 to m_BufIndex-1. Once full, every slot
    ''' is valid.
    ''' </summary>
    Private Function LatestBufIndex(ByVal nVarID As Integer) As Integer

        If Not m_Vars(nVarID).m_IsBufferFull Then
            Return GetDispLatestBufIndex(nVarID)
        Else
            Return m_BufferSize - 1
        End If

    End Function

    ''' <summary>
    ''' The result is also left in the shared field mi_DispLatestIndex. An empty buffer (m_BufIndex
    ''' 0) gives 0, so slot 0 is still treated as a sample.
    ''' </summary>
    Private Function GetDispLatestBufIndex(ByVal nVarID As Integer) As Integer
        '从BufIndex算得显示的最新点的m_Vars.Item(nVarID).m_BufIndex - 1
        mi_DispLatestIndex = m_Vars(nVarID).m_BufIndex - 1
        If mi_DispLatestIndex < 0 Then mi_DispLatestIndex = 0
        Return mi_DispLatestIndex
    End Function

    ''' <summary>
    ''' Returns True if any variable's buffer has wrapped. When none have, or there are no
    ''' variables, the function's default False is returned.
    ''' </summary>
    Private Function GetIsVarBufferFull() As Boolean
        For nVarID = 0 To m_Vars.Count - 1
            If m_Vars(nVarID).m_IsBufferFull Then
                GetIsVarBufferFull = True
                Exit Function
            End If
        Next
    End Function

    '从VarID算MinBufIndex
    Private Function GetXMinSingle(ByVal nVarID As Integer) As Double
        ' Returns the X of a variable's oldest stored sample. Before the buffer wraps, that is
        ' slot 0.
        If Not m_Vars(nVarID).m_IsBufferFull Then
            mi_XMinBufIndex = 0
            mi_XMinBufOffset = 0
        Else
            ' After wrapping, the oldest sample is the slot after the latest. With a size of 100
            ' and m_BufIndex 30: latest 29, index -70, slot 100 - 70 = 30. With latest 99 the slot
            ' is 100, which the wrap below turns into 0.
            mi_XMinBufIndex = GetDispLatestBufIndex(nVarID) - m_BufferSize + 1
            mi_XMinBufOffset = m_BufferSize
        End If
        mi_XMinSlot = mi_XMinBufOffset + mi_XMinBufIndex
        If mi_XMinSlot > m_BufferSize - 1 Then
            mi_XMinSlot = mi_XMinSlot - m_BufferSize
        End If
        GetXMinSingle = mi_XDataBuf(mi_XMinSlot, nVarID)
    End Function

    ''' <summary>
    ''' Variable 0 seeds the minimum, so at least one variable must exist. The result is in raw
    ''' buffer units, with no log conversion.
    ''' </summary>
    Private Function GetXMin() As Double
        mi_XMinOfAll = GetXMinSingle(0)
        For nVarID = 1 To m_Vars.Count - 1
            mi_XMinOfVar = GetXMinSingle(nVarID)
            If mi_XMinOfAll > mi_XMinOfVar Then mi_XMinOfAll = mi_XMinOfVar
        Next
        GetXMin = mi_XMinOfAll
    End Function

    'get max lastX of all variables
    Private Function GetMaxLastX() As Double
        ' While paused, each variable's m_tmpLastX is used instead of LastX.
        If Not m_Pause Then
            mi_MaxLastX = m_Vars(0).LastX
        Else
            mi_MaxLastX = m_Vars(0).m_tmpLastX
        End If
        For nVarID = 1 To m_Vars.Count - 1
            If Not m_Pause Then
                mi_VarLastX = m_Vars(nVarID).LastX
            Else
                mi_VarLastX = m_Vars(nVarID).m_tmpLastX
            End If
            If mi_MaxLastX < mi_VarLastX Then
                mi_MaxLastX = mi_VarLastX
            End If
        Next
        ' The log is taken after the maximum is chosen. Since log10 is increasing, this gives the
        ' same result as comparing in log space.
        If m_XDataType > 0 Then
            mi_MaxLastX = MyLog10(mi_MaxLastX)
        End If
        GetMaxLastX = mi_MaxLastX
    End Function

    'get min and max buffIndex of one variable
    Private Sub GetMinMaxBufIndex(ByVal nVarID As Integer)
        mi_LatestIndex = GetDispLatestBufIndex(nVarID)
        If Not m_Vars(nVarID).m_IsBufferFull Then
            mi_MinBufIndex = 0
            mi_MaxBufIndex = mi_LatestIndex
            mi_BufOffset = 0
        Else
            mi_MinBufIndex = mi_LatestIndex - m_BufferSize + 1
            mi_MaxBufIndex = mi_LatestIndex
            mi_BufOffset = m_BufferSize
        End If
    End Sub

    ''' <summary>
    ''' Scans every stored sample of one variable in time order. It records the max and min with the
    ''' X where each first occurs (strict comparisons keep the earliest on ties), plus the mean.
    ''' </summary>
    Private Sub GetFullStatistic(ByVal nVarID As Integer)
        mi_StatSum = 0
        GetMinMaxBufIndex(nVarID)
        With m_Vars(nVarID)
            For mi_StatIndex = mi_MinBufIndex To mi_MaxBufIndex
                mi_StatSlot = mi_BufOffset + mi_StatIndex
                If mi_StatSlot > m_BufferSize - 1 Then
                    mi_StatSlot = mi_StatSlot - m_BufferSize
                End If
                ' The first sample seeds both extremes. That avoids needing a sentinel value, so
                ' data of any sign works.
                If mi_StatIndex = mi_MinBufIndex Then
                    .m_StatMax = mi_YDataBuf(mi_StatSlot, nVarID)
                    .m_StatMin = mi_YDataBuf(mi_StatSlot, nVarID)
                    .m_StatMaxToX = mi_XDataBuf(mi_StatSlot, nVarID)
                    .m_StatMinToX = mi_XDataBuf(mi_StatSlot, nVarID)
                Else
                    If mi_YDataBuf(mi_StatSlot, nVarID) > .m_StatMax Then
                        .m_StatMax = mi_YDataBuf(mi_StatSlot, nVarID)
                        .m_StatMaxToX = mi_XDataBuf(mi_StatSlot, nVarID)
                    End If
                    If mi_YDataBuf(mi_StatSlot, nVarID) < .m_StatMin Then
                        .m_StatMin = mi_YDataBuf(mi_StatSlot, nVarID)
                        .m_StatMinToX = mi_XDataBuf(mi_StatSlot, nVarID)
                    End If
                End If
                mi_StatSum += mi_YDataBuf(mi_StatSlot, nVarID)
            Next
            ' The count is max - min + 1, which is never zero. For an empty buffer this counts
            ' slot 0 as one sample.
            .m_StatAvg = mi_StatSum / (mi_MaxBufIndex - mi_MinBufIndex + 1)
        End With
    End Sub

    ''' <summary>
    ''' Like GetFullStatistic, but only samples whose X lies in nXDispMin..nXDispMax inclusive are
    ''' counted. The bounds are compared with raw buffer values, so they must be in data units. If
    ''' no sample qualifies, max, min and average all stay 0.
    ''' </summary>
    Private Sub GetVisibleStatistic(ByVal nVarID As Integer, ByVal nXDispMin As Double, ByVal nXDispMax As Double)
        Dim N As Integer, i As Integer
        With m_Vars(nVarID)
            .m_StatVisibleMax = 0
            .m_StatVisibleMin = 0
            .m_StatVisibleAvg = 0
            mi_VisibleSum = 0
            GetMinMaxBufIndex(nVarID)
            For i = mi_MinBufIndex To mi_MaxBufIndex
                mi_VisibleSlot = mi_BufOffset + i
                If mi_VisibleSlot > m_BufferSize - 1 Then
                    mi_VisibleSlot = mi_VisibleSlot - m_BufferSize
                End If
                If mi_XDataBuf(mi_VisibleSlot, nVarID) >= nXDispMin And mi_XDataBuf(mi_VisibleSlot, nVarID) <= nXDispMax Then
                    mi_VisibleSum += mi_YDataBuf(mi_VisibleSlot, nVarID)
                    ' N counts visible samples. The first one seeds max and min, just as the first
                    ' sample does in the full statistics.
                    If N = 0 Then
                        .m_StatVisibleMax = mi_YDataBuf(mi_VisibleSlot, nVarID)
                        .m_StatVisibleMin = mi_YDataBuf(mi_VisibleSlot, nVarID)
                    Else
                        If mi_YDataBuf(mi_VisibleSlot, nVarID) > .m_StatVisibleMax Then
                            .m_StatVisibleMax = mi_YDataBuf(mi_VisibleSlot, nVarID)
                        End If
                        If mi_YDataBuf(mi_VisibleSlot, nVarID) < .m_StatVisibleMin Then
                            .m_StatVisibleMin = mi_YDataBuf(mi_VisibleSlot, nVarID)
                        End If
                    End If
                    N += 1
                End If
            Next
            If N > 0 Then
                .m_StatVisibleAvg = mi_VisibleSum / N
            End If
        End With
    End Sub

    ''' <summary>
    ''' Records how far the pointer is from a slider's centre, in mi_TwoSldDeltaX for the X slider
    ''' and mi_TwoSldDeltaY for the Y display slider 0. nMode 0 sets only X, 1 only Y, and any other
    ''' value sets both.
    ''' </summary>
    Private Sub GetDeltaXY(ByVal nTrackID As Integer, ByVal nScaleID As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal nMode As Integer)

        Dim Scale As ScaleItem = m_Tracks(nTrackID).Scales(nScaleID)

        If m_Orientation = 0 Then
            'Get deltaX
            If nMode <> 1 Then
                ' Direction 0 measures against the right X slider and direction 1 against the left
                ' one. The sign flips between them.
                If m_Direction = 0 Then
                    mi_TwoSldDeltaX = CInt(mi_rcRightSld.Left + mi_rcRightSld.Width / 2.0) - X
                Else
                    mi_TwoSldDeltaX = X - CInt(mi_rcLeftSld.Left + mi_rcLeftSld.Width / 2.0)
                End If
            End If

            'Get deltaY
            If nMode <> 0 Then
                ' The sign of the Y offset flips for inverted scales.
                If Not Scale.Invert Then
                    mi_TwoSldDeltaY = Y - CInt(Scale.rcYDisplaySld(0).Top + Scale.rcYDisplaySld(0).Height / 2.0)
                Else
                    mi_TwoSldDeltaY = CInt(Scale.rcYDisplaySld(0).Top + Scale.rcYDisplaySld(0).Height / 2.0) - Y
                End If
            End If
        Else
            'Get deltaX
            If nMode <> 1 Then
                ' When the time axis is vertical, the X offset uses Y distances to the slider
                ' centre. The Y offset uses X distances.
                If m_Direction = 0 Then
                    mi_TwoSldDeltaX = CInt(mi_rcRightSld.Top + mi_rcRightSld.Height / 2.0) - Y
                Else
                    mi_TwoSldDeltaX = Y - CInt(mi_rcLeftSld.Top + mi_rcLeftSld.Height / 2.0)
                End If
            End If

            'Get deltaY
            If nMode <> 0 Then
                If Not Scale.Invert Then
                    mi_TwoSldDeltaY = CInt(Scale.rcYDisplaySld(0).Left + Scale.rcYDisplaySld(0).Width / 2.0) - X
                Else
                    mi_TwoSldDeltaY = X - CInt(Scale.rcYDisplaySld(0).Left + Scale.rcYDisplaySld(0).Width / 2.0)
                End If
            End If
        End If
    End Sub

#Region "数据缓冲区"

    ''' <summary>
    ''' Reallocates both buffers with one row per slot and one column per variable. ReDim zeroes
    ''' every slot. If the size or the variable count is zero, both buffers become Nothing.
    ''' </summary>
    Private Sub ClearAllBuf()

        ' Any runtime error jumps to the end. The variables processed so far stay reset and the
        ' rest keep their old state.
        On Error GoTo L0
        If m_BufferSize > 0 And m_Vars.Count > 0 Then
            ReDim mi_YDataBuf(m_BufferSize - 1, m_Vars.Count - 1)
            ReDim mi_XDataBuf(m_BufferSize - 1, m_Vars.Count - 1)
        Else
            mi_YDataBuf = Nothing
            mi_XDataBuf = Nothing
        End If

        ' Every variable returns to an empty, unwrapped buffer with zeroed statistics. Writing
        ' then restarts at slot 0, and LatestBufIndex and GetXMinSingle treat slot 0 as the oldest
        ' sample.
        For Each cVarItem As VarItem In m_Vars
            cVarItem.m_StatAvg = 0
            cVarItem.m_StatMax = 0
            cVarItem.m_StatMin = 0
            cVarItem.m_StatMaxToX = 0
            cVarItem.m_StatMinToX = 0
            cVarItem.m_StatVisibleAvg = 0
            cVarItem.m_StatVisibleMax = 0
            cVarItem.m_StatVisibleMin = 0
            cVarItem.m_IsBufferFull = False
            cVarItem.m_BufIndex = 0
        Next

L0:
    End Sub

#End Region

#End Region

#End Region

End Class
