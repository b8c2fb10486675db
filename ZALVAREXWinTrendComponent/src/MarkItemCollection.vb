' MarkItemCollection is an ordered list of MarkItem objects built on CollectionBase; its members
' accept only MarkItem, duplicates are allowed and Nothing is rejected by the base list.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms.Design

Public Class MarkItemCollection
    Inherits System.Collections.CollectionBase
    Public Sub New()
        MyBase.New()
    End Sub
    Default Public Property Item(ByVal Index As Integer) As MarkItem
        Get
            Return CType(List(Index), MarkItem)
        End Get
        Set(ByVal Value As MarkItem)
            List(Index) = Value
        End Set
    End Property
    Public Sub AddRange(ByVal Value() As MarkItem)
        Dim Item As MarkItem
        For Each Item In Value
            List.Add(Item)
        Next
    End Sub
    Public Sub Add(ByVal Value As MarkItem)
        List.Add(Value)
    End Sub
    ''' <summary>
    ''' Removes only the first matching entry and throws ArgumentException when Value is absent.
    ''' </summary>
    Public Sub Remove(ByVal Value As MarkItem)
        List.Remove(Value)
    End Sub
    Public Sub Insert(ByVal Index As Integer, ByVal objMark As MarkItem)
        List.Insert(Index, objMark)
    End Sub
    Public Function Contains(ByVal Value As MarkItem) As Boolean
        Return List.Contains(Value)
    End Function
    Public ReadOnly Property Count() As Integer
        Get
            Return List.Count
        End Get
    End Property
End Class
