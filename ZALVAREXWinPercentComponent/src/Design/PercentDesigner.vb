Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

Namespace Design

''' <summary>
''' Design-time designer of the Percent: adds the about and property-page verbs, as the other
''' controls' designers do.
''' </summary>
Public Class PercentDesigner
    Inherits ControlDesigner

    Private m_Verbs As DesignerVerbCollection

    Public Overrides ReadOnly Property Verbs() As DesignerVerbCollection
        Get
            If m_Verbs Is Nothing Then
                m_Verbs = New DesignerVerbCollection()
                m_Verbs.Add(New DesignerVerb("ShowAbout", New EventHandler(AddressOf OnShowAbout)))
                m_Verbs.Add(New DesignerVerb("ShowPropertyPage", New EventHandler(AddressOf OnShowPropertyPage)))
            End If
            Return m_Verbs
        End Get
    End Property

    Private Sub OnShowAbout(ByVal sender As Object, ByVal args As EventArgs)
        frmAbout.DefInstance.ShowDialog()
    End Sub

    Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As EventArgs)
        Dim editor As New PercentComponentEditor()
        editor.EditComponent(Component)
    End Sub
End Class

''' <summary>
''' Opens the property page for a Percent and reports the edit to the designer, so that it can be
''' undone as a single step: Changing for the control and each item before the page opens, Changed
''' after OK, in one transaction committed on OK and cancelled otherwise.
''' </summary>
Public Class PercentComponentEditor
    Inherits WindowsFormsComponentEditor

    Public Overloads Overrides Function EditComponent(ByVal context As ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
        Dim baseControl As Percent = CType(component, Percent)
        If baseControl Is Nothing Then
            Throw New ArgumentException("Component must be a Percent object", "component")
        End If
        Dim changeService As IComponentChangeService = Nothing
        Dim txn As DesignerTransaction = Nothing
        Dim componentChanged As Boolean = False

        Try
            If baseControl.Site IsNot Nothing Then
                Dim designerHost As IDesignerHost = CType(baseControl.Site.GetService(GetType(IDesignerHost)), IDesignerHost)
                txn = designerHost.CreateTransaction("ShowPropertyPage")
                changeService = CType(baseControl.Site.GetService(GetType(IComponentChangeService)), IComponentChangeService)
                If changeService IsNot Nothing Then
                    Try
                        For Each item As Object In Parts(baseControl)
                            changeService.OnComponentChanging(item, Nothing)
                        Next
                    Catch ex As CheckoutException
                        If ex Is CheckoutException.Canceled Then Return False
                        Throw
                    End Try
                End If
            End If

            Using dlg As New frmPropertyPage(baseControl)
                componentChanged = (dlg.ShowDialog(owner) = DialogResult.OK)
            End Using
            ' The items are read again, so those added or removed on the page are the ones reported.
            If componentChanged AndAlso changeService IsNot Nothing Then
                For Each item As Object In Parts(baseControl)
                    changeService.OnComponentChanged(item, Nothing, Nothing, Nothing)
                Next
            End If
            Return componentChanged
        Finally
            If txn IsNot Nothing Then
                If componentChanged Then txn.Commit() Else txn.Cancel()
            End If
        End Try
    End Function

    ''' <summary>The control, then its portions, legends and captions.</summary>
    Private Shared Function Parts(ByVal control As Percent) As List(Of Object)
        Dim all As New List(Of Object) From {control}
        all.AddRange(control.Portions.Cast(Of Object)())
        all.AddRange(control.Legends.Cast(Of Object)())
        all.AddRange(control.Captions.Cast(Of Object)())
        Return all
    End Function
End Class

End Namespace
