Imports System.ComponentModel.Design
Imports ZALVAREX.Win.Plus

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public fields, unlike the Friend ones, can be reached from code outside this assembly.
    ''' </summary>
    Public WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each WithEvents field is really a property, so assigning a new control to it unhooks every
    ''' Handles-clause method from the old control and hooks it to the new one.
    ''' </summary>
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' Until a control is assigned, the field holds Nothing, and no Handles method written for it
    ''' can run.
    ''' </summary>
    Public WithEvents cmdScaleTicColor As System.Windows.Forms.Button
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents cmdTrackBandPicture As System.Windows.Forms.Button
    Public WithEvents cmdTrackBandColor As System.Windows.Forms.Button
    Public WithEvents lblTrackSeparation As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' Field order here has no effect on layout or tab order; those follow each control's own
    ''' properties and the order in which it is added to a Controls collection.
    ''' </summary>
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' Reading SelectedIndex or SelectedItem from these combo boxes gives -1 or Nothing when no
    ''' item is selected.
    ''' </summary>
    Public WithEvents cmbVarGraphType As System.Windows.Forms.ComboBox
    Public WithEvents cmbVarPointShape As System.Windows.Forms.ComboBox
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents Label70 As System.Windows.Forms.Label
    Public WithEvents cmdVarLineColor As System.Windows.Forms.Button
    Public WithEvents Label71 As System.Windows.Forms.Label
End Class
End Namespace
