' Draws the tick-value labels and the Y display-range sliders of a trend chart, and turns mouse
' positions into new X or Y display ranges. Each Y scale's range is first loaded into the shared
' mi_Y* fields with Y_Convert(scale, True), and each X step loads the shared mi_X* fields with
' X_Convert(True). The drag methods then compute a new display min or max from the pointer, clamp
' it to the full range, write it back with X_Convert(False) or Y_Convert(scale, False), and
' redraw. When m_Orientation is 0, Y values run along a track's height and X along its width;
' otherwise the two axes swap. Hit-test functions record track, scale and slider indices in shared
' fields, so MoveYTwoSlds depends on GetBetweenYSliders having run first.
Option Strict Off
Option Explicit On 

Partial Public Class Trend
    Inherits UserControl


#Region " 私有变量及公共属性 "



    Private s_bFlag As Boolean
    Private s_dTempValue1 As Double
    Private s_dTempValue2 As Double
    Private s_sTempText As String
    ''' <summary>
    ''' Current X tick value. PrintXLabel keeps it in this class field, together with s_iMajorTic,
    ''' instead of a local variable.
    ''' </summary>
    Private s_dCurValue As Double
    Private s_iTempIndex As Integer
    Private s_iMajorTic As Integer
    Private s_rcXTrack As Rectangle
    ''' <summary>
    ''' Rectangle of the X label being drawn. Its Width and Height come from the measured text, and
    ''' X and Y are set for each tick.
    ''' </summary>
    Private m_rcXLabel As Rectangle
    Private s_lLabelHeight As Integer
    Private s_lLabelWidth As Integer
    ''' <summary>
    ''' Exponent text for a log-scale label drawn without an "E" format. It is passed to DrawLog10
    ''' together with the base text "10"; s_sXLogLabel does the same for the X axis.
    ''' </summary>
    Private s_sYLogLabel As String
    Private s_sXLogLabel As String
    Private s_sLabelValue As String
    ''' <summary>
    ''' Width of the first X label when m_Orientation is not 0. It serves as the column width
    ''' against which later X labels are aligned.
    ''' </summary>
    Private s_lXLabelWidth As Integer


#End Region

#Region " pictures printing "

    ''' <summary>
    ''' Draws the labels for each visible scale that has LabelVisible set on every track. The
    ''' scale's display range is loaded through Y_Convert, and MajorTicNum labels are spread evenly
    ''' from the display maximum down to the display minimum. They are placed inside the band that
    ''' the scale occupies in its track.
    ''' </summary>
    Private Sub PrintYLabel(ByVal g As System.Drawing.Graphics)
        Dim lrc As System.Drawing.Rectangle
        Dim rc As System.Drawing.Rectangle
        Dim rcTrack As System.Drawing.Rectangle
        Dim oTrack As TrackItem
        Dim oScale As ScaleItem
        Dim t As Integer
        Dim lLabelHeight As Integer
        Dim lLabelWidth As Integer
        Dim dCurValue As Double
        Dim lMajorTicNum As Integer
        Dim sValue As String
        Dim lTotalHeight As Integer
        For Each oTrack In m_Tracks
            rcTrack = oTrack.Rect
            If oTrack.Scales.Count > 0 Then
                For Each oScale In oTrack.Scales
                    If oScale.Visible And oScale.LabelVisible Then
                        Y_Convert(oScale, True)
                        If (m_Orientation = 0) Then
                            ' StartPos and StopPos are fractions of the track height. For example,
                            ' with Top 100, Height 200, StartPos 0.25 and StopPos 0.75, the band
                            ' runs from 150 to 250. The swap keeps the band height non-negative
                            ' when StartPos is greater than StopPos.
                            t = rcTrack.Top + CInt(oScale.StartPos * rcTrack.Height)
                            lTotalHeight = rcTrack.Top + CInt(oScale.StopPos * rcTrack.Height)
                            If t > lTotalHeight Then  'data reversed
                                Swap(t, lTotalHeight)
                            End If
                            lrc.Y = t
                            lrc.Height = lTotalHeight - t
                        Else
                            ' In this orientation, the fractions are measured leftward from the
                            ' track's right edge. For example, with Right 500, Width 400, StartPos
                            ' 0 and StopPos 0.5, t is 500 and the other end is 300; after the swap
                            ' the band has X 300 and Width 200.
                            t = rcTrack.Right - CInt(oScale.StartPos * rcTrack.Width)
                            lTotalHeight = rcTrack.Right - CInt(oScale.StopPos * rcTrack.Width)
                            If t > lTotalHeight Then  'data reversed
                                Swap(t, lTotalHeight)
                            End If
                            lrc.X = t
                            lrc.Width = lTotalHeight - t
                        End If
                        lMajorTicNum = oScale.MajorTicNum

                        Dim i As Integer
                        i = 1

                        While i <= lMajorTicNum

                            ' Evenly spaced values, starting with the maximum. For example, with a
                            ' display max of 100, a min of 0 and 5 tics, the labels read 100, 75,
                            ' 50, 25 and 0.
                            dCurValue = mi_YDisplayMax - (i - 1) * (mi_YDisplayMax - mi_YDisplayMin) / (lMajorTicNum - 1)
                            ' DataType 0 formats the value directly. Otherwise the value is
                            ' treated as a base-10 exponent. A LabelFormat that contains "E"
                            ' prints 10^value, and any other format leaves only "10" here; the
                            ' exponent is drawn later through DrawLog10.
                            If oScale.DataType = 0 Then
                                sValue = Format(dCurValue, oScale.LabelFormat)
                            Else
                                If InStr(oScale.LabelFormat, "E") > 0 Then
                                    sValue = Format(10 ^ dCurValue, oScale.LabelFormat)
                                Else
                                    sValue = "10"
                                End If
                            End If

                            ' MeasureString returns floating-point sizes. Option Strict Off lets
                            ' them convert implicitly to Integer.
                            lLabelHeight = g.MeasureString(sValue, oScale.LabelFont).Height
                            lLabelWidth = g.MeasureString(sValue, oScale.LabelFont).Width
                            rc.Width = lLabelWidth
                            rc.Height = lLabelHeight

                            If (m_Orientation = 0) Then
                                If i = 1 Then
                                    ' lTotalHeight is free again because the band is already
                                    ' stored in lrc. It now holds the width of the first label,
                                    ' which acts as the reference column width for the
                                    ' LabelAlignMode cases below.
                                    lTotalHeight = lLabelWidth
                                End If
                                If oScale.Invert = False Then
                                    ' Label i sits (i-1)/(n-1) of the way down the band and is
                                    ' centred vertically on its tick. For example, with band top
                                    ' 150, height 100, n 5, i 2 and label height 12, Y is 150 + 25
                                    ' - 6 = 169. Invert measures from the band bottom instead.
                                    rc.Y = CInt(lrc.Top + (lrc.Height * (i - 1)) / (lMajorTicNum - 1) - lLabelHeight / 2)
                                Else
                                    rc.Y = CInt(lrc.Bottom - (lrc.Height * (i - 1)) / (lMajorTicNum - 1) - lLabelHeight / 2)
                                End If


                                rc.Width = lLabelWidth

                                ' TicMode 0 places labels left of the track, past TicOffset, a
                                ' fixed 10-pixel gap and LabelOffset; other modes place them to
                                ' the right. Within that column, mode 0 aligns to the column's
                                ' left edge and mode 1 to its right edge. Mode 2 centres each
                                ' label on the first label's width.
                                If (oScale.TicMode = 0) Then
                                    If oScale.LabelAlignMode = 0 Then  '刻度值左对齐
                                        rc.X = rcTrack.Left - oScale.TicOffset - 10 - lTotalHeight - oScale.LabelOffset
                                    ElseIf oScale.LabelAlignMode = 1 Then '刻度值右对齐
                                        rc.X = rcTrack.Left - oScale.TicOffset - 10 - oScale.LabelOffset - rc.Width
                                    ElseIf oScale.LabelAlignMode = 2 Then   '刻度值居中
                                        rc.X = rcTrack.Left - oScale.TicOffset - 10 - lTotalHeight / 2 - lLabelWidth / 2 - oScale.LabelOffset
                                    End If
                                Else
                                    If oScale.LabelAlignMode = 0 Then  '刻度值左对齐
                                        rc.X = rcTrack.Right + oScale.TicOffset + 10 + oScale.LabelOffset
                                    ElseIf oScale.LabelAlignMode = 1 Then '刻度值右对齐
                                        rc.X = rcTrack.Right + oScale.TicOffset + 10 + oScale.LabelOffset + lTotalHeight - rc.Width
                                    ElseIf oScale.LabelAlignMode = 2 Then   '刻度值居中
                                        rc.X = rcTrack.Right + oScale.TicOffset + 10 + lTotalHeight / 2 - lLabelWidth / 2 + oScale.LabelOffset
                                    End If
                                End If
                            Else
                                ' With the axes swapped, labels go below the track when TicMode is
                                ' 0 and above it otherwise, with the same 10-pixel gap.
                                If oScale.TicMode = 0 Then
                                    rc.Y = rcTrack.Bottom + oScale.TicOffset + 10 + oScale.LabelOffset
                                Else
                                    rc.Y = rcTrack.Top - oScale.TicOffset - 10 - oScale.LabelOffset - rc.Height
                                End If
                                If oScale.Invert = False Then
                                    ' Without Invert, tick positions step leftward from the band's
                                    ' right edge, so the first label (the maximum) is on the
                                    ' right.
                                    rc.X = CInt(lrc.Right - (lrc.Width * (i - 1)) / (lMajorTicNum - 1))
                                Else
                                    rc.X = CInt(lrc.Left + (lrc.Width * (i - 1)) / (lMajorTicNum - 1))
                                End If
                                ' Each label's X starts at its tick. Mode 1 puts the label's right
                                ' edge on the tick, mode 2 centres the label on it, and mode 0
                                ' leaves its left edge there.
                                If oScale.LabelAlignMode = 1 Then  '刻度值右对齐
                                    rc.X = rc.Left - lLabelWidth
                                ElseIf oScale.LabelAlignMode = 2 Then  '刻度值中间对齐
                                    rc.X = rc.Left - lLabelWidth / 2
                                End If
                            End If

                            ' The drawing branches follow the same DataType and "E" tests that
                            ' chose sValue. Log labels without "E" are drawn by DrawLog10 instead
                            ' of DrawString.
                            If oScale.DataType = 0 Then
                                Using br As New SolidBrush(oScale.LabelColor)
                                    g.DrawString(sValue, oScale.LabelFont, br, rc.Left, rc.Top)
                                End Using
                            Else
                                If InStr(oScale.LabelFormat, "E") > 0 Then
                                    Using br As New SolidBrush(oScale.LabelColor)
                                        g.DrawString(sValue, oScale.LabelFont, br, rc.Left, rc.Top)
                                    End Using
                                Else
                                    s_sYLogLabel = Format(dCurValue, oScale.LabelFormat)
                                    DrawLog10(g, "10", s_sYLogLabel, oScale.LabelFont, oScale.LabelColor, rc)
                                End If
                            End If

                            i += 1
                        End While
                    End If
                Next

            End If
        Next
    End Sub

    'Print the major tic label values of X axes
    Private Sub PrintXLabel(ByVal g As System.Drawing.Graphics)
        ' The loop counter is the class field s_iMajorTic, running from 1 to m_XMajorTicNum.
        For s_iMajorTic = 1 To m_XMajorTicNum
            ' With DisplayMode 0, ticks run evenly from the display minimum to the maximum. In the
            ' other mode, ticks start at mi_SpanValue. Any tick beyond mi_SweepValue is moved back
            ' by one full display range. For example, with span 50, range 100, 5 ticks and sweep
            ' 80, the ticks read 50, 75, 0, 25 and 50.
            If m_DisplayMode = 0 Then '时基模式0，非延时
                s_dCurValue = mi_XDisplayMin + (s_iMajorTic - 1) * (mi_XDisplayMax - mi_XDisplayMin) / (m_XMajorTicNum - 1)
            Else '延时模式
                s_dCurValue = mi_SpanValue + (s_iMajorTic - 1) * (mi_XDisplayMax - mi_XDisplayMin) / (m_XMajorTicNum - 1)
                If mi_SweepValue < s_dCurValue Then
                    s_dCurValue = mi_SpanValue - (m_XMajorTicNum - s_iMajorTic) * (mi_XDisplayMax - mi_XDisplayMin) / (m_XMajorTicNum - 1)
                End If

            End If
            ' If the format contains any of y, m, d, h or s, the value is converted with
            ' DoubleToDate and formatted as a date. Otherwise it is formatted as a number. Calling
            ' ToLower on these one-letter literals leaves them unchanged.
            If m_XDataType = 0 Then
                If InStr(m_XLabelFormat, "y".ToLower) <> 0 _
                Or InStr(m_XLabelFormat, "m".ToLower) <> 0 _
                Or InStr(m_XLabelFormat, "d".ToLower) <> 0 _
                Or InStr(m_XLabelFormat, "h".ToLower) <> 0 _
                Or InStr(m_XLabelFormat, "s".ToLower) <> 0 Then

                    s_sLabelValue = DoubleToDate(s_dCurValue).ToString(m_XLabelFormat)
                Else
                    s_sLabelValue = Format(s_dCurValue, m_XLabelFormat)
                End If
            Else
                ' The log case works as it does for Y labels. An "E" format prints 10^value;
                ' otherwise the value becomes the exponent drawn by DrawLog10.
                If InStr(m_XLabelFormat, "E") > 0 Then
                    s_sLabelValue = Format(10 ^ s_dCurValue, m_XLabelFormat)
                Else
                    s_sLabelValue = "10"
                End If
            End If


            s_lLabelHeight = g.MeasureString(s_sLabelValue, m_XLabelFont).Height
            s_lLabelWidth = g.MeasureString(s_sLabelValue, m_XLabelFont).Width
            m_rcXLabel.Width = s_lLabelWidth
            m_rcXLabel.Height = s_lLabelHeight


            ' X labels are always placed against the last track in m_Tracks, so at least one track
            ' must exist.
            s_rcXTrack = m_Tracks(m_Tracks.Count - 1).Rect

            If (m_Orientation = 0) Then

                ' When m_Orientation is 0, labels sit below the last track, past its XTicOffset, a
                ' 10-pixel gap and m_XLabelOffset.
                m_rcXLabel.Y = s_rcXTrack.Bottom + m_Tracks(m_Tracks.Count - 1).XTicOffset + 10 + m_XLabelOffset

                ' Direction 0 steps ticks from left to right, and any other direction from right
                ' to left. For example, with Left 100, Width 400, 5 ticks and tick 3, X is 100 +
                ' 200 = 300.
                If (m_Direction = 0) Then
                    m_rcXLabel.X = CInt(s_rcXTrack.Left + (s_rcXTrack.Width * (s_iMajorTic - 1)) / (m_XMajorTicNum - 1))
                Else
                    m_rcXLabel.X = CInt(s_rcXTrack.Right - (s_rcXTrack.Width * (s_iMajorTic - 1)) / (m_XMajorTicNum - 1))
                End If

                ' Mode 1 puts the label's right edge on the tick and mode 2 centres the label on
                ' it. Any other mode leaves the label's left edge at the tick.
                If m_XLabelAlign = 1 Then  '刻度值右对齐
                    m_rcXLabel.X = m_rcXLabel.Left - s_lLabelWidth
                ElseIf m_XLabelAlign = 2 Then  '刻度值中间对齐
                    m_rcXLabel.X = m_rcXLabel.Left - s_lLabelWidth / 2
                End If
            Else
                ' With the axes swapped, X labels form a column left of the track. The first
                ' label's width is kept as the column width used by the alignment modes below.
                If s_iMajorTic = 1 Then
                    s_lXLabelWidth = s_lLabelWidth
                End If
                If (m_Direction = 0) Then
                    ' Each label is centred vertically on its tick, stepping down from the top
                    ' when Direction is 0 and up from the bottom otherwise.
                    m_rcXLabel.Y = CInt(s_rcXTrack.Top + (s_rcXTrack.Height * (s_iMajorTic - 1)) / (m_XMajorTicNum - 1) - s_lLabelHeight / 2)
                Else
                    m_rcXLabel.Y = CInt(s_rcXTrack.Bottom - (s_rcXTrack.Height * (s_iMajorTic - 1)) / (m_XMajorTicNum - 1) - s_lLabelHeight / 2)
                End If

                ' Mode 0 aligns labels to the column's left edge, mode 1 to the right edge next to
                ' the ticks, and any other mode centres them on the first label's width.
                If m_XLabelAlign = 0 Then
                    m_rcXLabel.X = s_rcXTrack.Left - m_Tracks(m_Tracks.Count - 1).XTicOffset - 10 - s_lXLabelWidth - m_XLabelOffset
                ElseIf m_XLabelAlign = 1 Then
                    m_rcXLabel.X = s_rcXTrack.Left - m_Tracks(m_Tracks.Count - 1).XTicOffset - 10 - m_XLabelOffset - s_lLabelWidth
                Else
                    m_rcXLabel.X = s_rcXTrack.Left - m_Tracks(m_Tracks.Count - 1).XTicOffset - 10 - s_lXLabelWidth / 2 - s_lLabelWidth / 2 - m_XLabelOffset
                End If
            End If

            If m_XDataType = 0 Then
                Using br As New SolidBrush(m_XLabelColor)
                    g.DrawString(s_sLabelValue, m_XLabelFont, br, m_rcXLabel.Left, m_rcXLabel.Top)
                End Using
            Else
                If InStr(m_XLabelFormat, "E") > 0 Then
                    Using br As New SolidBrush(m_XLabelColor)
                        g.DrawString(s_sLabelValue, m_XLabelFont, br, m_rcXLabel.Left, m_rcXLabel.Top)
                    End Using
                Else
                    ' The exponent is formatted with m_XLabelFormat and drawn after "10" by
                    ' DrawLog10.
                    s_sXLogLabel = Format(s_dCurValue, m_XLabelFormat)
                    DrawLog10(g, "10", s_sXLogLabel, m_XLabelFont, m_XLabelColor, m_rcXLabel)
                End If
            End If


        Next

    End Sub

#End Region

#Region " Methods, function "
    '-------------------------------------------------------------------------
    'Pan X Display min and max value
    Private Sub PanXYData(ByVal X As Integer, ByVal Y As Integer)

        ' Loads the shared X range fields. The matching X_Convert(False) below writes the changed
        ' display range back.
        X_Convert(True)

        Dim dis As Double

        Dim rc As System.Drawing.Rectangle

        Dim x0 As Double

        ' The current display width, kept unchanged so that panning only shifts the window.
        dis = mi_XDisplayMax - mi_XDisplayMin

        ' Uses the rectangle of the clicked track. MoveXTwoSlds, which repeats this calculation,
        ' uses the last track instead.
        rc = m_Tracks(m_ClickTrackID).Rect


        If (m_Orientation = 0) Then
            If m_Direction = 0 Then
                ' Maps the pointer, less mi_TwoSldDeltaX, to a new display maximum measured back
                ' from the right edge. For example, with XMin 0, XMax 1000, Right 500, Width 400,
                ' X 400 and a delta of 0, the result is 1000 - 1000 * 100 / 400 = 750. Other
                ' directions measure from the left or top edge.
                x0 = mi_XMax - (mi_XMax - mi_XMin) * (rc.Right - X - mi_TwoSldDeltaX) / rc.Width
            Else
                x0 = mi_XMax - (mi_XMax - mi_XMin) * (X - mi_TwoSldDeltaX - rc.Left) / rc.Width
            End If
        Else
            If m_Direction = 0 Then
                x0 = mi_XMax - (mi_XMax - mi_XMin) * (rc.Bottom - Y - mi_TwoSldDeltaX) / rc.Height
            Else
                x0 = mi_XMax - (mi_XMax - mi_XMin) * (Y - mi_TwoSldDeltaX - rc.Top) / rc.Height
            End If
        End If
        ' Clamps so the whole window stays inside [XMin, XMax]. For example, with a width of 200
        ' and a computed maximum of 150, the maximum is raised to 200 and the minimum becomes 0.
        If x0 < mi_XMin + dis Then
            x0 = mi_XMin + dis
        End If
        If x0 > mi_XMax Then
            x0 = mi_XMax
        End If
        mi_XDisplayMax = x0
        mi_XDisplayMin = mi_XDisplayMax - dis

        X_Convert(False)
        ' Redraws the dynamic parts of the chart with cstRedrawDynamic.
        cstRedrawDynamic()


    End Sub

    '-------------------------------------------------------------------------
    'return the index of the double slds of the x axes, return -1 if not found

    Private Function GetBetweenXSliders(ByVal X As Integer, ByVal Y As Integer) As Integer
        ' Returns 1 when the point lies between the centres of the left and right X sliders and
        ' inside the left slider's cross-axis extent. Otherwise it returns -1. The test assumes
        ' that the left slider's centre comes before the right slider's centre along the axis.
        Dim i As Integer
        i = -1
        If (m_Orientation = 0) Then
            If X > mi_rcLeftSld.Left + mi_rcLeftSld.Width / 2 And X < mi_rcRightSld.Left + mi_rcRightSld.Width / 2 And Y > mi_rcLeftSld.Top And Y < mi_rcLeftSld.Top + mi_rcLeftSld.Height Then
                i = 1
            End If
        Else

            If Y > mi_rcLeftSld.Top + mi_rcLeftSld.Height / 2 And Y < mi_rcRightSld.Top + mi_rcRightSld.Height / 2 And X > mi_rcLeftSld.Left And X < mi_rcLeftSld.Left + mi_rcLeftSld.Width Then
                i = 1
            End If
        End If
        Return i
    End Function

    '-------------------------------------------------------------------------
    'return the index of the scale of the double slds of the y axes, return -1 if not found

    Private Function GetBetweenYSliders(ByVal X As Integer, ByVal Y As Integer) As Integer
        Dim i As Integer
        Dim j As Integer

        ' Reset first so that a miss returns -1 and leaves both IDs at -1.
        mi_YTwoSldTrackID = -1
        mi_YTwoSldScaleID = -1
        Dim oScaleItem As ScaleItem
        If (m_Orientation = 0) Then
            For i = 0 To m_Tracks.Count - 1
                For j = 0 To m_Tracks(i).Scales.Count - 1
                    oScaleItem = m_Tracks(i).Scales(j)

                    If oScaleItem.Visible And oScaleItem.SliderVisible Then
                        ' The two Or branches accept the point between the two slider centres
                        ' whichever slider lies above the other, as happens when Invert places the
                        ' maximum slider lower. The hit also requires the point to lie across
                        ' slider 0's width. The rectangles come from the last DrawYDisplaySld
                        ' pass.
                        If (Y >= (oScaleItem.rcYDisplaySld(0).Top + oScaleItem.rcYDisplaySld(0).Height / 2) And Y <= (oScaleItem.rcYDisplaySld(1).Top + oScaleItem.rcYDisplaySld(1).Height / 2)) _
                            Or (Y <= (oScaleItem.rcYDisplaySld(0).Top + oScaleItem.rcYDisplaySld(0).Height / 2) And Y >= (oScaleItem.rcYDisplaySld(1).Top + oScaleItem.rcYDisplaySld(1).Height / 2)) Then

                            If X >= oScaleItem.rcYDisplaySld(0).Left And X <= oScaleItem.rcYDisplaySld(0).Right Then
                                mi_YTwoSldTrackID = i
                                mi_YTwoSldScaleID = j
                                ' GoTo leaves both loops at the first matching scale, in track
                                ' order and then scale order. The track index stays in
                                ' mi_YTwoSldTrackID for MoveYTwoSlds.
                                GoTo out
                            End If
                        End If
                    End If

                Next
            Next
        Else

            For i = 0 To m_Tracks.Count - 1
                For j = 0 To m_Tracks(i).Scales.Count - 1
                    oScaleItem = m_Tracks(i).Scales(j)

                    If oScaleItem.Visible And oScaleItem.SliderVisible Then
                        If (X >= oScaleItem.rcYDisplaySld(0).Left + oScaleItem.rcYDisplaySld(0).Width / 2 And X <= oScaleItem.rcYDisplaySld(1).Left + oScaleItem.rcYDisplaySld(1).Width / 2) _
                            Or (X <= oScaleItem.rcYDisplaySld(0).Left + oScaleItem.rcYDisplaySld(0).Width / 2 And X >= oScaleItem.rcYDisplaySld(1).Left + oScaleItem.rcYDisplaySld(1).Width / 2) Then
                            If Y >= oScaleItem.rcYDisplaySld(0).Top And Y <= oScaleItem.rcYDisplaySld(0).Bottom Then
                                mi_YTwoSldTrackID = i
                                mi_YTwoSldScaleID = j
                                GoTo out
                            End If
                        End If
                    End If
                Next
            Next
        End If
out:
        Return mi_YTwoSldScaleID
    End Function

    '-------------------------------------------------------------------------
    'move both x slds to the cursor pos


    Private Sub MoveXTwoSlds(ByVal X As Integer, ByVal Y As Integer)
        ' Follows the same steps as PanXYData, but measures against the last track's rectangle
        ' rather than the clicked track's.
        X_Convert(True)



        Dim dis As Double

        Dim rc As System.Drawing.Rectangle

        Dim x0 As Double

        dis = mi_XDisplayMax - mi_XDisplayMin

        rc = m_Tracks(m_Tracks.Count - 1).Rect


        If (m_Orientation = 0) Then
            If m_Direction = 0 Then
                x0 = mi_XMax - (mi_XMax - mi_XMin) * (rc.Right - X - mi_TwoSldDeltaX) / rc.Width
            Else
                x0 = mi_XMax - (mi_XMax - mi_XMin) * (X - mi_TwoSldDeltaX - rc.Left) / rc.Width
            End If
        Else
            If m_Direction = 0 Then
                x0 = mi_XMax - (mi_XMax - mi_XMin) * (rc.Bottom - Y - mi_TwoSldDeltaX) / rc.Height
            Else
                x0 = mi_XMax - (mi_XMax - mi_XMin) * (Y - mi_TwoSldDeltaX - rc.Top) / rc.Height
            End If
        End If
        ' Clamps the window to [XMin, XMax] while keeping its width, then derives the minimum from
        ' the maximum.
        If x0 < mi_XMin + dis Then
            x0 = mi_XMin + dis
        End If
        If x0 > mi_XMax Then
            x0 = mi_XMax
        End If
        mi_XDisplayMax = x0
        mi_XDisplayMin = mi_XDisplayMax - dis
        X_Convert(False)
        cstRedrawDynamic()
    End Sub


    '-------------------------------------------------------------------------
    'move both y slds to the cursor pos
    Private Sub MoveYTwoSlds(ByVal X As Integer, ByVal Y As Integer)

        Dim dis As Double
        Dim rc As System.Drawing.Rectangle
        Dim y0 As Double
        Dim oScaleItem As ScaleItem
        ' Indexes with the IDs set by GetBetweenYSliders. Those IDs must not be -1 when this
        ' method runs.
        rc = m_Tracks(mi_YTwoSldTrackID).Rect
        oScaleItem = m_Tracks(mi_YTwoSldTrackID).Scales(mi_YTwoSldScaleID)
        ' Loads this scale's range into the shared mi_Y* fields. Y_Convert(oScaleItem, False)
        ' later stores the shifted display range back to the same scale.
        Y_Convert(oScaleItem, True)
        dis = mi_YDisplayMax - mi_YDisplayMin


        If (m_Orientation = 0) Then
            If oScaleItem.Invert = False Then
                ' Maps the pointer, less mi_TwoSldDeltaY, to a new display maximum using the whole
                ' track rectangle. For example, with YMin 0, YMax 100, Top 50, Height 200 and Y
                ' 100, the result is 100 - 100 * 50 / 200 = 75. Invert measures from the bottom or
                ' left edge instead.
                y0 = mi_YMax - (mi_YMax - mi_YMin) * (Y - rc.Top - mi_TwoSldDeltaY) / rc.Height
            Else
                y0 = mi_YMax - (mi_YMax - mi_YMin) * (rc.Bottom - Y - mi_TwoSldDeltaY) / rc.Height
            End If
        Else
            If oScaleItem.Invert = False Then
                y0 = mi_YMax - (mi_YMax - mi_YMin) * (rc.Right - X - mi_TwoSldDeltaY) / rc.Width
            Else
                y0 = mi_YMax - (mi_YMax - mi_YMin) * (X - rc.Left - mi_TwoSldDeltaY) / rc.Width
            End If
        End If

        ' Clamps so the shifted window stays inside [YMin, YMax], preserving its height dis.
        If y0 < mi_YMin + dis Then
            y0 = mi_YMin + dis
        End If
        If y0 > mi_YMax Then
            y0 = mi_YMax
        End If
        mi_YDisplayMax = y0
        mi_YDisplayMin = y0 - dis

        Y_Convert(oScaleItem, False)


        ' A Y change calls DrawGraph, whereas the X slider methods call cstRedrawDynamic.
        DrawGraph()
    End Sub

    '--------------------------------------------------------------------------------
    'Move left cursor x

    Private Sub MoveXLeftSld(ByVal X As Integer, ByVal Y As Integer)

        X_Convert(True)
        Dim rc As System.Drawing.Rectangle
        Dim x0 As Double

        rc = m_Tracks(m_Tracks.Count - 1).Rect
        If (m_Orientation = 0) Then
            ' If the pointer has passed the right slider's centre, control switches to the right
            ' slider by setting mi_MouseClick to 2, and the method returns. Within half a slider
            ' width before the right slider, the move is ignored so that the sliders do not
            ' overlap.
            If X > mi_rcRightSld.Left + mi_rcRightSld.Width / 2 Then
                mi_MouseClick = 2
                Exit Sub
            End If
            If X > mi_rcRightSld.Left - mi_rcRightSld.Width / 2 Then
                Exit Sub
            End If

            If m_Direction = 0 Then
                ' Linear pixel-to-value mapping. For example, with XMin 0, XMax 1000, Left 100,
                ' Width 400 and X 200, the value is 250. Other directions measure from the right
                ' or bottom edge.
                x0 = mi_XMin + (mi_XMax - mi_XMin) * (X - rc.Left) / rc.Width
            Else
                x0 = mi_XMin + (mi_XMax - mi_XMin) * (rc.Right - X) / rc.Width
            End If
        Else
            If Y > mi_rcRightSld.Top + mi_rcRightSld.Height / 2 Then
                mi_MouseClick = 2
                Exit Sub
            End If
            If Y > mi_rcRightSld.Top - mi_rcRightSld.Height / 2 Then
                Exit Sub
            End If

            If m_Direction = 0 Then
                x0 = mi_XMin + (mi_XMax - mi_XMin) * (Y - rc.Top) / rc.Height
            Else
                x0 = mi_XMin + (mi_XMax - mi_XMin) * (rc.Bottom - Y) / rc.Height
            End If
        End If

        ' Clamps only to the full range; the pixel guards above keep this slider from crossing the
        ' other one.
        If x0 > mi_XMax Then
            x0 = mi_XMax
        End If
        If x0 < mi_XMin Then
            x0 = mi_XMin
        End If
        ' With Direction 0 the left slider sets the display minimum. When the axis is reversed it
        ' sets the maximum.
        If m_Direction = 0 Then
            mi_XDisplayMin = x0
        Else
            mi_XDisplayMax = x0
        End If

        X_Convert(False)


        cstRedrawDynamic()

    End Sub


    '--------------------------------------------------------------------------------
    'Move right cursor x

    Private Sub MoveXRightSld(ByVal X As Integer, ByVal Y As Integer)
        X_Convert(True)

        Dim rc As System.Drawing.Rectangle
        Dim x0 As Double

        rc = m_Tracks(m_Tracks.Count - 1).Rect

        If (m_Orientation = 0) Then
            ' The left operand reduces to the left slider's centre. Crossing it switches control
            ' to the left slider through mi_MouseClick = 1. The next test ignores moves within
            ' half a slider width past the left slider's far edge.
            If X < mi_rcLeftSld.Left + mi_rcLeftSld.Width - mi_rcLeftSld.Width / 2 Then
                mi_MouseClick = 1
                Exit Sub
            End If
            If X < mi_rcLeftSld.Left + mi_rcLeftSld.Width + mi_rcRightSld.Width / 2 Then
                Exit Sub
            End If

            If m_Direction = 0 Then
                x0 = mi_XMin + (mi_XMax - mi_XMin) * (X - rc.Left) / rc.Width
            Else
                x0 = mi_XMin + (mi_XMax - mi_XMin) * (rc.Right - X) / rc.Width
            End If
        Else

            If Y < mi_rcLeftSld.Top + mi_rcLeftSld.Height / 2 Then
                mi_MouseClick = 1
                Exit Sub
            End If
            If Y < mi_rcLeftSld.Top + mi_rcLeftSld.Height + mi_rcRightSld.Height / 2 Then
                Exit Sub
            End If

            If m_Direction = 0 Then
                x0 = mi_XMin + (mi_XMax - mi_XMin) * (Y - rc.Top) / rc.Height
            Else
                x0 = mi_XMin + (mi_XMax - mi_XMin) * (rc.Bottom - Y) / rc.Height
            End If

        End If

        If x0 > mi_XMax Then
            x0 = mi_XMax
        End If
        If x0 < mi_XMin Then
            x0 = mi_XMin
        End If
        ' Mirrors MoveXLeftSld: with Direction 0 this slider sets the display maximum, and
        ' otherwise the minimum.
        If m_Direction = 0 Then
            mi_XDisplayMax = x0
        Else
            mi_XDisplayMin = x0
        End If
        X_Convert(False)

        cstRedrawDynamic()
    End Sub

    '-------------------------------------------------------------------------
    'Draw two y slider

    Private Sub DrawYDisplaySld(ByVal g As System.Drawing.Graphics, ByVal nTrackID As Integer)
        ' For each visible scale with SliderVisible set on the given track, places two sliders
        ' beside the scale's band. Slider 0 marks the display maximum and slider 1 the display
        ' minimum. Their rectangles are saved in rcYDisplaySld for the hit tests, and each is
        ' drawn as an icon or, without one, a black outline.
        Dim rcSld(1) As Rectangle
        Dim i As Integer
        Dim oScale As ScaleItem

        If m_Tracks(nTrackID).Scales.Count = 0 Then
            Return
        End If
        For Each oScale In m_Tracks(nTrackID).Scales

            If oScale.Visible And oScale.SliderVisible Then
                Y_Convert(oScale, True)

                Dim rc As System.Drawing.Rectangle
                Dim rcScale As System.Drawing.Rectangle
                rcScale = m_Tracks(nTrackID).Rect
                rc = rcScale  '刻度所在的区域


                Dim t As Integer
                Dim lTotalHeight As Integer
                If (m_Orientation = 0) Then
                    ' Computes the same StartPos/StopPos band as PrintYLabel, so the sliders line
                    ' up with the labels.
                    t = rcScale.Top + CInt(oScale.StartPos * rcScale.Height)
                    lTotalHeight = rcScale.Top + CInt(oScale.StopPos * rcScale.Height)
                    If t > lTotalHeight Then
                        Swap(t, lTotalHeight)
                    End If
                    rc.Y = t
                    rc.Height = lTotalHeight - t
                Else
                    t = rcScale.Right - CInt(oScale.StartPos * rcScale.Width)
                    lTotalHeight = rcScale.Right - CInt(oScale.StopPos * rcScale.Width)
                    If t > lTotalHeight Then
                        Swap(t, lTotalHeight)
                    End If
                    rc.X = t
                    rc.Width = lTotalHeight - t
                End If


                If (m_Orientation = 0) Then
                    ' Sliders are 10 by 8 pixels and sit on the tick side given by TicMode, just
                    ' outside TicOffset.
                    rcSld(0).Width = 10
                    rcSld(0).Height = 8

                    If oScale.TicMode = 0 Then
                        rcSld(0).X = rc.Left - oScale.TicOffset - rcSld(0).Width
                    Else
                        rcSld(0).X = rc.Right + oScale.TicOffset
                    End If
                    ' Copying gives slider 1 the same X and size, so only its Y differs from
                    ' slider 0.
                    rcSld(1) = rcSld(0)
                    If oScale.Invert = False Then
                        ' Slider 0 is centred on the display maximum measured down from the band
                        ' top. For example, with YMin 0, YMax 100, display max 80, Top 100 and
                        ' Height 200, Y is 100 + 40 - 4 = 136. Invert measures up from the bottom.
                        rcSld(0).Y = rc.Top + rc.Height * (mi_YMax - mi_YDisplayMax) / (mi_YMax - mi_YMin) - rcSld(0).Height / 2
                    Else
                        rcSld(0).Y = rc.Bottom - rc.Height * (mi_YMax - mi_YDisplayMax) / (mi_YMax - mi_YMin) - rcSld(0).Height / 2
                    End If
                    If oScale.Invert = False Then
                        rcSld(1).Y = rc.Top + rc.Height * (mi_YMax - mi_YDisplayMin) / (mi_YMax - mi_YMin) - rcSld(1).Height / 2
                    Else
                        rcSld(1).Y = rc.Bottom - rc.Height * (mi_YMax - mi_YDisplayMin) / (mi_YMax - mi_YMin) - rcSld(1).Height / 2
                    End If


                Else
                    rcSld(0).Height = 10
                    rcSld(0).Width = 8
                    If oScale.TicMode = 0 Then
                        rcSld(0).Y = rc.Bottom + oScale.TicOffset
                    Else
                        rcSld(0).Y = rc.Top - oScale.TicOffset - rcSld(0).Height
                    End If
                    rcSld(1) = rcSld(0)

                    If oScale.Invert = False Then
                        ' With the axes swapped, the sliders are 8 by 10 pixels and are positioned
                        ' from the band's left edge, or from its right edge with Invert.
                        rcSld(0).X = rc.Left + rc.Width * (mi_YDisplayMax - mi_YMin) / (mi_YMax - mi_YMin) - rcSld(0).Width / 2
                    Else
                        rcSld(0).X = rc.Right - rc.Width * (mi_YDisplayMax - mi_YMin) / (mi_YMax - mi_YMin) - rcSld(0).Width / 2
                    End If
                    If oScale.Invert = False Then
                        rcSld(1).X = rc.Left + rc.Width * (mi_YDisplayMin - mi_YMin) / (mi_YMax - mi_YMin) - rcSld(1).Width / 2
                    Else
                        rcSld(1).X = rc.Right - rc.Width * (mi_YDisplayMin - mi_YMin) / (mi_YMax - mi_YMin) - rcSld(1).Width / 2
                    End If
                End If

                For i = 0 To 1
                    ' The stored rectangles are what GetBetweenYSliders and GetYDisplaySldClick
                    ' test against, so the hit tests reflect the last draw.
                    oScale.rcYDisplaySld(i).X = rcSld(i).Left
                    oScale.rcYDisplaySld(i).Y = rcSld(i).Top
                    oScale.rcYDisplaySld(i).Width = rcSld(i).Width
                    oScale.rcYDisplaySld(i).Height = rcSld(i).Height

                    If (m_Orientation = 0) Then
                        If oScale.TicMode = 0 Then
                            If mi_YDispSldLeftPic IsNot Nothing Then
                                g.DrawIcon(mi_YDispSldLeftPic, rcSld(i).Left, rcSld(i).Top)
                            Else
                                Using p As New Pen(Color.Black, 1)
                                    g.DrawRectangle(p, rcSld(i))
                                End Using
                            End If
                        Else
                            If mi_YDispSldRightPic IsNot Nothing Then
                                g.DrawIcon(mi_YDispSldRightPic, rcSld(i).Left, rcSld(i).Top)
                            Else
                                Using p As New Pen(Color.Black, 1)
                                    g.DrawRectangle(p, rcSld(i))
                                End Using
                            End If
                        End If
                    Else
                        ' In this orientation, the sliders reuse the X slider's up and down icons.
                        If oScale.TicMode = 0 Then
                            If mi_XDispSldUpPic IsNot Nothing Then
                                g.DrawIcon(mi_XDispSldUpPic, rcSld(i).Left, rcSld(i).Top)
                            Else
                                Using p As New Pen(Color.Black, 1)
                                    g.DrawRectangle(p, rcSld(i))
                                End Using
                            End If
                        Else
                            If mi_XDispSldDownPic IsNot Nothing Then
                                g.DrawIcon(mi_XDispSldDownPic, rcSld(i).Left, rcSld(i).Top)
                            Else
                                Using p As New Pen(Color.Black, 1)
                                    g.DrawRectangle(p, rcSld(i))
                                End Using
                            End If
                        End If

                    End If
                Next

            End If

        Next

    End Sub

    '-------------------------------------------------------------------------
    'print all y displaysliders
    Private Sub DrawAllYDisplaySld(ByVal g As System.Drawing.Graphics)
        Dim i As Integer
        ' Draws and records the sliders for every track in order.
        For i = 0 To m_Tracks.Count - 1
            DrawYDisplaySld(g, i)
        Next
    End Sub


    '-------------------------------------------------------------------------
    'return 1 if a display sld is clicked, return 0: not clicked
    Private Function GetYDisplaySldClick(ByVal X As Integer, ByVal Y As Integer) As Integer
        ' Returns 1 for the first slider rectangle that contains the point, checked by track, then
        ' scale, then slider index. It records the track, the scale and the slider index (0 for
        ' display max, 1 for display min). On a miss it returns 0 and leaves the mi_YDispSld*
        ' fields unchanged.
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim rc As Rectangle
        Dim bFound As Integer

        For i = 0 To m_Tracks.Count - 1
            For j = 0 To m_Tracks(i).Scales.Count - 1
                If m_Tracks(i).Scales(j).Visible And m_Tracks(i).Scales(j).SliderVisible Then
                    For k = 0 To 1
                        rc = m_Tracks(i).Scales(j).rcYDisplaySld(k)
                        If rc.Contains(X, Y) Then
                            bFound = 1
                            ' GoTo keeps i, j and k at the hit values. A loop that runs to
                            ' completion would leave them past their last index.
                            GoTo out
                        End If
                    Next
                End If
            Next
        Next
out:
        If bFound = 1 Then
            mi_YDispSldTrack = i
            mi_YDispSldScale = j
            mi_YDispSldIndex = k
        End If
        Return bFound
    End Function

#End Region


End Class
