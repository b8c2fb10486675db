' Declares part of a Windows Forms form class as Public WithEvents fields holding Button and Label
' controls. Each field is Nothing until a control is assigned to it.
Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a method with a Handles clause for this field receive the button's events,
    ''' and assigning a new button moves that wiring to it.
    ''' </summary>
    Public WithEvents cmdPanelBorderFillStartColor As System.Windows.Forms.Button
    ''' <summary>
    ''' These fields are Public, so code outside the form can replace a label. Assigning a field
    ''' does not add the new label to the form's Controls collection.
    ''' </summary>
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents cmdHandDigitalColor As System.Windows.Forms.Button
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents cmdHandPicture As System.Windows.Forms.Button
    Public WithEvents cmdHandPictureTransColor As System.Windows.Forms.Button
    Public WithEvents cmdHandRotorPictureTransColor As System.Windows.Forms.Button
    Public WithEvents cmdHandRotorPicture As System.Windows.Forms.Button
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents cmdPanelFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents cmdPanelBorderFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
End Class
End Namespace
