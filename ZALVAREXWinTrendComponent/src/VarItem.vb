' Holds the settings of one trend variable as a designer component. These cover its name, track
' and scale indices, line style, point marker, digital readout position and X stepping. It also
' carries statistic and buffer-position fields that other code in the assembly writes through
' Friend access. Every property setter exits early when the new value equals the current one.
' Integer selectors silently drop out-of-range values instead of throwing, so a rejected write
' leaves the old value in place. Statistics and the buffer index are read-only to outside callers
' and hidden from the property grid.
Imports System
Imports System.ComponentModel

<ToolboxItem(False)> _
<Serializable()> _
<DesignTimeVisible(False)> _
Public Class VarItem
    Inherits System.ComponentModel.Component

#Region "VarItem"

    ''' <summary>
    ''' Inner container created by InitializeComponent and released by Dispose; nothing else is
    ''' added to it here.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "Component Designer generated code"


    ''' <summary>
    ''' Runs the parameterless constructor first so the fields and inner container exist before the
    ''' item is registered with the given container, which then disposes it along with its other
    ''' members; a Nothing container fails at the Add call.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The inner container is released only on explicit disposal (disposing True), while the base
    ''' Dispose runs in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        'Required by the Component Designer.
        components = New System.ComponentModel.Container()
    End Sub

#End Region

#Region "User Defined"

#End Region

    Private Sub VarItem_Terminate()
        'Please, put your code here for releasing resource.
    End Sub

#End Region

#Region "General"

#Region "General - Member Variables"
    ''' <summary>
    ''' Name starts as an empty string to match its DefaultValue, so the designer does not serialize
    ''' an untouched name.
    ''' </summary>
    Private m_Name As String = ""
    Private m_TrackID As Int32 = 0
    Private m_ScaleID As Int32 = 0
    Private m_GraphType As Int32 = 0
    Private m_AreaFill As Boolean = False
    Private m_SetPointValue As Double = 0
#End Region

#Region "General - Properties"
    ''' <summary>
    ''' No checks on Name: any string, including Nothing, is stored.
    ''' </summary>
    <DefaultValue("")> Public Property [Name]() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property

    ''' <summary>
    ''' Negative values are ignored rather than rejected with an error; for example, setting -1
    ''' while the value is 2 leaves 2, while 0 is accepted.
    ''' </summary>
    <DefaultValue(0)> Public Property TrackID() As Int32
        Get
            Return m_TrackID
        End Get
        Set(ByVal Value As Int32)
            If m_TrackID = Value Then Exit Property
            If Value < 0 Then Exit Property
            m_TrackID = Value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as TrackID: 0 and above are stored and negatives are dropped silently.
    ''' </summary>
    <DefaultValue(0)> Public Property ScaleID() As Int32
        Get
            Return m_ScaleID
        End Get
        Set(ByVal Value As Int32)
            If m_ScaleID = Value Then Exit Property
            If Value < 0 Then Exit Property
            m_ScaleID = Value
        End Set
    End Property

    <DefaultValue(0)> Public Property GraphType() As Int32
        Get
            Return m_GraphType
        End Get
        Set(ByVal Value As Int32)
            If m_GraphType = Value Then Exit Property
            ' Only 0 through 3 are accepted, so setting 4 leaves the previous graph type
            ' unchanged.
            If Value < 0 Or Value > 3 Then Exit Property
            m_GraphType = Value
        End Set
    End Property
    
    <DefaultValue(False)> Public Property AreaFill() As Boolean
        Get
            Return m_AreaFill
        End Get
        Set(ByVal Value As Boolean)
            If m_AreaFill = Value Then Exit Property

            m_AreaFill = Value
        End Set
    End Property

    <DefaultValue(0.0)> Public Property SetPointValue() As Double
        Get
            Return m_SetPointValue
        End Get
        Set(ByVal Value As Double)
            ' The equality shortcut never fires for NaN, because NaN is not equal to itself, so
            ' assigning NaN always writes the field.
            If m_SetPointValue = Value Then Exit Property

            m_SetPointValue = Value
        End Set
    End Property
#End Region

#End Region

#Region "Line Graph"
    ''' <summary>
    ''' Color fields have no DefaultValue attribute, so the designer always treats them as set;
    ''' Color equality also compares how the color was named, so Color.Black and an ARGB black of
    ''' the same value count as different and still write.
    ''' </summary>
    Private m_LineColor As Color = Color.Black
    Private m_LineWidth As Integer = 1
    Private m_Visible As Boolean = True

    Public Property LineColor() As Color
        Get
            Return m_LineColor
        End Get
        Set(ByVal Value As Color)
            If m_LineColor = Value Then Exit Property

            m_LineColor = Value
        End Set
    End Property

    <DefaultValue(1)> Public Property LineWidth() As Integer
        Get
            Return m_LineWidth
        End Get
        Set(ByVal Value As Integer)
            If m_LineWidth = Value Then Exit Property
            ' Widths 0 through 100 are kept, so 0 is allowed here, unlike PointSize, where the
            ' minimum is 1.
            If Value < 0 Or Value > 100 Then Exit Property

            m_LineWidth = Value
        End Set
    End Property

    <DefaultValue(True)> Public Property Visible() As Boolean
        Get
            Return m_Visible
        End Get
        Set(ByVal Value As Boolean)
            If m_Visible = Value Then Exit Property

            m_Visible = Value
        End Set
    End Property
#End Region

#Region "Point"
    ''' <summary>
    ''' Point marker settings; each integer setter keeps its own range (size 1-100, shape 0-5,
    ''' border 0-10), and the comments on the gradient and shadow fields give their accepted ranges.
    ''' </summary>
    Private m_PointSize As Int32 = 3
    Private m_PointShape As Int32 = 1
    Private m_PointBorderWidth As Int32 = 0
    Private m_PointBorderColor As Color = Color.Black
    Private m_PointFillStartColor As Color = Color.SpringGreen
    Private m_PointFillEndColor As Color = Color.Black
    Private m_PointGradientMode As Int32 = 0            '0-7
    Private m_PointShadowWidth As Int32 = 0             '0-10 

    <DefaultValue(3)> Public Property PointSize() As Int32
        Get
            Return m_PointSize
        End Get
        Set(ByVal Value As Int32)
            If m_PointSize = Value Then Exit Property
            ' A size of 0 is dropped, so a marker always has a size of at least 1.
            If Value < 1 Or Value > 100 Then Exit Property

            m_PointSize = Value
        End Set
    End Property

    <DefaultValue(1)> Public Property PointShape() As Int32
        Get
            Return m_PointShape
        End Get
        Set(ByVal Value As Int32)
            If m_PointShape = Value Then Exit Property
            ' Shapes 0 through 5 are accepted; the default is 1, not 0.
            If Value < 0 Or Value > 5 Then Exit Property

            m_PointShape = Value
        End Set
    End Property

    <DefaultValue(0)> Public Property PointBorderWidth() As Int32
        Get
            Return m_PointBorderWidth
        End Get
        Set(ByVal Value As Int32)
            If m_PointBorderWidth = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property

            m_PointBorderWidth = Value
        End Set
    End Property

    Public Property PointBorderColor() As Color
        Get
            Return m_PointBorderColor
        End Get
        Set(ByVal Value As Color)
            If m_PointBorderColor = Value Then Exit Property

            m_PointBorderColor = Value
        End Set
    End Property

    Public Property PointFillStartColor() As Color
        Get
            Return m_PointFillStartColor
        End Get
        Set(ByVal Value As Color)
            If m_PointFillStartColor = Value Then Exit Property

            m_PointFillStartColor = Value
        End Set
    End Property

    Public Property PointFillEndColor() As Color
        Get
            Return m_PointFillEndColor
        End Get
        Set(ByVal Value As Color)
            If m_PointFillEndColor = Value Then Exit Property

            m_PointFillEndColor = Value
        End Set
    End Property

    <DefaultValue(0)> Public Property PointGradientMode() As Int32
        Get
            Return m_PointGradientMode
        End Get
        Set(ByVal Value As Int32)
            If m_PointGradientMode = Value Then Exit Property
            If Value < 0 Or Value > 7 Then Exit Property

            m_PointGradientMode = Value
        End Set
    End Property

    <DefaultValue(0)> Public Property PointShadowWidth() As Int32
        Get
            Return m_PointShadowWidth
        End Get
        Set(ByVal Value As Int32)
            If m_PointShadowWidth = Value Then Exit Property
            If Value < 0 Or Value > 10 Then Exit Property

            m_PointShadowWidth = Value
        End Set
    End Property
#End Region

#Region "Digital"
    ''' <summary>
    ''' The digital readout position defaults to 0.5 on both axes and has no range check, so
    ''' negative values or values above 1 are stored as given.
    ''' </summary>
    Private m_DigitalX As Double = 0.5
    Private m_DigitalY As Double = 0.5
    Private m_DigitalColor As Color = Color.Black

    <DefaultValue(0.5)> Public Property DigitalX() As Double
        Get
            Return m_DigitalX
        End Get
        Set(ByVal Value As Double)
            If m_DigitalX = Value Then Exit Property

            m_DigitalX = Value
        End Set
    End Property

    <DefaultValue(0.5)> Public Property DigitalY() As Double
        Get
            Return m_DigitalY
        End Get
        Set(ByVal Value As Double)
            If m_DigitalY = Value Then Exit Property

            m_DigitalY = Value
        End Set
    End Property

    Public Property DigitalColor() As Color
        Get
            Return m_DigitalColor
        End Get
        Set(ByVal Value As Color)
            If m_DigitalColor = Value Then Exit Property

            m_DigitalColor = Value
        End Set
    End Property
#End Region

#Region "Local"
    ''' <summary>
    ''' DeltaX accepts any Double, including zero or negative steps, and no checks are applied here.
    ''' </summary>
    Private m_DeltaX As Double = 1
    Private m_LastX As Double = 0

    <DefaultValue(1.0)> Public Property DeltaX() As Double
        Get
            Return m_DeltaX
        End Get
        Set(ByVal Value As Double)
            If m_DeltaX = Value Then Exit Property

            m_DeltaX = Value
        End Set
    End Property

    <DefaultValue(0.0)> Public Property LastX() As Double
        Get
            Return m_LastX
        End Get
        Set(ByVal Value As Double)
            If m_LastX = Value Then Exit Property

            m_LastX = Value
            ' While the shared g_Pause flag is set, the new value is also copied into the pause
            ' snapshot m_tmpLastX; because of the early exit above, only changed values reach this
            ' copy.
            If g_Pause Then m_tmpLastX = Value
        End Set
    End Property
#End Region

#Region "Statistics"
    ''' <summary>
    ''' Statistic fields are written directly by Friend code in the assembly with no validation; the
    ''' matching public properties only read them and are hidden from the property grid.
    ''' </summary>
    Friend m_StatMax As Double
    Friend m_StatMaxToX As Double
    Friend m_StatMin As Double
    Friend m_StatMinToX As Double
    Friend m_StatAvg As Double
    Friend m_StatVisibleMax As Double
    Friend m_StatVisibleMin As Double
    Friend m_StatVisibleAvg As Double

    <DefaultValue(0.0), Browsable(False)> Public ReadOnly Property StatMax() As Double
        Get
            Return m_StatMax
        End Get
    End Property

    <DefaultValue(0.0), Browsable(False)> Public ReadOnly Property StatMaxToX() As Double
        Get
            Return m_StatMaxToX
        End Get
    End Property

    <DefaultValue(0.0), Browsable(False)> Public ReadOnly Property StatMin() As Double
        Get
            Return m_StatMin
        End Get
    End Property

    <DefaultValue(0.0), Browsable(False)> Public ReadOnly Property StatMinToX() As Double
        Get
            Return m_StatMinToX
        End Get
    End Property

    <DefaultValue(0.0), Browsable(False)> Public ReadOnly Property StatAvg() As Double
        Get
            Return m_StatAvg
        End Get
    End Property

    <DefaultValue(0.0), Browsable(False)> Public ReadOnly Property StatVisibleMax() As Double
        Get
            Return m_StatVisibleMax
        End Get
    End Property

    <DefaultValue(0.0), Browsable(False)> Public ReadOnly Property StatVisibleMin() As Double
        Get
            Return m_StatVisibleMin
        End Get
    End Property

    <DefaultValue(0.0), Browsable(False)> Public ReadOnly Property StatVisibleAvg() As Double
        Get
            Return m_StatVisibleAvg
        End Get
    End Property
#End Region

#Region "Real-Time Mode"
    ''' <summary>
    ''' The buffer position and full flag are set by Friend code in the assembly and combined by
    ''' CurrentBufIndex.
    ''' </summary>
    Friend m_BufIndex As Integer
    Friend m_IsBufferFull As Boolean

    ''' <summary>
    ''' Until the full flag is set, this returns m_BufIndex; afterwards it returns g_BufferSize
    ''' whatever m_BufIndex holds. For example, with g_BufferSize 500 and index 37, it returns 37
    ''' before the buffer fills and 500 after.
    ''' </summary>
    <DefaultValue(0), Browsable(False)> Public ReadOnly Property CurrentBufIndex() As Integer
        Get
            If Not m_IsBufferFull Then
                CurrentBufIndex = m_BufIndex
            Else
                CurrentBufIndex = g_BufferSize
            End If
        End Get
    End Property

    '//Pause mode
    Friend m_tmpBufIndex As Integer
    ''' <summary>
    ''' Pause-mode copies of the buffer state; in this class, only m_tmpLastX is updated, and only
    ''' through the LastX setter.
    ''' </summary>
    Friend m_tmpIsBufferFull As Boolean
    Friend m_tmpLastX As Double
#End Region
End Class
