' Declares the property page form's labels and buttons as public WithEvents fields, so code
' outside the form can reach them and Handles clauses can bind their events.
Imports ZALVAREX.Win.LEDComponent.Design

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field starts as Nothing, so using it before a control is assigned throws; assigning a
    ''' new control moves any Handles-bound handlers to it.
    ''' </summary>
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicks on these buttons reach handlers through the WithEvents binding.
    ''' </summary>
    Public WithEvents cmdLedStyleOffPicture As System.Windows.Forms.Button
    Public WithEvents cmdLedStyleOffColor As System.Windows.Forms.Button
    Public WithEvents cmdLedStyleOnPicture As System.Windows.Forms.Button
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label108 As System.Windows.Forms.Label
    ''' <summary>
    ''' Field order here does not set the controls' layout or tab order.
    ''' </summary>
    Public WithEvents cmdCaptionBackFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label109 As System.Windows.Forms.Label
    Public WithEvents cmdCaptionBackFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label110 As System.Windows.Forms.Label
End Class
End Namespace
