' Declares four labels and an OK button on the form as public WithEvents fields, so Handles
' clauses can attach to their events.
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents cmdOK As System.Windows.Forms.Button
End Class
