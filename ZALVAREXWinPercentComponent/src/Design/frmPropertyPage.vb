' Declares the controls of a Windows Forms dialog for editing properties as Friend WithEvents
' fields, covering a portion list with add, remove, tag and value inputs, a tabbed caption editor
' for text, font, position, size, angle, style, alignment, color alpha and shadow width, and a
' tabbed legend editor. Five private Boolean flags sit alongside the controls. Option Strict Off
' allows late binding and implicit narrowing conversions, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On 

Imports System.Drawing.Graphics
Imports System.Drawing.Text

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as IContainer, so components added to it can be disposed together through the
    ''' container's single Dispose call.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
	
#Region "Windows 窗体设计器生成的代码 "

	''' <summary>
	''' WithEvents lets methods attach to these controls' events with Handles clauses, and Friend
	''' exposes each control to other code in the same assembly.
	''' </summary>
	Friend WithEvents tabSELVENO As System.Windows.Forms.TabPage
	Friend WithEvents vscPortionDigitalX As System.Windows.Forms.NumericUpDown
	Friend WithEvents cmdPortionDigitalFont As System.Windows.Forms.Button
	Friend WithEvents txtPortionValue As System.Windows.Forms.TextBox
	Friend WithEvents lstPortionCollection As System.Windows.Forms.ListBox
	Friend WithEvents cmdPortionRemove As System.Windows.Forms.Button
	Friend WithEvents cmdPortionAdd As System.Windows.Forms.Button
	Friend WithEvents txtPortionTag As System.Windows.Forms.TextBox
	''' <summary>
	''' Although its name ends in Page, this field is a TabControl; pagCaptionGeneral and
	''' pagCaptionAppearance are its two declared TabPages.
	''' </summary>
	Friend WithEvents tabCaptionPage As System.Windows.Forms.TabControl
	Friend WithEvents pagCaptionGeneral As System.Windows.Forms.TabPage
	Friend WithEvents cmbCaptionAlignMode As System.Windows.Forms.ComboBox
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents vscCaptionAngle As System.Windows.Forms.NumericUpDown
	Friend WithEvents Label103 As System.Windows.Forms.Label
	Friend WithEvents Label102 As System.Windows.Forms.Label
	Friend WithEvents vscCaptionHeight As System.Windows.Forms.NumericUpDown
	Friend WithEvents vscCaptionWidth As System.Windows.Forms.NumericUpDown
	Friend WithEvents vscCaptionY As System.Windows.Forms.NumericUpDown
	Friend WithEvents grpCaptionFont As System.Windows.Forms.GroupBox
	Friend WithEvents lblCaptionFontExample As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents cmdCaptionFont As System.Windows.Forms.Button
	Friend WithEvents txtCaptionText As System.Windows.Forms.TextBox
	Friend WithEvents vscCaptionX As System.Windows.Forms.NumericUpDown
	Friend WithEvents pagCaptionAppearance As System.Windows.Forms.TabPage
	Friend WithEvents Label115 As System.Windows.Forms.Label
	Friend WithEvents vscCaptionColorAlpha As System.Windows.Forms.NumericUpDown
	Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
	Friend WithEvents Label113 As System.Windows.Forms.Label
	Friend WithEvents Label112 As System.Windows.Forms.Label
	Friend WithEvents Label111 As System.Windows.Forms.Label
	Friend WithEvents Label105 As System.Windows.Forms.Label
	Friend WithEvents vscCaptionShadowWidth As System.Windows.Forms.NumericUpDown
	Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
	Friend WithEvents Label114 As System.Windows.Forms.Label
	Friend WithEvents Label107 As System.Windows.Forms.Label
	Friend WithEvents cmbCaptionStyle As System.Windows.Forms.ComboBox
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents cmdCaptionRemove As System.Windows.Forms.Button
	Friend WithEvents cmdCaptionAdd As System.Windows.Forms.Button
	''' <summary>
	''' Another TabControl, holding the pagLegendGeneral and pagLegendAppearance pages declared just
	''' below.
	''' </summary>
	Friend WithEvents tabLegendPage As System.Windows.Forms.TabControl
	Friend WithEvents pagLegendGeneral As System.Windows.Forms.TabPage
	Friend WithEvents pagLegendAppearance As System.Windows.Forms.TabPage
	Friend WithEvents chkLegendPictureTransparent As System.Windows.Forms.CheckBox
#End Region
	
    ''' <summary>
    ''' Dim at class level makes these fields Private, and as Booleans each one starts out False
    ''' when the form is constructed.
    ''' </summary>
    Dim m_BackgroundInitFlag As Boolean
    Dim m_GeneralInitFlag As Boolean
    Dim m_FrameInitFlag As Boolean
    Dim m_PortionInitFlag As Boolean
    Dim m_LegendInitFlag As Boolean
End Class
End Namespace
