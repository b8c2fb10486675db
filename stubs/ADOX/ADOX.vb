' A plain stand-in for the ADOX type library (a COM library of Windows that describes and creates
' Access databases), which is not to be had here. It holds the catalog, tables and columns that
' its callers describe, with the members they use; it creates no database file. Opening the
' database afterwards goes through OLE DB, which is where the job ends here.

''' <summary>The types of the columns the callers create.</summary>
Public Enum DataTypeEnum
    adInteger = 3
    adDouble
End Enum

''' <summary>A database: its connection string and its tables.</summary>
Public Class Catalog
    Private m_ConnectString As String
    Private ReadOnly m_Tables As New Tables

    ''' <summary>Takes the connection string of the database to create.</summary>
    Public Sub Create(ByVal ConnectString As String)
        m_ConnectString = ConnectString
    End Sub

    Public ReadOnly Property Tables() As Tables
        Get
            Return m_Tables
        End Get
    End Property
End Class

''' <summary>The tables of a catalog.</summary>
Public Class Tables
    Inherits List(Of Table)

    Public Sub Append(ByVal Item As Table)
        Add(Item)
    End Sub
End Class

''' <summary>A table: its name, catalog and columns.</summary>
Public Class Table
    Public Property Name As String
    Public Property ParentCatalog As Catalog
    Public ReadOnly Property Columns As New Columns
End Class

Public Class TableClass
    Inherits Table
End Class

''' <summary>The columns of a table.</summary>
Public Class Columns
    Inherits List(Of Column)

    ''' <summary>Adds a column with its type; DefinedSize 0 leaves the type's own size.</summary>
    Public Sub Append(ByVal Item As Column, ByVal Type As DataTypeEnum, ByVal DefinedSize As Integer)
        Item.Type = Type
        Add(Item)
    End Sub
End Class

''' <summary>A column: its name, type and catalog.</summary>
Public Class Column
    Public Property Name As String
    Public Property Type As DataTypeEnum
    Public Property ParentCatalog As Catalog
End Class

Public Class ColumnClass
    Inherits Column
End Class
