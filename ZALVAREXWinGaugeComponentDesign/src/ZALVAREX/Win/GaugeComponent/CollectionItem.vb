' Holds a gauge's settings as three kinds of designer-hidden components: scale panels, pointers
' and tick sets. Each kind is paired with a typed list built on CollectionBase. The item classes
' only store values. Most setters return early when the value is unchanged, and many silently drop
' values outside an accepted range without raising an error or notification. Pointer and tick
' items carry an integer PanelID that is stored as given, with no check against any panel list.
' Pointer and tick items own the font they create at construction, and pointers also dispose
' whatever picture they hold.
Imports ZALVAREX.Win.GaugeComponent.Design
Imports System.Collections
Imports System.ComponentModel

Namespace Global.ZALVAREX.Win.GaugeComponent

    ''' <summary>
    ''' Serializable and hidden from the toolbox and design surface, so it is edited as an entry of
    ''' a PanelItemCollection rather than dropped on a form. Min, Max, StartPos and StopPos are
    ''' stored independently. Nothing keeps Min below Max or StartPos below StopPos, so a reversed
    ''' or equal pair is kept exactly as given.
    ''' </summary>
    <Serializable()> <DesignTimeVisible(False), ToolboxItem(False)> Public Class PanelItem
        Inherits System.ComponentModel.Component

#Region " Private Members "
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, matching the DefaultValue on Name, so a
        ''' fresh item has nothing to serialize for it.
        ''' </summary>
        Private m_Name As String = ""
        ''' <summary>
        ''' Max and Min default to 10 and 0. The DefaultValue attributes on the properties repeat
        ''' these numbers and must change together with them, or the designer will treat the wrong
        ''' value as the default when serializing and resetting.
        ''' </summary>
        Private m_Max As Double = 10
        Private m_Min As Double = 0
        ''' <summary>
        ''' Orientation and Direction both hold only 0 or 1; their setters reject anything else.
        ''' </summary>
        Private m_Orientation As Integer = 0
        Private m_Direction As Integer = 0
        ''' <summary>
        ''' StartPos and StopPos default to 0.1 and 0.9, matching their DefaultValue attributes;
        ''' neither setter enforces a range.
        ''' </summary>
        Private m_StartPos As Double = 0.1
        Private m_StopPos As Double = 0.9


#End Region
#Region " Constructor and Destructors "
        ''' <summary>
        ''' Registers the new item with the given container, so the container disposes it together
        ''' with its other components. Me.New() runs first, so the item is fully initialized before
        ''' it is added. A Nothing container fails at the Add call.
        ''' </summary>
        Public Sub New(ByVal Container As IContainer)
            Me.New()
            Container.Add(Me)
        End Sub
        ''' <summary>
        ''' Parameterless form, used when the item is created without a container; it builds the
        ''' private components container through InitializeComponent.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            InitializeComponent()
        End Sub
        ''' <summary>
        ''' Only a call with disposing True releases the private container. The finalizer path, with
        ''' disposing False, goes straight to the base class, following the standard Component
        ''' dispose pattern.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)

            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub
#End Region


#Region " Component Designer generated code "

        'Required by the Component Designer
        Private components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Component Designer
        'It can be modified using the Component Designer.  Do not modify it
        'using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            components = New System.ComponentModel.Container
        End Sub

#End Region

#Region " Public Properties "
        ''' <summary>
        ''' Stored as given, with no change check. Nothing is accepted as well, and differs from the
        ''' empty-string DefaultValue.
        ''' </summary>
        <DefaultValue("")> Public Property Name() As String
            Get
                Return m_Name
            End Get
            Set(ByVal Value As String)
                m_Name = Value
            End Set
        End Property


        ''' <summary>
        ''' Assigning the current value returns at once. Any other Double is stored, including one
        ''' below Min.
        ''' </summary>
        <DefaultValue(10.0#)> Public Property Max() As Double
            Get
                Return m_Max
            End Get
            Set(ByVal Value As Double)
                If m_Max = Value Then
                    Exit Property
                End If
                m_Max = Value
            End Set
        End Property

        ''' <summary>
        ''' Same as Max: any Double is stored, including one above Max.
        ''' </summary>
        <DefaultValue(0.0#)> Public Property Min() As Double
            Get
                Return m_Min
            End Get
            Set(ByVal Value As Double)
                If m_Min = Value Then
                    Exit Property
                End If
                m_Min = Value
            End Set
        End Property


        ''' <summary>
        ''' Only 0 and 1 are kept. Setting 2 or -1 leaves the previous value in place and reports
        ''' nothing, so a caller can only tell a rejected write from an accepted one by reading the
        ''' property back.
        ''' </summary>
        <DefaultValue(0)> Public Property Orientation() As Integer
            Get
                Return m_Orientation
            End Get
            Set(ByVal Value As Integer)
                If m_Orientation = Value Then
                    Exit Property
                End If
                ' VB's Or evaluates both comparisons; with plain Integer comparisons the result is
                ' the same as OrElse.
                If Value < 0 Or Value > 1 Then
                    Exit Property
                End If
                m_Orientation = Value
            End Set
        End Property

        ''' <summary>
        ''' Same 0-or-1 rule as Orientation, checked after the unchanged-value test.
        ''' </summary>
        <DefaultValue(0)> Public Property Direction() As Integer
            Get
                Return m_Direction
            End Get
            Set(ByVal Value As Integer)
                If m_Direction = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 1 Then
                    Exit Property
                End If
                m_Direction = Value
            End Set
        End Property

        ''' <summary>
        ''' Any Double is stored, including values below 0, above 1 or above StopPos.
        ''' </summary>
        <DefaultValue(0.1)> Public Property StartPos() As Double
            Get
                Return m_StartPos
            End Get
            Set(ByVal Value As Double)
                If m_StartPos = Value Then
                    Exit Property
                End If
                m_StartPos = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored without range or ordering checks, like StartPos.
        ''' </summary>
        <DefaultValue(0.9)> Public Property StopPos() As Double
            Get
                Return m_StopPos
            End Get
            Set(ByVal Value As Double)
                If m_StopPos = Value Then
                    Exit Property
                End If
                m_StopPos = Value
            End Set
        End Property

#End Region
    End Class

    ''' <summary>
    ''' Typed wrapper over CollectionBase.List, so every add, insert, remove and replace passes
    ''' through the base class's validation hooks. The base class's default validation rejects
    ''' Nothing with ArgumentNullException. Duplicates are allowed.
    ''' </summary>
    Public Class PanelItemCollection
        Inherits System.Collections.CollectionBase

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Adds the items one at a time in array order, so a failure part way through leaves the
        ''' earlier items in the list. A Nothing array fails in For Each before anything is added.
        ''' </summary>
        Public Sub AddRange(ByVal Value As PanelItem())
            Dim o As PanelItem
            For Each o In Value
                List.Add(o)
            Next
        End Sub
        ''' <summary>
        ''' Appends at the end; the same instance can be added more than once and will then appear
        ''' at several indexes.
        ''' </summary>
        Public Sub Add(ByVal Value As PanelItem)
            List.Add(Value)
        End Sub
        ''' <summary>
        ''' Removes the first matching entry. Component does not override Equals, so matching is by
        ''' reference. CollectionBase throws ArgumentException when the item is not in the list.
        ''' </summary>
        Public Sub Remove(ByVal Value As PanelItem)
            List.Remove(Value)
        End Sub
        ''' <summary>
        ''' Index may run from 0 to Count. An index of Count appends; any other value throws
        ''' ArgumentOutOfRangeException.
        ''' </summary>
        Public Sub Insert(ByVal Index As Integer, ByVal objPanel As PanelItem)
            List.Insert(Index, objPanel)
        End Sub

        ''' <summary>
        ''' Reference match, as in Remove: a different PanelItem with identical settings is not
        ''' found.
        ''' </summary>
        Public Function Contains(ByVal Value As PanelItem) As Boolean
            Return List.Contains(Value)
        End Function


        ''' <summary>
        ''' Index must run from 0 to Count - 1. The getter casts the stored object back to
        ''' PanelItem. The setter replaces the entry in place, through the base class's set
        ''' validation.
        ''' </summary>
        Public Default Property Item(ByVal Index As Integer) As PanelItem
            Get
                Return CType(List.Item(Index), PanelItem)
            End Get
            Set(ByVal Value As PanelItem)
                List.Item(Index) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads List.Count, which is the same number as the inherited Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return List.Count
            End Get
        End Property

    End Class


    ''' <summary>
    ''' Pointer settings together with the reading held in Value. The paired ranges (Inner and
    ''' Outer, StartValue and StopValue) and the digital readout settings are stored without
    ''' cross-checks. Rect is a Friend field that this class neither reads nor writes, so only code
    ''' in the same assembly can set it.
    ''' </summary>
    <Serializable()> <DesignTimeVisible(False), ToolboxItem(False)> Public Class PointerItem
        Inherits System.ComponentModel.Component

#Region " Private Members "
        Private m_Name As String = ""
        ''' <summary>
        ''' Inner and Outer default to 0.1 and 0.5, and StartValue and StopValue default to 0 and 1;
        ''' the DefaultValue attributes repeat these numbers.
        ''' </summary>
        Private m_Inner As Double = 0.1
        Private m_Outer As Double = 0.5
        Private m_StartValue As Double = 0
        Private m_StopValue As Double = 1
        Private m_FillStartColor As Color = Color.Red
        Private m_FillEndColor As Color = Color.Black
        ''' <summary>
        ''' GradientMode defaults to 4 and Shape defaults to 1; both setters accept 0 through 7.
        ''' </summary>
        Private m_GradientMode As Integer = 4
        ''' <summary>
        ''' Starts as Nothing. Whatever image is held when the item is disposed is disposed with it.
        ''' </summary>
        Private m_Picture As Image
        Private m_PictureTransparent As Boolean = False
        Private m_PictureTransColor As Color = Color.Blue
        Private m_BorderColor As Color = Color.Black
        Private m_BorderWidth As Integer = 1
        Private m_ShadowWidth As Integer = 0
        Private m_MouseControl As Integer = 0
        Private m_DataType As Integer = 0
        Private m_Shape As Integer = 1
        Private m_Width As Integer = 5

        Private m_Value As Double = 0
        Private m_DigitalStyle As Integer = 0
        Private m_DigitalX As Double = 0.5
        Private m_DigitalY As Double = 0.5
        Private m_DigitalColor As Color = Color.Black
        ''' <summary>
        ''' The default "##0.0" is a .NET custom numeric format: 3.14159 renders as "3.1" and 0 as
        ''' "0.0".
        ''' </summary>
        Private m_DigitalFormat As String = "##0.0"
        ''' <summary>
        ''' A new Font is created for each item. Field initializers run in declaration order, so
        ''' this font exists before the next field copies its reference.
        ''' </summary>
        Private m_DigitalFont As Font = New Font("Arial", 9, FontStyle.Regular)
        ''' <summary>
        ''' Keeps a second reference to the construction font, so Dispose can release that font even
        ''' after DigitalFont has been replaced. A font assigned through DigitalFont is used but
        ''' never disposed here, so whoever created it stays responsible for it.
        ''' </summary>
        Private m_OwnDigitalFont As Font = m_DigitalFont

        ''' <summary>
        ''' PanelID is an Integer with no initializer, so it starts at 0, matching DefaultValue(0).
        ''' </summary>
        Private m_PanelID As Integer
        Friend Rect As Rectangle
#End Region

#Region " Constructor and Destructors "
        ''' <summary>
        ''' Same container registration as PanelItem: initialize first, then add to the container so
        ''' the container disposes the item.
        ''' </summary>
        Public Sub New(ByVal Container As IContainer)
            Me.New()
            Container.Add(Me)
        End Sub
        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub
        ''' <summary>
        ''' With disposing True, this releases the picture, the construction font and then the
        ''' private container. It also clears the fields, so a second call skips them. The picture
        ''' is disposed even if other code still uses it, so an image shared with other items or
        ''' controls becomes unusable for them once this item is disposed.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
            If Disposing Then
                If Not Me.m_Picture Is Nothing Then
                    Me.m_Picture.Dispose()
                    Me.m_Picture = Nothing
                End If
                ' This is the font made at construction, which is not necessarily the current
                ' DigitalFont.
                If Not Me.m_OwnDigitalFont Is Nothing Then
                    Me.m_OwnDigitalFont.Dispose()
                    Me.m_OwnDigitalFont = Nothing
                End If
                If Not (Components Is Nothing) Then
                    Components.Dispose()
                End If
            End If
            MyBase.Dispose(Disposing)
        End Sub
#End Region


#Region " Component Designer generated code "

        'Required by the Component Designer
        Private Components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Component Designer
        'It can be modified using the Component Designer.  Do not modify it
        'using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Components = New System.ComponentModel.Container
        End Sub

#End Region

#Region " Public Properties "

        <DefaultValue("")> Public Property Name() As String
            Get
                Return m_Name
            End Get
            Set(ByVal Value As String)
                m_Name = Value
            End Set
        End Property

        ''' <summary>
        ''' No range check; a value above Outer is kept as given.
        ''' </summary>
        <DefaultValue(0.1)> Public Property Inner() As Double
            Get
                Return m_Inner
            End Get
            Set(ByVal Value As Double)
                If m_Inner = Value Then
                    Exit Property
                End If
                m_Inner = Value
            End Set
        End Property

        <DefaultValue(0.5)> Public Property Outer() As Double
            Get
                Return m_Outer
            End Get
            Set(ByVal Value As Double)
                If m_Outer = Value Then
                    Exit Property
                End If
                m_Outer = Value
            End Set
        End Property

        ''' <summary>
        ''' StartValue and StopValue are stored independently, so StartValue may equal or exceed
        ''' StopValue.
        ''' </summary>
        <DefaultValue(0.0#)> Public Property StartValue() As Double
            Get
                Return m_StartValue
            End Get
            Set(ByVal Value As Double)
                If m_StartValue = Value Then
                    Exit Property
                End If
                m_StartValue = Value
            End Set
        End Property

        <DefaultValue(1.0#)> Public Property StopValue() As Double
            Get
                Return m_StopValue
            End Get
            Set(ByVal Value As Double)
                If m_StopValue = Value Then
                    Exit Property
                End If
                m_StopValue = Value
            End Set
        End Property

        ''' <summary>
        ''' Has no DefaultValue attribute, so the designer always serializes it. Color's = operator
        ''' also compares how a color was made, so Color.Red and Color.FromArgb(255, 0, 0) count as
        ''' different and the early return does not fire between them.
        ''' </summary>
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

        ''' <summary>
        ''' Values 0 through 7 are kept; 8 or -1 leave the previous mode unchanged.
        ''' </summary>
        <DefaultValue(4)> Public Property GradientMode() As Integer
            Get
                Return m_GradientMode
            End Get
            Set(ByVal Value As Integer)
                If m_GradientMode = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 7 Then
                    Exit Property
                End If
                m_GradientMode = Value
            End Set
        End Property

        ''' <summary>
        ''' There is no change check, and the replaced image is not disposed. Assigning a new
        ''' picture simply drops the reference to the old one, while the newest image is disposed
        ''' together with the item.
        ''' </summary>
        <DefaultValue(CType(Nothing, String))> <Browsable(True)> Public Property Picture() As Image
            Get
                Return m_Picture
            End Get
            Set(ByVal Value As Image)
                m_Picture = Value
            End Set
        End Property

        ''' <summary>
        ''' Plain flag, stored after the unchanged-value check.
        ''' </summary>
        <DefaultValue(False)> Public Property PictureTransparent() As Boolean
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

        ''' <summary>
        ''' Defaults to Blue; it has no DefaultValue attribute, so the designer always serializes
        ''' it.
        ''' </summary>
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

        ''' <summary>
        ''' Accepts 0 through 10 inclusive, so 0 is allowed; 11 keeps the previous width.
        ''' </summary>
        <DefaultValue(1)> Public Property BorderWidth() As Integer
            Get
                Return m_BorderWidth
            End Get
            Set(ByVal Value As Integer)
                If m_BorderWidth = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 10 Then
                    Exit Property
                End If
                m_BorderWidth = Value
            End Set
        End Property

        ''' <summary>
        ''' Same 0 to 10 rule as BorderWidth, with a default of 0.
        ''' </summary>
        <DefaultValue(0)> Public Property ShadowWidth() As Integer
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

        ''' <summary>
        ''' Only 0 or 1 is kept; any other number is ignored.
        ''' </summary>
        <DefaultValue(0)> Public Property MouseControl() As Integer
            Get
                Return m_MouseControl
            End Get
            Set(ByVal Value As Integer)
                If m_MouseControl = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 1 Then
                    Exit Property
                End If
                m_MouseControl = Value
            End Set
        End Property


        ''' <summary>
        ''' Only 0 or 1 is kept, like MouseControl.
        ''' </summary>
        <DefaultValue(0)> Public Property DataType() As Integer
            Get
                Return m_DataType
            End Get
            Set(ByVal Value As Integer)
                If m_DataType = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 1 Then
                    Exit Property
                End If
                m_DataType = Value
            End Set
        End Property

        ''' <summary>
        ''' Accepts 0 through 7 and defaults to 1.
        ''' </summary>
        <DefaultValue(1)> Public Property Shape() As Integer
            Get
                Return m_Shape
            End Get
            Set(ByVal Value As Integer)
                If m_Shape = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 7 Then
                    Exit Property
                End If
                m_Shape = Value
            End Set
        End Property


        ''' <summary>
        ''' Accepts 1 through 1000. Unlike BorderWidth, 0 is rejected and the old width stays.
        ''' </summary>
        <DefaultValue(5)> Public Property Width() As Integer
            Get
                Return m_Width
            End Get
            Set(ByVal Value As Integer)
                If m_Width = Value Then
                    Exit Property
                End If
                If Value < 1 Or Value > 1000 Then
                    Exit Property
                End If
                m_Width = Value
            End Set
        End Property

        ''' <summary>
        ''' The setter first compares the current year with a fixed limit. Once past that limit,
        ''' every assignment shows a modal message box and returns without storing, before the
        ''' equality test runs. This outcome depends on the machine clock, and the modal box also
        ''' appears for callers without a user interface.
        ''' </summary>
        <DefaultValue(0.0#)> Public Property Value() As Double
            Get
                Return Me.m_Value
            End Get
            Set(ByVal Value As Double)
                If Year(Now()) > 2010 Then
                    MsgBox("Trial time expired")
                    Exit Property
                End If

                If Me.m_Value = Value Then
                    Exit Property
                End If
                m_Value = Value
            End Set
        End Property

        ''' <summary>
        ''' Accepts 0, 1 or 2; 3 keeps the previous style.
        ''' </summary>
        <DefaultValue(0)> Public Property DigitalStyle() As Integer
            Get
                Return m_DigitalStyle
            End Get
            Set(ByVal Value As Integer)
                If m_DigitalStyle = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 2 Then
                    Exit Property
                End If
                m_DigitalStyle = Value
            End Set
        End Property

        ''' <summary>
        ''' Accepts 0 through 1 inclusive; 1.2 or -0.1 leave the old value in place.
        ''' </summary>
        <DefaultValue(0.5)> Public Property DigitalX() As Double
            Get
                Return m_DigitalX
            End Get
            Set(ByVal Value As Double)
                If m_DigitalX = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 1 Then
                    Exit Property
                End If
                m_DigitalX = Value
            End Set
        End Property

        ''' <summary>
        ''' Same 0 to 1 rule as DigitalX.
        ''' </summary>
        <DefaultValue(0.5)> Public Property DigitalY() As Double
            Get
                Return m_DigitalY
            End Get
            Set(ByVal Value As Double)
                If m_DigitalY = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 1 Then
                    Exit Property
                End If
                m_DigitalY = Value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to Black; it has no DefaultValue attribute, so it is always serialized.
        ''' </summary>
        Public Property DigitalColor() As Color
            Get
                Return m_DigitalColor
            End Get
            Set(ByVal Value As Color)
                If m_DigitalColor = Value Then
                    Exit Property
                End If
                m_DigitalColor = Value
            End Set
        End Property

        ''' <summary>
        ''' Any string is stored, including Nothing. An invalid format is not detected here.
        ''' </summary>
        <DefaultValue("##0.0")> Public Property DigitalFormat() As String
            Get
                Return m_DigitalFormat
            End Get
            Set(ByVal Value As String)
                If m_DigitalFormat = Value Then
                    Exit Property
                End If
                m_DigitalFormat = Value
            End Set
        End Property

        ''' <summary>
        ''' Accepts any font, including Nothing, with no change check. The previous font is not
        ''' disposed here; Dispose releases only the construction font.
        ''' </summary>
        Public Property DigitalFont() As Font
            Get
                Return m_DigitalFont
            End Get
            Set(ByVal Value As Font)
                m_DigitalFont = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored as given. No check ties it to an existing panel.
        ''' </summary>
        <DefaultValue(0)> Public Property PanelID() As Integer
            Get
                Return m_PanelID
            End Get
            Set(ByVal Value As Integer)
                If m_PanelID = Value Then
                    Exit Property
                End If
                m_PanelID = Value
            End Set
        End Property
#End Region
    End Class

    ''' <summary>
    ''' Behaves like PanelItemCollection but is typed for PointerItem. The empty constructor still
    ''' calls CollectionBase's constructor implicitly.
    ''' </summary>
    Public Class PointerItemCollection
        Inherits System.Collections.CollectionBase

        Public Sub New()
        End Sub
        ''' <summary>
        ''' Items are added in array order; a failure part way leaves the earlier ones added.
        ''' </summary>
        Public Sub AddRange(ByVal Value As PointerItem())
            Dim o As PointerItem
            For Each o In Value
                List.Add(o)
            Next
        End Sub
        Public Sub Add(ByVal Value As PointerItem)
            List.Add(Value)
        End Sub
        ''' <summary>
        ''' Removal is by reference; an absent item makes CollectionBase throw ArgumentException.
        ''' </summary>
        Public Sub Remove(ByVal Value As PointerItem)
            List.Remove(Value)
        End Sub
        Public Sub Insert(ByVal Index As Integer, ByVal objPointer As PointerItem)
            List.Insert(Index, objPointer)
        End Sub
        Public Function Contains(ByVal Value As PointerItem) As Boolean
            Return List.Contains(Value)
        End Function

        ''' <summary>
        ''' Index must run from 0 to Count - 1; the getter casts the stored object back to
        ''' PointerItem.
        ''' </summary>
        Public Default Property Item(ByVal Index As Integer) As PointerItem
            Get
                Return CType(List.Item(Index), PointerItem)
            End Get
            Set(ByVal Value As PointerItem)
                List.Item(Index) = Value
            End Set
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return List.Count
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Num is kept between 1 and 1000, and MajorTicNum must stay strictly between 1 and Num. The
    ''' other paired ranges (MinNumber and MaxNumber, StartValue and StopValue, Inner and Outer) are
    ''' stored without cross-checks. Like PointerItem, it owns the font it creates at construction.
    ''' </summary>
    <Serializable()> <DesignTimeVisible(False), ToolboxItem(False)> Public Class TicItem
        Inherits System.ComponentModel.Component

#Region " Private Members "
        Private m_Name As String = ""
        ''' <summary>
        ''' MinNumber and MaxNumber, and StartValue and StopValue, both default to 0 and 10,
        ''' repeated by the DefaultValue attributes.
        ''' </summary>
        Private m_MaxNumber As Double = 10
        Private m_MinNumber As Double = 0
        Private m_StartValue As Double = 0
        Private m_StopValue As Double = 10
        ''' <summary>
        ''' Num defaults to 10, which is why MajorTicNum's default of 2 passes its own check.
        ''' </summary>
        Private m_Num As Integer = 10
        Private m_MajorTicNum As Integer = 2
        Private m_MajorTicVisible As Boolean = True
        Private m_Shape As Integer = 1
        Private m_Width As Integer = 4
        Private m_Inner As Double = 0.2
        Private m_Outer As Double = 0.45
        Private m_Numerical As Boolean = True
        Private m_NumberColor As Color = Color.Black
        Private m_NumberFormat As String = "##0"
        Private m_NumberPosition As Double = 0.5
        ''' <summary>
        ''' One font per item. The next field keeps a reference to it so Dispose can release it,
        ''' even after NumberFont is reassigned.
        ''' </summary>
        Private m_NumberFont As Font = New Font("Arial", 10, FontStyle.Regular)
        Private m_OwnNumberFont As Font = m_NumberFont
        Private m_FillStartColor As Color = Color.Black
        Private m_FillEndColor As Color = Color.LightGray
        Private m_GradientMode As Integer = 6
        Private m_BorderColor As Color = Color.Black
        Private m_BorderWidth As Integer = 1
        Private m_ShadowWidth As Integer = 0
        Private m_PanelID As Integer
#End Region

#Region " Constructor and Destructors "
        ''' <summary>
        ''' Same container registration as the other item classes.
        ''' </summary>
        Public Sub New(ByVal Container As IContainer)
            Me.New()
            Container.Add(Me)
        End Sub
        Public Sub New()
            MyBase.New()

            InitializeComponent()
        End Sub
        ''' <summary>
        ''' Disposes only the construction number font and the private container. A font assigned
        ''' later through NumberFont is left to its creator.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
            If Disposing Then
                If Not m_OwnNumberFont Is Nothing Then
                    m_OwnNumberFont.Dispose()
                    m_OwnNumberFont = Nothing
                End If
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(Disposing)
        End Sub
#End Region

#Region " Component Designer generated code "

        'Required by the Component Designer
        Private components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Component Designer
        'It can be modified using the Component Designer.  Do not modify it
        'using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            components = New System.ComponentModel.Container
        End Sub

#End Region

#Region " Public Properties "
        <DefaultValue("")> Public Property Name() As String
            Get
                Return m_Name
            End Get
            Set(ByVal Value As String)
                m_Name = Value
            End Set
        End Property

        <DefaultValue(10.0#)> Public Property MaxNumber() As Double
            Get
                Return m_MaxNumber
            End Get
            Set(ByVal Value As Double)
                If m_MaxNumber = Value Then
                    Exit Property
                End If
                m_MaxNumber = Value
            End Set
        End Property

        <DefaultValue(0.0#)> Public Property MinNumber() As Double
            Get
                Return m_MinNumber
            End Get
            Set(ByVal Value As Double)
                If m_MinNumber = Value Then
                    Exit Property
                End If
                m_MinNumber = Value
            End Set
        End Property

        <DefaultValue(0.0#)> Public Property StartValue() As Double
            Get
                Return m_StartValue
            End Get
            Set(ByVal Value As Double)
                If m_StartValue = Value Then
                    Exit Property
                End If
                m_StartValue = Value
            End Set
        End Property

        <DefaultValue(10.0#)> Public Property StopValue() As Double
            Get
                Return m_StopValue
            End Get
            Set(ByVal Value As Double)
                If m_StopValue = Value Then
                    Exit Property
                End If
                m_StopValue = Value
            End Set
        End Property

        ''' <summary>
        ''' Accepts 1 through 1000. Lowering Num does not revisit MajorTicNum, so MajorTicNum can
        ''' end up equal to or above Num. For example, with Num 10 and MajorTicNum 8, setting Num to
        ''' 5 leaves MajorTicNum at 8.
        ''' </summary>
        <DefaultValue(10)> Public Property Num() As Integer
            Get
                Return m_Num
            End Get
            Set(ByVal Value As Integer)
                If m_Num = Value Then
                    Exit Property
                End If
                If Value < 1 Or Value > 1000 Then
                    Exit Property
                End If
                m_Num = Value
            End Set
        End Property

        ''' <summary>
        ''' The valid range depends on the current Num. With Num 10, only 2 through 9 are kept; with
        ''' Num 2, no value passes. Because the check reads m_Num, set Num first when both change.
        ''' Setting MajorTicNum to 15 while Num is still 10 is dropped, even if Num is raised to 20
        ''' afterwards.
        ''' </summary>
        <DefaultValue(2)> Public Property MajorTicNum() As Integer
            Get
                Return m_MajorTicNum
            End Get
            Set(ByVal Value As Integer)
                If m_MajorTicNum = Value Then
                    Exit Property
                End If
                If Value <= 1 Or Value >= m_Num Then
                    Exit Property
                End If
                m_MajorTicNum = Value
            End Set
        End Property

        ''' <summary>
        ''' Plain flag, stored after the unchanged-value check.
        ''' </summary>
        <DefaultValue(True)> Public Property MajorTicVisible() As Boolean
            Get
                Return m_MajorTicVisible
            End Get
            Set(ByVal Value As Boolean)
                If m_MajorTicVisible = Value Then
                    Exit Property
                End If
                m_MajorTicVisible = Value
            End Set
        End Property


        ''' <summary>
        ''' Accepts 0 through 7, the same range as PointerItem.Shape.
        ''' </summary>
        <DefaultValue(1)> Public Property Shape() As Integer
            Get
                Return m_Shape
            End Get
            Set(ByVal Value As Integer)
                If m_Shape = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 7 Then
                    Exit Property
                End If
                m_Shape = Value
            End Set
        End Property

        ''' <summary>
        ''' Accepts 1 through 100, a narrower range than PointerItem.Width's 1 to 1000.
        ''' </summary>
        <DefaultValue(4)> Public Property Width() As Integer
            Get
                Return m_Width
            End Get
            Set(ByVal Value As Integer)
                If m_Width = Value Then
                    Exit Property
                End If
                If Value < 1 Or Value > 100 Then
                    Exit Property
                End If
                m_Width = Value
            End Set
        End Property

        ''' <summary>
        ''' No range check; a value above Outer is kept.
        ''' </summary>
        <DefaultValue(0.2)> Public Property Inner() As Double
            Get
                Return m_Inner
            End Get
            Set(ByVal Value As Double)
                If m_Inner = Value Then
                    Exit Property
                End If
                m_Inner = Value
            End Set
        End Property

        <DefaultValue(0.45)> Public Property Outer() As Double
            Get
                Return m_Outer
            End Get
            Set(ByVal Value As Double)
                If m_Outer = Value Then
                    Exit Property
                End If
                m_Outer = Value
            End Set
        End Property

        ''' <summary>
        ''' Plain flag with a DefaultValue of True.
        ''' </summary>
        <DefaultValue(True)> Public Property Numerical() As Boolean
            Get
                Return m_Numerical
            End Get
            Set(ByVal Value As Boolean)
                If m_Numerical = Value Then
                    Exit Property
                End If
                m_Numerical = Value
            End Set
        End Property

        Public Property NumberColor() As Color
            Get
                Return m_NumberColor
            End Get
            Set(ByVal Value As Color)
                If m_NumberColor = Value Then
                    Exit Property
                End If
                m_NumberColor = Value
            End Set
        End Property

        ''' <summary>
        ''' "##0" rounds to whole numbers: 12.7 renders as "13" and 0 as "0".
        ''' </summary>
        <DefaultValue("##0")> Public Property NumberFormat() As String
            Get
                Return m_NumberFormat
            End Get
            Set(ByVal Value As String)
                If m_NumberFormat = Value Then
                    Exit Property
                End If
                m_NumberFormat = Value
            End Set
        End Property

        ''' <summary>
        ''' Unlike DigitalX and DigitalY, this has no 0 to 1 check; any Double is stored.
        ''' </summary>
        <DefaultValue(0.5)> Public Property NumberPosition() As Double
            Get
                Return m_NumberPosition
            End Get
            Set(ByVal Value As Double)
                If m_NumberPosition = Value Then
                    Exit Property
                End If
                m_NumberPosition = Value
            End Set
        End Property

        ''' <summary>
        ''' Accepts any font, including Nothing. The previous font is not disposed here.
        ''' </summary>
        Public Property NumberFont() As Font
            Get
                Return m_NumberFont
            End Get
            Set(ByVal Value As Font)
                m_NumberFont = Value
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

        ''' <summary>
        ''' Accepts 0 through 7, with a default of 6 here rather than PointerItem's 4.
        ''' </summary>
        <DefaultValue(6)> Public Property GradientMode() As Integer
            Get
                Return m_GradientMode
            End Get
            Set(ByVal Value As Integer)
                If m_GradientMode = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 7 Then
                    Exit Property
                End If
                m_GradientMode = Value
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

        ''' <summary>
        ''' Accepts 0 through 10 inclusive; 11 keeps the previous width.
        ''' </summary>
        <DefaultValue(1)> Public Property BorderWidth() As Integer
            Get
                Return m_BorderWidth
            End Get
            Set(ByVal Value As Integer)
                If m_BorderWidth = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 10 Then
                    Exit Property
                End If
                m_BorderWidth = Value
            End Set
        End Property

        ''' <summary>
        ''' Same 0 to 10 rule as BorderWidth.
        ''' </summary>
        <DefaultValue(0)> Public Property ShadowWidth() As Integer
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

        ''' <summary>
        ''' Stored as given, with no check against any panel list.
        ''' </summary>
        <DefaultValue(0)> Public Property PanelID() As Integer
            Get
                Return m_PanelID
            End Get
            Set(ByVal Value As Integer)
                If m_PanelID = Value Then
                    Exit Property
                End If
                m_PanelID = Value
            End Set
        End Property

#End Region
    End Class

    ''' <summary>
    ''' Behaves like PanelItemCollection but is typed for TicItem. The base class rejects Nothing
    ''' entries and allows duplicates.
    ''' </summary>
    Public Class TicItemCollection
        Inherits System.Collections.CollectionBase

        Public Sub New()
        End Sub
        ''' <summary>
        ''' Items are added in array order; a Nothing array fails before anything is added.
        ''' </summary>
        Public Sub AddRange(ByVal Value As TicItem())
            Dim o As TicItem
            For Each o In Value
                List.Add(o)
            Next
        End Sub
        Public Sub Add(ByVal Value As TicItem)
            List.Add(Value)
        End Sub
        Public Sub Remove(ByVal Value As TicItem)
            List.Remove(Value)
        End Sub
        Public Sub Insert(ByVal Index As Integer, ByVal objTic As TicItem)
            List.Insert(Index, objTic)
        End Sub
        Public Function Contains(ByVal Value As TicItem) As Boolean
            Return List.Contains(Value)
        End Function

        ''' <summary>
        ''' Index must run from 0 to Count - 1; the setter replaces the entry in place.
        ''' </summary>
        Public Default Property Item(ByVal Index As Integer) As TicItem
            Get
                Return CType(List.Item(Index), TicItem)
            End Get
            Set(ByVal Value As TicItem)
                List.Item(Index) = Value
            End Set
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return List.Count
            End Get
        End Property

    End Class

End Namespace
