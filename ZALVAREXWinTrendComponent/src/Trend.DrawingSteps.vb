''' <summary>
''' The drawing steps and small helpers that the other parts of Trend call: background and frame,
''' glass effect, captions, bands, the static X and Y grids, resizing, and value conversions.
''' Shared drawing goes through Painter.
''' </summary>
Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl

#Region "Scratch fields"
    ' Working values of the buffer and statistics routines (GetDispLatestBufIndex, GetXMinSingle,
    ' GetXMin, GetMaxLastX, GetMinMaxBufIndex, GetFullStatistic, GetVisibleStatistic).
    Private mi_DispLatestIndex, mi_LatestIndex, mi_XMinSlot, mi_StatSlot, mi_VisibleSlot, mi_XMinBufIndex, mi_XMinBufOffset, mi_StatIndex As Integer
    Private mi_StatSum, mi_VisibleSum, mi_XMinOfAll, mi_MaxLastX, mi_XMinOfVar, mi_VarLastX As Double
#End Region

#Region "Drawing steps"
    ''' <summary>True smooths as GraphicSmooth says (0-HighSpeed 1-Default 2-AntiAlias); False turns smoothing off, for crisp grid lines.</summary>
    Private Sub SetGraphicSmooth(ByVal g As Graphics, ByVal bSmooth As Boolean)
        If bSmooth Then
            Painter.SetSmoothing(g, m_GraphicSmooth)
        Else
            g.SmoothingMode = SmoothingMode.None
        End If
    End Sub

    ''' <summary>The control's face: the back fill (or BackPicture) inside the border shape, then the border.</summary>
    Private Sub DrawBackground(ByVal g As Graphics)
        Dim rc As New RectangleF(0, 0, Me.Width - 1, Me.Height - 1)
        g.Clear(Me.BackColor)
        Using face As GraphicsPath = Painter.GetShapePath(m_BorderShape, rc)
            Painter.DrawBackground(g, face, m_BackFillStartColor, m_BackFillEndColor, m_BackGradientMode, m_BackPicture)
        End Using
        Painter.DrawBorder(g, rc, m_BorderShape, m_BorderMode, m_BorderGradientMode, m_BorderColor, m_BorderLight, m_BorderShadow, m_BorderWidth, m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth).Dispose()
    End Sub

    ''' <summary>Effect 1: the glass sheen over the whole face.</summary>
    Private Sub DrawBackGlassEffect(ByVal g As Graphics)
        Using face As GraphicsPath = Painter.GetShapePath(m_BorderShape, New RectangleF(0, 0, Me.Width - 1, Me.Height - 1))
            Painter.DrawGlassEffect(g, face)
        End Using
    End Sub

    Private Sub PrintCaption(ByVal g As Graphics)
        Painter.PrintCaptions(g, m_Captions)
    End Sub

    ''' <summary>A legend's swatch: its rectangle.</summary>
    Private Function CreateLegendPath(ByVal rc As Rectangle) As GraphicsPath
        Dim path As New GraphicsPath
        path.AddRectangle(rc)
        Return path
    End Function

    ''' <summary>
    ''' The bands of one track, under the grid and the curves. Mode 1 (the static layer, when there
    ''' are no X bands) draws its scales' value bands; mode 2 (every frame, when there are X bands,
    ''' which move with the data) draws the scales' bands and then the X bands.
    ''' </summary>
    Private Sub DrawBand(ByVal g As Graphics, ByVal nTrackID As Integer, ByVal nMode As Integer)
        Dim oTrack As TrackItem = m_Tracks(nTrackID)
        Dim rcClient As Rectangle = oTrack.ClientRect
        Dim r As Rectangle = oTrack.Rect
        Dim p1, p2 As Integer
        g.SetClip(rcClient)
        For Each oScale As ScaleItem In oTrack.Scales
            If oScale.Bands.Count = 0 Then Continue For
            Y_Convert(oScale, True)
            Dim s1 As Integer, s2 As Integer
            If m_Orientation = TrendOrientation.Landscape Then
                s1 = r.Top + CInt(oScale.StartPos * r.Height)
                s2 = r.Top + CInt(oScale.StopPos * r.Height)
            Else
                s1 = r.Right - CInt(oScale.StartPos * r.Width)
                s2 = r.Right - CInt(oScale.StopPos * r.Width)
            End If
            If s1 > s2 Then Swap(s1, s2)
            For Each oBand As BandItem In oScale.Bands
                p1 = GetScalePos(oScale, oBand.StartValue, s1, s2)
                p2 = GetScalePos(oScale, oBand.StopValue, s1, s2)
                If p1 > p2 Then Swap(p1, p2)
                If m_Orientation = TrendOrientation.Landscape Then
                    FillBand(g, oBand, New Rectangle(rcClient.Left, p1, rcClient.Width, p2 - p1))
                Else
                    FillBand(g, oBand, New Rectangle(p1, rcClient.Top, p2 - p1, rcClient.Height))
                End If
            Next
        Next
        If nMode = 2 Then
            For Each oBand As BandItem In m_XBands
                p1 = GetXAxisByValue(If(m_XDataType > 0, MyLog10(oBand.StartValue), oBand.StartValue))
                p2 = GetXAxisByValue(If(m_XDataType > 0, MyLog10(oBand.StopValue), oBand.StopValue))
                If p1 > p2 Then Swap(p1, p2)
                If m_Orientation = TrendOrientation.Landscape Then
                    FillBand(g, oBand, New Rectangle(p1, rcClient.Top, p2 - p1, rcClient.Height))
                Else
                    FillBand(g, oBand, New Rectangle(rcClient.Left, p1, rcClient.Width, p2 - p1))
                End If
            Next
        End If
        g.ResetClip()
    End Sub

    ''' <summary>
    ''' Where a value of a scale lies between the scale's edges s1 and s2 (pixels), as the marks
    ''' and labels place it: DisplayMax at s1 (top, or right in portrait) unless Invert.
    ''' Y_Convert must have loaded the scale.
    ''' </summary>
    Private Function GetScalePos(ByVal oScale As ScaleItem, ByVal Value As Double, ByVal s1 As Integer, ByVal s2 As Integer) As Integer
        Dim v As Double = If(oScale.DataType > 0, MyLog10(Value), Value)
        Dim k As Double = (mi_YDisplayMax - v) / (mi_YDisplayMax - mi_YDisplayMin)
        If m_Orientation = TrendOrientation.Landscape Xor oScale.Invert Then
            Return CInt(s1 + (s2 - s1) * k)
        Else
            Return CInt(s2 - (s2 - s1) * k)
        End If
    End Function

    Private Sub FillBand(ByVal g As Graphics, ByVal oBand As BandItem, ByVal rc As Rectangle)
        If rc.Width < 1 OrElse rc.Height < 1 Then Exit Sub
        If oBand.Picture Is Nothing Then
            Using br As New SolidBrush(oBand.Color)
                g.FillRectangle(br, rc)
            End Using
        Else
            g.DrawImage(oBand.Picture, rc)
        End If
    End Sub

    ''' <summary>The grid pen: GridStyle 1-Solid 2-Dot 3-DashDotDot 4-DashDot 5-Dash in GridColor.</summary>
    Private Function GetGridPen() As Pen
        Dim nPen As New Pen(m_GridColor)
        Select Case m_GridStyle
            Case 2
                nPen.DashStyle = DashStyle.Dot
            Case 3
                nPen.DashStyle = DashStyle.DashDotDot
            Case 4
                nPen.DashStyle = DashStyle.DashDot
            Case 5
                nPen.DashStyle = DashStyle.Dash
        End Select
        Return nPen
    End Function

    ''' <summary>
    ''' The fixed X grid: a line across each track's client area at each inner major X tic (the
    ''' tics that DrawTrackXTicLine draws), when XGridVisible and GridStyle is not 0.
    ''' </summary>
    Private Sub DrawXGrid(ByVal g As Graphics)
        If Not m_XGridVisible Or m_GridStyle = 0 Or m_XMajorTicNum < 3 Then Exit Sub
        SetGraphicSmooth(g, False)
        Using nPen As Pen = GetGridPen()
            For Each oTrack As TrackItem In m_Tracks
                Dim r As Rectangle = oTrack.Rect, rc As Rectangle = oTrack.ClientRect
                For i As Integer = 1 To m_XMajorTicNum - 2
                    If m_Orientation = TrendOrientation.Landscape Then
                        Dim x As Integer = CInt(r.Left + r.Width * i / (m_XMajorTicNum - 1))
                        g.DrawLine(nPen, x, rc.Top, x, rc.Bottom)
                    Else
                        Dim y As Integer = CInt(r.Top + r.Height * i / (m_XMajorTicNum - 1))
                        g.DrawLine(nPen, rc.Left, y, rc.Right, y)
                    End If
                Next
            Next
        End Using
        SetGraphicSmooth(g, True)
    End Sub

    ''' <summary>
    ''' The Y grid: for each visible scale with GridVisible, a line along the track at each inner
    ''' major tic of the scale (as DrawTrackYTicLine places them), when GridStyle is not 0.
    ''' </summary>
    Private Sub DrawYGrid(ByVal g As Graphics)
        If m_GridStyle = 0 Then Exit Sub
        SetGraphicSmooth(g, False)
        Using nPen As Pen = GetGridPen()
            For Each oTrack As TrackItem In m_Tracks
                Dim r As Rectangle = oTrack.Rect, rc As Rectangle = oTrack.ClientRect
                For Each oScale As ScaleItem In oTrack.Scales
                    If Not (oScale.Visible And oScale.GridVisible) Then Continue For
                    Dim s1, s2 As Integer
                    If m_Orientation = TrendOrientation.Landscape Then
                        s1 = r.Top + CInt(oScale.StartPos * r.Height)
                        s2 = r.Top + CInt(oScale.StopPos * r.Height)
                    Else
                        s1 = r.Right - CInt(oScale.StartPos * r.Width)
                        s2 = r.Right - CInt(oScale.StopPos * r.Width)
                    End If
                    If s1 > s2 Then Swap(s1, s2)
                    For j As Integer = 1 To oScale.MajorTicNum - 2
                        Dim p As Integer = CInt(s1 + (s2 - s1) * j / (oScale.MajorTicNum - 1))
                        If m_Orientation = TrendOrientation.Landscape Then
                            g.DrawLine(nPen, rc.Left, p, rc.Right, p)
                        Else
                            g.DrawLine(nPen, p, rc.Top, p, rc.Bottom)
                        End If
                    Next
                Next
            Next
        End Using
        SetGraphicSmooth(g, True)
    End Sub

    ''' <summary>New images at the new size, a new layout, and a redraw.</summary>
    Private Sub DoResize()
        If Me.Width < 1 Or Me.Height < 1 Then Exit Sub
        If m_Image IsNot Nothing Then m_Image.Dispose()
        m_Image = New Bitmap(Me.Width, Me.Height)
        If mi_StaticImage IsNot Nothing Then mi_StaticImage.Dispose()
        mi_StaticImage = New Bitmap(Me.Width, Me.Height)
        If mi_BeforeDataCursorImage IsNot Nothing Then
            mi_BeforeDataCursorImage.Dispose()
            mi_BeforeDataCursorImage = New Bitmap(Me.Width, Me.Height)
        End If
        ResizeFunction()
        DrawGraph()
    End Sub
#End Region

#Region "Values"
    ''' <summary>The rectangle that the points bound.</summary>
    Private Function GetRectByPt(ByVal p() As Point) As Rectangle
        Dim l As Integer = p(0).X, r As Integer = p(0).X, tp As Integer = p(0).Y, b As Integer = p(0).Y
        For Each pt As Point In p
            l = Math.Min(l, pt.X)
            r = Math.Max(r, pt.X)
            tp = Math.Min(tp, pt.Y)
            b = Math.Max(b, pt.Y)
        Next
        Return Rectangle.FromLTRB(l, tp, r, b)
    End Function
#End Region

End Class
