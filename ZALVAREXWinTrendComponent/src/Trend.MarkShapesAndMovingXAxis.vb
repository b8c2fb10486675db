' Draws the Trend control's marker shapes and the X-axis grid, tic marks and labels for a
' scrolling X range. CreateMarkPath turns a numeric shape code and a rectangle into a
' GraphicsPath, and DrawMarkPath paints such a path with an optional offset shadow, a gradient
' fill and border, or a picture. GetXAxisByValue maps a value in mi_XDisplayMin..mi_XDisplayMax to
' a pixel on the first track. DrawXMoveElements runs DrawXMoveGrid and then DrawXMoveTicLine,
' which both step down from an aligned start value through that mapping, and the tic pass calls
' PrintXMoveLabel at each major tic. IsBrokenVar and IsBrokenX search mi_BrokenPoints by variable
' ID or by X.
Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.VisualBasic

Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl


#Region "属性定义"

#Region "控件通用共性"

#End Region

#Region "常规趋势曲线属性"
#End Region


#End Region


#Region "方法定义"

#Region "Drawing"
    ''' <summary>
    ''' Paints in a fixed order: the shadow first, so the real shape covers it, then the shape
    ''' itself. The shadow is the path shifted nShadowWidth pixels right and down, filled flat in
    ''' nShadowColor and outlined in that colour when nBorderWidth &gt; 0. The shape is then either
    ''' gradient-filled and bordered, or replaced by nPicture stretched over the path's bounds.
    ''' </summary>
    Private Sub DrawMarkPath(ByVal g As Graphics, ByVal nPath As Drawing2D.GraphicsPath, ByVal nStartColor As Color, ByVal nEndColor As Color, ByVal nGradientMode As Integer, ByVal nBorderColor As Color, ByVal nBorderWidth As Integer, ByVal nPicture As Image, ByVal nPictureTransparent As Boolean, ByVal nPictureTransColor As Color, ByVal nShadowWidth As Integer, ByVal nShadowColor As Color)
        Dim matrix As System.Drawing.Drawing2D.Matrix
        Dim path2 As System.Drawing.Drawing2D.GraphicsPath
        Dim rcBound As Rectangle
        Dim iCompBmp As Bitmap

        If nShadowWidth > 0 Then
            matrix = New System.Drawing.Drawing2D.Matrix
            ' The path is cloned so that the Transform below never moves the caller's nPath. The
            ' clone is disposed once the shadow is drawn.
            path2 = CType(nPath.Clone(), System.Drawing.Drawing2D.GraphicsPath)
            matrix.Translate(nShadowWidth, nShadowWidth)
            path2.Transform(matrix)
            ' Passing nShadowColor as both start and end colour makes the gradient a flat fill.
            DrawGradientPath(g, path2, Rectangle.Truncate(path2.GetBounds), nShadowColor, nShadowColor, 0)
            If nBorderWidth > 0 Then
                Using shadowPen As New Pen(nShadowColor, nBorderWidth)
                    g.DrawPath(shadowPen, path2)
                End Using
            End If
            If Not (matrix Is Nothing) Then
                matrix.Dispose()
                matrix = Nothing
            End If
            path2.Dispose()
            path2 = Nothing
        End If
        ' Truncate drops the fractional part of the float bounds. For example, (10.7, 5.2, 20.9,
        ' 8.8) becomes (10, 5, 20, 8).
        rcBound = Rectangle.Truncate(nPath.GetBounds)
        ' When a picture is given, no fill and no border are drawn. The image fills the whole
        ' bounding rectangle and is not clipped to the path's outline, but the shadow above is
        ' still drawn.
        If nPicture Is Nothing Then
            DrawGradientPath(g, nPath, rcBound, nStartColor, nEndColor, nGradientMode)
            If (nBorderWidth > 0) Then
                Using borderPen As New Pen(nBorderColor, nBorderWidth)
                    g.DrawPath(borderPen, nPath)
                End Using
            End If
        Else
            If nPictureTransparent Then
                ' MakeTransparent works on a clone so that the caller's image is left as it was.
                ' The CType cast requires nPicture to be a Bitmap.
                iCompBmp = CType(nPicture.Clone, Bitmap)
                iCompBmp.MakeTransparent(nPictureTransColor)
                g.DrawImage(iCompBmp, rcBound)
                If Not (iCompBmp Is Nothing) Then
                    iCompBmp.Dispose()
                    iCompBmp = Nothing
                End If
            Else
                g.DrawImage(nPicture, rcBound)
            End If
        End If
    End Sub
#End Region

#Region "MarkPath"
    ''' <summary>
    ''' Shape codes: 1 rectangle, 2 ellipse, 3 the path from GetRoundRectanglePath with 5 as its
    ''' second argument, 4 diamond, 5–8 triangles with the apex up, down, right and left, and 9–12
    ''' arrows pointing up, down, right and left. Any other code returns an empty path. The caller
    ''' owns the returned path and disposes it.
    ''' </summary>
    Private Function CreateMarkPath(ByVal nShape As Integer, ByVal rc As System.Drawing.Rectangle) As Drawing2D.GraphicsPath
        Dim nPath As System.Drawing.Drawing2D.GraphicsPath
        ' The VB upper bounds give 4 points for the diamond, 3 for the triangles and 7 for the
        ' arrows.
        Dim nPts(3) As System.Drawing.Point
        Dim p(2) As Point
        Dim nPts7(6) As Point
        nPath = New Drawing2D.GraphicsPath
        Select Case nShape
            Case 1  '方形
                nPath.AddRectangle(rc)
            Case 2  '圆形
                nPath.AddEllipse(rc)
            Case 3
                Return GetRoundRectanglePath(rc, 5)
            Case 4  '菱形
                ' CInt rounds halves to even. With rc.X = 0, Width 9 gives a midpoint of 4 (4.5
                ' rounds down), while Width 11 gives 6 (5.5 rounds up).
                nPts(0).X = rc.X + CInt(rc.Width / 2)
                nPts(0).Y = rc.Y
                nPts(1).X = rc.Right
                nPts(1).Y = rc.Top + CInt(rc.Height / 2)
                nPts(2).X = nPts(0).X
                nPts(2).Y = rc.Bottom
                nPts(3).X = rc.X
                nPts(3).Y = nPts(1).Y
                nPath.AddPolygon(nPts)
            ' Each triangle keeps two corners of rc and puts its apex at the middle of the
            ' opposite side. For code 5 with rc (0,0,10,10) the points are (5,0), (0,10) and
            ' (10,10).
            Case 5, 6, 7, 8
                If nShape = 5 Then
                    p(0).X = CInt(rc.Left + rc.Width / 2)
                    p(0).Y = rc.Top
                    p(1).X = rc.Left
                    p(1).Y = rc.Bottom
                    p(2).X = rc.Right
                    p(2).Y = rc.Bottom
                ElseIf nShape = 6 Then
                    p(0).X = rc.Left
                    p(0).Y = rc.Top
                    p(1).X = rc.Right
                    p(1).Y = rc.Top
                    p(2).X = CInt(rc.Left + rc.Width / 2)
                    p(2).Y = rc.Bottom
                ElseIf nShape = 7 Then
                    p(0).X = rc.Left
                    p(0).Y = rc.Top
                    p(1).X = rc.Left
                    p(1).Y = rc.Bottom
                    p(2).X = rc.Right
                    p(2).Y = CInt(rc.Top + rc.Height / 2)
                ElseIf nShape = 8 Then
                    p(0).X = rc.Right
                    p(0).Y = rc.Top
                    p(1).X = rc.Right
                    p(1).Y = rc.Bottom
                    p(2).X = rc.Left
                    p(2).Y = CInt(rc.Top + rc.Height / 2)
                End If
                nPath.AddPolygon(p)

            Case 9, 10, 11, 12
                If nShape = 9 Then
                    ' An up arrow is built only when rc is strictly taller than wide. Its head is
                    ' a triangle as tall as rc is wide, and its shaft spans ±CInt(Width/6) around
                    ' the centre, from the head's base down to rc.Bottom. The points run from the
                    ' tip, around the left side, to the right base. For rc (0,0,12,30): tip (6,0),
                    ' head base at y = 12 from x = 0 to 12, shaft from x = 4 to 8 running down to
                    ' y = 30.
                    If rc.Width < rc.Height Then
                        nPts7(0).X = CInt(rc.Left + rc.Width / 2)
                        nPts7(0).Y = rc.Top
                        nPts7(1).X = rc.Left
                        nPts7(1).Y = rc.Top + rc.Width
                        nPts7(6).X = rc.Right
                        nPts7(6).Y = nPts7(1).Y

                        nPts7(2).X = nPts7(0).X - CInt(rc.Width / 6)
                        nPts7(2).Y = nPts7(1).Y
                        nPts7(5).X = nPts7(0).X + CInt(rc.Width / 6)
                        nPts7(5).Y = nPts7(1).Y

                        nPts7(3).X = nPts7(2).X
                        nPts7(3).Y = rc.Bottom
                        nPts7(4).X = nPts7(5).X
                        nPts7(4).Y = rc.Bottom
                    Else
                        nPts7(0).X = CInt(rc.Left + rc.Width / 2)
                        nPts7(0).Y = rc.Top
                        nPts7(1).X = rc.Left
                        nPts7(1).Y = rc.Bottom
                        nPts7(2).X = rc.Right
                        nPts7(2).Y = rc.Bottom

                        nPts7(3) = nPts7(2)
                        nPts7(4) = nPts7(2)
                        nPts7(5) = nPts7(2)
                        nPts7(6) = nPts7(2)
                    End If

                ElseIf nShape = 10 Then
                    ' This mirrors code 9 top to bottom: the tip sits at rc.Bottom, the head's
                    ' base lies Width pixels above it, and the shaft runs up to rc.Top.
                    If rc.Width < rc.Height Then
                        nPts7(0).X = CInt(rc.Left + rc.Width / 2)
                        nPts7(0).Y = rc.Bottom
                        nPts7(1).X = rc.Left
                        nPts7(1).Y = rc.Bottom - rc.Width
                        nPts7(6).X = rc.Right
                        nPts7(6).Y = nPts7(1).Y

                        nPts7(2).X = nPts7(0).X - CInt(rc.Width / 6)
                        nPts7(2).Y = nPts7(1).Y
                        nPts7(5).X = nPts7(0).X + CInt(rc.Width / 6)
                        nPts7(5).Y = nPts7(1).Y

                        nPts7(3).X = nPts7(2).X
                        nPts7(3).Y = rc.Top
                        nPts7(4).X = nPts7(5).X
                        nPts7(4).Y = rc.Top
                    Else
                        nPts7(0).X = CInt(rc.Left + rc.Width / 2)
                        nPts7(0).Y = rc.Bottom
                        nPts7(1).X = rc.Left
                        nPts7(1).Y = rc.Top
                        nPts7(2).X = rc.Right
                        nPts7(2).Y = rc.Top

                        nPts7(3) = nPts7(2)
                        nPts7(4) = nPts7(2)
                        nPts7(5) = nPts7(2)
                        nPts7(6) = nPts7(2)
                    End If

                ElseIf nShape = 11 Then
                    ' A right arrow is built only when rc is strictly wider than tall. The head is
                    ' as long as rc is high and ends at the middle of the right edge. For rc
                    ' (0,0,40,12): tip (40,6), head base at x = 28, shaft from y = 4 to 8 running
                    ' left to x = 0.
                    If rc.Height < rc.Width Then
                        nPts7(0).X = rc.Right
                        nPts7(0).Y = CInt(rc.Top + rc.Height / 2)
                        nPts7(1).X = rc.Right - rc.Height
                        nPts7(1).Y = rc.Top
                        nPts7(6).X = nPts7(1).X
                        nPts7(6).Y = rc.Bottom

                        nPts7(2).X = nPts7(1).X
                        ' The shaft half-thickness here is rc.Height/6, taken from the height
                        ' for this sideways arrow.
                        nPts7(2).Y = nPts7(0).Y - CInt(rc.Height / 6)
                        nPts7(5).X = nPts7(1).X
                        nPts7(5).Y = nPts7(0).Y + CInt(rc.Height / 6)

                        nPts7(3).X = rc.Left
                        nPts7(3).Y = nPts7(2).Y
                        nPts7(4).X = rc.Left
                        nPts7(4).Y = nPts7(5).Y
                    Else
                        nPts7(0).X = rc.Right
                        nPts7(0).Y = CInt(rc.Top + rc.Height / 2)
                        nPts7(1).X = rc.Left
                        nPts7(1).Y = rc.Top
                        nPts7(2).X = rc.Left
                        nPts7(2).Y = rc.Bottom

                        nPts7(3) = nPts7(2)
                        nPts7(4) = nPts7(2)
                        nPts7(5) = nPts7(2)
                        nPts7(6) = nPts7(2)
                    End If

                ElseIf nShape = 12 Then
                    ' This mirrors code 11 left to right: the tip sits at the middle of the left
                    ' edge, the head's base lies Height pixels to its right, and the shaft runs to
                    ' rc.Right.
                    If rc.Height < rc.Width Then
                        nPts7(0).X = rc.Left
                        nPts7(0).Y = CInt(rc.Top + rc.Height / 2)
                        nPts7(1).X = rc.Left + rc.Height
                        nPts7(1).Y = rc.Top
                        nPts7(6).X = nPts7(1).X
                        nPts7(6).Y = rc.Bottom

                        nPts7(2).X = nPts7(1).X
                        nPts7(2).Y = nPts7(0).Y - CInt(rc.Height / 6)
                        nPts7(5).X = nPts7(1).X
                        nPts7(5).Y = nPts7(0).Y + CInt(rc.Height / 6)

                        nPts7(3).X = rc.Right
                        nPts7(3).Y = nPts7(2).Y
                        nPts7(4).X = rc.Right
                        nPts7(4).Y = nPts7(5).Y
                    Else
                        nPts7(0).X = rc.Left
                        nPts7(0).Y = CInt(rc.Top + rc.Height / 2)
                        nPts7(1).X = rc.Right
                        nPts7(1).Y = rc.Top
                        nPts7(2).X = rc.Right
                        nPts7(2).Y = rc.Bottom

                        nPts7(3) = nPts7(2)
                        nPts7(4) = nPts7(2)
                        nPts7(5) = nPts7(2)
                        nPts7(6) = nPts7(2)
                    End If
                End If
                ' AddPolygon closes the figure from the last point back to the tip.
                nPath.AddPolygon(nPts7)
        End Select
        Return nPath
    End Function
#End Region

#Region "开关量转入点并复位"
    ''' <summary>
    ''' Linear mapping from a value to a pixel. It always uses m_Tracks(0).Rect, whichever track is
    ''' being drawn. Values outside the display range are not clamped and land outside the
    ''' rectangle. Equal min and max make the division non-finite, so the implicit conversion to
    ''' Integer fails.
    ''' </summary>
    Private Function GetXAxisByValue(ByVal Value As Double) As Integer
        Dim rTrack As Rectangle
        Dim Pos As Integer
        Dim iDisDiffValue As Double

        rTrack = m_Tracks(0).Rect
        iDisDiffValue = mi_XDisplayMax - mi_XDisplayMin
        ' Orientation 0 maps along X, any other orientation along Y. Direction 0 puts
        ' mi_XDisplayMax at the Right or Bottom edge. Otherwise the maximum is at the Left or Top
        ' edge.
        If m_Orientation = 0 Then
            If m_Direction = 0 Then
                ' Example: Left 100, Width 400, range 0..100, Value 25 gives 500 − 400·75/100 =
                ' 200. Under Option Strict Off, the Double result is rounded into Pos.
                Pos = rTrack.Right - rTrack.Width * (mi_XDisplayMax - Value) / iDisDiffValue
            Else
                Pos = rTrack.Left + rTrack.Width * (mi_XDisplayMax - Value) / iDisDiffValue
            End If
        Else
            If m_Direction = 0 Then
                Pos = rTrack.Bottom - rTrack.Height * (mi_XDisplayMax - Value) / iDisDiffValue
            Else
                Pos = rTrack.Top + rTrack.Height * (mi_XDisplayMax - Value) / iDisDiffValue
            End If
        End If
        Return Pos
    End Function
#End Region

#Region "点线断裂区间"

    ''' <summary>
    ''' Linear scan that stops at the first match. It returns False when mi_BrokenPoints is Nothing
    ''' or holds no matching VarID.
    ''' </summary>
    Private Function IsBrokenVar(ByVal nVarID As Integer) As Boolean
        Dim i As Integer
        Dim bBroken As Boolean

        If mi_BrokenPoints Is Nothing Then Return False
        For i = 0 To mi_BrokenPoints.GetUpperBound(0)
            If mi_BrokenPoints(i).VarID = nVarID Then
                bBroken = True
                Exit For
            End If
        Next i
        Return bBroken
    End Function

    ''' <summary>
    ''' Same scan as IsBrokenVar, but matching on X.
    ''' </summary>
    Private Function IsBrokenX(ByVal X As Double) As Boolean
        Dim i As Integer
        Dim bBroken As Boolean

        If mi_BrokenPoints Is Nothing Then Return False
        For i = 0 To mi_BrokenPoints.GetUpperBound(0)
            ' This is an exact Double comparison, with no MyEqual tolerance, so X must equal the
            ' stored value bit for bit.
            If mi_BrokenPoints(i).X = X Then
                bBroken = True
                Exit For
            End If
        Next i
        Return bBroken
    End Function

#End Region

#Region "曲线移动过程中的元素"

    ''' <summary>
    ''' The grid is drawn first so that the tic lines and labels paint over it.
    ''' </summary>
    Private Sub DrawXMoveElements(ByVal g As System.Drawing.Graphics)
        '"==================================================="
        '"函数说明：画窗口中所有的X轴移动的网格线、小刻度线和大刻度线"
        '"输入：g -画布句柄"
        '"==================================================="
        If m_XGridVisible Then DrawXMoveGrid(g)
        ' Tics and labels are drawn whether or not the grid is visible.
        DrawXMoveTicLine(g)
    End Sub

    ''' <summary>
    ''' The Static locals are reassigned on every call before they are read, so nothing carried over
    ''' from the previous call affects the result.
    ''' </summary>
    Private Sub DrawXMoveGrid(ByVal g As System.Drawing.Graphics)
        '"==================================================="
        '"函数说明：画窗口中所有的X轴移动的网格线"
        '"输入：g -画布句柄"
        '"==================================================="
        Static rTrack As Rectangle
        Static nPen As Pen
        Static iDisValue As Double '每段间的实数值
        Static iStartValue As Double
        Static iMin As Double
        Static i As Integer
        Static nX1, nY1, nX2, nY2 As Integer
        ' Style 0 means no grid. Styles outside 1–5 keep the pen's default solid dash.
        If m_GridStyle = 0 Then Exit Sub
        ' Antialiasing is switched off so the one-pixel grid lines stay crisp. It is switched back
        ' on at the end.
        SetGraphicSmooth(g, False)
        ' Grid spacing is the range split into m_XMajorTicNum − 1 steps. For example, range 0..100
        ' with 6 major tics gives a spacing of 20.
        iDisValue = (mi_XDisplayMax - mi_XDisplayMin) / (m_XMajorTicNum - 1)
        ' Fix rounds toward zero to a multiple of the spacing. For example, max 95 with spacing 20
        ' gives Fix(4.75)·20 = 80.
        iStartValue = Fix(mi_XDisplayMax / iDisValue) * iDisValue
        ' If the aligned start equals max, or differs from it by one whole spacing within
        ' MyEqual's tolerance, the start becomes max itself. This absorbs cases where Fix
        ' truncates something like 4.9999 down to 4.
        If MyEqual(Math.Abs(mi_XDisplayMax - iStartValue), iDisValue) Or MyEqual(mi_XDisplayMax - iStartValue, 0) Then iStartValue = mi_XDisplayMax
        nPen = New Pen(m_GridColor)
        Select Case m_GridStyle     '1-实线 2-虚线
            Case 1
                nPen.DashStyle = Drawing2D.DashStyle.Solid
            Case 2
                nPen.DashStyle = Drawing2D.DashStyle.Dot
            Case 3
                nPen.DashStyle = Drawing2D.DashStyle.DashDotDot
            Case 4
                nPen.DashStyle = Drawing2D.DashStyle.DashDot
            Case 5
                nPen.DashStyle = Drawing2D.DashStyle.Dash
        End Select
        ' Only the line's length comes from each track's ClientRect. Its position always comes
        ' from GetXAxisByValue on track 0.
        For i = 0 To m_Tracks.Count - 1
            rTrack = m_Tracks(i).ClientRect ' 栅格的范围由整个track的ClientRect控制，不同于控件的画图范围
            iMin = iStartValue
            If m_XGridVisible Then
                If m_Orientation = 0 Then
                    nY1 = rTrack.Top
                    nY2 = rTrack.Bottom
                    ' The loop walks down one spacing at a time until the value drops below
                    ' mi_XDisplayMin, with MyEqual letting a drifted value at the minimum still
                    ' count.
                    While iMin >= mi_XDisplayMin Or MyEqual(iMin, mi_XDisplayMin)
                        ' Only values strictly inside the range get a line, so there are never
                        ' lines on the two edges. For range 0..100 with spacing 20, lines fall at
                        ' 80, 60, 40 and 20. For a negative max, Fix can give a start above max,
                        ' and that value is skipped here.
                        If iMin > mi_XDisplayMin And iMin < mi_XDisplayMax Then
                            nX1 = GetXAxisByValue(iMin)
                            nX2 = nX1
                            g.DrawLine(nPen, nX1, nY1, nX2, nY2)
                        End If
                        iMin = iMin - iDisValue
                    End While
                Else
                    nX1 = rTrack.Left
                    nX2 = rTrack.Right
                    While iMin >= mi_XDisplayMin Or MyEqual(iMin, mi_XDisplayMin)
                        If iMin > mi_XDisplayMin And iMin < mi_XDisplayMax Then
                            nY1 = GetXAxisByValue(iMin)
                            nY2 = nY1
                            g.DrawLine(nPen, nX1, nY1, nX2, nY2)
                        End If
                        iMin = iMin - iDisValue
                    End While
                End If
            End If

        Next i
        nPen.Dispose()
        nPen = Nothing
        SetGraphicSmooth(g, True)
    End Sub

    ''' <summary>
    ''' Minor spacing is the range divided by (major − 1)·(minor + 1). For example, range 0..100
    ''' with 6 major and 4 minor tics gives a minor step of 100/25 = 4 and a major step of 20. Tics
    ''' are walked down from max, and each one is classed as major or minor by whether it lies on a
    ''' multiple of the major step.
    ''' </summary>
    Private Sub DrawXMoveTicLine(ByVal g As System.Drawing.Graphics)
        '"==================================================="
        '"函数说明：画窗口中所有的X轴移动的小刻度线和大刻度线及其标签文字"
        '"输入：g -画布句柄"
        '"==================================================="
        Static rTrack As Rectangle
        Static i As Integer
        Static iMin As Double
        Static iMinorTicWidth, iMajorTicWidth As Double
        Static iStartValue, iMajorValue As Double
        Static nX1, nY1, nX2, nY2 As Integer
        Static nX3, nY3, nX4, nY4 As Integer
        ' j is a plain local, so it starts at 0 on every call. It counts major tics across all
        ' tracks in the vertical branch, and PrintXMoveLabel treats the count of 1 as the first
        ' label.
        Dim j As Integer

        ' As with the grid, zero or equal counts here make the step non-finite.
        iMinorTicWidth = (mi_XDisplayMax - mi_XDisplayMin) / ((m_XMajorTicNum - 1) * (m_XMinorTicNum + 1))
        ' This uses the same alignment and snap-to-max rule as the grid start, but on the minor
        ' step.
        iStartValue = Fix(mi_XDisplayMax / iMinorTicWidth) * iMinorTicWidth
        If MyEqual(Math.Abs(mi_XDisplayMax - iStartValue), iMinorTicWidth) Or MyEqual(mi_XDisplayMax - iStartValue, 0) Then iStartValue = mi_XDisplayMax
        iMajorTicWidth = iMinorTicWidth * (m_XMinorTicNum + 1)
        For i = 0 To m_Tracks.Count - 1
            rTrack = m_Tracks(i).Rect
            iMin = iStartValue
            ' In every call here, Draw3DTicLine receives 1 for a horizontal line and 0 for a
            ' vertical one.
            If m_Orientation = 0 Then
                nY1 = rTrack.Bottom + m_Tracks(i).XTicOffset
                nY3 = rTrack.Top - m_Tracks(i).XTicOffset
                ' In horizontal layout, mode 1 draws a baseline and downward tics XTicOffset below
                ' the track, mode 2 draws them above it, and mode 3 draws both.
                If m_Tracks(i).XTicMode = 1 Or m_Tracks(i).XTicMode = 3 Then
                    ' A positive XTicLineStyle pulls the baseline one pixel toward the track.
                    If m_Tracks(i).XTicLineStyle > 0 Then
                        Draw3DTicLine(g, 1, m_Tracks(i).XTicColor, rTrack.Left, nY1 - 1, rTrack.Right, nY1 - 1, m_Tracks(i).XTicLineStyle)
                    Else
                        Draw3DTicLine(g, 1, m_Tracks(i).XTicColor, rTrack.Left, nY1, rTrack.Right, nY1, m_Tracks(i).XTicLineStyle)
                    End If
                End If
                If m_Tracks(i).XTicMode = 2 Or m_Tracks(i).XTicMode = 3 Then
                    If m_Tracks(i).XTicLineStyle > 0 Then
                        Draw3DTicLine(g, 1, m_Tracks(i).XTicColor, rTrack.Left, nY3 + 1, rTrack.Right, nY3 + 1, m_Tracks(i).XTicLineStyle)
                    Else
                        Draw3DTicLine(g, 1, m_Tracks(i).XTicColor, rTrack.Left, nY3, rTrack.Right, nY3, m_Tracks(i).XTicLineStyle)
                    End If
                End If
                While iMin >= mi_XDisplayMin Or MyEqual(iMin, mi_XDisplayMin)
                    nX1 = GetXAxisByValue(iMin)
                    nX2 = nX1
                    nX3 = nX1
                    nX4 = nX1
                    ' Example with a major step of 20: iMin 60 gives Fix(3)·20 = 60 with a
                    ' difference of 0, so it is major. iMin 56 gives 40 with a difference of 16,
                    ' so it is minor. The one-step tolerance covers Fix truncating a value just
                    ' under a multiple.
                    iMajorValue = Fix(iMin / iMajorTicWidth) * iMajorTicWidth
                    If MyEqual(Math.Abs(iMin - iMajorValue), iMajorTicWidth) Or MyEqual(iMin - iMajorValue, 0) Then
                        nY2 = nY1 + m_MajorTicLen
                        nY4 = nY3 - m_MajorTicLen
                        ' Labels go only on major tics. PrintXMoveLabel places them against the
                        ' last track, whichever track i is being drawn.
                        If m_XLabelVisible Then
                            PrintXMoveLabel(g, iMin, nX1, 0)
                        End If

                    Else
                        nY2 = nY1 + m_MinorTicLen
                        nY4 = nY3 - m_MinorTicLen
                    End If
                    If m_Tracks(i).XTicMode = 1 Then
                        Draw3DTicLine(g, 0, m_Tracks(i).XTicColor, nX1, nY1, nX2, nY2, m_Tracks(i).XTicLineStyle)
                    ElseIf m_Tracks(i).XTicMode = 2 Then
                        Draw3DTicLine(g, 0, m_Tracks(i).XTicColor, nX3, nY3, nX4, nY4, m_Tracks(i).XTicLineStyle)
                    ElseIf m_Tracks(i).XTicMode = 3 Then
                        Draw3DTicLine(g, 0, m_Tracks(i).XTicColor, nX1, nY1, nX2, nY2, m_Tracks(i).XTicLineStyle)
                        Draw3DTicLine(g, 0, m_Tracks(i).XTicColor, nX3, nY3, nX4, nY4, m_Tracks(i).XTicLineStyle)
                    End If
                    iMin = iMin - iMinorTicWidth
                End While
            Else
                ' In vertical layout the sides swap roles: mode 1 draws on the left of the track
                ' (nX3) and mode 2 on the right (nX1).
                nX1 = rTrack.Right + m_Tracks(i).XTicOffset
                nX3 = rTrack.Left - m_Tracks(i).XTicOffset
                ' A positive XTicLineStyle again moves the baseline one pixel toward the track.
                If m_Tracks(i).XTicMode = 1 Or m_Tracks(i).XTicMode = 3 Then
                    If m_Tracks(i).XTicLineStyle > 0 Then
                        Draw3DTicLine(g, 0, m_Tracks(i).XTicColor, nX3 + 1, rTrack.Top, nX3 + 1, rTrack.Bottom, m_Tracks(i).XTicLineStyle)
                    Else
                        Draw3DTicLine(g, 0, m_Tracks(i).XTicColor, nX3, rTrack.Top, nX3, rTrack.Bottom, m_Tracks(i).XTicLineStyle)
                    End If
                End If
                If m_Tracks(i).XTicMode = 2 Or m_Tracks(i).XTicMode = 3 Then
                    If m_Tracks(i).XTicLineStyle > 0 Then
                        Draw3DTicLine(g, 0, m_Tracks(i).XTicColor, nX1 - 1, rTrack.Top, nX1 - 1, rTrack.Bottom, m_Tracks(i).XTicLineStyle)
                    Else
                        Draw3DTicLine(g, 0, m_Tracks(i).XTicColor, nX1, rTrack.Top, nX1, rTrack.Bottom, m_Tracks(i).XTicLineStyle)
                    End If
                End If
                While iMin >= mi_XDisplayMin Or MyEqual(iMin, mi_XDisplayMin)
                    nY1 = GetXAxisByValue(iMin)
                    nY2 = nY1
                    nY3 = nY1
                    nY4 = nY1
                    iMajorValue = Fix(iMin / iMajorTicWidth) * iMajorTicWidth
                    If MyEqual(Math.Abs(iMin - iMajorValue), iMajorTicWidth) Or MyEqual(iMin - iMajorValue, 0) Then
                        ' j reaches 1 at the first major tic, which tells PrintXMoveLabel to
                        ' record that label's width as the column width.
                        j = j + 1
                        nX2 = nX1 + m_MajorTicLen
                        nX4 = nX3 - m_MajorTicLen
                        If m_XLabelVisible Then
                            PrintXMoveLabel(g, iMin, nY1, j)
                        End If
                    Else
                        nX2 = nX1 + m_MinorTicLen
                        nX4 = nX3 - m_MinorTicLen
                    End If
                    If m_Tracks(i).XTicMode = 1 Then
                        Draw3DTicLine(g, 1, m_Tracks(i).XTicColor, nX3, nY3, nX4, nY4, m_Tracks(i).XTicLineStyle)
                    ElseIf m_Tracks(i).XTicMode = 2 Then
                        Draw3DTicLine(g, 1, m_Tracks(i).XTicColor, nX1, nY1, nX2, nY2, m_Tracks(i).XTicLineStyle)
                    ElseIf m_Tracks(i).XTicMode = 3 Then
                        Draw3DTicLine(g, 1, m_Tracks(i).XTicColor, nX1, nY1, nX2, nY2, m_Tracks(i).XTicLineStyle)
                        Draw3DTicLine(g, 1, m_Tracks(i).XTicColor, nX3, nY3, nX4, nY4, m_Tracks(i).XTicLineStyle)
                    End If
                    iMin = iMin - iMinorTicWidth
                End While
            End If
        Next i
    End Sub


    ''' <summary>
    ''' Builds the label text, measures it, and places it next to the tic at pixel nPos. It uses the
    ''' last track's rectangle, m_XLabelOffset and m_XLabelAlign to position the text. The Static
    ''' locals keep their values between calls, and only Maxlen relies on that.
    ''' </summary>
    Private Sub PrintXMoveLabel(ByVal g As System.Drawing.Graphics, ByVal Value As Double, ByVal nPos As Int32, ByVal nPrintTimes As Integer)
        '"==================================================="
        '"函数说明：画曲线窗口中X轴移动的时间标签"
        '"输入：g -画布句柄"
        '"输入：Value -值"
        '"输入：nPos代表该值在窗口上的坐标"
        '"==================================================="
        Static Maxlen As Integer
        Static wstr As String
        Static iTextHeight, iTextWidth As Integer
        Static TextRect As Rectangle
        Static rTrack As Rectangle
        Static title As String

        ' Data type 0 formats Value as text. Any other data type draws a "10" base through
        ' DrawLog10.
        If m_XDataType = 0 Then
            ' The match is on lowercase y, m, d, h or s anywhere in the format. For example,
            ' "HH:mm" or "yyyy-MM-dd" is treated as a date and formatted through DoubleToDate,
            ' while "0.00" goes through Format as a number.
            If InStr(m_XLabelFormat, "y".ToLower) > 0 Or
               InStr(m_XLabelFormat, "m".ToLower) > 0 Or
               InStr(m_XLabelFormat, "d".ToLower) > 0 Or
               InStr(m_XLabelFormat, "h".ToLower) > 0 Or
               InStr(m_XLabelFormat, "s".ToLower) > 0 Then
                wstr = DoubleToDate(Value).ToString(m_XLabelFormat)
            Else
                wstr = Format(Value, m_XLabelFormat)
            End If
        Else
            ' Only "10" is measured, so the box size ignores the formatted value passed later to
            ' DrawLog10.
            wstr = "10"
        End If

        iTextHeight = CInt(g.MeasureString(wstr, m_XLabelFont).Height)
        iTextWidth = CInt(g.MeasureString(wstr, m_XLabelFont).Width)

        TextRect.Width = iTextWidth
        TextRect.Height = iTextHeight
        ' The last track's Rect is used for every label, whichever track the tic belongs to.
        rTrack = m_Tracks(m_Tracks.Count - 1).Rect
        If m_Orientation = 0 Then
            rTrack = m_Tracks(m_Tracks.Count - 1).Rect
            ' The label's top sits 10 pixels plus the tic and label offsets below the track.
            TextRect.Y = rTrack.Bottom + m_Tracks(m_Tracks.Count - 1).XTicOffset + 10 + m_XLabelOffset
            TextRect.X = nPos
            ' Align 0 puts the left edge at the tic, align 1 the right edge, and align 2 the
            ' centre. For example, nPos 200 with width 40 gives x = 200, 160 or 180.
            If m_XLabelAlign = 1 Then
                TextRect.X = TextRect.Left - iTextWidth
            ElseIf m_XLabelAlign = 2 Then
                TextRect.X = CInt(TextRect.Left - iTextWidth / 2)
            End If
        Else
            ' Maxlen is set only from the first major label of a call (nPrintTimes = 1). Later
            ' labels reuse it, and the horizontal branch never changes it.
            If nPrintTimes = 1 Then Maxlen = iTextWidth
            TextRect.Y = nPos - CInt(TextRect.Height / 2)
            ' Labels sit in a column left of the track, Maxlen wide. Example: Left 100, tic offset
            ' 5, label offset 0, Maxlen 50, text width 30. Align 0 (left-aligned in the column)
            ' gives x = 35, align 1 (right edge at the column's tic side) gives 55, and any other
            ' value (centred) gives 45.
            If m_XLabelAlign = 0 Then
                TextRect.X = rTrack.Left - m_Tracks(m_Tracks.Count - 1).XTicOffset - 10 - Maxlen - m_XLabelOffset
            ElseIf m_XLabelAlign = 1 Then
                TextRect.X = rTrack.Left - m_Tracks(m_Tracks.Count - 1).XTicOffset - 10 - m_XLabelOffset - iTextWidth
            Else
                TextRect.X = CInt(rTrack.Left - m_Tracks(m_Tracks.Count - 1).XTicOffset - 10 - Maxlen / 2 - iTextWidth / 2 - m_XLabelOffset)
            End If
        End If


        If m_XDataType = 0 Then
            Using labelBrush As New SolidBrush(m_XLabelColor)
                g.DrawString(wstr, m_XLabelFont, labelBrush, TextRect.Left, TextRect.Top)
            End Using
        Else
            title = Format(Value, m_XLabelFormat)
            ' The formatted value travels as DrawLog10's second string, while the "10" base fixes
            ' the size of TextRect.
            DrawLog10(g, "10", title, m_XLabelFont, m_XLabelColor, TextRect)
        End If
    End Sub

#End Region

#End Region


End Class
