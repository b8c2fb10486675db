' Builds the property-page dialog for an Indicator component. The constructor stores the Indicator
' before the designer layout and the page values are initialised. The Dispose override releases
' the designer's component container, and the class holds the page controls and a set of per-page
' flags.
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Public Sub New(ByVal component As Indicator)
        ' This call is required by the Windows Form Designer.
        MyBase.New()
        ' Stored before InitializeComponent and AllPages_InitValues run, so anything those calls
        ' read through defMyControl already refers to the passed Indicator.
        defMyControl = component
        InitializeComponent()
        AllPages_InitValues()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose; on the finalizer path (disposing
        ' False), managed objects are left alone.
        If disposing Then
            ' components stays Nothing if the designer created no container-owned items, so it is
            ' checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in both cases so the form's own handle and controls are released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and Public makes them
    ''' reachable from outside the form.
    ''' </summary>
    Public WithEvents lblTitle5 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lblTitle1 As System.Windows.Forms.Label
    Public WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents lblTitle0 As System.Windows.Forms.Label
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents cmdGridColor As System.Windows.Forms.Button
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents cmdAreaBackPicture As System.Windows.Forms.Button
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents cmdYTicColor As System.Windows.Forms.Button

    ''' <summary>
    ''' Seven flags, all True when the form is constructed; Dim at class level makes them Private
    ''' fields.
    ''' </summary>
    Dim m_BackgroundInitFlag As Boolean = True
    Dim m_GeneralInitFlag As Boolean = True
    Dim m_YAxisInitFlag As Boolean = True
    Dim m_BarInitFlag As Boolean = True
    Dim m_BandInitFlag As Boolean = True
    Dim m_LegendInitFlag As Boolean = True
    Dim m_CaptionInitFlag As Boolean = True
End Class
End Namespace
