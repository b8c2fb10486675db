Imports ZALVAREX.Win.SelectorComponent
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Builds the dialog for the Selector passed in, which is the control whose settings are shown
    ''' and changed.
    ''' </summary>
    Public Sub New(ByVal component As Selector)
        MyBase.New()

        ' All six init flags are raised before InitializeComponent, so they are already True while
        ' the designer code creates the controls and sets their starting values.
        m_BackgroundInitFlag = True
        m_GeneralInitFlag = True
        m_SelectionInitFlag = True
        m_KnobInitFlag = True
        m_MarkInitFlag = True
        m_CaptionInitFlag = True

        ' The component is stored before InitializeComponent and AllPages_InitValues run, so it is
        ' already set when the pages are filled. AllPages_InitValues must stay after
        ' InitializeComponent, because the page control fields are Nothing until that call creates
        ' them.
        defMyControl = component

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'Generate Pages
        AllPages_InitValues()

    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose. When disposing is False
        ' they are left alone.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, so the form's own window resources are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub
    Public WithEvents lblTitle5 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lblTitle1 As System.Windows.Forms.Label
    Public WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents lblTitle0 As System.Windows.Forms.Label
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents cmdSelectionCaptionColor As System.Windows.Forms.Button
    Public WithEvents cmdHighLightColor As System.Windows.Forms.Button
    Public WithEvents Label104 As System.Windows.Forms.Label
#End Region

End Class
