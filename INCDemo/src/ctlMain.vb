''' <summary>
''' Declares public class ctlMain, contributing no members or behavior of its own.
''' </summary>
Public Class ctlMain

End Class
