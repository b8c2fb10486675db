Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public controls can be reached from outside the assembly, but Friend ones only from within
    ''' it. Changing this modifier changes which code can read or reassign the control.
    ''' </summary>
    Public WithEvents cmdLegendFillStartColor As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaring a control WithEvents lets methods with a Handles clause receive its events, and
    ''' assigning a new control to the field moves those handlers from the old instance to the new
    ''' one.
    ''' </summary>
    Public WithEvents Label147 As System.Windows.Forms.Label
    Public WithEvents cmdLegendBorderColor As System.Windows.Forms.Button
    Public WithEvents Label149 As System.Windows.Forms.Label
    Public WithEvents Label152 As System.Windows.Forms.Label
    Public WithEvents cmdVarPointFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label153 As System.Windows.Forms.Label
    Public WithEvents cmdVarPointFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label154 As System.Windows.Forms.Label
    Public WithEvents cmdVarPointBorderColor As System.Windows.Forms.Button
    Public WithEvents Label156 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting one of these fields to Nothing detaches its Handles-bound handlers, but a control
    ''' already added to a Controls collection stays on the form.
    ''' </summary>
    Public WithEvents cmdMarkPictureTransColor As System.Windows.Forms.Button
    Public WithEvents Label84 As System.Windows.Forms.Label
    Public WithEvents cmdMarkPicture As System.Windows.Forms.Button
    Public WithEvents Label161 As System.Windows.Forms.Label
    Public WithEvents cmdMarkFillEndColor As System.Windows.Forms.Button
    Public WithEvents Label162 As System.Windows.Forms.Label
    Public WithEvents cmdMarkFillStartColor As System.Windows.Forms.Button
    Public WithEvents Label163 As System.Windows.Forms.Label
    Public WithEvents cmdMarkBorderColor As System.Windows.Forms.Button
    ''' <summary>
    ''' Each field is Nothing until it is assigned, so any code that reads these controls must run
    ''' after they are set.
    ''' </summary>
    Public WithEvents Label165 As System.Windows.Forms.Label
End Class
End Namespace
