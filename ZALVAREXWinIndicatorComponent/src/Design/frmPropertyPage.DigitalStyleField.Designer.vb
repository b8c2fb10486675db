Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Public WithEvents cmbDigitalStyle As System.Windows.Forms.ComboBox
End Class
End Namespace
