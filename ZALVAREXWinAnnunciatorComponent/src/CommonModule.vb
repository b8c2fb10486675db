' Converts strings to numbers, returning 0 instead of throwing when IsNumeric rejects the text.
Option Strict On
Option Explicit On 

Module CommonModule

    Function MyCDbl(ByVal strValue As String) As Double
        If IsNumeric(strValue) Then
            MyCDbl = CDbl(strValue)
        Else
            MyCDbl = 0
        End If
    End Function

    Function MyCInt(ByVal strValue As String) As Integer
        If IsNumeric(strValue) Then
            ' Numeric text still goes through CInt, so "2.5" rounds to 2 and values beyond Integer
            ' range throw OverflowException.
            MyCInt = CInt(strValue)
        Else
            MyCInt = 0
        End If
    End Function

    Function MyCLng(ByVal strValue As String) As Long
        If IsNumeric(strValue) Then
            MyCLng = CLng(strValue)
        Else
            MyCLng = 0
        End If
    End Function

End Module
