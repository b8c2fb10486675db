' Wraps CollectionBase as a list typed to HandItem. Hands are added, inserted, removed and looked
' up through the base List, and the indexer casts each stored object back to HandItem. The order
' in which items are added is the index order.
Option Explicit On
''' <summary>
''' 指针集合
''' </summary>
''' <remarks></remarks>
Public Class HandItemCollection
    Inherits System.Collections.CollectionBase

    Public Sub New()
        MyBase.New()

    End Sub
    Public Sub AddRange(ByVal [Value]() As HandItem)
        Dim item As HandItem
        ' Items are added one by one in array order, so AddRange(a) gives the same result as
        ' calling Add for each element of a in turn.
        For Each item In [Value]
            List.Add(item)
        Next
    End Sub
    Public Sub Add(ByVal [Value] As HandItem)
        List.Add([Value])
    End Sub
    Public Sub Remove(ByVal [Value] As HandItem)
        List.Remove([Value])
    End Sub
    Public Sub Insert(ByVal Index As Integer, ByVal objHand As HandItem)
        ' Items at and after Index move up by one position.
        List.Insert(Index, objHand)
    End Sub
    Public Function Contains(ByVal [Value] As HandItem) As Boolean
        Return List.Contains([Value])
    End Function
    Public Default Property Item(ByVal Index As Integer) As HandItem
        Get
            ' An index outside 0 to Count-1 makes the base list throw ArgumentOutOfRangeException.
            Return CType(List.Item(Index), HandItem)
        End Get
        Set(ByVal Value As HandItem)
            List.Item(Index) = Value
        End Set
    End Property

    ''' <summary>
    ''' 集合项数
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Count() As Integer
        Get
            ' The count is read from the underlying List.
            Return List.Count
        End Get
    End Property
End Class
