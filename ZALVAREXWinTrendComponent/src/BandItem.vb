''' <summary>
''' A band from StartValue to StopValue, filled with Color or covered by Picture: on the X axis
''' (Trend.XBands) a strip across every track, on a scale (ScaleItem.Bands) a strip along its track.
''' </summary>
<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class BandItem
    Inherits Component

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()
    End Sub

    Private m_StartValue As Double = 0
    <DefaultValue(0.0)> Public Property StartValue() As Double
        Get
            Return m_StartValue
        End Get
        Set(ByVal Value As Double)
            m_StartValue = Value
        End Set
    End Property

    Private m_StopValue As Double = 0
    <DefaultValue(0.0)> Public Property StopValue() As Double
        Get
            Return m_StopValue
        End Get
        Set(ByVal Value As Double)
            m_StopValue = Value
        End Set
    End Property

    Private m_Color As Color = Color.FromArgb(128, Color.Red)
    Public Property Color() As Color
        Get
            Return m_Color
        End Get
        Set(ByVal Value As Color)
            m_Color = Value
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
End Class

''' <summary>Typed list of bands, in the style of the other item collections.</summary>
Public Class BandItemCollection
    Inherits System.Collections.CollectionBase
    Default Public Property Item(ByVal Index As Integer) As BandItem
        Get
            Return CType(List(Index), BandItem)
        End Get
        Set(ByVal Value As BandItem)
            List(Index) = Value
        End Set
    End Property
    Public Sub AddRange(ByVal Value() As BandItem)
        For Each Item As BandItem In Value
            List.Add(Item)
        Next
    End Sub
    Public Sub Add(ByVal Value As BandItem)
        List.Add(Value)
    End Sub
    Public Sub Remove(ByVal Value As BandItem)
        List.Remove(Value)
    End Sub
    Public Sub Insert(ByVal Index As Integer, ByVal objBand As BandItem)
        List.Insert(Index, objBand)
    End Sub
    Public Function Contains(ByVal Value As BandItem) As Boolean
        Return List.Contains(Value)
    End Function
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property
End Class
