Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports ZALVAREX.Win.SelectorComponent.Design

Namespace Global.ZALVAREX.Win.SelectorComponent

    ''' <summary>
    ''' A rotary selector: its selections lie on an arc round the origin (OriginX, OriginY), from
    ''' StartAngle over SpanAngle, in degrees clockwise from three o'clock (Direction 1-Backward
    ''' runs counter-clockwise); the knob on its rotor turns to the selected one, Value, and a mark
    ''' on the knob shows the way it points. SelectionRadius is a fraction of half the smaller side
    ''' inside the border, MarkRadius a fraction of half the knob's length.
    ''' </summary>
    <Designer(GetType(SelectorDesigner))> _
    <Editor(GetType(SelectorComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
    <DefaultEvent("cstValueChanged")> _
    <DefaultProperty("Value")> _
    Public Class Selector
        Inherits System.Windows.Forms.UserControl

        ''' <summary>Raised each time Value changes.</summary>
        Public Event cstValueChanged()

        Private m_Value As Integer = 0
        Private m_AutoRedraw As Boolean = True
        Private m_BackPicture As Image = Nothing
        Private m_KnobPicture As Image = Nothing
        Private m_MarkPicture As Image = Nothing
        Private m_HighLightFont As Font = New Font("Arial", 9, FontStyle.Bold)
        Private m_Selections As New SelectionItemCollection()
        Private m_Captions As New CaptionItemCollection()
        Private m_OriginX As Double = 0.5
        Private m_OriginY As Double = 0.5
        Private m_StartAngle As Double = 180
        Private m_SpanAngle As Double = 180
        Private m_Direction As Integer = 0
        Private m_MouseControl As Integer = 1
        Private m_BackFillStartColor As Color = Color.White
        Private m_BackFillEndColor As Color = Color.Gray
        Private m_BackGradientMode As Integer = 2
        Private m_OutLineWidth As Integer = 2
        Private m_InLineWidth As Integer = 2
        Private m_BorderWidth As Integer = 6
        Private m_OutLineStyle As Integer = 1
        Private m_InLineStyle As Integer = 2
        Private m_BorderLight As Color = Color.LightGray
        Private m_BorderShadow As Color = Color.Black
        Private m_BorderColor As Color = Color.DarkGray
        Private m_BorderShape As Integer = 0
        Private m_BorderMode As Integer = 2
        Private m_BorderGradientMode As Integer = 4
        Private m_GraphicSmooth As Integer = 2
        Private m_Effect As Integer = 0
        Private m_SelectionRadius As Double = 0.85
        Private m_SelectionRotated As Boolean = True
        Private m_HighLight As Boolean = False
        Private m_HighLightColor As Color = Color.Yellow
        Private m_KnobShape As Integer = 2
        Private m_KnobWidth As Integer = 60
        Private m_KnobLength As Integer = 60
        Private m_KnobFillStartColor As Color = Color.White
        Private m_KnobFillEndColor As Color = Color.DarkGray
        Private m_KnobGradientMode As Integer = 4
        Private m_KnobGradientRotated As Boolean = False
        Private m_KnobPictureTransparent As Boolean = False
        Private m_KnobPictureTransColor As Color = Color.Blue
        Private m_KnobBorderWidth As Integer = 1
        Private m_KnobBorderColor As Color = Color.Black
        Private m_KnobShadowWidth As Integer = 0
        Private m_RotorVisible As Boolean = True
        Private m_RotorWidth As Integer = 10
        Private m_RotorReflectionStyle As Integer = 2
        Private m_RotorFillStartColor As Color = Color.DarkGray
        Private m_RotorFillEndColor As Color = Color.Black
        Private m_RotorGradientMode As Integer = 3
        Private m_RotorShadowWidth As Integer = 2
        Private m_MarkShape As Integer = 4
        Private m_MarkRadius As Double = 0.7
        Private m_MarkWidth As Integer = 6
        Private m_MarkLength As Integer = 10
        Private m_MarkFillStartColor As Color = Color.White
        Private m_MarkFillEndColor As Color = Color.Red
        Private m_MarkGradientMode As Integer = 4
        Private m_MarkGradientRotated As Boolean = False
        Private m_MarkPictureTransparent As Boolean = False
        Private m_MarkPictureTransColor As Color = Color.Blue
        Private m_MarkBorderWidth As Integer = 1
        Private m_MarkBorderColor As Color = Color.Black
        Private m_MarkShadowWidth As Integer = 0

        ' The background, border and selections, drawn by cstRedraw; Value only turns what is drawn over it.
        Private m_StaticImage As Bitmap = Nothing
        Private m_Dragging As Boolean = False
        Private m_LastAngle As Double
        Private m_TurnAngle As Double

        Public Sub New()
            MyBase.New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Me.Name = "Selector"
            Me.Size = New Size(150, 150)
        End Sub

        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso m_StaticImage IsNot Nothing Then
                m_StaticImage.Dispose()
                m_StaticImage = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

#Region " Value "
        ''' <summary>The index of the selected item; one outside the selections is refused and the old value stays.</summary>
        <DefaultValue(0)> _
        Public Property Value() As Integer
            Get
                Return m_Value
            End Get
            Set(ByVal Value As Integer)
                If m_Value = Value Then Exit Property
                If Value < 0 Or Value > Math.Max(0, m_Selections.Count - 1) Then Exit Property
                m_Value = Value
                If m_AutoRedraw Then cstRedrawDynamic()
                RaiseEvent cstValueChanged()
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

        ''' <summary>The knob's picture, drawn turned with the knob instead of its shape.</summary>
        Public Property KnobPicture() As Image
            Get
                Return m_KnobPicture
            End Get
            Set(ByVal Value As Image)
                m_KnobPicture = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        Public Property MarkPicture() As Image
            Get
                Return m_MarkPicture
            End Get
            Set(ByVal Value As Image)
                m_MarkPicture = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        ''' <summary>The font of the selected item's caption when HighLight is on.</summary>
        Public Property HighLightFont() As Font
            Get
                Return m_HighLightFont
            End Get
            Set(ByVal Value As Font)
                m_HighLightFont = Value
                If m_AutoRedraw Then cstRedrawDynamic()
            End Set
        End Property

        <Editor(GetType(System.ComponentModel.Design.CollectionEditor), GetType(UITypeEditor)), _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property Selections() As SelectionItemCollection
            Get
                Return m_Selections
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

        <DefaultValue(0.5)> _
        Public Property OriginX() As Double
            Get
                Return m_OriginX
            End Get
            Set(ByVal Value As Double)
                If m_OriginX = Value Then Exit Property
                If Value < -0.5 Or Value > 1.5 Then Exit Property
                m_OriginX = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(0.5)> _
        Public Property OriginY() As Double
            Get
                Return m_OriginY
            End Get
            Set(ByVal Value As Double)
                If m_OriginY = Value Then Exit Property
                If Value < -0.5 Or Value > 1.5 Then Exit Property
                m_OriginY = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(180.0)> _
        Public Property StartAngle() As Double
            Get
                Return m_StartAngle
            End Get
            Set(ByVal Value As Double)
                If m_StartAngle = Value Then Exit Property
                If Value < 0 Or Value > 360 Then Exit Property
                m_StartAngle = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(180.0)> _
        Public Property SpanAngle() As Double
            Get
                Return m_SpanAngle
            End Get
            Set(ByVal Value As Double)
                If m_SpanAngle = Value Then Exit Property
                If Value < 1 Or Value > 360 Then Exit Property
                m_SpanAngle = Value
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
                If Value < 0 Or Value > 3 Then Exit Property
                m_MouseControl = Value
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

        <DefaultValue(2)> _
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

        <DefaultValue(2)> _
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

        <DefaultValue(2)> _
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

#Region " Selections "

        <DefaultValue(0.85)> _
        Public Property SelectionRadius() As Double
            Get
                Return m_SelectionRadius
            End Get
            Set(ByVal Value As Double)
                If m_SelectionRadius = Value Then Exit Property
                If Value < 0 Or Value > 1.5 Then Exit Property
                m_SelectionRadius = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(True)> _
        Public Property SelectionRotated() As Boolean
            Get
                Return m_SelectionRotated
            End Get
            Set(ByVal Value As Boolean)
                If m_SelectionRotated = Value Then Exit Property
                m_SelectionRotated = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property HighLight() As Boolean
            Get
                Return m_HighLight
            End Get
            Set(ByVal Value As Boolean)
                If m_HighLight = Value Then Exit Property
                m_HighLight = Value
                If m_AutoRedraw Then cstRedrawDynamic()
            End Set
        End Property

        Public Property HighLightColor() As Color
            Get
                Return m_HighLightColor
            End Get
            Set(ByVal Value As Color)
                If m_HighLightColor = Value Then Exit Property
                m_HighLightColor = Value
                If m_AutoRedraw Then cstRedrawDynamic()
            End Set
        End Property

#End Region

#Region " Knob and rotor "

        <DefaultValue(2)> _
        Public Property KnobShape() As Integer
            Get
                Return m_KnobShape
            End Get
            Set(ByVal Value As Integer)
                If m_KnobShape = Value Then Exit Property
                If Value < 0 Or Value > 10 Then Exit Property
                m_KnobShape = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(60)> _
        Public Property KnobWidth() As Integer
            Get
                Return m_KnobWidth
            End Get
            Set(ByVal Value As Integer)
                If m_KnobWidth = Value Then Exit Property
                If Value < 1 Or Value > 500 Then Exit Property
                m_KnobWidth = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(60)> _
        Public Property KnobLength() As Integer
            Get
                Return m_KnobLength
            End Get
            Set(ByVal Value As Integer)
                If m_KnobLength = Value Then Exit Property
                If Value < 1 Or Value > 500 Then Exit Property
                m_KnobLength = Value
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

        <DefaultValue(4)> _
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

        <DefaultValue(False)> _
        Public Property KnobGradientRotated() As Boolean
            Get
                Return m_KnobGradientRotated
            End Get
            Set(ByVal Value As Boolean)
                If m_KnobGradientRotated = Value Then Exit Property
                m_KnobGradientRotated = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(False)> _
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

        <DefaultValue(True)> _
        Public Property RotorVisible() As Boolean
            Get
                Return m_RotorVisible
            End Get
            Set(ByVal Value As Boolean)
                If m_RotorVisible = Value Then Exit Property
                m_RotorVisible = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(10)> _
        Public Property RotorWidth() As Integer
            Get
                Return m_RotorWidth
            End Get
            Set(ByVal Value As Integer)
                If m_RotorWidth = Value Then Exit Property
                If Value < 1 Or Value > 500 Then Exit Property
                m_RotorWidth = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property RotorReflectionStyle() As Integer
            Get
                Return m_RotorReflectionStyle
            End Get
            Set(ByVal Value As Integer)
                If m_RotorReflectionStyle = Value Then Exit Property
                If Value < 0 Or Value > 2 Then Exit Property
                m_RotorReflectionStyle = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        Public Property RotorFillStartColor() As Color
            Get
                Return m_RotorFillStartColor
            End Get
            Set(ByVal Value As Color)
                If m_RotorFillStartColor = Value Then Exit Property
                m_RotorFillStartColor = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        Public Property RotorFillEndColor() As Color
            Get
                Return m_RotorFillEndColor
            End Get
            Set(ByVal Value As Color)
                If m_RotorFillEndColor = Value Then Exit Property
                m_RotorFillEndColor = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(3)> _
        Public Property RotorGradientMode() As Integer
            Get
                Return m_RotorGradientMode
            End Get
            Set(ByVal Value As Integer)
                If m_RotorGradientMode = Value Then Exit Property
                If Value < 0 Or Value > 7 Then Exit Property
                m_RotorGradientMode = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property RotorShadowWidth() As Integer
            Get
                Return m_RotorShadowWidth
            End Get
            Set(ByVal Value As Integer)
                If m_RotorShadowWidth = Value Then Exit Property
                If Value < 0 Or Value > 10 Then Exit Property
                m_RotorShadowWidth = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

#End Region

#Region " Mark "

        <DefaultValue(4)> _
        Public Property MarkShape() As Integer
            Get
                Return m_MarkShape
            End Get
            Set(ByVal Value As Integer)
                If m_MarkShape = Value Then Exit Property
                If Value < 0 Or Value > 10 Then Exit Property
                m_MarkShape = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(0.7)> _
        Public Property MarkRadius() As Double
            Get
                Return m_MarkRadius
            End Get
            Set(ByVal Value As Double)
                If m_MarkRadius = Value Then Exit Property
                If Value < 0 Or Value > 1 Then Exit Property
                m_MarkRadius = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(6)> _
        Public Property MarkWidth() As Integer
            Get
                Return m_MarkWidth
            End Get
            Set(ByVal Value As Integer)
                If m_MarkWidth = Value Then Exit Property
                If Value < 1 Or Value > 100 Then Exit Property
                m_MarkWidth = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(10)> _
        Public Property MarkLength() As Integer
            Get
                Return m_MarkLength
            End Get
            Set(ByVal Value As Integer)
                If m_MarkLength = Value Then Exit Property
                If Value < 1 Or Value > 100 Then Exit Property
                m_MarkLength = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        Public Property MarkFillStartColor() As Color
            Get
                Return m_MarkFillStartColor
            End Get
            Set(ByVal Value As Color)
                If m_MarkFillStartColor = Value Then Exit Property
                m_MarkFillStartColor = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        Public Property MarkFillEndColor() As Color
            Get
                Return m_MarkFillEndColor
            End Get
            Set(ByVal Value As Color)
                If m_MarkFillEndColor = Value Then Exit Property
                m_MarkFillEndColor = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(4)> _
        Public Property MarkGradientMode() As Integer
            Get
                Return m_MarkGradientMode
            End Get
            Set(ByVal Value As Integer)
                If m_MarkGradientMode = Value Then Exit Property
                If Value < 0 Or Value > 7 Then Exit Property
                m_MarkGradientMode = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property MarkGradientRotated() As Boolean
            Get
                Return m_MarkGradientRotated
            End Get
            Set(ByVal Value As Boolean)
                If m_MarkGradientRotated = Value Then Exit Property
                m_MarkGradientRotated = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property MarkPictureTransparent() As Boolean
            Get
                Return m_MarkPictureTransparent
            End Get
            Set(ByVal Value As Boolean)
                If m_MarkPictureTransparent = Value Then Exit Property
                m_MarkPictureTransparent = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        Public Property MarkPictureTransColor() As Color
            Get
                Return m_MarkPictureTransColor
            End Get
            Set(ByVal Value As Color)
                If m_MarkPictureTransColor = Value Then Exit Property
                m_MarkPictureTransColor = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(1)> _
        Public Property MarkBorderWidth() As Integer
            Get
                Return m_MarkBorderWidth
            End Get
            Set(ByVal Value As Integer)
                If m_MarkBorderWidth = Value Then Exit Property
                If Value < 0 Or Value > 10 Then Exit Property
                m_MarkBorderWidth = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        Public Property MarkBorderColor() As Color
            Get
                Return m_MarkBorderColor
            End Get
            Set(ByVal Value As Color)
                If m_MarkBorderColor = Value Then Exit Property
                m_MarkBorderColor = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

        <DefaultValue(0)> _
        Public Property MarkShadowWidth() As Integer
            Get
                Return m_MarkShadowWidth
            End Get
            Set(ByVal Value As Integer)
                If m_MarkShadowWidth = Value Then Exit Property
                If Value < 0 Or Value > 10 Then Exit Property
                m_MarkShadowWidth = Value
                If m_AutoRedraw Then cstRedraw()
            End Set
        End Property

#End Region

#Region " Redraw "
        ''' <summary>Redraws everything: the background, border and selections, then the knob.</summary>
        Public Sub cstRedraw()
            If m_StaticImage IsNot Nothing Then
                m_StaticImage.Dispose()
                m_StaticImage = Nothing
            End If
            Invalidate()
        End Sub

        ''' <summary>The same as cstRedraw, under the name the selection handlers of the property page call.</summary>
        Public Sub selvenoRedraw()
            cstRedraw()
        End Sub

        ''' <summary>Redraws only what Value turns (knob, mark, highlighted caption) over the last background.</summary>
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
                DrawSelections(g)
            End Using
        End Sub

        Private Sub DrawDynamic(ByVal g As Graphics)
            DrawSelectionCaptions(g)
            DrawKnob(g)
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

        Private Function GetOrigin() As PointF
            Dim r As RectangleF = GetInnerRect()
            Return New PointF(CSng(r.X + m_OriginX * r.Width), CSng(r.Y + m_OriginY * r.Height))
        End Function

        ''' <summary>The angle of selection i: the span is shared out between the items, or round the whole circle for 360.</summary>
        Private Function SelectionAngle(ByVal i As Integer) As Double
            Dim n As Integer = m_Selections.Count
            If n <= 1 Then Return m_StartAngle
            Dim stepAngle As Double = If(m_SpanAngle >= 360, m_SpanAngle / n, m_SpanAngle / (n - 1))
            Return m_StartAngle + If(m_Direction = 1, -1, 1) * i * stepAngle
        End Function

        Private Function SelectionPoint(ByVal i As Integer) As PointF
            Dim r As RectangleF = GetInnerRect()
            Dim o As PointF = GetOrigin()
            Dim d As Double = m_SelectionRadius * Math.Min(r.Width, r.Height) / 2
            Dim a As Double = SelectionAngle(i) * Math.PI / 180
            Return New PointF(CSng(o.X + d * Math.Cos(a)), CSng(o.Y + d * Math.Sin(a)))
        End Function

        ''' <summary>An angle brought into -180..180.</summary>
        Private Shared Function Wrap(ByVal a As Double) As Double
            Return a - 360 * Math.Floor((a + 180) / 360)
        End Function

        Private Function AngleAt(ByVal p As Point) As Double
            Dim o As PointF = GetOrigin()
            Return Math.Atan2(p.Y - o.Y, p.X - o.X) * 180 / Math.PI
        End Function

        ''' <summary>The selection whose angle lies nearest an angle; -1 when there is none.</summary>
        Private Function NearestSelection(ByVal Angle As Double) As Integer
            Dim best As Integer = -1, bestDistance As Double = Double.MaxValue
            For i As Integer = 0 To m_Selections.Count - 1
                Dim d As Double = Math.Abs(Wrap(Angle - SelectionAngle(i)))
                If d < bestDistance Then
                    best = i
                    bestDistance = d
                End If
            Next
            Return best
        End Function

        ''' <summary>A transform that puts a shape drawn round (0, 0) at a point, turned by an angle.</summary>
        Private Shared Function Place(ByVal At As PointF, ByVal Angle As Double) As Matrix
            Dim m As New Matrix()
            m.Translate(At.X, At.Y)
            m.Rotate(CSng(Angle))
            Return m
        End Function

        ''' <summary>
        ''' Draws a path given round (0, 0) where m puts it, filled with a gradient that turns with
        ''' the shape when GradientRotated, or lies level otherwise; or draws the picture instead.
        ''' </summary>
        Private Sub DrawPlaced(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal m As Matrix, ByVal Picture As Image, ByVal PictureTransparent As Boolean, ByVal PictureTransColor As Color, ByVal StartColor As Color, ByVal EndColor As Color, ByVal GradientMode As Integer, ByVal GradientRotated As Boolean, ByVal BorderWidth As Integer, ByVal BorderColor As Color, ByVal ShadowWidth As Integer)
            Dim state As GraphicsState = g.Save()
            If Picture IsNot Nothing Then
                g.MultiplyTransform(m)
                DrawPicture(g, Picture, path.GetBounds(), True, PictureTransparent, PictureTransColor)
            ElseIf GradientRotated Then
                g.MultiplyTransform(m)
                DrawShape(g, path, StartColor, EndColor, GradientMode, BorderWidth, BorderColor, ShadowWidth)
            Else
                path.Transform(m)
                DrawShape(g, path, StartColor, EndColor, GradientMode, BorderWidth, BorderColor, ShadowWidth)
            End If
            g.Restore(state)
        End Sub
#End Region

#Region " Drawing "
        ''' <summary>
        ''' Each selection at its place on the arc: its picture, or its shape (Width across, Length
        ''' along the radius; turned to point outwards when SelectionRotated), with its leader line.
        ''' An 11-Annular selection is a piece of ring Width degrees wide and Length pixels deep.
        ''' </summary>
        Private Sub DrawSelections(ByVal g As Graphics)
            Dim o As PointF = GetOrigin()
            For i As Integer = 0 To m_Selections.Count - 1
                Dim item As SelectionItem = m_Selections(i)
                Dim p As PointF = SelectionPoint(i)
                Dim a As Double = SelectionAngle(i)
                If item.CaptionLineWidth > 0 Then
                    Using pen As New Pen(item.CaptionLineColor, item.CaptionLineWidth)
                        g.DrawLines(pen, New PointF() {New PointF(p.X + item.CaptionLinePoint1OffsetsetX, p.Y + item.CaptionLinePoint1OffsetsetY), New PointF(p.X + item.CaptionLinePoint2OffsetsetX, p.Y + item.CaptionLinePoint2OffsetsetY), New PointF(p.X + item.CaptionLinePoint3OffsetsetX, p.Y + item.CaptionLinePoint3OffsetsetY)})
                    End Using
                End If
                If item.Shape = 11 AndAlso item.Picture Is Nothing Then
                    Dim d As Single = CSng(Math.Sqrt((p.X - o.X) ^ 2 + (p.Y - o.Y) ^ 2))
                    Dim r1 As Single = Math.Max(0.5F, d - item.Length / 2.0F), r2 As Single = d + item.Length / 2.0F
                    Using path As New GraphicsPath()
                        path.AddArc(o.X - r2, o.Y - r2, 2 * r2, 2 * r2, CSng(a - item.Width / 2.0), item.Width)
                        path.AddArc(o.X - r1, o.Y - r1, 2 * r1, 2 * r1, CSng(a + item.Width / 2.0), -item.Width)
                        path.CloseFigure()
                        DrawShape(g, path, item.FillStartColor, item.FillEndColor, item.GradientMode, item.BorderWidth, item.BorderColor, item.ShadowWidth)
                    End Using
                ElseIf item.Picture IsNot Nothing OrElse item.Shape > 0 Then
                    Dim rc As New RectangleF(-item.Width / 2.0F, -item.Length / 2.0F, Math.Max(1, item.Width), Math.Max(1, item.Length))
                    Using path As GraphicsPath = If(GetMarkPath(item.Shape, rc), New GraphicsPath()), m As Matrix = Place(p, If(m_SelectionRotated, a + 90, 0))
                        If path.PointCount = 0 Then path.AddRectangle(rc)
                        DrawPlaced(g, path, m, item.Picture, item.PictureTransparent, item.PictureTransColor, item.FillStartColor, item.FillEndColor, item.GradientMode, False, item.BorderWidth, item.BorderColor, item.ShadowWidth)
                    End Using
                End If
            Next
        End Sub

        ''' <summary>
        ''' Each selection's caption, its top left CaptionOffsetX, CaptionOffsetY from the selection;
        ''' the selected one in HighLightColor and HighLightFont when HighLight is on.
        ''' </summary>
        Private Sub DrawSelectionCaptions(ByVal g As Graphics)
            For i As Integer = 0 To m_Selections.Count - 1
                Dim item As SelectionItem = m_Selections(i)
                Dim p As PointF = SelectionPoint(i)
                Dim lit As Boolean = m_HighLight AndAlso i = m_Value
                Draw3DText(g, item.Caption, If(lit, m_HighLightFont, item.Font), New RectangleF(p.X + item.CaptionOffsetX, p.Y + item.CaptionOffsetY, 1, 1), If(lit, m_HighLightColor, item.CaptionColor), 0, item.CaptionStyle, 0, Color.Empty)
            Next
        End Sub

        ''' <summary>
        ''' The knob's outline pointing to the right, KnobLength long and KnobWidth wide: 1-Rectangle
        ''' 2-Ellipse 3-RoundRectangle 4..8-Gear with 12, 24, 36, 72 or 144 teeth 9-Triangle 10-Diamond.
        ''' </summary>
        Private Function GetKnobPath() As GraphicsPath
            Dim l As Single = m_KnobLength / 2.0F, w As Single = m_KnobWidth / 2.0F
            Dim rc As New RectangleF(-l, -w, 2 * l, 2 * w)
            Dim path As New GraphicsPath()
            Select Case m_KnobShape
                Case 1
                    path.AddRectangle(rc)
                Case 2
                    path.AddEllipse(rc)
                Case 3
                    Return GetRoundRectanglePath(rc, Math.Min(l, w) / 2)
                Case 4 To 8
                    Dim teeth As Integer = New Integer() {12, 24, 36, 72, 144}(m_KnobShape - 4)
                    Dim pts(4 * teeth - 1) As PointF
                    For j As Integer = 0 To pts.Length - 1
                        Dim k As Single = If((j \ 2) Mod 2 = 0, 1.0F, 0.9F)
                        Dim a As Double = (j + 0.5) * Math.PI / (2 * teeth)
                        pts(j) = New PointF(CSng(l * k * Math.Cos(a)), CSng(w * k * Math.Sin(a)))
                    Next
                    path.AddPolygon(pts)
                Case 9
                    path.AddPolygon(New PointF() {New PointF(l, 0), New PointF(-l, w), New PointF(-l, -w)})
                Case 10
                    path.AddPolygon(New PointF() {New PointF(l, 0), New PointF(0, w), New PointF(-l, 0), New PointF(0, -w)})
            End Select
            Return path
        End Function

        ''' <summary>
        ''' The rotor (a disc round the knob, RotorWidth wider, with one or two reflections), the
        ''' knob turned to the selected item, and the mark on it at MarkRadius.
        ''' </summary>
        Private Sub DrawKnob(ByVal g As Graphics)
            Dim o As PointF = GetOrigin()
            Dim a As Double = SelectionAngle(m_Value)
            If m_RotorVisible Then
                Dim rr As Single = Math.Max(m_KnobWidth, m_KnobLength) / 2.0F + m_RotorWidth
                Using disc As New GraphicsPath()
                    disc.AddEllipse(o.X - rr, o.Y - rr, 2 * rr, 2 * rr)
                    DrawShape(g, disc, m_RotorFillStartColor, m_RotorFillEndColor, m_RotorGradientMode, 0, Color.Empty, m_RotorShadowWidth)
                    If m_RotorReflectionStyle > 0 Then DrawGlassEffect(g, disc)
                    If m_RotorReflectionStyle = 2 Then
                        Dim state As GraphicsState = g.Save()
                        Using m As Matrix = Place(o, 180)
                            m.Translate(-o.X, -o.Y)
                            g.MultiplyTransform(m)
                        End Using
                        DrawGlassEffect(g, disc)
                        g.Restore(state)
                    End If
                End Using
            End If
            If m_KnobShape > 0 OrElse m_KnobPicture IsNot Nothing Then
                Using path As GraphicsPath = GetKnobPath(), m As Matrix = Place(o, a)
                    If path.PointCount = 0 Then path.AddRectangle(New RectangleF(-m_KnobLength / 2.0F, -m_KnobWidth / 2.0F, m_KnobLength, m_KnobWidth))
                    DrawPlaced(g, path, m, m_KnobPicture, m_KnobPictureTransparent, m_KnobPictureTransColor, m_KnobFillStartColor, m_KnobFillEndColor, m_KnobGradientMode, m_KnobGradientRotated, m_KnobBorderWidth, m_KnobBorderColor, m_KnobShadowWidth)
                End Using
            End If
            If m_MarkShape > 0 OrElse m_MarkPicture IsNot Nothing Then
                Dim rc As New RectangleF(-m_MarkWidth / 2.0F, -m_MarkLength / 2.0F, m_MarkWidth, m_MarkLength)
                Using path As GraphicsPath = If(GetMarkPath(m_MarkShape, rc), New GraphicsPath()), m As Matrix = Place(o, a)
                    If path.PointCount = 0 Then path.AddRectangle(rc)
                    m.Translate(CSng(m_MarkRadius * m_KnobLength / 2), 0)
                    m.Rotate(90)
                    DrawPlaced(g, path, m, m_MarkPicture, m_MarkPictureTransparent, m_MarkPictureTransColor, m_MarkFillStartColor, m_MarkFillEndColor, m_MarkGradientMode, m_MarkGradientRotated, m_MarkBorderWidth, m_MarkBorderColor, m_MarkShadowWidth)
                End Using
            End If
        End Sub
#End Region

#Region " Mouse "
        ''' <summary>
        ''' MouseControl 1-Relative: the knob turns as far as the mouse turns round the origin from
        ''' where it was pressed; 2-SnapTo: the knob follows the mouse to the nearest selection;
        ''' 3-Click: a click selects the selection nearest its angle. 0-None takes no mouse.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseDown(e)
            If m_MouseControl = 0 OrElse e.Button <> MouseButtons.Left OrElse m_Selections.Count = 0 Then Exit Sub
            m_Dragging = True
            m_LastAngle = AngleAt(e.Location)
            m_TurnAngle = SelectionAngle(m_Value)
            If m_MouseControl = 2 Then SelectAt(m_LastAngle)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Not m_Dragging Then Exit Sub
            Dim a As Double = AngleAt(e.Location)
            Select Case m_MouseControl
                Case 1
                    m_TurnAngle += Wrap(a - m_LastAngle)
                    SelectAt(m_TurnAngle)
                Case 2
                    SelectAt(a)
            End Select
            m_LastAngle = a
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not m_Dragging Then Exit Sub
            m_Dragging = False
            If m_MouseControl = 3 Then SelectAt(AngleAt(e.Location))
        End Sub

        ''' <summary>Selects the selection nearest an angle, and plays its WaveFile where that file exists.</summary>
        Private Sub SelectAt(ByVal Angle As Double)
            Dim i As Integer = NearestSelection(Angle)
            If i < 0 OrElse i = m_Value Then Exit Sub
            Value = i
            cstRedrawDynamic()
            Dim wave As String = m_Selections(i).WaveFile
            If Not String.IsNullOrEmpty(wave) AndAlso System.IO.File.Exists(wave) Then
                Dim player As New System.Media.SoundPlayer(wave)
                player.Play()
            End If
        End Sub
#End Region

    End Class

    ''' <summary>
    ''' The caption item under the name that the Selector's callers use: the instruments'
    ''' CaptionItem (the Meter's CaptionItem.vb, linked into this part's .Design namespace).
    ''' </summary>
    Public Class CaptionItem
        Inherits Design.CaptionItem

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class CaptionItemCollection
        Inherits Design.CaptionItemCollection
    End Class

End Namespace
