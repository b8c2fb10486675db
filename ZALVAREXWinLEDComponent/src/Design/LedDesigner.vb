Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design

Namespace Design
''' <summary>
''' The Led's designer: its verb opens the property page, whose first tab is the About text.
''' </summary>
Public Class LedDesigner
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

    Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As EventArgs)
        Dim editor As LedComponentEditor = New LedComponentEditor()
        editor.EditComponent(Component)
    End Sub
End Class
End Namespace
