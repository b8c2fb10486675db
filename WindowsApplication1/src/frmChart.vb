''' <summary>
''' Declares a public class with an empty body: no state, methods or behavior here.
''' </summary>
Public Class frmChart

End Class
