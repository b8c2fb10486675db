' Builds the property-page form for a Trend component and releases its designer resources. The
' constructor creates the designer controls first, then stores the component in defMyControl, and
' only after that calls AllPages_InitValues. The form also holds fifteen Boolean flags, all
' starting as True, and the public WithEvents control fields that the designer code fills in.
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initialisers run after MyBase.New() and before the rest of the constructor body, so
    ''' each of these fifteen flags is already True when AllPages_InitValues is called.
    ''' </summary>
    Private m_BackgroundInitFlag As Boolean = True
    Private m_GeneralInitFlag As Boolean = True
    Private m_AddTypeChangeFlag As Boolean = True
    Private m_TrackInitFlag As Boolean = True
    Private m_ScaleInitFlag As Boolean = True
    Private m_TrackBandInitFlag As Boolean = True
    Private m_MiscInitFlag As Boolean = True
    Private m_VarInitFlag As Boolean = True
    Private m_XAxisInitFlag As Boolean = True
    Private m_DataCursorInitFlag As Boolean = True
    Private m_XBandInitFlag As Boolean = True
    Private m_LegendInitFlag As Boolean = True
    Private m_MarkInitFlag As Boolean = True
    Private m_AnnotationInitFlag As Boolean = True
    Private m_CaptionInitFlag As Boolean = True

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New(ByVal component As Trend)
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

        defMyControl = component

        ' This call runs last, once the designer controls exist and defMyControl holds the passed
        ' component, so anything it reads from either is already in place.
        Call AllPages_InitValues()

    End Sub

    '窗体重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, and only then is the designer's
        ' components container released; the container is Nothing when the designer added no
        ' components.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form cleanup runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的

    Public WithEvents lblTitle5 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods of this partial class attach to these controls' events through
    ''' Handles clauses, and Public makes each control reachable from code outside the form.
    ''' </summary>
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lblTitle1 As System.Windows.Forms.Label
    Public WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents lblTitle0 As System.Windows.Forms.Label
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents cmdSweepLineColor As System.Windows.Forms.Button
    Public WithEvents cmdGridColor As System.Windows.Forms.Button
    Public WithEvents cmdTrackXTicColor As System.Windows.Forms.Button
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents cmdTrackBackPicture As System.Windows.Forms.Button
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents cmdScaleLabelColor As System.Windows.Forms.Button
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label

#End Region

End Class
End Namespace
