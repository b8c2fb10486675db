''' <summary>
''' One Y scale of a track: the value range (Min..Max) and the part of it on show
''' (DisplayMin..DisplayMax, moved by the Y sliders and by panning), where it sits across the
''' track (StartPos..StopPos, fractions), its tics, labels, grid and value bands. DataType 1 makes
''' the scale logarithmic. Setters that check a range keep the old value when given an
''' out-of-range one.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class ScaleItem
    Inherits Component

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>The two Y display sliders, placed by the Trend: 0 at DisplayMax, 1 at DisplayMin.</summary>
    Friend rcYDisplaySld(1) As Rectangle

#Region "Position and range"
    Private m_Visible As Boolean = True
    <DefaultValue(True)> Public Property Visible() As Boolean
        Get
            Return m_Visible
        End Get
        Set(ByVal Value As Boolean)
            m_Visible = Value
        End Set
    End Property

    Private m_StartPos As Double = 0
    <DefaultValue(0.0)> Public Property StartPos() As Double
        Get
            Return m_StartPos
        End Get
        Set(ByVal Value As Double)
            If Value < 0.0 Or Value > 1.0 Then Return
            m_StartPos = Value
        End Set
    End Property

    Private m_StopPos As Double = 1
    <DefaultValue(1.0)> Public Property StopPos() As Double
        Get
            Return m_StopPos
        End Get
        Set(ByVal Value As Double)
            If Value < 0.0 Or Value > 1.0 Then Return
            m_StopPos = Value
        End Set
    End Property

    ''' <summary>0-Linear 1-Logarithm.</summary>
    Private m_DataType As Integer = 0
    <DefaultValue(0)> Public Property DataType() As Integer
        Get
            Return m_DataType
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Return
            m_DataType = Value
        End Set
    End Property

    Private m_Min As Double = 0
    <DefaultValue(0.0)> Public Property Min() As Double
        Get
            Return m_Min
        End Get
        Set(ByVal Value As Double)
            m_Min = Value
        End Set
    End Property

    Private m_Max As Double = 100
    <DefaultValue(100.0)> Public Property Max() As Double
        Get
            Return m_Max
        End Get
        Set(ByVal Value As Double)
            m_Max = Value
        End Set
    End Property

    Private m_DisplayMin As Double = 0
    <DefaultValue(0.0)> Public Property DisplayMin() As Double
        Get
            Return m_DisplayMin
        End Get
        Set(ByVal Value As Double)
            m_DisplayMin = Value
        End Set
    End Property

    Private m_DisplayMax As Double = 100
    <DefaultValue(100.0)> Public Property DisplayMax() As Double
        Get
            Return m_DisplayMax
        End Get
        Set(ByVal Value As Double)
            m_DisplayMax = Value
        End Set
    End Property

    ''' <summary>False: DisplayMax at the top (landscape) or right (portrait); True: the reverse.</summary>
    Private m_Invert As Boolean = False
    <DefaultValue(False)> Public Property Invert() As Boolean
        Get
            Return m_Invert
        End Get
        Set(ByVal Value As Boolean)
            m_Invert = Value
        End Set
    End Property

    Private m_SliderVisible As Boolean = True
    <DefaultValue(True)> Public Property SliderVisible() As Boolean
        Get
            Return m_SliderVisible
        End Get
        Set(ByVal Value As Boolean)
            m_SliderVisible = Value
        End Set
    End Property

    Private m_GridVisible As Boolean = True
    <DefaultValue(True)> Public Property GridVisible() As Boolean
        Get
            Return m_GridVisible
        End Get
        Set(ByVal Value As Boolean)
            m_GridVisible = Value
        End Set
    End Property

    Private m_Bands As New BandItemCollection
    ''' <summary>Value bands across the track, from StartValue to StopValue on this scale.</summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
     Editor(GetType(System.ComponentModel.Design.CollectionEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public ReadOnly Property Bands() As BandItemCollection
        Get
            Return m_Bands
        End Get
    End Property
#End Region

#Region "Tics"
    Private m_MajorTicNum As Integer = 5
    <DefaultValue(5)> Public Property MajorTicNum() As Integer
        Get
            Return m_MajorTicNum
        End Get
        Set(ByVal Value As Integer)
            ' The tics divide the span by MajorTicNum - 1, so at least two are needed.
            If Value < 2 Or Value > 100 Then Return
            m_MajorTicNum = Value
        End Set
    End Property

    Private m_MinorTicNum As Integer = 4
    <DefaultValue(4)> Public Property MinorTicNum() As Integer
        Get
            Return m_MinorTicNum
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Return
            m_MinorTicNum = Value
        End Set
    End Property

    Private m_TicColor As Color = Color.Black
    Public Property TicColor() As Color
        Get
            Return m_TicColor
        End Get
        Set(ByVal Value As Color)
            m_TicColor = Value
        End Set
    End Property

    ''' <summary>0-LeftSide 1-RightSide (below and above the track in portrait).</summary>
    Private m_TicMode As Integer = 0
    <DefaultValue(0)> Public Property TicMode() As Integer
        Get
            Return m_TicMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Return
            m_TicMode = Value
        End Set
    End Property

    Private m_TicOffset As Integer = 0
    <DefaultValue(0)> Public Property TicOffset() As Integer
        Get
            Return m_TicOffset
        End Get
        Set(ByVal Value As Integer)
            If Value < -100 Or Value > 100 Then Return
            m_TicOffset = Value
        End Set
    End Property

    ''' <summary>0-Flat 1-Raised1 2-Lowed1 3-Raised2 4-Lowed2.</summary>
    Private m_TicLineStyle As Integer = 0
    <DefaultValue(0)> Public Property TicLineStyle() As Integer
        Get
            Return m_TicLineStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 4 Then Return
            m_TicLineStyle = Value
        End Set
    End Property
#End Region

#Region "Labels"
    Private m_LabelVisible As Boolean = True
    <DefaultValue(True)> Public Property LabelVisible() As Boolean
        Get
            Return m_LabelVisible
        End Get
        Set(ByVal Value As Boolean)
            m_LabelVisible = Value
        End Set
    End Property

    Private m_LabelColor As Color = Color.Black
    Public Property LabelColor() As Color
        Get
            Return m_LabelColor
        End Get
        Set(ByVal Value As Color)
            m_LabelColor = Value
        End Set
    End Property

    Private m_LabelFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Public Property LabelFont() As Font
        Get
            Return m_LabelFont
        End Get
        Set(ByVal Value As Font)
            If Value Is Nothing Then Return
            m_LabelFont = Value
        End Set
    End Property

    Private m_LabelFormat As String = "##0.0"
    <DefaultValue("##0.0")> Public Property LabelFormat() As String
        Get
            Return m_LabelFormat
        End Get
        Set(ByVal Value As String)
            m_LabelFormat = Value
        End Set
    End Property

    ''' <summary>0-Left 1-Right 2-Center.</summary>
    Private m_LabelAlignMode As Integer = 1
    <DefaultValue(1)> Public Property LabelAlignMode() As Integer
        Get
            Return m_LabelAlignMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Return
            m_LabelAlignMode = Value
        End Set
    End Property

    Private m_LabelOffset As Integer = 0
    <DefaultValue(0)> Public Property LabelOffset() As Integer
        Get
            Return m_LabelOffset
        End Get
        Set(ByVal Value As Integer)
            If Value < -100 Or Value > 100 Then Return
            m_LabelOffset = Value
        End Set
    End Property
#End Region
End Class
