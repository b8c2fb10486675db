' About box kept as a shared default instance, created on demand and recreated once disposed; its
' OK button just closes it.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Drawing2D

Friend Partial Class frmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        ' The flag is set only while DefInstance builds the form, so that path registers the new
        ' form; any other construction registers only when this form's type declares the assembly
        ' entry point, and failures there, such as a missing entry point, are swallowed.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmAbout
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmAbout
        Get
            ' A modal form closed with Close is hidden rather than disposed, so repeated
            ' ShowDialog calls reuse one instance; a disposed one is replaced here.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmAbout()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As frmAbout)
            m_vb6FormDefInstance = value
        End Set
    End Property
#End Region

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        Me.Close()

    End Sub
End Class
