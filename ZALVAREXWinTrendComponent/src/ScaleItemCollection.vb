''' <summary>
''' ScaleItemCollection is an ordered list of ScaleItem objects built on CollectionBase. Its members
''' accept only ScaleItem, so the indexer's cast returns what they stored. Duplicates are allowed,
''' Nothing is rejected, bad indexes throw ArgumentOutOfRangeException, and removing an absent item
''' throws ArgumentException.
''' </summary>
Public Class ScaleItemCollection
    Inherits System.Collections.CollectionBase
    Public Sub New()
        MyBase.New()
    End Sub
    Default Public Property Item(ByVal Index As Integer) As ScaleItem
        Get
            Return CType(List(Index), ScaleItem)
        End Get
        Set(ByVal Value As ScaleItem)
            List(Index) = Value
        End Set
    End Property
    Public Sub AddRange(ByVal Value() As ScaleItem)
        Dim Item As ScaleItem
        For Each Item In Value
            List.Add(Item)
        Next
    End Sub
    Public Sub Add(ByVal Value As ScaleItem)
        List.Add(Value)
    End Sub
    Public Sub Remove(ByVal Value As ScaleItem)
        List.Remove(Value)
    End Sub
    Public Sub Insert(ByVal Index As Integer, ByVal objScale As ScaleItem)
        List.Insert(Index, objScale)
    End Sub
    Public Function Contains(ByVal Value As ScaleItem) As Boolean
        Return List.Contains(Value)
    End Function
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property
End Class
