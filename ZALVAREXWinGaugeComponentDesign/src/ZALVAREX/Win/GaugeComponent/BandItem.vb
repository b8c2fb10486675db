Namespace Global.ZALVAREX.Win.GaugeComponent

    ''' <summary>
    ''' A coloured range of a panel, from StartValue to StopValue and across from Inner to Outer
    ''' (fractions of the gauge's height for a horizontal panel, of its width for a vertical one),
    ''' drawn in one of the shapes 0-None 1-Rectangle 2-Ellipse 3-RoundRect 4-Triangle 5-Thermometer.
    ''' </summary>
    <Serializable()> <DesignTimeVisible(False), ToolboxItem(False)> Public Class BandItem
        Inherits System.ComponentModel.Component

#Region " Private Members "
        Private m_Name As String = ""
        Private m_PanelID As Integer = 0
        Private m_Shape As Integer = 1
        Private m_Inner As Double = 0.1
        Private m_Outer As Double = 0.5
        Private m_StartValue As Double = 0
        Private m_StopValue As Double = 10
        Private m_FillStartColor As Color = Color.Lime
        Private m_FillEndColor As Color = Color.Black
        Private m_GradientMode As Integer = 4
        Private m_Picture As Image
        Private m_PictureTransparent As Boolean = False
        Private m_PictureTransColor As Color = Color.Blue
        Private m_BorderColor As Color = Color.Black
        Private m_BorderWidth As Integer = 1
        Private m_ShadowWidth As Integer = 0
#End Region

#Region " Constructor and Destructors "
        Public Sub New(ByVal Container As IContainer)
            Me.New()
            Container.Add(Me)
        End Sub
        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub
        Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
            If Disposing Then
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

        <DefaultValue(1)> Public Property Shape() As Integer
            Get
                Return m_Shape
            End Get
            Set(ByVal Value As Integer)
                If m_Shape = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 5 Then
                    Exit Property
                End If
                m_Shape = Value
            End Set
        End Property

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
        ''' A picture fills the band's shape in place of the gradient; PictureTransColor turns clear
        ''' where PictureTransparent is set. The band does not own the picture.
        ''' </summary>
        <DefaultValue(CType(Nothing, String))> Public Property Picture() As Image
            Get
                Return m_Picture
            End Get
            Set(ByVal Value As Image)
                m_Picture = Value
            End Set
        End Property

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

#End Region
    End Class

    ''' <summary>
    ''' Typed wrapper over CollectionBase for the bands of a gauge, with the same null, duplicate
    ''' and index rules as PanelItemCollection.
    ''' </summary>
    Public Class BandItemCollection
        Inherits System.Collections.CollectionBase

        Public Sub New()
        End Sub
        Public Sub AddRange(ByVal Value As BandItem())
            Dim o As BandItem
            For Each o In Value
                List.Add(o)
            Next
        End Sub
        Public Sub Add(ByVal Value As BandItem)
            List.Add(Value)
        End Sub
        Public Sub Remove(ByVal Value As BandItem)
            List.Remove(Value)
        End Sub
        Public Sub Insert(ByVal Index As Integer, ByVal Value As BandItem)
            List.Insert(Index, Value)
        End Sub
        Public Function Contains(ByVal Value As BandItem) As Boolean
            Return List.Contains(Value)
        End Function

        Public Default Property Item(ByVal Index As Integer) As BandItem
            Get
                Return CType(List.Item(Index), BandItem)
            End Get
            Set(ByVal Value As BandItem)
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
