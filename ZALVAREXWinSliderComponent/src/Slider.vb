Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports ZALVAREX.Win.SliderComponent.Design

''' <summary>
''' A linear slider: a bar from BarStart to BarStop, lit up to Value, with tics, a knob at Value
''' that the mouse can drag, a digital readout and captions, over a background with a border.
''' Positions along the bar are fractions of the length inside the border; Inner and Outer values
''' are fractions of the breadth, counted from the top when Orientation is 0-Horizontal and from
''' the right when it is 1-Vertical. Direction 0-Forward runs left to right or top to bottom,
''' 1-Backward the other way.
''' </summary>
<Designer(GetType(SliderDesigner))> _
<Editor(GetType(SliderComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
<DefaultEvent("cstKnobChanged")> _
<DefaultProperty("Value")> _
Public Class Slider
    Inherits System.Windows.Forms.UserControl

    ''' <summary>Raised while the mouse drags the knob, each time the value changes.</summary>
    Public Event cstKnobSlide()
    ''' <summary>Raised when the mouse lets the knob go.</summary>
    Public Event cstKnobChanged()

    Private m_Min As Double = 0
    Private m_Max As Double = 10
    Private m_Value As Double = 0
    Private m_SnapValue As Double = 1
    Private m_AutoRedraw As Boolean = True
    Private m_BackPicture As Image = Nothing
    Private m_BarOnPicture As Image = Nothing
    Private m_BarOffPicture As Image = Nothing
    Private m_KnobPicture As Image = Nothing
    Private m_DigitalFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Private m_Tics As New TicItemCollection()
    Private m_Captions As New CaptionItemCollection()
    Private m_Orientation As Integer = 0
    Private m_Direction As Integer = 0
    Private m_MouseControl As Integer = 1
    Private m_SnapEnabled As Boolean = False
    Private m_BackFillStartColor As Color = Color.White
    Private m_BackFillEndColor As Color = Color.Gray
    Private m_BackGradientMode As Integer = 2
    Private m_OutLineWidth As Integer = 2
    Private m_InLineWidth As Integer = 1
    Private m_BorderWidth As Integer = 6
    Private m_OutLineStyle As Integer = 2
    Private m_InLineStyle As Integer = 1
    Private m_BorderLight As Color = Color.LightGray
    Private m_BorderShadow As Color = Color.Black
    Private m_BorderColor As Color = Color.DarkGray
    Private m_BorderShape As Integer = 2
    Private m_BorderMode As Integer = 2
    Private m_BorderGradientMode As Integer = 2
    Private m_GraphicSmooth As Integer = 1
    Private m_Effect As Integer = 0
    Private m_BarInner As Double = 0.4
    Private m_BarOuter As Double = 0.6
    Private m_BarStart As Double = 0.1
    Private m_BarStop As Double = 0.9
    Private m_BarShape As Integer = 1
    Private m_BarStyle As Integer = 0
    Private m_BarOnEnabled As Boolean = True
    Private m_BarOnLibrary As Integer = 0
    Private m_BarOffLibrary As Integer = 0
    Private m_BarOnColor As Color = Color.Red
    Private m_BarOffColor As Color = Color.Black
    Private m_BarPictureTransparent As Boolean = False
    Private m_BarPictureTransColor As Color = Color.Blue
    Private m_BarBorderWidth As Integer = 1
    Private m_BarBorderColor As Color = Color.Black
    Private m_KnobLibrary As Integer = 0
    Private m_KnobShape As Integer = 3
    Private m_KnobInner As Double = 0.1
    Private m_KnobOuter As Double = 0.9
    Private m_KnobWidth As Integer = 20
    Private m_KnobFillStartColor As Color = Color.Red
    Private m_KnobFillEndColor As Color = Color.Black
    Private m_KnobGradientMode As Integer = 6
    Private m_KnobPictureTransparent As Boolean = True
    Private m_KnobPictureTransColor As Color = Color.Blue
    Private m_KnobBorderWidth As Integer = 1
    Private m_KnobBorderColor As Color = Color.Black
    Private m_KnobShadowWidth As Integer = 0
    Private m_DigitalX As Double = 0.5
    Private m_DigitalY As Double = 0.5
    Private m_DigitalColor As Color = Color.Black
    Private m_DigitalStyle As Integer = 0
    Private m_DigitalFormat As String = "#0.00"

    ' The background, border and tics, drawn by cstRedraw; Value only moves what is drawn over it.
    Private m_StaticImage As Bitmap = Nothing
    Private m_Dragging As Boolean = False
    Private m_DragStartAlong As Single
    Private m_DragStartValue As Double

    ' The built-in pictures of the bar (1..10) and knob (1..28) libraries.
    Private Shared m_Library As New System.Resources.ResourceManager(GetType(Slider))

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Me.Name = "Slider"
        Me.Size = New Size(60, 200)
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso m_StaticImage IsNot Nothing Then
            m_StaticImage.Dispose()
            m_StaticImage = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Value "
    <DefaultValue(0.0)> _
    Public Property Min() As Double
        Get
            Return m_Min
        End Get
        Set(ByVal Value As Double)
            If m_Min = Value Then Exit Property
            m_Min = Value
            m_Value = Limit(m_Value)
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(10.0)> _
    Public Property Max() As Double
        Get
            Return m_Max
        End Get
        Set(ByVal Value As Double)
            If m_Max = Value Then Exit Property
            m_Max = Value
            m_Value = Limit(m_Value)
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>The knob's value; one outside Min..Max is refused and the old value stays.</summary>
    <DefaultValue(0.0)> _
    Public Property Value() As Double
        Get
            Return m_Value
        End Get
        Set(ByVal Value As Double)
            If m_Value = Value Then Exit Property
            If Value <> Limit(Value) Then Exit Property
            m_Value = Value
            If m_AutoRedraw Then cstRedrawDynamic()
        End Set
    End Property

    ''' <summary>The step the dragged knob snaps to when SnapEnabled; it must be above 0.</summary>
    <DefaultValue(1.0)> _
    Public Property SnapValue() As Double
        Get
            Return m_SnapValue
        End Get
        Set(ByVal Value As Double)
            If m_SnapValue = Value Then Exit Property
            If Value <= 0 Then Exit Property
            m_SnapValue = Value
        End Set
    End Property

    ''' <summary>True redraws on each property set; False leaves it to cstRedraw and cstRedrawDynamic.</summary>
    <DefaultValue(True)> _
    Public Property AutoRedraw() As Boolean
        Get
            Return m_AutoRedraw
        End Get
        Set(ByVal Value As Boolean)
            If m_AutoRedraw = Value Then Exit Property
            m_AutoRedraw = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property
#End Region

#Region " Pictures, font and collections "
    Public Property BackPicture() As Image
        Get
            Return m_BackPicture
        End Get
        Set(ByVal Value As Image)
            m_BackPicture = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>The picture of the lit part: the library's picture while BarOnLibrary is above 0.</summary>
    Public Property BarOnPicture() As Image
        Get
            If m_BarOnLibrary > 0 Then Return LibraryPicture("Bar", m_BarOnLibrary)
            Return m_BarOnPicture
        End Get
        Set(ByVal Value As Image)
            m_BarOnPicture = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BarOffPicture() As Image
        Get
            If m_BarOffLibrary > 0 Then Return LibraryPicture("Bar", m_BarOffLibrary)
            Return m_BarOffPicture
        End Get
        Set(ByVal Value As Image)
            m_BarOffPicture = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    ''' <summary>The knob's picture, drawn instead of its shape: the library's while KnobLibrary is above 0.</summary>
    Public Property KnobPicture() As Image
        Get
            If m_KnobLibrary > 0 Then Return LibraryPicture("Knob", m_KnobLibrary)
            Return m_KnobPicture
        End Get
        Set(ByVal Value As Image)
            m_KnobPicture = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property DigitalFont() As Font
        Get
            Return m_DigitalFont
        End Get
        Set(ByVal Value As Font)
            m_DigitalFont = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <Editor(GetType(System.ComponentModel.Design.CollectionEditor), GetType(UITypeEditor)), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tics() As TicItemCollection
        Get
            Return m_Tics
        End Get
    End Property

    <Editor(GetType(System.ComponentModel.Design.CollectionEditor), GetType(UITypeEditor)), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Captions() As CaptionItemCollection
        Get
            Return m_Captions
        End Get
    End Property
#End Region

#Region " General "

    <DefaultValue(0)> _
    Public Property Orientation() As Integer
        Get
            Return m_Orientation
        End Get
        Set(ByVal Value As Integer)
            If m_Orientation = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_Orientation = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property Direction() As Integer
        Get
            Return m_Direction
        End Get
        Set(ByVal Value As Integer)
            If m_Direction = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_Direction = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property MouseControl() As Integer
        Get
            Return m_MouseControl
        End Get
        Set(ByVal Value As Integer)
            If m_MouseControl = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_MouseControl = Value
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property SnapEnabled() As Boolean
        Get
            Return m_SnapEnabled
        End Get
        Set(ByVal Value As Boolean)
            If m_SnapEnabled = Value Then Exit Property
            m_SnapEnabled = Value
        End Set
    End Property

#End Region

#Region " Background and border "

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

    <DefaultValue(2)> _
    Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BackGradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            m_BackGradientMode = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(2)> _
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

    <DefaultValue(1)> _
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

    <DefaultValue(6)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Exit Property
            If Value < 0 Or Value > 100 Then Exit Property
            m_BorderWidth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(2)> _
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

    <DefaultValue(1)> _
    Public Property InLineStyle() As Integer
        Get
            Return m_InLineStyle
        End Get
        Set(ByVal Value As Integer)
            If m_InLineStyle = Value Then Exit Property
            If Value < 1 Or Value > 2 Then Exit Property
            m_InLineStyle = Value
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

    <DefaultValue(2)> _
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

    Public Property BorderMode() As Integer
        Get
            Return m_BorderMode
        End Get
        Set(ByVal Value As Integer)
            If m_BorderMode = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderMode = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(2)> _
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

    <DefaultValue(1)> _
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

#End Region

#Region " Bar "

    <DefaultValue(0.4)> _
    Public Property BarInner() As Double
        Get
            Return m_BarInner
        End Get
        Set(ByVal Value As Double)
            If m_BarInner = Value Then Exit Property
            If Value < 0 Or Value > 1.5 Then Exit Property
            m_BarInner = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0.6)> _
    Public Property BarOuter() As Double
        Get
            Return m_BarOuter
        End Get
        Set(ByVal Value As Double)
            If m_BarOuter = Value Then Exit Property
            If Value < 0 Or Value > 1.5 Then Exit Property
            m_BarOuter = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0.1)> _
    Public Property BarStart() As Double
        Get
            Return m_BarStart
        End Get
        Set(ByVal Value As Double)
            If m_BarStart = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_BarStart = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0.9)> _
    Public Property BarStop() As Double
        Get
            Return m_BarStop
        End Get
        Set(ByVal Value As Double)
            If m_BarStop = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_BarStop = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property BarShape() As Integer
        Get
            Return m_BarShape
        End Get
        Set(ByVal Value As Integer)
            If m_BarShape = Value Then Exit Property
            If Value < 0 Or Value > 5 Then Exit Property
            m_BarShape = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property BarStyle() As Integer
        Get
            Return m_BarStyle
        End Get
        Set(ByVal Value As Integer)
            If m_BarStyle = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_BarStyle = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(True)> _
    Public Property BarOnEnabled() As Boolean
        Get
            Return m_BarOnEnabled
        End Get
        Set(ByVal Value As Boolean)
            If m_BarOnEnabled = Value Then Exit Property
            m_BarOnEnabled = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property BarOnLibrary() As Integer
        Get
            Return m_BarOnLibrary
        End Get
        Set(ByVal Value As Integer)
            If m_BarOnLibrary = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_BarOnLibrary = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property BarOffLibrary() As Integer
        Get
            Return m_BarOffLibrary
        End Get
        Set(ByVal Value As Integer)
            If m_BarOffLibrary = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_BarOffLibrary = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BarOnColor() As Color
        Get
            Return m_BarOnColor
        End Get
        Set(ByVal Value As Color)
            If m_BarOnColor = Value Then Exit Property
            m_BarOnColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BarOffColor() As Color
        Get
            Return m_BarOffColor
        End Get
        Set(ByVal Value As Color)
            If m_BarOffColor = Value Then Exit Property
            m_BarOffColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property BarPictureTransparent() As Boolean
        Get
            Return m_BarPictureTransparent
        End Get
        Set(ByVal Value As Boolean)
            If m_BarPictureTransparent = Value Then Exit Property
            m_BarPictureTransparent = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BarPictureTransColor() As Color
        Get
            Return m_BarPictureTransColor
        End Get
        Set(ByVal Value As Color)
            If m_BarPictureTransColor = Value Then Exit Property
            m_BarPictureTransColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property BarBorderWidth() As Integer
        Get
            Return m_BarBorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BarBorderWidth = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_BarBorderWidth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property BarBorderColor() As Color
        Get
            Return m_BarBorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BarBorderColor = Value Then Exit Property
            m_BarBorderColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

#End Region

#Region " Knob "

    <DefaultValue(0)> _
    Public Property KnobLibrary() As Integer
        Get
            Return m_KnobLibrary
        End Get
        Set(ByVal Value As Integer)
            If m_KnobLibrary = Value Then Exit Property
            If Value < 0 Or Value > 28 Then Exit Property
            m_KnobLibrary = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(3)> _
    Public Property KnobShape() As Integer
        Get
            Return m_KnobShape
        End Get
        Set(ByVal Value As Integer)
            If m_KnobShape = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            m_KnobShape = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0.1)> _
    Public Property KnobInner() As Double
        Get
            Return m_KnobInner
        End Get
        Set(ByVal Value As Double)
            If m_KnobInner = Value Then Exit Property
            If Value < 0 Or Value > 1.5 Then Exit Property
            m_KnobInner = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0.9)> _
    Public Property KnobOuter() As Double
        Get
            Return m_KnobOuter
        End Get
        Set(ByVal Value As Double)
            If m_KnobOuter = Value Then Exit Property
            If Value < 0 Or Value > 1.5 Then Exit Property
            m_KnobOuter = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(20)> _
    Public Property KnobWidth() As Integer
        Get
            Return m_KnobWidth
        End Get
        Set(ByVal Value As Integer)
            If m_KnobWidth = Value Then Exit Property
            If Value < 0 Or Value > 100 Then Exit Property
            m_KnobWidth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property KnobFillStartColor() As Color
        Get
            Return m_KnobFillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_KnobFillStartColor = Value Then Exit Property
            m_KnobFillStartColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property KnobFillEndColor() As Color
        Get
            Return m_KnobFillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_KnobFillEndColor = Value Then Exit Property
            m_KnobFillEndColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(6)> _
    Public Property KnobGradientMode() As Integer
        Get
            Return m_KnobGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_KnobGradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            m_KnobGradientMode = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(True)> _
    Public Property KnobPictureTransparent() As Boolean
        Get
            Return m_KnobPictureTransparent
        End Get
        Set(ByVal Value As Boolean)
            If m_KnobPictureTransparent = Value Then Exit Property
            m_KnobPictureTransparent = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property KnobPictureTransColor() As Color
        Get
            Return m_KnobPictureTransColor
        End Get
        Set(ByVal Value As Color)
            If m_KnobPictureTransColor = Value Then Exit Property
            m_KnobPictureTransColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property KnobBorderWidth() As Integer
        Get
            Return m_KnobBorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_KnobBorderWidth = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_KnobBorderWidth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property KnobBorderColor() As Color
        Get
            Return m_KnobBorderColor
        End Get
        Set(ByVal Value As Color)
            If m_KnobBorderColor = Value Then Exit Property
            m_KnobBorderColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property KnobShadowWidth() As Integer
        Get
            Return m_KnobShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_KnobShadowWidth = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_KnobShadowWidth = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

#End Region

#Region " Digital value "

    <DefaultValue(0.5)> _
    Public Property DigitalX() As Double
        Get
            Return m_DigitalX
        End Get
        Set(ByVal Value As Double)
            If m_DigitalX = Value Then Exit Property
            If Value < -0.5 Or Value > 1.5 Then Exit Property
            m_DigitalX = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property DigitalY() As Double
        Get
            Return m_DigitalY
        End Get
        Set(ByVal Value As Double)
            If m_DigitalY = Value Then Exit Property
            If Value < -0.5 Or Value > 1.5 Then Exit Property
            m_DigitalY = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    Public Property DigitalColor() As Color
        Get
            Return m_DigitalColor
        End Get
        Set(ByVal Value As Color)
            If m_DigitalColor = Value Then Exit Property
            m_DigitalColor = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property DigitalStyle() As Integer
        Get
            Return m_DigitalStyle
        End Get
        Set(ByVal Value As Integer)
            If m_DigitalStyle = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_DigitalStyle = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

    <DefaultValue("#0.00")> _
    Public Property DigitalFormat() As String
        Get
            Return m_DigitalFormat
        End Get
        Set(ByVal Value As String)
            If m_DigitalFormat = Value Then Exit Property
            m_DigitalFormat = Value
            If m_AutoRedraw Then cstRedraw()
        End Set
    End Property

#End Region

#Region " Redraw "
    ''' <summary>Redraws everything: the background, border and tics, then the moving parts.</summary>
    Public Sub cstRedraw()
        If m_StaticImage IsNot Nothing Then
            m_StaticImage.Dispose()
            m_StaticImage = Nothing
        End If
        Invalidate()
    End Sub

    ''' <summary>Redraws only what Value moves (bar, knob, digital value) over the last background.</summary>
    Public Sub cstRedrawDynamic()
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        If m_StaticImage Is Nothing OrElse m_StaticImage.Width <> Math.Max(1, Width) OrElse m_StaticImage.Height <> Math.Max(1, Height) Then DrawStatic()
        e.Graphics.DrawImageUnscaled(m_StaticImage, 0, 0)
        SetSmoothing(e.Graphics, m_GraphicSmooth)
        DrawDynamic(e.Graphics)
    End Sub

    Private Sub DrawStatic()
        If m_StaticImage IsNot Nothing Then m_StaticImage.Dispose()
        m_StaticImage = New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
        Using g As Graphics = Graphics.FromImage(m_StaticImage)
            SetSmoothing(g, m_GraphicSmooth)
            g.Clear(Me.BackColor)
            Using inner As GraphicsPath = DrawBorder(g, New RectangleF(0, 0, Width - 1, Height - 1), m_BorderShape, m_BorderMode, m_BorderGradientMode, m_BorderColor, m_BorderLight, m_BorderShadow, m_BorderWidth, m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth)
                DrawBackground(g, inner, m_BackFillStartColor, m_BackFillEndColor, m_BackGradientMode, m_BackPicture)
            End Using
            DrawTics(g)
        End Using
    End Sub

    Private Sub DrawDynamic(ByVal g As Graphics)
        DrawBar(g)
        DrawKnob(g)
        DrawDigital(g)
        PrintCaptions(g, m_Captions)
        If m_Effect = 1 Then
            Using inner As GraphicsPath = GetShapePath(m_BorderShape, GetInnerRect())
                DrawGlassEffect(g, inner)
            End Using
        End If
    End Sub
#End Region

#Region " Geometry "
    ''' <summary>The area inside the border ring, as Painter.DrawBorder leaves it.</summary>
    Private Function GetInnerRect() As RectangleF
        Dim w As Single = If(m_BorderMode = 0, 0, m_BorderWidth)
        Return New RectangleF(w, w, Math.Max(1, Width - 1 - 2 * w), Math.Max(1, Height - 1 - 2 * w))
    End Function

    Private Function GetLength(ByVal r As RectangleF) As Single
        Return If(m_Orientation = OrientationType.Vertical, r.Height, r.Width)
    End Function

    Private Function GetBreadth(ByVal r As RectangleF) As Single
        Return If(m_Orientation = OrientationType.Vertical, r.Width, r.Height)
    End Function

    ''' <summary>
    ''' Maps the slider's own frame (x along the bar from its start, y across from its outer
    ''' side) onto the control, as Orientation and Direction say.
    ''' </summary>
    Private Function GetMatrix(ByVal r As RectangleF) As Matrix
        If m_Orientation = OrientationType.Vertical Then
            If m_Direction = 1 Then Return New Matrix(0, -1, -1, 0, r.Right, r.Bottom)
            Return New Matrix(0, 1, -1, 0, r.Right, r.Top)
        End If
        If m_Direction = 1 Then Return New Matrix(-1, 0, 0, 1, r.Right, r.Top)
        Return New Matrix(1, 0, 0, 1, r.Left, r.Top)
    End Function

    Private Function Limit(ByVal v As Double) As Double
        Return Math.Max(Math.Min(m_Min, m_Max), Math.Min(Math.Max(m_Min, m_Max), v))
    End Function

    ''' <summary>Where along the bar a value lies.</summary>
    Private Function ValueToAlong(ByVal v As Double, ByVal r As RectangleF) As Single
        Dim a0 As Double = m_BarStart * GetLength(r), a1 As Double = m_BarStop * GetLength(r)
        If m_Max = m_Min Then Return CSng(a0)
        Return CSng(a0 + (v - m_Min) / (m_Max - m_Min) * (a1 - a0))
    End Function

    ''' <summary>The value at a place along the bar, not limited to Min..Max.</summary>
    Private Function AlongToValue(ByVal a As Single, ByVal r As RectangleF) As Double
        Dim a0 As Double = m_BarStart * GetLength(r), a1 As Double = m_BarStop * GetLength(r)
        If a1 = a0 Then Return m_Min
        Return m_Min + (a - a0) / (a1 - a0) * (m_Max - m_Min)
    End Function

    ''' <summary>How far along the bar a point of the control lies.</summary>
    Private Function PointToAlong(ByVal p As Point) As Single
        Using m As Matrix = GetMatrix(GetInnerRect())
            m.Invert()
            Dim pts() As PointF = {New PointF(p.X, p.Y)}
            m.TransformPoints(pts)
            Return pts(0).X
        End Using
    End Function

    ''' <summary>The point of the control for a place in the slider's own frame.</summary>
    Private Function ToControl(ByVal m As Matrix, ByVal a As Single, ByVal c As Single) As PointF
        Dim pts() As PointF = {New PointF(a, c)}
        m.TransformPoints(pts)
        Return pts(0)
    End Function

    ''' <summary>A rectangle of the slider's own frame, as it lies on the control.</summary>
    Private Function ToControl(ByVal m As Matrix, ByVal rc As RectangleF) As RectangleF
        Dim p1 As PointF = ToControl(m, rc.Left, rc.Top), p2 As PointF = ToControl(m, rc.Right, rc.Bottom)
        Return RectangleF.FromLTRB(Math.Min(p1.X, p2.X), Math.Min(p1.Y, p2.Y), Math.Max(p1.X, p2.X), Math.Max(p1.Y, p2.Y))
    End Function

    ''' <summary>The symbol shapes of knob and tics (0-None 1-Rectangle 2-Ellipse 3-Triangle 4-Diamond 5-Trapezoid 6-Wedge 7-Star) as Painter's marks.</summary>
    Private Function SymbolPath(ByVal Shape As Integer, ByVal rc As RectangleF) As GraphicsPath
        Return GetMarkPath(New Integer() {0, 1, 3, 4, 2, 6, 8, 10}(Shape), rc)
    End Function

    Private Function LibraryPicture(ByVal Kind As String, ByVal Index As Integer) As Image
        Return CType(m_Library.GetObject(Kind & Index), Image)
    End Function
#End Region

#Region " Drawing "
    ''' <summary>
    ''' Each tic item puts Num + 1 tics from StartValue to StopValue; every MajorTicNum-th is a
    ''' major tic, which MajorTicVisible can hide and which carries its number (MinNumber to
    ''' MaxNumber) when Numerical. Minor tics are half as wide.
    ''' </summary>
    Private Sub DrawTics(ByVal g As Graphics)
        Dim r As RectangleF = GetInnerRect()
        Dim b As Single = GetBreadth(r)
        Using m As Matrix = GetMatrix(r)
            For Each t As TicItem In m_Tics
                Dim c0 As Single = CSng(Math.Min(t.Inner, t.Outer) * b), c1 As Single = CSng(Math.Max(t.Inner, t.Outer) * b)
                For i As Integer = 0 To t.Num
                    Dim a As Single = ValueToAlong(t.StartValue + (t.StopValue - t.StartValue) * i / t.Num, r)
                    Dim major As Boolean = (i Mod t.MajorTicNum = 0)
                    If t.Shape > 0 AndAlso (t.MajorTicVisible OrElse Not major) Then
                        Dim w As Single = If(major, t.Width, t.Width / 2.0F)
                        Using path As GraphicsPath = SymbolPath(t.Shape, New RectangleF(a - w / 2, c0, w, Math.Max(1, c1 - c0)))
                            path.Transform(m)
                            DrawShape(g, path, t.FillStartColor, t.FillEndColor, t.GradientMode, t.BorderWidth, t.BorderColor, t.ShadowWidth)
                        End Using
                    End If
                    If major AndAlso t.Numerical AndAlso t.NumberFont IsNot Nothing Then
                        DrawCenteredText(g, FormatNumber(t.MinNumber + (t.MaxNumber - t.MinNumber) * i / t.Num, t.NumberFormat), t.NumberFont, t.NumberColor, ToControl(m, a, CSng(t.NumberPosition * b)))
                    End If
                Next
            Next
        End Using
    End Sub

    ''' <summary>A number in a numeric format, or as a date and time (OLE date) where the format is one.</summary>
    Private Shared Function FormatNumber(ByVal Number As Double, ByVal NumberFormat As String) As String
        If NumberFormat.IndexOfAny("0#".ToCharArray()) < 0 AndAlso NumberFormat.IndexOfAny("yMdHhms".ToCharArray()) >= 0 Then
            Return Format(DateTime.FromOADate(Number), NumberFormat)
        End If
        Return Format(Number, NumberFormat)
    End Function

    ''' <summary>The bar's outline in the slider's own frame: 1-Rectangle 2-Ellipse 3-RoundRect 4-Triangle 5-Thermometer.</summary>
    Private Function GetBarPath(ByVal rc As RectangleF) As GraphicsPath
        Dim path As New GraphicsPath()
        Dim t As Single = rc.Height, cy As Single = rc.Top + rc.Height / 2
        Select Case m_BarShape
            Case 2
                path.AddEllipse(rc)
            Case 3
                Return GetRoundRectanglePath(rc, t / 4)
            Case 4
                ' Narrow at the start, as wide as the bar at the stop.
                path.AddPolygon(New PointF() {New PointF(rc.Left, cy), New PointF(rc.Right, rc.Top), New PointF(rc.Right, rc.Bottom)})
            Case 5
                ' A bulb twice the bar's breadth at the start, then a tube with a round end.
                path.AddArc(rc.Left - t, cy - t, 2 * t, 2 * t, 30, 300)
                path.AddArc(rc.Right - t, rc.Top, t, t, 270, 180)
                path.CloseFigure()
            Case Else
                path.AddRectangle(rc)
        End Select
        Return path
    End Function

    ''' <summary>
    ''' The bar from BarStart to BarStop between BarInner and BarOuter: the on colour and picture
    ''' up to Value (when BarOnEnabled), the off ones beyond, then BarStyle's light and shade and
    ''' the border.
    ''' </summary>
    Private Sub DrawBar(ByVal g As Graphics)
        If m_BarShape = 0 Then Exit Sub
        Dim r As RectangleF = GetInnerRect()
        Dim l As Single = GetLength(r), b As Single = GetBreadth(r)
        Dim a0 As Single = CSng(Math.Min(m_BarStart, m_BarStop) * l), a1 As Single = CSng(Math.Max(m_BarStart, m_BarStop) * l)
        Dim c0 As Single = CSng(Math.Min(m_BarInner, m_BarOuter) * b), c1 As Single = CSng(Math.Max(m_BarInner, m_BarOuter) * b)
        If a1 - a0 < 1 OrElse c1 - c0 < 1 Then Exit Sub
        Dim av As Single = ValueToAlong(m_Value, r)
        Using m As Matrix = GetMatrix(r), bar As GraphicsPath = GetBarPath(New RectangleF(a0, c0, a1 - a0, c1 - c0)), onPart As New GraphicsPath(), offPart As New GraphicsPath()
            onPart.AddRectangle(New RectangleF(-l, -b, av + l, 3 * b))
            offPart.AddRectangle(New RectangleF(av, -b, 2 * l, 3 * b))
            bar.Transform(m)
            onPart.Transform(m)
            offPart.Transform(m)
            Dim onPicture As Image = BarOnPicture, offPicture As Image = BarOffPicture
            FillBarPart(g, bar, offPart, m_BarOffColor, offPicture)
            If m_BarOnEnabled Then
                FillBarPart(g, bar, onPart, m_BarOnColor, onPicture)
            Else
                FillBarPart(g, bar, onPart, m_BarOffColor, offPicture)
            End If
            If m_BarOnLibrary > 0 AndAlso onPicture IsNot Nothing Then onPicture.Dispose()
            If m_BarOffLibrary > 0 AndAlso offPicture IsNot Nothing Then offPicture.Dispose()
            If m_BarStyle > 0 Then
                ' 1-Raised: light on the outer side, shade on the inner; 2-Lowed the reverse.
                Dim light As Color = Color.FromArgb(110, Color.White), shade As Color = Color.FromArgb(110, Color.Black)
                Using br As New LinearGradientBrush(ToControl(m, a0, c0 - 1), ToControl(m, a0, c1 + 1), If(m_BarStyle = 1, light, shade), If(m_BarStyle = 1, shade, light))
                    g.FillPath(br, bar)
                End Using
            End If
            If m_BarBorderWidth > 0 Then
                Using pen As New Pen(m_BarBorderColor, m_BarBorderWidth)
                    g.DrawPath(pen, bar)
                End Using
            End If
        End Using
    End Sub

    Private Sub FillBarPart(ByVal g As Graphics, ByVal bar As GraphicsPath, ByVal part As GraphicsPath, ByVal PartColor As Color, ByVal Picture As Image)
        Dim old As Region = g.Clip
        g.SetClip(part, CombineMode.Intersect)
        Using br As New SolidBrush(PartColor)
            g.FillPath(br, bar)
        End Using
        If Picture IsNot Nothing Then
            g.SetClip(bar, CombineMode.Intersect)
            DrawPicture(g, Picture, bar.GetBounds(), True, m_BarPictureTransparent, m_BarPictureTransColor)
        End If
        g.Clip = old
    End Sub

    ''' <summary>The knob at Value, KnobWidth pixels along the bar and from KnobInner to KnobOuter across: its picture, or else its shape.</summary>
    Private Sub DrawKnob(ByVal g As Graphics)
        Dim r As RectangleF = GetInnerRect()
        Dim b As Single = GetBreadth(r)
        Dim av As Single = ValueToAlong(m_Value, r)
        Dim c0 As Single = CSng(Math.Min(m_KnobInner, m_KnobOuter) * b), c1 As Single = CSng(Math.Max(m_KnobInner, m_KnobOuter) * b)
        Dim rc As New RectangleF(av - m_KnobWidth / 2.0F, c0, Math.Max(1, m_KnobWidth), Math.Max(1, c1 - c0))
        Using m As Matrix = GetMatrix(r)
            Dim picture As Image = KnobPicture
            If picture IsNot Nothing Then
                DrawPicture(g, picture, ToControl(m, rc), True, m_KnobPictureTransparent, m_KnobPictureTransColor)
                If m_KnobLibrary > 0 Then picture.Dispose()
            ElseIf m_KnobShape > 0 Then
                Using path As GraphicsPath = SymbolPath(m_KnobShape, rc)
                    path.Transform(m)
                    DrawShape(g, path, m_KnobFillStartColor, m_KnobFillEndColor, m_KnobGradientMode, m_KnobBorderWidth, m_KnobBorderColor, m_KnobShadowWidth)
                End Using
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The value in DigitalFormat: 1-Fixed centred at DigitalX, DigitalY (fractions of the
    ''' control); 2-Floating beside the knob, at DigitalY across a horizontal slider or DigitalX
    ''' across a vertical one.
    ''' </summary>
    Private Sub DrawDigital(ByVal g As Graphics)
        If m_DigitalStyle = 0 OrElse m_DigitalFont Is Nothing Then Exit Sub
        Dim center As New PointF(CSng(m_DigitalX * Width), CSng(m_DigitalY * Height))
        If m_DigitalStyle = 2 Then
            Dim r As RectangleF = GetInnerRect()
            Using m As Matrix = GetMatrix(r)
                Dim knob As PointF = ToControl(m, ValueToAlong(m_Value, r), 0)
                If m_Orientation = OrientationType.Vertical Then center.Y = knob.Y Else center.X = knob.X
            End Using
        End If
        DrawCenteredText(g, Format(m_Value, m_DigitalFormat), m_DigitalFont, m_DigitalColor, center)
    End Sub
#End Region

#Region " Mouse "
    ''' <summary>
    ''' MouseControl 1-Relative: the knob follows the mouse's movement from where it was pressed;
    ''' 2-SnapTo: the knob jumps to the mouse. 0-None takes no mouse.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)
        If m_MouseControl = 0 OrElse e.Button <> MouseButtons.Left Then Exit Sub
        m_Dragging = True
        m_DragStartValue = m_Value
        m_DragStartAlong = PointToAlong(e.Location)
        If m_MouseControl = 2 Then SlideTo(AlongToValue(m_DragStartAlong, GetInnerRect()))
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Not m_Dragging Then Exit Sub
        Dim r As RectangleF = GetInnerRect()
        Dim v As Double = AlongToValue(PointToAlong(e.Location), r)
        If m_MouseControl = 1 Then v = m_DragStartValue + v - AlongToValue(m_DragStartAlong, r)
        SlideTo(v)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        If Not m_Dragging Then Exit Sub
        m_Dragging = False
        RaiseEvent cstKnobChanged()
    End Sub

    ''' <summary>Moves the knob to a value, snapped to SnapValue when SnapEnabled and kept in Min..Max.</summary>
    Private Sub SlideTo(ByVal v As Double)
        If m_SnapEnabled Then v = m_Min + Math.Round((v - m_Min) / m_SnapValue) * m_SnapValue
        v = Limit(v)
        If v = m_Value Then Exit Sub
        m_Value = v
        cstRedrawDynamic()
        RaiseEvent cstKnobSlide()
    End Sub
#End Region

End Class
