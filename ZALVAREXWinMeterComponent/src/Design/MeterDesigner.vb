' Supplies the meter's design-time designer with two verbs: one shows an about dialog, and the
' other opens the property page through MeterComponentEditor.
Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design

Namespace Design
Public Class MeterDesigner
    Inherits ControlDesigner


    Private m_Verbs As DesignerVerbCollection

    Public Overrides ReadOnly Property Verbs() As System.ComponentModel.Design.DesignerVerbCollection
        Get
            ' The verb collection is built on the first read and then reused, so each verb is
            ' added once.
            If m_Verbs Is Nothing Then
                m_Verbs = New DesignerVerbCollection()
                m_Verbs.Add(New DesignerVerb("ShowAbout", New System.EventHandler(AddressOf OnShowAbout)))
                m_Verbs.Add(New DesignerVerb("ShowPropertyPage", New System.EventHandler(AddressOf OnShowPropertyPage)))

            End If
            Return m_Verbs
        End Get
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    Private Sub OnShowAbout(ByVal sender As Object, ByVal args As EventArgs)
        frmAbout.DefInstance.ShowDialog()
    End Sub

    Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As EventArgs)
        Dim editor As MeterComponentEditor = New MeterComponentEditor()
        ' The single-argument overload passes no context or owner window. Its Boolean result is
        ' ignored here.
        editor.EditComponent(Component)
    End Sub
End Class
End Namespace
