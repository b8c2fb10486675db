''' <summary>
''' The meter control: a background inside a border, panels (dials with their own fill, border
''' and glass), tic scales with numbers, annular bands, hands and captions. Background, panels,
''' annulars, tics and captions form the static layer, kept in a bitmap by cstRedraw;
''' cstRedrawDynamic draws the hands, their digital values and the glass over a copy of it.
''' Angles are in degrees clockwise from east (3 o'clock), as in GDI+; Direction 0 turns clockwise.
''' </summary>
<Designer(GetType(Design.MeterDesigner))> _
<Editor(GetType(Design.MeterComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
Partial Public Class Meter
    Inherits UserControl

    ''' <summary>
    ''' The five item collections are created once and only exposed read-only, so the designer fills
    ''' them in place (serialization visibility Content) rather than replacing them.
    ''' </summary>
    Private m_Panels As New PanelItemCollection
    Private m_Tics As New TicItemCollection
    Private m_Hands As New HandItemCollection
    Private m_Captions As New CaptionItemCollection
    Private m_Annulars As New AnnularItemCollection

    ''' <summary>
    ''' While False, property setters only store their value; nothing is drawn until AutoRedraw is
    ''' turned back on or cstRedraw is called.
    ''' </summary>
    Private m_AutoRedraw As Boolean = True
    Private m_BackFillStartColor As Color = Color.Gray
    Private m_BackFillEndColor As Color = Color.Black
    ''' <summary>
    ''' BackGradientMode and BorderGradientMode accept only 0 through 7; their setters ignore other
    ''' values.
    ''' </summary>
    Private m_BackGradientMode As Integer = 0
    Private m_BackPicture As Image
    Private m_BorderColor As Color = Color.DarkGray
    Private m_BorderLight As Color = Color.LightGray
    Private m_BorderShadow As Color = Color.Black
    Private m_BorderGradientMode As Integer = 4
    Private m_BorderMode As Integer = 2
    Private m_BorderShape As Integer = 0
    Private m_BorderWidth As Integer = 0
    Private m_InLineWidth As Integer = 6
    Private m_InLineStyle As Integer = 2
    Private m_OutLineWidth As Integer = 10
    Private m_OutLineStyle As Integer = 1
    Private m_Effect As Integer = 0
    Private m_GraphicSmooth As Integer = 2

    ''' <summary>The frame on screen, and the static layer it starts from.</summary>
    Private m_Image As Bitmap
    ''' <summary>
    ''' cstRedraw creates both bitmaps together at ClientSize and DisposeImages clears both
    ''' together, so they are either both Nothing or both the same size.
    ''' </summary>
    Private mi_StaticImage As Bitmap
    ''' <summary>The hand the left button holds, from MouseDown to MouseUp.</summary>
    Private m_DragHand As HandItem

    Public Sub New()
        MyBase.New()
        ' With UserPaint and AllPaintingInWmPaint, OnPaint does all the drawing and the background
        ' erase is skipped; double buffering keeps the bitmap copy from flickering.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The bitmaps are released only on an explicit Dispose, not from the finalizer path.
        If disposing Then DisposeImages()
        MyBase.Dispose(disposing)
    End Sub

#Region "Collections"
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Panels() As PanelItemCollection
        Get
            Return m_Panels
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tics() As TicItemCollection
        Get
            Return m_Tics
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Hands() As HandItemCollection
        Get
            Return m_Hands
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Captions() As CaptionItemCollection
        Get
            Return m_Captions
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Annulars() As AnnularItemCollection
        Get
            Return m_Annulars
        End Get
    End Property
#End Region

#Region "Properties"
    ''' <summary>When True, each change of a Meter property redraws the meter.</summary>
    <DefaultValue(True)> _
    Public Property AutoRedraw() As Boolean
        Get
            Return m_AutoRedraw
        End Get
        Set(ByVal Value As Boolean)
            ' Setting the current value again returns without redrawing; switching to True redraws
            ' once to show changes made while it was False, and switching to False draws nothing.
            If m_AutoRedraw = Value Then Exit Property
            m_AutoRedraw = Value
            If Value Then cstRedraw()
        End Set
    End Property

    Public Property BackFillStartColor() As Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_BackFillStartColor = Value Then Exit Property
            m_BackFillStartColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BackFillEndColor() As Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_BackFillEndColor = Value Then Exit Property
            m_BackFillEndColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BackGradientMode = Value Then Exit Property
            ' An out-of-range value is dropped silently and the old mode stays, for example 8
            ' leaves BackGradientMode at its previous value with no redraw.
            If Value < 0 Or Value > 7 Then Exit Property
            m_BackGradientMode = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(CStr(Nothing))> _
    Public Property BackPicture() As Image
        Get
            Return m_BackPicture
        End Get
        Set(ByVal Value As Image)
            ' There is no equality check here, so assigning the same image again still redraws.
            m_BackPicture = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderColor = Value Then Exit Property
            m_BorderColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BorderLight() As Color
        Get
            Return m_BorderLight
        End Get
        Set(ByVal Value As Color)
            If m_BorderLight = Value Then Exit Property
            m_BorderLight = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BorderShadow() As Color
        Get
            Return m_BorderShadow
        End Get
        Set(ByVal Value As Color)
            If m_BorderShadow = Value Then Exit Property
            m_BorderShadow = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(4)> _
    Public Property BorderGradientMode() As Integer
        Get
            Return m_BorderGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BorderGradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            m_BorderGradientMode = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>0-None, 1-Simple (BorderColor), 2-Edged (BorderLight to BorderShadow).</summary>
    <DefaultValue(2)> _
    Public Property BorderMode() As Integer
        Get
            Return m_BorderMode
        End Get
        Set(ByVal Value As Integer)
            If m_BorderMode = Value Then Exit Property
            ' Values outside 0 through 2 are ignored, as with BorderShape and GraphicSmooth.
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderMode = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>0-Rectangle, 1-Circular, 2-RoundRectangle.</summary>
    <DefaultValue(0)> _
    Public Property BorderShape() As Integer
        Get
            Return m_BorderShape
        End Get
        Set(ByVal Value As Integer)
            If m_BorderShape = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderShape = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>BorderWidth, InLineWidth and OutLineWidth accept 0 through 100, the page's range.</summary>
    <DefaultValue(0)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Exit Property
            ' For example 150 is rejected and the width keeps its old value.
            If Value < 0 Or Value > 100 Then Exit Property
            m_BorderWidth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(6)> _
    Public Property InLineWidth() As Integer
        Get
            Return m_InLineWidth
        End Get
        Set(ByVal Value As Integer)
            If m_InLineWidth = Value Then Exit Property
            If Value < 0 Or Value > 100 Then Exit Property
            m_InLineWidth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(10)> _
    Public Property OutLineWidth() As Integer
        Get
            Return m_OutLineWidth
        End Get
        Set(ByVal Value As Integer)
            If m_OutLineWidth = Value Then Exit Property
            If Value < 0 Or Value > 100 Then Exit Property
            m_OutLineWidth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>InLineStyle and OutLineStyle: 1-Raised, 2-Lowered.</summary>
    <DefaultValue(2)> _
    Public Property InLineStyle() As Integer
        Get
            Return m_InLineStyle
        End Get
        Set(ByVal Value As Integer)
            If m_InLineStyle = Value Then Exit Property
            ' Only 1 and 2 are accepted, so 0 is rejected, unlike the width properties.
            If Value < 1 Or Value > 2 Then Exit Property
            m_InLineStyle = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property OutLineStyle() As Integer
        Get
            Return m_OutLineStyle
        End Get
        Set(ByVal Value As Integer)
            If m_OutLineStyle = Value Then Exit Property
            If Value < 1 Or Value > 2 Then Exit Property
            m_OutLineStyle = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>0-None, 1-Glass over the whole meter.</summary>
    <DefaultValue(0)> _
    Public Property Effect() As Integer
        Get
            Return m_Effect
        End Get
        Set(ByVal Value As Integer)
            If m_Effect = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_Effect = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>0-HighSpeed, 1-Default, 2-AntiAlias.</summary>
    <DefaultValue(2)> _
    Public Property GraphicSmooth() As Integer
        Get
            Return m_GraphicSmooth
        End Get
        Set(ByVal Value As Integer)
            If m_GraphicSmooth = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_GraphicSmooth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property
#End Region

#Region "Redraw"
    ''' <summary>Draws the static layer again, then the hands over it.</summary>
    Public Sub cstRedraw()
        ' Before the handle exists, or at a zero width or height (a Bitmap cannot be 0 pixels
        ' wide), nothing is drawn; OnHandleCreated and OnResize call this again later.
        If Not IsHandleCreated OrElse ClientSize.Width < 1 OrElse ClientSize.Height < 1 Then Exit Sub
        ' Both bitmaps are replaced only when the size changes, for example a resize from 200x200
        ' to 300x200; otherwise the existing ones are drawn on again.
        If mi_StaticImage Is Nothing OrElse mi_StaticImage.Size <> ClientSize Then
            DisposeImages()
            mi_StaticImage = New Bitmap(ClientSize.Width, ClientSize.Height)
            m_Image = New Bitmap(ClientSize.Width, ClientSize.Height)
        End If
        Using g As Graphics = Graphics.FromImage(mi_StaticImage)
            DrawStatic(g)
        End Using
        ' The frame is rebuilt right after the static layer, so hands are always drawn over the
        ' current background.
        cstRedrawDynamic()
    End Sub

    ''' <summary>Draws the hands, digital values and glass over the kept static layer.</summary>
    Public Sub cstRedrawDynamic()
        ' With no static layer, cstRedraw has not yet succeeded and m_Image is Nothing too, so
        ' there is nothing to draw on.
        If mi_StaticImage Is Nothing Then Exit Sub
        Using g As Graphics = Graphics.FromImage(m_Image)
            ' Copying the whole static layer first wipes the hands of the previous frame before
            ' the new ones are drawn.
            g.DrawImageUnscaled(mi_StaticImage, 0, 0)
            DrawDynamic(g)
        End Using
        ' Invalidate only queues a repaint; OnPaint copies m_Image to the screen later.
        Invalidate()
    End Sub

    Private Sub DisposeImages()
        ' Each field is set to Nothing after disposal so the Nothing checks in cstRedraw,
        ' cstRedrawDynamic and OnPaint notice it is gone.
        If m_Image IsNot Nothing Then m_Image.Dispose() : m_Image = Nothing
        If mi_StaticImage IsNot Nothing Then mi_StaticImage.Dispose() : mi_StaticImage = Nothing
    End Sub

    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        MyBase.OnHandleCreated(e)
        ' This is the first point at which cstRedraw's handle check can pass.
        cstRedraw()
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        ' A resize changes ClientSize, so cstRedraw reallocates both bitmaps at the new size.
        cstRedraw()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' If the frame is still missing, one build is attempted; it stays Nothing at zero size,
        ' hence the second check.
        If m_Image Is Nothing Then cstRedraw()
        If m_Image IsNot Nothing Then e.Graphics.DrawImageUnscaled(m_Image, 0, 0)
        ' The base call raises the Paint event after the meter is drawn, so handlers draw on top
        ' of it.
        MyBase.OnPaint(e)
    End Sub
#End Region

#Region "Mouse"
    ''' <summary>A hand whose MouseControl is 1 follows the left button along its arc.</summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' Other buttons return here without touching m_DragHand.
        If e.Button <> MouseButtons.Left Then Exit Sub
        m_DragHand = HandAt(e.X, e.Y)
        ' The hand jumps to the pressed point at once, not only on the first move.
        If m_DragHand IsNot Nothing Then DragTo(e.X, e.Y)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        ' The button state is checked again because a MouseUp outside the control may be missed.
        If m_DragHand IsNot Nothing AndAlso e.Button = MouseButtons.Left Then DragTo(e.X, e.Y)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Releasing any button ends the drag.
        m_DragHand = Nothing
    End Sub

    ''' <summary>The topmost hand with mouse control that reaches the point and whose arc holds it.</summary>
    Private Function HandAt(ByVal x As Integer, ByVal y As Integer) As HandItem
        ' Searching from the end makes the last hand in the collection win where the arcs of
        ' several hands overlap.
        For i As Integer = m_Hands.Count - 1 To 0 Step -1
            Dim h As HandItem = m_Hands(i)
            ' A PanelID past the end of Panels is skipped, so the m_Panels(h.PanelID) lookup below
            ' cannot go out of range.
            If h.MouseControl <> HandControl.Value OrElse h.PanelID >= m_Panels.Count Then Continue For
            Dim p As PanelItem = m_Panels(h.PanelID)
            Dim cx, cy, r As Single
            ' PanelGeometry fills cx, cy and r, the panel centre and radius in pixels.
            PanelGeometry(p, cx, cy, r)
            ' h.Radius is taken as a fraction of the panel radius: with r = 100 and Radius 0.8, a
            ' press 85 pixels from the centre is outside the hand's reach.
            If Not p.Visible OrElse Math.Sqrt((x - cx) ^ 2 + (y - cy) ^ 2) > h.Radius * r Then Continue For
            If Not Double.IsNaN(ValueAt(h, p, x, y)) Then Return h
        Next
        Return Nothing
    End Function

    ''' <summary>The value of a hand at a point of its panel, or NaN off the hand's arc.</summary>
    Private Shared Function ValueAt(ByVal h As HandItem, ByVal p As PanelItem, ByVal x As Integer, ByVal y As Integer) As Double
        Dim cx, cy, r As Single
        PanelGeometry(p, cx, cy, r)
        ' Atan2 with screen y growing downward gives degrees clockwise from east, as GDI+ does.
        ' The angle is measured from StartAngle and negated for counterclockwise hands. For
        ' example, with StartAngle 135, a point straight below the centre gives 90 - 135 = -45.
        Dim d As Double = (Math.Atan2(y - cy, x - cx) * 180 / Math.PI - h.StartAngle) * If(h.Direction = MeterDirection.CounterClockwise, -1, 1)
        ' VB's Mod keeps the sign of the dividend, so 360 is added and Mod applied again to bring
        ' d into 0 to 360: -45 becomes 315.
        d = ((d Mod 360) + 360) Mod 360
        ' With SpanAngle 270 the 315 above is off the arc. A SpanAngle of 0 yields NaN everywhere
        ' (0/0 at d = 0), so such a hand cannot be picked.
        If d > h.SpanAngle Then Return Double.NaN
        ' The angle maps linearly onto Min..Max: a point left of the centre gives d = 45, so with
        ' Min 0 and Max 100 the value is 100 * 45 / 270, about 16.67.
        Return h.Min + (h.Max - h.Min) * d / h.SpanAngle
    End Function

    Private Sub DragTo(ByVal x As Integer, ByVal y As Integer)
        Dim v As Double = ValueAt(m_DragHand, m_Panels(m_DragHand.PanelID), x, y)
        ' Outside the arc the hand keeps its last value instead of snapping to an end.
        If Double.IsNaN(v) Then Exit Sub
        m_DragHand.Value = v
        ' Only the dynamic layer is redrawn, so dragging reuses the kept static bitmap.
        cstRedrawDynamic()
    End Sub
#End Region

End Class
