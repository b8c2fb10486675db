' Control designer that adds two design-time verbs, one showing the shared About box and one
' opening the property page editor for the designed component.
Imports System.Windows.Forms.Design
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms

Namespace Design
Public Class AnnunciatorDesigner
    Inherits ControlDesigner

    Private m_Verbs As DesignerVerbCollection
    Public Overrides ReadOnly Property Verbs() As System.ComponentModel.Design.DesignerVerbCollection
        Get
            ' Built on first access and cached, so the same verb objects are returned each time.
            If m_Verbs Is Nothing Then
                m_Verbs = New DesignerVerbCollection()
                m_Verbs.Add(New DesignerVerb("ShowAbout", AddressOf OnShowAbout))
                m_Verbs.Add(New DesignerVerb("ShowPropertyPage", AddressOf OnShowPropertyPage))
            End If
            Return m_Verbs
        End Get
    End Property


    Private Sub OnShowAbout(ByVal sender As Object, ByVal args As System.EventArgs)
        frmAbout.DefInstance.ShowDialog()
    End Sub

    Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As System.EventArgs)
        Dim editor As AnnunciatorComponentEditor = New AnnunciatorComponentEditor
        ' This base overload reaches the editor's override with no context and no owner window,
        ' and its result is ignored.
        editor.EditComponent(Me.Component)
    End Sub
End Class
End Namespace
