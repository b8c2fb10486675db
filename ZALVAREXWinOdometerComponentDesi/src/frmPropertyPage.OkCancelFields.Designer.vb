Partial Class frmPropertyPage
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents vscWheelBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents Label17 As System.Windows.Forms.Label
#End Region
End Class
