Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

''' <summary>
''' Opens the property page for an Odometer and reports the edit to the designer as one undoable
''' step: OK commits it, Cancel cancels it.
''' </summary>
Public Class OdometerComponentEditor
    Inherits WindowsFormsComponentEditor

    Public Overloads Overrides Function EditComponent(ByVal context As ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
        Dim baseControl As Odometer = CType(component, Odometer)
        If baseControl Is Nothing Then
            Throw New ArgumentException("Component must be an Odometer object", "component")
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
                        changeService.OnComponentChanging(baseControl, Nothing)
                    Catch ex As CheckoutException
                        If ex Is CheckoutException.Canceled Then Return False
                        Throw
                    End Try
                End If
            End If

            Using dlg As New frmPropertyPage(baseControl)
                componentChanged = (dlg.ShowDialog(owner) = System.Windows.Forms.DialogResult.OK)
            End Using
            If componentChanged AndAlso changeService IsNot Nothing Then
                changeService.OnComponentChanged(baseControl, Nothing, Nothing, Nothing)
            End If
            Return componentChanged
        Finally
            If txn IsNot Nothing Then
                If componentChanged Then txn.Commit() Else txn.Cancel()
            End If
        End Try
    End Function
End Class
