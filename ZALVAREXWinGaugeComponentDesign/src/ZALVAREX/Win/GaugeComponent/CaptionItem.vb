Namespace Global.ZALVAREX.Win.GaugeComponent

    ''' <summary>
    ''' A text in a box at X, Y (pixels) of Width by Height, turned by Angle, placed in the box by
    ''' AlignMode (0-TopLeft .. 8-BottomRight), in Style 0-Flat, 1..3 raised or 4..6 lowered.
    ''' </summary>
    <Serializable()> <DesignTimeVisible(False), ToolboxItem(False)> Public Class CaptionItem
        Inherits System.ComponentModel.Component

#Region " Private Members "
        Private m_Name As String = ""
        Private m_Text As String = "CaptionXXX"
        Private m_X As Integer = 0
        Private m_Y As Integer = 0
        Private m_Width As Integer = 80
        Private m_Height As Integer = 20
        Private m_Angle As Integer = 0
        Private m_AlignMode As Integer = 4
        Private m_Style As Integer = 0
        Private m_ShadowWidth As Integer = 0
        Private m_Color As Color = Color.Black
        Private m_Font As Font = New Font("Arial", 9, FontStyle.Regular)
        Private m_BackFillStartColor As Color = Color.LightGray
        Private m_BackFillEndColor As Color = Color.Gray
        Private m_BackGradientMode As Integer = 4
        Private m_BorderColor As Color = Color.Black
        Private m_BorderWidth As Integer = 1
        Private m_BackShadowWidth As Integer = 0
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

        <DefaultValue("CaptionXXX")> Public Property Text() As String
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

        <DefaultValue(0)> Public Property X() As Integer
            Get
                Return m_X
            End Get
            Set(ByVal Value As Integer)
                If m_X = Value Then
                    Exit Property
                End If
                m_X = Value
            End Set
        End Property

        <DefaultValue(0)> Public Property Y() As Integer
            Get
                Return m_Y
            End Get
            Set(ByVal Value As Integer)
                If m_Y = Value Then
                    Exit Property
                End If
                m_Y = Value
            End Set
        End Property

        <DefaultValue(80)> Public Property Width() As Integer
            Get
                Return m_Width
            End Get
            Set(ByVal Value As Integer)
                If m_Width = Value Then
                    Exit Property
                End If
                m_Width = Value
            End Set
        End Property

        <DefaultValue(20)> Public Property Height() As Integer
            Get
                Return m_Height
            End Get
            Set(ByVal Value As Integer)
                If m_Height = Value Then
                    Exit Property
                End If
                m_Height = Value
            End Set
        End Property

        <DefaultValue(0)> Public Property Angle() As Integer
            Get
                Return m_Angle
            End Get
            Set(ByVal Value As Integer)
                If m_Angle = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 360 Then
                    Exit Property
                End If
                m_Angle = Value
            End Set
        End Property

        <DefaultValue(4)> Public Property AlignMode() As Integer
            Get
                Return m_AlignMode
            End Get
            Set(ByVal Value As Integer)
                If m_AlignMode = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 8 Then
                    Exit Property
                End If
                m_AlignMode = Value
            End Set
        End Property

        <DefaultValue(0)> Public Property Style() As Integer
            Get
                Return m_Style
            End Get
            Set(ByVal Value As Integer)
                If m_Style = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 6 Then
                    Exit Property
                End If
                m_Style = Value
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

        Public Property Color() As Color
            Get
                Return m_Color
            End Get
            Set(ByVal Value As Color)
                If m_Color = Value Then
                    Exit Property
                End If
                m_Color = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored as given, with no equality check; the previous font is not disposed.
        ''' </summary>
        Public Property Font() As Font
            Get
                Return m_Font
            End Get
            Set(ByVal Value As Font)
                m_Font = Value
            End Set
        End Property

        Public Property BackFillStartColor() As Color
            Get
                Return m_BackFillStartColor
            End Get
            Set(ByVal Value As Color)
                If m_BackFillStartColor = Value Then
                    Exit Property
                End If
                m_BackFillStartColor = Value
            End Set
        End Property

        Public Property BackFillEndColor() As Color
            Get
                Return m_BackFillEndColor
            End Get
            Set(ByVal Value As Color)
                If m_BackFillEndColor = Value Then
                    Exit Property
                End If
                m_BackFillEndColor = Value
            End Set
        End Property

        <DefaultValue(4)> Public Property BackGradientMode() As Integer
            Get
                Return m_BackGradientMode
            End Get
            Set(ByVal Value As Integer)
                If m_BackGradientMode = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 7 Then
                    Exit Property
                End If
                m_BackGradientMode = Value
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

        <DefaultValue(0)> Public Property BackShadowWidth() As Integer
            Get
                Return m_BackShadowWidth
            End Get
            Set(ByVal Value As Integer)
                If m_BackShadowWidth = Value Then
                    Exit Property
                End If
                If Value < 0 Or Value > 10 Then
                    Exit Property
                End If
                m_BackShadowWidth = Value
            End Set
        End Property

#End Region
    End Class

    ''' <summary>
    ''' Typed wrapper over CollectionBase for the captions of a gauge, with the same null, duplicate
    ''' and index rules as PanelItemCollection.
    ''' </summary>
    Public Class CaptionItemCollection
        Inherits System.Collections.CollectionBase

        Public Sub New()
        End Sub
        Public Sub AddRange(ByVal Value As CaptionItem())
            Dim o As CaptionItem
            For Each o In Value
                List.Add(o)
            Next
        End Sub
        Public Sub Add(ByVal Value As CaptionItem)
            List.Add(Value)
        End Sub
        Public Sub Remove(ByVal Value As CaptionItem)
            List.Remove(Value)
        End Sub
        Public Sub Insert(ByVal Index As Integer, ByVal Value As CaptionItem)
            List.Insert(Index, Value)
        End Sub
        Public Function Contains(ByVal Value As CaptionItem) As Boolean
            Return List.Contains(Value)
        End Function

        Public Default Property Item(ByVal Index As Integer) As CaptionItem
            Get
                Return CType(List.Item(Index), CaptionItem)
            End Get
            Set(ByVal Value As CaptionItem)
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
