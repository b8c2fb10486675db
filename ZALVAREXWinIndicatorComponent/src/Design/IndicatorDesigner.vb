' Provides design-time editing for the Indicator control: a control designer offers two verbs, and
' the property-page verb runs a component editor that wraps a modal property dialog in a designer
' transaction. Before the dialog opens, the editor raises changing notifications for the Indicator
' and for each item in its Bars, Captions, Legends and Bands lists. After the dialog, it raises
' changed notifications only when the dialog returned OK. It then commits or cancels the
' transaction to match, so an accepted edit becomes one undoable unit in the designer.
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

Namespace Design

Public Class IndicatorComponentEditor

    Inherits WindowsFormsComponentEditor

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns True only when the dialog closes with OK. Only a Nothing component reaches the check
    ''' below; a component of another type already makes CType throw InvalidCastException.
    ''' </summary>
    Public Overrides Function EditComponent(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
        Dim objComponent As ZALVAREX.Win.IndicatorComponent.Indicator
        Dim bResult As Boolean
        Dim objProvider As System.IServiceProvider
        Dim objChange As IComponentChangeService
        Dim objTran As DesignerTransaction
        Dim i As Integer

        objComponent = CType(component, ZALVAREX.Win.IndicatorComponent.Indicator)

        If (objComponent Is Nothing) Then
            Throw New ArgumentException("Component must be a Indicator object", "component")
        End If

        ' Without a site, the component is not hosted by a designer, so no transaction or change
        ' service is used; the dialog is still shown and its result returned.
        objProvider = objComponent.Site
        objChange = Nothing
        objTran = Nothing
        bResult = False

        Try
            If (Not objProvider Is Nothing) Then
                Dim objService As IDesignerHost = CType(objProvider.GetService(GetType(IDesignerHost)), IDesignerHost)
                ' The transaction is opened before any changing notification so every change made
                ' during the dialog is grouped; the outer Finally closes it on every path,
                ' including the early return on a cancelled checkout.
                objTran = objService.CreateTransaction("ShowPropertyPage")
                objChange = CType(objProvider.GetService(GetType(IComponentChangeService)), IComponentChangeService)

                If (Not objChange Is Nothing) Then
                    Try
                        ' Each child item is announced separately so the designer treats every
                        ' item, not only the Indicator, as possibly modified; Nothing as the
                        ' member means the whole object may change.
                        objChange.OnComponentChanging(objComponent, Nothing)

                        For i = 0 To objComponent.Bars.Count - 1
                            objChange.OnComponentChanging(objComponent.Bars(i), Nothing)
                        Next

                        For i = 0 To objComponent.Captions.Count - 1
                            objChange.OnComponentChanging(objComponent.Captions(i), Nothing)
                        Next

                        For i = 0 To objComponent.Legends.Count - 1
                            objChange.OnComponentChanging(objComponent.Legends(i), Nothing)
                        Next

                        For i = 0 To objComponent.Bands.Count - 1
                            objChange.OnComponentChanging(objComponent.Bands(i), Nothing)
                        Next

                    Catch excp As CheckoutException
                        ' A cancelled checkout aborts the edit: False is returned and the outer
                        ' Finally cancels the transaction, since bResult is still False. Any other
                        ' checkout failure propagates.
                        If excp Is CheckoutException.Canceled Then
                            EditComponent = False
                            Exit Function
                        End If
                        Throw excp
                    End Try
                End If

            End If

            Try
                Using frmPage As New frmPropertyPage(objComponent)

                ' Only OK marks the edit accepted; any other dialog result, or an exception from
                ' the dialog, leaves bResult False.
                If (frmPage.ShowDialog(owner) = DialogResult.OK) Then
                    bResult = True
                End If

                End Using

            Finally
                ' The changed calls mirror the changing calls above, walking the same lists in the
                ' same order, and are sent only for an accepted edit so the designer records the
                ' new state.
                If (bResult) Then
                    If (Not objChange Is Nothing) Then
                        objChange.OnComponentChanged(objComponent, Nothing, Nothing, Nothing)

                        For i = 0 To objComponent.Bars.Count - 1
                            objChange.OnComponentChanged(objComponent.Bars(i), Nothing, Nothing, Nothing)
                        Next

                        For i = 0 To objComponent.Captions.Count - 1
                            objChange.OnComponentChanged(objComponent.Captions(i), Nothing, Nothing, Nothing)
                        Next

                        For i = 0 To objComponent.Legends.Count - 1
                            objChange.OnComponentChanged(objComponent.Legends(i), Nothing, Nothing, Nothing)
                        Next

                        For i = 0 To objComponent.Bands.Count - 1
                            objChange.OnComponentChanged(objComponent.Bands(i), Nothing, Nothing, Nothing)
                        Next

                    End If
                End If
            End Try

        Finally
            If (Not objTran Is Nothing) Then
                If (bResult) Then
                    objTran.Commit()
                Else
                    objTran.Cancel()
                End If
            End If
        End Try

        Return bResult

    End Function

End Class

''' <summary>
''' Control designer whose two verbs open the about box and the property-page editor.
''' </summary>
Public Class IndicatorDesigner
    Inherits ControlDesigner

    ''' <summary>
    ''' Built on the first read of Verbs and reused afterwards, so both verbs are created once per
    ''' designer instance.
    ''' </summary>
    Dim m_Verbs As DesignerVerbCollection

    Public Overrides ReadOnly Property Verbs() As DesignerVerbCollection
        Get
            If m_Verbs Is Nothing Then
                m_Verbs = New DesignerVerbCollection
                ' The verb texts appear as given in the designer's verb menu, and choosing one
                ' runs the matching handler below.
                m_Verbs.Add(New DesignerVerb("ShowAbout", New EventHandler(AddressOf OnShowAbout)))
                m_Verbs.Add(New DesignerVerb("ShowPropertyPage", New EventHandler(AddressOf OnShowPropertyPage)))
            End If
            Return m_Verbs
        End Get
    End Property

    ''' <summary>
    ''' Hiển thị hộp thoại about
    ''' </summary>
    Private Sub OnShowAbout(ByVal sender As Object, ByVal args As EventArgs)
        frmAbout.DefInstance.ShowDialog()
    End Sub

    Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As EventArgs)
        Dim objEdit As New IndicatorComponentEditor
        ' The one-argument EditComponent overload reaches the override above with no context and
        ' no owner window. Its Boolean result is ignored here because the editor already commits
        ' or cancels its own transaction.
        objEdit.EditComponent(Me.Component)
    End Sub

End Class
End Namespace
