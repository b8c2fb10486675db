' A dialog form for editing the properties of an Annunciator control, built from a TabControl with
' General, Background, Caption, Alarm and tabSELVENO pages, plus a group of controls for a digital
' value's position, colour, font and visibility. The constructor keeps a reference to the
' Annunciator being edited, builds the designer controls, and then calls AllPages_InitValues.
' Those steps run in that order, so the controls exist before values are loaded into them. The
' per-page init flags and the edited control are fields shared by every part of this partial
' class.
Namespace Design


Partial Public Class frmPropertyPage

    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer


    Private defMyControl As Annunciator 'ส่งค่า property ตัวที่เราต้องการมา แล้วรับค่าเข้าไปใน defMyControl
    Friend WithEvents lblHomePage As System.Windows.Forms.LinkLabel
    Private m_SaveAutoRedraw As Boolean
    ''' <summary>
    ''' Each of the four per-page init flags starts True whenever a new form is constructed.
    ''' </summary>
    Private m_BackgroundInitFlag As Boolean = True
    Private m_GeneralInitFlag As Boolean = True
    Private m_AlarmInitFlag As Boolean = True
    Private m_CaptionInitFlag As Boolean = True


    ''' <summary>
    ''' defMyControl is assigned before InitializeComponent and AllPages_InitValues run, so both
    ''' already have the edited Annunciator.
    ''' </summary>
    Public Sub New(ByVal component As Annunciator) 'ส่งค่า property ตัวที่เราต้องการมา แล้วรับค่าเข้าไปใน defMyControl
        MyBase.New()
        defMyControl = component
        InitializeComponent()
        AllPages_InitValues()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is disposed only on an explicit Dispose call; when disposing is
        ' False, only the base form's cleanup runs.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


#Region " Common Objects "
    Public WithEvents lblTitle5 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents lblTitle1 As System.Windows.Forms.Label
    Public WithEvents lblTitle2 As System.Windows.Forms.Label
    Public WithEvents lblTitle0 As System.Windows.Forms.Label
#End Region

#Region " PropertyTab Control "
    Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tabBackground As System.Windows.Forms.TabPage
    Friend WithEvents tabCaption As System.Windows.Forms.TabPage
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
#End Region

#Region " Variable digital "
    Friend WithEvents grpVarDigital As System.Windows.Forms.GroupBox
    Public WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' The digital value's X and Y are edited through NumericUpDown controls, which hold values
    ''' within their own minimum and maximum.
    ''' </summary>
    Friend WithEvents vscDigitalY As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdDigitalColor As System.Windows.Forms.Button
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents vscDigitalX As System.Windows.Forms.NumericUpDown
    Public WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents cmdDigitalFont As System.Windows.Forms.Button
    Friend WithEvents chkDigitalVisible As System.Windows.Forms.CheckBox
#End Region

#Region " Variable Control PropertyTab Control "
    Friend WithEvents tabPropertyPages As System.Windows.Forms.TabControl
    Friend WithEvents tabAlarm As System.Windows.Forms.TabPage
#End Region

#Region " Other Controls "
#End Region


End Class

End Namespace
