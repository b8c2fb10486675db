' Defines a component that the designer does not show, holding a name and a style number that
' never goes below zero, plus a typed list of these components. A component built with a container
' registers itself there, so it is disposed along with that container. Otherwise it owns and
' releases only its own inner container. The collection wraps CollectionBase's untyped List, so
' adding, inserting, removing and indexing take LedItem, and reads cast the stored objects back to
' LedItem.
Imports System.ComponentModel
Imports System.Resources


<Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
Public Class LedItem
Inherits System.ComponentModel.Component

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' The parameterless constructor runs first, so the inner container exists before this
        ' instance is handed to the supplied container.
        MyClass.New()

        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub


    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Inner components are released only on an explicit Dispose, not during finalization, when
        ' managed objects may already be collected.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

#Region "   Component Code"

   
    Private m_Name As String = ""

    <DefaultValue("")> _
    Public Property Name() As String
        Get
            Return Me.m_Name
        End Get
        Set(ByVal value As String)
            Me.m_Name = value
        End Set
    End Property

  
    Private m_LedStyleID As Integer = 0

    <DefaultValue(0)> _
    Public Property LedStyleID() As Integer
        Get
            Return Me.m_LedStyleID
        End Get
        Set(ByVal value As Integer)
            ' Equal values and negative values are ignored silently, so the ID stays zero or
            ' above; setting -3 after 5 leaves 5.
            If Me.m_LedStyleID = value Then
                Return
            End If
            If value < 0 Then
                Return
            End If
            Me.m_LedStyleID = value
        End Set
    End Property

#End Region


End Class

#Region "LedItemCollection class"
Public Class LedItemCollection
    Inherits CollectionBase

#Region " LedItemColleciton Implemetation "

   
    ''' <summary>
    ''' Items are added one at a time in array order, so if one is rejected, the items before it
    ''' stay in the list.
    ''' </summary>
    Public Shadows Sub AddRange(ByVal Value() As LedItem)
        For Each objItem As LedItem In Value
            List.Add(objItem)
        Next
    End Sub

   

  
    Public Sub Add(ByVal Value As LedItem)
        List.Add(Value)
    End Sub

    
    Public Sub Remove(ByVal Value As LedItem)
        List.Remove(Value)
    End Sub

  
    Public Sub Insert(ByVal Index As Integer, ByVal objLedItem As LedItem)
        List.Insert(Index, objLedItem)
    End Sub

    
    Public Function Contains(ByVal Value As LedItem) As Boolean
        Return List.Contains(Value)
    End Function

   
    Default Public Property Item(ByVal Index As Integer) As LedItem
        Get
            ' The cast throws if the slot holds an object that is not a LedItem, such as one
            ' placed through the base class's untyped list.
            Return CType(List.Item(Index), LedItem)
        End Get
        Set(ByVal Value As LedItem)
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
#End Region
