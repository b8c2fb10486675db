' Draws the axis lines and tick marks of one track in the trend control, for both the X axis and
' every visible Y scale, in landscape or portrait layout. DrawTrackXTicLine and DrawTrackYTicLine
' read the track rectangle and tick settings from m_Tracks, along with the shared fields
' m_Orientation, m_MajorTicLen and m_MinorTicLen, and turn them into pixel segments. Every segment
' goes through Draw3DTicLine, which can add a one-pixel translucent edge before drawing the
' coloured line. Linear axes split the span into equal intervals. Logarithmic axes first call
' X_Convert or Y_Convert, then read mi_XDisplayMin/Max or mi_YDisplayMin/Max as powers of ten.
Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl

#Region "Members"

#End Region 'Members

#Region "Methods"

    ''' <summary>
    ''' Draws the X axis of track nTrackID: one baseline per side chosen by the track's XTicMode,
    ''' then major and minor ticks. m_XMajorTicNum must be at least 2. Otherwise the interval count
    ''' and the major divisor become zero, the Double division yields NaN or infinity, and CInt
    ''' raises an overflow error.
    ''' </summary>
    Private Sub DrawTrackXTicLine(ByVal g As Graphics, ByVal nTrackID As Integer)

        Dim i, j As Integer

        Dim r As Rectangle = m_Tracks(nTrackID).Rect
        ' Counts the gaps between adjacent ticks. For example, 5 major and 4 minor ticks give
        ' (5-1)*(4+1) = 20 gaps, so there are 21 tick positions and every 5th one is a major tick.
        Dim nIntervalNum As Integer = (m_XMajorTicNum - 1) * (m_XMinorTicNum + 1)
        Dim nMinorNumPerMajorTicInterval As Integer = m_XMinorTicNum + 1
        Dim nXTicMode As Integer = m_Tracks(nTrackID).XTicMode
        Dim SkinTicColor As Color = m_Tracks(nTrackID).XTicColor
        Dim nTicOffset As Integer = m_Tracks(nTrackID).XTicOffset
        ' Only a line style above zero moves the baseline by one pixel below. Zero or negative
        ' styles draw the baseline exactly at the offset edge.
        Dim nXTicLineStyle As Integer = m_Tracks(nTrackID).XTicLineStyle

        Dim TopStart, TopStop, BottomStart, BottomStop As Integer
        Dim LeftStart, LeftStop, RightStart, RightStop As Integer

        ' In landscape the X axis is horizontal. The Inner side sits below the track's bottom edge
        ' and the Outer side above its top edge, each pushed out by XTicOffset pixels.
        If m_Orientation = TrendOrientation.Landscape Then
            ' A mode of zero or less skips the X axis entirely: no baseline and no ticks.
            If nXTicMode > 0 Then
                BottomStart = r.Bottom + nTicOffset
                TopStart = r.Top - nTicOffset
                If nXTicMode = TrendTicMode.Inner Or nXTicMode = TrendTicMode.InnerAndOuter Then
                    ' With a 3D style the baseline moves one pixel back toward the track (up for
                    ' the bottom line). Draw3DTicLine then adds its shaded line one pixel above or
                    ' below it.
                    If nXTicLineStyle > 0 Then
                        Draw3DTicLine(g, 1, SkinTicColor, r.Left, BottomStart - 1, r.Right, BottomStart - 1, nXTicLineStyle)
                    Else
                        Draw3DTicLine(g, 1, SkinTicColor, r.Left, BottomStart, r.Right, BottomStart, nXTicLineStyle)
                    End If
                End If
                If nXTicMode = TrendTicMode.Outer Or nXTicMode = TrendTicMode.InnerAndOuter Then
                    If nXTicLineStyle > 0 Then
                        ' Mirrors the bottom case: the top baseline moves down one pixel toward
                        ' the track when a 3D style is used.
                        Draw3DTicLine(g, 1, SkinTicColor, r.Left, TopStart + 1, r.Right, TopStart + 1, nXTicLineStyle)
                    Else
                        Draw3DTicLine(g, 1, SkinTicColor, r.Left, TopStart, r.Right, TopStart, nXTicLineStyle)
                    End If
                End If
                ' Linear axis: all 21 positions in the example above are spaced evenly across
                ' r.Width. No value range is needed, only the tick counts.
                If m_XDataType = TrendAxisDataType.Normal Then
                    For i = 0 To nIntervalNum
                        ' The expression is evaluated in Double and rounded by CInt, which rounds
                        ' halves to even. With r.Left = 10, width 400 and 20 gaps, tick i lands at
                        ' 10 + 20*i, so tick 20 falls exactly on r.Right.
                        LeftStart = CInt(r.Left + r.Width * i / nIntervalNum)
                        LeftStop = LeftStart
                        RightStart = LeftStart
                        RightStop = LeftStart
                        ' Every (minor + 1)-th position is a major tick. With 4 minors, i = 0, 5,
                        ' 10, 15 and 20 get m_MajorTicLen and the rest get m_MinorTicLen.
                        If i Mod nMinorNumPerMajorTicInterval = 0 Then
                            BottomStop = BottomStart + m_MajorTicLen
                            TopStop = TopStart - m_MajorTicLen
                        Else
                            BottomStop = BottomStart + m_MinorTicLen
                            TopStop = TopStart - m_MinorTicLen
                        End If
                        ' Inner ticks grow downward from the bottom baseline. Outer ticks grow
                        ' upward from the top baseline, because TopStop subtracts the length.
                        ' InnerAndOuter draws both at the same X.
                        If nXTicMode = TrendTicMode.Inner Then   '画与时轴平行的轴
                            Draw3DTicLine(g, 0, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                        ElseIf nXTicMode = TrendTicMode.Outer Then  '画与时轴平行的轴
                            Draw3DTicLine(g, 0, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                        ElseIf nXTicMode = TrendTicMode.InnerAndOuter Then
                            Draw3DTicLine(g, 0, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                            Draw3DTicLine(g, 0, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                        End If
                    Next i
                Else
                    ' Logarithmic axis. X_Convert runs first because the lines below read
                    ' mi_XDisplayMin and mi_XDisplayMax, and they treat both as exponents (10 ^ is
                    ' applied to them).
                    X_Convert(True)  '根据时标的最大,小值调整时间轴
                    Dim duMajorValue, duMinorValue, duMinorOffValue, duMinorStep As Double
                    Dim nMajorPos As Integer
                    ' The exponent span covered by one major interval. For example, min 0, max 3
                    ' and 4 major ticks give 1 decade per interval.
                    duMajorValue = (mi_XDisplayMax - mi_XDisplayMin) / (m_XMajorTicNum - 1)

                    For i = 0 To m_XMajorTicNum - 1
                        ' Major ticks are spaced evenly in pixels. The log scale shows only in how
                        ' the minor ticks are placed between them.
                        LeftStart = CInt(r.Left + r.Width * i / (m_XMajorTicNum - 1))
                        nMajorPos = LeftStart
                        LeftStop = LeftStart
                        RightStart = LeftStart
                        RightStop = LeftStart

                        BottomStop = BottomStart + m_MajorTicLen
                        TopStop = TopStart - m_MajorTicLen

                        If nXTicMode = TrendTicMode.Inner Then   '画与时轴平行的轴
                            Draw3DTicLine(g, 0, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                        ElseIf nXTicMode = TrendTicMode.Outer Then  '画与时轴平行的轴
                            Draw3DTicLine(g, 0, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                        ElseIf nXTicMode = TrendTicMode.InnerAndOuter Then
                            Draw3DTicLine(g, 0, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                            Draw3DTicLine(g, 0, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                        End If

                        ' Normal direction walks the exponents upward from the left (or top) edge.
                        ' Interval i runs from 10^(min + i*major) to the next power. With min 0
                        ' and major 1, interval 0 runs from 1 to 10.
                        If m_Direction = TrendTicDirection.Normal Then
                            duMinorValue = mi_XDisplayMin + i * duMajorValue
                            duMinorOffValue = duMinorValue + duMajorValue
                            duMinorValue = 10 ^ duMinorValue
                            duMinorOffValue = 10 ^ duMinorOffValue
                            ' The interval's real-value span is cut into minor + 1 equal steps.
                            ' From 1 to 10 with 8 minor ticks, the step is 9/9 = 1, so the minors
                            ' mark the values 2 through 9.
                            duMinorStep = (duMinorOffValue - duMinorValue) / (m_XMinorTicNum + 1)
                        Else
                            duMinorValue = mi_XDisplayMax - i * duMajorValue
                            duMinorOffValue = duMinorValue - duMajorValue
                            duMinorValue = 10 ^ duMinorValue
                            duMinorOffValue = 10 ^ duMinorOffValue
                            ' Reversed direction starts from the top exponent, so duMinorValue is
                            ' the interval's upper value and duMinorStep is measured downward from
                            ' it. The step stays positive.
                            duMinorStep = (duMinorValue - duMinorOffValue) / (m_XMinorTicNum + 1)
                        End If

                        ' The last major tick closes the axis and has no interval after it, so no
                        ' minor ticks follow it.
                        If i < m_XMajorTicNum - 1 Then
                            For j = 1 To m_XMinorTicNum
                                '对数划分:ln(N) - ln(A) = ln( N / A) = ln[ ( N - B ) / A ]
                                '              = ln( 1 - B / A ) = B / A
                                'B --- 对数刻度的实际偏移量
                                'A --- 实际大刻度的偏移量
                                'N --- 小刻度的偏移量
                                If m_Direction = TrendTicDirection.Normal Then
                                    ' The offset from the major tick is the pixel width of one
                                    ' interval times the fraction of a decade covered, if MyLog10
                                    ' is the base-10 logarithm. For a 100 px interval from 1 to
                                    ' 10: j=1 gives 100*log10(2) ≈ 30 px, and j=8 gives
                                    ' 100*log10(9) ≈ 95 px.
                                    LeftStart = CInt(nMajorPos + r.Width / (m_XMajorTicNum - 1) / duMajorValue * (MyLog10(duMinorValue + j * duMinorStep) - MyLog10(duMinorValue)))
                                Else
                                    ' Reversed: minors are measured back from the upper value. For
                                    ' an interval from 1000 down to 100 with step 100 and 100 px,
                                    ' j=1 gives 100*(3 - log10 900) ≈ 5 px. The minors bunch up
                                    ' near the major tick that starts the interval.
                                    LeftStart = CInt(nMajorPos + r.Width / (m_XMajorTicNum - 1) / duMajorValue * (MyLog10(duMinorValue) - MyLog10(duMinorValue - j * duMinorStep)))
                                End If

                                LeftStop = LeftStart
                                RightStart = LeftStart
                                RightStop = LeftStart

                                BottomStop = BottomStart + m_MinorTicLen
                                TopStop = TopStart - m_MinorTicLen

                                If nXTicMode = TrendTicMode.Inner Then   '画与时轴平行的轴
                                    Draw3DTicLine(g, 0, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                                ElseIf nXTicMode = TrendTicMode.Outer Then  '画与时轴平行的轴
                                    Draw3DTicLine(g, 0, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                                ElseIf nXTicMode = TrendTicMode.InnerAndOuter Then
                                    Draw3DTicLine(g, 0, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                                    Draw3DTicLine(g, 0, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                                End If
                            Next j
                        End If

                    Next i
                End If
            End If
        Else
            ' In portrait the X axis is vertical. Inner is a line left of the track and Outer is a
            ' line right of it, each pushed out by XTicOffset.
            If nXTicMode > 0 Then
                RightStart = r.Right + nTicOffset
                LeftStart = r.Left - nTicOffset
                If nXTicMode = TrendTicMode.Inner Or nXTicMode = TrendTicMode.InnerAndOuter Then
                    If nXTicLineStyle > 0 Then
                        ' The one-pixel shift toward the track is the same as in landscape, but
                        ' applied horizontally. The left line moves right and the right line moves
                        ' left when the style is above zero.
                        Draw3DTicLine(g, 0, SkinTicColor, LeftStart + 1, r.Top, LeftStart + 1, r.Bottom, nXTicLineStyle)
                    Else
                        Draw3DTicLine(g, 0, SkinTicColor, LeftStart, r.Top, LeftStart, r.Bottom, nXTicLineStyle)
                    End If
                End If
                If nXTicMode = TrendTicMode.Outer Or nXTicMode = TrendTicMode.InnerAndOuter Then
                    If nXTicLineStyle > 0 Then
                        Draw3DTicLine(g, 0, SkinTicColor, RightStart - 1, r.Top, RightStart - 1, r.Bottom, nXTicLineStyle)
                    Else
                        Draw3DTicLine(g, 0, SkinTicColor, RightStart, r.Top, RightStart, r.Bottom, nXTicLineStyle)
                    End If
                End If
                If m_XDataType = TrendAxisDataType.Normal Then
                    For i = 0 To nIntervalNum
                        ' The same even spacing as the landscape loop, measured down r.Height from
                        ' r.Top instead of across the width.
                        TopStart = CInt(r.Top + r.Height * i / nIntervalNum)
                        TopStop = TopStart
                        BottomStart = TopStart
                        BottomStop = TopStart
                        ' The major/minor choice repeats the landscape rule: the position is major
                        ' when i is a multiple of minor + 1.
                        If i Mod nMinorNumPerMajorTicInterval = 0 Then
                            RightStop = RightStart + m_MajorTicLen
                            LeftStop = LeftStart - m_MajorTicLen
                        Else
                            RightStop = RightStart + m_MinorTicLen
                            LeftStop = LeftStart - m_MinorTicLen
                        End If
                        If nXTicMode = TrendTicMode.Inner Then   '画与时轴平行的轴
                            ' In portrait, Inner ticks extend left from the left baseline
                            ' (LeftStop subtracts) and Outer ticks extend right. nXY = 1 marks
                            ' these ticks as horizontal for Draw3DTicLine.
                            Draw3DTicLine(g, 1, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                        ElseIf nXTicMode = TrendTicMode.Outer Then  '画与时轴平行的轴
                            Draw3DTicLine(g, 1, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                        ElseIf nXTicMode = TrendTicMode.InnerAndOuter Then
                            Draw3DTicLine(g, 1, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                            Draw3DTicLine(g, 1, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                        End If
                    Next i
                Else
                    ' The same logarithmic layout as the landscape branch, with the exponent range
                    ' again taken from mi_XDisplayMin and mi_XDisplayMax after X_Convert.
                    X_Convert(True)  '根据时标的最大,小值调整时间轴
                    Dim duMajorValue, duMinorValue, duMinorOffValue, duMinorStep As Double
                    Dim nMajorPos As Integer
                    duMajorValue = (mi_XDisplayMax - mi_XDisplayMin) / (m_XMajorTicNum - 1)

                    For i = 0 To m_XMajorTicNum - 1
                        ' The major rows are evenly spaced down the track height. nMajorPos keeps
                        ' each row as the origin for that interval's minor ticks.
                        TopStart = CInt(r.Top + r.Height * i / (m_XMajorTicNum - 1))
                        nMajorPos = TopStart
                        TopStop = TopStart
                        BottomStart = TopStart
                        BottomStop = TopStart

                        RightStop = RightStart + m_MajorTicLen
                        LeftStop = LeftStart - m_MajorTicLen

                        If nXTicMode = TrendTicMode.Inner Then   '画与时轴平行的轴
                            Draw3DTicLine(g, 1, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                        ElseIf nXTicMode = TrendTicMode.Outer Then  '画与时轴平行的轴
                            Draw3DTicLine(g, 1, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                        ElseIf nXTicMode = TrendTicMode.InnerAndOuter Then
                            Draw3DTicLine(g, 1, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                            Draw3DTicLine(g, 1, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                        End If

                        ' The direction rule matches landscape: Normal puts the lowest exponent at
                        ' the top, and the reversed direction puts the highest exponent there.
                        If m_Direction = TrendTicDirection.Normal Then
                            duMinorValue = mi_XDisplayMin + i * duMajorValue
                            duMinorOffValue = duMinorValue + duMajorValue
                            duMinorValue = 10 ^ duMinorValue
                            duMinorOffValue = 10 ^ duMinorOffValue
                            duMinorStep = (duMinorOffValue - duMinorValue) / (m_XMinorTicNum + 1)
                        Else
                            duMinorValue = mi_XDisplayMax - i * duMajorValue
                            duMinorOffValue = duMinorValue - duMajorValue
                            duMinorValue = 10 ^ duMinorValue
                            duMinorOffValue = 10 ^ duMinorOffValue
                            duMinorStep = (duMinorValue - duMinorOffValue) / (m_XMinorTicNum + 1)
                        End If

                        ' The final major row has no minor ticks beneath it.
                        If i < m_XMajorTicNum - 1 Then
                            For j = 1 To m_XMinorTicNum
                                '对数划分:ln(N) - ln(A) = ln( N / A) = ln[ ( N - B ) / A ]
                                '              = ln( 1 - B / A ) = B / A
                                'B --- 对数刻度的实际偏移量
                                'A --- 实际大刻度的偏移量
                                'N --- 小刻度的偏移量

                                If m_Direction = TrendTicDirection.Normal Then
                                    ' Works like the landscape formula with r.Height in place of
                                    ' r.Width. The minor offset grows downward from the major row
                                    ' as log10 of the value ratio.
                                    TopStart = CInt(nMajorPos + r.Height / (m_XMajorTicNum - 1) / duMajorValue * (MyLog10(duMinorValue + j * duMinorStep) - MyLog10(duMinorValue)))
                                Else
                                    TopStart = CInt(nMajorPos + r.Height / (m_XMajorTicNum - 1) / duMajorValue * (MyLog10(duMinorValue) - MyLog10(duMinorValue - j * duMinorStep)))
                                End If

                                TopStop = TopStart
                                BottomStart = TopStart
                                BottomStop = TopStart

                                RightStop = RightStart + m_MinorTicLen
                                LeftStop = LeftStart - m_MinorTicLen

                                If nXTicMode = TrendTicMode.Inner Then   '画与时轴平行的轴
                                    Draw3DTicLine(g, 1, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                                ElseIf nXTicMode = TrendTicMode.Outer Then  '画与时轴平行的轴
                                    Draw3DTicLine(g, 1, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                                ElseIf nXTicMode = TrendTicMode.InnerAndOuter Then
                                    Draw3DTicLine(g, 1, SkinTicColor, RightStart, TopStart, RightStop, TopStop, nXTicLineStyle)
                                    Draw3DTicLine(g, 1, SkinTicColor, LeftStart, BottomStart, LeftStop, BottomStop, nXTicLineStyle)
                                End If
                            Next j
                        End If

                    Next i
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws a separate axis line and tick set for each visible Y scale of track nTrackID. Each
    ''' scale covers only its own slice of the track, given by StartPos and StopPos. Each scale
    ''' needs MajorTicNum of at least 2, for the same division reason as the X axis.
    ''' </summary>
    Private Sub DrawTrackYTicLine(ByVal g As Graphics, ByVal nTrackID As Integer)

        ' A track with no scales draws nothing. The loop below would not run anyway.
        If m_Tracks(nTrackID).Scales.Count = 0 Then Exit Sub

        ' t is declared once and reused across scales. Landscape sets only Y and Height, and
        ' portrait sets only X and Width, so only the fields for the current orientation are
        ' meaningful.
        Dim t As Rectangle
        Dim i, j, k As Integer

        Dim r As Rectangle = m_Tracks(nTrackID).Rect
        For i = 0 To m_Tracks(nTrackID).Scales.Count - 1  '为每一个YScale画上刻度
            Dim TopStart, TopStop, BottomStart, BottomStop As Integer
            Dim LeftStart, LeftStop, RightStart, RightStop As Integer
            Dim nIntervalNum, nMinorNumPerMajorTicInterval As Integer
            Dim duMajorValue, duMinorValue, duMinorOffValue, duMinorStep As Double
            Dim nMajorPos As Integer

            If m_Tracks(nTrackID).Scales(i).Visible = True Then
                If m_Orientation = TrendOrientation.Landscape Then
                    ' StartPos and StopPos are fractions of the track height. With r.Top 10,
                    ' height 200, StartPos 0.5 and StopPos 0, the values 110 and 10 are swapped to
                    ' give a slice from 10 to 110 that is 100 px tall.
                    TopStart = r.Top + CInt(m_Tracks(nTrackID).Scales(i).StartPos * r.Height)
                    TopStop = r.Top + CInt(m_Tracks(nTrackID).Scales(i).StopPos * r.Height)
                    If TopStart > TopStop Then
                        Swap(TopStart, TopStop)
                    End If
                    t.Y = TopStart
                    t.Height = TopStop - TopStart
                Else
                    ' In portrait, scale fractions are measured leftward from the track's right
                    ' edge. The swap still leaves the smaller X first, so t.Width is not negative.
                    TopStart = r.Right - CInt(m_Tracks(nTrackID).Scales(i).StartPos * r.Width)
                    TopStop = r.Right - CInt(m_Tracks(nTrackID).Scales(i).StopPos * r.Width)
                    If TopStart > TopStop Then
                        Swap(TopStart, TopStop)
                    End If
                    t.X = TopStart
                    t.Width = TopStop - TopStart
                End If

                ' Same gap count as the X axis, but taken from this scale's own MajorTicNum and
                ' MinorTicNum. The tick lengths are still the shared m_MajorTicLen and
                ' m_MinorTicLen.
                nIntervalNum = (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1) * (m_Tracks(nTrackID).Scales(i).MinorTicNum + 1)
                nMinorNumPerMajorTicInterval = m_Tracks(nTrackID).Scales(i).MinorTicNum + 1

                If m_Orientation = TrendOrientation.Landscape Then
                    RightStart = r.Right + m_Tracks(nTrackID).Scales(i).TicOffset
                    LeftStart = r.Left - m_Tracks(nTrackID).Scales(i).TicOffset
                    ' For Y scales, a TicMode of 0 puts the vertical axis line on the track's left
                    ' and any other value puts it on the right. Unlike X, there is no both-sides
                    ' case.
                    If m_Tracks(nTrackID).Scales(i).TicMode = 0 Then
                        If m_Tracks(nTrackID).Scales(i).TicLineStyle > 0 Then
                            ' With a 3D style the line shifts one pixel toward the track, as on
                            ' the X axis.
                            Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, LeftStart + 1, t.Y, LeftStart + 1, t.Y + t.Height, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                        Else
                            Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, LeftStart, t.Y, LeftStart, t.Y + t.Height, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                        End If
                    Else
                        If m_Tracks(nTrackID).Scales(i).TicLineStyle > 0 Then
                            Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, RightStart - 1, t.Y, RightStart - 1, t.Y + t.Height, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                        Else
                            Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, RightStart, t.Y, RightStart, t.Y + t.Height, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                        End If
                    End If

                    If m_Tracks(nTrackID).Scales(i).DataType = TrendAxisDataType.Normal Then
                        For j = 0 To nIntervalNum
                            ' Linear ticks are spread evenly over the scale's slice t, not over
                            ' the whole track height.
                            TopStart = CInt(t.Top + t.Height * j / nIntervalNum)
                            TopStop = TopStart
                            BottomStart = TopStart
                            BottomStop = TopStart
                            ' The major test is the same as on the X axis: positions 0, minor + 1,
                            ' 2*(minor + 1) and so on are major.
                            If j Mod nMinorNumPerMajorTicInterval = 0 Then
                                RightStop = RightStart + m_MajorTicLen
                                LeftStop = LeftStart - m_MajorTicLen
                            Else
                                RightStop = RightStart + m_MinorTicLen
                                LeftStop = LeftStart - m_MinorTicLen
                            End If
                            ' TicMode 0 ticks extend leftward from the left line, and other modes
                            ' extend rightward from the right line.
                            If m_Tracks(nTrackID).Scales(i).TicMode = 0 Then   '画与y轴平行的轴
                                Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, LeftStart, BottomStart, LeftStop, BottomStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                            Else  '画与y轴平行的轴
                                Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, RightStart, TopStart, RightStop, TopStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                            End If
                        Next j
                    Else
                        ' Y_Convert is given this scale before its range is read, so
                        ' mi_YDisplayMin and mi_YDisplayMax hold this scale's exponents. They are
                        ' shared fields, so each scale overwrites them in turn.
                        Y_Convert(m_Tracks(nTrackID).Scales(i), True) '根据最大值,最小值调整时标的值
                        ' The exponent span per major interval. For example, exponents 0 to 2 with
                        ' 3 major ticks give 1 decade per interval.
                        duMajorValue = (mi_YDisplayMax - mi_YDisplayMin) / (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1)
                        For j = 0 To m_Tracks(nTrackID).Scales(i).MajorTicNum - 1   ' 为每一个刻度标上刻度
                            TopStart = CInt(t.Top + t.Height * j / (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1))
                            nMajorPos = TopStart
                            BottomStop = TopStart
                            TopStop = TopStart
                            BottomStart = TopStart

                            RightStop = RightStart + m_MajorTicLen
                            LeftStop = LeftStart - m_MajorTicLen

                            If m_Tracks(nTrackID).Scales(i).TicMode = 0 Then   '画与y轴平行的轴
                                Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, LeftStart, BottomStart, LeftStop, BottomStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)  '画与y轴平行的轴
                            Else
                                Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, RightStart, TopStart, RightStop, TopStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)  '画与y轴平行的轴
                            End If
                            ' Screen Y grows downward, so a non-inverted scale starts at the top
                            ' with its highest exponent and walks down. duMinorValue is the
                            ' interval's upper value.
                            If m_Tracks(nTrackID).Scales(i).Invert = False Then
                                duMinorValue = mi_YDisplayMax - j * duMajorValue
                                duMinorOffValue = duMinorValue - duMajorValue
                                duMinorValue = 10 ^ duMinorValue
                                duMinorOffValue = 10 ^ duMinorOffValue
                                duMinorStep = (duMinorValue - duMinorOffValue) / (m_Tracks(nTrackID).Scales(i).MinorTicNum + 1)
                            Else
                                ' An inverted scale starts at the top with its lowest exponent,
                                ' and its minors are measured upward in value from it.
                                duMinorValue = mi_YDisplayMin + j * duMajorValue
                                duMinorOffValue = duMinorValue + duMajorValue
                                duMinorValue = 10 ^ duMinorValue
                                duMinorOffValue = 10 ^ duMinorOffValue
                                duMinorStep = (duMinorOffValue - duMinorValue) / (m_Tracks(nTrackID).Scales(i).MinorTicNum + 1)
                            End If
                            ' The bottom major tick of the slice ends the scale and gets no minor
                            ' ticks.
                            If j < m_Tracks(nTrackID).Scales(i).MajorTicNum - 1 Then
                                For k = 1 To m_Tracks(nTrackID).Scales(i).MinorTicNum
                                    '对数划分:ln(N) - ln(A) = ln( N / A) = ln[ ( N - B ) / A ]
                                    '              = ln( 1 - B / A ) = B / A
                                    'B --- 对数刻度的实际偏移量
                                    'A --- 实际大刻度的偏移量
                                    'N --- 小刻度的偏移量
                                    If m_Tracks(nTrackID).Scales(i).Invert = False Then
                                        ' Non-inverted case: the offset below the major tick is
                                        ' proportional to log10 of the upper value minus log10 of
                                        ' the stepped-down value, if MyLog10 is the base-10
                                        ' logarithm. For 100 down to 10 with step 10 over 50 px,
                                        ' k=1 lands ≈ 2 px below the major tick.
                                        TopStart = CInt(nMajorPos + t.Height / (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1) / duMajorValue * (MyLog10(duMinorValue) - MyLog10(duMinorValue - k * duMinorStep)))
                                    Else
                                        ' Inverted case: the offset is proportional to log10(lower
                                        ' + k*step) − log10(lower). For 1 to 10 over 50 px, k=1
                                        ' lands 50*log10(2) ≈ 15 px below the major tick.
                                        TopStart = CInt(nMajorPos + t.Height / (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1) / duMajorValue * (MyLog10(duMinorValue + k * duMinorStep) - MyLog10(duMinorValue)))
                                    End If
                                    TopStop = TopStart
                                    BottomStart = TopStart
                                    BottomStop = TopStart

                                    RightStop = RightStart + m_MinorTicLen
                                    LeftStop = LeftStart - m_MinorTicLen

                                    If m_Tracks(nTrackID).Scales(i).TicMode = 0 Then   '画与y轴平行的轴
                                        Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, LeftStart, BottomStart, LeftStop, BottomStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)  '画与y轴平行的轴
                                    Else
                                        Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, RightStart, TopStart, RightStop, TopStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)  '画与y轴平行的轴
                                    End If
                                Next k
                            End If
                        Next j
                    End If
                Else
                    ' In portrait, a Y scale becomes a horizontal axis along the track's bottom
                    ' (TicMode 0) or top (other modes), pushed out by the scale's TicOffset.
                    BottomStart = r.Bottom + m_Tracks(nTrackID).Scales(i).TicOffset
                    TopStart = r.Top - m_Tracks(nTrackID).Scales(i).TicOffset

                    If m_Tracks(nTrackID).Scales(i).TicMode = 0 Then
                        ' The 3D shift moves the bottom line up one pixel, toward the track.
                        If m_Tracks(nTrackID).Scales(i).TicLineStyle > 0 Then
                            Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, t.X, BottomStart - 1, t.X + t.Width, BottomStart - 1, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                        Else
                            Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, t.X, BottomStart, t.X + t.Width, BottomStart, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                        End If
                    Else
                        If m_Tracks(nTrackID).Scales(i).TicLineStyle > 0 Then
                            ' The 3D shift moves the top line down one pixel, toward the track.
                            Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, t.X, TopStart + 1, t.X + t.Width, TopStart + 1, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                        Else
                            Draw3DTicLine(g, 1, m_Tracks(nTrackID).Scales(i).TicColor, t.X, TopStart, t.X + t.Width, TopStart, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                        End If
                    End If
                    If m_Tracks(nTrackID).Scales(i).DataType = TrendAxisDataType.Normal Then
                        For j = 0 To nIntervalNum
                            ' Linear ticks are spread across the scale's horizontal slice, from
                            ' t.X to t.X + t.Width.
                            LeftStart = CInt(t.X + t.Width * j / nIntervalNum)
                            LeftStop = LeftStart
                            RightStart = LeftStart
                            RightStop = LeftStart
                            ' Major positions again fall on multiples of minor + 1, giving tick
                            ' lengths that grow down from the bottom line or up from the top line.
                            If j Mod nMinorNumPerMajorTicInterval = 0 Then
                                BottomStop = BottomStart + m_MajorTicLen
                                TopStop = TopStart - m_MajorTicLen
                            Else
                                BottomStop = BottomStart + m_MinorTicLen
                                TopStop = TopStart - m_MinorTicLen
                            End If

                            If m_Tracks(nTrackID).Scales(i).TicMode = 0 Then   '画与y轴平行的轴
                                Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, LeftStart, BottomStart, LeftStop, BottomStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                            Else
                                Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, RightStart, TopStart, RightStop, TopStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)
                            End If
                        Next j
                    Else
                        ' The log layout for portrait repeats the landscape steps after Y_Convert,
                        ' but along t.Width.
                        Y_Convert(m_Tracks(nTrackID).Scales(i), True) '根据最大值,最小值调整时标的值
                        duMajorValue = (mi_YDisplayMax - mi_YDisplayMin) / (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1)
                        For j = 0 To m_Tracks(nTrackID).Scales(i).MajorTicNum - 1   ' 为每一个刻度标上刻度
                            ' Major ticks are evenly spaced from t.X to the slice's right end.
                            ' nMajorPos anchors the minors that follow.
                            LeftStart = CInt(t.X + t.Width * j / (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1))
                            nMajorPos = LeftStart
                            LeftStop = LeftStart
                            RightStart = LeftStart
                            RightStop = LeftStart

                            BottomStop = BottomStart + m_MajorTicLen
                            TopStop = TopStart - m_MajorTicLen
                            If m_Tracks(nTrackID).Scales(i).TicMode = 0 Then   '画与y轴平行的轴
                                Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, LeftStart, BottomStart, LeftStop, BottomStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)  '画与y轴平行的轴
                            Else
                                Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, RightStart, TopStart, RightStop, TopStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)  '画与y轴平行的轴
                            End If
                            ' Horizontally, a non-inverted scale puts its lowest exponent at the
                            ' left, unlike the landscape case, where it starts from the highest.
                            If m_Tracks(nTrackID).Scales(i).Invert = False Then
                                duMinorValue = mi_YDisplayMin + j * duMajorValue
                                duMinorOffValue = duMinorValue + duMajorValue
                                duMinorValue = 10 ^ duMinorValue
                                duMinorOffValue = 10 ^ duMinorOffValue
                                duMinorStep = (duMinorOffValue - duMinorValue) / (m_Tracks(nTrackID).Scales(i).MinorTicNum + 1)
                            Else
                                duMinorValue = mi_YDisplayMax - j * duMajorValue
                                duMinorOffValue = duMinorValue - duMajorValue
                                duMinorValue = 10 ^ duMinorValue
                                duMinorOffValue = 10 ^ duMinorOffValue
                                duMinorStep = (duMinorValue - duMinorOffValue) / (m_Tracks(nTrackID).Scales(i).MinorTicNum + 1)
                            End If
                            ' The rightmost major tick ends the scale and gets no minors.
                            If j < (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1) Then
                                For k = 1 To m_Tracks(nTrackID).Scales(i).MinorTicNum
                                    '对数划分:ln(N) - ln(A) = ln( N / A) = ln[ ( N - B ) / A ]
                                    '              = ln( 1 - B / A ) = B / A
                                    'B --- 对数刻度的实际偏移量
                                    'A --- 实际大刻度的偏移量
                                    'N --- 小刻度的偏移量
                                    If m_Tracks(nTrackID).Scales(i).Invert = False Then
                                        ' For the interval 1 to 10 over 80 px, k=1 lands
                                        ' 80*log10(2) ≈ 24 px right of the major tick, if MyLog10
                                        ' is the base-10 logarithm.
                                        LeftStart = CInt(nMajorPos + t.Width / (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1) / duMajorValue * (MyLog10(duMinorValue + k * duMinorStep) - MyLog10(duMinorValue)))
                                    Else
                                        ' Inverted: measured down from the upper value, so minors
                                        ' bunch up just right of the major tick that opens the
                                        ' interval.
                                        LeftStart = CInt(nMajorPos + t.Width / (m_Tracks(nTrackID).Scales(i).MajorTicNum - 1) / duMajorValue * (MyLog10(duMinorValue) - MyLog10(duMinorValue - k * duMinorStep)))
                                    End If
                                    RightStop = LeftStart
                                    LeftStop = LeftStart
                                    RightStart = LeftStart

                                    BottomStop = BottomStart + m_MinorTicLen
                                    TopStop = TopStart - m_MinorTicLen

                                    If m_Tracks(nTrackID).Scales(i).TicMode = 0 Then   '画与y轴平行的轴
                                        Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, LeftStart, BottomStart, LeftStop, BottomStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)  '画与y轴平行的轴
                                    Else
                                        Draw3DTicLine(g, 0, m_Tracks(nTrackID).Scales(i).TicColor, RightStart, TopStart, RightStop, TopStop, m_Tracks(nTrackID).Scales(i).TicLineStyle)  '画与y轴平行的轴
                                    End If
                                Next k
                            End If
                        Next j
                    End If
                End If
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Draws one axis or tick segment in nColor. Styles 1 to 4 first add a translucent one-pixel
    ''' line beside it, giving a raised or sunken look. Any other style value draws only the plain
    ''' line.
    ''' </summary>
    Private Sub Draw3DTicLine(ByVal g As Graphics, ByVal nXY As Integer, _
                              ByVal nColor As Color, ByVal X1 As Integer, ByVal Y1 As Integer, _
                              ByVal X2 As Integer, ByVal Y2 As Integer, _
                              ByVal nStyle As Integer)

        ' Callers pass 0 for vertical segments and 1 for horizontal ones. The extra line is offset
        ' across the segment: sideways for 0 and up or down for 1.
        If nXY = 0 Then
            Select Case nStyle
                ' Style 1 puts a white edge at alpha 160 one pixel left of the segment. Style 2
                ' puts a fainter white at alpha 128 one pixel right.
                Case 1
                    Using p As New Pen(Color.FromArgb(160, Color.White))
                        g.DrawLine(p, X1 - 1, Y1, X2 - 1, Y2)
                    End Using
                Case 2
                    Using p As New Pen(Color.FromArgb(128, Color.White))
                        g.DrawLine(p, X1 + 1, Y1, X2 + 1, Y2)
                    End Using
                ' Styles 3 and 4 are the dark versions: black at alpha 160, one pixel right (3) or
                ' left (4).
                Case 3
                    Using p As New Pen(Color.FromArgb(160, Color.Black))
                        g.DrawLine(p, X1 + 1, Y1, X2 + 1, Y2)
                    End Using
                Case 4
                    Using p As New Pen(Color.FromArgb(160, Color.Black))
                        g.DrawLine(p, X1 - 1, Y1, X2 - 1, Y2)
                    End Using
            End Select
        Else
            Select Case nStyle
                ' The same four styles for horizontal segments, with up (−1) and down (+1) taking
                ' the place of left and right.
                Case 1
                    Using p As New Pen(Color.FromArgb(160, Color.White))
                        g.DrawLine(p, X1, Y1 - 1, X2, Y2 - 1)
                    End Using
                Case 2
                    Using p As New Pen(Color.FromArgb(128, Color.White))
                        g.DrawLine(p, X1, Y1 + 1, X2, Y2 + 1)
                    End Using
                Case 3
                    Using p As New Pen(Color.FromArgb(160, Color.Black))
                        g.DrawLine(p, X1, Y1 + 1, X2, Y2 + 1)
                    End Using
                Case 4
                    Using p As New Pen(Color.FromArgb(160, Color.Black))
                        g.DrawLine(p, X1, Y1 - 1, X2, Y2 - 1)
                    End Using
            End Select
        End If

        ' The coloured line is drawn after the edge line, so any overlap shows nColor. Each Pen
        ' lives in a Using block, so it is disposed right after its single DrawLine.
        Using p As New Pen(nColor)
            g.DrawLine(p, X1, Y1, X2, Y2)
        End Using

    End Sub

#End Region 'Methods

#Region "Event Members"

    Private DesignTimeClicked As Boolean

#End Region ' Event Members
End Class
