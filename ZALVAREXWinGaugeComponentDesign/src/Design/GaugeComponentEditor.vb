''' <summary>
''' Opens the property page for a Gauge and reports the edit to the designer, so that it can be
''' undone as a single step.
''' </summary>
Public Class GaugeComponentEditor
    Inherits WindowsFormsComponentEditor

    Public Overloads Overrides Function EditComponent(ByVal context As ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
        Dim baseControl As Gauge = CType(component, Gauge)
        If baseControl Is Nothing Then
            Throw New ArgumentException("Component must be a Gauge object", "component")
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
                        For Each c As Object In Parts(baseControl)
                            changeService.OnComponentChanging(c, Nothing)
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
                ' Inside the still-open transaction, so the changes make one undo unit.
                If componentChanged AndAlso changeService IsNot Nothing Then
                    For Each c As Object In Parts(baseControl)
                        changeService.OnComponentChanged(c, Nothing, Nothing, Nothing)
                    Next
                End If
            End Try
        Finally
            If txn IsNot Nothing Then
                If componentChanged Then
                    txn.Commit()
                Else
                    txn.Cancel()
                End If
            End If
        End Try
    End Function

    ''' <summary>The gauge and each of its items, which the page may change.</summary>
    Private Shared Function Parts(ByVal g As Gauge) As List(Of Object)
        Dim all As New List(Of Object)
        all.Add(g)
        For Each items As IEnumerable In New IEnumerable() {g.Panels, g.Tics, g.Pointers, g.Bands, g.Captions}
            For Each o As Object In items
                all.Add(o)
            Next
        Next
        Return all
    End Function
End Class
