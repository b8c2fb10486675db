''' <summary>
''' A mark drawn at (XValue, YValue) on a track's scale: a shape (or a picture) of Width x Height
''' pixels, aligned on the point by XAlignMode and YAlignMode and moved by XOffset and YOffset.
''' Setters that check a range keep the old value when given an out-of-range one.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class MarkItem
    Inherits Component

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
    End Sub

#Region "Position"
    Private m_TrackID As Integer = 0
    <DefaultValue(0)> Public Property TrackID() As Integer
        Get
            Return m_TrackID
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Return
            m_TrackID = Value
        End Set
    End Property

    Private m_ScaleID As Integer = 0
    <DefaultValue(0)> Public Property ScaleID() As Integer
        Get
            Return m_ScaleID
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Return
            m_ScaleID = Value
        End Set
    End Property

    Private m_XValue As Double = 0
    <DefaultValue(0.0)> Public Property XValue() As Double
        Get
            Return m_XValue
        End Get
        Set(ByVal Value As Double)
            m_XValue = Value
        End Set
    End Property

    Private m_YValue As Double = 0
    <DefaultValue(0.0)> Public Property YValue() As Double
        Get
            Return m_YValue
        End Get
        Set(ByVal Value As Double)
            m_YValue = Value
        End Set
    End Property

    ''' <summary>0-Left 1-Right 2-Center: which side of the mark lies on the X value.</summary>
    Private m_XAlignMode As Integer = 2
    <DefaultValue(2)> Public Property XAlignMode() As Integer
        Get
            Return m_XAlignMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Return
            m_XAlignMode = Value
        End Set
    End Property

    ''' <summary>0-Top 1-Bottom 2-Center: which side of the mark lies on the Y value.</summary>
    Private m_YAlignMode As Integer = 2
    <DefaultValue(2)> Public Property YAlignMode() As Integer
        Get
            Return m_YAlignMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Return
            m_YAlignMode = Value
        End Set
    End Property

    Private m_XOffset As Integer = 0
    <DefaultValue(0)> Public Property XOffset() As Integer
        Get
            Return m_XOffset
        End Get
        Set(ByVal Value As Integer)
            If Value < -100 Or Value > 100 Then Return
            m_XOffset = Value
        End Set
    End Property

    Private m_YOffset As Integer = 0
    <DefaultValue(0)> Public Property YOffset() As Integer
        Get
            Return m_YOffset
        End Get
        Set(ByVal Value As Integer)
            If Value < -100 Or Value > 100 Then Return
            m_YOffset = Value
        End Set
    End Property

    Private m_Width As Integer = 10
    <DefaultValue(10)> Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Or Value > 100 Then Return
            m_Width = Value
        End Set
    End Property

    Private m_Height As Integer = 10
    <DefaultValue(10)> Public Property Height() As Integer
        Get
            Return m_Height
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Or Value > 100 Then Return
            m_Height = Value
        End Set
    End Property
#End Region

#Region "Look"
    ''' <summary>
    ''' 0-None 1-Rectangle 2-Ellipse 3-RoundRect 4-Diamond 5..8 triangles up, down, right, left
    ''' 9..12 arrows in the same order.
    ''' </summary>
    Private m_Shape As Integer = 1
    <DefaultValue(1)> Public Property Shape() As Integer
        Get
            Return m_Shape
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 12 Then Return
            m_Shape = Value
        End Set
    End Property

    Private m_FillStartColor As Color = Color.Yellow
    Public Property FillStartColor() As Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            m_FillStartColor = Value
        End Set
    End Property

    Private m_FillEndColor As Color = Color.Black
    Public Property FillEndColor() As Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            m_FillEndColor = Value
        End Set
    End Property

    Private m_GradientMode As Integer = 0
    <DefaultValue(0)> Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Return
            m_GradientMode = Value
        End Set
    End Property

    Private m_BorderColor As Color = Color.Black
    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            m_BorderColor = Value
        End Set
    End Property

    Private m_BorderWidth As Integer = 1
    <DefaultValue(1)> Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 10 Then Return
            m_BorderWidth = Value
        End Set
    End Property

    ''' <summary>A picture replaces the shape's fill and is stretched over the mark.</summary>
    Private m_Picture As Image
    <DefaultValue(GetType(Image), Nothing)> Public Property Picture() As Image
        Get
            Return m_Picture
        End Get
        Set(ByVal Value As Image)
            m_Picture = Value
        End Set
    End Property

    Private m_PictureTransparent As Boolean = False
    <DefaultValue(False)> Public Property PictureTransparent() As Boolean
        Get
            Return m_PictureTransparent
        End Get
        Set(ByVal Value As Boolean)
            m_PictureTransparent = Value
        End Set
    End Property

    Private m_PictureTransColor As Color = Color.White
    Public Property PictureTransColor() As Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal Value As Color)
            m_PictureTransColor = Value
        End Set
    End Property

    Private m_ShadowWidth As Integer = 0
    <DefaultValue(0)> Public Property ShadowWidth() As Integer
        Get
            Return m_ShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 10 Then Return
            m_ShadowWidth = Value
        End Set
    End Property
#End Region
End Class
