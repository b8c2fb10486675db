' Defines the caption, bar and band items that an Indicator keeps in its lists, plus a typed
' CollectionBase list for each item type. Each item is a component that only stores appearance and
' value settings. All three item classes are marked serializable and hidden from the toolbox and
' the design surface, so they are created and edited through their owner rather than placed on a
' form. Setters share one pattern: a value outside a fixed range is dropped silently, leaving the
' previous setting. No setter raises a change event, so the designer's component editor announces
' changes for every item itself.
Imports System
Imports System.Collections
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms
Imports System.Windows.Forms.Design


''' <summary>
''' Text label with its own position, size, rotation, font, gradient background, shadow and border
''' settings. Each DefaultValue attribute in this class equals the matching field initializer, so
''' the designer writes out only properties changed from those starting values.
''' </summary>
<Serializable()> _
<ToolboxItem(False)> _
<DesignTimeVisible(False)> _
Public Class CaptionItem
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Adding the item to the supplied container ties its lifetime to that container, which
    ''' disposes it along with its other components; passing Nothing makes Container.Add fail with
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Releases the private components container before the base Component cleanup, which also
    ''' removes the item from its site's container.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    ''' <summary>
    ''' Item name kept as a plain property of its own, independent of any Site name a designer
    ''' assigns.
    ''' </summary>
    Private m_Name As String = ""                       'Tên của CaptionItem

    Private m_Text As String = "CaptionXXX"
    Private m_AlignMode As Integer = 4
    Private m_Angle As Integer = 0
    Private m_X As Integer = 0
    Private m_Y As Integer = 0
    Private m_Width As Integer = 80
    Private m_Height As Integer = 20
    ''' <summary>
    ''' Each caption starts with its own Font instance; the Font setter stores the caller's object
    ''' itself, so that object is shared rather than copied.
    ''' </summary>
    Private m_Font As Font = New Font("Arial", 9, FontStyle.Regular)
    Private m_Color As Color = Color.Black
    Private m_Style As Integer = 0
    Private m_ShadowWidth As Integer = 0

    Private m_BackFillStartColor As Color = Color.LightGray
    Private m_BackFillEndColor As Color = Color.Gray
    Private m_BackGradientMode As Integer = 4
    Private m_BackShadowWidth As Integer = 0

    Private m_BorderColor As Color = Color.Black
    Private m_BorderWidth As Integer = 1

    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    <DefaultValue("CaptionXXX")> _
    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            If m_Text = Value Then Exit Property
            m_Text = Value
        End Set
    End Property

    <DefaultValue(4)> _
    Public Property AlignMode() As Integer
        Get
            Return m_AlignMode
        End Get
        Set(ByVal Value As Integer)
            If m_AlignMode = Value Then Exit Property
            ' Only 0 through 8 are kept; for example, setting 9 or -1 leaves the current mode (4
            ' unless changed) in place and raises no error.
            If Value < 0 Or Value > 8 Then Exit Property
            m_AlignMode = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property Angle() As Integer
        Get
            Return m_Angle
        End Get
        Set(ByVal Value As Integer)
            If m_Angle = Value Then Exit Property
            ' Accepts 0 through 360 inclusive; 450 or -90 are ignored rather than wrapped into
            ' that range.
            If Value < 0 Or Value > 360 Then Exit Property
            m_Angle = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property X() As Integer
        Get
            Return m_X
        End Get
        Set(ByVal Value As Integer)
            ' Position and size setters accept any Integer, including zero and negatives, unlike
            ' the bounded settings in this class.
            If m_X = Value Then Exit Property
            m_X = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property Y() As Integer
        Get
            Return m_Y
        End Get
        Set(ByVal Value As Integer)
            If m_Y = Value Then Exit Property
            m_Y = Value
        End Set
    End Property

    <DefaultValue(80)> _
    Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then Exit Property
            m_Width = Value
        End Set
    End Property

    <DefaultValue(20)> _
    Public Property Height() As Integer
        Get
            Return m_Height
        End Get
        Set(ByVal Value As Integer)
            If m_Height = Value Then Exit Property
            m_Height = Value
        End Set
    End Property

    Public Property Color() As Color
        Get
            Return m_Color
        End Get
        Set(ByVal Value As Color)
            If m_Color = Value Then Exit Property
            m_Color = Value
        End Set
    End Property

    Public Property Font() As Font
        Get
            Return m_Font
        End Get
        Set(ByVal Value As Font)
            m_Font = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property Style() As Integer
        Get
            Return m_Style
        End Get
        Set(ByVal Value As Integer)
            If m_Style = Value Then Exit Property
            ' Style keeps values 0 to 6 only; anything else is discarded without notice.
            If Value < 0 Or Value > 6 Then Exit Property
            m_Style = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property ShadowWidth() As Integer
        Get
            Return m_ShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_ShadowWidth = Value Then Exit Property
            ' Accepts 0 to 10 inclusive; for example, 11 is ignored and the old width stays.
            If Value < 0 Or Value > 10 Then Exit Property
            m_ShadowWidth = Value
        End Set
    End Property

    Public Property BackFillStartColor() As Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_BackFillStartColor = Value Then Exit Property
            m_BackFillStartColor = Value
        End Set
    End Property

    Public Property BackFillEndColor() As Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_BackFillEndColor = Value Then Exit Property
            m_BackFillEndColor = Value
        End Set
    End Property

    <DefaultValue(4)> _
    Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BackGradientMode = Value Then Exit Property
            ' Background gradient mode keeps 0 to 7 only, the same range BarItem.GradientMode
            ' uses; 8 leaves the current value.
            If Value < 0 Or Value > 7 Then Exit Property
            m_BackGradientMode = Value
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderColor = Value Then Exit Property
            m_BorderColor = Value
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Exit Property
            ' Same 0 to 10 limit as ShadowWidth.
            If Value < 0 Or Value > 10 Then Exit Property
            m_BorderWidth = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property BackShadowWidth() As Integer
        Get
            Return m_BackShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BackShadowWidth = Value Then Exit Property
            ' Same 0 to 10 limit as ShadowWidth.
            If Value < 0 Or Value > 10 Then Exit Property
            m_BackShadowWidth = Value
        End Set
    End Property

End Class

''' <summary>
''' Typed front end to CollectionBase's List. CollectionBase validation rejects Nothing with
''' ArgumentNullException on Add, Insert and the indexer setter. Duplicates are allowed, and
''' List.Remove throws ArgumentException for an item that is not in the list.
''' </summary>
Public Class CaptionItemCollection
    Inherits CollectionBase

    ''' <summary>
    ''' Adds the elements in array order, one at a time; if one fails validation, the ones before it
    ''' stay in the list. A Nothing array makes the For Each fail.
    ''' </summary>
    Public Sub AddRange(ByVal Value() As CaptionItem)
        For Each c As CaptionItem In Value
            List.Add(c)
        Next
    End Sub

    Public Sub Add(ByVal Value As CaptionItem)
        List.Add(Value)
    End Sub

    Public Sub Remove(ByVal Value As CaptionItem)
        List.Remove(Value)
    End Sub

    ''' <summary>
    ''' Index may run from 0 to Count, where Count appends; any other index throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub Insert(ByVal Index As Integer, ByVal objCaption As CaptionItem)
        List.Insert(Index, objCaption)
    End Sub

    Public Function Contains(ByVal Value As CaptionItem) As Boolean
        Return List.Contains(Value)
    End Function

    ''' <summary>
    ''' Reads convert the stored object back to CaptionItem; an index outside 0 to Count - 1 throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Default Public Property Item(ByVal Index As Integer) As CaptionItem
        Get
            Return List(Index)
        End Get
        Set(ByVal Value As CaptionItem)
            List(Index) = Value
        End Set
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property

End Class

''' <summary>
''' Bar holding a numeric Value, a Start and a Width, a gradient or picture fill, a border, and the
''' Digital settings for color, relative position, font, format string and offset. Unlike
''' CaptionItem, it disposes its Picture when it is disposed.
''' </summary>
<Serializable()> _
<DesignTimeVisible(False)> _
<ToolboxItem(False)> _
Public Class BarItem
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Same container registration as the CaptionItem constructor; Container must not be Nothing.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The image assigned through Picture is disposed with the bar, so an Image that other objects
    ''' still use should not be handed to it.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (m_Picture Is Nothing) Then
                m_Picture.Dispose()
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
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    Private m_Name As String = ""                       'Tên của BarItem
    Private m_Style As Integer = 0                      'Kiểu BarItem
    Private m_Value As Double = 0                       'Giá trị
    Private m_Start As Integer = 0                      'Bắt đầu
    Private m_Width As Integer = 40                     'Chiều rộng
    Private m_Tag As String

    Private m_FillStartColor As System.Drawing.Color = Color.Red        'Màu bắt đầu của BarItem
    Private m_FillEndColor As System.Drawing.Color = Color.Black        'Màu kết thúc của BarItem
    Private m_GradientMode As Integer = 4                               'Thuộc tính này xác định kiểu độ dốc của BarItem

    Private m_Picture As System.Drawing.Image                           'Hình ảnh của BarItem
    Private m_PictureTransparent As Boolean = False                     'Hình ảnh của BarItem có trong suốt hay không
    Private m_PictureTransColor As System.Drawing.Color = Color.Blue    'Hình ảnh của BarItem trong suốt theo màu

    Private m_BorderColor As Color = Color.Black                        'Màu của đường viền BarItem
    Private m_BorderWidth As Integer = 1                                'Độ rộng của đường viền BarItem

    Private m_DigitalColor As Color = Color.Black
    Private m_DigitalX As Double = 0.5
    Private m_DigitalY As Double = 0.5
    Private m_DigitalFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Private m_DigitalFormat As String = "##0.0"
    Private m_DigitalOffset As Integer = 0

    ''' <summary>
    ''' Assembly-visible rectangle with no public property, so the property grid and designer code
    ''' serialization do not see it.
    ''' </summary>
    Friend Rect As Rectangle

    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property Style() As Integer
        Get
            Return m_Style
        End Get
        Set(ByVal Value As Integer)
            ' Accepts 0, 1 or 2 only; for example, 3 is ignored and the style stays as it was.
            If Value < 0 Or Value > 2 Then Exit Property
            m_Style = Value
        End Set
    End Property

    <DefaultValue(0.0)> _
    Public Property Value() As Double
        Get
            Return m_Value
        End Get
        Set(ByVal Value As Double)
            ' Once the current year is later than the year in this check, every assignment shows a
            ' modal message box and returns without storing. Value therefore keeps its last stored
            ' number (0 by default) wherever the setter is called.
            If Year(Now) > 2010 Then
                MsgBox("Trial time expired")
                Exit Property
            End If
            m_Value = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property Start() As Integer
        Get
            Return m_Start
        End Get
        Set(ByVal Value As Integer)
            ' Start and Width take any Integer, including negatives, with no range check.
            m_Start = Value
        End Set
    End Property

    <DefaultValue(40)> _
    Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            m_Width = Value
        End Set
    End Property

    Public Property Tag() As String
        Get
            Return m_Tag
        End Get
        Set(ByVal Value As String)
            m_Tag = Value
        End Set
    End Property

    Public Property FillStartColor() As Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_FillStartColor = Value Then Exit Property
            m_FillStartColor = Value
        End Set
    End Property

    Public Property FillEndColor() As Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_FillEndColor = Value Then Exit Property
            m_FillEndColor = Value
        End Set
    End Property

    <DefaultValue(4)> _
    Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            ' Gradient mode 0 to 7 only, with 4 as the default; this is the same range as
            ' CaptionItem.BackGradientMode.
            m_GradientMode = Value
        End Set
    End Property

    ''' <summary>
    ''' A DefaultValue of a Nothing string marks a Nothing image as the default, so the designer
    ''' writes Picture only once an image is set.
    ''' </summary>
    <DefaultValue(CStr(Nothing))> _
    <Browsable(True)> _
    Public Property Picture() As Image
        Get
            Return m_Picture
        End Get
        Set(ByVal Value As Image)
            ' The bar keeps the caller's Image object itself, and Dispose later disposes whichever
            ' image is stored at that time.
            m_Picture = Value
        End Set
    End Property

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

    Public Property PictureTransColor() As Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal Value As Color)
            If m_PictureTransColor = Value Then Exit Property
            m_PictureTransColor = Value
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderColor = Value Then Exit Property
            m_BorderColor = Value
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Exit Property
            ' Same 0 to 10 limit as the caption border and shadow widths.
            If Value < 0 Or Value > 10 Then Exit Property
            m_BorderWidth = Value
        End Set
    End Property

    Public Property DigitalColor() As Color
        Get
            Return m_DigitalColor
        End Get
        Set(ByVal Value As Color)
            m_DigitalColor = Value
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property DigitalX() As Double
        Get
            Return m_DigitalX
        End Get
        Set(ByVal Value As Double)
            ' DigitalX and DigitalY accept -1 to 2 inclusive; for example, 2.5 is ignored and the
            ' previous value, 0.5 by default, stays.
            If Value < -1 Or Value > 2 Then Exit Property
            m_DigitalX = Value
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property DigitalY() As Double
        Get
            Return m_DigitalY
        End Get
        Set(ByVal Value As Double)
            If Value < -1 Or Value > 2 Then Exit Property
            m_DigitalY = Value
        End Set
    End Property

    Public Property DigitalFont() As Font
        Get
            Return m_DigitalFont
        End Get
        Set(ByVal Value As Font)
            m_DigitalFont = Value
        End Set
    End Property

    <DefaultValue("##0.0")> _
    Public Property DigitalFormat() As String
        Get
            Return m_DigitalFormat
        End Get
        Set(ByVal Value As String)
            ' The format string is stored without any check of its content.
            If m_DigitalFormat = Value Then Exit Property
            m_DigitalFormat = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property DigitalOffset() As Integer
        Get
            Return m_DigitalOffset
        End Get
        Set(ByVal Value As Integer)
            ' Offset is limited to -100 through 100; for example, 150 leaves the current offset in
            ' place.
            If Value < -100 Or Value > 100 Then Exit Property
            m_DigitalOffset = Value
        End Set
    End Property

End Class

''' <summary>
''' Same CollectionBase rules as CaptionItemCollection: Nothing is rejected, duplicates are allowed,
''' and removing an absent bar throws.
''' </summary>
Public Class BarItemCollection
    Inherits CollectionBase

    Public Sub AddRange(ByVal Value() As BarItem)
        For Each b As BarItem In Value
            List.Add(b)
        Next
    End Sub

    Public Sub Add(ByVal Value As BarItem)
        List.Add(Value)
    End Sub

    Public Sub Remove(ByVal Value As BarItem)
        List.Remove(Value)
    End Sub

    Public Sub Insert(ByVal Index As Integer, ByVal objBar As BarItem)
        List.Insert(Index, objBar)
    End Sub

    Public Function Contains(ByVal Value As BarItem) As Boolean
        Return List.Contains(Value)
    End Function

    Default Public Property Item(ByVal Index As Integer) As BarItem
        Get
            Return List(Index)
        End Get
        Set(ByVal Value As BarItem)
            List(Index) = Value
        End Set
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property

End Class

''' <summary>
''' Value band from StartValue to StopValue with a color and an optional picture. No order between
''' the two limits is enforced, so either may be set first and a start above the stop is stored as
''' given.
''' </summary>
<Serializable()> _
<ToolboxItem(False)> _
<DesignTimeVisible(False)> _
Public Class BandItem
    Inherits System.ComponentModel.Component

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The terminate step runs only when disposing is True, so a call from the finalizer (disposing
    ''' False) leaves the picture untouched.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            'Run your own termination code.
            BandItem_Terminate()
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    ''' <summary>
    ''' Clears the field after disposing, so Picture returns Nothing instead of a disposed image and
    ''' a second Dispose does not dispose it again.
    ''' </summary>
    Private Sub BandItem_Terminate()
        If Not (Me.m_Picture Is Nothing) Then
            Me.m_Picture.Dispose()
            Me.m_Picture = Nothing
        End If
    End Sub

    Private m_Name As String = ""                       'Tên của Band

    Private m_StartValue As Double = -1
    Private m_StopValue As Double = 1

    Private m_Color As Color = Color.Red                                'Màu của Band
    Private m_Picture As System.Drawing.Image                           'Hình ảnh của Band

    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    <DefaultValue(-1.0)> _
    Public Property StartValue() As Double
        Get
            Return m_StartValue
        End Get
        Set(ByVal Value As Double)
            ' Equal values exit early; there is no range check and no ordering check against
            ' StopValue.
            If m_StartValue = Value Then Exit Property
            m_StartValue = Value
        End Set
    End Property

    <DefaultValue(1.0)> _
    Public Property StopValue() As Double
        Get
            Return m_StopValue
        End Get
        Set(ByVal Value As Double)
            If m_StopValue = Value Then Exit Property
            m_StopValue = Value
        End Set
    End Property

    Public Property Color() As Color
        Get
            Return m_Color
        End Get
        Set(ByVal Value As Color)
            If m_Color = Value Then Exit Property
            m_Color = Value
        End Set
    End Property

    <DefaultValue(CStr(Nothing))> _
    <Browsable(True)> _
    Public Property Picture() As Image
        Get
            Return m_Picture
        End Get
        Set(ByVal Value As Image)
            ' The band keeps the caller's Image object itself; disposing the band disposes
            ' whichever image is stored at that time.
            m_Picture = Value
        End Set
    End Property

End Class

''' <summary>
''' Same CollectionBase rules as the other item lists here: Nothing is rejected, duplicates are
''' allowed, and removing an absent band throws ArgumentException.
''' </summary>
Public Class BandItemCollection
    Inherits CollectionBase

    Public Sub AddRange(ByVal Value() As BandItem)
        For Each b As BandItem In Value
            List.Add(b)
        Next
    End Sub

    Public Sub Add(ByVal Value As BandItem)
        List.Add(Value)
    End Sub

    Public Sub Remove(ByVal Value As BandItem)
        List.Remove(Value)
    End Sub

    Public Sub Insert(ByVal Index As Integer, ByVal objBand As BandItem)
        List.Insert(Index, objBand)
    End Sub

    Public Function Contains(ByVal Value As BandItem) As Boolean
        Return List.Contains(Value)
    End Function

    Default Public Property Item(ByVal Index As Integer) As BandItem
        Get
            Return List(Index)
        End Get
        Set(ByVal Value As BandItem)
            List(Index) = Value
        End Set
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property

End Class
