#Region "AlarmItem"
''' <summary>
''' One alarm state of an Annunciator: from StartValue up to the next alarm's StartValue the face
''' shows this item's fill, picture and text, and its Sound (a .wav file) plays when the state
''' begins. TextX and TextY place the text relative to the control, from 0 to 1.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class AlarmItem
    Inherits System.ComponentModel.Component

    Public Sub New(ByVal Container As IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub

    Sub New()
        MyBase.New()
    End Sub

    Private m_FillStartColor As Color = Color.Lime
    Public Property FillStartColor() As Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal Value As Color)
            m_FillStartColor = Value
        End Set
    End Property

    Private m_FillEndColor As Color = Color.Black
    Public Property FillEndColor() As Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal Value As Color)
            m_FillEndColor = Value
        End Set
    End Property

    Private m_GradientMode As Integer = 4
    <DefaultValue(4)> Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Exit Property
            m_GradientMode = Value
        End Set
    End Property

    Private m_Picture As Image
    <DefaultValue(GetType(Image), Nothing)> Public Property Picture() As Image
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
            m_PictureTransparent = Value
        End Set
    End Property

    Private m_PictureTransColor As Color = Color.Blue
    Public Property PictureTransColor() As Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal Value As Color)
            m_PictureTransColor = Value
        End Set
    End Property

    Private m_Sound As String
    Public Property Sound() As String
        Get
            Return m_Sound
        End Get
        Set(ByVal Value As String)
            m_Sound = Value
        End Set
    End Property

    Private m_StartValue As Double = 0
    <DefaultValue(0.0)> Public Property StartValue() As Double
        Get
            Return m_StartValue
        End Get
        Set(ByVal Value As Double)
            m_StartValue = Value
        End Set
    End Property

    Private m_TextX As Double = 0.5
    <DefaultValue(0.5)> Public Property TextX() As Double
        Get
            Return m_TextX
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_TextX = Value
        End Set
    End Property

    Private m_TextY As Double = 0.5
    <DefaultValue(0.5)> Public Property TextY() As Double
        Get
            Return m_TextY
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_TextY = Value
        End Set
    End Property

    Private m_Text As String = "Alarm"
    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            m_Text = Value
        End Set
    End Property

    Private m_TextColor As Color = Color.Black
    Public Property TextColor() As Color
        Get
            Return m_TextColor
        End Get
        Set(ByVal Value As Color)
            m_TextColor = Value
        End Set
    End Property

    Private m_TextFont As Font = New Font("Arial", 12, FontStyle.Bold)
    Public Property TextFont() As Font
        Get
            Return m_TextFont
        End Get
        Set(ByVal Value As Font)
            m_TextFont = Value
        End Set
    End Property

    Private m_TextVisible As Boolean = True
    <DefaultValue(True)> Public Property TextVisible() As Boolean
        Get
            Return m_TextVisible
        End Get
        Set(ByVal Value As Boolean)
            m_TextVisible = Value
        End Set
    End Property

End Class
#End Region

#Region "AlarmItemCollection"
Public Class AlarmItemCollection
    Inherits CollectionBase

    Public Sub AddRange(ByVal Value As AlarmItem())
        For Each S As AlarmItem In Value
            Me.List.Add(S)
        Next
    End Sub

    Sub Add(ByVal Value As AlarmItem)
        List.Add(Value)
    End Sub

    Default Property Item(ByVal Index As Integer) As AlarmItem
        Get
            Return CType(List.Item(Index), AlarmItem)
        End Get
        Set(ByVal Value As AlarmItem)
            List.Item(Index) = Value
        End Set
    End Property

End Class
#End Region
