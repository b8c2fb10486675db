Imports System.Drawing.Imaging
Imports ZALVAREX.Win.IndicatorComponent.Design

''' <summary>
''' A bar indicator: bars that rise from the bottom of a plot area to their values on a Y axis,
''' with bands, a set point, legends and captions over a background and border. The numbered
''' settings follow the property page's lists. Direction 0 (Forward) runs the values the way the
''' screen's coordinates grow (left to right, top to bottom), 1 (Backward) the other way, so a
''' vertical backward indicator grows upwards.
''' The picture is kept in two layers: cstRedraw draws everything; cstRedrawDynamic draws only the
''' bars and what moves with them over the kept background. With AutoRedraw set, each property
''' change redraws by itself.
''' </summary>
<Designer(GetType(IndicatorDesigner))> _
<Editor(GetType(IndicatorComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
<ToolboxItem(True)> _
Public Class Indicator
    Inherits UserControl

    Private m_BackFillStartColor As Color = Color.White
    Private m_BackFillEndColor As Color = Color.Gray
    Private m_BackGradientMode As Integer = 2
    Private m_BackPicture As Image
    Private m_BorderShape As Integer = 2
    Private m_BorderMode As Integer = 2
    Private m_BorderGradientMode As Integer = 4
    Private m_BorderColor As Color = Color.Gray
    Private m_BorderLight As Color = Color.White
    Private m_BorderShadow As Color = Color.Black
    Private m_BorderWidth As Integer = 4
    Private m_OutLineWidth As Integer = 1
    Private m_InLineWidth As Integer = 1
    Private m_OutLineStyle As Integer = 1
    Private m_InLineStyle As Integer = 2
    Private m_GraphicSmooth As Integer = 2
    Private m_Effect As Integer = 0

    Private m_Orientation As Integer = 1
    Private m_Direction As Integer = 1
    Private m_AreaLeft As Double = 0.12
    Private m_AreaTop As Double = 0.13
    Private m_AreaWidth As Double = 0.8
    Private m_AreaHeight As Double = 0.77
    Private m_AreaBackFillStartColor As Color = Color.Black
    Private m_AreaBackFillEndColor As Color = Color.DimGray
    Private m_AreaBackGradientMode As Integer = 2
    Private m_AreaBackPicture As Image
    Private m_AreaBorder As Integer = 1
    Private m_GridStyle As Integer = 2
    Private m_GridColor As Color = Color.Gray
    Private m_Slider As Integer = 0
    Private m_DigitalStyle As Integer = 2
    Private m_BandFore As Boolean = False

    Private m_YMin As Double = 0
    Private m_YMax As Double = 100
    Private m_YDisplayMin As Double = 0
    Private m_YDisplayMax As Double = 100
    Private m_SetPointValue As Double = 0
    Private m_YMajorTicNum As Integer = 6
    Private m_YMinorTicNum As Integer = 4
    Private m_YMajorTicLen As Integer = 6
    Private m_YMinorTicLen As Integer = 3
    Private m_YTicStyle As Integer = 0
    Private m_YTicMode As Integer = 1
    Private m_YTicColor As Color = Color.Black
    Private m_YLabel As Boolean = True
    Private m_YLabelFont As Font = New Font("Arial", 8, FontStyle.Regular)
    Private m_YLabelFormat As String = "##0"
    Private m_YLabelOffset As Integer = 2
    Private m_YLabelAlign As Integer = 1

    Private m_AutoRedraw As Boolean = True
    Private ReadOnly m_Bars As New BarItemCollection
    Private ReadOnly m_Bands As New BandItemCollection
    Private ReadOnly m_Captions As New CaptionItemCollection
    Private ReadOnly m_Legends As New LegendItemCollection

    ' The kept background layer, the finished picture, and the inside of the border.
    Private m_Static As Bitmap
    Private m_Image As Bitmap
    Private m_Inner As GraphicsPath
    Private m_StaticDirty As Boolean = True
    ' The lines of the last cstLinkBarByLine call, until cstRedrawDynamic drops them.
    Private m_LinkList(,) As Integer
    Private m_LinkRows As Integer
    Private m_LinkColors() As Color
    Private m_LinkBars As Integer

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Size = New Size(300, 200)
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
    ''' <summary>0-Horizontal bars, 1-Vertical bars.</summary>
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

    ''' <summary>The plot area's left, top, width and height, as fractions of the control's size.</summary>
    Public Property AreaLeft() As Double
        Get
            Return m_AreaLeft
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_AreaLeft = Value : Changed()
        End Set
    End Property

    Public Property AreaTop() As Double
        Get
            Return m_AreaTop
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_AreaTop = Value : Changed()
        End Set
    End Property

    Public Property AreaWidth() As Double
        Get
            Return m_AreaWidth
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_AreaWidth = Value : Changed()
        End Set
    End Property

    Public Property AreaHeight() As Double
        Get
            Return m_AreaHeight
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_AreaHeight = Value : Changed()
        End Set
    End Property

    Public Property AreaBackFillStartColor() As Color
        Get
            Return m_AreaBackFillStartColor
        End Get
        Set(ByVal Value As Color)
            m_AreaBackFillStartColor = Value : Changed()
        End Set
    End Property

    Public Property AreaBackFillEndColor() As Color
        Get
            Return m_AreaBackFillEndColor
        End Get
        Set(ByVal Value As Color)
            m_AreaBackFillEndColor = Value : Changed()
        End Set
    End Property

    Public Property AreaBackGradientMode() As Integer
        Get
            Return m_AreaBackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Exit Property
            m_AreaBackGradientMode = Value : Changed()
        End Set
    End Property

    Public Property AreaBackPicture() As Image
        Get
            Return m_AreaBackPicture
        End Get
        Set(ByVal Value As Image)
            m_AreaBackPicture = Value : Changed()
        End Set
    End Property

    ''' <summary>1 draws a line round the plot area, 0 none.</summary>
    Public Property AreaBorder() As Integer
        Get
            Return m_AreaBorder
        End Get
        Set(ByVal Value As Integer)
            m_AreaBorder = Value : Changed()
        End Set
    End Property

    ''' <summary>The grid at the major tics: 0-None 1-Solid 2-Dot 3-DashDotDot 4-DashDot 5-Dash.</summary>
    Public Property GridStyle() As Integer
        Get
            Return m_GridStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 5 Then Exit Property
            m_GridStyle = Value : Changed()
        End Set
    End Property

    Public Property GridColor() As Color
        Get
            Return m_GridColor
        End Get
        Set(ByVal Value As Color)
            m_GridColor = Value : Changed()
        End Set
    End Property

    ''' <summary>1 puts a slider mark at the end of each bar, 0 none.</summary>
    Public Property Slider() As Integer
        Get
            Return m_Slider
        End Get
        Set(ByVal Value As Integer)
            m_Slider = Value : Changed()
        End Set
    End Property

    ''' <summary>
    ''' Each bar's value as a number: 0-None; 1-Fixed, at the bar's DigitalX and DigitalY in its
    ''' lane of the plot area; 2-Floating, DigitalOffset pixels beyond the end of the bar.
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

    ''' <summary>True draws the bands over the bars, False under them.</summary>
    Public Property BandFore() As Boolean
        Get
            Return m_BandFore
        End Get
        Set(ByVal Value As Boolean)
            m_BandFore = Value : Changed()
        End Set
    End Property
#End Region

#Region "Y axis"
    ''' <summary>The range a bar's value is held to.</summary>
    Public Property YMin() As Double
        Get
            Return m_YMin
        End Get
        Set(ByVal Value As Double)
            m_YMin = Value : Changed()
        End Set
    End Property

    Public Property YMax() As Double
        Get
            Return m_YMax
        End Get
        Set(ByVal Value As Double)
            m_YMax = Value : Changed()
        End Set
    End Property

    ''' <summary>The values at the two ends of the plot area, where the axis is labelled.</summary>
    Public Property YDisplayMin() As Double
        Get
            Return m_YDisplayMin
        End Get
        Set(ByVal Value As Double)
            m_YDisplayMin = Value : Changed()
        End Set
    End Property

    Public Property YDisplayMax() As Double
        Get
            Return m_YDisplayMax
        End Get
        Set(ByVal Value As Double)
            m_YDisplayMax = Value : Changed()
        End Set
    End Property

    ''' <summary>A line across the plot area at this value, drawn while it lies inside the area.</summary>
    Public Property SetPointValue() As Double
        Get
            Return m_SetPointValue
        End Get
        Set(ByVal Value As Double)
            m_SetPointValue = Value : Changed()
        End Set
    End Property

    ''' <summary>The number of major tics, both ends included.</summary>
    Public Property YMajorTicNum() As Integer
        Get
            Return m_YMajorTicNum
        End Get
        Set(ByVal Value As Integer)
            If Value < 2 Or Value > 100 Then Exit Property
            m_YMajorTicNum = Value : Changed()
        End Set
    End Property

    ''' <summary>The number of minor tics between two major tics.</summary>
    Public Property YMinorTicNum() As Integer
        Get
            Return m_YMinorTicNum
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_YMinorTicNum = Value : Changed()
        End Set
    End Property

    ''' <summary>Tic lengths in pixels, out of the area; a negative length points into it.</summary>
    Public Property YMajorTicLen() As Integer
        Get
            Return m_YMajorTicLen
        End Get
        Set(ByVal Value As Integer)
            If Value < -100 Or Value > 100 Then Exit Property
            m_YMajorTicLen = Value : Changed()
        End Set
    End Property

    Public Property YMinorTicLen() As Integer
        Get
            Return m_YMinorTicLen
        End Get
        Set(ByVal Value As Integer)
            If Value < -100 Or Value > 100 Then Exit Property
            m_YMinorTicLen = Value : Changed()
        End Set
    End Property

    ''' <summary>0-Flat 1-Raised1 2-Lowed1 3-Raised2 4-Lowed2.</summary>
    Public Property YTicStyle() As Integer
        Get
            Return m_YTicStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 4 Then Exit Property
            m_YTicStyle = Value : Changed()
        End Set
    End Property

    ''' <summary>
    ''' Where the tics stand: 0-None 1-Near 2-Far 3-Both. Near is the left of the area for vertical
    ''' bars and its bottom for horizontal ones; the labels go on the far side only for 2.
    ''' </summary>
    Public Property YTicMode() As Integer
        Get
            Return m_YTicMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 3 Then Exit Property
            m_YTicMode = Value : Changed()
        End Set
    End Property

    Public Property YTicColor() As Color
        Get
            Return m_YTicColor
        End Get
        Set(ByVal Value As Color)
            m_YTicColor = Value : Changed()
        End Set
    End Property

    Public Property YLabel() As Boolean
        Get
            Return m_YLabel
        End Get
        Set(ByVal Value As Boolean)
            m_YLabel = Value : Changed()
        End Set
    End Property

    Public Property YLabelFont() As Font
        Get
            Return m_YLabelFont
        End Get
        Set(ByVal Value As Font)
            m_YLabelFont = Value : Changed()
        End Set
    End Property

    Public Property YLabelFormat() As String
        Get
            Return m_YLabelFormat
        End Get
        Set(ByVal Value As String)
            m_YLabelFormat = Value : Changed()
        End Set
    End Property

    ''' <summary>The gap in pixels between the tics and the labels.</summary>
    Public Property YLabelOffset() As Integer
        Get
            Return m_YLabelOffset
        End Get
        Set(ByVal Value As Integer)
            If Value < -100 Or Value > 100 Then Exit Property
            m_YLabelOffset = Value : Changed()
        End Set
    End Property

    ''' <summary>0-Left 1-Right 2-Center, within the column (or row) of labels.</summary>
    Public Property YLabelAlign() As Integer
        Get
            Return m_YLabelAlign
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_YLabelAlign = Value : Changed()
        End Set
    End Property
#End Region

#Region "Items, picture and redraw"
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Bars() As BarItemCollection
        Get
            Return m_Bars
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Bands() As BandItemCollection
        Get
            Return m_Bands
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Captions() As CaptionItemCollection
        Get
            Return m_Captions
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Legends() As LegendItemCollection
        Get
            Return m_Legends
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

    ''' <summary>The picture as last drawn, at the control's size.</summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Image() As Bitmap
        Get
            If m_Image Is Nothing OrElse m_StaticDirty OrElse m_Image.Size <> ClientSize Then RenderDynamic()
            Return m_Image
        End Get
    End Property

    ''' <summary>Draws the whole picture again.</summary>
    Public Sub cstRedraw()
        m_StaticDirty = True
        RenderDynamic()
        Invalidate()
    End Sub

    ''' <summary>Draws the bars again over the kept background, without link lines.</summary>
    Public Sub cstRedrawDynamic()
        m_LinkList = Nothing
        RenderDynamic()
        Invalidate()
    End Sub

    ''' <summary>
    ''' Draws the bars and joins the tops of bars with lines: row r of ValueList lists the indexes of
    ''' the bars its line joins, in order, drawn in Colors(r). Rows counts the rows used, and Bars
    ''' the number of bars the indexes may name.
    ''' </summary>
    Public Sub cstLinkBarByLine(ByVal ValueList(,) As Integer, ByVal Rows As Integer, ByVal Colors() As Color, ByVal Bars As Integer)
        m_LinkList = ValueList
        m_LinkRows = Rows
        m_LinkColors = Colors
        m_LinkBars = Bars
        RenderDynamic()
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.DrawImageUnscaled(Image, 0, 0)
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

#Region "Drawing"
    Private Function AreaRect() As RectangleF
        Dim s As Size = ClientSize
        Return New RectangleF(CSng(s.Width * m_AreaLeft), CSng(s.Height * m_AreaTop), CSng(s.Width * m_AreaWidth), CSng(s.Height * m_AreaHeight))
    End Function

    ''' <summary>Where a value stands along the axis of the area, for Orientation and Direction.</summary>
    Private Function AxisPos(ByVal v As Double, ByVal area As RectangleF) As Single
        Dim f As Double = 0
        If m_YDisplayMax <> m_YDisplayMin Then f = (v - m_YDisplayMin) / (m_YDisplayMax - m_YDisplayMin)
        f = Math.Max(0, Math.Min(1, f))
        Dim lo As Single = If(m_Orientation = IndicatorComponent.Orientation.Horizontal, area.Left, area.Top)
        Dim hi As Single = If(m_Orientation = IndicatorComponent.Orientation.Horizontal, area.Right, area.Bottom)
        If m_Direction = IndicatorComponent.Direction.Forward Then Return CSng(lo + f * (hi - lo))
        Return CSng(hi - f * (hi - lo))
    End Function

    ''' <summary>A bar's value, held to YMin..YMax.</summary>
    Private Function BarValue(ByVal bar As BarItem) As Double
        If m_YMin < m_YMax Then Return Math.Max(m_YMin, Math.Min(m_YMax, bar.Value))
        Return bar.Value
    End Function

    ''' <summary>The strip of the area that a bar stands in, from one end of the axis to the other.</summary>
    Private Function LaneRect(ByVal bar As BarItem, ByVal area As RectangleF) As RectangleF
        If m_Orientation = IndicatorComponent.Orientation.Horizontal Then Return New RectangleF(area.Left, area.Top + bar.Start, area.Width, bar.Width)
        Return New RectangleF(area.Left + bar.Start, area.Top, bar.Width, area.Height)
    End Function

    ''' <summary>A rectangle across the area between two values (a bar's span, a band).</summary>
    Private Function SpanRect(ByVal v1 As Double, ByVal v2 As Double, ByVal lane As RectangleF) As RectangleF
        Dim area As RectangleF = AreaRect()
        Dim a As Single = AxisPos(v1, area), b As Single = AxisPos(v2, area)
        If m_Orientation = IndicatorComponent.Orientation.Horizontal Then Return New RectangleF(Math.Min(a, b), lane.Top, Math.Abs(b - a), lane.Height)
        Return New RectangleF(lane.Left, Math.Min(a, b), lane.Width, Math.Abs(b - a))
    End Function

    ''' <summary>The point at the middle of a bar's end.</summary>
    Private Function BarTop(ByVal bar As BarItem, ByVal area As RectangleF) As PointF
        Dim lane As RectangleF = LaneRect(bar, area)
        Dim p As Single = AxisPos(BarValue(bar), area)
        If m_Orientation = IndicatorComponent.Orientation.Horizontal Then Return New PointF(p, lane.Top + lane.Height / 2)
        Return New PointF(lane.Left + lane.Width / 2, p)
    End Function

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
            Dim area As RectangleF = AreaRect()
            If area.Width >= 1 AndAlso area.Height >= 1 Then
                Using ap As New GraphicsPath()
                    ap.AddRectangle(area)
                    DrawBackground(g, ap, m_AreaBackFillStartColor, m_AreaBackFillEndColor, m_AreaBackGradientMode, m_AreaBackPicture)
                End Using
                If Not m_BandFore Then DrawBands(g, area)
                DrawGrid(g, area)
                DrawAxis(g, area)
                If m_AreaBorder <> 0 Then g.DrawRectangle(Pens.Black, area.X, area.Y, area.Width, area.Height)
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
            Dim area As RectangleF = AreaRect()
            For Each bar As BarItem In m_Bars
                DrawBar(g, bar, area)
            Next
            If m_BandFore Then DrawBands(g, area)
            If m_SetPointValue > Math.Min(m_YDisplayMin, m_YDisplayMax) AndAlso m_SetPointValue < Math.Max(m_YDisplayMin, m_YDisplayMax) Then
                Dim p As Single = AxisPos(m_SetPointValue, area)
                Using pen As New Pen(Color.Red, 2)
                    If m_Orientation = IndicatorComponent.Orientation.Horizontal Then g.DrawLine(pen, p, area.Top, p, area.Bottom) Else g.DrawLine(pen, area.Left, p, area.Right, p)
                End Using
            End If
            DrawLinks(g, area)
            For Each bar As BarItem In m_Bars
                DrawBarTexts(g, bar, area)
            Next
            If m_Effect = 1 AndAlso m_Inner IsNot Nothing Then DrawGlassEffect(g, m_Inner)
        End Using
    End Sub

    Private Sub DrawBar(ByVal g As Graphics, ByVal bar As BarItem, ByVal area As RectangleF)
        Dim lane As RectangleF = LaneRect(bar, area)
        Dim rc As RectangleF = SpanRect(m_YDisplayMin, BarValue(bar), lane)
        bar.Rect = Rectangle.Round(rc)
        If rc.Width > 0 AndAlso rc.Height > 0 Then
            Using p As New GraphicsPath()
                p.AddRectangle(rc)
                DrawGradientPath(g, p, rc, bar.FillStartColor, bar.FillEndColor, bar.GradientMode)
            End Using
            DrawPicture(g, bar.Picture, rc, True, bar.PictureTransparent, bar.PictureTransColor)
        End If
        If bar.Style <> BarStyleConstants.cstBar Then
            ' A cube: a lit face on the top edge and a dark one on the right, Width / 4 deep.
            Dim d As Single = bar.Width / 4.0F
            Using top As New SolidBrush(ControlPaint.Light(bar.FillStartColor)), side As New SolidBrush(ControlPaint.Dark(bar.FillEndColor))
                g.FillPolygon(top, New PointF() {New PointF(rc.Left, rc.Top), New PointF(rc.Left + d, rc.Top - d), New PointF(rc.Right + d, rc.Top - d), New PointF(rc.Right, rc.Top)})
                g.FillPolygon(side, New PointF() {New PointF(rc.Right, rc.Top), New PointF(rc.Right + d, rc.Top - d), New PointF(rc.Right + d, rc.Bottom - d), New PointF(rc.Right, rc.Bottom)})
            End Using
        End If
        If bar.BorderWidth > 0 AndAlso rc.Width > 0 AndAlso rc.Height > 0 Then
            Using pen As New Pen(bar.BorderColor, bar.BorderWidth)
                g.DrawRectangle(pen, rc.X, rc.Y, rc.Width, rc.Height)
            End Using
        End If
        If m_Slider <> 0 Then
            Dim p As PointF = BarTop(bar, area)
            Dim thumb As RectangleF
            If m_Orientation = IndicatorComponent.Orientation.Horizontal Then thumb = New RectangleF(p.X - 3, lane.Top - 3, 6, lane.Height + 6) Else thumb = New RectangleF(lane.Left - 3, p.Y - 3, lane.Width + 6, 6)
            Using tp As New GraphicsPath()
                tp.AddRectangle(thumb)
                DrawGradientPath(g, tp, thumb, m_BorderLight, m_BorderShadow, 2)
            End Using
            Using pen As New Pen(m_BorderShadow)
                g.DrawRectangle(pen, thumb.X, thumb.Y, thumb.Width, thumb.Height)
            End Using
        End If
    End Sub

    ''' <summary>The bar's number, as DigitalStyle says, and its Tag inside the lane by the axis.</summary>
    Private Sub DrawBarTexts(ByVal g As Graphics, ByVal bar As BarItem, ByVal area As RectangleF)
        If bar.DigitalFont Is Nothing Then Exit Sub
        Dim lane As RectangleF = LaneRect(bar, area)
        ' The sign of the way the bars grow, in screen coordinates.
        Dim grow As Single = If(m_Direction = IndicatorComponent.Direction.Forward, 1, -1)
        Using br As New SolidBrush(bar.DigitalColor)
            If m_DigitalStyle <> 0 Then
                Dim text As String = Format(bar.Value, bar.DigitalFormat)
                Dim size As SizeF = g.MeasureString(text, bar.DigitalFont)
                Dim c As PointF
                If m_DigitalStyle = 1 Then
                    c = New PointF(CSng(lane.X + bar.DigitalX * lane.Width), CSng(lane.Y + bar.DigitalY * lane.Height))
                Else
                    c = BarTop(bar, area)
                    If m_Orientation = IndicatorComponent.Orientation.Horizontal Then c.X += grow * (bar.DigitalOffset + size.Width / 2) Else c.Y += grow * (bar.DigitalOffset + size.Height / 2)
                End If
                g.DrawString(text, bar.DigitalFont, br, c.X - size.Width / 2, c.Y - size.Height / 2)
            End If
            If Not String.IsNullOrEmpty(bar.Tag) Then
                Dim size As SizeF = g.MeasureString(bar.Tag, bar.DigitalFont)
                Dim b As Single = AxisPos(m_YDisplayMin, area)
                Dim c As PointF
                If m_Orientation = IndicatorComponent.Orientation.Horizontal Then c = New PointF(b + grow * (2 + size.Width / 2), lane.Top + lane.Height / 2) Else c = New PointF(lane.Left + lane.Width / 2, b + grow * (2 + size.Height / 2))
                g.DrawString(bar.Tag, bar.DigitalFont, br, c.X - size.Width / 2, c.Y - size.Height / 2)
            End If
        End Using
    End Sub

    Private Sub DrawBands(ByVal g As Graphics, ByVal area As RectangleF)
        For Each band As BandItem In m_Bands
            Dim rc As RectangleF = SpanRect(band.StartValue, band.StopValue, area)
            If rc.Width <= 0 OrElse rc.Height <= 0 Then Continue For
            If band.Picture IsNot Nothing Then
                g.DrawImage(band.Picture, rc)
            Else
                Using br As New SolidBrush(band.Color)
                    g.FillRectangle(br, rc)
                End Using
            End If
        Next
    End Sub

    Private Function MajorValue(ByVal i As Integer) As Double
        Return m_YDisplayMin + (m_YDisplayMax - m_YDisplayMin) * i / (m_YMajorTicNum - 1)
    End Function

    Private Sub DrawGrid(ByVal g As Graphics, ByVal area As RectangleF)
        If m_GridStyle = 0 Then Exit Sub
        Using pen As New Pen(m_GridColor)
            Select Case m_GridStyle
                Case 2 : pen.DashStyle = Drawing2D.DashStyle.Dot
                Case 3 : pen.DashStyle = Drawing2D.DashStyle.DashDotDot
                Case 4 : pen.DashStyle = Drawing2D.DashStyle.DashDot
                Case 5 : pen.DashStyle = Drawing2D.DashStyle.Dash
            End Select
            For i As Integer = 1 To m_YMajorTicNum - 2
                Dim p As Single = AxisPos(MajorValue(i), area)
                If m_Orientation = IndicatorComponent.Orientation.Horizontal Then g.DrawLine(pen, p, area.Top, p, area.Bottom) Else g.DrawLine(pen, area.Left, p, area.Right, p)
            Next
        End Using
    End Sub

    ''' <summary>One tic from the edge at position p, Length pixels outwards (Outward is -1 or 1).</summary>
    Private Sub DrawTic(ByVal g As Graphics, ByVal pen As Pen, ByVal Edge As Single, ByVal Outward As Integer, ByVal p As Single, ByVal Length As Integer)
        Dim x1, y1, x2, y2 As Single
        If m_Orientation = IndicatorComponent.Orientation.Horizontal Then
            x1 = p : x2 = p : y1 = Edge : y2 = Edge + Outward * Length
        Else
            y1 = p : y2 = p : x1 = Edge : x2 = Edge + Outward * Length
        End If
        If m_YTicStyle > 0 Then
            ' Raised tics have the light line above and the shadow below, lowed ones the reverse.
            Dim d As Integer = If(m_YTicStyle > 2, 2, 1)
            Dim raised As Boolean = (m_YTicStyle Mod 2 = 1)
            Using pl As New Pen(If(raised, m_BorderLight, m_BorderShadow)), ps As New Pen(If(raised, m_BorderShadow, m_BorderLight))
                g.DrawLine(pl, x1 - d, y1 - d, x2 - d, y2 - d)
                g.DrawLine(ps, x1 + d, y1 + d, x2 + d, y2 + d)
            End Using
        End If
        g.DrawLine(pen, x1, y1, x2, y2)
    End Sub

    Private Sub DrawAxis(ByVal g As Graphics, ByVal area As RectangleF)
        ' The near edge is the left of the area (vertical bars) or its bottom (horizontal bars).
        Dim nearEdge As Single = If(m_Orientation = IndicatorComponent.Orientation.Horizontal, area.Bottom, area.Left)
        Dim farEdge As Single = If(m_Orientation = IndicatorComponent.Orientation.Horizontal, area.Top, area.Right)
        Dim nearOut As Integer = If(m_Orientation = IndicatorComponent.Orientation.Horizontal, 1, -1)
        Using pen As New Pen(m_YTicColor)
            For i As Integer = 0 To m_YMajorTicNum - 1
                Dim p As Single = AxisPos(MajorValue(i), area)
                If m_YTicMode = 1 Or m_YTicMode = 3 Then DrawTic(g, pen, nearEdge, nearOut, p, m_YMajorTicLen)
                If m_YTicMode = 2 Or m_YTicMode = 3 Then DrawTic(g, pen, farEdge, -nearOut, p, m_YMajorTicLen)
                If i = m_YMajorTicNum - 1 Then Exit For
                For j As Integer = 1 To m_YMinorTicNum
                    Dim q As Single = AxisPos(MajorValue(i) + (MajorValue(i + 1) - MajorValue(i)) * j / (m_YMinorTicNum + 1), area)
                    If m_YTicMode = 1 Or m_YTicMode = 3 Then DrawTic(g, pen, nearEdge, nearOut, q, m_YMinorTicLen)
                    If m_YTicMode = 2 Or m_YTicMode = 3 Then DrawTic(g, pen, farEdge, -nearOut, q, m_YMinorTicLen)
                Next
            Next
        End Using
        If Not m_YLabel OrElse m_YLabelFont Is Nothing Then Exit Sub
        ' The labels stand in a column (a row for horizontal bars) beyond the tics on their side.
        Dim far As Boolean = (m_YTicMode = 2)
        Dim edge As Single = If(far, farEdge, nearEdge)
        Dim out As Integer = If(far, -nearOut, nearOut)
        Dim gap As Single = If(m_YTicMode = 0, 0, Math.Max(0, m_YMajorTicLen)) + m_YLabelOffset + 1
        Dim texts(m_YMajorTicNum - 1) As String
        Dim widest As Single = 0
        For i As Integer = 0 To m_YMajorTicNum - 1
            texts(i) = Format(MajorValue(i), m_YLabelFormat)
            widest = Math.Max(widest, g.MeasureString(texts(i), m_YLabelFont).Width)
        Next
        Using br As New SolidBrush(m_YTicColor)
            For i As Integer = 0 To m_YMajorTicNum - 1
                Dim size As SizeF = g.MeasureString(texts(i), m_YLabelFont)
                Dim p As Single = AxisPos(MajorValue(i), area)
                ' The cell the label is aligned in: widest wide, beside or under the edge.
                Dim cellLeft As Single
                Dim y As Single
                If m_Orientation = IndicatorComponent.Orientation.Horizontal Then
                    cellLeft = p - widest / 2
                    y = If(out > 0, edge + gap, edge - gap - size.Height)
                Else
                    cellLeft = If(out > 0, edge + gap, edge - gap - widest)
                    y = p - size.Height / 2
                End If
                Dim x As Single
                Select Case m_YLabelAlign
                    Case 0 : x = cellLeft
                    Case 1 : x = cellLeft + widest - size.Width
                    Case Else : x = cellLeft + (widest - size.Width) / 2
                End Select
                g.DrawString(texts(i), m_YLabelFont, br, x, y)
            Next
        End Using
    End Sub

    Private Sub DrawLinks(ByVal g As Graphics, ByVal area As RectangleF)
        If m_LinkList Is Nothing Then Exit Sub
        For r As Integer = 0 To Math.Min(m_LinkRows, m_LinkList.GetLength(0)) - 1
            Dim pts As New List(Of PointF)
            For c As Integer = 0 To m_LinkList.GetLength(1) - 1
                Dim i As Integer = m_LinkList(r, c)
                If i >= 0 AndAlso i < m_LinkBars AndAlso i < m_Bars.Count Then pts.Add(BarTop(m_Bars(i), area))
            Next
            Dim col As Color = If(m_LinkColors IsNot Nothing AndAlso r < m_LinkColors.Length, m_LinkColors(r), m_YTicColor)
            Using pen As New Pen(col, 2), br As New SolidBrush(col)
                If pts.Count > 1 Then g.DrawLines(pen, pts.ToArray())
                For Each p As PointF In pts
                    g.FillEllipse(br, p.X - 3, p.Y - 3, 6, 6)
                Next
            End Using
        Next
    End Sub
#End Region

End Class
