' Provides design-time support for a Toggle component: a component editor that shows a
' property-page dialog inside a designer transaction, and a designer that offers About and
' property-page verbs. Choosing the property-page verb creates the editor, which raises
' component-changing notifications, shows the dialog and then commits or rolls back. The undo
' history records the edit only when the dialog returns OK.
Option Strict Off
Option Explicit On

#Region "Designer Supported Namespc"
Imports System.ComponentModel.Design
#End Region

Namespace Design

    Public Class ToggleComponentEditor
        Inherits System.Windows.Forms.Design.WindowsFormsComponentEditor

#Region "Types"

        ''' <summary>
        ''' Returns True only when the property page is closed with OK. A cancelled checkout returns
        ''' False before the dialog opens.
        ''' </summary>
        Public Overrides Function EditComponent(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal component As Object, ByVal owner As System.Windows.Forms.IWin32Window) As Boolean
            Dim changed As Boolean

            ' Get a ToggleComponent.Toggle object from the specified component.
            Dim Toggle As Toggle
            ' With Option Strict Off this is a late-bound conversion, so only a null component
            ' reaches the ArgumentException below.
            Toggle = component
            If Toggle Is Nothing Then
                Throw New ArgumentException("Component must be a Toggle object", "component")
            End If

            ' Get a System.IServiceProvider object from the component.
            Dim sp As System.IServiceProvider
            ' When the component is not sited, no transaction or change notifications are used,
            ' but the dialog is still shown.
            sp = Toggle.Site

            ' Notify the Windows Forms Designer that changes
            ' will be taking place.
            Dim changeService As IComponentChangeService = Nothing
            Dim ct As DesignerTransaction = Nothing
            changed = False

            Try
                If Not sp Is Nothing Then

                    ' Mark the current transaction.
                    Dim host As IDesignerHost = DirectCast(sp.GetService(GetType(IDesignerHost)), IDesignerHost)
                    ' The transaction groups every property change made in the dialog into one
                    ' undo unit.
                    ct = host.CreateTransaction("ShowPropertyPage")

                    ' Notify the Windows Forms Designer that changes
                    ' will be taking place.
                    changeService = DirectCast(sp.GetService(GetType(IComponentChangeService)), IComponentChangeService)
                    If Not changeService Is Nothing Then
                        Try
                            changeService.OnComponentChanging(Toggle, Nothing)
                        Catch ex As CheckoutException
                            ' A cancelled checkout leaves changed False, so the outer Finally
                            ' cancels the transaction that was just opened.
                            If Object.Equals(ex, CheckoutException.Canceled) Then
                                Return False
                            End If
                            Throw ex
                        End Try
                    End If
                End If

                ' Show the Dialog property page
                ' and set changed to true if the selection changed.
                Try
                    Using dlgPropertyPage As New frmPropertyPage(Toggle)
                        If dlgPropertyPage.ShowDialog(owner) = DialogResult.OK Then
                            changed = True
                        End If
                    End Using
                Finally
                    ' Enable the Windows Forms
                    ' Designer to show changes
                    If changed AndAlso (Not changeService Is Nothing) Then
                        changeService.OnComponentChanged(Toggle, Nothing, Nothing, Nothing)
                    End If
                End Try
            Finally
                ' Commit or Cancel always closes the transaction, even when the dialog or a
                ' notification throws.
                If Not ct Is Nothing Then
                    If changed Then
                        ct.Commit()
                    Else
                        ct.Cancel()
                    End If
                End If
            End Try
            Return changed
        End Function

#End Region
    End Class

    Public Class ToggleDesigner
        Inherits System.Windows.Forms.Design.ControlDesigner
        ''' <summary>
        ''' Built on the first read of Verbs and reused afterwards, so the verb handlers are created
        ''' only once per designer.
        ''' </summary>
        Private m_Verbs As DesignerVerbCollection

#Region "Types"
        Public Overrides ReadOnly Property Verbs() As DesignerVerbCollection
            Get
                If m_Verbs Is Nothing Then

                    m_Verbs = New DesignerVerbCollection
                    ' The display text doubles as the command name shown by the designer.
                    m_Verbs.Add(New DesignerVerb("ShowAbout", New EventHandler(AddressOf OnShowAbout)))
                    m_Verbs.Add(New DesignerVerb("ShowPropertyPage", New EventHandler(AddressOf OnShowPropertyPage)))
                End If
                Return m_Verbs
            End Get
        End Property

        Private Sub OnShowAbout(ByVal sender As Object, ByVal args As EventArgs)
            ' Reuses the shared About form, creating a new one only if the previous one was
            ' disposed.
            frmAbout.DefInstance.ShowDialog()
        End Sub

        Private Sub OnShowPropertyPage(ByVal sender As Object, ByVal args As EventArgs)
            Dim editor As New Design.ToggleComponentEditor
            ' The one-argument overload passes no type-descriptor context and no owner window, so
            ' the dialog opens without an owner.
            editor.EditComponent(Me.Component)
        End Sub

#End Region
    End Class

End Namespace
