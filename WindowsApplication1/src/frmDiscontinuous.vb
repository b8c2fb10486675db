''' <summary>
''' Declares a public class; its body here defines no members and runs no code.
''' </summary>
Public Class frmDiscontinuous

End Class
