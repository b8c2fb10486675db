Imports System.Windows.Forms.Design
Imports System.Windows.Forms.ComponentModel
Imports System.Security.Permissions

Namespace Design

    Partial Public Class frmPropertyPage

        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Declared Public, unlike the Friend fields, so code in other assemblies can read or
        ''' replace this button, not just this project.
        ''' </summary>
        Public WithEvents cmdKnobPictureTransColor As System.Windows.Forms.Button
        ''' <summary>
        ''' Each WithEvents field here, like the button above, carries event handlers declared with
        ''' a Handles clause on it. Assigning a new control to the field detaches those handlers
        ''' from the old control and attaches them to the new one, so replacing a control keeps its
        ''' wiring.
        ''' </summary>
        Public WithEvents Label70 As System.Windows.Forms.Label
        Public WithEvents cmdKnobPicture As System.Windows.Forms.Button
        Public WithEvents Label82 As System.Windows.Forms.Label
        Public WithEvents cmdKnobFillEndColor As System.Windows.Forms.Button
        Public WithEvents Label81 As System.Windows.Forms.Label
        Public WithEvents cmdKnobFillStartColor As System.Windows.Forms.Button
        Public WithEvents Label80 As System.Windows.Forms.Label
        Public WithEvents cmdKnobBorderColor As System.Windows.Forms.Button
        Public WithEvents Label79 As System.Windows.Forms.Label
        Public WithEvents cmdBarPictureTransColor As System.Windows.Forms.Button
        Public WithEvents Label27 As System.Windows.Forms.Label
        Public WithEvents cmdBarBorderColor As System.Windows.Forms.Button
        Public WithEvents Label53 As System.Windows.Forms.Label
        ''' <summary>
        ''' cmdOK uses the same Public WithEvents pattern. While the field holds Nothing, handlers
        ''' bound to it through Handles receive no events.
        ''' </summary>
        Public WithEvents cmdOK As System.Windows.Forms.Button

    End Class

End Namespace
