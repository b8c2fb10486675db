' Typed list of VarItem objects built on CollectionBase. Each method forwards to the inner List,
' and the indexer casts items back to VarItem.
#Region " Using "
Imports System
Imports System.ComponentModel
Imports System.Collections
#End Region

Public Class VarItemCollection
    Inherits CollectionBase

#Region " Ctor "
    Public Sub New()
        MyBase.New()
    End Sub
#End Region

#Region " Methods "
    ''' <summary>
    ''' Adds the items one at a time in array order; CollectionBase rejects a Nothing element with
    ''' an exception, which leaves the items before it already added.
    ''' </summary>
    Public Sub AddRange(ByVal Value() As VarItem)
        Dim item As VarItem
        For Each item In Value
            List.Add(item)
        Next
    End Sub

    Public Sub Add(ByVal Value As VarItem)
        List.Add(Value)
    End Sub

    Public Sub Remove(ByVal Value As VarItem)
        List.Remove(Value)
    End Sub
    Public Sub Insert(ByVal Index As Integer, ByVal objVar As VarItem)
        List.Insert(Index, objVar)
    End Sub

    Public Function Contains(ByVal Value As VarItem) As Boolean
        Contains = List.Contains(Value)
    End Function

#End Region

#Region " Properties "
    ''' <summary>
    ''' The getter casts the stored object to VarItem, and an index outside 0 to Count-1 throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Default Public Property Item(ByVal Index As Integer) As VarItem
        Get
            Return CType(List(Index), VarItem)
        End Get
        Set(ByVal Value As VarItem)
            List(Index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base Count, but both report the same List.Count.
    ''' </summary>
    Public Shadows ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property
#End Region
End Class
