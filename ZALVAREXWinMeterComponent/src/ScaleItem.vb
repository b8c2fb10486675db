' Describes one scale of tick marks as a non-visual component: the tick count and how often a
' major tick occurs, tick shape, length, width and radius, fill and border colors with a gradient
' number, a value range from Min to Max, a direction, the numbers printed by the ticks with their
' radius, color, font, format and rotation flag, the start and span angles, a panel number and a
' shadow width. Setters with a range silently drop values outside it and keep the old value. Some
' rules depend on order: MajorTicNum is checked against the Num in force at that moment, so Num
' should be set first. TicItemCollection is a typed list of these items built on CollectionBase.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Drawing.Text


''' <summary>
''' Hidden from the toolbox and the design surface; unlike PanelItem it owns no image or region, so
''' Dispose only releases the inner container.
''' </summary>
<Serializable(), ToolboxItem(False), DesignTimeVisible(False)> _
Public Class TicItem
    Inherits System.ComponentModel.Component
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Runs the parameterless constructor first, then registers with the given container so the
    ''' container's Dispose also disposes this item.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        'Windows.Forms 类撰写设计器支持所必需的
        Container.Add(Me)
    End Sub
    Public Sub New()
        MyBase.New()
        'Windows.Forms 类撰写设计器支持所必需的
        InitializeComponent()
    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows.Forms 类撰写设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#Region "属性"
    ''' <summary>
    ''' Stored with no equality check or validation, so Nothing is accepted.
    ''' </summary>
    Private m_Name As String = ""
    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Name = m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 1 to 1000; changing Num later does not recheck MajorTicNum, so lowering Num to 3
    ''' after MajorTicNum was set to 5 keeps the 5.
    ''' </summary>
    Private m_Num As Integer = 10
    <DefaultValue(10)> _
    Public Property Num() As Integer
        Get
            Num = m_Num
        End Get
        Set(ByVal Value As Integer)
            If m_Num = Value Then Exit Property
            If Value < 1 Or Value > 1000 Then Exit Property
            m_Num = Value
        End Set
    End Property

    Private m_MajorTicNum As Integer = 2
    <DefaultValue(2)> _
    Public Property MajorTicNum() As Integer
        Get
            MajorTicNum = m_MajorTicNum
        End Get
        Set(ByVal Value As Integer)
            If m_MajorTicNum = Value Then Exit Property
            ' Must lie strictly between 1 and the current Num; with the default Num of 10, the
            ' values 2 through 9 are accepted and 10 is dropped, so to use 10, first set Num to at
            ' least 11.
            If Value <= 1 Or Value >= m_Num Then Exit Property
            m_MajorTicNum = Value
        End Set
    End Property

    Private m_MajorTicVisible As Boolean = True
    <DefaultValue(True)> _
    Public Property MajorTicVisible() As Boolean
        Get
            MajorTicVisible = m_MajorTicVisible
        End Get
        Set(ByVal Value As Boolean)
            If m_MajorTicVisible = Value Then Exit Property
            m_MajorTicVisible = Value
        End Set
    End Property
    ''' <summary>
    ''' Accepts 0 through 10 inclusive.
    ''' </summary>
    Private m_Shape As Integer = 1
    <DefaultValue(1)> _
    Public Property Shape() As Integer
        Get
            Shape = m_Shape
        End Get
        Set(ByVal Value As Integer)
            If m_Shape = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_Shape = Value
        End Set
    End Property
    Private m_Length As Integer = 10
    <DefaultValue(10)> _
    Public Property Length() As Integer
        Get
            Length = m_Length
        End Get
        Set(ByVal Value As Integer)
            If m_Length = Value Then Exit Property
            ' Length and Width each accept 1 to 300.
            If Value < 1 Or Value > 300 Then Exit Property
            m_Length = Value
        End Set
    End Property
    Private m_Width As Integer = 4
    <DefaultValue(4)> _
    Public Property Width() As Integer
        Get
            Width = m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then Exit Property
            If Value < 1 Or Value > 300 Then Exit Property
            m_Width = Value
        End Set
    End Property
    ''' <summary>
    ''' Accepts any Double from 0 to 2 inclusive and defaults to 0.65; NumberRadius uses the same
    ''' range with a default of 0.55.
    ''' </summary>
    Private m_Radius As Double = 0.65
    <DefaultValue(0.65)> _
    Public Property Radius() As Double
        Get
            Radius = m_Radius
        End Get
        Set(ByVal Value As Double)
            If m_Radius = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_Radius = Value
        End Set
    End Property
    Private m_FillStartColor As Color = Color.Black
    Public Property FillStartColor() As Color
        Get
            FillStartColor = m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_FillStartColor = Value Then Exit Property
            m_FillStartColor = Value
        End Set
    End Property
    Private m_FillEndColor As Color = Color.LightGray
    Public Property FillEndColor() As Color
        Get
            FillEndColor = m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_FillEndColor = Value Then Exit Property
            m_FillEndColor = Value
        End Set
    End Property
    Private m_BorderColor As Color = Color.Black
    Public Property BorderColor() As Color
        Get
            BorderColor = m_BorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderColor = Value Then Exit Property
            m_BorderColor = Value
        End Set
    End Property
    Private m_BorderWidth As Integer = 1
    <DefaultValue(1)> _
    Public Property BorderWidth() As Integer
        Get
            BorderWidth = m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Exit Property
            ' A border width of 0 is accepted, and the upper limit is 10.
            If Value < 0 Or Value > 10 Then Exit Property
            m_BorderWidth = Value
        End Set
    End Property


    ''' <summary>
    ''' Accepts 0 through 7, the same range the panel gradient numbers use, with a default of 6.
    ''' </summary>
    Private m_GradientMode As Integer = 6
    <DefaultValue(6)> _
    Public Property GradientMode() As Integer
        Get
            GradientMode = m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            m_GradientMode = Value
        End Set
    End Property

    ''' <summary>
    ''' Max and Min have no range check, and neither setter compares against the other, so Min can
    ''' be set above Max; keeping them ordered is up to the caller.
    ''' </summary>
    Private m_Max As Double = 100.0
    <DefaultValue(100.0)> _
    Public Property Max() As Double
        Get
            Max = m_Max
        End Get
        Set(ByVal Value As Double)
            If m_Max = Value Then Exit Property
            m_Max = Value
        End Set
    End Property

    Private m_Min As Double = 0.0
    <DefaultValue(0.0)> _
    Public Property Min() As Double
        Get
            Min = m_Min
        End Get
        Set(ByVal Value As Double)
            If m_Min = Value Then Exit Property
            m_Min = Value
        End Set
    End Property

    Private m_Direction As Integer = 0
    <DefaultValue(0)> _
    Public Property Direction() As Integer
        Get
            Direction = m_Direction
        End Get
        Set(ByVal Value As Integer)
            If m_Direction = Value Then Exit Property
            ' Only 0 and 1 are accepted.
            If Value < 0 Or Value > 1 Then Exit Property
            m_Direction = Value
        End Set
    End Property

    Private m_Numerical As Boolean = True
    <DefaultValue(True)> _
    Public Property Numerical() As Boolean
        Get
            Return m_Numerical
        End Get
        Set(ByVal Value As Boolean)
            If m_Numerical = Value Then Exit Property
            m_Numerical = Value
        End Set
    End Property

    Private m_NumberRadius As Double = 0.55
    <DefaultValue(0.55)> _
    Public Property NumberRadius() As Double
        Get
            NumberRadius = m_NumberRadius
        End Get
        Set(ByVal Value As Double)
            If m_NumberRadius = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_NumberRadius = Value
        End Set
    End Property
    Private m_NumberColor As Color = Color.Black
    Public Property NumberColor() As Color
        Get
            NumberColor = m_NumberColor
        End Get
        Set(ByVal Value As Color)
            If m_NumberColor = Value Then Exit Property
            m_NumberColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Each TicItem creates its own 9-point Arial font as the default; the setter stores the given
    ''' Font by reference with no equality check, and Dispose does not release it.
    ''' </summary>
    Private m_NumberFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Public Property NumberFont() As Font
        Get
            NumberFont = m_NumberFont
        End Get
        Set(ByVal Value As Font)
            m_NumberFont = Value
        End Set
    End Property

    ''' <summary>
    ''' The format string is stored as given, with no validation.
    ''' </summary>
    Private m_NumberFormat As String = "##0"
    <DefaultValue("##0")> _
    Public Property NumberFormat() As String
        Get
            NumberFormat = m_NumberFormat
        End Get
        Set(ByVal Value As String)
            If m_NumberFormat = Value Then Exit Property
            m_NumberFormat = Value
        End Set
    End Property

    Private m_NumberRotateEnabled As Boolean = False
    <DefaultValue(False)> _
    Public Property NumberRotateEnabled() As Boolean
        Get
            NumberRotateEnabled = m_NumberRotateEnabled
        End Get
        Set(ByVal Value As Boolean)
            If m_NumberRotateEnabled = Value Then Exit Property
            m_NumberRotateEnabled = Value
        End Set
    End Property

    Private m_StartAngle As Double = 0
    <DefaultValue(CDbl(0))> _
    Public Property StartAngle() As Double
        Get
            StartAngle = m_StartAngle
        End Get
        Set(ByVal Value As Double)
            ' Both 0 and 360 are accepted, so a start of 360 can be stored alongside a start of 0.
            If m_StartAngle = Value Then Exit Property
            If Value < 0 Or Value > 360 Then Exit Property
            m_StartAngle = Value
        End Set
    End Property

    Private m_SpanAngle As Double = 360
    <DefaultValue(CDbl(360))> _
    Public Property SpanAngle() As Double
        Get
            SpanAngle = m_SpanAngle
        End Get
        Set(ByVal Value As Double)
            If m_SpanAngle = Value Then Exit Property
            ' Zero is rejected but 360 is allowed, so the span stays above 0 and at most 360;
            ' setting 0 keeps the previous span, while 360 is stored.
            If Value <= 0 Or Value > 360 Then Exit Property
            m_SpanAngle = Value
        End Set
    End Property

    Private m_PanelID As Integer = 0
    <DefaultValue(0)> _
    Public Property PanelID() As Integer
        Get
            PanelID = m_PanelID
        End Get
        Set(ByVal Value As Integer)
            If m_PanelID = Value Then Exit Property
            ' Any non-negative number is accepted; nothing here checks it against how many panels
            ' exist.
            If Value < 0 Then Exit Property
            m_PanelID = Value
        End Set
    End Property

    Private m_ShadowWidth As Integer = 0
    <DefaultValue(0)> _
    Public Property ShadowWidth() As Integer
        Get
            ShadowWidth = m_ShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_ShadowWidth = Value Then Exit Property
            ' Accepts 0 to 10, so the default of 0 is itself a valid value.
            If Value < 0 Or Value > 10 Then Exit Property
            m_ShadowWidth = Value
        End Set
    End Property
#End Region


End Class

''' <summary>
''' Same shape as PanelItemCollection but typed for TicItem; each member forwards to the inner List
''' of CollectionBase, which keeps insertion order and allows the same item more than once.
''' </summary>
Public Class TicItemCollection
    Inherits CollectionBase

    ''' <summary>
    ''' Adds the items one at a time in array order; a Nothing array makes the For Each fail before
    ''' anything is added.
    ''' </summary>
    Public Sub AddRange(ByVal Value() As TicItem)
        Dim objTic As TicItem
        For Each objTic In Value
            List.Add(objTic)
        Next
    End Sub

    Public Sub Add(ByVal Value As TicItem)
        ' Use the List.Add method.
        List.Add(Value)
    End Sub

    Public Sub Remove(ByVal Value As TicItem)
        ' Use the List.Remove method.
        List.Remove(Value)
    End Sub

    ''' <summary>
    ''' Inserting shifts the item at Index and all later items up by one; an Index equal to Count
    ''' appends at the end.
    ''' </summary>
    Public Sub Insert(ByVal Index As Integer, objTic As TicItem)
        List.Insert(Index, objTic)
    End Sub

    Public Function Contains(ByVal Value As TicItem) As Boolean
        Return List.Contains(Value)
    End Function

    ''' <summary>
    ''' Index is zero-based, and the getter converts the stored Object back to a TicItem.
    ''' </summary>
    Default Public Property Item(ByVal Index As Integer) As TicItem
        Get
            Return List.Item(Index)
        End Get
        Set(ByVal Value As TicItem)
            List.Item(Index) = Value
        End Set
    End Property


    ' Get the number of instances currently in
    ' the collection.
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property

End Class
