Imports System.ComponentModel
Imports System.Reflection
Imports System.Resources

<Serializable(), ToolboxItem(False), DesignTimeVisible(False)> _
Public Class LedStyleItem
    Inherits System.ComponentModel.Component

Public Sub New(ByVal Container As System.ComponentModel.IContainer)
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
    If disposing Then
        If (m_OnPicture IsNot Nothing) Then
            m_OnPicture.Dispose()
            m_OnPicture = Nothing
        End If

        If (m_OffPicture IsNot Nothing) Then
            m_OffPicture.Dispose()
            m_OffPicture = Nothing
        End If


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
    components = New System.ComponentModel.Container()
End Sub

#Region "Component Code"




#Region " Component Properites "


Private m_Name As String = ""

<DefaultValue("")> _
Public Property Name() As String
    Get
        Return m_Name
    End Get
    Set(ByVal value As String)
        m_Name = value
    End Set
End Property


''' <summary>
''' The names the C# demo gives the shapes; the numbers are the page's: 0-Rectangle 1-Ellipse
''' 2-RoundRectangle.
''' </summary>
Public Enum shapeStyle
    RoundedSquare = 1
    Hexagon = 2
End Enum

Private m_Shape As shapeStyle = 0


<DefaultValue(0)> _
Public Property Shape() As shapeStyle
    Get
        Return Me.m_Shape
    End Get
    Set(ByVal value As shapeStyle)
        If Me.m_Shape = value Then
            Return
        End If
        If value < 0 Or value > 2 Then
            Return
        End If

        Me.m_Shape = value
    End Set
End Property



Private m_Library As Integer = 0

<DefaultValue(0)> _
Public Property Library() As Integer
    Get
        Return Me.m_Library
    End Get
    Set(ByVal value As Integer)
        If Me.m_Library = value Then
            Return
        End If
        If value < 0 Or value > 17 Then
            Return
        End If

        Me.m_Library = value
        If Me.m_Library > 0 Then
            LoadStyle(m_Library)
        Else
            If (m_OnPicture IsNot Nothing) Then
                m_OnPicture.Dispose()
                m_OnPicture = Nothing
            End If
            If (m_OffPicture IsNot Nothing) Then
                m_OffPicture.Dispose()
                m_OffPicture = Nothing
            End If
        End If

    End Set
End Property



Private m_OnColor As Color = Color.Red

Public Property OnColor() As Color
    Get
        Return Me.m_OnColor
    End Get
    Set(ByVal value As Color)
        If Me.m_OnColor = value Then
            Return
        End If
        Me.m_OnColor = value
    End Set
End Property


Private m_OffColor As Color = Color.Black


Public Property OffColor() As Color
    Get
        Return Me.m_OffColor
    End Get
    Set(ByVal value As Color)
        If Me.m_OffColor = value Then
            Return
        End If
        Me.m_OffColor = value
    End Set
End Property


Private m_OnPicture As Image = Nothing

<Browsable(True), DefaultValue(CStr(Nothing))> _
Public Property OnPicture() As Image
    Get
        Return m_OnPicture
    End Get
    Set(ByVal value As Image)
        m_OnPicture = value
    End Set
End Property


Private m_OffPicture As Image = Nothing

<Browsable(True), DefaultValue(CStr(Nothing))> _
Public Property OffPicture() As Image
    Get
        Return m_OffPicture
    End Get

    Set(ByVal value As Image)
        m_OffPicture = value
    End Set
End Property

Private m_PictureTransparent As Boolean = False

<DefaultValue(False)> _
Public Property PictureTransparent() As Boolean
    Get
        Return m_PictureTransparent
    End Get
    Set(ByVal value As Boolean)
        If Me.m_PictureTransparent = value Then
            Return
        End If
        Me.m_PictureTransparent = value
    End Set
End Property


Private m_PictureTransColor As Color = Color.Blue

Public Property PictureTransColor() As Color
    Get
        Return Me.m_PictureTransColor
    End Get
    Set(ByVal value As Color)
        If Me.m_PictureTransColor = value Then
            Return
        End If
        Me.m_PictureTransColor = value
    End Set
End Property

#End Region

#Region " Private methods "

Private Sub LoadStyle(ByVal nLibraryID As Integer)
    Dim resFile As New ResourceManager("ProjectResources", Assembly.GetExecutingAssembly)
    If nLibraryID = 1 Then
        m_OnPicture = CType(resFile.GetObject("ico1"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico5"), Icon).ToBitmap
    ElseIf nLibraryID = 2 Then
        m_OnPicture = CType(resFile.GetObject("ico2"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico5"), Icon).ToBitmap
    ElseIf nLibraryID = 3 Then
        m_OnPicture = CType(resFile.GetObject("ico3"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico5"), Icon).ToBitmap
    ElseIf nLibraryID = 4 Then
        m_OnPicture = CType(resFile.GetObject("ico4"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico5"), Icon).ToBitmap
    ElseIf nLibraryID = 5 Then
        m_OnPicture = CType(resFile.GetObject("ico6"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico9"), Icon).ToBitmap
    ElseIf nLibraryID = 6 Then
        m_OnPicture = CType(resFile.GetObject("ico7"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico9"), Icon).ToBitmap
    ElseIf nLibraryID = 7 Then
        m_OnPicture = CType(resFile.GetObject("ico8"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico9"), Icon).ToBitmap
    ElseIf nLibraryID = 8 Then
        m_OnPicture = CType(resFile.GetObject("ico10"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico11"), Icon).ToBitmap
    ElseIf nLibraryID = 9 Then
        m_OnPicture = CType(resFile.GetObject("ico12"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico13"), Icon).ToBitmap
    ElseIf nLibraryID = 10 Then
        m_OnPicture = CType(resFile.GetObject("ico14"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico15"), Icon).ToBitmap
    ElseIf nLibraryID = 11 Then
        m_OnPicture = CType(resFile.GetObject("ico16"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico17"), Icon).ToBitmap
    ElseIf nLibraryID = 12 Then
        m_OnPicture = CType(resFile.GetObject("ico18"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico19"), Icon).ToBitmap
    ElseIf nLibraryID = 13 Then
        m_OnPicture = CType(resFile.GetObject("ico20"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico21"), Icon).ToBitmap
    ElseIf nLibraryID = 14 Then
        m_OnPicture = CType(resFile.GetObject("ico22"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico23"), Icon).ToBitmap
    ElseIf nLibraryID = 15 Then
        m_OnPicture = CType(resFile.GetObject("ico24"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico25"), Icon).ToBitmap
    ElseIf nLibraryID = 16 Then
        m_OnPicture = CType(resFile.GetObject("ico26"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico27"), Icon).ToBitmap
    ElseIf nLibraryID = 17 Then
        m_OnPicture = CType(resFile.GetObject("ico29"), Icon).ToBitmap
        m_OffPicture = CType(resFile.GetObject("ico28"), Icon).ToBitmap

    End If
    resFile = Nothing
End Sub

#End Region

#End Region


End Class
