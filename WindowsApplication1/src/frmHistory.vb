''' <summary>
''' Declares a public class whose body here contains no fields, methods or event handlers.
''' </summary>
Public Class frmHistory

End Class
