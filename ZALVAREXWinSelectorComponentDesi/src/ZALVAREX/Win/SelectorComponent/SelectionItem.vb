' Holds the appearance settings for one selectable item (shape, size, caption text and placement,
' three caption line points, gradient fill, picture, border, shadow and a wave file name) as a
' designer-friendly component, plus a typed list of such items. Every Integer setter returns early
' on an unchanged value and silently drops values outside its allowed range, so these properties
' never throw on bad input. The item owns its built-in default font and whatever picture it holds,
' and frees both in Dispose. A font assigned from outside is left to whoever supplied it.
' SelectionItemCollection keeps items in CollectionBase's inner list and hands them back typed.
Imports ZALVAREX.Win.SelectorComponent.Design
Imports System.ComponentModel
Imports System.Drawing.Drawing2D


Namespace Global.ZALVAREX.Win.SelectorComponent
''' <summary>
''' Serializable and hidden from both the toolbox and the designer's component tray, yet still a
''' full Component that can be placed in a container.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class SelectionItem
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Runs the parameterless constructor first, then registers with the given container so that
    ''' disposing the container also disposes this item; Container must not be Nothing or the Add
    ''' call throws.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' Field initializers run after MyBase.New and before InitializeComponent, so every property
    ''' already holds its default when the components container is created.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The picture and owned font are released only on an explicit Dispose, not on
        ' finalization; each is set to Nothing so a second Dispose leaves them alone.
        If disposing Then
            If Not (m_Picture Is Nothing) Then
                m_Picture.Dispose()
                m_Picture = Nothing
            End If

            ' m_OwnFont becomes Nothing once a different font is assigned through Font, so a
            ' caller's font is never disposed here.
            If Not (m_OwnFont Is Nothing) Then
                m_OwnFont.Dispose()
                m_OwnFont = Nothing
            End If

            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#End Region

    ' Control properties

    Private m_Name As String = ""
    ''' <summary>
    ''' No change or range check: any string, including Nothing, is stored as given.
    ''' </summary>
    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    Private m_Shape As Integer = 1
    ''' <summary>
    ''' Accepted range is 0 to 11; the default 1 matches the DefaultValue attribute, so the designer
    ''' writes Shape only when it differs.
    ''' </summary>
    <DefaultValue(1)> _
    Public Property Shape() As Integer
        Get
            Return m_Shape
        End Get
        Set(ByVal Value As Integer)
            ' Equal values exit early and out-of-range values are dropped without error; for
            ' example, setting 12 or -1 keeps the previous Shape.
            If m_Shape = Value Then Exit Property
            If Value < 0 Or Value > 11 Then Exit Property
            m_Shape = Value
        End Set
    End Property

    Private m_Length As Integer = 10
    ''' <summary>
    ''' Length and Width both accept 0 to 1000; setting 1001 is ignored and the old value stays.
    ''' </summary>
    <DefaultValue(10)> _
    Public Property Length() As Integer
        Get
            Return m_Length
        End Get
        Set(ByVal Value As Integer)
            If m_Length = Value Then Exit Property
            If Value < 0 Or Value > 1000 Then Exit Property
            m_Length = Value
        End Set
    End Property

    Private m_Width As Integer = 4
    <DefaultValue(4)> _
    Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then Exit Property
            If Value < 0 Or Value > 1000 Then Exit Property
            m_Width = Value
        End Set
    End Property

    Private m_Caption As String = "Selection"
    <DefaultValue("Selection")> _
    Public Property Caption() As String
        Get
            Return m_Caption
        End Get
        Set(ByVal Value As String)
            ' The Visual Basic = on strings treats Nothing and an empty string as equal, so
            ' assigning Nothing over an empty caption is a no-op.
            If m_Caption = Value Then Exit Property
            m_Caption = Value
        End Set
    End Property

    Private m_CaptionColor As System.Drawing.Color = Color.White
    Public Property CaptionColor() As System.Drawing.Color
        Get
            Return m_CaptionColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_CaptionColor = Value Then Exit Property
            m_CaptionColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Each item creates its own Arial 9 font. This declaration must stay above m_Font, because
    ''' initializers run in declaration order and m_Font copies this reference.
    ''' </summary>
    Private m_OwnFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Private m_Font As Font = m_OwnFont
    Public Property Font() As Font
        Get
            Return m_Font
        End Get
        Set(ByVal Value As Font)
            ' Assigning any other font disposes the built-in one and gives up ownership for good.
            ' For example, after Font = someFont, m_OwnFont is Nothing and Dispose leaves someFont
            ' alone. Assigning the built-in font back to itself keeps it.
            If Not (m_OwnFont Is Nothing) AndAlso Not (Value Is m_OwnFont) Then
                m_OwnFont.Dispose()
                m_OwnFont = Nothing
            End If
            m_Font = Value
        End Set
    End Property

    Private m_CaptionStyle As Integer = 0
    ''' <summary>
    ''' Accepted range is 0 to 6.
    ''' </summary>
    <DefaultValue(0)> _
    Public Property CaptionStyle() As Integer
        Get
            Return m_CaptionStyle
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionStyle = Value Then Exit Property
            If Value < 0 Or Value > 6 Then Exit Property
            m_CaptionStyle = Value
        End Set
    End Property

    ''' <summary>
    ''' The caption offsets X and Y each take -1000 to 1000; X starts at 2 but, unlike Y, carries no
    ''' DefaultValue attribute.
    ''' </summary>
    Private m_CaptionOffsetX As Integer = 2
    Public Property CaptionOffsetX() As Integer
        Get
            Return m_CaptionOffsetX
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionOffsetX = Value Then Exit Property
            If Value < -1000 Or Value > 1000 Then Exit Property
            m_CaptionOffsetX = Value
        End Set
    End Property

    Private m_CaptionOffsetY As Integer = 0
    <DefaultValue(0)> _
    Public Property CaptionOffsetY() As Integer
        Get
            Return m_CaptionOffsetY
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionOffsetY = Value Then Exit Property
            If Value < -1000 Or Value > 1000 Then Exit Property
            m_CaptionOffsetY = Value
        End Set
    End Property

    ''' <summary>
    ''' Each of the three caption line points has X and Y offsets limited to -1000 to 1000, all
    ''' starting at 0. These names are public and are what designer code sets, so renaming them
    ''' breaks those callers.
    ''' </summary>
    Private m_CaptionLinePoint1OffsetsetX As Integer = 0
    <DefaultValue(0)> _
    Public Property CaptionLinePoint1OffsetsetX() As Integer
        Get
            Return m_CaptionLinePoint1OffsetsetX
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionLinePoint1OffsetsetX = Value Then Exit Property
            If Value < -1000 Or Value > 1000 Then Exit Property
            m_CaptionLinePoint1OffsetsetX = Value
        End Set
    End Property

    Private m_CaptionLinePoint1OffsetsetY As Integer = 0
    <DefaultValue(0)> _
    Public Property CaptionLinePoint1OffsetsetY() As Integer
        Get
            Return m_CaptionLinePoint1OffsetsetY
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionLinePoint1OffsetsetY = Value Then Exit Property
            If Value < -1000 Or Value > 1000 Then Exit Property
            m_CaptionLinePoint1OffsetsetY = Value
        End Set
    End Property

    Private m_CaptionLinePoint2OffsetsetX As Integer = 0
    <DefaultValue(0)> _
    Public Property CaptionLinePoint2OffsetsetX() As Integer
        Get
            Return m_CaptionLinePoint2OffsetsetX
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionLinePoint2OffsetsetX = Value Then Exit Property
            If Value < -1000 Or Value > 1000 Then Exit Property
            m_CaptionLinePoint2OffsetsetX = Value
        End Set
    End Property

    Private m_CaptionLinePoint2OffsetsetY As Integer = 0
    <DefaultValue(0)> _
    Public Property CaptionLinePoint2OffsetsetY() As Integer
        Get
            Return m_CaptionLinePoint2OffsetsetY
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionLinePoint2OffsetsetY = Value Then Exit Property
            If Value < -1000 Or Value > 1000 Then Exit Property
            m_CaptionLinePoint2OffsetsetY = Value
        End Set
    End Property

    Private m_CaptionLinePoint3OffsetsetX As Integer = 0
    <DefaultValue(0)> _
    Public Property CaptionLinePoint3OffsetsetX() As Integer
        Get
            Return m_CaptionLinePoint3OffsetsetX
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionLinePoint3OffsetsetX = Value Then Exit Property
            If Value < -1000 Or Value > 1000 Then Exit Property
            m_CaptionLinePoint3OffsetsetX = Value
        End Set
    End Property

    Private m_CaptionLinePoint3OffsetsetY As Integer = 0
    <DefaultValue(0)> _
    Public Property CaptionLinePoint3OffsetsetY() As Integer
        Get
            Return m_CaptionLinePoint3OffsetsetY
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionLinePoint3OffsetsetY = Value Then Exit Property
            If Value < -1000 Or Value > 1000 Then Exit Property
            m_CaptionLinePoint3OffsetsetY = Value
        End Set
    End Property

    Private m_CaptionLineColor As System.Drawing.Color = Color.Black
    Public Property CaptionLineColor() As System.Drawing.Color
        Get
            Return m_CaptionLineColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_CaptionLineColor = Value Then Exit Property
            m_CaptionLineColor = Value
        End Set
    End Property

    Private m_CaptionLineWidth As Integer = 0
    ''' <summary>
    ''' CaptionLineWidth, BorderWidth and ShadowWidth all accept 0 to 10 and ignore anything else.
    ''' </summary>
    <DefaultValue(0)> _
    Public Property CaptionLineWidth() As Integer
        Get
            Return m_CaptionLineWidth
        End Get
        Set(ByVal Value As Integer)
            If m_CaptionLineWidth = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_CaptionLineWidth = Value
        End Set
    End Property

    Private m_FillStartColor As System.Drawing.Color = Color.White
    Public Property FillStartColor() As System.Drawing.Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_FillStartColor = Value Then Exit Property
            m_FillStartColor = Value
        End Set
    End Property

    Private m_FillEndColor As System.Drawing.Color = Color.DarkGray
    Public Property FillEndColor() As System.Drawing.Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_FillEndColor = Value Then Exit Property
            m_FillEndColor = Value
        End Set
    End Property

    Private m_GradientMode As Integer = 4
    ''' <summary>
    ''' Accepted range is 0 to 7, with 4 as the default.
    ''' </summary>
    <DefaultValue(4)> _
    Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            m_GradientMode = Value
        End Set
    End Property

    Private m_Picture As Image
    ''' <summary>
    ''' Has no change or range check. The item's Dispose disposes whatever Image is held here, so
    ''' the image should not be shared with code that also disposes it. Replacing the picture does
    ''' not dispose the previous image.
    ''' </summary>
    <DefaultValue(GetType(Image), Nothing)> _
    <Browsable(True)> _
    Public Property Picture() As Image
        Get
            Return m_Picture
        End Get
        Set(ByVal Value As Image)
            m_Picture = Value
        End Set
    End Property

    Private m_PictureTransparent As Boolean = False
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

    Private m_PictureTransColor As System.Drawing.Color = Color.Blue
    Public Property PictureTransColor() As System.Drawing.Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_PictureTransColor = Value Then Exit Property
            m_PictureTransColor = Value
        End Set
    End Property

    Private m_BorderColor As System.Drawing.Color = Color.Black
    Public Property BorderColor() As System.Drawing.Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            If m_BorderColor = Value Then Exit Property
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
            If m_BorderWidth = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_BorderWidth = Value
        End Set
    End Property

    Private m_ShadowWidth As Integer = 0
    <DefaultValue(0)> _
    Public Property ShadowWidth() As Integer
        Get
            Return m_ShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_ShadowWidth = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property
            m_ShadowWidth = Value
        End Set
    End Property

    ''' <summary>
    ''' With no initializer, the field starts as Nothing; the setter stores any string unchecked.
    ''' </summary>
    Private m_WaveFile As String
    <DefaultValue("")> _
    Public Property WaveFile() As String
        Get
            Return m_WaveFile
        End Get
        Set(ByVal Value As String)
            m_WaveFile = Value
        End Set
    End Property

End Class

''' <summary>
''' Typed wrapper over CollectionBase in which every member goes through the protected List.
''' Duplicates are kept, and order is the order of insertion.
''' </summary>
Public Class SelectionItemCollection
    Inherits System.Collections.CollectionBase

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Adds in array order, one at a time, so if an Add throws partway through, the earlier items
    ''' stay added; a Nothing array throws before anything is added.
    ''' </summary>
    Public Sub AddRange(ByVal Value() As SelectionItem)
        For Each Selection As SelectionItem In Value
            List.Add(Selection)
        Next
    End Sub

    Public Sub Add(ByVal Value As SelectionItem)
        List.Add(Value)
    End Sub

    ''' <summary>
    ''' CollectionBase removes the first match found by IndexOf and raises ArgumentException for an
    ''' item that is not in the list.
    ''' </summary>
    Public Sub Remove(ByVal Value As SelectionItem)
        List.Remove(Value)
    End Sub

    ''' <summary>
    ''' Index may equal Count to append; any value outside 0 to Count throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub Insert(ByVal Index As Integer, ByVal objSelection As SelectionItem)
        List.Insert(Index, objSelection)
    End Sub

    ''' <summary>
    ''' Matching uses Equals, which for a Component is reference identity, so a different item with
    ''' identical settings is not found.
    ''' </summary>
    Public Function Contains(ByVal Value As SelectionItem) As Boolean
        Return List.Contains(Value)
    End Function

    ''' <summary>
    ''' Zero-based; the getter's CType fails only if something other than a SelectionItem has
    ''' reached the inner list.
    ''' </summary>
    Default Public Property Item(ByVal Index As Integer) As SelectionItem
        Get
            Return CType(List(Index), SelectionItem)
        End Get
        Set(ByVal Value As SelectionItem)
            List(Index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Shadows CollectionBase.Count and returns the same inner list count.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Return MyBase.List.Count
        End Get
    End Property
End Class

End Namespace
