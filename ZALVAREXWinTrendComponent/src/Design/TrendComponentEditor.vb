Namespace Design
''' <summary>
''' Opens the property page for a Trend and reports the edit of the Trend and of its items to the
''' designer, as one undoable step.
''' </summary>
Public Class TrendComponentEditor
    Inherits WindowsFormsComponentEditor

    ''' <summary>The Trend's items, each of which the page may change.</summary>
    Private Shared Function Items(ByVal baseControl As Trend) As List(Of Object)
        Dim all As New List(Of Object)
        For Each c As IEnumerable In New IEnumerable() {baseControl.Tracks, baseControl.Vars, baseControl.Legends, baseControl.Captions, baseControl.XBands, baseControl.Annotations, baseControl.Marks}
            For Each item As Object In c
                all.Add(item)
            Next
        Next
        Return all
    End Function

    Public Overloads Overrides Function EditComponent(ByVal context As ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
        Dim baseControl As Trend = CType(component, Trend)
        If baseControl Is Nothing Then
            Throw New ArgumentException("Component must be a Trend object", "component")
        End If
        Dim DesignServices As System.IServiceProvider = baseControl.Site
        Dim changeService As IComponentChangeService = Nothing
        Dim txn As DesignerTransaction = Nothing
        Dim componentChanged As Boolean = False

        Try
            If Not DesignServices Is Nothing Then
                Dim designerHost As IDesignerHost = CType(DesignServices.GetService(GetType(IDesignerHost)), IDesignerHost)
                txn = designerHost.CreateTransaction("ShowPropertyPage")
                changeService = CType(DesignServices.GetService(GetType(IComponentChangeService)), IComponentChangeService)
                If Not changeService Is Nothing Then
                    Try
                        changeService.OnComponentChanging(baseControl, Nothing)
                        For Each item As Object In Items(baseControl)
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
                If componentChanged AndAlso (Not changeService Is Nothing) Then
                    changeService.OnComponentChanged(baseControl, Nothing, Nothing, Nothing)
                    For Each item As Object In Items(baseControl)
                        changeService.OnComponentChanged(item, Nothing, Nothing, Nothing)
                    Next
                End If
            End Try
        Finally
            If Not txn Is Nothing Then
                If componentChanged Then
                    txn.Commit()
                Else
                    txn.Cancel()
                End If
            End If
        End Try
    End Function
End Class
End Namespace
