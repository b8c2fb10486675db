Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

End Class
End Namespace
