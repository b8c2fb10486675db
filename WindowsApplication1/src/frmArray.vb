''' <summary>
''' Declares a public class whose body here holds no members, fields or logic.
''' </summary>
Public Class frmArray

End Class
