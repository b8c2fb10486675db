' Defines a portion item component and a typed list that holds such items. A PortionItem stores
' one entry's name, numeric value, gradient start and end colours and mode, an optional picture
' with its transparency colour, and the colour, relative position and font of its data label. Most
' setters skip unchanged values, and some silently ignore values outside a fixed range.
' PortionItemCollection wraps CollectionBase's inner list so that callers can add, insert, index
' and remove PortionItem objects without casting. No drawing happens here; other code reads these
' properties.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Collections
Imports System.ComponentModel.Design
''' <summary>
''' Hidden from the toolbox and the design surface, so items are created in code or inside a
''' collection rather than dropped onto a form.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class PortionItem
    Inherits System.ComponentModel.Component

#Region " Windows Form 设计器生成的代码 "

    ''' <summary>
    ''' Registering with the container lets the designer's container dispose this item along with
    ''' the rest of its components.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        '需要 Windows.Forms 类组合设计器的支持
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        '该调用是 Windows.Forms 组件设计器所必需的。
        InitializeComponent()

    End Sub

    '组件重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed resources are released only on an explicit Dispose, not during finalization.
        If disposing Then
            If Not m_Picture Is Nothing Then
                m_Picture.Dispose()
                m_Picture = Nothing
            End If
            ' Only the font created by this class is disposed here, even if DigitalFont has since
            ' been pointed at a caller's font.
            If Not m_OwnedDigitalFont Is Nothing Then
                m_OwnedDigitalFont.Dispose()
                m_OwnedDigitalFont = Nothing
            End If
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows.Forms 组件设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows.Forms 组件设计器所必需的
    '可以使用 Windows.Forms 组件设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

#End Region

#Region "属性"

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

    Private m_Value As Double = 0
    <DefaultValue(0.0)> _
    Public Property Value() As Double
        Get
            Return m_Value
        End Get
        Set(ByVal Value As Double)
            ' Once the current year is past the coded limit, every assignment shows a message box
            ' and leaves the stored value as it was.
            If Year(Now) > 2010 Then
                MsgBox("Trial time expired")
                Exit Property
            End If

            ' An equal value returns early, so assigning the same number twice does nothing.
            If m_Value = Value Then Exit Property
            m_Value = Value

        End Set
    End Property

    Private m_FillStartColor As System.Drawing.Color = System.Drawing.Color.Red
    Public Property FillStartColor() As Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_FillStartColor = Value Then Exit Property
            m_FillStartColor = Value

        End Set
    End Property

    Private m_FillEndColor As System.Drawing.Color = System.Drawing.Color.Black
    Public Property FillEndColor() As Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_FillEndColor = Value Then Exit Property
            m_FillEndColor = Value
        End Set
    End Property

    Private m_GradientMode As Integer = 0   '颜色渐变模式，0为水平模式,1为垂直模式
    <DefaultValue(0)> _
    Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then Exit Property
            ' Only 0 through 7 are kept; setting 9, for example, leaves the previous mode in place
            ' with no error.
            If (Value < 0 Or Value > 7) Then Exit Property
            m_GradientMode = Value

        End Set
    End Property

    Private m_Picture As System.Drawing.Image '图片
    <Browsable(True), DefaultValue(CStr(Nothing))> _
    Public Property Picture() As Image
        Get
            Return m_Picture
        End Get
        Set(ByVal Value As Image)
            m_Picture = Value
        End Set
    End Property

    Private m_PictureTransparent As Boolean = False '是否使用图片内部透明色
    <DefaultValue(False)> _
    Public Property PictureTransparent() As Boolean
        Get
            Return m_PictureTransparent
        End Get
        Set(ByVal Value As Boolean)
            If m_PictureTransparent = Value Then Exit Property
            m_PictureTransparent = Value

        End Set
    End Property
    Private m_PictureTransColor As System.Drawing.Color = System.Drawing.Color.Blue '图片用作透明颜色的颜色
    Public Property PictureTransColor() As Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal Value As Color)
            If m_PictureTransColor = Value Then Exit Property
            m_PictureTransColor = Value

        End Set
    End Property


    Private m_DigitalColor As System.Drawing.Color = System.Drawing.Color.White
    Public Property DigitalColor() As Color
        Get
            Return m_DigitalColor
        End Get
        Set(ByVal Value As Color)
            If m_DigitalColor = Value Then Exit Property
            m_DigitalColor = Value
        End Set
    End Property

    Private m_DigitalX As Double = 0.5      '数据标签相对中心点X坐标
    <DefaultValue(0.5)> _
    Public Property DigitalX() As Double
        Get
            Return m_DigitalX
        End Get
        Set(ByVal Value As Double)
            If m_DigitalX = Value Then Exit Property
            ' Values from -1 to 2 are accepted, so the label may sit outside the item's area; 2.5
            ' is dropped silently and the old value stays.
            If (Value < -1 Or Value > 2) Then Exit Property
            m_DigitalX = Value

        End Set
    End Property

    Private m_DigitalY As Double = 0.5      '数据标签相对中心点Y坐标   
    <DefaultValue(0.5)> _
    Public Property DigitalY() As Double
        Get
            Return m_DigitalY
        End Get
        Set(ByVal Value As Double)
            If m_DigitalY = Value Then Exit Property
            If (Value < -1 Or Value > 2) Then Exit Property
            m_DigitalY = Value

        End Set
    End Property

    Private m_DigitalFont As System.Drawing.Font = _
        New System.Drawing.Font("Arial", 9, FontStyle.Regular)   '数据标签字体
    ''' <summary>
    ''' Keeps a reference to the font built above, so Dispose can free it after DigitalFont has been
    ''' replaced.
    ''' </summary>
    Private m_OwnedDigitalFont As System.Drawing.Font = m_DigitalFont
    Public Property DigitalFont() As Font
        Get
            Return m_DigitalFont
        End Get
        Set(ByVal Value As Font)
            ' Only the reference is stored, so a caller who passes a font must keep it alive and
            ' dispose it later.
            m_DigitalFont = Value
        End Set
    End Property


    Private m_Tag As String
    Public Property Tag() As String
        Get
            Return m_Tag
        End Get
        Set(ByVal Value As String)
            m_Tag = Value
        End Set
    End Property
#End Region


End Class

Public Class PortionItemCollection
    Inherits System.Collections.CollectionBase

    ''' <summary>
    ''' Adds items one at a time in array order; a Nothing array throws before anything is added.
    ''' </summary>
    Public Sub AddRange(ByVal Value() As PortionItem)

        Dim objData As PortionItem
        For Each objData In Value

            List.Add(objData)
        Next

    End Sub

    Public Sub Add(ByVal Value As PortionItem)

        List.Add(Value)

    End Sub
    ''' <summary>
    ''' CollectionBase raises ArgumentException when the item is not in the list.
    ''' </summary>
    Public Sub Remove(ByVal Value As PortionItem)

        List.Remove(Value)

    End Sub


    ''' <summary>
    ''' Index must lie from 0 to Count inclusive, and inserting at Count appends.
    ''' </summary>
    Public Sub Insert(ByVal Index As Integer, ByVal objPortion As PortionItem)
        List.Insert(Index, objPortion)
    End Sub

    Public Function Contains(ByVal Value As PortionItem) As Boolean

        Return List.Contains(Value)

    End Function
    ''' <summary>
    ''' The getter casts the stored object back to PortionItem, and the index must be within 0 to
    ''' Count - 1.
    ''' </summary>
    Default Public Property Item(ByVal Index As Integer) As PortionItem
        Get
            Return CType(List.Item(Index), PortionItem)
        End Get
        Set(ByVal Value As PortionItem)
            List.Item(Index) = Value
        End Set

    End Property
    Public ReadOnly Property Count() As Integer
        Get

            Return List.Count
        End Get
    End Property


End Class
