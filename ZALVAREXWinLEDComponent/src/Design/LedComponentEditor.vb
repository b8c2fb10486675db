Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

Namespace Design
''' <summary>
''' Opens the property page for a Led and reports the edit to the designer as one undoable step.
''' </summary>
Public Class LedComponentEditor
    Inherits WindowsFormsComponentEditor

    Public Overloads Overrides Function EditComponent(ByVal context As ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
        Dim baseControl As Led = CType(component, Led)
        If baseControl Is Nothing Then
            Throw New ArgumentException("Component must be a Led object", "component")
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

            Try
                Using dlg As New frmPropertyPage(baseControl)
                    componentChanged = (dlg.ShowDialog(owner) = System.Windows.Forms.DialogResult.OK)
                End Using
                Return componentChanged
            Finally
                If componentChanged AndAlso changeService IsNot Nothing Then
                    For Each item As Object In Parts(baseControl)
                        changeService.OnComponentChanged(item, Nothing, Nothing, Nothing)
                    Next
                End If
            End Try
        Finally
            If txn IsNot Nothing Then
                If componentChanged Then txn.Commit() Else txn.Cancel()
            End If
        End Try
    End Function

    ''' <summary>The Led and each of its LEDs, styles and captions.</summary>
    Private Shared Function Parts(ByVal baseControl As Led) As List(Of Object)
        Dim all As New List(Of Object)
        all.Add(baseControl)
        For Each item As Object In baseControl.Leds : all.Add(item) : Next
        For Each item As Object In baseControl.LedStyles : all.Add(item) : Next
        For Each item As Object In baseControl.Captions : all.Add(item) : Next
        Return all
    End Function
End Class
End Namespace
