''' <summary>
''' Converts text to Double, Integer or Long when IsNumeric accepts it and returns 0 otherwise;
''' numeric text outside the target type's range still throws, and CInt rounds "2.5" to 2.
''' </summary>
Module CommonModule

    Public Function MyCDbl(ByVal strValue As String) As Double
        If IsNumeric(strValue) Then
            Return CDbl(strValue)
        End If
        Return 0
    End Function

    Public Function MyCInt(ByVal strValue As String) As Integer
        If IsNumeric(strValue) Then
            Return CInt(strValue)
        End If
        Return 0
    End Function

    Public Function MyCLng(ByVal strValue As String) As Long
        If IsNumeric(strValue) Then
            Return CLng(strValue)
        End If
        Return 0
    End Function

End Module
