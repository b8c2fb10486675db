' Opens the property page dialog for an Annunciator inside a designer transaction, announcing the
' component, each alarm and each caption as changing beforehand. Change-done notifications and a
' commit follow only when the dialog returns OK; any other result, a cancelled checkout or an
' exception cancels the transaction instead, so the designer can roll back edits made in the
' dialog.
Option Strict On
Option Explicit On 

Imports System.ComponentModel.Design

Namespace Design
Public Class AnnunciatorComponentEditor
    Inherits System.Windows.Forms.Design.WindowsFormsComponentEditor

    Public Overloads Overrides Function EditComponent(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal component As Object, ByVal owner As IWin32Window) As Boolean
        ' A component of another type fails in this cast, so only a Nothing component reaches the
        ' ArgumentException below.
        Dim c As Annunciator = CType(component, Annunciator)   ' The Component being edited
        If c Is Nothing Then
            Throw New ArgumentException("Component must be a Annunciator object", "component")
        End If

        Dim serviceprovider As IServiceProvider = c.Site
        Dim cs As IComponentChangeService = Nothing
        Dim t As DesignerTransaction = Nothing
        Dim didItOk As Boolean = False

        Try
            ' Without a site, as outside a designer, no transaction is opened and no notifications
            ' are raised; the dialog simply runs.
            If Not serviceprovider Is Nothing Then
                Dim host As IDesignerHost = CType(serviceprovider.GetService(GetType(IDesignerHost)), IDesignerHost)

                t = host.CreateTransaction("ShowPropertyPage")

                cs = CType(serviceprovider.GetService(GetType(IComponentChangeService)), IComponentChangeService)
                If Not cs Is Nothing Then
                    Try
                        ' Raise the ComponentChanging event for the components
                        ' or anything else that will be changed.
                        cs.OnComponentChanging(c, Nothing)

                        ' Each alarm and caption is announced separately so undo records changes
                        ' to them as well, not just to the parent.
                        Dim i As Integer
                        For i = 0 To c.Alarms.Count - 1
                            cs.OnComponentChanging(c.Alarms(i), Nothing)
                        Next

                        For i = 0 To c.Captions.Count - 1
                            cs.OnComponentChanging(c.Captions(i), Nothing)
                        Next
                    Catch ce As CheckoutException
                        ' A user-cancelled checkout ends quietly with False, and the outer Finally
                        ' then cancels the transaction; any other checkout failure propagates.
                        If ce Is CheckoutException.Canceled Then
                            Return False
                        End If

                        Throw ce
                    End Try
                End If
            End If

            Try
                Using Props As New frmPropertyPage(c)

                If Props.ShowDialog(owner) = DialogResult.OK Then
                    didItOk = True
                End If
                End Using
            Finally
                ' Raise a ComponentChanged event (must be called whenever you 
                ' call OnComponentChanging)
                If didItOk AndAlso Not (cs Is Nothing) Then
                    ' Mirrors the changing calls one for one, parent first, then alarms, then
                    ' captions, and runs only after OK so a cancelled dialog leaves no change
                    ' records.
                    cs.OnComponentChanged(c, Nothing, Nothing, Nothing)

                    Dim i As Integer
                    For i = 0 To c.Alarms.Count - 1
                        cs.OnComponentChanged(c.Alarms(i), Nothing, Nothing, Nothing)
                    Next

                    For i = 0 To c.Captions.Count - 1
                        cs.OnComponentChanged(c.Captions(i), Nothing, Nothing, Nothing)
                    Next
                End If
            End Try
        Finally
            If t IsNot Nothing Then
                If didItOk Then
                    t.Commit()
                Else
                    t.Cancel()
                End If
            End If
        End Try

        ' True tells the caller that the dialog was confirmed and the transaction committed.
        Return didItOk
    End Function
End Class
End Namespace
