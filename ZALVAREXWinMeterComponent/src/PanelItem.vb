' Holds the settings of one panel as a non-visual component: position and size, two origin values,
' a visibility flag, an effect number, a two-color fill with a gradient number, an optional
' background image with a transparency color, and a border described by shape, mode, outer and
' inner widths and its own two-color gradient. Most setters return early when the value is
' unchanged, and those with a range silently ignore values outside it, so a rejected assignment
' keeps the previous value and raises no error. PanelItemCollection is a typed list of these
' panels built on CollectionBase. Each panel also carries a clip region that any code in the same
' assembly can reach.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Drawing.Text


''' <summary>
''' The attributes keep this component out of the toolbox and off the design surface, and all of its
''' state lives in the private backing fields declared before each property.
''' </summary>
<Serializable(), ToolboxItem(False), DesignTimeVisible(False)> _
Public Class PanelItem
    Inherits System.ComponentModel.Component

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Runs the parameterless constructor first so the inner container exists, then registers this
    ''' panel with the given container, which disposes the panel when the container itself is
    ''' disposed.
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
    ''' <summary>
    ''' When disposing, releases the background image, the clip region and the inner container; the
    ''' image assigned through BackPicture is disposed here too, so an image that other code also
    ''' holds becomes unusable once this panel is disposed.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (m_BackPicture Is Nothing) Then
                m_BackPicture.Dispose()
                ' Clearing the field means a repeated Dispose call skips the image rather than
                ' disposing it a second time; the clip region is handled the same way.
                m_BackPicture = Nothing
            End If
            If Not (Me.clipRegion Is Nothing) Then
                Me.clipRegion.Dispose()
                Me.clipRegion = Nothing
            End If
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
    ''' Left and Top accept any Integer, negatives included; only Width and Height are range
    ''' checked.
    ''' </summary>
    Private m_Left As Integer = 20
    <DefaultValue(20)> _
    Public Property Left() As Integer
        Get
            Left = m_Left
        End Get
        Set(ByVal Value As Integer)
            If m_Left = Value Then Exit Property
            m_Left = Value
        End Set
    End Property
    Private m_Top As Integer = 20
    <DefaultValue(20)> _
    Public Property Top() As Integer
        Get
            Top = m_Top
        End Get
        Set(ByVal Value As Integer)
            If m_Top = Value Then Exit Property
            m_Top = Value
        End Set
    End Property

    Private m_Width As Integer = 150
    <DefaultValue(150)> _
    Public Property Width() As Integer
        Get
            Width = m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then Exit Property
            ' Values outside 1 to 2000 are dropped without error; for example, setting Width to 0
            ' or 2500 keeps the previous value, such as the default 150.
            If Value < 1 Or Value > 2000 Then Exit Property
            m_Width = Value
        End Set
    End Property
    Private m_Height As Integer = 150
    <DefaultValue(150)> _
    Public Property Height() As Integer
        Get
            Height = m_Height
        End Get
        Set(ByVal Value As Integer)
            If m_Height = Value Then Exit Property
            If Value < 1 Or Value > 2000 Then Exit Property
            m_Height = Value
        End Set
    End Property

    ''' <summary>
    ''' Both origin values default to 0.5 and have no range check, so any Double is stored.
    ''' </summary>
    Private m_OriginX As Double = 0.5
    <DefaultValue(0.5)> _
    Public Property OriginX() As Double
        Get
            OriginX = m_OriginX
        End Get
        Set(ByVal Value As Double)
            If m_OriginX = Value Then Exit Property
            m_OriginX = Value
        End Set
    End Property
    Private m_OriginY As Double = 0.5
    <DefaultValue(0.5)> _
    Public Property OriginY() As Double
        Get
            OriginY = m_OriginY
        End Get
        Set(ByVal Value As Double)
            If m_OriginY = Value Then Exit Property
            m_OriginY = Value
        End Set
    End Property

    Private m_Visible As Boolean = True
    <DefaultValue(True)> _
    Public Property Visible() As Boolean
        Get
            Visible = m_Visible
        End Get
        Set(ByVal Value As Boolean)
            If m_Visible = Value Then Exit Property
            m_Visible = Value
        End Set
    End Property
    Private m_Effect As Integer = 0
    <DefaultValue(0)> _
    Public Property Effect() As Integer
        Get
            Effect = m_Effect
        End Get
        Set(ByVal Value As Integer)
            If m_Effect = Value Then Exit Property
            ' Only 0 and 1 are accepted; setting 2 leaves the current value in place.
            If Value < 0 Or Value > 1 Then Exit Property
            m_Effect = Value
        End Set
    End Property
    ''' <summary>
    ''' Color equality also compares how a color was created, so the same ARGB built with
    ''' Color.FromArgb is not equal to the named Gray and is still stored.
    ''' </summary>
    Private m_FillStartColor As Color = Color.Gray
    Public Property FillStartColor() As Color
        Get
            FillStartColor = m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_FillStartColor = Value Then Exit Property
            m_FillStartColor = Value
        End Set
    End Property

    Private m_FillEndColor As Color = Color.Black
    Public Property FillEndColor() As Color
        Get
            FillEndColor = m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_FillEndColor = Value Then Exit Property
            m_FillEndColor = Value
        End Set
    End Property
    Private m_GradientMode As Integer = 4
    <DefaultValue(4)> _
    Public Property GradientMode() As Integer
        Get
            GradientMode = m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then Exit Property
            ' Accepts 0 through 7 inclusive; BorderGradientMode uses the same range.
            If Value < 0 Or Value > 7 Then Exit Property
            m_GradientMode = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored by reference with no equality check, and Nothing is accepted; whichever image is
    ''' current when the panel is disposed gets disposed with it.
    ''' </summary>
    Private m_BackPicture As Image
    <Browsable(True), DefaultValue(CStr(Nothing))> _
    Public Property BackPicture() As Image
        Get
            BackPicture = m_BackPicture
        End Get
        Set(ByVal Value As Image)
            m_BackPicture = Value
        End Set
    End Property
    Private m_BackPictureTransparent As Boolean = False
    <DefaultValue(False)> _
    Public Property BackPictureTransparent() As Boolean
        Get
            BackPictureTransparent = m_BackPictureTransparent
        End Get
        Set(ByVal Value As Boolean)
            If m_BackPictureTransparent = Value Then Exit Property
            m_BackPictureTransparent = Value
        End Set
    End Property
    ''' <summary>
    ''' Kept independent of BackPictureTransparent, so the two can be set in either order.
    ''' </summary>
    Private m_BackPictureTransColor As Color = Color.Blue
    Public Property BackPictureTransColor() As Color
        Get
            BackPictureTransColor = m_BackPictureTransColor
        End Get
        Set(ByVal Value As Color)
            If m_BackPictureTransColor = Value Then Exit Property
            m_BackPictureTransColor = Value
        End Set
    End Property
    Private m_BorderShape As Integer = 1
    <DefaultValue(1)> _
    Public Property BorderShape() As Integer
        Get
            BorderShape = m_BorderShape
        End Get
        Set(ByVal Value As Integer)
            If m_BorderShape = Value Then Exit Property
            ' BorderShape and BorderMode both accept only 0, 1 or 2.
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderShape = Value
        End Set
    End Property
    Private m_BorderMode As Integer = 2
    <DefaultValue(2)> _
    Public Property BorderMode() As Integer
        Get
            BorderMode = m_BorderMode
        End Get
        Set(ByVal Value As Integer)
            If m_BorderMode = Value Then Exit Property
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderMode = Value
        End Set
    End Property


    Private m_BorderOuterWidth As Integer = 6
    <DefaultValue(6)> _
    Public Property BorderOuterWidth() As Integer
        Get
            BorderOuterWidth = m_BorderOuterWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderOuterWidth = Value Then Exit Property
            ' Both border widths accept 0 to 100, so a width of 0 is allowed here, unlike the
            ' panel Width, whose minimum is 1.
            If Value < 0 Or Value > 100 Then Exit Property
            m_BorderOuterWidth = Value
        End Set
    End Property
    Private m_BorderInnerWidth As Integer = 3
    <DefaultValue(3)> _
    Public Property BorderInnerWidth() As Integer
        Get
            BorderInnerWidth = m_BorderInnerWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderInnerWidth = Value Then Exit Property
            If Value < 0 Or Value > 100 Then Exit Property
            m_BorderInnerWidth = Value
        End Set
    End Property
    Private m_BorderFillStartColor As Color = Color.LightGray
    Public Property BorderFillStartColor() As Color
        Get
            BorderFillStartColor = m_BorderFillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderFillStartColor = Value Then Exit Property
            m_BorderFillStartColor = Value
        End Set
    End Property

    Private m_BorderFillEndColor As Color = Color.Black
    Public Property BorderFillEndColor() As Color
        Get
            BorderFillEndColor = m_BorderFillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_BorderFillEndColor = Value Then Exit Property
            m_BorderFillEndColor = Value
        End Set
    End Property
    Private m_BorderGradientMode As Integer = 4
    <DefaultValue(4)> _
    Public Property BorderGradientMode() As Integer
        Get
            BorderGradientMode = m_BorderGradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_BorderGradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property
            m_BorderGradientMode = Value
        End Set
    End Property
#End Region


    ''' <summary>
    ''' Starts as a new Region, which the parameterless Region constructor makes infinite; Friend
    ''' access lets other code in the assembly use or replace it, and Dispose releases whatever
    ''' region is current.
    ''' </summary>
    Friend clipRegion As Region = New Region
End Class


''' <summary>
''' Typed wrapper over CollectionBase; each member forwards to the inner List, so items keep
''' insertion order and the same panel may appear more than once.
''' </summary>
Public Class PanelItemCollection
    Inherits CollectionBase

    ''' <summary>
    ''' Adds the panels one at a time in array order; passing Nothing for the array makes the For
    ''' Each fail before anything is added.
    ''' </summary>
    Public Sub AddRange(ByVal Value() As PanelItem)
        Dim objPanel As PanelItem
        For Each objPanel In Value
            List.Add(objPanel)
        Next
    End Sub

    Public Sub Add(ByVal Value As PanelItem)
        ' Use the List.Add method.
        List.Add(Value)
    End Sub

    Public Sub Remove(ByVal Value As PanelItem)
        ' Use the List.Remove method.
        List.Remove(Value)
    End Sub

    ''' <summary>
    ''' Inserting at Index shifts the item there and all later items up by one; an Index equal to
    ''' Count appends at the end.
    ''' </summary>
    Public Sub Insert(ByVal Index As Integer, objPanel As PanelItem)
        List.Insert(Index, objPanel)
    End Sub

    Public Function Contains(ByVal Value As PanelItem) As Boolean
        Return List.Contains(Value)
    End Function

    ''' <summary>
    ''' Index is zero-based; the getter converts the stored Object back to a PanelItem.
    ''' </summary>
    Default Public Property Item(ByVal Index As Integer) As PanelItem
        Get
            Return List.Item(Index)
        End Get
        Set(ByVal Value As PanelItem)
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
