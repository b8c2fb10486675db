Namespace Design
''' <summary>The Trend's designer: its verbs open the About box and the property page.</summary>
Public Class TrendDesigner
    Inherits ControlDesigner

    Private m_Verbs As DesignerVerbCollection

    Public Overrides ReadOnly Property Verbs() As System.ComponentModel.Design.DesignerVerbCollection
        Get
            If m_Verbs Is Nothing Then
                m_Verbs = New DesignerVerbCollection()
                m_Verbs.Add(New DesignerVerb("ShowAbout", New System.EventHandler(AddressOf OnShowAbout)))
                m_Verbs.Add(New DesignerVerb("ShowPropertyPage", New System.EventHandler(AddressOf OnShowPropertyPage)))
            End If
            Return m_Verbs
        End Get
    End Property

    Private Sub OnShowAbout(ByVal sender As Object, ByVal args As EventArgs)
        frmAbout.DefInstance.ShowDialog()
    End Sub

    Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As EventArgs)
        Dim editor As TrendComponentEditor = New TrendComponentEditor()
        editor.EditComponent(Component)
    End Sub
End Class
End Namespace
