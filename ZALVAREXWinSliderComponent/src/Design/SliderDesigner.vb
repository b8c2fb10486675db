Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design

Namespace Design
    ''' <summary>The Slider's designer: its verb opens the property page.</summary>
    Public Class SliderDesigner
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
            Dim editor As New SliderComponentEditor()
            editor.EditComponent(Component)
        End Sub
    End Class
End Namespace
