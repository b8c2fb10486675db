''' <summary>
''' The Meter's drawing. Items name their panel by PanelID and are drawn in it, clipped to the
''' inside of its border (the panel's clipRegion). A panel's centre is at OriginX, OriginY of its
''' size; radius 1 is half its larger side. Tics, annulars and marks reach inward from their
''' Radius; numbers and digital values are centred on their point.
''' </summary>
Partial Public Class Meter

    ''' <summary>Needle shapes A..N: half outlines (across in half widths, along in lengths), tail to tip.</summary>
    Private Shared ReadOnly NeedleShapes As Single()() = {
        New Single() {1, 0, 0, 1},
        New Single() {1, -0.1F, 1, 1},
        New Single() {0, -0.25F, 1, 0, 0, 1},
        New Single() {0.5F, -0.2F, 1, 0.1F, 0, 1},
        New Single() {0.35F, -0.15F, 0.35F, 0.8F, 1, 0.8F, 0, 1},
        New Single() {1, 0, 0.3F, 1},
        New Single() {0.8F, -0.3F, 0.3F, 0, 0, 1},
        New Single() {1, -0.25F, 1, 0.9F, 0, 1},
        New Single() {0.6F, -0.3F, 1, 0, 0.2F, 0.9F, 0, 1},
        New Single() {0.5F, -0.2F, 1, 0, 0.6F, 0.85F, 0, 1},
        New Single() {0, -0.1F, 1, 0.5F, 0, 1},
        New Single() {1, -0.3F, 0.2F, -0.1F, 0.2F, 0.75F, 1, 0.75F, 0, 1},
        New Single() {1, 0, 1, 0.85F, 0, 1},
        New Single() {1, -0.2F, 0.25F, 0, 0.25F, 1}}

    Private Sub DrawStatic(ByVal g As Graphics)
        g.Clear(BackColor)
        SetSmoothing(g, m_GraphicSmooth)
        Dim rc As New RectangleF(0, 0, ClientSize.Width, ClientSize.Height)
        Using outer As GraphicsPath = GetShapePath(m_BorderShape, rc)
            DrawBackground(g, outer, m_BackFillStartColor, m_BackFillEndColor, m_BackGradientMode, m_BackPicture)
        End Using
        DrawBorder(g, rc, m_BorderShape, m_BorderMode, m_BorderGradientMode, m_BorderColor, m_BorderLight, m_BorderShadow, m_BorderWidth, m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth).Dispose()
        For i As Integer = 0 To m_Panels.Count - 1
            Dim p As PanelItem = m_Panels(i)
            If Not p.Visible Then Continue For
            DrawPanel(g, p)
            Dim old As Region = g.Clip
            g.SetClip(p.clipRegion, CombineMode.Intersect)
            For Each a As AnnularItem In m_Annulars
                If a.PanelID = i Then DrawAnnular(g, p, a)
            Next
            For Each t As TicItem In m_Tics
                If t.PanelID = i Then DrawTics(g, p, t)
            Next
            g.Clip = old
        Next
        PrintCaptions(g, m_Captions)
    End Sub

    Private Sub DrawDynamic(ByVal g As Graphics)
        SetSmoothing(g, m_GraphicSmooth)
        For i As Integer = 0 To m_Panels.Count - 1
            Dim p As PanelItem = m_Panels(i)
            If Not p.Visible OrElse p.clipRegion Is Nothing Then Continue For
            Dim old As Region = g.Clip
            g.SetClip(p.clipRegion, CombineMode.Intersect)
            For Each h As HandItem In m_Hands
                If h.PanelID = i Then DrawHand(g, p, h)
            Next
            g.Clip = old
            For Each h As HandItem In m_Hands
                If h.PanelID = i AndAlso h.DigitalVisible Then DrawDigital(g, p, h)
            Next
            If p.Effect = PanelEffect.Glass Then
                Using inner As GraphicsPath = PanelInner(p)
                    DrawGlassEffect(g, inner)
                End Using
            End If
        Next
        If m_Effect = PanelEffect.Glass Then
            Dim w As Single = If(m_BorderMode = 0, 0, m_BorderWidth)
            Using inner As GraphicsPath = GetShapePath(m_BorderShape, New RectangleF(w, w, Math.Max(1, ClientSize.Width - 2 * w), Math.Max(1, ClientSize.Height - 2 * w)))
                DrawGlassEffect(g, inner)
            End Using
        End If
    End Sub

#Region "Panels"
    Private Shared Sub PanelGeometry(ByVal p As PanelItem, ByRef cx As Single, ByRef cy As Single, ByRef r As Single)
        cx = CSng(p.Left + p.OriginX * p.Width)
        cy = CSng(p.Top + p.OriginY * p.Height)
        r = Math.Max(p.Width, p.Height) / 2.0F
    End Sub

    ''' <summary>The inside of a panel's border: its outer and inner bands, unless BorderMode is 0.</summary>
    Private Shared Function PanelInner(ByVal p As PanelItem) As GraphicsPath
        Dim w As Single = If(p.BorderMode = 0, 0, p.BorderOuterWidth + p.BorderInnerWidth)
        Return GetShapePath(p.BorderShape, New RectangleF(p.Left + w, p.Top + w, Math.Max(1, p.Width - 2 * w), Math.Max(1, p.Height - 2 * w)))
    End Function

    ''' <summary>
    ''' The border ring (Simple: BorderFillStartColor; Edged: a raised outer band and a lowered
    ''' inner band from BorderFillStartColor to BorderFillEndColor), the fill and picture inside,
    ''' and the clip region of the panel's items.
    ''' </summary>
    Private Shared Sub DrawPanel(ByVal g As Graphics, ByVal p As PanelItem)
        Dim edged As Boolean = (p.BorderMode = 2)
        DrawBorder(g, New RectangleF(p.Left, p.Top, p.Width, p.Height), p.BorderShape, p.BorderMode, p.BorderGradientMode, p.BorderFillStartColor, p.BorderFillStartColor, p.BorderFillEndColor, p.BorderOuterWidth + p.BorderInnerWidth, If(edged, 1, 0), p.BorderOuterWidth, If(edged, 2, 0), p.BorderInnerWidth).Dispose()
        Using inner As GraphicsPath = PanelInner(p)
            DrawGradientPath(g, inner, inner.GetBounds(), p.FillStartColor, p.FillEndColor, p.GradientMode)
            If p.BackPicture IsNot Nothing Then
                Dim old As Region = g.Clip
                g.SetClip(inner, CombineMode.Intersect)
                DrawPicture(g, p.BackPicture, inner.GetBounds(), True, p.BackPictureTransparent, p.BackPictureTransColor)
                g.Clip = old
            End If
            If p.clipRegion IsNot Nothing Then p.clipRegion.Dispose()
            p.clipRegion = New Region(inner)
        End Using
    End Sub
#End Region

#Region "Items"
    ''' <summary>The angle of a value on an arc; values beyond Min..Max stop at the arc's ends.</summary>
    Private Shared Function ArcAngle(ByVal Value As Double, ByVal Min As Double, ByVal Max As Double, ByVal StartAngle As Double, ByVal SpanAngle As Double, ByVal Direction As Integer) As Single
        Dim f As Double = 0
        If Max <> Min Then f = Math.Max(0, Math.Min(1, (Value - Min) / (Max - Min)))
        Return CSng(StartAngle + If(Direction = MeterDirection.CounterClockwise, -f, f) * SpanAngle)
    End Function

    ''' <summary>Turns an item drawn along +y about the origin so that +y points at angle from the centre.</summary>
    Private Shared Sub PlaceItem(ByVal path As GraphicsPath, ByVal cx As Single, ByVal cy As Single, ByVal angle As Single)
        Using m As New Matrix()
            m.Translate(cx, cy)
            m.Rotate(angle - 90)
            path.Transform(m)
        End Using
    End Sub

    ''' <summary>Fills an item's path over its shadow, and outlines it.</summary>
    Private Shared Sub FillItem(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal StartColor As Color, ByVal EndColor As Color, ByVal GradientMode As Integer, ByVal BorderColor As Color, ByVal BorderWidth As Integer, ByVal ShadowWidth As Integer)
        If ShadowWidth > 0 Then
            Using sh As GraphicsPath = CType(path.Clone(), GraphicsPath), m As New Matrix(), br As New SolidBrush(Color.FromArgb(96, Color.Black))
                m.Translate(ShadowWidth, ShadowWidth)
                sh.Transform(m)
                g.FillPath(br, sh)
            End Using
        End If
        DrawGradientPath(g, path, path.GetBounds(), StartColor, EndColor, GradientMode)
        If BorderWidth > 0 Then
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawPath(pen, path)
            End Using
        End If
    End Sub

    ''' <summary>A band along an arc, its outer edge at radius, narrowing from StartWidth to EndWidth.</summary>
    Private Shared Function BandPath(ByVal cx As Single, ByVal cy As Single, ByVal radius As Single, ByVal StartAngle As Double, ByVal SpanAngle As Double, ByVal StartWidth As Single, ByVal EndWidth As Single) As GraphicsPath
        Dim n As Integer = Math.Max(2, CInt(Math.Abs(SpanAngle) / 3) + 1)
        Dim pts(2 * n - 1) As PointF
        For i As Integer = 0 To n - 1
            Dim f As Double = i / (n - 1)
            Dim a As Double = (StartAngle + SpanAngle * f) * Math.PI / 180
            Dim w As Double = StartWidth + (EndWidth - StartWidth) * f
            pts(i) = New PointF(CSng(cx + radius * Math.Cos(a)), CSng(cy + radius * Math.Sin(a)))
            pts(2 * n - 1 - i) = New PointF(CSng(cx + (radius - w) * Math.Cos(a)), CSng(cy + (radius - w) * Math.Sin(a)))
        Next
        Dim path As New GraphicsPath()
        path.AddPolygon(pts)
        Return path
    End Function

    Private Shared Sub DrawAnnular(ByVal g As Graphics, ByVal p As PanelItem, ByVal a As AnnularItem)
        Dim cx, cy, r As Single
        PanelGeometry(p, cx, cy, r)
        Using path As GraphicsPath = BandPath(cx, cy, CSng(a.Radius * r), a.StartAngle, a.SpanAngle, a.StartWidth, a.EndWidth)
            FillItem(g, path, a.FillStartColor, a.FillEndColor, a.GradientMode, a.BorderColor, a.BorderWidth, a.ShadowWidth)
        End Using
    End Sub

    ''' <summary>
    ''' Num + 1 tics from StartAngle over SpanAngle (Num on a full circle, where the last meets the
    ''' first), each Length long inward from Radius; every MajorTicNum-th tic is a major one and is
    ''' left out when MajorTicVisible is False. Numbers go from Min to Max at NumberRadius.
    ''' </summary>
    Private Shared Sub DrawTics(ByVal g As Graphics, ByVal p As PanelItem, ByVal t As TicItem)
        Dim cx, cy, r As Single
        PanelGeometry(p, cx, cy, r)
        Dim last As Integer = If(t.SpanAngle >= 360, t.Num - 1, t.Num)
        For i As Integer = 0 To last
            Dim angle As Single = CSng(t.StartAngle + If(t.Direction = MeterDirection.CounterClockwise, -1, 1) * t.SpanAngle * i / t.Num)
            If t.MajorTicVisible OrElse i Mod t.MajorTicNum <> 0 Then
                Using path As GraphicsPath = GetMarkPath(t.Shape, New RectangleF(-t.Width / 2.0F, CSng(t.Radius * r) - t.Length, t.Width, t.Length))
                    If path IsNot Nothing Then
                        PlaceItem(path, cx, cy, angle)
                        FillItem(g, path, t.FillStartColor, t.FillEndColor, t.GradientMode, t.BorderColor, t.BorderWidth, t.ShadowWidth)
                    End If
                End Using
            End If
            If t.Numerical AndAlso t.NumberFont IsNot Nothing Then
                Dim text As String = Format(t.Min + (t.Max - t.Min) * i / t.Num, t.NumberFormat)
                DrawTextAt(g, text, t.NumberFont, t.NumberColor, cx, cy, CSng(t.NumberRadius * r), angle, t.NumberRotateEnabled)
            End If
        Next
    End Sub

    ''' <summary>Text centred at radius along angle; rotated, its top faces outward.</summary>
    Private Shared Sub DrawTextAt(ByVal g As Graphics, ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal cx As Single, ByVal cy As Single, ByVal radius As Single, ByVal angle As Single, ByVal rotate As Boolean)
        Dim a As Double = angle * Math.PI / 180
        Dim sz As SizeF = g.MeasureString(text, font)
        Dim state As GraphicsState = g.Save()
        g.TranslateTransform(CSng(cx + radius * Math.Cos(a)), CSng(cy + radius * Math.Sin(a)))
        If rotate Then g.RotateTransform(angle + 90)
        Using br As New SolidBrush(color)
            g.DrawString(text, font, br, -sz.Width / 2, -sz.Height / 2)
        End Using
        g.Restore(state)
    End Sub

    ''' <summary>
    ''' A hand at its value: Type 0 a needle (Shape A..N or Picture, with its rotor), 1 a mark
    ''' (MarkShape, MarkLength long inward from Radius), 2 an annular band from StartAngle to the value.
    ''' </summary>
    Private Shared Sub DrawHand(ByVal g As Graphics, ByVal p As PanelItem, ByVal h As HandItem)
        Dim cx, cy, r As Single
        PanelGeometry(p, cx, cy, r)
        Dim angle As Single = ArcAngle(h.Value, h.Min, h.Max, h.StartAngle, h.SpanAngle, h.Direction)
        Dim length As Single = CSng(h.Radius * r)
        Select Case h.Type
            Case HandItem.HandTypeEnum.Mark
                Using path As GraphicsPath = GetMarkPath(h.MarkShape, New RectangleF(-h.Width / 2.0F, length - h.MarkLength, h.Width, h.MarkLength))
                    If path Is Nothing Then Exit Sub
                    PlaceItem(path, cx, cy, angle)
                    FillItem(g, path, h.FillStartColor, h.FillEndColor, h.GradientMode, h.BorderColor, h.BorderWidth, h.ShadowWidth)
                End Using
            Case HandItem.HandTypeEnum.Digital
                Using path As GraphicsPath = BandPath(cx, cy, length, h.StartAngle, angle - h.StartAngle, h.Width, h.Width)
                    FillItem(g, path, h.FillStartColor, h.FillEndColor, h.GradientMode, h.BorderColor, h.BorderWidth, h.ShadowWidth)
                End Using
            Case Else
                If Not h.RotorOnTop Then DrawRotor(g, h, cx, cy)
                If h.Picture IsNot Nothing Then
                    ' A picture needle points east, its origin point on the centre.
                    Dim state As GraphicsState = g.Save()
                    g.TranslateTransform(cx, cy)
                    g.RotateTransform(angle)
                    DrawPicture(g, h.Picture, New RectangleF(-h.PictureOriginX, -h.PictureOriginY, h.Picture.Width, h.Picture.Height), True, True, h.PictureTransColor)
                    g.Restore(state)
                Else
                    Dim half As Single() = NeedleShapes(h.Shape)
                    Dim n As Integer = half.Length \ 2
                    Dim pts(2 * n - 1) As PointF
                    For i As Integer = 0 To n - 1
                        pts(i) = New PointF(half(2 * i) * h.Width / 2.0F, half(2 * i + 1) * length)
                        pts(2 * n - 1 - i) = New PointF(-pts(i).X, pts(i).Y)
                    Next
                    Using path As New GraphicsPath()
                        path.AddPolygon(pts)
                        PlaceItem(path, cx, cy, angle)
                        FillItem(g, path, h.FillStartColor, h.FillEndColor, h.GradientMode, h.BorderColor, h.BorderWidth, h.ShadowWidth)
                    End Using
                End If
                If h.RotorOnTop Then DrawRotor(g, h, cx, cy)
        End Select
    End Sub

    ''' <summary>The hub of a needle: RotorPicture, or a disc RotorWidth wide with one or two reflections.</summary>
    Private Shared Sub DrawRotor(ByVal g As Graphics, ByVal h As HandItem, ByVal cx As Single, ByVal cy As Single)
        If Not h.RotorVisible Then Exit Sub
        If h.RotorPicture IsNot Nothing Then
            DrawPicture(g, h.RotorPicture, New RectangleF(cx, cy, 0, 0), False, True, h.RotorPictureTransColor)
            Exit Sub
        End If
        Dim w As Single = h.RotorWidth
        Dim rc As New RectangleF(cx - w / 2, cy - w / 2, w, w)
        Using path As New GraphicsPath()
            path.AddEllipse(rc)
            DrawGradientPath(g, path, rc, h.RotorFillStartColor, h.RotorFillEndColor, h.RotorGradientMode)
        End Using
        If h.RotorReflectionStyle = 1 OrElse h.RotorReflectionStyle = 2 Then
            Using br As New SolidBrush(Color.FromArgb(150, Color.White))
                g.FillEllipse(br, rc.X + w * 0.2F, rc.Y + w * 0.12F, w * 0.45F, w * 0.3F)
            End Using
        End If
        If h.RotorReflectionStyle = 2 Then
            Using br As New SolidBrush(Color.FromArgb(90, Color.White))
                g.FillEllipse(br, rc.X + w * 0.4F, rc.Y + w * 0.62F, w * 0.4F, w * 0.25F)
            End Using
        End If
    End Sub

    ''' <summary>The hand's value in DigitalFormat, centred at DigitalX, DigitalY of its panel.</summary>
    Private Shared Sub DrawDigital(ByVal g As Graphics, ByVal p As PanelItem, ByVal h As HandItem)
        If h.DigitalFont Is Nothing Then Exit Sub
        Dim text As String = Format(h.Value, h.DigitalFormat)
        DrawTextAt(g, text, h.DigitalFont, h.DigitalColor, CSng(p.Left + h.DigitalX * p.Width), CSng(p.Top + h.DigitalY * p.Height), 0, 0, False)
    End Sub
#End Region

End Class
