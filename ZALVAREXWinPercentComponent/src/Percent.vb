Imports System.Drawing.Imaging
Imports ZALVAREX.Win.PercentComponent.Design

''' <summary>
''' Shows portions as shares of a whole inside a frame: along a bar (DisplayMode 0, Linear) or as
''' slices of a pie (1, Radial). In PercentMode 0 (Percent) the portions follow each other from
''' Min: each ends where the running total of the values stands between Min and Max, so one portion
''' of value v fills (v - Min) / (Max - Min) of the frame. In PercentMode 1 (Ratio) each takes its
''' value's share of the sum of all values. Direction 0 (Forward) fills the way the screen's
''' coordinates grow (left to right, top to bottom, clockwise), 1 (Backward) the other way.
''' As on the Indicator, cstRedraw draws everything and cstRedrawDynamic only the portions over the
''' kept background; with AutoRedraw set, each property change redraws by itself.
''' </summary>
<Designer(GetType(PercentDesigner))> _
<Editor(GetType(PercentComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
<DefaultEvent("cstValueChanged")> _
<ToolboxItem(True)> _
Public Class Percent
    Inherits UserControl

#Region "Names the INCDemo screen gives to the numbered settings"
    Public Enum PercentStyles
        Normal = 0
        GradientSwap = 1
        Grid = 2
    End Enum

    Public Enum BackFaceStyle
        vert = 2
        round = 3
        vert2 = 7
    End Enum

    ''' <summary>The border's gradient mode.</summary>
    Public Shadows Enum BorderStyle
        horz = 1
        vert = 2
        vert2 = 7
    End Enum

    Public Enum BorderAperances
        Normal = 0
        Plane = 1
    End Enum

    Public Enum DigitalStyles
        Sink = 0
        Convex = 1
    End Enum

    Public Enum DigitalTextStyles
        Monitor = 4
    End Enum

    Public Enum DigitalTypes
        Calc = 1
    End Enum

    Public Enum Directions
        Backward = 1
    End Enum

    Public Enum EffectStyles
        bevel = 1
    End Enum

    Public Enum FrameShapes
        Round = 1
        round_cornor = 2
        straight_cornor = 3
        bottom_round = 4
        Rectangle = 5
    End Enum

    Public Enum MouseControls
        UsePortion = 1
    End Enum

    Public Enum OrientationStyles
        Vertical = 1
    End Enum

    Public Enum OutLineStyles
        line_slot = 1
        round_shadow = 2
    End Enum

    ''' <summary>1: Ratio as a PercentMode, Radial as a DisplayMode.</summary>
    Public Enum PercentModes
        Portion = 1
    End Enum

    Public Enum Smooth
        high = 2
    End Enum
#End Region

    ''' <summary>Raised while the mouse drags the last portion, at each move.</summary>
    Public Event cstSlide()
    ''' <summary>Raised when dragging with the mouse has changed the last portion's value.</summary>
    Public Event cstValueChanged()

    Private m_BackFillStartColor As Color = Color.Silver
    Private m_BackFillEndColor As Color = Color.Black
    Private m_BackGradientMode As Integer = 0
    Private m_BackPicture As Image
    Private m_BorderShape As Integer = 0
    Private m_BorderMode As Integer = 2
    Private m_BorderGradientMode As Integer = 0
    Private m_BorderColor As Color = Color.Gray
    Private m_BorderLight As Color = Color.White
    Private m_BorderShadow As Color = Color.Black
    Private m_BorderWidth As Integer = 3
    Private m_OutLineWidth As Integer = 1
    Private m_InLineWidth As Integer = 1
    Private m_OutLineStyle As Integer = 1
    Private m_InLineStyle As Integer = 2
    Private m_GraphicSmooth As Integer = 1
    Private m_Effect As Integer = 0

    Private m_PercentStyle As Integer = 0
    Private m_Orientation As Integer = 0
    Private m_Direction As Integer = 0
    Private m_DisplayMode As Integer = 0
    Private m_PercentMode As Integer = 0
    Private m_Min As Double = 0
    Private m_Max As Double = 100
    Private m_GridWidth As Integer = 6
    Private m_GridHeight As Integer = 6
    Private m_StartAngle As Integer = 0
    Private m_MouseControl As Integer = 0

    Private m_FrameShape As Integer = 0
    Private m_FrameLeft As Double = 0.1
    Private m_FrameTop As Double = 0.1
    Private m_FrameWidth As Double = 0.8
    Private m_FrameHeight As Double = 0.8
    Private m_FrameFillStartColor As Color = Color.DimGray
    Private m_FrameFillEndColor As Color = Color.Black
    Private m_FrameGradientMode As Integer = 0
    Private m_FramePicture As Image
    Private m_FramePictureTransparent As Boolean = False
    Private m_FramePictureTransColor As Color = Color.Blue
    Private m_FrameBorderColor As Color = Color.Black
    Private m_FrameBorderWidth As Integer = 1

    Private m_DigitalStyle As Integer = 2
    Private m_DigitalMode As Integer = 0
    Private m_DigitalTextStyle As Integer = 0
    Private m_DigitalFormat As String = "##0%"
    Private m_DigitalPosition As Double = 0.5
    Private m_DigitalBackColor As Color = Color.Black

    Private m_AutoRedraw As Boolean = True
    Private ReadOnly m_Portions As New PortionItemCollection
    Private ReadOnly m_Legends As New LegendItemCollection
    Private ReadOnly m_Captions As New CaptionItemCollection

    ' The kept background layer, the finished picture, and the inside of the border.
    Private m_Static As Bitmap
    Private m_Image As Bitmap
    Private m_Inner As GraphicsPath
    Private m_StaticDirty As Boolean = True
    Private m_Dragging As Boolean

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Size = New Size(200, 60)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If m_Static IsNot Nothing Then m_Static.Dispose()
            If m_Image IsNot Nothing Then m_Image.Dispose()
            If m_Inner IsNot Nothing Then m_Inner.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>A setting changed: the whole picture is drawn again when AutoRedraw is set.</summary>
    Private Sub Changed()
        If m_AutoRedraw Then
            m_StaticDirty = True
            Invalidate()
        End If
    End Sub

#Region "Background and border"
    Public Property BackFillStartColor() As Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As Color)
            m_BackFillStartColor = Value : Changed()
        End Set
    End Property

    Public Property BackFillEndColor() As Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As Color)
            m_BackFillEndColor = Value : Changed()
        End Set
    End Property

    Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Exit Property
            m_BackGradientMode = Value : Changed()
        End Set
    End Property

    Public Property BackPicture() As Image
        Get
            Return m_BackPicture
        End Get
        Set(ByVal Value As Image)
            m_BackPicture = Value : Changed()
        End Set
    End Property

    Public Property BorderShape() As Integer
        Get
            Return m_BorderShape
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderShape = Value : Changed()
        End Set
    End Property

    Public Property BorderMode() As Integer
        Get
            Return m_BorderMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderMode = Value : Changed()
        End Set
    End Property

    Public Property BorderGradientMode() As Integer
        Get
            Return m_BorderGradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Exit Property
            m_BorderGradientMode = Value : Changed()
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            m_BorderColor = Value : Changed()
        End Set
    End Property

    Public Property BorderLight() As Color
        Get
            Return m_BorderLight
        End Get
        Set(ByVal Value As Color)
            m_BorderLight = Value : Changed()
        End Set
    End Property

    Public Property BorderShadow() As Color
        Get
            Return m_BorderShadow
        End Get
        Set(ByVal Value As Color)
            m_BorderShadow = Value : Changed()
        End Set
    End Property

    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_BorderWidth = Value : Changed()
        End Set
    End Property

    Public Property OutLineWidth() As Integer
        Get
            Return m_OutLineWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_OutLineWidth = Value : Changed()
        End Set
    End Property

    Public Property InLineWidth() As Integer
        Get
            Return m_InLineWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_InLineWidth = Value : Changed()
        End Set
    End Property

    ''' <summary>1-Raised, 2-Lowed.</summary>
    Public Property OutLineStyle() As Integer
        Get
            Return m_OutLineStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Or Value > 2 Then Exit Property
            m_OutLineStyle = Value : Changed()
        End Set
    End Property

    Public Property InLineStyle() As Integer
        Get
            Return m_InLineStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Or Value > 2 Then Exit Property
            m_InLineStyle = Value : Changed()
        End Set
    End Property

    Public Property GraphicSmooth() As Integer
        Get
            Return m_GraphicSmooth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_GraphicSmooth = Value : Changed()
        End Set
    End Property

    ''' <summary>0-None, 1-Glass.</summary>
    Public Property Effect() As Integer
        Get
            Return m_Effect
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Exit Property
            m_Effect = Value : Changed()
        End Set
    End Property
#End Region

#Region "General"
    ''' <summary>
    ''' How a portion is filled: 0-Pies, its gradient over its own piece; 1-Bar, the gradient laid
    ''' over the whole frame; 2-Grid, in cells of GridWidth x GridHeight pixels.
    ''' </summary>
    Public Property PercentStyle() As Integer
        Get
            Return m_PercentStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_PercentStyle = Value : Changed()
        End Set
    End Property

    ''' <summary>0-Horizontal, 1-Vertical: the axis a linear display fills along.</summary>
    Public Property Orientation() As Integer
        Get
            Return m_Orientation
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Exit Property
            m_Orientation = Value : Changed()
        End Set
    End Property

    ''' <summary>0-Forward, 1-Backward.</summary>
    Public Property Direction() As Integer
        Get
            Return m_Direction
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Exit Property
            m_Direction = Value : Changed()
        End Set
    End Property

    ''' <summary>0-Linear, 1-Radial.</summary>
    Public Property DisplayMode() As Integer
        Get
            Return m_DisplayMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Exit Property
            m_DisplayMode = Value : Changed()
        End Set
    End Property

    ''' <summary>0-Percent, 1-Ratio.</summary>
    Public Property PercentMode() As Integer
        Get
            Return m_PercentMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Exit Property
            m_PercentMode = Value : Changed()
        End Set
    End Property

    Public Property Min() As Double
        Get
            Return m_Min
        End Get
        Set(ByVal Value As Double)
            m_Min = Value : Changed()
        End Set
    End Property

    Public Property Max() As Double
        Get
            Return m_Max
        End Get
        Set(ByVal Value As Double)
            m_Max = Value : Changed()
        End Set
    End Property

    Public Property GridWidth() As Integer
        Get
            Return m_GridWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Or Value > 100 Then Exit Property
            m_GridWidth = Value : Changed()
        End Set
    End Property

    Public Property GridHeight() As Integer
        Get
            Return m_GridHeight
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Or Value > 100 Then Exit Property
            m_GridHeight = Value : Changed()
        End Set
    End Property

    ''' <summary>Where a radial display begins, in degrees clockwise from three o'clock.</summary>
    Public Property StartAngle() As Integer
        Get
            Return m_StartAngle
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 360 Then Exit Property
            m_StartAngle = Value : Changed()
        End Set
    End Property

    ''' <summary>1 lets the mouse drag the last portion, 0 not.</summary>
    Public Property MouseControl() As Integer
        Get
            Return m_MouseControl
        End Get
        Set(ByVal Value As Integer)
            m_MouseControl = Value
        End Set
    End Property
#End Region

#Region "Frame"
    ''' <summary>0-Rectangle 1-Ellipse 2-RoundRectangle 3-Tank 4-Funnel 5-Thermometer.</summary>
    Public Property FrameShape() As Integer
        Get
            Return m_FrameShape
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 5 Then Exit Property
            m_FrameShape = Value : Changed()
        End Set
    End Property

    ''' <summary>The frame's left, top, width and height, as fractions of the control's size.</summary>
    Public Property FrameLeft() As Double
        Get
            Return m_FrameLeft
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_FrameLeft = Value : Changed()
        End Set
    End Property

    Public Property FrameTop() As Double
        Get
            Return m_FrameTop
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_FrameTop = Value : Changed()
        End Set
    End Property

    Public Property FrameWidth() As Double
        Get
            Return m_FrameWidth
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_FrameWidth = Value : Changed()
        End Set
    End Property

    Public Property FrameHeight() As Double
        Get
            Return m_FrameHeight
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_FrameHeight = Value : Changed()
        End Set
    End Property

    Public Property FrameFillStartColor() As Color
        Get
            Return m_FrameFillStartColor
        End Get
        Set(ByVal Value As Color)
            m_FrameFillStartColor = Value : Changed()
        End Set
    End Property

    Public Property FrameFillEndColor() As Color
        Get
            Return m_FrameFillEndColor
        End Get
        Set(ByVal Value As Color)
            m_FrameFillEndColor = Value : Changed()
        End Set
    End Property

    Public Property FrameGradientMode() As Integer
        Get
            Return m_FrameGradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Exit Property
            m_FrameGradientMode = Value : Changed()
        End Set
    End Property

    Public Property FramePicture() As Image
        Get
            Return m_FramePicture
        End Get
        Set(ByVal Value As Image)
            m_FramePicture = Value : Changed()
        End Set
    End Property

    Public Property FramePictureTransparent() As Boolean
        Get
            Return m_FramePictureTransparent
        End Get
        Set(ByVal Value As Boolean)
            m_FramePictureTransparent = Value : Changed()
        End Set
    End Property

    Public Property FramePictureTransColor() As Color
        Get
            Return m_FramePictureTransColor
        End Get
        Set(ByVal Value As Color)
            m_FramePictureTransColor = Value : Changed()
        End Set
    End Property

    Public Property FrameBorderColor() As Color
        Get
            Return m_FrameBorderColor
        End Get
        Set(ByVal Value As Color)
            m_FrameBorderColor = Value : Changed()
        End Set
    End Property

    Public Property FrameBorderWidth() As Integer
        Get
            Return m_FrameBorderWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 10 Then Exit Property
            m_FrameBorderWidth = Value : Changed()
        End Set
    End Property
#End Region

#Region "Digital"
    ''' <summary>
    ''' Each portion's number, after its Tag: 0-None; 1-Fixed, at the portion's DigitalX and DigitalY
    ''' in the frame; 2-Floating, at DigitalX and DigitalY in the portion's own piece, or on a radial
    ''' display along the middle of its slice, DigitalPosition of the radius from the centre.
    ''' </summary>
    Public Property DigitalStyle() As Integer
        Get
            Return m_DigitalStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_DigitalStyle = Value : Changed()
        End Set
    End Property

    ''' <summary>0-Percent, the portion's share; 1-Value, the portion's value.</summary>
    Public Property DigitalMode() As Integer
        Get
            Return m_DigitalMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Exit Property
            m_DigitalMode = Value : Changed()
        End Set
    End Property

    ''' <summary>0-Flat, 1..3 Raised, 4..6 Lowed.</summary>
    Public Property DigitalTextStyle() As Integer
        Get
            Return m_DigitalTextStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 6 Then Exit Property
            m_DigitalTextStyle = Value : Changed()
        End Set
    End Property

    Public Property DigitalFormat() As String
        Get
            Return m_DigitalFormat
        End Get
        Set(ByVal Value As String)
            m_DigitalFormat = Value : Changed()
        End Set
    End Property

    Public Property DigitalPosition() As Double
        Get
            Return m_DigitalPosition
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 2 Then Exit Property
            m_DigitalPosition = Value : Changed()
        End Set
    End Property

    ''' <summary>The colour of the numbers' raised or lowed edge, for DigitalTextStyle 1 to 6.</summary>
    Public Property DigitalBackColor() As Color
        Get
            Return m_DigitalBackColor
        End Get
        Set(ByVal Value As Color)
            m_DigitalBackColor = Value : Changed()
        End Set
    End Property
#End Region

#Region "Items and redraw"
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Portions() As PortionItemCollection
        Get
            Return m_Portions
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Legends() As LegendItemCollection
        Get
            Return m_Legends
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Captions() As CaptionItemCollection
        Get
            Return m_Captions
        End Get
    End Property

    ''' <summary>When False, changes show only at the next cstRedraw.</summary>
    Public Property AutoRedraw() As Boolean
        Get
            Return m_AutoRedraw
        End Get
        Set(ByVal Value As Boolean)
            m_AutoRedraw = Value : Changed()
        End Set
    End Property

    ''' <summary>Draws the whole picture again.</summary>
    Public Sub cstRedraw()
        m_StaticDirty = True
        RenderDynamic()
        Invalidate()
    End Sub

    ''' <summary>Draws the portions again over the kept background.</summary>
    Public Sub cstRedrawDynamic()
        RenderDynamic()
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If m_Image Is Nothing OrElse m_StaticDirty OrElse m_Image.Size <> ClientSize Then RenderDynamic()
        e.Graphics.DrawImageUnscaled(m_Image, 0, 0)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        m_StaticDirty = True
        MyBase.OnResize(e)
    End Sub

    ''' <summary>The BackColor shows outside a round border.</summary>
    Protected Overrides Sub OnBackColorChanged(ByVal e As EventArgs)
        m_StaticDirty = True
        MyBase.OnBackColorChanged(e)
    End Sub
#End Region

#Region "Mouse"
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If m_MouseControl = 0 OrElse e.Button <> MouseButtons.Left OrElse m_Portions.Count = 0 Then Exit Sub
        If Not FrameRect().Contains(e.X, e.Y) Then Exit Sub
        m_Dragging = True
        Slide(e.Location)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If m_Dragging AndAlso e.Button = MouseButtons.Left Then Slide(e.Location) Else m_Dragging = False
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        m_Dragging = False
    End Sub

    ''' <summary>
    ''' Sets the last portion so that the portions end at the point: along the frame for a linear
    ''' display, by the angle from the centre for a radial one.
    ''' </summary>
    Private Sub Slide(ByVal p As Point)
        Dim rc As RectangleF = FrameRect()
        Dim f As Double
        If m_DisplayMode = 1 Then
            ' The angle of the point, clockwise from three o'clock, then how far round from StartAngle.
            Dim a As Double = Math.Atan2(p.Y - (rc.Y + rc.Height / 2), p.X - (rc.X + rc.Width / 2)) * 180 / Math.PI
            Dim turn As Double = If(m_Direction = Directions.Backward, m_StartAngle - a, a - m_StartAngle)
            f = ((turn Mod 360) + 360) Mod 360 / 360
        ElseIf m_Orientation = 0 Then
            f = (p.X - rc.Left) / rc.Width
        Else
            f = (p.Y - rc.Top) / rc.Height
        End If
        If m_DisplayMode = 0 AndAlso m_Direction = Directions.Backward Then f = 1 - f
        f = Math.Max(0, Math.Min(1, f))
        Dim others As Double = 0
        For i As Integer = 0 To m_Portions.Count - 2
            others += m_Portions(i).Value
        Next
        Dim last As PortionItem = m_Portions(m_Portions.Count - 1)
        Dim old As Double = last.Value
        last.Value = m_Min + f * (m_Max - m_Min) - others
        RaiseEvent cstSlide()
        If last.Value <> old Then RaiseEvent cstValueChanged()
        cstRedrawDynamic()
    End Sub
#End Region

#Region "Drawing"
    Private Function FrameRect() As RectangleF
        Dim s As Size = ClientSize
        Return New RectangleF(CSng(s.Width * m_FrameLeft), CSng(s.Height * m_FrameTop), CSng(s.Width * m_FrameWidth), CSng(s.Height * m_FrameHeight))
    End Function

    ''' <summary>The frame's outline for FrameShape.</summary>
    Private Function FramePath(ByVal rc As RectangleF) As GraphicsPath
        Dim l As Single = rc.Left, t As Single = rc.Top, r As Single = rc.Right, b As Single = rc.Bottom
        Dim cx As Single = l + rc.Width / 2
        Dim path As New GraphicsPath()
        Select Case m_FrameShape
            Case 1
                path.AddEllipse(rc)
            Case 2
                Return GetRoundRectanglePath(rc, Math.Min(rc.Width, rc.Height) / 5)
            Case 3
                ' A tank: straight sides between an arched top and bottom.
                Dim e As Single = Math.Min(rc.Height / 3, rc.Width / 4)
                path.AddArc(l, t, rc.Width, 2 * e, 180, 180)
                path.AddArc(l, b - 2 * e, rc.Width, 2 * e, 0, 180)
                path.CloseFigure()
            Case 4
                ' A funnel: wide at the top, narrowing to a spout.
                Dim s As Single = rc.Width * 0.15F
                path.AddPolygon(New PointF() {New PointF(l, t), New PointF(r, t), New PointF(cx + s, t + rc.Height * 0.65F), New PointF(cx + s, b), New PointF(cx - s, b), New PointF(cx - s, t + rc.Height * 0.65F)})
            Case 5
                ' A thermometer: a tube standing on a round bulb.
                Dim d As Single = Math.Min(rc.Width, rc.Height / 3)
                Dim w As Single = d / 2
                path.FillMode = FillMode.Winding
                path.AddRectangle(New RectangleF(cx - w / 2, t, w, rc.Height - d / 2))
                path.AddEllipse(cx - d / 2, b - d, d, d)
            Case Else
                path.AddRectangle(rc)
        End Select
        Return path
    End Function

    ''' <summary>
    ''' Where each portion begins and ends, as fractions 0..1 of the whole: Starts(i) to Ends(i).
    ''' </summary>
    Private Sub Shares(ByRef Starts() As Double, ByRef Ends() As Double)
        Dim n As Integer = m_Portions.Count
        ReDim Starts(n - 1)
        ReDim Ends(n - 1)
        Dim total As Double = 0
        If m_PercentMode = 1 Then
            For i As Integer = 0 To n - 1
                total += Math.Max(0, m_Portions(i).Value)
            Next
        End If
        Dim run As Double = 0, prev As Double = 0
        For i As Integer = 0 To n - 1
            Dim e As Double
            If m_PercentMode = 1 Then
                run += Math.Max(0, m_Portions(i).Value)
                e = If(total > 0, run / total, 0)
            Else
                run += m_Portions(i).Value
                e = If(m_Max <> m_Min, (run - m_Min) / (m_Max - m_Min), 0)
            End If
            e = Math.Max(prev, Math.Min(1, e))
            Starts(i) = prev
            Ends(i) = e
            prev = e
        Next
    End Sub

    ''' <summary>The piece of the frame between two fractions of a linear display.</summary>
    Private Function PieceRect(ByVal rc As RectangleF, ByVal f0 As Double, ByVal f1 As Double) As RectangleF
        If m_Direction = Directions.Backward Then
            Dim t As Double = 1 - f1
            f1 = 1 - f0 : f0 = t
        End If
        If m_Orientation = 0 Then Return New RectangleF(CSng(rc.X + f0 * rc.Width), rc.Y, CSng((f1 - f0) * rc.Width), rc.Height)
        Return New RectangleF(rc.X, CSng(rc.Y + f0 * rc.Height), rc.Width, CSng((f1 - f0) * rc.Height))
    End Function

    ''' <summary>The start and sweep in degrees of a slice of a radial display.</summary>
    Private Sub SliceAngles(ByVal f0 As Double, ByVal f1 As Double, ByRef Start As Single, ByRef Sweep As Single)
        Dim sign As Integer = If(m_Direction = Directions.Backward, -1, 1)
        Start = CSng(m_StartAngle + sign * f0 * 360)
        Sweep = CSng(sign * (f1 - f0) * 360)
    End Sub

    Private Sub RenderStatic()
        Dim s As Size = New Size(Math.Max(1, ClientSize.Width), Math.Max(1, ClientSize.Height))
        If m_Static Is Nothing OrElse m_Static.Size <> s Then
            If m_Static IsNot Nothing Then m_Static.Dispose()
            m_Static = New Bitmap(s.Width, s.Height, PixelFormat.Format32bppArgb)
        End If
        Using g As Graphics = Graphics.FromImage(m_Static)
            g.Clear(BackColor)
            SetSmoothing(g, m_GraphicSmooth)
            Dim rc As New RectangleF(0, 0, s.Width - 1, s.Height - 1)
            Using outer As GraphicsPath = GetShapePath(m_BorderShape, rc)
                DrawBackground(g, outer, m_BackFillStartColor, m_BackFillEndColor, m_BackGradientMode, m_BackPicture)
            End Using
            If m_Inner IsNot Nothing Then m_Inner.Dispose()
            m_Inner = DrawBorder(g, rc, m_BorderShape, m_BorderMode, m_BorderGradientMode, m_BorderColor, m_BorderLight, m_BorderShadow, m_BorderWidth, m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth)
            Dim frame As RectangleF = FrameRect()
            If frame.Width >= 1 AndAlso frame.Height >= 1 Then
                Using fp As GraphicsPath = FramePath(frame)
                    DrawGradientPath(g, fp, frame, m_FrameFillStartColor, m_FrameFillEndColor, m_FrameGradientMode)
                    If m_FramePicture IsNot Nothing Then
                        Dim old As Region = g.Clip
                        g.SetClip(fp, CombineMode.Intersect)
                        DrawPicture(g, m_FramePicture, frame, True, m_FramePictureTransparent, m_FramePictureTransColor)
                        g.Clip = old
                    End If
                End Using
            End If
            PrintLegends(g, m_Legends, s.Width, s.Height)
            PrintCaptions(g, m_Captions)
        End Using
        m_StaticDirty = False
    End Sub

    Private Sub RenderDynamic()
        If m_StaticDirty OrElse m_Static Is Nothing OrElse m_Static.Size <> ClientSize Then RenderStatic()
        If m_Image Is Nothing OrElse m_Image.Size <> m_Static.Size Then
            If m_Image IsNot Nothing Then m_Image.Dispose()
            m_Image = New Bitmap(m_Static.Width, m_Static.Height, PixelFormat.Format32bppArgb)
        End If
        Using g As Graphics = Graphics.FromImage(m_Image)
            g.CompositingMode = CompositingMode.SourceCopy
            g.DrawImageUnscaled(m_Static, 0, 0)
            g.CompositingMode = CompositingMode.SourceOver
            SetSmoothing(g, m_GraphicSmooth)
            Dim frame As RectangleF = FrameRect()
            If frame.Width >= 1 AndAlso frame.Height >= 1 AndAlso m_Portions.Count > 0 Then
                Dim starts() As Double = Nothing, ends() As Double = Nothing
                Shares(starts, ends)
                Using fp As GraphicsPath = FramePath(frame)
                    Dim old As Region = g.Clip
                    g.SetClip(fp, CombineMode.Intersect)
                    If m_DisplayMode = 0 AndAlso m_PercentStyle = PercentStyles.Grid Then
                        DrawGrid(g, frame, starts, ends)
                    Else
                        For i As Integer = 0 To m_Portions.Count - 1
                            DrawPortion(g, frame, m_Portions(i), starts(i), ends(i))
                        Next
                    End If
                    g.Clip = old
                    If m_FrameBorderWidth > 0 Then
                        Using pen As New Pen(m_FrameBorderColor, m_FrameBorderWidth)
                            g.DrawPath(pen, fp)
                        End Using
                    End If
                End Using
                If m_DigitalStyle <> 0 Then
                    For i As Integer = 0 To m_Portions.Count - 1
                        DrawNumber(g, frame, m_Portions(i), starts(i), ends(i))
                    Next
                End If
            End If
            If m_Effect = 1 AndAlso m_Inner IsNot Nothing Then DrawGlassEffect(g, m_Inner)
        End Using
    End Sub

    Private Sub DrawPortion(ByVal g As Graphics, ByVal frame As RectangleF, ByVal p As PortionItem, ByVal f0 As Double, ByVal f1 As Double)
        If f1 <= f0 Then Exit Sub
        Using path As New GraphicsPath()
            Dim piece As RectangleF
            If m_DisplayMode = 1 Then
                Dim start, sweep As Single
                SliceAngles(f0, f1, start, sweep)
                ' A whole turn is drawn as the ellipse, since a pie of 360 degrees leaves a seam.
                If Math.Abs(sweep) >= 360 Then path.AddEllipse(frame) Else path.AddPie(frame.X, frame.Y, frame.Width, frame.Height, start, sweep)
                piece = frame
            Else
                piece = PieceRect(frame, f0, f1)
                path.AddRectangle(piece)
            End If
            ' Bar style lays the gradient over the whole frame, so the pieces show parts of one fill.
            DrawGradientPath(g, path, If(m_PercentStyle = 1, frame, piece), p.FillStartColor, p.FillEndColor, p.GradientMode)
            If p.Picture IsNot Nothing Then
                Dim old As Region = g.Clip
                g.SetClip(path, CombineMode.Intersect)
                DrawPicture(g, p.Picture, frame, True, p.PictureTransparent, p.PictureTransColor)
                g.Clip = old
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The grid style: cells of GridWidth x GridHeight pixels, 2 pixels apart, filling the frame.
    ''' A cell is lit in the colours of the portion its middle falls in, or darkened when none.
    ''' </summary>
    Private Sub DrawGrid(ByVal g As Graphics, ByVal frame As RectangleF, ByVal starts() As Double, ByVal ends() As Double)
        Const Gap As Integer = 2
        Dim cols As Integer = Math.Max(1, CInt(Math.Floor((frame.Width + Gap) / (m_GridWidth + Gap))))
        Dim rows As Integer = Math.Max(1, CInt(Math.Floor((frame.Height + Gap) / (m_GridHeight + Gap))))
        Dim x0 As Single = frame.X + (frame.Width - (cols * (m_GridWidth + Gap) - Gap)) / 2
        Dim y0 As Single = frame.Y + (frame.Height - (rows * (m_GridHeight + Gap) - Gap)) / 2
        Using dark As New SolidBrush(Color.FromArgb(64, Color.Black))
            For r As Integer = 0 To rows - 1
                For c As Integer = 0 To cols - 1
                    Dim cell As New RectangleF(x0 + c * (m_GridWidth + Gap), y0 + r * (m_GridHeight + Gap), m_GridWidth, m_GridHeight)
                    ' The fraction of the whole at the cell's middle, along the filling axis.
                    Dim f As Double
                    If m_Orientation = 0 Then f = (cell.X + cell.Width / 2 - frame.X) / frame.Width Else f = (cell.Y + cell.Height / 2 - frame.Y) / frame.Height
                    If m_Direction = Directions.Backward Then f = 1 - f
                    Dim lit As PortionItem = Nothing
                    For i As Integer = 0 To m_Portions.Count - 1
                        If f >= starts(i) AndAlso f < ends(i) Then lit = m_Portions(i)
                    Next
                    If lit Is Nothing Then
                        g.FillRectangle(dark, cell)
                    Else
                        Using path As New GraphicsPath()
                            path.AddRectangle(cell)
                            DrawGradientPath(g, path, frame, lit.FillStartColor, lit.FillEndColor, lit.GradientMode)
                        End Using
                    End If
                Next
            Next
        End Using
    End Sub

    ''' <summary>A portion's number (after its Tag), where DigitalStyle puts it.</summary>
    Private Sub DrawNumber(ByVal g As Graphics, ByVal frame As RectangleF, ByVal p As PortionItem, ByVal f0 As Double, ByVal f1 As Double)
        If p.DigitalFont Is Nothing Then Exit Sub
        Dim text As String = Format(If(m_DigitalMode = 1, p.Value, f1 - f0), m_DigitalFormat)
        If Not String.IsNullOrEmpty(p.Tag) Then text = p.Tag & " " & text
        Dim size As SizeF = g.MeasureString(text, p.DigitalFont)
        Dim c As PointF
        If m_DigitalStyle = 1 Then
            c = New PointF(CSng(frame.X + p.DigitalX * frame.Width), CSng(frame.Y + p.DigitalY * frame.Height))
        ElseIf m_DisplayMode = 1 Then
            Dim start, sweep As Single
            SliceAngles(f0, f1, start, sweep)
            Dim a As Double = (start + sweep / 2) * Math.PI / 180
            c = New PointF(CSng(frame.X + frame.Width / 2 * (1 + m_DigitalPosition * Math.Cos(a))), CSng(frame.Y + frame.Height / 2 * (1 + m_DigitalPosition * Math.Sin(a))))
        Else
            Dim piece As RectangleF = PieceRect(frame, f0, f1)
            c = New PointF(CSng(piece.X + p.DigitalX * piece.Width), CSng(piece.Y + p.DigitalY * piece.Height))
        End If
        Dim x As Single = c.X - size.Width / 2, y As Single = c.Y - size.Height / 2
        If m_DigitalTextStyle > 0 Then
            ' Raised numbers have their edge below and right, lowed ones above and left, 1 to 3 deep.
            Dim sign As Integer = If(m_DigitalTextStyle > 3, -1, 1)
            Using br As New SolidBrush(m_DigitalBackColor)
                For i As Integer = 1 To If(m_DigitalTextStyle > 3, m_DigitalTextStyle - 3, m_DigitalTextStyle)
                    g.DrawString(text, p.DigitalFont, br, x + sign * i, y + sign * i)
                Next
            End Using
        End If
        Using br As New SolidBrush(p.DigitalColor)
            g.DrawString(text, p.DigitalFont, br, x, y)
        End Using
    End Sub
#End Region

End Class
