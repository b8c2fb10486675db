' Handles the trend control's track separators, cursor feedback, slider icons, log-scale
' conversion, and the drawing of marks and annotations. SetMouseCursor runs ordered hit tests on a
' point; through GetTrackSep it also leaves the separator number in mi_ResizeTrackID, which
' ResizeTrack reads when it moves track edges. Track geometry is kept twice: as pixel Rect and
' ClientRect, and as StartPos/StopPos fractions of the plot area. ResizeTrack updates both before
' calling DrawGraph. X_Convert and Y_Convert move axis ranges between the m_ fields and the mi_
' working fields, which the drawing code reads. The non-landscape layout stacks tracks right to
' left and swaps the screen axes.
Option Strict Off
Option Explicit On 
Imports System.Math
Imports System.Resources
Imports System.Drawing.Drawing2D
Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Calls SetXDisplaySld first, then draws the same icon at both mi_rcLeftSld and mi_rcRightSld.
    ''' Landscape uses the X up icon and the other orientation uses the Y left icon. Only each
    ''' rectangle's top-left corner positions an icon. When the icon is Nothing, a 1-pixel black
    ''' outline of each rectangle is drawn instead.
    ''' </summary>
    Private Sub DrawXDisplaySld(ByVal g As Graphics)
        SetXDisplaySld()
        If m_Orientation = TrendOrientation.Landscape Then
            If (Not (mi_XDispSldUpPic Is Nothing)) Then
                g.DrawIcon(mi_XDispSldUpPic, mi_rcLeftSld.Left, _
                mi_rcLeftSld.Top)
                g.DrawIcon(mi_XDispSldUpPic, mi_rcRightSld.Left, _
                mi_rcRightSld.Top)
            Else
                Using pn As New Pen(Color.Black, 1.0F)
                    g.DrawRectangle(pn, mi_rcLeftSld)
                    g.DrawRectangle(pn, mi_rcRightSld)
                End Using
            End If
        Else
            If (Not (mi_YDispSldLeftPic Is Nothing)) Then
                g.DrawIcon(mi_YDispSldLeftPic, mi_rcLeftSld.Left, _
                mi_rcLeftSld.Top)
                g.DrawIcon(mi_YDispSldLeftPic, mi_rcRightSld.Left, _
                mi_rcRightSld.Top)
            Else
                Using pn As New Pen(Color.Black, 1.0F)
                    g.DrawRectangle(pn, mi_rcLeftSld)
                    g.DrawRectangle(pn, mi_rcRightSld)
                End Using
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads the four slider icons by key from the ProjectResources resource set of the executing
    ''' assembly. A key that GetObject does not find leaves its field Nothing, which sends
    ''' DrawXDisplaySld to its rectangle fallback. Of the four, only the up and left icons are drawn
    ''' in this file.
    ''' </summary>
    Private Sub LoadSliderIcon()
        Dim rm As ResourceManager = New ResourceManager("ProjectResources", Reflection.Assembly.GetExecutingAssembly())

        mi_XDispSldUpPic = rm.GetObject("ico10")
        mi_XDispSldDownPic = rm.GetObject("ico11")
        mi_YDispSldRightPic = rm.GetObject("ico12")
        mi_YDispSldLeftPic = rm.GetObject("ico13")
        rm = Nothing
    End Sub
    ''' <summary>
    ''' Returns i when the point lies in the gap between track i-1 and track i. In landscape that
    ''' gap runs from the bottom of track i-1 to the top of track i. Otherwise tracks run right to
    ''' left, so the gap runs from the right edge of track i to the left edge of track i-1. Example:
    ''' track 0 bottom 100, track 1 top 105 and Y=102 give 1.
    ''' </summary>
    Private Function GetTrackSep(ByVal X As Integer, ByVal Y As Integer, ByRef Index As Integer) As Integer
        '    返回值:
        '        0, 不在分隔线上
        '        1, iTrack-1与itrack之间的分隔线,
        '        Index 返回iTrack值

        Dim i As Integer
        Dim r1 As Rectangle, r2 As Rectangle

        ' One track, or sizing switched off, leaves no separator to grab. With zero tracks both
        ' loops run no times and the result is also 0. Edges count as inside the gap.
        If m_Tracks.Count = 1 Or Not m_EnableTrackSizing Then
            GetTrackSep = 0
            GoTo sub_end
        End If
        If m_Orientation = TrendOrientation.Landscape Then
            For i = 1 To m_Tracks.Count - 1
                r1 = m_Tracks(i - 1).Rect
                r2 = m_Tracks(i).Rect
                If Y >= r1.Bottom And Y <= r2.Top Then
                    GetTrackSep = i
                    GoTo sub_end
                End If
            Next i
        Else
            For i = 1 To m_Tracks.Count - 1
                r1 = m_Tracks(i - 1).Rect
                r2 = m_Tracks(i).Rect
                If X <= r1.Left And X >= r2.Right Then
                    GetTrackSep = i
                    GoTo sub_end
                End If
            Next i
        End If
        GetTrackSep = 0
' Every exit passes through here, so Index always equals the return value. SetMouseCursor relies
' on this to store the separator number.
sub_end:
        Index = GetTrackSep
        Return GetTrackSep
    End Function
    ''' <summary>
    ''' Split and resize cursors turn with orientation, because in the non-landscape layout tracks
    ''' sit side by side and the X axis runs vertically. Codes not listed, such as 0, 5 or -1, fall
    ''' to the default arrow.
    ''' </summary>
    Private Sub SetCursor(ByVal Index As Integer)
        Select Case Index
            Case 1, 2, 3, 8
                'cstXCursLeftSld = 1
                'cstXCursRightSld = 2
                'cstYCursSld = 3
                'cstXSldBetween = 6
                'cstYSldBetween = 7
                'cstInTrack = 8

                Cursor = Cursors.Hand
            Case 4 '   cstChnSep,             '道间分隔线
                If m_Orientation = TrendOrientation.Landscape Then
                    Cursor = Cursors.HSplit
                Else
                    Cursor = Cursors.VSplit
                End If
            Case 6 '   cstXSldBetween,        '横向滑尺之间
                If m_Orientation = TrendOrientation.Landscape Then
                    Cursor = Cursors.SizeWE
                Else
                    Cursor = Cursors.SizeNS
                End If
            Case 7 '   cstYSldBetween,        '纵向滑尺之间
                If m_Orientation = TrendOrientation.Landscape Then
                    Cursor = Cursors.SizeNS
                Else
                    Cursor = Cursors.SizeWE
                End If
            Case Else
                Cursor = Cursors.Default
        End Select
    End Sub
    ''' <summary>
    ''' Tries hit tests in a fixed priority: X sliders, Y cursor slider, track separator, between X
    ''' sliders, between Y sliders, inside a track. The ElseIf chain stops at the first hit. So if a
    ''' hidden X slider's rectangle is hit, i stays 0, the default cursor is shown, and the later
    ''' tests are never tried.
    ''' </summary>
    Private Sub SetMouseCursor(ByVal X As Integer, ByVal Y As Integer)
        Dim i As Integer
        If mi_rcLeftSld.Contains(X, Y) Then         '在左滑尺上
            If m_XSliderVisible Then
                i = MouseCursorTypeE.cstXCursLeftSld
            End If
        ElseIf mi_rcRightSld.Contains(X, Y) Then    '在右标尺上
            If m_XSliderVisible Then
                i = MouseCursorTypeE.cstXCursRightSld
            End If
        ElseIf GetYDisplaySldClick(X, Y) = 1 Then   '在Y游标上
            i = MouseCursorTypeE.cstYCursSld
        ElseIf GetTrackSep(X, Y, mi_ResizeTrackID) > 0 Then    '在道分割线上'本函数副作用为返回道分隔线号给mi_ResizeTrackID
            i = MouseCursorTypeE.cstChnSep
        ElseIf GetBetweenXSliders(X, Y) > -1 Then   '在横向滑尺之间
            If m_XSliderVisible Then
                i = MouseCursorTypeE.cstXSldBetween
            End If
        ElseIf GetBetweenYSliders(X, Y) > -1 Then   '在纵向滑尺之间
            i = MouseCursorTypeE.cstYSldBetween
        ElseIf IsPointInTracks(X, Y) > -1 Then      '在道中
            If m_EnablePanning Then
                i = MouseCursorTypeE.cstInTrack
            End If
        Else
            i = -1                                  '什么也不在
        End If
        SetCursor(i)
    End Sub
    ''' <summary>
    ''' Moves the separator in mi_ResizeTrackID to the mouse and recomputes the affected track Rects
    ''' and their StartPos/StopPos fractions. The gap of width d is centred on the mouse: the first
    ''' half places the edge before the gap, the second half the edge after it. With the left button
    ''' only the two neighbouring tracks change. Any other button resizes every track on each side
    ''' to an equal size. mi_ResizeTrackID must lie between 1 and Count-1.
    ''' </summary>
    Private Sub ResizeTrack(ByVal e As MouseEventArgs)
        Dim r1, r2 As Rectangle, I, i1 As Integer
        Dim a As Double
        Dim TotalArea As Rectangle
        ' Plot area in pixels: the fractional m_Area settings times the control size, rounded on
        ' assignment to the Integer fields.
        TotalArea.X = Width * m_AreaLeft
        TotalArea.Width = Width * m_AreaWidth
        TotalArea.Y = Height * m_AreaTop
        TotalArea.Height = Height * m_AreaHeight

        If m_Orientation = TrendOrientation.Landscape Then   '底部横向刻度
            Dim d As Integer
            ' Gap between tracks in pixels. Under Option Strict Off, e.Y - d / 2 is a Double that
            ' is rounded when assigned to the Integer I, so an odd d shifts the edge by half a
            ' pixel.
            d = Height * m_TrackSeparation
            I = e.Y - d / 2

            If (e.Button = MouseButtons.Left) Then
                r1 = m_Tracks(mi_ResizeTrackID - 1).Rect
                r2 = m_Tracks(mi_ResizeTrackID).Rect
                ' Keeps the upper track at least 2 pixels tall. It also leaves room for the gap
                ' plus 2 pixels of the lower track, whose top is placed about d below I.
                If I <= r1.Top + 2 Then
                    I = r1.Top + 2
                End If
                If I >= r2.Bottom - d - 2 Then
                    I = r2.Bottom - d - 2
                End If

                r1.Height = I - r1.Top
                m_Tracks.Item(mi_ResizeTrackID - 1).Rect = r1
                ' Only StopPos changes, because the upper track's top does not move.
                m_Tracks.Item(mi_ResizeTrackID - 1).StopPos = (I - TotalArea.Top) / TotalArea.Height
            Else
                If I <= TotalArea.Top + d * (mi_ResizeTrackID - 1) + 2 * (mi_ResizeTrackID) Then
                    I = TotalArea.Top + d * (mi_ResizeTrackID - 1) + 2 * (mi_ResizeTrackID)
                End If
                If I >= TotalArea.Bottom - d * (m_Tracks.Count - mi_ResizeTrackID) - 2 * (m_Tracks.Count - mi_ResizeTrackID + 1) Then
                    I = TotalArea.Bottom - d * (m_Tracks.Count - mi_ResizeTrackID) - 2 * (m_Tracks.Count - mi_ResizeTrackID + 1)
                End If

                a = (I - TotalArea.Top - (mi_ResizeTrackID - 1) * d) / mi_ResizeTrackID
                For i1 = 0 To mi_ResizeTrackID - 1
                    r1 = m_Tracks.Item(i1).Rect
                    r1.Y = TotalArea.Top + (i1 * (a + d))
                    r1.Height = a
                    m_Tracks(i1).Rect = r1
                    ' With the example above and a 400-pixel plot height, track 1 gets StartPos
                    ' 80/400 = 0.2 and StopPos 150/400 = 0.375.
                    m_Tracks(i1).StartPos = (r1.Top - TotalArea.Top) / TotalArea.Height
                    m_Tracks(i1).StopPos = (r1.Bottom - TotalArea.Top) / TotalArea.Height
                Next i1
            End If

            ' Second edge: the far side of the gap, which becomes the top of track ID.
            I = e.Y + d / 2
            If (e.Button = MouseButtons.Left) Then
                r1 = m_Tracks(mi_ResizeTrackID - 1).Rect
                r2 = m_Tracks(mi_ResizeTrackID).Rect
                If I <= r1.Top + d + 2 Then
                    I = r1.Top + d + 2
                End If
                If I >= r2.Bottom - 2 Then
                    I = r2.Bottom - 2
                End If

                ' Height is taken from the old bottom before Y moves, so the lower track's bottom
                ' edge stays fixed.
                r2.Height = r2.Bottom - I
                r2.Y = I
                m_Tracks.Item(mi_ResizeTrackID).Rect = r2
                m_Tracks.Item(mi_ResizeTrackID).StartPos = (I - TotalArea.Top) / TotalArea.Height
            Else
                If I <= TotalArea.Top + d * (mi_ResizeTrackID) + 2 * (mi_ResizeTrackID + 1) Then
                    I = TotalArea.Top + d * (mi_ResizeTrackID) + 2 * (mi_ResizeTrackID + 1)
                End If
                If I >= TotalArea.Bottom - d * (m_Tracks.Count - 1 - mi_ResizeTrackID) - 2 * (m_Tracks.Count - mi_ResizeTrackID) Then
                    I = TotalArea.Bottom - d * (m_Tracks.Count - 1 - mi_ResizeTrackID) - 2 * (m_Tracks.Count - mi_ResizeTrackID)
                End If
                a = (TotalArea.Bottom - I - (m_Tracks.Count - 1 - mi_ResizeTrackID) * d) / (m_Tracks.Count - mi_ResizeTrackID)
                For i1 = m_Tracks.Count - 1 To mi_ResizeTrackID Step -1
                    r2 = m_Tracks.Item(i1).Rect
                    r2.Height = a
                    r2.Y = TotalArea.Bottom - ((m_Tracks.Count - 1 - i1) * (a + d)) - r2.Height
                    m_Tracks(i1).Rect = r2
                    m_Tracks(i1).StartPos = (r2.Top - TotalArea.Top) / TotalArea.Height
                    m_Tracks(i1).StopPos = (r2.Bottom - TotalArea.Top) / TotalArea.Height
                Next i1
            End If
        Else                                   '左侧纵向刻度
            Dim d As Integer
            ' Non-landscape layout: track 0 sits at the right and positions are measured from
            ' TotalArea.Right. The first edge, e.X + d/2, becomes the new left edge of track ID-1.
            d = Width * m_TrackSeparation
            I = e.X + d / 2
            If (e.Button = MouseButtons.Left) Then
                r1 = m_Tracks(mi_ResizeTrackID - 1).Rect
                r2 = m_Tracks(mi_ResizeTrackID).Rect
                If I <= r2.Left + d + 2 Then
                    I = r2.Left + d + 2
                End If
                If I >= r1.Right - 2 Then
                    I = r1.Right - 2
                End If

                ' Width uses the old right edge before X moves, so track ID-1 keeps its right
                ' side. StopPos is its left edge's distance from the plot's right edge, as a
                ' fraction of the plot width.
                r1.Width = r1.Right - I
                r1.X = I
                m_Tracks(mi_ResizeTrackID - 1).Rect = r1
                m_Tracks(mi_ResizeTrackID - 1).StopPos = (TotalArea.Right - I) / (TotalArea.Width)
            Else
                If I >= TotalArea.Right - d * (mi_ResizeTrackID - 1) - 2 * (mi_ResizeTrackID) Then
                    I = TotalArea.Right - d * (mi_ResizeTrackID - 1) - 2 * (mi_ResizeTrackID)
                End If
                If I <= TotalArea.Left + d * (m_Tracks.Count - mi_ResizeTrackID) + 2 * (m_Tracks.Count - mi_ResizeTrackID + 1) Then
                    I = TotalArea.Left + d * (m_Tracks.Count - mi_ResizeTrackID) + 2 * (m_Tracks.Count - mi_ResizeTrackID + 1)
                End If

                a = (TotalArea.Right - I - (mi_ResizeTrackID - 1) * d) / mi_ResizeTrackID
                For i1 = 0 To mi_ResizeTrackID - 1
                    r1 = m_Tracks.Item(i1).Rect
                    r1.Width = a
                    r1.X = TotalArea.Right - ((i1) * (a + d)) - a
                    m_Tracks(i1).Rect = r1
                    m_Tracks(i1).StartPos = (TotalArea.Right - r1.Right) / TotalArea.Width
                    m_Tracks(i1).StopPos = (TotalArea.Right - r1.Left) / TotalArea.Width
                Next i1
            End If

            ' Second edge, e.X - d/2, becomes the new right edge of track ID; its left edge stays
            ' put.
            I = e.X - d / 2
            If (e.Button = MouseButtons.Left) Then
                r1 = m_Tracks(mi_ResizeTrackID - 1).Rect
                r2 = m_Tracks(mi_ResizeTrackID).Rect
                If I <= r2.Left + 2 Then
                    I = r2.Left + 2
                End If
                If I >= r1.Right - d - 2 Then
                    I = r1.Right - d - 2
                End If

                r2.Width = I - r2.X
                m_Tracks(mi_ResizeTrackID).Rect = r2
                m_Tracks(mi_ResizeTrackID).StartPos = (TotalArea.Right - I) / TotalArea.Width
            Else
                If I >= TotalArea.Right - d * mi_ResizeTrackID - 2 * (mi_ResizeTrackID + 1) Then
                    I = TotalArea.Right - d * mi_ResizeTrackID - 2 * (mi_ResizeTrackID + 1)
                End If
                If I <= TotalArea.Left + d * (m_Tracks.Count - 1 - mi_ResizeTrackID) + 2 * (m_Tracks.Count - mi_ResizeTrackID) Then
                    I = TotalArea.Left + d * (m_Tracks.Count - 1 - mi_ResizeTrackID) + 2 * (m_Tracks.Count - mi_ResizeTrackID)
                End If
                ' Tracks ID to the last share the space from the plot's left edge to I. The last
                ' track starts at TotalArea.Left and lower indices sit further right. Fractions
                ' are still measured from the right edge, so StartPos comes out below StopPos.
                a = (I - TotalArea.Left - (m_Tracks.Count - 1 - mi_ResizeTrackID) * d) / (m_Tracks.Count - mi_ResizeTrackID)
                For i1 = m_Tracks.Count - 1 To mi_ResizeTrackID Step -1
                    r2 = m_Tracks.Item(i1).Rect
                    r2.Width = a
                    r2.X = TotalArea.Left + ((m_Tracks.Count - 1 - i1) * (a + d))
                    m_Tracks(i1).Rect = r2
                    m_Tracks(i1).StartPos = (TotalArea.Right - r2.Right) / TotalArea.Width
                    m_Tracks(i1).StopPos = (TotalArea.Right - r2.Left) / TotalArea.Width
                Next i1
            End If
        End If

        ' ClientRect is rebuilt only for the tracks whose Rect changed. With the track border drawn,
        ' it is inset 2 pixels on every side.
        Dim i2, i3 As Integer
        If (e.Button = MouseButtons.Left) Then
            i2 = mi_ResizeTrackID - 1
            i3 = mi_ResizeTrackID
        Else
            i2 = 0
            i3 = m_Tracks.Count - 1
        End If
        For I = i2 To i3
            r2 = m_Tracks.Item(I).Rect
            If m_TrackBorder = MySTTrackBorder.tbdDraw Then
                r1.X = r2.Left + 2
                r1.Width = r2.Width - 4
                r1.Y = r2.Top + 2
                r1.Height = r2.Height - 4
                m_Tracks.Item(I).ClientRect = r1
            Else
                m_Tracks.Item(I).ClientRect = r2
            End If
        Next I
        ' Repaints only after both Rect and ClientRect are set for every changed track.
        DrawGraph()
    End Sub
    ''' <summary>
    ''' Resets the tracks to equal fractions of the plot area from m_TrackSeparation alone; pixel
    ''' Rects are not touched. Example: 3 tracks and separation 0.02 give a = (1-0.04)/3 = 0.32, so
    ''' the tracks span 0-0.32, 0.34-0.66 and 0.68-1.0.
    ''' </summary>
    Private Sub SetTrackSizeBySep()
        Dim a As Double
        Dim I As Integer
        a = (1.0# - m_TrackSeparation * (m_Tracks.Count() - 1)) / m_Tracks.Count
        For I = 0 To m_Tracks.Count() - 1
            m_Tracks.Item(I).StartPos = I * (a + m_TrackSeparation)
            m_Tracks.Item(I).StopPos = m_Tracks.Item(I).StartPos + a
        Next I
    End Sub
    ''' <summary>
    ''' Used by the drawing code to put two band coordinates in ascending order.
    ''' </summary>
    Private Sub Swap(ByRef A As Integer, ByRef B As Integer)
        Dim S As Integer
        S = A
        A = B
        B = S
    End Sub
    ''' <summary>
    ''' Returns the base-10 log as a Single, so 1000 gives 3. For X &lt;= 0 the empty branch leaves
    ''' the default result 0, which places such values at the same spot as 1.
    ''' </summary>
    Private Function MyLog10(ByVal X As Double) As Single
        If X <= 0 Then

        Else
            MyLog10 = Math.Log10(X)
        End If
    End Function
    ''' <summary>
    ''' Flag True copies the public X range into the mi_ fields, taking log10 when m_XDataType &gt;
    ''' 0. Flag False writes them back, using 10^ for the log case. For example, m_XMax=1000 becomes
    ''' mi_XMax=3.
    ''' </summary>
    Private Sub X_Convert(ByVal Flag As Boolean)
        '将时间值进行对数化处理
        If Flag Then
            ' A non-positive value becomes 0 here through MyLog10. Converting back with Flag False
            ' then yields 10^0 = 1, so such values do not survive a round trip.
            If m_XDataType > 0 Then
                mi_XMax = MyLog10(m_XMax)
                mi_XMin = MyLog10(m_XMin)
                mi_XDisplayMax = MyLog10(m_XDisplayMax)
                mi_XDisplayMin = MyLog10(m_XDisplayMin)
                mi_DataCursorX = MyLog10(m_DataCursorX)
            Else
                mi_XMax = m_XMax
                mi_XMin = m_XMin
                mi_XDisplayMax = m_XDisplayMax
                mi_XDisplayMin = m_XDisplayMin
                mi_DataCursorX = m_DataCursorX
            End If
        Else
            If m_XDataType > 0 Then
                m_XMax = 10 ^ mi_XMax
                m_XMin = 10 ^ mi_XMin
                m_XDisplayMax = 10 ^ mi_XDisplayMax
                m_XDisplayMin = 10 ^ mi_XDisplayMin
                m_DataCursorX = 10 ^ mi_DataCursorX
            Else
                m_XMax = mi_XMax
                m_XMin = mi_XMin
                m_XDisplayMax = mi_XDisplayMax
                m_XDisplayMin = mi_XDisplayMin
                m_DataCursorX = mi_DataCursorX
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads or stores one scale's range through the shared mi_Y fields, which hold a single scale
    ''' at a time. Callers must convert the scale they need right before reading mi_YDisplayMax and
    ''' mi_YDisplayMin, as DrawAnnotation and DrawMark do for each item. Unlike X_Convert, no cursor
    ''' value is converted.
    ''' </summary>
    Private Sub Y_Convert(ByRef objRef As ScaleItem, ByVal Flag As Boolean)
        '将Y值进行对数化处理
        Dim a As ScaleItem = objRef
        If Flag Then
            If a.DataType > 0 Then
                mi_YMax = MyLog10(a.Max)
                mi_YMin = MyLog10(a.Min)
                mi_YDisplayMax = MyLog10(a.DisplayMax)
                mi_YDisplayMin = MyLog10(a.DisplayMin)
            Else
                mi_YMax = a.Max
                mi_YMin = a.Min
                mi_YDisplayMax = a.DisplayMax
                mi_YDisplayMin = a.DisplayMin
            End If
        Else
            If a.DataType > 0 Then
                a.Max = 10 ^ mi_YMax
                a.Min = 10 ^ mi_YMin
                a.DisplayMax = 10 ^ mi_YDisplayMax
                a.DisplayMin = 10 ^ mi_YDisplayMin
            Else
                a.Max = mi_YMax
                a.Min = mi_YMin
                a.DisplayMax = mi_YDisplayMax
                a.DisplayMin = mi_YDisplayMin
            End If
        End If
    End Sub
    ''' <summary>
    ''' Draws a at the rectangle's top-left. b is drawn in a font 2 units smaller, 6 pixels left of
    ''' the right edge and raised by the small font's height less 4, so it reads like an exponent.
    ''' Since the Font constructor rejects a non-positive size, fntFont.Size must exceed 2.
    ''' </summary>
    Private Sub DrawLog10(ByVal g As Graphics, ByVal a As String, ByVal b As String, ByVal fntFont As Font, ByVal nColor As Color, ByVal rc As Rectangle)
        Dim fntSmallFont As Font

        fntSmallFont = New Font(fntFont.Name, fntFont.Size - 2, fntFont.Style)
        Using br As New SolidBrush(nColor)
            g.DrawString(a, fntFont, br, rc.Left, rc.Top)
            g.DrawString(b, fntSmallFont, br, rc.Right - 6, rc.Top - fntSmallFont.Height + 4)
        End Using
        fntSmallFont.Dispose()
    End Sub
    ''' <summary>
    ''' Draws each annotation's text box inside its track. The X value is mapped through
    ''' GetXAxisByValue, and the Y value through the chosen scale's display range within that
    ''' scale's band of the track. Alignment and offsets are then applied, followed by the optional
    ''' shadow, fill, border and text. Landscape maps X across and Y down; the other orientation
    ''' swaps them.
    ''' </summary>
    Private Sub DrawAnnotation(ByVal g As Graphics)
        Dim tagSizeF As SizeF
        Dim mark_h As Integer
        Dim mark_w As Integer
        Dim mark_x As Integer
        Dim mark_y As Integer
        Dim trackrc As Rectangle
        Dim mark_xvalue As Double
        Dim mark_yvalue As Double

        Dim old_y1 As Integer
        Dim old_y2 As Integer

        Dim over_visible As Boolean
        Dim beyond_visible As Boolean

        Dim yLen As Double

        Dim path As GraphicsPath = Nothing

        Dim shadowrc As Rectangle

        Dim bTrackVisible As Boolean

        For Each ao As AnnotationItem In m_Annotations
            ' Items with empty text are skipped before any index clamping.
            If ao.Text = "" Then
                Continue For
            End If

            ' An out-of-range TrackID or ScaleID is reset to 0 on the item itself, so the change
            ' persists after drawing. A track with no scales counts as hidden, and its items are
            ' not drawn.
            If ao.TrackID > m_Tracks.Count - 1 Then
                ao.TrackID = 0
            End If
            If m_Tracks.Item(ao.TrackID).Scales.Count > 0 Then
                bTrackVisible = True
            Else
                bTrackVisible = False
            End If
            If ao.ScaleID > m_Tracks.Item(ao.TrackID).Scales.Count - 1 Then
                ao.ScaleID = 0
            End If

            ' Any nonzero m_XDataType selects the log value here.
            If m_XDataType = 0 Then
                mark_xvalue = ao.XValue
            Else
                mark_xvalue = MyLog10(ao.XValue)
            End If

            ' An item is skipped only when it lies more than half the display span outside the
            ' displayed X range, in converted units. Nearer items are drawn and trimmed by the
            ' clip. Example: a display of 100 to 200 keeps X values from 50 to 250.
            over_visible = mark_xvalue < mi_XDisplayMin - (mi_XDisplayMax - mi_XDisplayMin) / 2
            beyond_visible = mark_xvalue > mi_XDisplayMax + (mi_XDisplayMax - mi_XDisplayMin) / 2
            If bTrackVisible And Not (over_visible Or beyond_visible) Then
                ' The measured Single size is rounded to whole pixels.
                tagSizeF = g.MeasureString(ao.Text, ao.Font)
                mark_h = tagSizeF.Height
                tagSizeF = g.MeasureString(ao.Text, ao.Font)
                mark_w = tagSizeF.Width
                mark_x = GetXAxisByValue(mark_xvalue)

                trackrc = m_Tracks.Item(ao.TrackID).Rect
                ' yLen must be nonzero: otherwise the divisions below give an infinite or NaN
                ' value that CInt cannot convert.
                Y_Convert(m_Tracks.Item(ao.TrackID).Scales.Item(ao.ScaleID), True)
                yLen = (mi_YDisplayMax - mi_YDisplayMin)
                If m_Tracks.Item(ao.TrackID).Scales.Item(ao.ScaleID).DataType > 0 Then
                    mark_yvalue = MyLog10(ao.YValue)
                Else
                    mark_yvalue = ao.YValue
                End If
                If m_Orientation = TrendOrientation.Landscape Then   '底部横向刻度
                    ' Narrows trackrc to the scale's band, using StartPos and StopPos as fractions
                    ' of the track height from its top, swapped if reversed. Example: top 100,
                    ' height 200, StartPos 0.5 and StopPos 0 give a band from 100 to 200.
                    old_y1 = trackrc.Top + CInt(m_Tracks.Item(ao.TrackID).Scales.Item(ao.ScaleID).StartPos * trackrc.Height)
                    old_y2 = trackrc.Top + CInt(m_Tracks.Item(ao.TrackID).Scales.Item(ao.ScaleID).StopPos * trackrc.Height)
                    If old_y1 > old_y2 Then
                        Swap(old_y1, old_y2)
                    End If
                    trackrc.Y = old_y1
                    trackrc.Height = old_y2 - old_y1
                Else                                         '左侧纵向刻度
                    ' In the other orientation the fractions are measured leftward from the
                    ' track's right edge, giving a range of X coordinates.
                    old_y1 = trackrc.Right - CInt(m_Tracks.Item(ao.TrackID).Scales.Item(ao.ScaleID).StartPos * trackrc.Width)
                    old_y2 = trackrc.Right - CInt(m_Tracks.Item(ao.TrackID).Scales.Item(ao.ScaleID).StopPos * trackrc.Width)
                    If old_y1 > old_y2 Then
                        Swap(old_y1, old_y2)
                    End If
                    trackrc.X = old_y1
                    trackrc.Width = old_y2 - old_y1
                End If

                ' Start puts the text's left or top edge at the point, Stop puts its right or
                ' bottom edge there, and any other mode centres it.
                If m_Orientation = TrendOrientation.Landscape Then   '底部横向刻度
                    If ao.XAlignMode = MarkAlignModeEnum.Start Then  '左对齐
                        mark_x = mark_x
                    ElseIf ao.XAlignMode = MarkAlignModeEnum.Stop Then  '右对齐
                        mark_x = mark_x - mark_w
                    Else
                        mark_x = mark_x - CInt(mark_w / 2)
                    End If

                    If m_Tracks.Item(ao.TrackID).Scales.Item(ao.ScaleID).Invert = False Then
                        ' Not inverted, DisplayMax maps to the band top and DisplayMin to its
                        ' bottom. Example: display 0 to 100, band top 100, height 200 and value 25
                        ' give 250, or 150 when inverted.
                        mark_y = CInt(trackrc.Top + (trackrc.Height * (mi_YDisplayMax - mark_yvalue) / yLen))                 '将Y值转换为纵坐标值
                    Else
                        mark_y = CInt(trackrc.Bottom - (trackrc.Height * (mi_YDisplayMax - mark_yvalue) / yLen))                  '将Y值转换为纵坐标值
                    End If

                    If ao.YAlignMode = MarkAlignModeEnum.Start Then  '上对齐
                        mark_y = mark_y
                    ElseIf ao.YAlignMode = MarkAlignModeEnum.Stop Then  '下对齐
                        mark_y = mark_y - mark_h
                    Else
                        mark_y = mark_y - CInt(mark_h / 2)
                    End If
                Else                                         '左侧纵向刻度
                    ' Here the X axis runs vertically, so the GetXAxisByValue pixel becomes the
                    ' vertical position. XAlignMode therefore aligns vertically and YAlignMode
                    ' horizontally.
                    If ao.XAlignMode = MarkAlignModeEnum.Start Then  '上对齐
                        mark_y = mark_x
                    ElseIf ao.XAlignMode = MarkAlignModeEnum.Stop Then  '下对齐
                        mark_y = mark_x - mark_h
                    Else
                        mark_y = mark_x - CInt(mark_h / 2)
                    End If
                    If m_Tracks.Item(ao.TrackID).Scales.Item(ao.ScaleID).Invert = False Then
                        ' Not inverted, DisplayMax maps to the band's right edge and DisplayMin to
                        ' its left.
                        mark_x = CInt(trackrc.Right - (trackrc.Width * (mi_YDisplayMax - mark_yvalue) / yLen))                 '将Y值转换为纵坐标值
                    Else
                        mark_x = CInt(trackrc.Left + (trackrc.Width * (mi_YDisplayMax - mark_yvalue) / yLen))                 '将Y值转换为纵坐标值
                    End If

                    If ao.YAlignMode = MarkAlignModeEnum.Start Then  '左对齐
                        mark_x = mark_x
                    ElseIf ao.YAlignMode = MarkAlignModeEnum.Stop Then  '右对齐
                        mark_x = mark_x - mark_w
                    Else
                        mark_x = mark_x - CInt(mark_w / 2)
                    End If
                End If
                ' The clip is set per item to its own track's ClientRect and is reset only once,
                ' after the loop.
                g.SetClip(m_Tracks.Item(ao.TrackID).ClientRect)
                shadowrc.Width = mark_w
                shadowrc.Height = mark_h
                shadowrc.X = mark_x + ao.XOffset
                shadowrc.Y = mark_y + ao.YOffset

                With ao
                    ' Background is drawn only when either fill colour has nonzero alpha. A
                    ' requested shadow is the box shifted down and right by BackShadowWidth,
                    ' filled with 96-alpha black before the fill, so only its offset edge stays
                    ' visible.
                    If (.BackFillStartColor.A > 0) Or (.BackFillEndColor.A > 0) Then
                        path = New GraphicsPath
                        If (.BackShadowWidth > 0) Then
                            Dim transparentRect As Rectangle
                            transparentRect = shadowrc
                            transparentRect.X = shadowrc.X + .BackShadowWidth
                            transparentRect.Y = shadowrc.Y + .BackShadowWidth
                            path.AddRectangle(transparentRect)
                            DrawGradientPath(g, path, transparentRect, Color.FromArgb(96, Color.Black), Color.FromArgb(96, Color.Black), 0)
                            path.Reset()
                        End If
                        path.AddRectangle(shadowrc)
                        DrawGradientPath(g, path, shadowrc, .BackFillStartColor, .BackFillEndColor, .BackGradientMode)
                        If (Not path Is Nothing) Then
                            path.Dispose()
                            path = Nothing
                        End If
                    End If
                    If (.BorderWidth > 0) Then
                        Using pn As New Pen(.BorderColor, .BorderWidth)
                            g.DrawRectangle(pn, shadowrc)
                        End Using
                    End If
                    Using br As New SolidBrush(.TextColor)
                        ' Text starts 1 pixel right of the box's left edge.
                        g.DrawString(ao.Text, ao.Font, br, shadowrc.X + 1, shadowrc.Y)
                    End Using
                End With

            End If
        Next
        g.ResetClip()
    End Sub
    ''' <summary>
    ''' Places each mark the same way DrawAnnotation places text: index clamping, half-span culling,
    ''' mapping into the scale band, alignment and offsets. The box size comes from the mark's Width
    ''' and Height. CreateMarkPath builds the path and DrawMarkPath paints it with a 96-alpha black
    ''' shadow colour.
    ''' </summary>
    Private Sub DrawMark(ByVal g As Graphics)
        Dim path As GraphicsPath
        Dim trackrc As Rectangle
        Dim markrc As Rectangle
        Dim mark_xvalue As Double
        Dim mark_yvalue As Double

        Dim old_y1 As Integer
        Dim old_y2 As Integer

        Dim over_visible As Boolean
        Dim beyond_visible As Boolean

        Dim mark_x As Integer
        Dim mark_y As Integer
        Dim yLen As Double

        Dim bTrackVisible As Boolean

        For Each m As MarkItem In m_Marks
            With m
                If .TrackID > m_Tracks.Count - 1 Then
                    .TrackID = 0
                End If
                If m_Tracks.Item(.TrackID).Scales.Count > 0 Then
                    bTrackVisible = True
                Else
                    bTrackVisible = False
                End If
                If .ScaleID > m_Tracks.Item(.TrackID).Scales.Count - 1 Then
                    .ScaleID = 0
                End If

                ' Any nonzero m_XDataType selects the log value here.
                If m_XDataType = 0 Then
                    mark_xvalue = .XValue
                Else
                    mark_xvalue = MyLog10(.XValue)
                End If

                over_visible = mark_xvalue < mi_XDisplayMin - (mi_XDisplayMax - mi_XDisplayMin) / 2
                beyond_visible = mark_xvalue > mi_XDisplayMax + (mi_XDisplayMax - mi_XDisplayMin) / 2
                If bTrackVisible And Not (over_visible Or beyond_visible) Then
                    markrc.Width = .Width
                    markrc.Height = .Height
                    mark_x = GetXAxisByValue(mark_xvalue)
                    trackrc = m_Tracks.Item(.TrackID).Rect
                    Y_Convert(m_Tracks.Item(.TrackID).Scales.Item(.ScaleID), True)
                    yLen = (mi_YDisplayMax - mi_YDisplayMin)
                    If m_Tracks.Item(.TrackID).Scales.Item(.ScaleID).DataType > 0 Then
                        mark_yvalue = MyLog10(.YValue)
                    Else
                        mark_yvalue = .YValue
                    End If
                    If m_Orientation = TrendOrientation.Landscape Then   '底部横向刻度
                        old_y1 = trackrc.Top + CInt(m_Tracks.Item(.TrackID).Scales.Item(.ScaleID).StartPos * trackrc.Height)
                        old_y2 = trackrc.Top + CInt(m_Tracks.Item(.TrackID).Scales.Item(.ScaleID).StopPos * trackrc.Height)
                        If old_y1 > old_y2 Then
                            Swap(old_y1, old_y2)
                        End If
                        trackrc.Y = old_y1
                        trackrc.Height = old_y2 - old_y1
                    Else                                         '左侧纵向刻度
                        old_y1 = trackrc.Right - CInt(m_Tracks.Item(.TrackID).Scales.Item(.ScaleID).StartPos * trackrc.Width)
                        old_y2 = trackrc.Right - CInt(m_Tracks.Item(.TrackID).Scales.Item(.ScaleID).StopPos * trackrc.Width)
                        If old_y1 > old_y2 Then
                            Swap(old_y1, old_y2)
                        End If
                        trackrc.X = old_y1
                        trackrc.Width = old_y2 - old_y1
                    End If

                    If m_Orientation = TrendOrientation.Landscape Then   '底部横向刻度
                        If .XAlignMode = MarkAlignModeEnum.Start Then  '左对齐
                            markrc.X = mark_x
                        ElseIf .XAlignMode = MarkAlignModeEnum.Stop Then  '右对齐
                            markrc.X = mark_x - markrc.Width
                        Else
                            markrc.X = mark_x - CInt(markrc.Width / 2)
                        End If

                        If m_Tracks.Item(.TrackID).Scales.Item(.ScaleID).Invert = False Then
                            mark_y = CInt(trackrc.Top + (trackrc.Height * (mi_YDisplayMax - mark_yvalue) / yLen))                 '将Y值转换为纵坐标值
                        Else
                            mark_y = CInt(trackrc.Bottom - (trackrc.Height * (mi_YDisplayMax - mark_yvalue) / yLen))                  '将Y值转换为纵坐标值
                        End If

                        If .YAlignMode = MarkAlignModeEnum.Start Then  '上对齐
                            markrc.Y = mark_y
                        ElseIf .YAlignMode = MarkAlignModeEnum.Stop Then  '下对齐
                            markrc.Y = mark_y - markrc.Height
                        Else
                            markrc.Y = mark_y - CInt(markrc.Height / 2)
                        End If
                    Else                                         '左侧纵向刻度
                        If .XAlignMode = MarkAlignModeEnum.Start Then  '上对齐
                            markrc.Y = mark_x
                        ElseIf .XAlignMode = MarkAlignModeEnum.Stop Then  '下对齐
                            markrc.Y = mark_x - markrc.Height
                        Else
                            markrc.Y = mark_x - CInt(markrc.Height / 2)
                        End If

                        If m_Tracks.Item(.TrackID).Scales.Item(.ScaleID).Invert = False Then
                            mark_x = CInt(trackrc.Right - (trackrc.Width * (mi_YDisplayMax - mark_yvalue) / yLen))                 '将Y值转换为纵坐标值
                        Else
                            mark_x = CInt(trackrc.Left + (trackrc.Width * (mi_YDisplayMax - mark_yvalue) / yLen))                 '将Y值转换为纵坐标值
                        End If

                        If .YAlignMode = MarkAlignModeEnum.Start Then  '左对齐
                            markrc.X = mark_x
                        ElseIf .YAlignMode = MarkAlignModeEnum.Stop Then  '右对齐
                            markrc.X = mark_x - markrc.Width
                        Else
                            markrc.X = mark_x - CInt(markrc.Width / 2)
                        End If
                    End If
                    markrc.X = markrc.X + .XOffset
                    markrc.Y = markrc.Y + .YOffset
                    ' Shape 0 or below draws nothing and sets no clip. The previous mark's clip
                    ' stays active until another drawn mark or the final ResetClip.
                    If .Shape > 0 Then
                        g.SetClip(m_Tracks.Item(.TrackID).ClientRect)
                        path = CreateMarkPath(.Shape, markrc)
                        DrawMarkPath(g, path, .FillStartColor, .FillEndColor, .GradientMode, .BorderColor, _
                        .BorderWidth, .Picture, .PictureTransparent, .PictureTransColor, .ShadowWidth, _
                        Color.FromArgb(96, Color.Black))
                        If (Not path Is Nothing) Then
                            path.Dispose()
                        End If
                    End If
                End If
            End With
        Next
        g.ResetClip()
    End Sub
End Class
