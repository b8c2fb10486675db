Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#Region " Construction "
    Public Sub New(ByVal component As ZALVAREX.Win.PercentComponent.Percent)
        MyBase.New()

        m_BackgroundInitFlag = True
        m_GeneralInitFlag = True
        m_FrameInitFlag = True
        m_PortionInitFlag = True
        m_LegendInitFlag = True
        m_CaptionInitFlag = True

        defMyControl = component

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        'Initialize all the value in pages
        Call AllPages_InitValues()


    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

#End Region

    Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
    Public WithEvents lblTitle5 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lblTitle1 As System.Windows.Forms.Label
    Public WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents lblTitle0 As System.Windows.Forms.Label
    Friend WithEvents tabCST As System.Windows.Forms.TabPage
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Friend WithEvents tabCaption As System.Windows.Forms.TabPage
    Friend WithEvents tabLegend As System.Windows.Forms.TabPage
    Friend WithEvents grpLegendText As System.Windows.Forms.GroupBox
    Friend WithEvents vscLegendTextYOffset As System.Windows.Forms.NumericUpDown
    Public WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents vscLegendTextXOffset As System.Windows.Forms.NumericUpDown
    Public WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents cmdLegendTextFont As System.Windows.Forms.Button
    Public WithEvents cmbLegendTextAlign As System.Windows.Forms.ComboBox
    Public WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents txtLegendText As System.Windows.Forms.TextBox
    Friend WithEvents vscLegendHeight As System.Windows.Forms.NumericUpDown
    Public WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents vscLegendWidth As System.Windows.Forms.NumericUpDown
    Public WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents vscLegendY As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscLegendX As System.Windows.Forms.NumericUpDown
    Friend WithEvents lstLegendCollection As System.Windows.Forms.ListBox
    Friend WithEvents cmdLegendRemove As System.Windows.Forms.Button
    Friend WithEvents cmdLegendAdd As System.Windows.Forms.Button
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
    Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents cmbDirection As System.Windows.Forms.ComboBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbOrientation As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents grpVarDigital As System.Windows.Forms.GroupBox
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents cmbDigitalStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents chkMouseControl As System.Windows.Forms.CheckBox
    Friend WithEvents cmbPercentStyle As System.Windows.Forms.ComboBox
    Friend WithEvents vscStartAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscGridHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents vscGridWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtMax As System.Windows.Forms.TextBox
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents cmbPercentMode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDisplayMode As System.Windows.Forms.ComboBox
    Public WithEvents cmbDigitalMode As System.Windows.Forms.ComboBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents vscDigitalPosition As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtDigitalFormat As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents cmdDigitalBackColor As System.Windows.Forms.Button
    Public WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbDigitalTextStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents vscPortionDigitalY As System.Windows.Forms.NumericUpDown
End Class
End Namespace
