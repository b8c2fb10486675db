' Stores the settings for one set of tick marks and their number labels, and keeps such items in a
' typed list. TicItem is a component hidden from the toolbox and the design surface. It only holds
' values and draws nothing itself. Each setter returns early when the new value equals the stored
' one, and several integer setters silently ignore values outside their range, so a rejected
' assignment keeps the previous value. TicItemCollection puts TicItem-typed Add, Insert, Remove,
' Contains and indexer members over CollectionBase's untyped List.
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

'---Class the defines the items of the collection
<System.Serializable(), _
    System.ComponentModel.ToolboxItem(False), _
    System.ComponentModel.DesignTimeVisible(False)> _
    Public Class TicItem
    Inherits System.ComponentModel.Component


    ''' <summary>
    ''' Initial values match the DefaultValue attributes on the properties that carry one, so the
    ''' designer sees an untouched item as holding its defaults and does not serialize those values.
    ''' </summary>
    Dim m_Name As String = ""
    Dim m_MaxNumber As Double = 10
    Dim m_MinNumber As Double = 0
    Dim m_StartValue As Double = 0
    Dim m_StopValue As Double = 10
    Dim m_Num As Integer = 10
    Dim m_MajorTicNum As Integer = 2
    Dim m_MajorTicVisible As Boolean = True

    ''' <summary>
    ''' The Shape setter accepts only 0 to 7.
    ''' </summary>
    Dim m_Shape As Integer = 1
    Dim m_Width As Integer = 4
    Dim m_Inner As Double = 0.2
    Dim m_Outer As Double = 0.45

    Dim m_Numerical As Boolean = True
    Dim m_NumberColor As Color = Color.Black
    Dim m_NumberFormat As String = "##0"
    Dim m_NumberPosition As Double = 0.5
    Dim m_NumberFont As Font = New Font("Arial", 10, FontStyle.Regular)

    Dim m_FillStartColor As Color = Color.Black
    Dim m_FillEndColor As Color = Color.LightGray
    ''' <summary>
    ''' The GradientMode setter accepts only 0 to 7, so a stored value always stays in that range.
    ''' </summary>
    Dim m_GradientMode As Integer = 6
    Dim m_BorderColor As Color = Color.Black
    Dim m_BorderWidth As Integer = 1
    Dim m_ShadowWidth As Integer = 0

    ''' <summary>
    ''' The parameterless constructor runs first, then the item registers itself with the container
    ''' so it is disposed along with it; passing Nothing fails at the Add call.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub


    ''' <summary>
    ''' InitializeComponent creates the private components container that Dispose later releases.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose (disposing True), not when the
        ' object is finalized.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Created in InitializeComponent and released in Dispose; nothing in this class adds anything
    ''' to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub
    <DefaultValue("")> _
   Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    <DefaultValue(10.0)> _
    Public Property MaxNumber() As Double
        Get
            Return m_MaxNumber
        End Get
        Set(ByVal Value As Double)
            ' Doubles are compared exactly here, and MaxNumber is not checked against MinNumber,
            ' so any Double is stored, including one below MinNumber.
            If m_MaxNumber = Value Then
                Exit Property
            End If
            m_MaxNumber = Value
        End Set
    End Property
    <DefaultValue(0.0)> _
    Public Property MinNumber() As Double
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

    <DefaultValue(0.0)> _
    Public Property StartValue() As Double
        Get
            Return m_StartValue
        End Get
        Set(ByVal Value As Double)
            ' StartValue and StopValue are stored without any check against each other or against
            ' MinNumber and MaxNumber.
            If m_StartValue = Value Then
                Exit Property
            End If
            m_StartValue = Value
        End Set
    End Property

    <DefaultValue(10.0)> _
    Public Property StopValue() As Double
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

    <DefaultValue(10)> _
    Public Property Num() As Integer
        Get
            Return m_Num
        End Get
        Set(ByVal Value As Integer)
            If m_Num = Value Then
                Exit Property
            End If
            ' Only 1 to 1000 inclusive is accepted; for example, setting 0 or 1001 leaves the
            ' current value, 10 by default, unchanged without raising an error.
            If Value < 1 Or Value > 1000 Then
                Exit Property
            End If
            m_Num = Value
        End Set
    End Property

    <DefaultValue(2)> _
    Public Property MajorTicNum() As Integer
        Get
            Return m_MajorTicNum
        End Get
        Set(ByVal Value As Integer)
            ' Taken together, the checks below accept only 2 to 998, so setting 1 leaves the
            ' default of 2 in place.
            If m_MajorTicNum = Value Then
                Exit Property
            End If
            ' The limit is checked against the largest Num allowed, so Num and MajorTicNum may
            ' be set in either order. Changing Num later does not recheck this value.
            If Value <= 1 Or Value >= 1000 Then
                Exit Property
            End If
            m_MajorTicNum = Value
        End Set
    End Property

    <DefaultValue(True)> _
    Public Property MajorTicVisible() As Boolean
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

    <DefaultValue(1)> _
    Public Property Shape() As Integer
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
    <DefaultValue(4)> _
    Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            If m_Width = Value Then
                Exit Property
            End If
            ' Width accepts 1 to 100; for example, 0 is ignored and the stored 4 stays.
            If Value < 1 Or Value > 100 Then
                Exit Property
            End If
            m_Width = Value
        End Set
    End Property

    <DefaultValue(0.2)> _
    Public Property Inner() As Double
        Get
            Return m_Inner
        End Get
        Set(ByVal Value As Double)
            ' Inner is not checked against Outer, so Inner may end up larger than Outer.
            If m_Inner = Value Then
                Exit Property
            End If
            m_Inner = Value
        End Set
    End Property

    <DefaultValue(0.45)> _
    Public Property Outer() As Double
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

    <DefaultValue(True)> _
    Public Property Numerical() As Boolean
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
            ' Color equality compares the name and known-color state as well as the ARGB value, so
            ' assigning Color.FromArgb(255, 0, 0, 0) over Color.Black is not treated as equal and
            ' is stored.
            If m_NumberColor = Value Then
                Exit Property
            End If
            m_NumberColor = Value
        End Set
    End Property

    <DefaultValue("##0")> _
    Public Property NumberFormat() As String
        Get
            Return m_NumberFormat
        End Get
        Set(ByVal Value As String)
            ' VB string comparison treats Nothing and "" as equal, so switching between those two
            ' is skipped once either one is stored.
            If m_NumberFormat = Value Then
                Exit Property
            End If
            m_NumberFormat = Value
        End Set
    End Property
    <DefaultValue(0.5)> _
    Public Property NumberPosition() As Double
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

    Public Property NumberFont() As Font
        Get
            Return m_NumberFont
        End Get
        Set(ByVal Value As Font)
            ' Assigned with no equality check and no null check, so Nothing is accepted. The
            ' caller's Font object is kept rather than a copy.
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

    <DefaultValue(6)> _
    Public Property GradientMode() As Integer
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

    <DefaultValue(1)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If m_BorderWidth = Value Then
                Exit Property
            End If
            ' BorderWidth accepts 0 to 10; 11 is ignored and the stored value stays.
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
            ' ShadowWidth also accepts 0 to 10, with 0 as the default.
            If Value < 0 Or Value > 10 Then
                Exit Property
            End If
            m_ShadowWidth = Value
        End Set
    End Property
End Class

'---Class the defines the collection of items
Public Class TicItemCollection
    Inherits System.Collections.CollectionBase

    Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Items are added in array order through List, so CollectionBase's insert hooks run for each
    ''' item. A Nothing array fails at the For Each.
    ''' </summary>
    Public Sub AddRange(ByVal Value() As TicItem)
        For Each item As TicItem In Value
            MyBase.List.Add(item)
        Next
    End Sub


    ''' <summary>
    ''' Duplicates are allowed; adding the same item twice stores two references to it.
    ''' </summary>
    Public Sub Add(ByVal Value As TicItem)
        MyBase.List.Add(Value)
    End Sub

    Public Sub Remove(ByVal Value As TicItem)
        ' Matching uses Equals, which TicItem does not override, so only the same instance
        ' matches. CollectionBase raises an ArgumentException when the item is not in the list.
        MyBase.List.Remove(Value)
    End Sub

    Public Sub Insert(ByVal Index As Integer, ByVal objTic As TicItem)
        ' Index may range from 0 to Count, where Count appends at the end; any other value raises
        ' an ArgumentOutOfRangeException.
        MyBase.List.Insert(Index, objTic)
    End Sub


    Public Function Contains(ByVal Value As TicItem) As Boolean
        ' Matching uses reference equality, so a different TicItem with identical settings is not
        ' found.
        Return MyBase.List.Contains(Value)

    End Function

    Default Public Property Item(ByVal Index As Integer) As TicItem
        Get
            ' DirectCast restores the TicItem type of the element stored in the untyped list; an
            ' index outside 0 to Count - 1 raises an ArgumentOutOfRangeException.
            Item = DirectCast(MyBase.List.Item(Index), TicItem)
        End Get
        Set(ByVal Value As TicItem)
            MyBase.List.Item(Index) = Value
        End Set
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            ' Reads the element count of the underlying list, which goes up with each Add,
            ' AddRange element and Insert.
            Count = MyBase.List.Count()

        End Get
    End Property

End Class
