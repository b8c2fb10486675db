''' <summary>
''' Typed list of LegendItem objects built on CollectionBase. Its inner List does the storage and
''' validation, rejecting null entries, and each member forwards to it.
''' </summary>
Public Class LegendItemCollection
    Inherits CollectionBase

    ''' <summary>
    ''' Items are added one by one in array order. If one fails, those already added stay in the
    ''' list.
    ''' </summary>
    Public Sub AddRange(ByVal Value() As LegendItem)
        Dim legendIt As LegendItem
        For Each legendIt In Value
            List.Add(legendIt)
        Next
    End Sub

    Public Sub Add(ByVal value As LegendItem)
        List.Add(value)
    End Sub

    Public Sub Remove(ByVal value As LegendItem)
        List.Remove(value)
    End Sub

    Public Sub Insert(ByVal Index As Integer, ByVal objLegend As LegendItem)
        List.Insert(Index, objLegend)
    End Sub

    Public Function Contains(ByVal Value As LegendItem) As Boolean
        Return List.Contains(Value)
    End Function

    Default Public Property Item(ByVal Index As Integer) As LegendItem
        Get
            Return CType(List(Index), LegendItem)
        End Get
        Set(ByVal Value As LegendItem)
            List(Index) = Value
        End Set
    End Property
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property

End Class
