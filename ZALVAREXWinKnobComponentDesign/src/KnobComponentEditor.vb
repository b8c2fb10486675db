''' <summary>
''' Opens the property page for a Knob. On a design surface the edit runs in one designer
''' transaction, committed on OK and cancelled otherwise, with the knob and its items reported as
''' changing and changed.
''' </summary>
Public Class KnobComponentEditor
    Inherits WindowsFormsComponentEditor

    Public Overloads Overrides Function EditComponent(ByVal context As ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
        Dim baseControl As Knob = CType(component, Knob)
        Dim changeService As IComponentChangeService = Nothing
        Dim txn As DesignerTransaction = Nothing
        Dim componentChanged As Boolean = False

        If baseControl Is Nothing Then
            Throw New ArgumentException("Component must be a Knob object", "component")
        End If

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

    ''' <summary>The knob and each of its tic, annular and caption items.</summary>
    Private Shared Function Parts(ByVal baseControl As Knob) As List(Of Object)
        Dim list As New List(Of Object)
        list.Add(baseControl)
        For Each c As Object In baseControl.Tics
            list.Add(c)
        Next
        For Each c As Object In baseControl.Annulars
            list.Add(c)
        Next
        For Each c As Object In baseControl.Captions
            list.Add(c)
        Next
        Return list
    End Function
End Class
