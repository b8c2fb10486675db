''' <summary>
''' One track of a Trend: a band of the plot area, from StartPos to StopPos (fractions of the
''' area, across the time axis), with its own back fill, X tics and Y scales. Rect and ClientRect
''' are laid out by the Trend. Setters that check a range keep the old value when given an
''' out-of-range one.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class TrackItem
    Inherits Component

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
    End Sub

#Region "Layout"
    Private m_Rect As Rectangle
    Private m_ClientRect As Rectangle

    ''' <summary>The track's frame, set by the Trend when it lays out its tracks.</summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property Rect() As Rectangle
        Get
            Return m_Rect
        End Get
        Set(ByVal Value As Rectangle)
            m_Rect = Value
        End Set
    End Property

    ''' <summary>The inside of the frame, where the curves, grid and bands are drawn.</summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property ClientRect() As Rectangle
        Get
            Return m_ClientRect
        End Get
        Set(ByVal Value As Rectangle)
            m_ClientRect = Value
        End Set
    End Property

    Private m_StartPos As Double = 0
    <DefaultValue(0.0)> Public Property StartPos() As Double
        Get
            Return m_StartPos
        End Get
        Set(ByVal Value As Double)
            If m_StartPos = Value Then Return
            If Value < 0.0 Or Value > 1.0 Then Return
            m_StartPos = Value
        End Set
    End Property

    Private m_StopPos As Double = 1
    <DefaultValue(1.0)> Public Property StopPos() As Double
        Get
            Return m_StopPos
        End Get
        Set(ByVal Value As Double)
            If m_StopPos = Value Then Return
            If Value < 0.0 Or Value > 1.0 Then Return
            m_StopPos = Value
        End Set
    End Property

    Private m_Scales As New ScaleItemCollection
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
     Editor(GetType(System.ComponentModel.Design.CollectionEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public ReadOnly Property Scales() As ScaleItemCollection
        Get
            Return m_Scales
        End Get
    End Property
#End Region

#Region "Back"
    Private m_BackFillStartColor As Color = Color.Black
    Public Property BackFillStartColor() As Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As Color)
            m_BackFillStartColor = Value
        End Set
    End Property

    Private m_BackFillEndColor As Color = Color.DimGray
    Public Property BackFillEndColor() As Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As Color)
            m_BackFillEndColor = Value
        End Set
    End Property

    ''' <summary>0-None 1-LeftRight 2-TopBottom 3-Center 4-DiagonalLeft 5-DiagonalRight 6-HorizontalCenter 7-VerticalCenter.</summary>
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

    ''' <summary>A picture replaces the gradient fill and is stretched over the client area.</summary>
    Private m_BackPicture As Image
    <DefaultValue(GetType(Image), Nothing)> Public Property BackPicture() As Image
        Get
            Return m_BackPicture
        End Get
        Set(ByVal Value As Image)
            m_BackPicture = Value
        End Set
    End Property
#End Region

#Region "X tics"
    Private m_XTicColor As Color = Color.Black
    Public Property XTicColor() As Color
        Get
            Return m_XTicColor
        End Get
        Set(ByVal Value As Color)
            m_XTicColor = Value
        End Set
    End Property

    ''' <summary>0-None 1-Near (below the track) 2-Far (above it) 3-Both.</summary>
    Private m_XTicMode As Integer = 1
    <DefaultValue(1)> Public Property XTicMode() As Integer
        Get
            Return m_XTicMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 3 Then Return
            m_XTicMode = Value
        End Set
    End Property

    ''' <summary>Pixels between the track's edge and the tics' baseline.</summary>
    Private m_XTicOffset As Integer = 0
    <DefaultValue(0)> Public Property XTicOffset() As Integer
        Get
            Return m_XTicOffset
        End Get
        Set(ByVal Value As Integer)
            If Value < -100 Or Value > 100 Then Return
            m_XTicOffset = Value
        End Set
    End Property

    ''' <summary>0-Flat 1-Raised1 2-Lowed1 3-Raised2 4-Lowed2.</summary>
    Private m_XTicLineStyle As Integer = 0
    <DefaultValue(0)> Public Property XTicLineStyle() As Integer
        Get
            Return m_XTicLineStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 4 Then Return
            m_XTicLineStyle = Value
        End Set
    End Property
#End Region
End Class

''' <summary>Typed list of tracks, in the style of the other item collections.</summary>
Public Class TrackItemCollection
    Inherits System.Collections.CollectionBase
    Default Public Property Item(ByVal Index As Integer) As TrackItem
        Get
            Return CType(List(Index), TrackItem)
        End Get
        Set(ByVal Value As TrackItem)
            List(Index) = Value
        End Set
    End Property
    Public Sub AddRange(ByVal Value() As TrackItem)
        For Each Item As TrackItem In Value
            List.Add(Item)
        Next
    End Sub
    Public Sub Add(ByVal Value As TrackItem)
        List.Add(Value)
    End Sub
    Public Sub Remove(ByVal Value As TrackItem)
        List.Remove(Value)
    End Sub
    Public Sub Insert(ByVal Index As Integer, ByVal objTrack As TrackItem)
        List.Insert(Index, objTrack)
    End Sub
    Public Function Contains(ByVal Value As TrackItem) As Boolean
        Return List.Contains(Value)
    End Function
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property
End Class
