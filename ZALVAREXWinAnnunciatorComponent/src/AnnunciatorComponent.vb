' Defines a designer-hostable caption component whose properties hold text, position, size, angle,
' alignment, colors, font, shadow and border settings, plus a strongly typed list that stores
' these captions. Each setter only stores its value: it raises no event and triggers no redraw, so
' anything that draws a caption must read the properties again after a change. Several integer
' setters accept only a fixed range and quietly keep the old value for anything outside it. The
' collection passes each call straight through to the CollectionBase inner list.
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Drawing2D

Imports System.ComponentModel.Design.Serialization
Imports System.CodeDom

#Region "标注项集合"
''' <summary>
''' Hidden from the toolbox and from the component tray, so captions live as items inside a
''' collection rather than as standalone dropped components.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class CaptionItem
    Inherits System.ComponentModel.Component

#Region "构造函数"
    ''' <summary>
    ''' Runs the parameterless constructor first so the inner container exists, then registers with
    ''' the given container, tying this caption's lifetime to it; passing Nothing throws when Add is
    ''' called.
    ''' </summary>
    Public Sub New(ByVal Container As IContainer)
        MyClass.New()

        '
        ' Required for Windows.Forms Class Composition Designer support
        '
        Container.Add(Me)
    End Sub

    Sub New()

        MyBase.New()

        '
        ' This call is required by the Component Designer.
        '
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose( _
        ByVal disposing As Boolean)
        ' Only an explicit Dispose(True) releases the inner container; a finalizer call with False
        ' skips it, because other managed objects may already be finalized by then.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

    ' Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#Region "属性"

    ''' <summary>
    ''' Stored without validation, so duplicate or empty names are accepted and nothing here keeps
    ''' names unique.
    ''' </summary>
    Private m_Name As String = ""
    <System.ComponentModel.DefaultValue("")> Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    Private m_Text As String = "CaptionXXX"
    <System.ComponentModel.DefaultValue("CaptionXXX")> Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            If m_Text = Value Then Exit Property
            m_Text = Value
        End Set
    End Property
    '标注的Align值
    '0:None；
    '1:TopLeft；
    '2:TopRight；
    '3:TopMiddle；
    '4:BottomLeft；
    '5:BottomRight；
    '6:BottomMiddle；
    '7:MiddleLeft；
    '8:MiddleRight.
    Private m_AlignMode As Integer = 4
    <System.ComponentModel.DefaultValue(4)> _
    Public Property AlignMode() As Integer
        Get
            Return m_AlignMode
        End Get
        Set(ByVal Value As Integer)
            If m_AlignMode = Value Then Exit Property

            ' An out-of-range value such as 9 or -1 is dropped without an error, so the caller
            ' cannot tell the assignment failed and the property keeps reporting the previous
            ' mode.
            If Value < 0 Or Value > 8 Then Exit Property      '限制m_AlignMode的可能取值的个数

            m_AlignMode = Value
        End Set
    End Property

    Private m_Angle As Integer = 0
    <System.ComponentModel.DefaultValue(0)> Public Property Angle() As Integer
        Get
            Return m_Angle
        End Get
        Set(ByVal Value As Integer)
            If m_Angle = Value Then Exit Property
            ' Both ends are inclusive, so 0 and 360 are accepted; a negative turn such as -90 is
            ' ignored and must be given as 270 instead.
            If Value < 0 Or Value > 360 Then Exit Property
            m_Angle = Value
        End Set
    End Property

    ''' <summary>
    ''' X and Y have no bounds, so negative positions are stored as given.
    ''' </summary>
    Private m_X As Integer = 0
    <System.ComponentModel.DefaultValue(0)> Public Property X() As Integer
        Get
            Return m_X
        End Get
        Set(ByVal Value As Integer)
            If m_X = Value Then Exit Property
            m_X = Value
        End Set
    End Property

    Private m_Y As Integer = 0
    <System.ComponentModel.DefaultValue(0)> Public Property Y() As Integer
        Get
            Return m_Y
        End Get
        Set(ByVal Value As Integer)
            If m_Y = Value Then Exit Property
            m_Y = Value
        End Set
    End Property

    ''' <summary>
    ''' Width and Height have no bounds; zero or negative sizes are stored unchanged.
    ''' </summary>
    Private m_Width As Integer = 80
    <System.ComponentModel.DefaultValue(80)> Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then Exit Property
            m_Width = Value
        End Set
    End Property

    Private m_Height As Integer = 20
    <System.ComponentModel.DefaultValue(20)> Public Property Height() As Integer
        Get
            Return m_Height
        End Get
        Set(ByVal Value As Integer)
            If m_Height = Value Then Exit Property
            m_Height = Value
        End Set
    End Property

    Private m_Color As Color = Color.Black
    Public Property Color() As Color
        Get
            Return m_Color
        End Get
        Set(ByVal Value As Color)
            If m_Color = Value Then Exit Property
            m_Color = Value
        End Set
    End Property

    ''' <summary>
    ''' Each caption creates its own default Font; the setter has no equality check, accepts Nothing
    ''' and does not dispose the Font it replaces.
    ''' </summary>
    Private m_Font As Font = New Font("Arial", 9, FontStyle.Regular)
    Public Property Font() As Font
        Get
            Return m_Font
        End Get
        Set(ByVal Value As Font)
            m_Font = Value
        End Set
    End Property
    '当标注的Angle>0,Style=0 横向；
    '当标注的Angle<=0,Style=0 横向；
    '当标注的Angle>0,Style=1 纵向；
    '当标注的Angle<=0,Style=1 纵向.
    Private m_Style As Integer = 0
    <System.ComponentModel.DefaultValue(0)> Public Property Style() As Integer
        Get
            Return m_Style
        End Get
        Set(ByVal Value As Integer)
            If m_Style = Value Then Exit Property

            ' The setter accepts any value from 0 through 6; anything outside that range is
            ' ignored and the old style is kept.
            If Value < 0 Or Value > 6 Then Exit Property      '限制m_Style的可能取值的个数

            m_Style = Value
        End Set
    End Property


    Private m_ShadowWidth As Integer = 0
    <System.ComponentModel.DefaultValue(0)> Public Property ShadowWidth() As Integer
        Get
            Return m_ShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_ShadowWidth = Value Then Exit Property

            ' Allowed widths run from 0 to 10 inclusive; assigning 11, for example, leaves the
            ' previous width in place.
            If Value < 0 Or Value > 10 Then Exit Property      '限制m_ShadowWidth的可能取值的个数

            m_ShadowWidth = Value

        End Set
    End Property

    ''' <summary>
    ''' With the defaults the background runs from LightGray at the start to Gray at the end.
    ''' </summary>
    Private m_BackFillStartColor As Color = Color.LightGray
    Public Property BackFillStartColor() As Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_BackFillStartColor = Value Then Exit Property
            m_BackFillStartColor = Value

        End Set
    End Property

    Private m_BackFillEndColor As Color = Color.Gray
    Public Property BackFillEndColor() As Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_BackFillEndColor = Value Then Exit Property
            m_BackFillEndColor = Value

        End Set
    End Property

    Private m_BackGradientMode As Integer = 4
    <System.ComponentModel.DefaultValue(4)> Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BackGradientMode = Value Then Exit Property
            ' Valid modes run 0 through 7, with 4 as the default; other values are ignored.
            If Value < 0 Or Value > 7 Then Exit Property
            m_BackGradientMode = Value

        End Set
    End Property

    Private m_BorderColor As Color = Color.Black
    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderColor = Value Then Exit Property
            m_BorderColor = Value

        End Set
    End Property

    Private m_BorderWidth As Integer = 1
    <System.ComponentModel.DefaultValue(1)> Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Exit Property

            ' Zero is accepted here, so a border can be set to no width at all.
            If Value < 0 Or Value > 10 Then Exit Property      '限制m_BorderWidth的可能取值的个数

            m_BorderWidth = Value

        End Set
    End Property

    Private m_BackShadowWidth As Integer = 0
    <System.ComponentModel.DefaultValue(0)> Public Property BackShadowWidth() As Integer
        Get
            Return m_BackShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BackShadowWidth = Value Then Exit Property

            ' Same 0 to 10 limit as ShadowWidth; values outside it are discarded.
            If Value < 0 Or Value > 10 Then Exit Property      '限制m_BackShadowWidth的可能取值的个数

            m_BackShadowWidth = Value

        End Set
    End Property
#End Region

End Class


#End Region

#Region "标注项集合"
''' <summary>
''' Typed wrapper whose members all go through the inner List, so CollectionBase's validation and
''' its On* hooks run for every add, insert, remove and indexed set.
''' </summary>
Public Class CaptionItemCollection
    Inherits CollectionBase

    Public Sub AddRange(ByVal Value As CaptionItem())
        ' Use the List.Add method to add objects to the  
        ' internal ArrayList that stores collection objects. 
        Dim S As CaptionItem
        ' A Nothing array makes For Each throw before anything is added; if one element is
        ' rejected partway, the elements before it stay in the list.
        For Each S In Value
            Me.List.Add(S)
        Next
    End Sub

    Sub Add(ByVal Value As CaptionItem)
        ' Use the List.Add method to add objects to the  
        ' internal ArrayList that stores collection objects. 
        List.Add(Value)
    End Sub

    ''' <summary>
    ''' Removes the first matching entry; CaptionItem does not override Equals, so matching is by
    ''' reference, not by equal property values.
    ''' </summary>
    Sub Remove(ByVal Value As CaptionItem)
        ' Use the List.Remove method to remove objects from 
        ' the collection.
        List.Remove(Value)
    End Sub

    ''' <summary>
    ''' Index may range from 0 to Count inclusive, where Count appends at the end.
    ''' </summary>
    Sub Insert(ByVal Index As Integer, ByVal objCaption As CaptionItem)
        ' Insert a new object into the collection at the specified
        ' location.
        List.Insert(Index, objCaption)
    End Sub

    Function Contains(ByVal Value As CaptionItem) As Boolean
        Return List.Contains(Value)
    End Function

    Default Property Item(ByVal Index As Integer) As CaptionItem
        ' Indexer method of the Collection.
        Get
            ' An index outside 0 to Count-1 throws ArgumentOutOfRangeException from the inner
            ' list.
            Return CType(List.Item(Index), CaptionItem)
        End Get

        Set(ByVal Value As CaptionItem)
            List.Item(Index) = Value
        End Set
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            ' Reports the same number of items as the inner list.
            Return List.Count
        End Get
    End Property
End Class
#End Region
