''' <summary>
''' Declares a public class; the body here is empty, adding no state or behavior.
''' </summary>
Public Class frmTime

End Class
