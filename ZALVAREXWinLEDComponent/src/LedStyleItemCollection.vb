''' <summary>
''' Provides a typed list of LedStyleItem objects built on CollectionBase, shaped like the LedItem
''' list. Each method forwards to the base class's List, so adding, inserting, removing and indexing
''' all pass through its validation. The indexer casts stored objects back to LedStyleItem. AddRange
''' adds array elements one by one in order, so when one element is rejected, the elements added
''' before it remain.
''' </summary>
Public Class LedStyleItemCollection
    Inherits CollectionBase

#Region " LedStyleItemColleciton Implemetation "

    
    Public Shadows Sub AddRange(ByVal Value() As LedStyleItem)
        For Each objItem As LedStyleItem In Value
            List.Add(objItem)
        Next
    End Sub

   
    Public Sub Add(ByVal Value As LedStyleItem)
        List.Add(Value)
    End Sub

  
    Public Sub Remove(ByVal Value As LedStyleItem)
        List.Remove(Value)
    End Sub

   
    Public Sub Insert(ByVal Index As Integer, ByVal objLedStyleItem As LedStyleItem)
        List.Insert(Index, objLedStyleItem)
    End Sub

   
    Public Function Contains(ByVal Value As LedStyleItem) As Boolean
        Return List.Contains(Value)
    End Function


 
    Default Public Property Item(ByVal Index As Integer) As LedStyleItem
        Get
            Return CType(List.Item(Index), LedStyleItem)
        End Get
        Set(ByVal Value As LedStyleItem)
            List.Item(Index) = Value
        End Set
    End Property

  
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property

#End Region
End Class
