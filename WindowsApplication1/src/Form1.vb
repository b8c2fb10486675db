''' <summary>
''' Declares an empty public class that adds no members, state or behavior of its own.
''' </summary>
Public Class Form1

End Class
