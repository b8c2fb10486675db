' Holds the settings of one legend entry as a component: its name, position, size, fill colours
' and gradient choice, background picture, border, shadow and text styling. Each setter ignores a
' value equal to the current one. Where a setter has a range check, it silently drops a value
' outside that range, so the field keeps its previous value. DefaultValue attributes tell the
' Windows Forms designer which values count as unchanged. On disposal the item releases its
' picture and its component container.
Imports System.Design
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
''' <summary>
''' Hidden from the toolbox and from the designer's component tray. Serializable marks the type for
''' runtime serialization.
''' </summary>
<ToolboxItem(False), DesignTimeVisible(False), Serializable()> _
Public Class LegendItem
    Inherits System.ComponentModel.Component

#Region " Windows 窗体设计器生成的代码 "

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' MyClass.New runs this class's own parameterless constructor first, so InitializeComponent
    ''' has already run when the item joins the container, which then disposes it along with its
    ''' other components.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed resources are released only on an explicit Dispose. A finalizer-driven call
        ' skips them and goes straight to the base class.
        If disposing Then
            ' The item disposes whatever image Picture holds at this point, so a caller should not
            ' hand it an Image that is still used elsewhere.
            If Not m_Picture Is Nothing Then
                m_Picture.Dispose()
                ' Clearing the field keeps later reads of Picture from returning a disposed image.
                m_Picture = Nothing
            End If
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#End Region

#Region "Properites"
    'Names of the legend items/classes
    Private m_Name As String = ""
    ''' <summary>
    ''' An empty string is the designer default, matching the field initializer.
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

    'Position of the legend item in the container
    Private m_X As Double = 0.5
    <DefaultValue(0.5)> _
    Public Property X() As Double
        Get
            Return m_X
        End Get
        Set(ByVal Value As Double)
            ' The range check runs after the equality check. A value outside 0 to 1 inclusive is
            ' dropped, so setting 1.5 leaves X at its previous value, e.g. 0.5.
            If m_X = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_X = Value
        End Set
    End Property

    Private m_Y As Double = 0.5
    <DefaultValue(0.5)> _
    Public Property Y() As Double
        Get
            Return m_Y
        End Get
        Set(ByVal Value As Double)
            ' Same rule as X: only values from 0 to 1 inclusive are stored.
            If m_Y = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_Y = Value
        End Set
    End Property

    'Sizes of the legend item
    Private m_Width As Integer = 20
    <DefaultValue(20)> _
    Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then Exit Property
            ' Zero is allowed and only negative sizes are ignored, so Width = -5 keeps the current
            ' 20.
            If Value < 0 Then Exit Property
            m_Width = Value
        End Set
    End Property

    Private m_Height As Integer = 10
    <DefaultValue(10)> _
    Public Property Height() As Integer
        Get
            Return m_Height
        End Get
        Set(ByVal Value As Integer)
            If m_Height = Value Then Exit Property
            ' As with Width, zero passes and negative values are ignored.
            If Value < 0 Then Exit Property
            m_Height = Value
        End Set
    End Property

    Private m_FillStartColor As Color = Color.Red
    Public Property FillStartColor() As Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            ' Color equality also compares how the colour was named, so Color.FromArgb(255, 0, 0)
            ' is not equal to Color.Red and is still assigned.
            If m_FillStartColor = Value Then Exit Property
            m_FillStartColor = Value
        End Set
    End Property

    Private m_FillEndColor As Color = Color.Black
    Public Property FillEndColor() As Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_FillEndColor = Value Then Exit Property
            m_FillEndColor = Value
        End Set
    End Property

    'Gradient style of the legend item
    Private m_GradientMode As Integer = 0
    <DefaultValue(0)> _
    Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If m_GradientMode = Value Then Exit Property
            ' Only 0 through 7 are accepted, so 8 or -1 leaves the current mode in place.
            If Value < 0 Or Value > 7 Then Exit Property
            m_GradientMode = Value
        End Set
    End Property

    'Picture of the legend item as background
    Private m_Picture As Image
    ''' <summary>
    ''' A null default tells the designer that having no picture is the unchanged state.
    ''' </summary>
    <Browsable(True), DefaultValue(CType(Nothing, String))> _
    Public Property Picture() As Image
        Get
            Return m_Picture
        End Get
        Set(ByVal Value As Image)
            ' Stores the reference as given, with no equality or null check. Assigning Nothing
            ' clears the picture.
            m_Picture = Value
        End Set
    End Property

    'Wether to use a filter to the background picture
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

    'Filter color of the background picture
    Private m_PictureTransColor As Color = Color.Blue
    Public Property PictureTransColor() As Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal Value As Color)
            If m_PictureTransColor = Value Then Exit Property
            m_PictureTransColor = Value
        End Set
    End Property

    'Color of the border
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

    'Width of the border
    Private m_BorderWidth As Integer = 1
    <DefaultValue(1)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then Exit Property
            ' Border and shadow widths share the 0 to 10 inclusive range, so 11 is ignored and the
            ' old width stays.
            If Value < 0 Or Value > 10 Then Exit Property
            m_BorderWidth = Value
        End Set
    End Property

    'Width of the shadow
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

    'Text of the legend item
    Private m_Text As String = "Legend"
    <DefaultValue("Legend")> _
    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            ' Visual Basic string = treats Nothing and an empty string as equal, so setting
            ' Nothing while Text is empty exits here without storing anything.
            If m_Text = Value Then Exit Property
            m_Text = Value
        End Set
    End Property

    'Position of text
    Private m_TextAlign As Integer = System.Drawing.StringAlignment.Near
    ''' <summary>
    ''' 0 is StringAlignment.Near, the field's initial value. The setter accepts only 0 (Near) and 1
    ''' (Center), so 2 (Far) is ignored.
    ''' </summary>
    <DefaultValue(0)> _
    Public Property TextAlign() As Integer
        Get
            Return m_TextAlign
        End Get
        Set(ByVal Value As Integer)
            If m_TextAlign = Value Then Exit Property
            If Value < 0 Or Value > 1 Then Exit Property
            m_TextAlign = Value
        End Set
    End Property

    'Font of text
    Private m_TextFont As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
    ''' <summary>
    ''' The default Arial 9 regular font is created once per item. The setter keeps whatever
    ''' reference it is given, including Nothing, with no range or equality check.
    ''' </summary>
    Public Property TextFont() As System.Drawing.Font
        Get
            Return m_TextFont
        End Get
        Set(ByVal Value As System.Drawing.Font)
            m_TextFont = Value
        End Set
    End Property

    'Offsets of text position
    Private m_TextXOffset As Integer = 0
    <DefaultValue(0)> _
    Public Property TextXOffset() As Integer
        Get
            Return m_TextXOffset
        End Get
        Set(ByVal Value As Integer)
            If m_TextXOffset = Value Then Exit Property
            ' Offsets are limited to -100 through 100 inclusive, so 150 keeps the previous offset.
            If Value < -100 Or Value > 100 Then Exit Property
            m_TextXOffset = Value
        End Set
    End Property

    Private m_TextYOffset As Integer = 0
    <DefaultValue(0)> _
    Public Property TextYOffset() As Integer
        Get
            Return m_TextYOffset
        End Get
        Set(ByVal Value As Integer)
            If m_TextYOffset = Value Then Exit Property
            ' Same -100 to 100 limit as TextXOffset.
            If Value < -100 Or Value > 100 Then Exit Property
            m_TextYOffset = Value
        End Set
    End Property

    'Color of text
    Private m_TextColor As Color = Color.Black
    Public Property TextColor() As Color
        Get
            Return m_TextColor
        End Get
        Set(ByVal Value As Color)
            If m_TextColor = Value Then Exit Property
            m_TextColor = Value
        End Set
    End Property
#End Region 'Properites


End Class
