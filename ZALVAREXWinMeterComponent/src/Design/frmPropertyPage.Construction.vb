' Sets up a Windows Forms property page for a Meter component and declares the controls it edits.
' The constructor raises six init flags, stores the Meter, builds the controls with
' InitializeComponent, and then calls AllPages_InitValues. Dispose releases the designer's
' components container before handing off to the base form.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D


Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' The Meter is stored in defMyControl before InitializeComponent and AllPages_InitValues run,
    ''' so both calls already have it. All six init flags are True before any control is created.
    ''' </summary>
    Public Sub New(ByVal component As Meter)
        MyBase.New()
        m_BackgroundInitFlag = True
        m_PanelInitFlag = True
        m_HandInitFlag = True
        m_TicInitFlag = True
        m_AnnularInitFlag = True
        m_CaptionInitFlag = True
        defMyControl = component
        InitializeComponent()
        ' This runs last, after InitializeComponent has created the controls declared below.
        AllPages_InitValues()

    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose call (disposing True),
        ' not during finalization. The base Dispose runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses attach to these controls' events. Public makes
    ''' each control reachable from outside the form.
    ''' </summary>
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdBorderColor As System.Windows.Forms.Button
    Public WithEvents cmdBorderShadow As System.Windows.Forms.Button
    Public WithEvents cmdBorderLight As System.Windows.Forms.Button
    Public WithEvents cmbInlineStyle As System.Windows.Forms.ComboBox
    Public WithEvents cmbOutLineStyle As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents cmbGraphicSmooth As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Unlike the other fields, tabSELVENO is Friend, so it is visible only within this assembly.
    ''' </summary>
    Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents lblStartWidth As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label77 As System.Windows.Forms.Label
    Public WithEvents cmdPanelFillStartColor As System.Windows.Forms.Button
    Public WithEvents cmdPanelBackPicture As System.Windows.Forms.Button
#End Region
End Class
End Namespace
