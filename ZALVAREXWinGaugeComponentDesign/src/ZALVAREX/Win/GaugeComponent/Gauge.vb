Namespace Global.ZALVAREX.Win.GaugeComponent

    ''' <summary>
    ''' A linear gauge. Its panels are value axes laid along the control, from StartPos to StopPos
    ''' (fractions of its width for a horizontal panel, of its height for a vertical one). Bands,
    ''' tics and pointers each name a panel by PanelID and stand across it from Inner to Outer
    ''' (fractions of the other side). A value pointer is a mark at Value; a range pointer is a bar
    ''' from StartValue to StopValue. Captions are placed in pixels.
    ''' The gauge draws background, border, bands, tics and captions once into a static layer
    ''' (cstRedraw), and the pointers, their readouts and the glass over it (cstRedrawDynamic). The
    ''' items are not owned: two gauges may show the same ones, and the gauge disposes none.
    ''' </summary>
    <Designer(GetType(GaugeDesigner))> _
    <Editor(GetType(GaugeComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
    <DefaultEvent("cstPointerChanged")> _
    Public Class Gauge
        Inherits UserControl

        ''' <summary>Raised while a pointer is dragged with the mouse, with its index and new value.</summary>
        Public Event cstPointerChanged(ByVal PointerID As Integer, ByVal Value As Double)

#Region " Private Members "
        Private m_AutoRedraw As Boolean = True
        Private m_BackFillStartColor As Color = Color.Gray
        Private m_BackFillEndColor As Color = Color.Black
        Private m_BackGradientMode As Integer = 0
        Private m_BackPicture As Image
        Private m_BorderColor As Color = Color.DarkGray
        Private m_BorderLight As Color = Color.LightGray
        Private m_BorderShadow As Color = Color.Black
        Private m_BorderGradientMode As Integer = 0
        Private m_BorderShape As Integer = 0
        Private m_BorderMode As Integer = 2
        Private m_BorderWidth As Integer = 3
        Private m_OutLineStyle As Integer = 1
        Private m_OutLineWidth As Integer = 5
        Private m_InLineStyle As Integer = 2
        Private m_InLineWidth As Integer = 3
        Private m_GraphicSmooth As Integer = 2
        Private m_Effect As Integer = 0

        Private m_Panels As New PanelItemCollection
        Private m_Pointers As New PointerItemCollection
        Private m_Tics As New TicItemCollection
        Private m_Bands As New BandItemCollection
        Private m_Captions As New CaptionItemCollection

        ' The static layer, the whole picture shown, and the area inside the border.
        Private m_Static As Bitmap
        Private m_Buffer As Bitmap
        Private m_Inside As Drawing2D.GraphicsPath

        ' The pointer being dragged (-1 for none), where the drag began and its value then.
        Private m_DragIndex As Integer = -1
        Private m_DragStart As Point
        Private m_DragValue As Double
#End Region

#Region " Constructor and Destructors "
        Public Sub New()
            MyBase.New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            Me.Size = New Size(150, 150)
        End Sub

        ''' <summary>Frees the gauge's own drawing layers; the items belong to their container.</summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                DropLayers()
            End If
            MyBase.Dispose(disposing)
        End Sub
#End Region

#Region " Public Properties "
        ''' <summary>
        ''' When True, the gauge is drawn whole at each paint, so that a change of its properties or
        ''' of its items shows at once. When False, it shows the picture that cstRedraw and
        ''' cstRedrawDynamic last made.
        ''' </summary>
        <DefaultValue(True)> Public Property AutoRedraw() As Boolean
            Get
                Return m_AutoRedraw
            End Get
            Set(ByVal Value As Boolean)
                m_AutoRedraw = Value
                cstRedraw()
            End Set
        End Property

        Public Property BackFillStartColor() As Color
            Get
                Return m_BackFillStartColor
            End Get
            Set(ByVal Value As Color)
                If m_BackFillStartColor = Value Then Exit Property
                m_BackFillStartColor = Value
                Changed()
            End Set
        End Property

        Public Property BackFillEndColor() As Color
            Get
                Return m_BackFillEndColor
            End Get
            Set(ByVal Value As Color)
                If m_BackFillEndColor = Value Then Exit Property
                m_BackFillEndColor = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-None 1-LeftRight 2-TopBottom 3-Center 4-DiagonalLeft 5-DiagonalRight 6-HorizontalCenter 7-VerticalCenter.</summary>
        <DefaultValue(0)> Public Property BackGradientMode() As Integer
            Get
                Return m_BackGradientMode
            End Get
            Set(ByVal Value As Integer)
                If m_BackGradientMode = Value Then Exit Property
                If Value < 0 Or Value > 7 Then Exit Property
                m_BackGradientMode = Value
                Changed()
            End Set
        End Property

        ''' <summary>Stretched over the area inside the border, on top of the fill. Not owned by the gauge.</summary>
        <DefaultValue(CType(Nothing, String))> Public Property BackPicture() As Image
            Get
                Return m_BackPicture
            End Get
            Set(ByVal Value As Image)
                m_BackPicture = Value
                Changed()
            End Set
        End Property

        Public Property BorderColor() As Color
            Get
                Return m_BorderColor
            End Get
            Set(ByVal Value As Color)
                If m_BorderColor = Value Then Exit Property
                m_BorderColor = Value
                Changed()
            End Set
        End Property

        Public Property BorderLight() As Color
            Get
                Return m_BorderLight
            End Get
            Set(ByVal Value As Color)
                If m_BorderLight = Value Then Exit Property
                m_BorderLight = Value
                Changed()
            End Set
        End Property

        Public Property BorderShadow() As Color
            Get
                Return m_BorderShadow
            End Get
            Set(ByVal Value As Color)
                If m_BorderShadow = Value Then Exit Property
                m_BorderShadow = Value
                Changed()
            End Set
        End Property

        <DefaultValue(0)> Public Property BorderGradientMode() As Integer
            Get
                Return m_BorderGradientMode
            End Get
            Set(ByVal Value As Integer)
                If m_BorderGradientMode = Value Then Exit Property
                If Value < 0 Or Value > 7 Then Exit Property
                m_BorderGradientMode = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-Rectangle 1-Circular 2-RoundRectangle.</summary>
        <DefaultValue(0)> Public Property BorderShape() As Integer
            Get
                Return m_BorderShape
            End Get
            Set(ByVal Value As Integer)
                If m_BorderShape = Value Then Exit Property
                If Value < 0 Or Value > 2 Then Exit Property
                m_BorderShape = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-None (only the outline) 1-Simple (a ring of BorderColor) 2-Edged (a ring from BorderLight to BorderShadow).</summary>
        <DefaultValue(2)> Public Property BorderMode() As Integer
            Get
                Return m_BorderMode
            End Get
            Set(ByVal Value As Integer)
                If m_BorderMode = Value Then Exit Property
                If Value < 0 Or Value > 2 Then Exit Property
                m_BorderMode = Value
                Changed()
            End Set
        End Property

        ''' <summary>The ring between the outline and the inline, in pixels.</summary>
        <DefaultValue(3)> Public Property BorderWidth() As Integer
            Get
                Return m_BorderWidth
            End Get
            Set(ByVal Value As Integer)
                If m_BorderWidth = Value Then Exit Property
                If Value < 0 Or Value > 100 Then Exit Property
                m_BorderWidth = Value
                Changed()
            End Set
        End Property

        ''' <summary>1-Raised 2-Lowed.</summary>
        <DefaultValue(1)> Public Property OutLineStyle() As Integer
            Get
                Return m_OutLineStyle
            End Get
            Set(ByVal Value As Integer)
                If m_OutLineStyle = Value Then Exit Property
                If Value < 1 Or Value > 2 Then Exit Property
                m_OutLineStyle = Value
                Changed()
            End Set
        End Property

        <DefaultValue(5)> Public Property OutLineWidth() As Integer
            Get
                Return m_OutLineWidth
            End Get
            Set(ByVal Value As Integer)
                If m_OutLineWidth = Value Then Exit Property
                If Value < 0 Or Value > 100 Then Exit Property
                m_OutLineWidth = Value
                Changed()
            End Set
        End Property

        ''' <summary>1-Raised 2-Lowed.</summary>
        <DefaultValue(2)> Public Property InLineStyle() As Integer
            Get
                Return m_InLineStyle
            End Get
            Set(ByVal Value As Integer)
                If m_InLineStyle = Value Then Exit Property
                If Value < 1 Or Value > 2 Then Exit Property
                m_InLineStyle = Value
                Changed()
            End Set
        End Property

        <DefaultValue(3)> Public Property InLineWidth() As Integer
            Get
                Return m_InLineWidth
            End Get
            Set(ByVal Value As Integer)
                If m_InLineWidth = Value Then Exit Property
                If Value < 0 Or Value > 100 Then Exit Property
                m_InLineWidth = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-HighSpeed 1-Default 2-AntiAlias.</summary>
        <DefaultValue(2)> Public Property GraphicSmooth() As Integer
            Get
                Return m_GraphicSmooth
            End Get
            Set(ByVal Value As Integer)
                If m_GraphicSmooth = Value Then Exit Property
                If Value < 0 Or Value > 2 Then Exit Property
                m_GraphicSmooth = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-None 1-Glass.</summary>
        <DefaultValue(0)> Public Property Effect() As Integer
            Get
                Return m_Effect
            End Get
            Set(ByVal Value As Integer)
                If m_Effect = Value Then Exit Property
                If Value < 0 Or Value > 1 Then Exit Property
                m_Effect = Value
                Changed()
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property Panels() As PanelItemCollection
            Get
                Return m_Panels
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property Pointers() As PointerItemCollection
            Get
                Return m_Pointers
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property Tics() As TicItemCollection
            Get
                Return m_Tics
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property Bands() As BandItemCollection
            Get
                Return m_Bands
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property Captions() As CaptionItemCollection
            Get
                Return m_Captions
            End Get
        End Property
#End Region

#Region " Redraw "
        ''' <summary>Draws the whole gauge anew: after a change of the panels, bands, tics or captions.</summary>
        Public Sub cstRedraw()
            DrawStatic()
            DrawDynamic()
            Invalidate()
        End Sub

        ''' <summary>Draws only the pointers and their readouts anew, over the static layer kept.</summary>
        Public Sub cstRedrawDynamic()
            If m_Static Is Nothing Then DrawStatic()
            DrawDynamic()
            Invalidate()
        End Sub

        Private Sub Changed()
            If m_AutoRedraw Then Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If m_AutoRedraw OrElse m_Buffer Is Nothing Then
                DrawStatic()
                DrawDynamic()
            End If
            e.Graphics.DrawImageUnscaled(m_Buffer, 0, 0)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            DropLayers()
            Invalidate()
            MyBase.OnResize(e)
        End Sub

        Private Sub DropLayers()
            If m_Static IsNot Nothing Then m_Static.Dispose()
            If m_Buffer IsNot Nothing Then m_Buffer.Dispose()
            If m_Inside IsNot Nothing Then m_Inside.Dispose()
            m_Static = Nothing
            m_Buffer = Nothing
            m_Inside = Nothing
        End Sub

        ''' <summary>Background, border, bands, tics and captions.</summary>
        Private Sub DrawStatic()
            Dim w As Integer = Math.Max(1, ClientSize.Width), h As Integer = Math.Max(1, ClientSize.Height)
            If m_Static Is Nothing OrElse m_Static.Width <> w OrElse m_Static.Height <> h Then
                DropLayers()
                m_Static = New Bitmap(w, h)
            End If
            Using g As Graphics = Graphics.FromImage(m_Static)
                g.Clear(BackColor)
                SetSmoothing(g, m_GraphicSmooth)
                ' The outline, the ring and the inline lie side by side, in that order inwards.
                Dim ring As Integer = m_OutLineWidth + m_BorderWidth + m_InLineWidth
                Dim d As Single = If(m_BorderMode = 0, 0, ring)
                Dim rect As New RectangleF(0, 0, w - 1, h - 1)
                Using back As Drawing2D.GraphicsPath = GetShapePath(m_BorderShape, New RectangleF(d, d, Math.Max(1, w - 1 - 2 * d), Math.Max(1, h - 1 - 2 * d)))
                    DrawBackground(g, back, m_BackFillStartColor, m_BackFillEndColor, m_BackGradientMode, m_BackPicture)
                End Using
                If m_Inside IsNot Nothing Then m_Inside.Dispose()
                m_Inside = DrawBorder(g, rect, m_BorderShape, m_BorderMode, m_BorderGradientMode, m_BorderColor, m_BorderLight, m_BorderShadow, ring, m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth)
                g.SetClip(m_Inside)
                For Each b As BandItem In m_Bands
                    DrawBand(g, b)
                Next
                For Each t As TicItem In m_Tics
                    DrawTic(g, t)
                Next
                PrintCaptions(g, m_Captions)
            End Using
        End Sub

        ''' <summary>The static layer with the pointers, their readouts and the glass on top.</summary>
        Private Sub DrawDynamic()
            If m_Buffer Is Nothing OrElse m_Buffer.Size <> m_Static.Size Then
                If m_Buffer IsNot Nothing Then m_Buffer.Dispose()
                m_Buffer = New Bitmap(m_Static.Width, m_Static.Height)
            End If
            Using g As Graphics = Graphics.FromImage(m_Buffer)
                g.DrawImageUnscaled(m_Static, 0, 0)
                SetSmoothing(g, m_GraphicSmooth)
                g.SetClip(m_Inside)
                For i As Integer = 0 To m_Pointers.Count - 1
                    DrawPointer(g, m_Pointers(i))
                Next
                If m_Effect = 1 Then DrawGlassEffect(g, m_Inside)
            End Using
        End Sub
#End Region

#Region " Panels "
        ''' <summary>The panel an item names, or Nothing where PanelID names none.</summary>
        Private Function GetPanel(ByVal PanelID As Integer) As PanelItem
            If PanelID < 0 OrElse PanelID >= m_Panels.Count Then Return Nothing
            Return m_Panels(PanelID)
        End Function

        Private Function PanelLength(ByVal p As PanelItem) As Single
            Return If(p.Orientation = OrientationType.OrientationType_Vertical, ClientSize.Height, ClientSize.Width)
        End Function

        Private Function PanelWidth(ByVal p As PanelItem) As Single
            Return If(p.Orientation = OrientationType.OrientationType_Vertical, ClientSize.Width, ClientSize.Height)
        End Function

        ''' <summary>
        ''' Where a value lies along its panel, in pixels from the left (horizontal) or the top
        ''' (vertical). Forward runs from Min at StartPos to Max at StopPos, Backward the other way.
        ''' </summary>
        Private Function ValueToPosition(ByVal p As PanelItem, ByVal Value As Double) As Single
            Dim f As Double = 0
            If p.Max <> p.Min Then f = (Value - p.Min) / (p.Max - p.Min)
            If p.Direction = 1 Then f = 1 - f
            Return CSng((p.StartPos + f * (p.StopPos - p.StartPos)) * PanelLength(p))
        End Function

        ''' <summary>A value held within the panel's range.</summary>
        Private Shared Function Clamp(ByVal p As PanelItem, ByVal Value As Double) As Double
            Return Math.Max(Math.Min(p.Min, p.Max), Math.Min(Math.Max(p.Min, p.Max), Value))
        End Function

        ''' <summary>
        ''' Shapes are made as for a horizontal panel (x along it, y across); for a vertical one the
        ''' two axes change places.
        ''' </summary>
        Private Shared Sub ToPanel(ByVal p As PanelItem, ByVal path As Drawing2D.GraphicsPath)
            If path IsNot Nothing AndAlso p.Orientation = OrientationType.OrientationType_Vertical Then
                Using m As New Drawing2D.Matrix(0, 1, 1, 0, 0, 0)
                    path.Transform(m)
                End Using
            End If
        End Sub

        Private Function ToPoint(ByVal p As PanelItem, ByVal Along As Single, ByVal Across As Single) As PointF
            Return If(p.Orientation = OrientationType.OrientationType_Vertical, New PointF(Across, Along), New PointF(Along, Across))
        End Function

        ''' <summary>
        ''' A mark of a shape (0-None 1-Rectangle 2-Ellipse 3-Triangle 4-Diamond 5-Trapezoid 6-Wedge
        ''' 7-Star) centred at a position, Width pixels along the panel, from Inner to Outer across,
        ''' its tip towards Inner.
        ''' </summary>
        Private Function MarkPath(ByVal p As PanelItem, ByVal Shape As Integer, ByVal Along As Single, ByVal Width As Integer, ByVal Inner As Double, ByVal Outer As Double) As Drawing2D.GraphicsPath
            Dim painterShape() As Integer = {0, 1, 3, 4, 2, 6, 8, 10}
            If Shape < 0 OrElse Shape > 7 Then Return Nothing
            Dim yIn As Single = CSng(Inner * PanelWidth(p)), yOut As Single = CSng(Outer * PanelWidth(p))
            Dim rc As New RectangleF(Along - Width / 2.0F, Math.Min(yIn, yOut), Width, Math.Max(1, Math.Abs(yOut - yIn)))
            Dim path As Drawing2D.GraphicsPath = GetMarkPath(painterShape(Shape), rc)
            If path IsNot Nothing AndAlso yIn > yOut Then
                Using m As New Drawing2D.Matrix(1, 0, 0, -1, 0, rc.Top + rc.Bottom)
                    path.Transform(m)
                End Using
            End If
            ToPanel(p, path)
            Return path
        End Function

        ''' <summary>
        ''' A range from StartValue to StopValue, from Inner to Outer across, in a shape 0-None
        ''' 1-Rectangle 2-Ellipse 3-RoundRect 4-Triangle (as thick as the value is high in the panel,
        ''' rising from Outer) 5-Thermometer (a tube with a bulb at StartValue).
        ''' </summary>
        Private Function RangePath(ByVal p As PanelItem, ByVal Shape As Integer, ByVal StartValue As Double, ByVal StopValue As Double, ByVal Inner As Double, ByVal Outer As Double) As Drawing2D.GraphicsPath
            Dim a As Single = ValueToPosition(p, StartValue), b As Single = ValueToPosition(p, StopValue)
            Dim yIn As Single = CSng(Inner * PanelWidth(p)), yOut As Single = CSng(Outer * PanelWidth(p))
            Dim rc As New RectangleF(Math.Min(a, b), Math.Min(yIn, yOut), Math.Abs(b - a), Math.Max(1, Math.Abs(yOut - yIn)))
            Dim path As New Drawing2D.GraphicsPath()
            Select Case Shape
                Case 1
                    path.AddRectangle(rc)
                Case 2
                    path.AddEllipse(rc)
                Case 3
                    path.Dispose()
                    path = GetRoundRectanglePath(rc, rc.Height / 2)
                Case 4
                    Dim fa As Single = 0, fb As Single = 0
                    If p.Max <> p.Min Then
                        fa = CSng((Clamp(p, StartValue) - p.Min) / (p.Max - p.Min))
                        fb = CSng((Clamp(p, StopValue) - p.Min) / (p.Max - p.Min))
                    End If
                    path.AddPolygon(New PointF() {New PointF(a, yOut), New PointF(b, yOut), New PointF(b, yOut + (yIn - yOut) * fb), New PointF(a, yOut + (yIn - yOut) * fa)})
                Case 5
                    ' One outline: the tube (half as thick as the bulb) leaves the bulb at 30 degrees.
                    Dim r As Single = rc.Height / 2, tube As Single = Math.Abs(b - a)
                    If tube > r * 0.866F Then
                        path.AddLine(tube, -r / 2, r * 0.866F, -r / 2)
                        path.AddArc(-r, -r, 2 * r, 2 * r, -30, -300)
                        path.AddLine(r * 0.866F, r / 2, tube, r / 2)
                        path.CloseFigure()
                    Else
                        path.AddEllipse(-r, -r, 2 * r, 2 * r)
                    End If
                    Using m As New Drawing2D.Matrix(If(b < a, -1, 1), 0, 0, 1, a, rc.Y + r)
                        path.Transform(m)
                    End Using
                Case Else
                    path.Dispose()
                    Return Nothing
            End Select
            ToPanel(p, path)
            Return path
        End Function

        ''' <summary>A filled shape: its shadow, then the gradient or the picture, then the border line.</summary>
        Private Shared Sub FillShape(ByVal g As Graphics, ByVal path As Drawing2D.GraphicsPath, ByVal StartColor As Color, ByVal EndColor As Color, ByVal GradientMode As Integer, ByVal Picture As Image, ByVal PictureTransparent As Boolean, ByVal TransColor As Color, ByVal BorderWidth As Integer, ByVal BorderColor As Color, ByVal ShadowWidth As Integer)
            If path Is Nothing Then Exit Sub
            If ShadowWidth > 0 Then
                Using shadow As Drawing2D.GraphicsPath = CType(path.Clone(), Drawing2D.GraphicsPath), m As New Drawing2D.Matrix()
                    m.Translate(ShadowWidth, ShadowWidth)
                    shadow.Transform(m)
                    Using br As New SolidBrush(Color.FromArgb(96, Color.Black))
                        g.FillPath(br, shadow)
                    End Using
                End Using
            End If
            If Picture IsNot Nothing Then
                Dim old As Region = g.Clip
                g.SetClip(path, Drawing2D.CombineMode.Intersect)
                DrawPicture(g, Picture, path.GetBounds(), True, PictureTransparent, TransColor)
                g.Clip = old
            Else
                DrawGradientPath(g, path, path.GetBounds(), StartColor, EndColor, GradientMode)
            End If
            If BorderWidth > 0 Then
                Using pen As New Pen(BorderColor, BorderWidth)
                    g.DrawPath(pen, path)
                End Using
            End If
        End Sub

        Private Shared Sub PrintCentered(ByVal g As Graphics, ByVal Text As String, ByVal Font As Font, ByVal TextColor As Color, ByVal At As PointF)
            If Font Is Nothing OrElse String.IsNullOrEmpty(Text) Then Exit Sub
            Using br As New SolidBrush(TextColor), sf As New StringFormat()
                sf.Alignment = StringAlignment.Center
                sf.LineAlignment = StringAlignment.Center
                g.DrawString(Text, Font, br, At, sf)
            End Using
        End Sub
#End Region

#Region " Items "
        Private Sub DrawBand(ByVal g As Graphics, ByVal b As BandItem)
            Dim p As PanelItem = GetPanel(b.PanelID)
            If p Is Nothing Then Exit Sub
            Using path As Drawing2D.GraphicsPath = RangePath(p, b.Shape, b.StartValue, b.StopValue, b.Inner, b.Outer)
                FillShape(g, path, b.FillStartColor, b.FillEndColor, b.GradientMode, b.Picture, b.PictureTransparent, b.PictureTransColor, b.BorderWidth, b.BorderColor, b.ShadowWidth)
            End Using
        End Sub

        ''' <summary>
        ''' Whether tic I of a tic item is a major one: every MajorTicNum-th, counting from the
        ''' first (tic 0).
        ''' </summary>
        Private Shared Function IsMajorTic(ByVal t As TicItem, ByVal I As Integer) As Boolean
            Return I Mod t.MajorTicNum = 0
        End Function

        ''' <summary>
        ''' Num divisions from StartValue to StopValue give Num + 1 tics; the major ones are left out
        ''' where MajorTicVisible is off (another tic item draws them). Each tic may carry its
        ''' number, running from MinNumber to MaxNumber, at NumberPosition across the panel.
        ''' </summary>
        Private Sub DrawTic(ByVal g As Graphics, ByVal t As TicItem)
            Dim p As PanelItem = GetPanel(t.PanelID)
            If p Is Nothing OrElse t.Num < 1 Then Exit Sub
            For i As Integer = 0 To t.Num
                Dim pos As Single = ValueToPosition(p, t.StartValue + (t.StopValue - t.StartValue) * i / t.Num)
                If t.MajorTicVisible OrElse Not IsMajorTic(t, i) Then
                    Using path As Drawing2D.GraphicsPath = MarkPath(p, t.Shape, pos, t.Width, t.Inner, t.Outer)
                        FillShape(g, path, t.FillStartColor, t.FillEndColor, t.GradientMode, Nothing, False, Color.Empty, t.BorderWidth, t.BorderColor, t.ShadowWidth)
                    End Using
                End If
                If t.Numerical Then
                    Dim number As Double = t.MinNumber + (t.MaxNumber - t.MinNumber) * i / t.Num
                    PrintCentered(g, Format(number, t.NumberFormat), t.NumberFont, t.NumberColor, ToPoint(p, pos, CSng(t.NumberPosition * PanelWidth(p))))
                End If
            Next
        End Sub

        ''' <summary>
        ''' A value pointer (DataType 0) is a mark at Value; a range pointer (DataType 1) a shape from
        ''' StartValue to StopValue. Both are held within the panel. The pointer's rectangle is kept
        ''' for the mouse. The readout (DigitalStyle 1-Fixed at DigitalX, DigitalY; 2-Floating, beside
        ''' the pointer's value) shows Value or StopValue in DigitalFormat.
        ''' </summary>
        Private Sub DrawPointer(ByVal g As Graphics, ByVal pi As PointerItem)
            Dim p As PanelItem = GetPanel(pi.PanelID)
            pi.Rect = Rectangle.Empty
            If p Is Nothing Then Exit Sub
            Dim value As Double = Clamp(p, If(pi.DataType = 0, pi.Value, pi.StopValue))
            Dim path As Drawing2D.GraphicsPath
            If pi.DataType = 0 Then
                path = MarkPath(p, pi.Shape, ValueToPosition(p, value), pi.Width, pi.Inner, pi.Outer)
            Else
                path = RangePath(p, pi.Shape, Clamp(p, pi.StartValue), value, pi.Inner, pi.Outer)
            End If
            If path IsNot Nothing Then
                FillShape(g, path, pi.FillStartColor, pi.FillEndColor, pi.GradientMode, pi.Picture, pi.PictureTransparent, pi.PictureTransColor, pi.BorderWidth, pi.BorderColor, pi.ShadowWidth)
                pi.Rect = Rectangle.Inflate(Rectangle.Round(path.GetBounds()), 2, 2)
                path.Dispose()
            End If
            Dim at As PointF
            Select Case pi.DigitalStyle
                Case 1
                    at = New PointF(CSng(pi.DigitalX * ClientSize.Width), CSng(pi.DigitalY * ClientSize.Height))
                Case 2
                    at = ToPoint(p, ValueToPosition(p, value), CSng(If(p.Orientation = OrientationType.OrientationType_Vertical, pi.DigitalX, pi.DigitalY) * PanelWidth(p)))
                Case Else
                    Exit Sub
            End Select
            PrintCentered(g, Format(If(pi.DataType = 0, pi.Value, pi.StopValue), pi.DigitalFormat), pi.DigitalFont, pi.DigitalColor, at)
        End Sub
#End Region

#Region " Mouse "
        ''' <summary>A pointer with MouseControl 1 is caught by its rectangle; the topmost one wins.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Exit Sub
            For i As Integer = m_Pointers.Count - 1 To 0 Step -1
                Dim pi As PointerItem = m_Pointers(i)
                If pi.MouseControl = 1 AndAlso pi.Rect.Contains(e.Location) AndAlso GetPanel(pi.PanelID) IsNot Nothing Then
                    m_DragIndex = i
                    m_DragStart = e.Location
                    m_DragValue = If(pi.DataType = 0, pi.Value, pi.StopValue)
                    Exit Sub
                End If
            Next
        End Sub

        ''' <summary>
        ''' Moves the dragged pointer by as much value as the mouse has moved along its panel since
        ''' the drag began (relative control), held within the panel. A value pointer takes it as
        ''' Value, a range pointer as StopValue. cstPointerChanged reports a value that was taken;
        ''' a pointer that refuses the value ends the drag.
        ''' </summary>
        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If m_DragIndex < 0 OrElse m_DragIndex >= m_Pointers.Count Then Exit Sub
            Dim pi As PointerItem = m_Pointers(m_DragIndex)
            Dim p As PanelItem = GetPanel(pi.PanelID)
            If p Is Nothing OrElse p.Max = p.Min Then Exit Sub
            Dim perUnit As Double = (ValueToPosition(p, p.Max) - ValueToPosition(p, p.Min)) / (p.Max - p.Min)
            If perUnit = 0 Then Exit Sub
            Dim moved As Integer = If(p.Orientation = OrientationType.OrientationType_Vertical, e.Y - m_DragStart.Y, e.X - m_DragStart.X)
            Dim wanted As Double = Clamp(p, m_DragValue + moved / perUnit)
            Dim before As Double = If(pi.DataType = 0, pi.Value, pi.StopValue)
            If wanted = before Then Exit Sub
            If pi.DataType = 0 Then
                pi.Value = wanted
            Else
                pi.StopValue = wanted
            End If
            Dim now As Double = If(pi.DataType = 0, pi.Value, pi.StopValue)
            If now = before Then
                m_DragIndex = -1
                Exit Sub
            End If
            cstRedrawDynamic()
            RaiseEvent cstPointerChanged(m_DragIndex, now)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            m_DragIndex = -1
            MyBase.OnMouseUp(e)
        End Sub
#End Region

    End Class

End Namespace
