''' <summary>
''' The Knob's designer: its verb ShowPropertyPage opens the property page through the component
''' editor. The Knob has no About box; the page's first tab serves.
''' </summary>
Public Class KnobDesigner
    Inherits ControlDesigner

    Private m_Verbs As DesignerVerbCollection

    Public Overrides ReadOnly Property Verbs() As System.ComponentModel.Design.DesignerVerbCollection
        Get
            If m_Verbs Is Nothing Then
                m_Verbs = New DesignerVerbCollection()
                m_Verbs.Add(New DesignerVerb("ShowPropertyPage", New System.EventHandler(AddressOf OnShowPropertyPage)))
            End If
            Return m_Verbs
        End Get
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As EventArgs)
        Dim editor As KnobComponentEditor = New KnobComponentEditor()
        editor.EditComponent(Component)
    End Sub
End Class
