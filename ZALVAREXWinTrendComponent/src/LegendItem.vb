' LegendItem holds the settings for one legend box: where it sits as fractions of the available
' area, its size, a gradient fill, an optional picture with a transparency color, a border, a
' shadow, and a caption with its font, alignment, offsets and color. The class draws nothing
' itself. Each validated setter returns early on an unchanged value and silently keeps the
' previous value when the new one is out of range, so a bad assignment never raises an error.
' LegendItemCollection is an ordered list of these items built on CollectionBase.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms.Design

<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class LegendItem
    Inherits Component

    ''' <summary>
    ''' Runs the parameterless constructor first, then registers the item with the given container
    ''' so that disposing the container also disposes this item; Container must not be Nothing.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
        ' This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only on an explicit Dispose; the image held in Picture at that
        ' moment is disposed, so a caller must not keep using that Image afterwards, and an Image
        ' shared by several items is disposed by the first of them.
        If disposing Then
            If Not (Me.m_Picture Is Nothing) Then
                m_Picture.Dispose()
                m_Picture = Nothing
            End If

            If Not (Me.components Is Nothing) Then
                Me.components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer.
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#Region "Legend"
    Private m_Name As String = ""
    <DefaultValue("")> Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    ''' <summary>
    ''' Horizontal position as a fraction from 0 to 1 inclusive; on a new item, assigning 1.5 leaves
    ''' X at 0.5 and raises no error.
    ''' </summary>
    Private m_X As Double = 0.5
    <DefaultValue(0.5)> Public Property X() As Double
        Get
            Return m_X
        End Get
        Set(ByVal Value As Double)
            If m_X = Value Then Return
            If Value < 0.0 Or Value > 1.0 Then Return
            m_X = Value
        End Set
    End Property

    ''' <summary>
    ''' Vertical fraction under the same 0 to 1 rule as X.
    ''' </summary>
    Private m_Y As Double = 0.5
    <DefaultValue(0.5)> Public Property Y() As Double
        Get
            Return m_Y
        End Get
        Set(ByVal Value As Double)
            If m_Y = Value Then Return
            If Value < 0.0 Or Value > 1.0 Then Return
            m_Y = Value
        End Set
    End Property

    ''' <summary>
    ''' Negative widths are dropped, but zero is accepted.
    ''' </summary>
    Private m_Width As Integer = 20
    <DefaultValue(20)> Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then Return
            If Value < 0 Then Return
            m_Width = Value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as Width: negatives are dropped and zero is kept.
    ''' </summary>
    Private m_Height As Integer = 10
    <DefaultValue(10)> Public Property Height() As Integer
        Get
            Return m_Height
        End Get
        Set(ByVal Value As Integer)
            If m_Height = Value Then Return
            If Value < 0 Then Return
            m_Height = Value
        End Set
    End Property

    Private m_FillStartColor As Color = Color.Red
    Public Property FillStartColor() As Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_FillStartColor = Value Then Return
            m_FillStartColor = Value
        End Set
    End Property

    Private m_FillEndColor As Color = Color.Black
    Public Property FillEndColor() As Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_FillEndColor = Value Then Return
            m_FillEndColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Only 0 through 7 are kept; setting 8 while the mode is 3 leaves it at 3.
    ''' </summary>
    Private m_GradientMode As Integer = 0
    <DefaultValue(0)> Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then Return
            If Value < 0 Or Value > 7 Then Return
            m_GradientMode = Value
        End Set
    End Property


    ''' <summary>
    ''' The setter has no equality or range check and stores the reference as given; replacing the
    ''' picture does not dispose the earlier image, only the one held when the item is disposed.
    ''' </summary>
    Private m_Picture As System.Drawing.Image = Nothing
    ''' <summary>
    ''' A default of Nothing lets the designer treat an empty picture as unchanged.
    ''' </summary>
    <Browsable(True), DefaultValue(CType(Nothing, String))> Public Property Picture() As Image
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
            If m_PictureTransparent = Value Then Return
            m_PictureTransparent = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored independently of PictureTransparent, so the color is kept even while transparency is
    ''' off.
    ''' </summary>
    Private m_PictureTransColor As Color = Color.Blue
    Public Property PictureTransColor() As Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal Value As Color)
            If m_PictureTransColor = Value Then Return
            m_PictureTransColor = Value
        End Set
    End Property

    Private m_BorderColor As Color = Color.Black
    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderColor = Value Then Return
            m_BorderColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 through 10; zero is allowed, and 11 leaves the old width in place.
    ''' </summary>
    Private m_BorderWidth As Integer = 1
    <DefaultValue(1)> Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Return
            If Value < 0 Or Value > 10 Then Return
            m_BorderWidth = Value
        End Set
    End Property

    ''' <summary>
    ''' Same 0 to 10 range as BorderWidth, starting at 0.
    ''' </summary>
    Private m_ShadowWidth As Integer = 0
    <DefaultValue(0)> Public Property ShadowWidth() As Integer
        Get
            Return m_ShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_ShadowWidth = Value Then Return
            If Value < 0 Or Value > 10 Then Return
            m_ShadowWidth = Value
        End Set
    End Property

    Private m_Text As String = "Legend"
    <DefaultValue("Legend")> Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            If m_Text = Value Then Return
            m_Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Only 0 or 1 is accepted; any other value keeps the current alignment.
    ''' </summary>
    Private m_TextAlign As Integer = 0
    <DefaultValue(0)> Public Property TextAlign() As Integer
        Get
            Return m_TextAlign
        End Get
        Set(ByVal Value As Integer)
            If m_TextAlign = Value Then Return
            If Value < 0 Or Value > 1 Then Return
            m_TextAlign = Value
        End Set
    End Property

    ''' <summary>
    ''' Each item creates its own Font when constructed; the setter stores any Font it is given,
    ''' Nothing included.
    ''' </summary>
    Private m_TextFont As New Font("Arial", 9, FontStyle.Regular)
    Public Property TextFont() As Font
        Get
            Return m_TextFont
        End Get
        Set(ByVal Value As Font)
            m_TextFont = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts -100 through 100 inclusive; setting -101 keeps the previous offset.
    ''' </summary>
    Private m_TextXOffset As Integer = 0
    <DefaultValue(0)> Public Property TextXOffset() As Integer
        Get
            Return m_TextXOffset
        End Get
        Set(ByVal Value As Integer)
            If m_TextXOffset = Value Then Return
            If Value < -100 Or Value > 100 Then Return
            m_TextXOffset = Value
        End Set
    End Property

    Private m_TextYOffset As Integer = 0
    <DefaultValue(0)> Public Property TextYOffset() As Integer
        Get
            Return m_TextYOffset
        End Get
        Set(ByVal Value As Integer)
            If m_TextYOffset = Value Then Return
            If Value < -100 Or Value > 100 Then Return
            m_TextYOffset = Value
        End Set
    End Property

    Private m_TextColor As Color = Color.Black
    Public Property TextColor() As Color
        Get
            Return m_TextColor
        End Get
        Set(ByVal Value As Color)
            If m_TextColor = Value Then Return
            m_TextColor = Value
        End Set
    End Property
#End Region
End Class

''' <summary>
''' Ordered, typed list over CollectionBase's inner list: its members accept only LegendItem, so the
''' getter's cast returns what they stored; duplicates are allowed and insertion order is kept.
''' </summary>
Public Class LegendItemCollection
    Inherits System.Collections.CollectionBase
    Public Sub New()
        MyBase.New()
    End Sub
    Default Public Property Item(ByVal Index As Integer) As LegendItem
        Get
            ' An index outside 0 to Count - 1 makes the base list throw
            ' ArgumentOutOfRangeException.
            Return CType(List(Index), LegendItem)
        End Get
        Set(ByVal Value As LegendItem)
            List(Index) = Value
        End Set
    End Property
    Public Sub AddRange(ByVal Value() As LegendItem)
        Dim Item As LegendItem
        ' Items are appended in array order; an element that is Nothing makes CollectionBase throw
        ' ArgumentNullException after the earlier elements are already added.
        For Each Item In Value
            List.Add(Item)
        Next
    End Sub
    Public Sub Add(ByVal Value As LegendItem)
        List.Add(Value)
    End Sub
    Public Sub Remove(ByVal Value As LegendItem)
        ' Removes the first entry equal to Value; CollectionBase throws ArgumentException if the
        ' item is not in the list.
        List.Remove(Value)
    End Sub
    Public Sub Insert(ByVal Index As Integer, ByVal objLegend As LegendItem)
        List.Insert(Index, objLegend)
    End Sub
    Public Function Contains(ByVal Value As LegendItem) As Boolean
        Return List.Contains(Value)
    End Function
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property

End Class
