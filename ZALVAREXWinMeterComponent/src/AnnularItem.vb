' Holds the appearance settings for one annular item: fill colors and gradient mode, start and
' span angles, radius, start and end widths, border, shadow and a panel ID. It also defines a
' typed list of these items. Every guarded setter returns early when the new value equals the
' current one. A setter also drops any out-of-range value without raising an error, so bad input
' keeps the previous setting.
Option Explicit On
Imports System.ComponentModel

''' <summary>
''' Serializable allows instances to be serialized. DesignTimeVisible(False) keeps items out of the
''' designer's component tray, and ToolboxItem(False) keeps the class off the toolbox.
''' </summary>
<System.Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class AnnularItem
Inherits System.ComponentModel.Component
    '创建新组件时，它将组件添加到组件的 IContainer 并直接访问 Container。
    Public Sub New(ByVal Container As IContainer)
        ' The parameterless constructor runs first, so InitializeComponent has already built the
        ' private container before this item joins the supplied container. That container then
        ' disposes the item with its other components; passing Nothing fails at Container.Add.
        MyClass.New()

        '若要启用带有标准 Windows 窗体设计器的“从剪贴板粘贴”命令，请添加该组件。
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ' 释放用此组件使用的所有资源。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. During finalization the inner
        ' container is left alone, because other managed objects may already be gone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '必需由组件设计器使用
    Private components As System.ComponentModel.IContainer

    '注意：以下过程是组件设计器所必需的
    '可以使用组件设计器修改它。
    '不要使用代码编辑器修改它。
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    ''' <summary>
    ''' Name has no equality or range guard, so any string, including Nothing, is stored as given.
    ''' </summary>
    Private m_Name As String = ""

    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    Private m_FillStartColor As System.Drawing.Color = System.Drawing.Color.White
    Public Property FillStartColor() As System.Drawing.Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_FillStartColor = Value Then Return
            m_FillStartColor = Value
        End Set
    End Property

    Private m_FillEndColor As System.Drawing.Color = System.Drawing.Color.Red
    Public Property FillEndColor() As System.Drawing.Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_FillEndColor = Value Then Return
            m_FillEndColor = Value
        End Set
    End Property

    Private m_GradientMode As Integer = 4
    <DefaultValue(4)> _
    Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then Return
            ' The range is 0 to 7 inclusive. Setting 9 or -1 leaves the current value, which is 4
            ' by default. On integers, Or evaluates both comparisons, which does no harm here.
            If Value < 0 Or Value > 7 Then Return
            m_GradientMode = Value
        End Set
    End Property

    Private m_StartAngle As Double = 0
    ''' <summary>
    ''' This DefaultValue must equal the field initializer. Otherwise the designer's Reset and its
    ''' bold-when-changed display would disagree with the real starting value.
    ''' </summary>
    <DefaultValue(0.0)> _
    Public Property StartAngle() As Double
        Get
            Return m_StartAngle
        End Get
        Set(ByVal Value As Double)
            If m_StartAngle = Value Then Return
            ' Both ends are allowed, so 0 and 360 can each be stored; 360.5 or -1 is ignored.
            If Value < 0 Or Value > 360 Then Return
            m_StartAngle = Value
        End Set
    End Property

    Private m_SpanAngle As Double = 90
    <DefaultValue(90.0)> _
    Public Property SpanAngle() As Double
        Get
            Return m_SpanAngle
        End Get
        Set(ByVal Value As Double)
            If m_SpanAngle = Value Then Return
            ' Unlike StartAngle, zero is excluded: a span must be strictly positive and at most
            ' 360. Setting 0 or -30 keeps the old span, which is 90 by default.
            If Value <= 0 Or Value > 360 Then Return
            m_SpanAngle = Value
        End Set
    End Property

    Private m_Radius As Double = 0.5
    <DefaultValue(0.5)> _
    Public Property Radius() As Double
        Get
            Return m_Radius
        End Get
        Set(ByVal Value As Double)
            If m_Radius = Value Then Return
            ' The only check is a lower bound. Any positive value such as 0.75 or 3.0 is accepted,
            ' while 0 and negatives are ignored.
            If Value <= 0.0 Then Return
            m_Radius = Value
        End Set
    End Property

    Private m_StartWidth As Integer = 5
    <DefaultValue(5)> _
    Public Property StartWidth() As Integer
        Get
            Return m_StartWidth
        End Get
        Set(ByVal Value As Integer)
            If m_StartWidth = Value Then Return
            ' StartWidth and EndWidth share the range 1 to 1000 but are set independently, so an
            ' item may start at 5 and end at 40.
            If Value < 1 Or Value > 1000 Then Return
            m_StartWidth = Value
        End Set
    End Property

    Private m_EndWidth As Integer = 5
    <DefaultValue(5)> _
    Public Property EndWidth() As Integer
        Get
            Return m_EndWidth
        End Get
        Set(ByVal Value As Integer)
            If m_EndWidth = Value Then Return
            If Value < 1 Or Value > 1000 Then Return
            m_EndWidth = Value
        End Set
    End Property

    Private m_BorderColor As System.Drawing.Color = System.Drawing.Color.Black
    Public Property BorderColor() As System.Drawing.Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_BorderColor = Value Then Return
            m_BorderColor = Value
        End Set
    End Property

    Private m_BorderWidth As Integer = 1
    <DefaultValue(1)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Return
            ' Unlike the start and end widths, a border width of 0 is allowed; the cap is 10.
            If Value < 0 Or Value > 10 Then Return
            m_BorderWidth = Value
        End Set
    End Property

    Private m_PanelID As Integer = 0
    <DefaultValue(0)> _
    Public Property PanelID() As Integer
        Get
            Return m_PanelID
        End Get
        Set(ByVal Value As Integer)
            If m_PanelID = Value Then Return
            ' PanelID must be non-negative and has no upper bound. Nothing here checks it against
            ' any panel.
            If Value < 0 Then Return
            m_PanelID = Value
        End Set
    End Property

    Private m_ShadowWidth As Integer = 0
    <DefaultValue(0)> _
    Public Property ShadowWidth() As Integer
        Get
            Return m_ShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_ShadowWidth = Value Then Return
            ' Uses the same 0 to 10 range as BorderWidth.
            If Value < 0 Or Value > 10 Then Return
            m_ShadowWidth = Value
        End Set
    End Property


End Class
''' <summary>
''' Typed wrapper over CollectionBase: every operation goes through the inherited List, and reads
''' cast back to AnnularItem. Nothing checks for duplicates, so the same item can be stored twice.
''' </summary>
Public Class AnnularItemCollection
    Inherits CollectionBase

    ''' <summary>
    ''' Appends the array's items in order after any existing ones. A Nothing array fails at For
    ''' Each.
    ''' </summary>
    Public Sub AddRange(ByVal [Value]() As AnnularItem)
        '添加数组的成员到集合
        Dim objAnnular As AnnularItem
        For Each objAnnular In [Value]
            List.Add(objAnnular)
        Next
    End Sub

    Public Sub Add(ByVal [Value] As AnnularItem)
        '添加单个成员
        List.Add([Value])
    End Sub

    Public Sub Remove(ByVal [Value] As AnnularItem)
        '删除单个成员
        List.Remove([Value])
    End Sub

    Public Sub Insert(ByVal [Index] As Integer, ByVal objAnnular As AnnularItem)
        '插入成员到指定的索引位置
        List.Insert(Index, objAnnular)
    End Sub

    Public Function Contains(ByVal [Value] As AnnularItem) As Boolean
        '判断集合是否包含某个item
        Return List.Contains([Value])
    End Function

    Default Public Property Item(ByVal [Index] As Integer) As AnnularItem
        '将成员定义为默认属性
        Get
            ' An index outside 0 to Count-1 raises ArgumentOutOfRangeException from the inner
            ' list.
            Return CType(List(Index), AnnularItem)
        End Get

        Set(ByVal Value As AnnularItem)
            List(Index) = Value
        End Set
    End Property

    ReadOnly Property Count() As Integer
        '集合大小属性
        Get
            Return List.Count
        End Get
    End Property
End Class
