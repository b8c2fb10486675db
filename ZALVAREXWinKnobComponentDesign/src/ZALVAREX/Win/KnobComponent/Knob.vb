Namespace Global.ZALVAREX.Win.KnobComponent

    ''' <summary>
    ''' A rotary knob: a body (shape, gradient, picture) with a mark that turns to StartAngle plus
    ''' (Value - Min) / ValuePerTurn turns, clockwise or counterclockwise, on a background with a
    ''' border; scales of tics with numbers, annular bands and captions round it; a rotor cap, a
    ''' digital readout and a glass effect on top. Angles are in degrees, clockwise from three
    ''' o'clock. Radii are fractions of half the smaller side; OriginX/Y and DigitalX/Y are
    ''' fractions of the width and height. With MouseControl 1 a drag turns the knob within
    ''' Min..Max (over several turns if need be), snapped to SnapValue when SnapEnabled, and raises
    ''' cstKnobTurn.
    ''' The background, border, annulars, tics and captions are kept in images that cstRedraw
    ''' renews; cstRedrawDynamic draws only the body, mark, rotor, readout and effect again. With
    ''' AutoRedraw on, each property set repaints.
    ''' </summary>
    <Designer(GetType(Design.KnobDesigner))> _
    <Editor(GetType(Design.KnobComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
    <DefaultEvent("cstKnobTurn")> _
    <DefaultProperty("Value")> _
    Public Class Knob
        Inherits System.Windows.Forms.Control

        ''' <summary>Raised when a drag of the mouse turns the knob to another value.</summary>
        Public Event cstKnobTurn()

        Private m_BackFillStartColor As Color = Color.White
        Private m_BackFillEndColor As Color = Color.Gray
        Private m_BackGradientMode As Integer = 2
        Private m_BackPicture As Image = Nothing
        Private m_BorderShape As Integer = 0
        Private m_BorderMode As Integer = 2
        Private m_BorderGradientMode As Integer = 4
        Private m_BorderColor As Color = Color.DarkGray
        Private m_BorderLight As Color = Color.LightGray
        Private m_BorderShadow As Color = Color.Black
        Private m_BorderWidth As Integer = 16
        Private m_OutLineStyle As Integer = 1
        Private m_OutLineWidth As Integer = 0
        Private m_InLineStyle As Integer = 2
        Private m_InLineWidth As Integer = 0
        Private m_GraphicSmooth As Integer = 2
        Private m_Effect As Integer = EffectType.Normal
        Private m_StartAngle As Double = 0
        Private m_Direction As Integer = DirectionType.Clockwise
        Private m_OriginX As Double = 0.5
        Private m_OriginY As Double = 0.5
        Private m_MouseControl As Integer = MouseControlType.Relative
        Private m_SnapEnabled As Boolean = False
        Private m_SnapValue As Double = 1
        Private m_KnobShape As Integer = 6
        Private m_KnobWidth As Integer = 90
        Private m_KnobLength As Integer = 90
        Private m_KnobFillStartColor As Color = Color.White
        Private m_KnobFillEndColor As Color = Color.Black
        Private m_KnobGradientMode As Integer = 3
        Private m_KnobGradientRotated As Boolean = False
        Private m_KnobPicture As Image = Nothing
        Private m_KnobPictureTransparent As Boolean = False
        Private m_KnobPictureTransColor As Color = Color.Blue
        Private m_KnobBorderWidth As Integer = 1
        Private m_KnobBorderColor As Color = Color.Black
        Private m_KnobShadowWidth As Integer = 0
        Private m_RotorVisible As Boolean = True
        Private m_RotorWidth As Integer = 20
        Private m_RotorFillStartColor As Color = Color.White
        Private m_RotorFillEndColor As Color = Color.DarkGray
        Private m_RotorGradientMode As Integer = 3
        Private m_RotorReflectionStyle As Integer = 2
        Private m_RotorShadowWidth As Integer = 0
        Private m_MarkShape As Integer = 6
        Private m_MarkRadius As Double = 0.6
        Private m_MarkWidth As Integer = 10
        Private m_MarkLength As Integer = 20
        Private m_MarkFillStartColor As Color = Color.Red
        Private m_MarkFillEndColor As Color = Color.White
        Private m_MarkGradientMode As Integer = 6
        Private m_MarkGradientRotated As Boolean = False
        Private m_MarkPicture As Image = Nothing
        Private m_MarkPictureTransparent As Boolean = False
        Private m_MarkPictureTransColor As Color = Color.Blue
        Private m_MarkBorderWidth As Integer = 1
        Private m_MarkBorderColor As Color = Color.Black
        Private m_MarkShadowWidth As Integer = 0
        Private m_DigitalVisible As Boolean = False
        Private m_DigitalX As Double = 0.5
        Private m_DigitalY As Double = 0.5
        Private m_DigitalColor As Color = Color.Black
        Private m_DigitalFont As Font = New Font("Arial", 9, FontStyle.Regular)
        Private m_DigitalFormat As String = "#0.0"

    #Region "Background and border"

        Public Property BackFillStartColor() As Color
            Get
                Return m_BackFillStartColor
            End Get
            Set(ByVal Value As Color)
                m_BackFillStartColor = Value
                Changed(True)
            End Set
        End Property

        Public Property BackFillEndColor() As Color
            Get
                Return m_BackFillEndColor
            End Get
            Set(ByVal Value As Color)
                m_BackFillEndColor = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property BackGradientMode() As Integer
            Get
                Return m_BackGradientMode
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 7 Then Exit Property
                m_BackGradientMode = Value
                Changed(True)
            End Set
        End Property

        Public Property BackPicture() As Image
            Get
                Return m_BackPicture
            End Get
            Set(ByVal Value As Image)
                m_BackPicture = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property BorderShape() As Integer
            Get
                Return m_BorderShape
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 2 Then Exit Property
                m_BorderShape = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property BorderMode() As Integer
            Get
                Return m_BorderMode
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 2 Then Exit Property
                m_BorderMode = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(4)> _
        Public Property BorderGradientMode() As Integer
            Get
                Return m_BorderGradientMode
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 7 Then Exit Property
                m_BorderGradientMode = Value
                Changed(True)
            End Set
        End Property

        Public Property BorderColor() As Color
            Get
                Return m_BorderColor
            End Get
            Set(ByVal Value As Color)
                m_BorderColor = Value
                Changed(True)
            End Set
        End Property

        Public Property BorderLight() As Color
            Get
                Return m_BorderLight
            End Get
            Set(ByVal Value As Color)
                m_BorderLight = Value
                Changed(True)
            End Set
        End Property

        Public Property BorderShadow() As Color
            Get
                Return m_BorderShadow
            End Get
            Set(ByVal Value As Color)
                m_BorderShadow = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(16)> _
        Public Property BorderWidth() As Integer
            Get
                Return m_BorderWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 100 Then Exit Property
                m_BorderWidth = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(1)> _
        Public Property OutLineStyle() As Integer
            Get
                Return m_OutLineStyle
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 2 Then Exit Property
                m_OutLineStyle = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property OutLineWidth() As Integer
            Get
                Return m_OutLineWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 100 Then Exit Property
                m_OutLineWidth = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property InLineStyle() As Integer
            Get
                Return m_InLineStyle
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 2 Then Exit Property
                m_InLineStyle = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property InLineWidth() As Integer
            Get
                Return m_InLineWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 100 Then Exit Property
                m_InLineWidth = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property GraphicSmooth() As Integer
            Get
                Return m_GraphicSmooth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 2 Then Exit Property
                m_GraphicSmooth = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property Effect() As Integer
            Get
                Return m_Effect
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 1 Then Exit Property
                m_Effect = Value
                Changed(False)
            End Set
        End Property

    #End Region

    #Region "Turning"

        <DefaultValue(0.0)> _
        Public Property StartAngle() As Double
            Get
                Return m_StartAngle
            End Get
            Set(ByVal Value As Double)
                If Value < 0 Or Value > 360 Then Exit Property
                m_StartAngle = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property Direction() As Integer
            Get
                Return m_Direction
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 1 Then Exit Property
                m_Direction = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(0.5)> _
        Public Property OriginX() As Double
            Get
                Return m_OriginX
            End Get
            Set(ByVal Value As Double)
                If Value < 0 Or Value > 1 Then Exit Property
                m_OriginX = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(0.5)> _
        Public Property OriginY() As Double
            Get
                Return m_OriginY
            End Get
            Set(ByVal Value As Double)
                If Value < 0 Or Value > 1 Then Exit Property
                m_OriginY = Value
                Changed(True)
            End Set
        End Property

        <DefaultValue(1)> _
        Public Property MouseControl() As Integer
            Get
                Return m_MouseControl
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 1 Then Exit Property
                m_MouseControl = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property SnapEnabled() As Boolean
            Get
                Return m_SnapEnabled
            End Get
            Set(ByVal Value As Boolean)
                m_SnapEnabled = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(1.0)> _
        Public Property SnapValue() As Double
            Get
                Return m_SnapValue
            End Get
            Set(ByVal Value As Double)
                If Value <= 0 Then Exit Property
                m_SnapValue = Value
                Changed(False)
            End Set
        End Property

    #End Region

    #Region "Knob body"

        <DefaultValue(6)> _
        Public Property KnobShape() As Integer
            Get
                Return m_KnobShape
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 8 Then Exit Property
                m_KnobShape = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(90)> _
        Public Property KnobWidth() As Integer
            Get
                Return m_KnobWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 500 Then Exit Property
                m_KnobWidth = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(90)> _
        Public Property KnobLength() As Integer
            Get
                Return m_KnobLength
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 500 Then Exit Property
                m_KnobLength = Value
                Changed(False)
            End Set
        End Property

        Public Property KnobFillStartColor() As Color
            Get
                Return m_KnobFillStartColor
            End Get
            Set(ByVal Value As Color)
                m_KnobFillStartColor = Value
                Changed(False)
            End Set
        End Property

        Public Property KnobFillEndColor() As Color
            Get
                Return m_KnobFillEndColor
            End Get
            Set(ByVal Value As Color)
                m_KnobFillEndColor = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(3)> _
        Public Property KnobGradientMode() As Integer
            Get
                Return m_KnobGradientMode
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 7 Then Exit Property
                m_KnobGradientMode = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property KnobGradientRotated() As Boolean
            Get
                Return m_KnobGradientRotated
            End Get
            Set(ByVal Value As Boolean)
                m_KnobGradientRotated = Value
                Changed(False)
            End Set
        End Property

        Public Property KnobPicture() As Image
            Get
                Return m_KnobPicture
            End Get
            Set(ByVal Value As Image)
                m_KnobPicture = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property KnobPictureTransparent() As Boolean
            Get
                Return m_KnobPictureTransparent
            End Get
            Set(ByVal Value As Boolean)
                m_KnobPictureTransparent = Value
                Changed(False)
            End Set
        End Property

        Public Property KnobPictureTransColor() As Color
            Get
                Return m_KnobPictureTransColor
            End Get
            Set(ByVal Value As Color)
                m_KnobPictureTransColor = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(1)> _
        Public Property KnobBorderWidth() As Integer
            Get
                Return m_KnobBorderWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 10 Then Exit Property
                m_KnobBorderWidth = Value
                Changed(False)
            End Set
        End Property

        Public Property KnobBorderColor() As Color
            Get
                Return m_KnobBorderColor
            End Get
            Set(ByVal Value As Color)
                m_KnobBorderColor = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property KnobShadowWidth() As Integer
            Get
                Return m_KnobShadowWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 10 Then Exit Property
                m_KnobShadowWidth = Value
                Changed(False)
            End Set
        End Property

    #End Region

    #Region "Rotor"

        <DefaultValue(True)> _
        Public Property RotorVisible() As Boolean
            Get
                Return m_RotorVisible
            End Get
            Set(ByVal Value As Boolean)
                m_RotorVisible = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(20)> _
        Public Property RotorWidth() As Integer
            Get
                Return m_RotorWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 500 Then Exit Property
                m_RotorWidth = Value
                Changed(False)
            End Set
        End Property

        Public Property RotorFillStartColor() As Color
            Get
                Return m_RotorFillStartColor
            End Get
            Set(ByVal Value As Color)
                m_RotorFillStartColor = Value
                Changed(False)
            End Set
        End Property

        Public Property RotorFillEndColor() As Color
            Get
                Return m_RotorFillEndColor
            End Get
            Set(ByVal Value As Color)
                m_RotorFillEndColor = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(3)> _
        Public Property RotorGradientMode() As Integer
            Get
                Return m_RotorGradientMode
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 7 Then Exit Property
                m_RotorGradientMode = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property RotorReflectionStyle() As Integer
            Get
                Return m_RotorReflectionStyle
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 2 Then Exit Property
                m_RotorReflectionStyle = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property RotorShadowWidth() As Integer
            Get
                Return m_RotorShadowWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 10 Then Exit Property
                m_RotorShadowWidth = Value
                Changed(False)
            End Set
        End Property

    #End Region

    #Region "Mark"

        <DefaultValue(6)> _
        Public Property MarkShape() As Integer
            Get
                Return m_MarkShape
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 10 Then Exit Property
                m_MarkShape = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(0.6)> _
        Public Property MarkRadius() As Double
            Get
                Return m_MarkRadius
            End Get
            Set(ByVal Value As Double)
                If Value < 0 Or Value > 1 Then Exit Property
                m_MarkRadius = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(10)> _
        Public Property MarkWidth() As Integer
            Get
                Return m_MarkWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 100 Then Exit Property
                m_MarkWidth = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(20)> _
        Public Property MarkLength() As Integer
            Get
                Return m_MarkLength
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 100 Then Exit Property
                m_MarkLength = Value
                Changed(False)
            End Set
        End Property

        Public Property MarkFillStartColor() As Color
            Get
                Return m_MarkFillStartColor
            End Get
            Set(ByVal Value As Color)
                m_MarkFillStartColor = Value
                Changed(False)
            End Set
        End Property

        Public Property MarkFillEndColor() As Color
            Get
                Return m_MarkFillEndColor
            End Get
            Set(ByVal Value As Color)
                m_MarkFillEndColor = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(6)> _
        Public Property MarkGradientMode() As Integer
            Get
                Return m_MarkGradientMode
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 7 Then Exit Property
                m_MarkGradientMode = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property MarkGradientRotated() As Boolean
            Get
                Return m_MarkGradientRotated
            End Get
            Set(ByVal Value As Boolean)
                m_MarkGradientRotated = Value
                Changed(False)
            End Set
        End Property

        Public Property MarkPicture() As Image
            Get
                Return m_MarkPicture
            End Get
            Set(ByVal Value As Image)
                m_MarkPicture = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property MarkPictureTransparent() As Boolean
            Get
                Return m_MarkPictureTransparent
            End Get
            Set(ByVal Value As Boolean)
                m_MarkPictureTransparent = Value
                Changed(False)
            End Set
        End Property

        Public Property MarkPictureTransColor() As Color
            Get
                Return m_MarkPictureTransColor
            End Get
            Set(ByVal Value As Color)
                m_MarkPictureTransColor = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(1)> _
        Public Property MarkBorderWidth() As Integer
            Get
                Return m_MarkBorderWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 10 Then Exit Property
                m_MarkBorderWidth = Value
                Changed(False)
            End Set
        End Property

        Public Property MarkBorderColor() As Color
            Get
                Return m_MarkBorderColor
            End Get
            Set(ByVal Value As Color)
                m_MarkBorderColor = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property MarkShadowWidth() As Integer
            Get
                Return m_MarkShadowWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 10 Then Exit Property
                m_MarkShadowWidth = Value
                Changed(False)
            End Set
        End Property

    #End Region

    #Region "Digital readout"

        <DefaultValue(False)> _
        Public Property DigitalVisible() As Boolean
            Get
                Return m_DigitalVisible
            End Get
            Set(ByVal Value As Boolean)
                m_DigitalVisible = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(0.5)> _
        Public Property DigitalX() As Double
            Get
                Return m_DigitalX
            End Get
            Set(ByVal Value As Double)
                If Value < -2 Or Value > 3 Then Exit Property
                m_DigitalX = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue(0.5)> _
        Public Property DigitalY() As Double
            Get
                Return m_DigitalY
            End Get
            Set(ByVal Value As Double)
                If Value < -2 Or Value > 3 Then Exit Property
                m_DigitalY = Value
                Changed(False)
            End Set
        End Property

        Public Property DigitalColor() As Color
            Get
                Return m_DigitalColor
            End Get
            Set(ByVal Value As Color)
                m_DigitalColor = Value
                Changed(False)
            End Set
        End Property

        Public Property DigitalFont() As Font
            Get
                Return m_DigitalFont
            End Get
            Set(ByVal Value As Font)
                m_DigitalFont = Value
                Changed(False)
            End Set
        End Property

        <DefaultValue("#0.0")> _
        Public Property DigitalFormat() As String
            Get
                Return m_DigitalFormat
            End Get
            Set(ByVal Value As String)
                m_DigitalFormat = Value
                Changed(False)
            End Set
        End Property

    #End Region
#Region "Value"
        Private m_Min As Double = 0
        Private m_Max As Double = 100
        Private m_Value As Double = 0
        Private m_ValuePerTurn As Double = 100
        Private m_AutoRedraw As Boolean = True

        <DefaultValue(0.0)> _
        Public Property Min() As Double
            Get
                Return m_Min
            End Get
            Set(ByVal Value As Double)
                m_Min = Value
                If m_Value < m_Min Then m_Value = m_Min
                Changed(False)
            End Set
        End Property

        <DefaultValue(100.0)> _
        Public Property Max() As Double
            Get
                Return m_Max
            End Get
            Set(ByVal Value As Double)
                m_Max = Value
                If m_Value > m_Max Then m_Value = m_Max
                Changed(False)
            End Set
        End Property

        ''' <summary>The knob's value, kept within Min..Max: a value beyond either end is set to that end.</summary>
        <DefaultValue(0.0)> _
        Public Property Value() As Double
            Get
                Return m_Value
            End Get
            Set(ByVal Value As Double)
                m_Value = Math.Min(Math.Max(Value, m_Min), m_Max)
                Changed(False)
            End Set
        End Property

        ''' <summary>How much the value grows in one whole turn of the knob; 0 and less are refused.</summary>
        <DefaultValue(100.0)> _
        Public Property ValuePerTurn() As Double
            Get
                Return m_ValuePerTurn
            End Get
            Set(ByVal Value As Double)
                If Value <= 0 Then Exit Property
                m_ValuePerTurn = Value
                Changed(False)
            End Set
        End Property

        ''' <summary>When on, each property set repaints the knob; when off, the caller repaints with cstRedraw or cstRedrawDynamic.</summary>
        <DefaultValue(True)> _
        Public Property AutoRedraw() As Boolean
            Get
                Return m_AutoRedraw
            End Get
            Set(ByVal Value As Boolean)
                m_AutoRedraw = Value
                If Value Then cstRedraw()
            End Set
        End Property
#End Region

#Region "Collections"
        Private m_Tics As New Design.TicItemCollection()
        Private m_Annulars As New Design.AnnularItemCollection()
        Private m_Captions As New Design.CaptionItemCollection()

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property Tics() As Design.TicItemCollection
            Get
                Return m_Tics
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property Annulars() As Design.AnnularItemCollection
            Get
                Return m_Annulars
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property Captions() As Design.CaptionItemCollection
            Get
                Return m_Captions
            End Get
        End Property
#End Region

#Region "Redraw"
        ' The background and border, and over them (transparent) the annulars, tics and captions.
        Private m_BackImage As Bitmap
        Private m_ScaleImage As Bitmap
        ' The inside of the border, where all but the background and border is drawn.
        Private m_InnerPath As GraphicsPath
        Private m_StaticValid As Boolean

        Public Sub New()
            MyBase.New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Size = New Size(150, 150)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then FreeImages()
            MyBase.Dispose(disposing)
        End Sub

        Private Sub FreeImages()
            If m_BackImage IsNot Nothing Then m_BackImage.Dispose()
            If m_ScaleImage IsNot Nothing Then m_ScaleImage.Dispose()
            If m_InnerPath IsNot Nothing Then m_InnerPath.Dispose()
            m_BackImage = Nothing
            m_ScaleImage = Nothing
            m_InnerPath = Nothing
            m_StaticValid = False
        End Sub

        ''' <summary>After a property set: a change of the static parts renews their images at the next paint.</summary>
        Private Sub Changed(ByVal StaticPart As Boolean)
            If StaticPart Then m_StaticValid = False
            If m_AutoRedraw Then Invalidate()
        End Sub

        ''' <summary>Draws the whole knob again, the background, border, annulars, tics and captions included.</summary>
        Public Sub cstRedraw()
            m_StaticValid = False
            Refresh()
        End Sub

        ''' <summary>Draws the body, mark, rotor, readout and effect again over the kept background and scales.</summary>
        Public Sub cstRedrawDynamic()
            Refresh()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            m_StaticValid = False
            MyBase.OnResize(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Width < 2 OrElse Height < 2 Then Exit Sub
            If Not m_StaticValid OrElse m_BackImage Is Nothing OrElse m_BackImage.Size <> Size Then DrawStatic()
            Dim g As Graphics = e.Graphics
            g.DrawImageUnscaled(m_BackImage, 0, 0)
            SetSmoothing(g, m_GraphicSmooth)
            Dim old As Region = g.Clip
            g.SetClip(m_InnerPath, CombineMode.Intersect)
            DrawKnob(g)
            g.DrawImageUnscaled(m_ScaleImage, 0, 0)
            DrawMark(g)
            DrawRotor(g)
            DrawDigital(g)
            If m_Effect = EffectType.Glass Then DrawGlassEffect(g, m_InnerPath)
            g.Clip = old
        End Sub

        Private Sub DrawStatic()
            FreeImages()
            Dim rect As New RectangleF(0, 0, Width - 1, Height - 1)
            m_BackImage = New Bitmap(Width, Height)
            Using g As Graphics = Graphics.FromImage(m_BackImage)
                SetSmoothing(g, m_GraphicSmooth)
                g.Clear(BackColor)
                Using outer As GraphicsPath = GetShapePath(m_BorderShape, rect)
                    DrawBackground(g, outer, m_BackFillStartColor, m_BackFillEndColor, m_BackGradientMode, m_BackPicture)
                End Using
                m_InnerPath = DrawBorder(g, rect, m_BorderShape, m_BorderMode, m_BorderGradientMode, m_BorderColor, m_BorderLight, m_BorderShadow, m_BorderWidth, m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth)
            End Using
            m_ScaleImage = New Bitmap(Width, Height)
            Using g As Graphics = Graphics.FromImage(m_ScaleImage)
                SetSmoothing(g, m_GraphicSmooth)
                g.SetClip(m_InnerPath)
                For Each a As Design.AnnularItem In m_Annulars
                    DrawAnnular(g, a)
                Next
                For Each t As Design.TicItem In m_Tics
                    DrawTic(g, t)
                Next
                PrintCaptions(g, m_Captions)
            End Using
            m_StaticValid = True
        End Sub
#End Region

#Region "Drawing"
        Private ReadOnly Property Center() As PointF
            Get
                Return New PointF(CSng(m_OriginX * Width), CSng(m_OriginY * Height))
            End Get
        End Property

        ''' <summary>What the radius fractions are fractions of: half the smaller side.</summary>
        Private ReadOnly Property BaseRadius() As Single
            Get
                Return Math.Min(Width, Height) / 2.0F
            End Get
        End Property

        ''' <summary>The angle the mark points to for a value: StartAngle, turned by (v - Min) / ValuePerTurn turns.</summary>
        Private Function ValueAngle(ByVal v As Double) As Single
            Dim turn As Double = (v - m_Min) / m_ValuePerTurn * 360
            Return CSng(m_StartAngle + If(m_Direction = DirectionType.Counterclockwise, -turn, turn))
        End Function

        ''' <summary>Turns a path drawn pointing up about (0, 0) to an angle and moves it to c.</summary>
        Private Shared Function Turn(ByVal path As GraphicsPath, ByVal angle As Single, ByVal c As PointF) As GraphicsPath
            Using m As New Matrix()
                m.Translate(c.X, c.Y)
                m.Rotate(angle + 90)
                path.Transform(m)
            End Using
            Return path
        End Function

        Private Shared Sub DrawShadow(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal ShadowWidth As Integer)
            If ShadowWidth <= 0 Then Exit Sub
            Using sh As GraphicsPath = CType(path.Clone(), GraphicsPath), m As New Matrix()
                m.Translate(ShadowWidth, ShadowWidth)
                sh.Transform(m)
                Using br As New SolidBrush(Color.FromArgb(96, Color.Black))
                    g.FillPath(br, sh)
                End Using
            End Using
        End Sub

        Private Shared Sub DrawOutline(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal BorderWidth As Integer, ByVal BorderColor As Color)
            If BorderWidth <= 0 Then Exit Sub
            Using pen As New Pen(BorderColor, BorderWidth)
                g.DrawPath(pen, path)
            End Using
        End Sub

        ''' <summary>
        ''' Draws a part that turns with the value (the body or the mark): local is its outline
        ''' pointing up about the centre, rect the box of its picture. A rotated gradient turns with
        ''' the part; otherwise it stays level over the turned outline.
        ''' </summary>
        Private Sub DrawTurned(ByVal g As Graphics, ByVal local As GraphicsPath, ByVal rect As RectangleF, ByVal angle As Single, ByVal StartColor As Color, ByVal EndColor As Color, ByVal GradientMode As Integer, ByVal Rotated As Boolean, ByVal Picture As Image, ByVal Transparent As Boolean, ByVal TransColor As Color, ByVal BorderWidth As Integer, ByVal BorderColor As Color, ByVal ShadowWidth As Integer)
            Dim c As PointF = Center
            Using world As GraphicsPath = Turn(CType(local.Clone(), GraphicsPath), angle, c)
                DrawShadow(g, world, ShadowWidth)
                Dim state As GraphicsState = g.Save()
                If Rotated Then
                    g.TranslateTransform(c.X, c.Y)
                    g.RotateTransform(angle + 90)
                    DrawGradientPath(g, local, rect, StartColor, EndColor, GradientMode)
                Else
                    DrawGradientPath(g, world, world.GetBounds(), StartColor, EndColor, GradientMode)
                End If
                If Picture IsNot Nothing Then
                    If Not Rotated Then
                        g.TranslateTransform(c.X, c.Y)
                        g.RotateTransform(angle + 90)
                    End If
                    g.SetClip(local, CombineMode.Intersect)
                    DrawPicture(g, Picture, rect, True, Transparent, TransColor)
                End If
                g.Restore(state)
                DrawOutline(g, world, BorderWidth, BorderColor)
            End Using
        End Sub

        ''' <summary>The body: 1-Rectangle 2-Ellipse 3-RoundRec, 4..8 gears of 12, 24, 36, 72, 144 teeth.</summary>
        Private Function KnobPath(ByVal rect As RectangleF) As GraphicsPath
            Select Case m_KnobShape
                Case 0
                    Return Nothing
                Case 1
                    Return GetShapePath(0, rect)
                Case 2
                    Return GetShapePath(1, rect)
                Case 3
                    Return GetRoundRectanglePath(rect, Math.Min(rect.Width, rect.Height) / 2)
            End Select
            Dim teeth As Integer = New Integer() {12, 24, 36, 72, 144}(m_KnobShape - 4)
            Dim rx As Single = rect.Width / 2, ry As Single = rect.Height / 2
            Dim depth As Single = Math.Max(2.0F, Math.Min(rx, ry) * 0.1F) / Math.Min(rx, ry)
            Dim pts((teeth * 4) - 1) As PointF
            For i As Integer = 0 To teeth * 4 - 1
                Dim a As Double = (i \ 4 + New Double() {0, 0.15, 0.45, 0.6}(i Mod 4)) * 2 * Math.PI / teeth
                Dim k As Single = If(i Mod 4 = 1 OrElse i Mod 4 = 2, 1.0F, 1.0F - depth)
                pts(i) = New PointF(CSng(Math.Cos(a) * rx * k), CSng(Math.Sin(a) * ry * k))
            Next
            Dim path As New GraphicsPath()
            path.AddPolygon(pts)
            Return path
        End Function

        Private Sub DrawKnob(ByVal g As Graphics)
            Dim rect As New RectangleF(-m_KnobWidth / 2.0F, -m_KnobLength / 2.0F, m_KnobWidth, m_KnobLength)
            Dim path As GraphicsPath = KnobPath(rect)
            If path Is Nothing Then
                If m_KnobPicture Is Nothing Then Exit Sub
                path = GetShapePath(0, rect)
            End If
            DrawTurned(g, path, rect, ValueAngle(m_Value), m_KnobFillStartColor, m_KnobFillEndColor, m_KnobGradientMode, m_KnobGradientRotated, m_KnobPicture, m_KnobPictureTransparent, m_KnobPictureTransColor, m_KnobBorderWidth, m_KnobBorderColor, m_KnobShadowWidth)
            path.Dispose()
        End Sub

        ''' <summary>The mark: its outer end at MarkRadius, reaching MarkLength in towards the centre.</summary>
        Private Sub DrawMark(ByVal g As Graphics)
            Dim r As Single = CSng(m_MarkRadius * BaseRadius)
            Dim rect As New RectangleF(-m_MarkWidth / 2.0F, -r, m_MarkWidth, m_MarkLength)
            Dim path As GraphicsPath = GetMarkPath(m_MarkShape, rect)
            If path Is Nothing Then
                If m_MarkPicture Is Nothing Then Exit Sub
                path = GetShapePath(0, rect)
            End If
            DrawTurned(g, path, rect, ValueAngle(m_Value), m_MarkFillStartColor, m_MarkFillEndColor, m_MarkGradientMode, m_MarkGradientRotated, m_MarkPicture, m_MarkPictureTransparent, m_MarkPictureTransColor, m_MarkBorderWidth, m_MarkBorderColor, m_MarkShadowWidth)
            path.Dispose()
        End Sub

        ''' <summary>The rotor cap at the centre, RotorWidth across, with a sheen on one or two sides.</summary>
        Private Sub DrawRotor(ByVal g As Graphics)
            If Not m_RotorVisible Then Exit Sub
            Dim c As PointF = Center
            Dim d As Single = m_RotorWidth
            Dim rect As New RectangleF(c.X - d / 2, c.Y - d / 2, d, d)
            Using path As New GraphicsPath()
                path.AddEllipse(rect)
                DrawShadow(g, path, m_RotorShadowWidth)
                DrawGradientPath(g, path, rect, m_RotorFillStartColor, m_RotorFillEndColor, m_RotorGradientMode)
            End Using
            If m_RotorReflectionStyle >= 1 Then
                Dim top As New RectangleF(rect.X + d * 0.15F, rect.Y + d * 0.05F, d * 0.7F, d * 0.45F)
                Using br As New LinearGradientBrush(New RectangleF(top.X, top.Y - 1, top.Width, top.Height + 2), Color.FromArgb(180, Color.White), Color.FromArgb(0, Color.White), LinearGradientMode.Vertical)
                    g.FillEllipse(br, top)
                End Using
            End If
            If m_RotorReflectionStyle = 2 Then
                Dim bottom As New RectangleF(rect.X + d * 0.25F, rect.Y + d * 0.62F, d * 0.5F, d * 0.3F)
                Using br As New LinearGradientBrush(New RectangleF(bottom.X, bottom.Y - 1, bottom.Width, bottom.Height + 2), Color.FromArgb(0, Color.White), Color.FromArgb(110, Color.White), LinearGradientMode.Vertical)
                    g.FillEllipse(br, bottom)
                End Using
            End If
        End Sub

        Private Sub DrawDigital(ByVal g As Graphics)
            If Not m_DigitalVisible OrElse m_DigitalFont Is Nothing Then Exit Sub
            Dim s As String = Format(m_Value, m_DigitalFormat)
            Dim sz As SizeF = g.MeasureString(s, m_DigitalFont)
            Using br As New SolidBrush(m_DigitalColor)
                g.DrawString(s, m_DigitalFont, br, CSng(m_DigitalX * Width - sz.Width / 2), CSng(m_DigitalY * Height - sz.Height / 2))
            End Using
        End Sub

        ''' <summary>
        ''' A scale: Num + 1 tic lines from the item's StartAngle over its SpanAngle, turning the
        ''' knob's way; every MajorTicNum-th is a major tic, half as long again, with its value (Min
        ''' to Max) printed at NumberRadius. A tic's outer end is at Radius and it reaches Length in.
        ''' </summary>
        Private Sub DrawTic(ByVal g As Graphics, ByVal t As Design.TicItem)
            Dim c As PointF = Center
            Dim full As Single = BaseRadius
            Dim sign As Integer = If(m_Direction = DirectionType.Counterclockwise, -1, 1)
            Dim last As Integer = If(t.SpanAngle >= 360, t.Num - 1, t.Num)
            For i As Integer = 0 To last
                Dim f As Double = i / t.Num
                Dim a As Single = CSng(t.StartAngle + sign * f * t.SpanAngle)
                Dim major As Boolean = (i Mod t.MajorTicNum = 0)
                If Not major OrElse t.MajorTicVisible Then
                    Dim r As Single = CSng(t.Radius * full)
                    Dim len As Single = If(major, t.Length * 1.5F, t.Length)
                    Using path As GraphicsPath = GetMarkPath(t.Shape, New RectangleF(-t.Width / 2.0F, -r, t.Width, len))
                        If path IsNot Nothing Then
                            Turn(path, a, c)
                            DrawShadow(g, path, t.ShadowWidth)
                            DrawGradientPath(g, path, path.GetBounds(), t.FillStartColor, t.FillEndColor, t.GradientMode)
                            DrawOutline(g, path, t.BorderWidth, t.BorderColor)
                        End If
                    End Using
                End If
                If major AndAlso t.Numerical AndAlso t.NumberFont IsNot Nothing Then
                    Dim s As String = Format(t.Min + f * (t.Max - t.Min), t.NumberFormat)
                    Dim sz As SizeF = g.MeasureString(s, t.NumberFont)
                    Dim nr As Double = t.NumberRadius * full
                    Dim state As GraphicsState = g.Save()
                    g.TranslateTransform(CSng(c.X + nr * Math.Cos(a * Math.PI / 180)), CSng(c.Y + nr * Math.Sin(a * Math.PI / 180)))
                    If t.NumberRotateEnabled Then g.RotateTransform(a + 90)
                    Using br As New SolidBrush(t.NumberColor)
                        g.DrawString(s, t.NumberFont, br, -sz.Width / 2, -sz.Height / 2)
                    End Using
                    g.Restore(state)
                End If
            Next
        End Sub

        ''' <summary>A band from StartAngle clockwise over SpanAngle, its outer edge at Radius, its width growing from StartWidth to EndWidth.</summary>
        Private Sub DrawAnnular(ByVal g As Graphics, ByVal a As Design.AnnularItem)
            Dim c As PointF = Center
            Dim r As Single = CSng(a.Radius * BaseRadius)
            Dim steps As Integer = Math.Max(2, CInt(a.SpanAngle / 3))
            Dim outer(steps) As PointF, inner(steps) As PointF
            For i As Integer = 0 To steps
                Dim f As Double = i / steps
                Dim ang As Double = (a.StartAngle + f * a.SpanAngle) * Math.PI / 180
                Dim ri As Double = Math.Max(0, r - (a.StartWidth + f * (a.EndWidth - a.StartWidth)))
                outer(i) = New PointF(CSng(c.X + r * Math.Cos(ang)), CSng(c.Y + r * Math.Sin(ang)))
                inner(steps - i) = New PointF(CSng(c.X + ri * Math.Cos(ang)), CSng(c.Y + ri * Math.Sin(ang)))
            Next
            Using path As New GraphicsPath()
                path.AddLines(outer)
                path.AddLines(inner)
                path.CloseFigure()
                DrawShadow(g, path, a.ShadowWidth)
                DrawGradientPath(g, path, path.GetBounds(), a.FillStartColor, a.FillEndColor, a.GradientMode)
                DrawOutline(g, path, a.BorderWidth, a.BorderColor)
            End Using
        End Sub
#End Region

#Region "Mouse"
        Private m_Dragging As Boolean
        Private m_DragAngle As Double
        Private m_DragValue As Double

        Private Function PointAngle(ByVal x As Integer, ByVal y As Integer) As Double
            Dim c As PointF = Center
            Return Math.Atan2(y - c.Y, x - c.X) * 180 / Math.PI
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If m_MouseControl <> MouseControlType.Relative OrElse e.Button <> MouseButtons.Left Then Exit Sub
            m_Dragging = True
            m_DragAngle = PointAngle(e.X, e.Y)
            m_DragValue = m_Value
        End Sub

        ''' <summary>
        ''' A drag turns the knob by the angle the pointer sweeps round the centre: a whole turn
        ''' adds ValuePerTurn (clockwise, or counterclockwise with Direction 1). The value stops at
        ''' Min and Max and, with SnapEnabled, goes to the nearest multiple of SnapValue.
        ''' </summary>
        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Not m_Dragging Then Exit Sub
            Dim a As Double = PointAngle(e.X, e.Y)
            Dim d As Double = a - m_DragAngle
            If d > 180 Then d -= 360
            If d < -180 Then d += 360
            m_DragAngle = a
            If m_Direction = DirectionType.Counterclockwise Then d = -d
            m_DragValue = Math.Min(Math.Max(m_DragValue + d / 360 * m_ValuePerTurn, m_Min), m_Max)
            Dim v As Double = m_DragValue
            If m_SnapEnabled Then v = Math.Min(Math.Max(Math.Round(v / m_SnapValue) * m_SnapValue, m_Min), m_Max)
            If v = m_Value Then Exit Sub
            m_Value = v
            If m_AutoRedraw Then cstRedrawDynamic()
            RaiseEvent cstKnobTurn()
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            m_Dragging = False
        End Sub
#End Region

    End Class

End Namespace
