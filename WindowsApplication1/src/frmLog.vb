''' <summary>
''' Declares a public class with nothing inside its body here: no members or logic.
''' </summary>
Public Class frmLog

End Class
