' Defines one legend entry as a designer component, plus a typed list that holds such entries.
' LegendItem only stores settings: position as fractions, size, gradient fill, an optional picture
' with a transparent color, border, shadow and text. Its setters drop any write that equals the
' current value or falls outside the allowed range, without raising an error. LegendItemCollection
' forwards each call to the list inside CollectionBase and casts items back to LegendItem on read.
' Nothing here draws; the items only carry data for code that reads their properties.
Imports System.Runtime.InteropServices
Imports System.ComponentModel

''' <summary>
''' ToolboxItem(False) and DesignTimeVisible(False) keep the item out of the toolbox and off the
''' design surface, even though it is a Component.
''' </summary>
<System.Serializable(), ToolboxItem(False), DesignTimeVisible(False)> _
Public Class LegendItem
    Inherits Component

    Private m_Name As String = ""

    ''' <summary>
    ''' X and Y are kept as fractions between 0 and 1 inclusive; the setters ignore values outside
    ''' that range.
    ''' </summary>
    Private m_X As Double = 0.5
    Private m_Y As Double = 0.5
    ''' <summary>
    ''' Width and Height accept any value from 0 up; negative values are ignored.
    ''' </summary>
    Private m_Width As Integer = 20
    Private m_Height As Integer = 10

    Private m_FillStartColor As Color = Color.Red
    Private m_FillEndColor As Color = Color.Black
    ''' <summary>
    ''' The accepted range is 0 to 7, enforced by the GradientMode setter.
    ''' </summary>
    Private m_GradientMode As Integer = 0
    ''' <summary>
    ''' Owned by the item: Dispose releases whichever image is held at that time.
    ''' </summary>
    Private m_Picture As Image
    Private m_PictureTransparent As Boolean = False
    Private m_PictureTransColor As Color = Color.Blue

    Private m_BorderColor As Color = Color.Black
    Private m_BorderWidth As Integer = 1
    Private m_ShadowWidth As Integer = 0

    Private m_Text As String = "Legend"
    Private m_TextAlign As Integer = 0
    Private m_TextFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Private m_TextXOffset As Integer = 0
    Private m_TextYOffset As Integer = 0
    Private m_TextColor As Color = Color.Black

    ''' <summary>
    ''' Registers the item with the container after normal construction, so disposing the container
    ''' also disposes this item.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only when disposing is True. The picture is released here, so an
        ' image passed to Picture must not still be needed elsewhere once the item is disposed.
        If disposing Then
            If Not (m_Picture Is Nothing) Then
                m_Picture.Dispose()
                m_Picture = Nothing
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property X() As Double
        Get
            Return m_X
        End Get
        Set(ByVal Value As Double)
            ' An equal value returns early, and a value outside 0 to 1 is dropped silently. For
            ' example, setting 1.5 leaves X at its previous value.
            If m_X = Value Then
                Exit Property
            End If
            If (Value < 0 Or Value > 1) Then
                Exit Property
            End If
            m_X = Value
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property Y() As Double
        Get
            Return m_Y
        End Get
        Set(ByVal Value As Double)
            If m_Y = Value Then
                Exit Property
            End If
            If (Value < 0 Or Value > 1) Then
                Exit Property
            End If
            m_Y = Value
        End Set
    End Property

    <DefaultValue(20)> _
    Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then
                Exit Property
            End If
            ' Zero is allowed; only negative values are refused.
            If (Value < 0) Then
                Exit Property
            End If
            m_Width = Value
        End Set
    End Property

    <DefaultValue(10)> _
    Public Property Height() As Integer
        Get
            Return m_Height
        End Get
        Set(ByVal Value As Integer)
            If m_Height = Value Then
                Exit Property
            End If
            If (Value < 0) Then
                Exit Property
            End If
            m_Height = Value
        End Set
    End Property

    Public Property FillStartColor() As Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_FillStartColor = Value Then
                Exit Property
            End If
            m_FillStartColor = Value
        End Set
    End Property

    Public Property FillEndColor() As Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_FillEndColor = Value Then
                Exit Property
            End If
            m_FillEndColor = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then
                Exit Property
            End If
            ' Values 0 through 7 are accepted; for example, 8 or -1 leaves the mode unchanged.
            If (Value < 0 Or Value > 7) Then
                Exit Property
            End If
            m_GradientMode = Value
        End Set
    End Property

    ''' <summary>
    ''' A DefaultValue of Nothing lets the designer skip serializing this property when no image is
    ''' set.
    ''' </summary>
    <Browsable(True), DefaultValue(CType(Nothing, String))> _
    Public Property Picture() As Image
        Get
            Return m_Picture
        End Get
        Set(ByVal Value As Image)
            ' No equality check is made and the previous image is not disposed here. Only the
            ' image held when Dispose runs is released.
            m_Picture = Value
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property PictureTransparent() As Boolean
        Get
            Return m_PictureTransparent
        End Get
        Set(ByVal Value As Boolean)
            If m_PictureTransparent = Value Then
                Exit Property
            End If
            m_PictureTransparent = Value
        End Set
    End Property

    Public Property PictureTransColor() As Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal Value As Color)
            If m_PictureTransColor = Value Then
                Exit Property
            End If
            m_PictureTransColor = Value
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderColor = Value Then
                Exit Property
            End If
            m_BorderColor = Value
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then
                Exit Property
            End If
            ' Border width is limited to 0 through 10, the same range as ShadowWidth.
            If Value < 0 Or Value > 10 Then
                Exit Property
            End If
            m_BorderWidth = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property ShadowWidth() As Integer
        Get
            Return m_ShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_ShadowWidth = Value Then
                Exit Property
            End If
            If Value < 0 Or Value > 10 Then
                Exit Property
            End If
            m_ShadowWidth = Value
        End Set
    End Property

    <DefaultValue("Legend")> _
    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            If m_Text = Value Then
                Exit Property
            End If
            m_Text = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property TextAlign() As Integer
        Get
            Return m_TextAlign
        End Get
        Set(ByVal Value As Integer)
            If m_TextAlign = Value Then
                Exit Property
            End If
            ' Only 0 and 1 are accepted.
            If Value < 0 Or Value > 1 Then
                Exit Property
            End If
            m_TextAlign = Value
        End Set
    End Property

    Public Property TextFont() As Font
        Get
            Return m_TextFont
        End Get
        Set(ByVal Value As Font)
            ' Any Font, including Nothing, is stored as given with no check.
            m_TextFont = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property TextXOffset() As Integer
        Get
            Return m_TextXOffset
        End Get
        Set(ByVal Value As Integer)
            If m_TextXOffset = Value Then
                Exit Property
            End If
            ' Offsets run from -100 to 100. For example, 150 is ignored and the previous offset
            ' remains.
            If Value < -100 Or Value > 100 Then
                Exit Property
            End If
            m_TextXOffset = Value
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property TextYOffset() As Integer
        Get
            Return m_TextYOffset
        End Get
        Set(ByVal Value As Integer)
            If m_TextYOffset = Value Then
                Exit Property
            End If
            If Value < -100 Or Value > 100 Then
                Exit Property
            End If
            m_TextYOffset = Value
        End Set
    End Property

    Public Property TextColor() As Color
        Get
            Return m_TextColor
        End Get
        Set(ByVal Value As Color)
            If m_TextColor = Value Then
                Exit Property
            End If
            m_TextColor = Value
        End Set
    End Property

End Class

''' <summary>
''' A typed wrapper over CollectionBase in which every member forwards to the inherited List. Order
''' is therefore insertion order, and the same item can be added more than once.
''' </summary>
Public Class LegendItemCollection
    Inherits System.Collections.CollectionBase

    Public Sub New()
        MyBase.new()
    End Sub

    Public Sub AddRange(ByVal Value() As LegendItem)
        ' Items are appended in array order; a Nothing array throws before anything is added.
        For Each objItem As LegendItem In Value
            List.Add(objItem)
        Next
    End Sub

    Public Sub Add(ByVal Value As LegendItem)
        List.Add(Value)
    End Sub

    Public Sub Remove(ByVal Value As LegendItem)
        ' Removes the first entry equal to Value.
        List.Remove(Value)
    End Sub

    Public Sub Insert(ByVal Index As Integer, ByVal objLegend As LegendItem)
        ' Index may equal Count, which appends; items from Index onward shift up by one.
        List.Insert(Index, objLegend)
    End Sub

    Public Function Contains(ByVal Value As LegendItem) As Boolean
        Return List.Contains(Value)
    End Function

    Default Public Property Item(ByVal Index As Integer) As LegendItem
        Get
            ' The cast restores the element type. An index below 0, or at or beyond Count, throws
            ' ArgumentOutOfRangeException.
            Return CType(List(Index), LegendItem)
        End Get

        Set(ByVal Value As LegendItem)
            ' Replaces the entry in place, leaving Count unchanged.
            List(Index) = Value
        End Set

    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property

End Class
