' Opens the meter's property-page dialog from the designer and wraps the edit in one designer
' transaction. Before the dialog it announces a pending change for the meter and for each item in
' its panel, tic, hand, caption and annular lists. On an OK result it announces the completed
' changes and commits; any other outcome cancels. If the meter has no site, the dialog still runs
' but nothing is announced or recorded.
Option Strict Off
Option Explicit On 
Imports System.Drawing.Design
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design


Namespace Design
Public Class MeterComponentEditor
    Inherits WindowsFormsComponentEditor

    ''' <summary>
    ''' Returns True only when the dialog closes with OK. Cancel, a cancelled checkout or an
    ''' exception all leave the transaction cancelled.
    ''' </summary>
    Public Overloads Overrides Function EditComponent(ByVal context As ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
        Dim baseControl As Meter
        Dim changeService As IComponentChangeService
        Dim componentChanged As Boolean
        Dim DesignServices As System.IServiceProvider
        Dim txn As DesignerTransaction
        Dim intI As Integer

        ' A Nothing component reaches the ArgumentException. An object that is not a Meter fails
        ' earlier, inside CType.
        baseControl = CType(component, Meter)
        If baseControl Is Nothing Then
            Throw New ArgumentException("Component must be a Meter object", "component")
        End If
        DesignServices = baseControl.Site
        changeService = Nothing
        txn = Nothing
        componentChanged = False

        Try
            If Not DesignServices Is Nothing Then
                Dim designerHost As IDesignerHost = CType(DesignServices.GetService(GetType(IDesignerHost)), IDesignerHost)

                ' The transaction is created before any change is announced, so the changing and
                ' changed notifications and the dialog's edits form one undo unit.
                txn = designerHost.CreateTransaction("ShowPropertyPage")

                changeService = CType(DesignServices.GetService(GetType(IComponentChangeService)), IComponentChangeService)
                If Not changeService Is Nothing Then
                    Try
                        ' Announcing each object before editing lets the host record prior state.
                        ' With 2 panels and 3 hands, the first three groups make 1 + 2 + 3 calls
                        ' before the tics, captions and annulars follow.
                        changeService.OnComponentChanging(baseControl, Nothing)

                        For intI = 0 To baseControl.Panels.Count - 1
                            changeService.OnComponentChanging(baseControl.Panels(intI), Nothing)
                        Next
                        For intI = 0 To baseControl.Tics.Count - 1
                            changeService.OnComponentChanging(baseControl.Tics(intI), Nothing)
                        Next
                        For intI = 0 To baseControl.Hands.Count - 1
                            changeService.OnComponentChanging(baseControl.Hands(intI), Nothing)
                        Next
                        For intI = 0 To baseControl.Captions.Count - 1
                            changeService.OnComponentChanging(baseControl.Captions(intI), Nothing)
                        Next
                        For intI = 0 To baseControl.Annulars.Count - 1
                            changeService.OnComponentChanging(baseControl.Annulars(intI), Nothing)
                        Next
                    Catch ex As CheckoutException
                        ' A cancelled checkout returns False. The outer Finally then sees
                        ' componentChanged False and cancels the transaction. Any other checkout
                        ' failure is rethrown.
                        If ex Is CheckoutException.Canceled Then Return False
                        Throw ex
                    End Try
                End If
            End If

            Try
                ' On Return, the dialog is disposed first, then the inner Finally runs, then the
                ' outer one.
                Using dlg As New frmPropertyPage(baseControl)

                If (dlg.ShowDialog(owner) = System.Windows.Forms.DialogResult.OK) Then
                    componentChanged = True
                    Return True
                Else
                    componentChanged = False
                    Return False
                End If
                End Using
            Finally
                ' Changed notifications go out only after OK, and the list counts are read again
                ' at this point.
                If (componentChanged = True) AndAlso (Not changeService Is Nothing) Then
                    changeService.OnComponentChanged(baseControl, Nothing, Nothing, Nothing)

                    For intI = 0 To baseControl.Panels.Count - 1
                        changeService.OnComponentChanged(baseControl.Panels(intI), Nothing, Nothing, Nothing)
                    Next
                    For intI = 0 To baseControl.Tics.Count - 1
                        changeService.OnComponentChanged(baseControl.Tics(intI), Nothing, Nothing, Nothing)
                    Next
                    For intI = 0 To baseControl.Hands.Count - 1
                        changeService.OnComponentChanged(baseControl.Hands(intI), Nothing, Nothing, Nothing)
                    Next
                    For intI = 0 To baseControl.Captions.Count - 1
                        changeService.OnComponentChanged(baseControl.Captions(intI), Nothing, Nothing, Nothing)
                    Next
                    For intI = 0 To baseControl.Annulars.Count - 1
                        changeService.OnComponentChanged(baseControl.Annulars(intI), Nothing, Nothing, Nothing)
                    Next

                End If
            End Try
        Finally
            If Not txn Is Nothing Then
                ' Commit happens only after OK. An exception leaves componentChanged False, so the
                ' edit is rolled back.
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
