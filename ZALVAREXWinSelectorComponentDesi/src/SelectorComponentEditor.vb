Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

Namespace Global.ZALVAREX.Win.SelectorComponent.Design
    ''' <summary>
    ''' Opens the property page for a Selector and reports the edit to the designer, so it can be
    ''' undone as one step.
    ''' </summary>
    Public Class SelectorComponentEditor
        Inherits WindowsFormsComponentEditor

        Public Overloads Overrides Function EditComponent(ByVal context As ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
            Dim baseControl As Selector = CType(component, Selector)
            If baseControl Is Nothing Then
                Throw New ArgumentException("Component must be a Selector object", "component")
            End If
            Dim changeService As IComponentChangeService = Nothing
            Dim txn As DesignerTransaction = Nothing
            Dim componentChanged As Boolean = False
            Dim items As New List(Of Object)
            items.Add(baseControl)
            For Each item As Object In baseControl.Selections
                items.Add(item)
            Next
            For Each item As Object In baseControl.Captions
                items.Add(item)
            Next

            Try
                If baseControl.Site IsNot Nothing Then
                    Dim designerHost As IDesignerHost = CType(baseControl.Site.GetService(GetType(IDesignerHost)), IDesignerHost)
                    txn = designerHost.CreateTransaction("ShowPropertyPage")
                    changeService = CType(baseControl.Site.GetService(GetType(IComponentChangeService)), IComponentChangeService)
                    If changeService IsNot Nothing Then
                        Try
                            For Each item As Object In items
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
                        ' Items added on the page are reported too.
                        For Each item As Object In baseControl.Selections
                            If Not items.Contains(item) Then items.Add(item)
                        Next
                        For Each item As Object In baseControl.Captions
                            If Not items.Contains(item) Then items.Add(item)
                        Next
                        For Each item As Object In items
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
    End Class
End Namespace
