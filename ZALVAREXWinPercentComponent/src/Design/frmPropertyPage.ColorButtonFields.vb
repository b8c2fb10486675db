' Declares some of the property page form's controls, two buttons and seven labels, as public
' WithEvents fields so that methods in the class can attach to their events with Handles clauses.
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the fields are WithEvents, assigning a new control moves any Handles-clause handlers
    ''' onto it, and Public lets code outside the form reach the control directly.
    ''' </summary>
    Public WithEvents cmdPortionDigitalColor As System.Windows.Forms.Button
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label108 As System.Windows.Forms.Label
    Public WithEvents Label109 As System.Windows.Forms.Label
    Public WithEvents Label110 As System.Windows.Forms.Label
    Public WithEvents Label106 As System.Windows.Forms.Label
    Public WithEvents Label122 As System.Windows.Forms.Label
    Public WithEvents cmdCaptionColor As System.Windows.Forms.Button
End Class
End Namespace
