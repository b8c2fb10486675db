''' <summary>
''' A text box drawn at (XValue, YValue) on a track's scale, aligned on the point by XAlignMode
''' and YAlignMode and moved by XOffset and YOffset. An empty Text draws nothing. Setters that
''' check a range keep the old value when given an out-of-range one.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class AnnotationItem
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

    ''' <summary>0-Left 1-Right 2-Center.</summary>
    Private m_XAlignMode As Integer = 0
    <DefaultValue(0)> Public Property XAlignMode() As Integer
        Get
            Return m_XAlignMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Return
            m_XAlignMode = Value
        End Set
    End Property

    ''' <summary>0-Top 1-Bottom 2-Center.</summary>
    Private m_YAlignMode As Integer = 0
    <DefaultValue(0)> Public Property YAlignMode() As Integer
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
#End Region

#Region "Text"
    Private m_Text As String = ""
    <DefaultValue("")> Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            m_Text = Value
        End Set
    End Property

    Private m_Font As Font = New Font("Arial", 9, FontStyle.Regular)
    Public Property Font() As Font
        Get
            Return m_Font
        End Get
        Set(ByVal Value As Font)
            If Value Is Nothing Then Return
            m_Font = Value
        End Set
    End Property

    Private m_TextColor As Color = Color.Black
    Public Property TextColor() As Color
        Get
            Return m_TextColor
        End Get
        Set(ByVal Value As Color)
            m_TextColor = Value
        End Set
    End Property
#End Region

#Region "Box"
    ''' <summary>The box is filled only when one of the two colours is not fully transparent.</summary>
    Private m_BackFillStartColor As Color = Color.LightGray
    Public Property BackFillStartColor() As Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As Color)
            m_BackFillStartColor = Value
        End Set
    End Property

    Private m_BackFillEndColor As Color = Color.Gray
    Public Property BackFillEndColor() As Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As Color)
            m_BackFillEndColor = Value
        End Set
    End Property

    Private m_BackGradientMode As Integer = 0
    <DefaultValue(0)> Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Return
            m_BackGradientMode = Value
        End Set
    End Property

    Private m_BackShadowWidth As Integer = 0
    <DefaultValue(0)> Public Property BackShadowWidth() As Integer
        Get
            Return m_BackShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 10 Then Return
            m_BackShadowWidth = Value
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
#End Region
End Class

''' <summary>Typed list of annotations, in the style of the other item collections.</summary>
Public Class AnnotationItemCollection
    Inherits System.Collections.CollectionBase
    Default Public Property Item(ByVal Index As Integer) As AnnotationItem
        Get
            Return CType(List(Index), AnnotationItem)
        End Get
        Set(ByVal Value As AnnotationItem)
            List(Index) = Value
        End Set
    End Property
    Public Sub AddRange(ByVal Value() As AnnotationItem)
        For Each Item As AnnotationItem In Value
            List.Add(Item)
        Next
    End Sub
    Public Sub Add(ByVal Value As AnnotationItem)
        List.Add(Value)
    End Sub
    Public Sub Remove(ByVal Value As AnnotationItem)
        List.Remove(Value)
    End Sub
    Public Sub Insert(ByVal Index As Integer, ByVal objAnnotation As AnnotationItem)
        List.Insert(Index, objAnnotation)
    End Sub
    Public Function Contains(ByVal Value As AnnotationItem) As Boolean
        Return List.Contains(Value)
    End Function
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property
End Class
