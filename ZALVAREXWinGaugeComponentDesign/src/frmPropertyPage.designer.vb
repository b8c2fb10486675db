Imports ZALVAREX.Win.GaugeComponent
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Public Sub New(ByVal component As Gauge)
        m_BackgroundInitFlag = True
        m_PanelInitFlag = True
        m_TicInitFlag = True
        m_PointerInitFlag = True
        m_BandInitFlag = True
        m_CaptionInitFlag = True
        defMyControl = component
        InitializeComponent()
        AllPages_InitValues()
    End Sub

    ' Form 重写 Disposed 以清理组件列表。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
    Public WithEvents lblTitle5 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lblTitle1 As System.Windows.Forms.Label
    Public WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents lblTitle0 As System.Windows.Forms.Label
    Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Friend WithEvents tabCaption As System.Windows.Forms.TabPage
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tabPanel As System.Windows.Forms.TabPage
    Friend WithEvents lstPanelCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdPanelRemove As System.Windows.Forms.Button
    Friend WithEvents cmdPanelAdd As System.Windows.Forms.Button
    Friend WithEvents txtPanelMin As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPanelMax As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents cmbPanelOrientation As System.Windows.Forms.ComboBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents cmbPanelDirection As System.Windows.Forms.ComboBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents vscPanelStopPos As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscPanelStartPos As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabTic As System.Windows.Forms.TabPage
    Friend WithEvents lstTicCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdTicRemove As System.Windows.Forms.Button
    Friend WithEvents cmdTicAdd As System.Windows.Forms.Button
    Friend WithEvents txtTicMinNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtTicMaxNumber As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtTicStartValue As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtTicStopValue As System.Windows.Forms.TextBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents chkTicNumerical As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents vscTicNumberPosition As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdTicNumberColor As System.Windows.Forms.Button
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents cmdTicNumberFont As System.Windows.Forms.Button
    Friend WithEvents txtTicNumberFormat As System.Windows.Forms.TextBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents vscTicPanelID As System.Windows.Forms.NumericUpDown
    Public WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tabPointer As System.Windows.Forms.TabPage
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents vscPointerPanelID As System.Windows.Forms.NumericUpDown
    Friend WithEvents lstPointerCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdPointerRemove As System.Windows.Forms.Button
    Friend WithEvents cmdPointerAdd As System.Windows.Forms.Button
    Friend WithEvents txtPointerStopValue As System.Windows.Forms.TextBox
    Friend WithEvents txtPointerStartValue As System.Windows.Forms.TextBox
    Public WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents cmbPointerMouseControl As System.Windows.Forms.ComboBox
    Public WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cmbPointerShape As System.Windows.Forms.ComboBox
    Public WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents cmbPointerDataType As System.Windows.Forms.ComboBox
    Public WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents vscPointerWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
End Class
