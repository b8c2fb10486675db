Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

''' <summary>
''' Drawing routines that the instrument controls share: fills by gradient mode, shapes,
''' background and border, glass effect, pictures, 3D text and captions; and their sound. Each part links this
''' file, so the module is compiled into each control library under its root namespace.
''' The numbers follow the property pages' lists:
''' gradient mode 0-None 1-LeftRight 2-TopBottom 3-Center 4-DiagonalLeft 5-DiagonalRight
''' 6-HorizontalCenter 7-VerticalCenter; border shape 0-Rectangle 1-Circular 2-RoundRectangle;
''' border mode 0-None 1-Simple 2-Edged; outline and inline style 1-Raised 2-Lowed;
''' text style 0-Flat 1..3 Raised 4..6 Lowed; align mode 0-TopLeft .. 8-BottomRight;
''' graphic smooth 0-HighSpeed 1-Default 2-AntiAlias.
''' </summary>
Friend Module Painter

    Public Sub SetSmoothing(ByVal g As Graphics, ByVal GraphicSmooth As Integer)
        Select Case GraphicSmooth
            Case 0
                g.SmoothingMode = SmoothingMode.HighSpeed
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.SystemDefault
            Case 1
                g.SmoothingMode = SmoothingMode.Default
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.SystemDefault
            Case Else
                g.SmoothingMode = SmoothingMode.AntiAlias
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
        End Select
    End Sub

    ''' <summary>Fills a path from StartColor to EndColor as the gradient mode says.</summary>
    Public Sub DrawGradientPath(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal rect As RectangleF, ByVal StartColor As Color, ByVal EndColor As Color, ByVal GradientMode As Integer)
        If rect.Width < 1 OrElse rect.Height < 1 Then rect = path.GetBounds()
        If rect.Width < 1 OrElse rect.Height < 1 Then Exit Sub
        Select Case GradientMode
            Case 1, 2, 4, 5, 6, 7
                Dim m As Drawing2D.LinearGradientMode
                Select Case GradientMode
                    Case 1, 6 : m = Drawing2D.LinearGradientMode.Horizontal
                    Case 2, 7 : m = Drawing2D.LinearGradientMode.Vertical
                    Case 4 : m = Drawing2D.LinearGradientMode.ForwardDiagonal
                    Case Else : m = Drawing2D.LinearGradientMode.BackwardDiagonal
                End Select
                Dim r As New RectangleF(rect.X - 1, rect.Y - 1, rect.Width + 2, rect.Height + 2)
                Using br As New LinearGradientBrush(r, StartColor, EndColor, m)
                    If GradientMode >= 6 Then br.SetBlendTriangularShape(0.5F)
                    g.FillPath(br, path)
                End Using
            Case 3
                Using ep As New GraphicsPath()
                    ep.AddEllipse(rect.X - rect.Width * 0.21F, rect.Y - rect.Height * 0.21F, rect.Width * 1.42F, rect.Height * 1.42F)
                    Using br As New PathGradientBrush(ep)
                        br.CenterColor = StartColor
                        br.SurroundColors = New Color() {EndColor}
                        g.FillPath(br, path)
                    End Using
                End Using
            Case Else
                Using br As New SolidBrush(StartColor)
                    g.FillPath(br, path)
                End Using
        End Select
    End Sub

    Public Function GetRoundRectanglePath(ByVal rect As RectangleF, ByVal radius As Single) As GraphicsPath
        Dim path As New GraphicsPath()
        Dim d As Single = Math.Min(radius * 2, Math.Min(rect.Width, rect.Height))
        If d < 1 Then
            path.AddRectangle(rect)
            Return path
        End If
        path.AddArc(rect.X, rect.Y, d, d, 180, 90)
        path.AddArc(rect.Right - d, rect.Y, d, d, 270, 90)
        path.AddArc(rect.Right - d, rect.Bottom - d, d, d, 0, 90)
        path.AddArc(rect.X, rect.Bottom - d, d, d, 90, 90)
        path.CloseFigure()
        Return path
    End Function

    ''' <summary>The outline of a border shape: 0-Rectangle, 1-Circular (ellipse), 2-RoundRectangle.</summary>
    Public Function GetShapePath(ByVal BorderShape As Integer, ByVal rect As RectangleF) As GraphicsPath
        Dim path As New GraphicsPath()
        Select Case BorderShape
            Case 1
                path.AddEllipse(rect)
            Case 2
                Return GetRoundRectanglePath(rect, Math.Max(4, Math.Min(rect.Width, rect.Height) / 8))
            Case Else
                path.AddRectangle(rect)
        End Select
        Return path
    End Function

    ''' <summary>
    ''' A mark shape in rect, pointing up: 0-None 1-Rectangle 2-Diamond 3-Ellipse 4-Triangle1
    ''' 5-Triangle2 (pointing down) 6-Trapezoid1 7-Trapezoid2 (wide top) 8-Wedge1 9-Wedge2 10-Star
    ''' 11-Annular. Nothing for None.
    ''' </summary>
    Public Function GetMarkPath(ByVal Shape As Integer, ByVal rect As RectangleF) As GraphicsPath
        Dim l As Single = rect.Left, t As Single = rect.Top, r As Single = rect.Right, b As Single = rect.Bottom
        Dim cx As Single = l + rect.Width / 2, cy As Single = t + rect.Height / 2
        Dim path As New GraphicsPath()
        Select Case Shape
            Case 0
                Return Nothing
            Case 1
                path.AddRectangle(rect)
            Case 2
                path.AddPolygon(New PointF() {New PointF(cx, t), New PointF(r, cy), New PointF(cx, b), New PointF(l, cy)})
            Case 3
                path.AddEllipse(rect)
            Case 4
                path.AddPolygon(New PointF() {New PointF(cx, t), New PointF(r, b), New PointF(l, b)})
            Case 5
                path.AddPolygon(New PointF() {New PointF(l, t), New PointF(r, t), New PointF(cx, b)})
            Case 6
                path.AddPolygon(New PointF() {New PointF(l + rect.Width / 4, t), New PointF(r - rect.Width / 4, t), New PointF(r, b), New PointF(l, b)})
            Case 7
                path.AddPolygon(New PointF() {New PointF(l, t), New PointF(r, t), New PointF(r - rect.Width / 4, b), New PointF(l + rect.Width / 4, b)})
            Case 8
                path.AddPolygon(New PointF() {New PointF(cx, t), New PointF(r, t + rect.Height / 3), New PointF(r, b), New PointF(l, b), New PointF(l, t + rect.Height / 3)})
            Case 9
                path.AddPolygon(New PointF() {New PointF(l, t), New PointF(r, t), New PointF(r, b - rect.Height / 3), New PointF(cx, b), New PointF(l, b - rect.Height / 3)})
            Case 10
                Dim pts(9) As PointF
                For i As Integer = 0 To 9
                    Dim a As Double = -Math.PI / 2 + i * Math.PI / 5
                    Dim k As Single = If(i Mod 2 = 0, 1.0F, 0.4F)
                    pts(i) = New PointF(CSng(cx + Math.Cos(a) * rect.Width / 2 * k), CSng(cy + Math.Sin(a) * rect.Height / 2 * k))
                Next
                path.AddPolygon(pts)
            Case Else
                path.AddEllipse(rect)
                path.AddEllipse(l + rect.Width / 4, t + rect.Height / 4, rect.Width / 2, rect.Height / 2)
        End Select
        Return path
    End Function

    ''' <summary>Draws a picture in rect, stretched or centred, with TransColor made clear when Transparent.</summary>
    Public Sub DrawPicture(ByVal g As Graphics, ByVal Picture As Image, ByVal rect As RectangleF, ByVal Stretch As Boolean, ByVal Transparent As Boolean, ByVal TransColor As Color)
        If Picture Is Nothing Then Exit Sub
        Dim dest As RectangleF = rect
        If Not Stretch Then
            dest = New RectangleF(rect.X + (rect.Width - Picture.Width) / 2, rect.Y + (rect.Height - Picture.Height) / 2, Picture.Width, Picture.Height)
        End If
        Using ia As New ImageAttributes()
            If Transparent Then ia.SetColorKey(TransColor, TransColor)
            g.DrawImage(Picture, Rectangle.Round(dest), 0, 0, Picture.Width, Picture.Height, GraphicsUnit.Pixel, ia)
        End Using
    End Sub

    ''' <summary>
    ''' The picture in a file for a property page's picture button, or Nothing when GDI+ cannot
    ''' read the file as an image (the pages' "All files" filter lets such a file be chosen).
    ''' Image.FromFile keeps the file open while the picture lives.
    ''' </summary>
    Public Function LoadPicture(ByVal FileName As String) As Image
        Try
            Return Image.FromFile(FileName)
        Catch ex As OutOfMemoryException
            Return Nothing
        End Try
    End Function

    ''' <summary>A 3D line along a path: 1-Raised (light above, shadow below), 2-Lowed (the reverse).</summary>
    Private Sub Draw3DLine(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal Style As Integer, ByVal LineWidth As Integer, ByVal Light As Color, ByVal Shadow As Color)
        If LineWidth <= 0 OrElse Style < 1 Then Exit Sub
        Dim rc As RectangleF = path.GetBounds()
        Dim c1 As Color = If(Style = 2, Shadow, Light), c2 As Color = If(Style = 2, Light, Shadow)
        Using br As New LinearGradientBrush(RectangleF.Inflate(rc, LineWidth, LineWidth), c1, c2, Drawing2D.LinearGradientMode.ForwardDiagonal)
            Using pen As New Pen(br, LineWidth)
                g.DrawPath(pen, path)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Fills the background of a control: a gradient, with the picture stretched over it.
    ''' </summary>
    Public Sub DrawBackground(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal StartColor As Color, ByVal EndColor As Color, ByVal GradientMode As Integer, ByVal Picture As Image)
        DrawGradientPath(g, path, path.GetBounds(), StartColor, EndColor, GradientMode)
        If Picture IsNot Nothing Then
            Dim old As Region = g.Clip
            g.SetClip(path, CombineMode.Intersect)
            g.DrawImage(Picture, Rectangle.Round(path.GetBounds()))
            g.Clip = old
        End If
    End Sub

    ''' <summary>
    ''' Draws a border ring in rect and returns the shape inside it, where the control draws the
    ''' rest. BorderMode 1 fills the ring with BorderColor, 2 with a gradient from BorderLight to
    ''' BorderShadow; the outline runs round the outer edge and the inline round the inner edge.
    ''' </summary>
    Public Function DrawBorder(ByVal g As Graphics, ByVal rect As RectangleF, ByVal BorderShape As Integer, ByVal BorderMode As Integer, ByVal BorderGradientMode As Integer, ByVal BorderColor As Color, ByVal BorderLight As Color, ByVal BorderShadow As Color, ByVal BorderWidth As Integer, ByVal OutLineStyle As Integer, ByVal OutLineWidth As Integer, ByVal InLineStyle As Integer, ByVal InLineWidth As Integer) As GraphicsPath
        Dim outer As GraphicsPath = GetShapePath(BorderShape, rect)
        Dim w As Single = If(BorderMode = 0, 0, Math.Max(0, BorderWidth))
        Dim innerRect As New RectangleF(rect.X + w, rect.Y + w, Math.Max(1, rect.Width - 2 * w), Math.Max(1, rect.Height - 2 * w))
        Dim inner As GraphicsPath = GetShapePath(BorderShape, innerRect)
        If w > 0 Then
            Using ring As New GraphicsPath()
                ring.AddPath(outer, False)
                ring.AddPath(inner, False)
                ring.FillMode = Drawing2D.FillMode.Alternate
                If BorderMode = 1 Then
                    DrawGradientPath(g, ring, rect, BorderColor, BorderColor, 0)
                Else
                    DrawGradientPath(g, ring, rect, BorderLight, BorderShadow, If(BorderGradientMode = 0, 4, BorderGradientMode))
                End If
            End Using
        End If
        If OutLineWidth > 0 AndAlso OutLineStyle > 0 Then
            Dim o As Single = OutLineWidth / 2.0F
            Using p As GraphicsPath = GetShapePath(BorderShape, New RectangleF(rect.X + o, rect.Y + o, rect.Width - 2 * o, rect.Height - 2 * o))
                Draw3DLine(g, p, OutLineStyle, OutLineWidth, BorderLight, BorderShadow)
            End Using
        End If
        If InLineWidth > 0 AndAlso InLineStyle > 0 AndAlso w > 0 Then
            Dim o As Single = InLineWidth / 2.0F
            Using p As GraphicsPath = GetShapePath(BorderShape, New RectangleF(innerRect.X - o, innerRect.Y - o, innerRect.Width + 2 * o, innerRect.Height + 2 * o))
                Draw3DLine(g, p, InLineStyle, InLineWidth, BorderLight, BorderShadow)
            End Using
        End If
        outer.Dispose()
        Return inner
    End Function

    ''' <summary>The glass effect: a white sheen over the upper part of the shape.</summary>
    Public Sub DrawGlassEffect(ByVal g As Graphics, ByVal path As GraphicsPath)
        Dim rc As RectangleF = path.GetBounds()
        If rc.Width < 2 OrElse rc.Height < 2 Then Exit Sub
        Dim old As Region = g.Clip
        g.SetClip(path, CombineMode.Intersect)
        Dim sheen As New RectangleF(rc.X - rc.Width * 0.25F, rc.Y - rc.Height * 0.5F, rc.Width * 1.5F, rc.Height)
        Using ep As New GraphicsPath()
            ep.AddEllipse(sheen)
            Using br As New LinearGradientBrush(New RectangleF(rc.X, rc.Y - 1, rc.Width, rc.Height / 2 + 2), Color.FromArgb(160, Color.White), Color.FromArgb(16, Color.White), Drawing2D.LinearGradientMode.Vertical)
                g.FillPath(br, ep)
            End Using
        End Using
        g.Clip = old
    End Sub

    ''' <summary>Where text of a size sits in rect for an align mode 0-TopLeft .. 8-BottomRight.</summary>
    Public Function AlignRect(ByVal rect As RectangleF, ByVal size As SizeF, ByVal AlignMode As Integer) As RectangleF
        Dim x As Single, y As Single
        Select Case AlignMode Mod 3
            Case 0 : x = rect.X
            Case 1 : x = rect.X + (rect.Width - size.Width) / 2
            Case Else : x = rect.Right - size.Width
        End Select
        Select Case AlignMode \ 3
            Case 0 : y = rect.Y
            Case 1 : y = rect.Y + (rect.Height - size.Height) / 2
            Case Else : y = rect.Bottom - size.Height
        End Select
        Return New RectangleF(x, y, size.Width, size.Height)
    End Function

    ''' <summary>
    ''' Text in rect at an align mode, in a style: 0-Flat, 1..3 raised, 4..6 lowered by that many
    ''' pixels; a shadow of ShadowWidth pixels in ShadowColor goes under it.
    ''' </summary>
    Public Sub Draw3DText(ByVal g As Graphics, ByVal Text As String, ByVal Font As Font, ByVal rect As RectangleF, ByVal TextColor As Color, ByVal AlignMode As Integer, ByVal Style As Integer, ByVal ShadowWidth As Integer, ByVal ShadowColor As Color)
        If String.IsNullOrEmpty(Text) OrElse Font Is Nothing Then Exit Sub
        Dim rc As RectangleF = AlignRect(rect, g.MeasureString(Text, Font), AlignMode)
        If ShadowWidth > 0 Then
            Using br As New SolidBrush(ShadowColor)
                g.DrawString(Text, Font, br, rc.X + ShadowWidth, rc.Y + ShadowWidth)
            End Using
        End If
        If Style >= 1 AndAlso Style <= 6 Then
            Dim d As Integer = If(Style > 3, Style - 3, Style)
            Dim c1 As Color = If(Style > 3, Color.FromArgb(TextColor.A, ControlPaint.Dark(TextColor)), Color.FromArgb(TextColor.A, ControlPaint.LightLight(TextColor)))
            Dim c2 As Color = If(Style > 3, Color.FromArgb(TextColor.A, ControlPaint.LightLight(TextColor)), Color.FromArgb(TextColor.A, ControlPaint.Dark(TextColor)))
            Using b1 As New SolidBrush(c1), b2 As New SolidBrush(c2)
                For i As Integer = 1 To d
                    g.DrawString(Text, Font, b1, rc.X - i, rc.Y - i)
                    g.DrawString(Text, Font, b2, rc.X + i, rc.Y + i)
                Next
            End Using
        End If
        Using br As New SolidBrush(TextColor)
            g.DrawString(Text, Font, br, rc.X, rc.Y)
        End Using
    End Sub

    ''' <summary>
    ''' Draws the caption items of a control: each has Text, Font, Color, X, Y, Width, Height,
    ''' AlignMode, Angle, Style, ShadowWidth, and a box with BackFillStartColor, BackFillEndColor,
    ''' BackGradientMode, BorderColor, BorderWidth and BackShadowWidth. The items are taken late
    ''' bound, so one routine serves each control's own CaptionItem class.
    ''' </summary>
    Public Sub PrintCaptions(ByVal g As Graphics, ByVal Captions As IEnumerable)
        If Captions Is Nothing Then Exit Sub
        For Each c As Object In Captions
            PrintCaption(g, c)
        Next
    End Sub

    Public Sub PrintCaption(ByVal g As Graphics, ByVal c As Object)
        Dim state As Drawing2D.GraphicsState = g.Save()
        Dim rc As New RectangleF(0, 0, c.Width, c.Height)
        g.TranslateTransform(c.X, c.Y)
        If c.Angle <> 0 Then
            g.TranslateTransform(rc.Width / 2, rc.Height / 2)
            g.RotateTransform(-CSng(c.Angle))
            g.TranslateTransform(-rc.Width / 2, -rc.Height / 2)
        End If
        Using box As GraphicsPath = GetShapePath(0, rc)
            If c.BackShadowWidth > 0 Then
                Using sh As GraphicsPath = GetShapePath(0, New RectangleF(c.BackShadowWidth, c.BackShadowWidth, rc.Width, rc.Height))
                    DrawGradientPath(g, sh, sh.GetBounds(), Color.FromArgb(96, Color.Black), Color.FromArgb(96, Color.Black), 0)
                End Using
            End If
            DrawGradientPath(g, box, rc, c.BackFillStartColor, c.BackFillEndColor, c.BackGradientMode)
            If c.BorderWidth > 0 Then
                Using pen As New Pen(CType(c.BorderColor, Color), CSng(c.BorderWidth))
                    g.DrawRectangle(pen, rc.X, rc.Y, rc.Width, rc.Height)
                End Using
            End If
        End Using
        Draw3DText(g, c.Text, c.Font, rc, c.Color, c.AlignMode, c.Style, c.ShadowWidth, Color.FromArgb(96, Color.Black))
        g.Restore(state)
    End Sub

    ''' <summary>Plays a .wav file, as an alarm or a switch does; a path that names no file plays nothing.</summary>
    Public Sub PlaySound(ByVal File As String)
        If String.IsNullOrEmpty(File) OrElse Not System.IO.File.Exists(File) Then Exit Sub
        Dim player As New System.Media.SoundPlayer(File)
        player.Play()
    End Sub

    ''' <summary>
    ''' A filled shape: its shadow ShadowWidth pixels down and right, the gradient from StartColor to
    ''' EndColor over its bounds, and a border of BorderWidth in BorderColor (none for 0).
    ''' </summary>
    Public Sub DrawShape(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal StartColor As Color, ByVal EndColor As Color, ByVal GradientMode As Integer, ByVal BorderWidth As Integer, ByVal BorderColor As Color, ByVal ShadowWidth As Integer)
        If ShadowWidth > 0 Then
            Using sh As GraphicsPath = CType(path.Clone(), GraphicsPath), m As New Matrix(1, 0, 0, 1, ShadowWidth, ShadowWidth), br As New SolidBrush(Color.FromArgb(96, Color.Black))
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

    ''' <summary>Text centred on a point.</summary>
    Public Sub DrawCenteredText(ByVal g As Graphics, ByVal Text As String, ByVal Font As Font, ByVal TextColor As Color, ByVal Center As PointF)
        If String.IsNullOrEmpty(Text) OrElse Font Is Nothing Then Exit Sub
        Dim size As SizeF = g.MeasureString(Text, Font)
        Using br As New SolidBrush(TextColor)
            g.DrawString(Text, Font, br, Center.X - size.Width / 2, Center.Y - size.Height / 2)
        End Using
    End Sub

    ''' <summary>
    ''' Draws the legend items of a control in a client area of Width x Height: each has a box at
    ''' X, Y (fractions of the area) of Width x Height pixels, filled from FillStartColor to
    ''' FillEndColor by GradientMode or with its Picture, a BorderWidth border in BorderColor, a
    ''' shadow of ShadowWidth pixels, and its Text in TextFont and TextColor on the right of the
    ''' box (TextAlign 0) or on its left (1), moved by TextXOffset and TextYOffset. Taken late
    ''' bound, as the captions are.
    ''' </summary>
    Public Sub PrintLegends(ByVal g As Graphics, ByVal Legends As IEnumerable, ByVal Width As Integer, ByVal Height As Integer)
        If Legends Is Nothing Then Exit Sub
        For Each l As Object In Legends
            Dim box As New RectangleF(CSng(l.X * Width), CSng(l.Y * Height), l.Width, l.Height)
            If l.ShadowWidth > 0 Then
                Using br As New SolidBrush(Color.FromArgb(96, Color.Black))
                    g.FillRectangle(br, box.X + l.ShadowWidth, box.Y + l.ShadowWidth, box.Width, box.Height)
                End Using
            End If
            Using p As GraphicsPath = GetShapePath(0, box)
                DrawGradientPath(g, p, box, l.FillStartColor, l.FillEndColor, l.GradientMode)
            End Using
            DrawPicture(g, l.Picture, box, True, l.PictureTransparent, l.PictureTransColor)
            If l.BorderWidth > 0 Then
                Using pen As New Pen(CType(l.BorderColor, Color), CSng(l.BorderWidth))
                    g.DrawRectangle(pen, box.X, box.Y, box.Width, box.Height)
                End Using
            End If
            If Not String.IsNullOrEmpty(l.Text) AndAlso l.TextFont IsNot Nothing Then
                Dim size As SizeF = g.MeasureString(l.Text, l.TextFont)
                Dim x As Single = If(l.TextAlign = 1, box.X - 3 - size.Width, box.Right + 3)
                Using br As New SolidBrush(CType(l.TextColor, Color))
                    g.DrawString(l.Text, l.TextFont, br, x + l.TextXOffset, box.Y + (box.Height - size.Height) / 2 + l.TextYOffset)
                End Using
            End If
        Next
    End Sub

End Module
