' Holds the settings for one caption: its text, alignment code, angle, position and size, color
' and font, a style code, and shadow and border values. It also holds a background with its own
' gradient colors, gradient mode and shadow. A typed list stores these captions. Guarded setters
' skip equal values and drop out-of-range values without error. Position and size accept any
' integer.
Option Explicit On
Imports System.ComponentModel
Imports System.ComponentModel.Design

''' <summary>
''' The attributes keep captions serializable but hide them from the component tray and the toolbox.
''' </summary>
<System.Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class CaptionItem
Inherits System.ComponentModel.Component
    '创建新组件时，它将组件添加到组件的 IContainer 并直接访问 Container。
    Public Sub New(ByVal Container As IContainer)
        ' Running the parameterless constructor first ensures the private container exists before
        ' this caption registers with the supplied container. That container will later dispose
        ' the caption.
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
        ' Only an explicit Dispose releases the inner container. The finalizer path passes False
        ' and skips it.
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

    Private m_Name As String = ""
    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            ' Name is stored without any check, so Nothing or an empty string is accepted.
            m_Name = Value
        End Set
    End Property

    ''' <summary>
    ''' The DefaultValue attribute matches this initializer, so the designer treats "CaptionXXX" as
    ''' the unchanged value.
    ''' </summary>
    Private m_Text As String = "CaptionXXX"
    <DefaultValue("CaptionXXX")> _
    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            If m_Text = Value Then Return
            m_Text = Value
        End Set
    End Property

    '对齐方式0左上/1上中/2右上/3左中/4居中/5右中/6左下/7下中/8右下'
    Private m_AlignMode As Integer = 4
    <DefaultValue(4)> _
    Public Property AlignMode() As Integer
        Get
            Return m_AlignMode
        End Get
        Set(ByVal Value As Integer)
            If m_AlignMode = Value Then Return
            ' Nine codes, 0 to 8, are valid. Setting 9 leaves the caption at its current code,
            ' which is 4 by default.
            If Value < 0 Or Value > 8 Then Return
            m_AlignMode = Value
        End Set
    End Property

    Private m_Angle As Integer = 0
    <DefaultValue(0)> _
       Public Property Angle() As Integer
        Get
            Return m_Angle
        End Get
        Set(ByVal Value As Integer)
            If m_Angle = Value Then Return
            ' The angle is in whole degrees from 0 to 360 inclusive. Fractional angles cannot be
            ' stored, and 361 is ignored.
            If Value < 0 Or Value > 360 Then Return
            m_Angle = Value
        End Set
    End Property

    Private m_X As Integer = 0
    <DefaultValue(0)> _
    Public Property X() As Integer
        Get
            Return m_X
        End Get
        Set(ByVal Value As Integer)
            ' X, Y, Width and Height have no range check, so negative or zero values are kept as
            ' given.
            If m_X = Value Then Return
            m_X = Value
        End Set
    End Property

    Private m_Y As Integer = 0
    <DefaultValue(0)> _
    Public Property Y() As Integer
        Get
            Return m_Y
        End Get
        Set(ByVal Value As Integer)
            If m_Y = Value Then Return
            m_Y = Value
        End Set
    End Property

    Private m_Width As Integer = 80
    <DefaultValue(80)> _
    Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then Return
            m_Width = Value
        End Set
    End Property

    Private m_Height As Integer = 20
    <DefaultValue(20)> _
    Public Property Height() As Integer
        Get
            Return m_Height
        End Get
        Set(ByVal Value As Integer)
            If m_Height = Value Then Return
            m_Height = Value
        End Set
    End Property

    Private m_Color As System.Drawing.Color = System.Drawing.Color.Black
    Public Property Color() As System.Drawing.Color
        Get
            Return m_Color
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_Color = Value Then Return
            m_Color = Value
        End Set
    End Property

    ''' <summary>
    ''' Each caption creates its own Arial 9-point regular font. Font has no DefaultValue attribute.
    ''' </summary>
    Private m_Font As New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Regular)
      Public Property Font() As System.Drawing.Font
        Get
            Return m_Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            ' Unlike the other setters, Font has no equality or Nothing check. The reference
            ' passed in replaces the current font directly.
            m_Font = Value
        End Set
    End Property

    Private m_Style As Integer = 0
    <DefaultValue(0)> _
       Public Property Style() As Integer
        Get
            Return m_Style
        End Get
        Set(ByVal Value As Integer)
            If m_Style = Value Then Return
            ' Style accepts codes 0 to 6. Setting 7 keeps the previous style.
            If Value < 0 Or Value > 6 Then Return
            m_Style = Value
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
            ' ShadowWidth and BackShadowWidth are separate settings with the same 0 to 10 range.
            If Value < 0 Or Value > 10 Then Return
            m_ShadowWidth = Value
        End Set
    End Property

    ''' <summary>
    ''' The background gradient runs from LightGray to Gray by default, independent of the text
    ''' Color.
    ''' </summary>
    Private m_BackFillStartColor As System.Drawing.Color = System.Drawing.Color.LightGray
    Public Property BackFillStartColor() As System.Drawing.Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_BackFillStartColor = Value Then Return
            m_BackFillStartColor = Value
        End Set
    End Property

    Private m_BackFillEndColor As System.Drawing.Color = System.Drawing.Color.Gray
    Public Property BackFillEndColor() As System.Drawing.Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_BackFillEndColor = Value Then Return
            m_BackFillEndColor = Value
        End Set
    End Property

    Private m_BackGradientMode As Integer = 4
    <DefaultValue(4)> _
    Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BackGradientMode = Value Then Return
            ' Uses the same 0 to 7 range and default of 4 as the annular item's gradient mode.
            If Value < 0 Or Value > 7 Then Return
            m_BackGradientMode = Value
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
            ' A border width of 0 is accepted; anything above 10 is ignored.
            If Value < 0 Or Value > 10 Then Return
            m_BorderWidth = Value
        End Set
    End Property

    Private m_BackShadowWidth As Integer = 0
    <DefaultValue(0)> _
    Public Property BackShadowWidth() As Integer
        Get
            Return m_BackShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BackShadowWidth = Value Then Return
            If Value < 0 Or Value > 10 Then Return
            m_BackShadowWidth = Value
        End Set
    End Property


End Class
''' <summary>
''' Typed list of captions backed by CollectionBase's List. Reads cast back to CaptionItem, and
''' nothing rejects duplicates.
''' </summary>
Public Class CaptionItemCollection
    Inherits CollectionBase

    ''' <summary>
    ''' Adds the array's captions in order. A Nothing array fails when For Each starts.
    ''' </summary>
    Public Sub AddRange(ByVal [Value]() As CaptionItem)
        '添加数组的成员到集合
        Dim objCaption As CaptionItem
        For Each objCaption In [Value]
            List.Add(objCaption)
        Next
    End Sub

    Public Sub Add(ByVal [Value] As CaptionItem)
        '添加单个成员
        List.Add([Value])
    End Sub

    Public Sub Remove(ByVal [Value] As CaptionItem)
        '删除单个成员
        List.Remove([Value])
    End Sub

    Public Sub Insert(ByVal [Index] As Integer, ByVal objCaption As CaptionItem)
        '插入成员到指定的索引位置
        List.Insert(Index, objCaption)
    End Sub

    Public Function Contains(ByVal [Value] As CaptionItem) As Boolean
        '判断集合是否包含某个item
        Return List.Contains([Value])
    End Function

    Default Public Property Item(ByVal [Index] As Integer) As CaptionItem
        '将成员定义为默认属性
        Get
            ' Indexes outside 0 to Count-1 raise ArgumentOutOfRangeException.
            Return CType(List(Index), CaptionItem)
        End Get

        Set(ByVal Value As CaptionItem)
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
