' A modal About dialog that the designer's ShowAbout verb opens through DefInstance, and that
' closes when OK is clicked. A lost or disposed default instance is replaced lazily on the next
' read. An explicit New claims the default slot only if that slot is empty and this form is the
' application's start-up type.
Option Strict Off
Option Explicit On

Friend Class frmAbout
	Inherits System.Windows.Forms.Form
	
	
#Region "Default Instance"
	
    Private Shared m_vb6FormDefInstance As frmAbout
    ''' <summary>
    ''' Set around the getter's New so the constructor registers itself as the default instance.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmAbout
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmAbout
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal value As frmAbout)
			m_vb6FormDefInstance = value
		End Set
	End Property
	
#End Region
	
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
                Try
                    'For the start-up form, the first instance created is the default instance.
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
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		
		Me.Close()
		
	End Sub
End Class
