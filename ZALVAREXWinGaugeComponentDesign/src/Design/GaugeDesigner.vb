''' <summary>
''' The gauge's designer: its one verb opens the property page. The part has no About box of its
''' own (the page's first tab is the about page), so there is no ShowAbout verb.
''' </summary>
Public Class GaugeDesigner
    Inherits ControlDesigner

    Private m_Verbs As DesignerVerbCollection

    Public Overrides ReadOnly Property Verbs() As DesignerVerbCollection
        Get
            If m_Verbs Is Nothing Then
                m_Verbs = New DesignerVerbCollection()
                m_Verbs.Add(New DesignerVerb("ShowPropertyPage", New System.EventHandler(AddressOf OnShowPropertyPage)))
            End If
            Return m_Verbs
        End Get
    End Property

    Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As EventArgs)
        Dim editor As New GaugeComponentEditor()
        editor.EditComponent(Component)
    End Sub
End Class
