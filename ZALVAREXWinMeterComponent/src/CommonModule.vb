' Converts strings to numbers leniently: a call returns 0 instead of throwing when IsNumeric
' rejects the text.
Option Strict On
Option Explicit On 
Module CommonModule
    ''' <summary>
    ''' 将字符串转换为Double型,如果不是数字则为0
    ''' </summary>
    ''' <param name="strValue">输入字符串</param>
    ''' <returns>Double</returns>
    ''' <remarks></remarks>
    Public Function MyCDbl(ByVal strValue As String) As Double
        ' Nothing, "" and "abc" all fail IsNumeric and give 0, which cannot be told apart from a
        ' real "0".
        If IsNumeric(strValue) Then
            Return CDbl(strValue)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' 将字符串转换为Integer型,如果不是数字则为0
    ''' </summary>
    ''' <param name="strValue">输入字符串</param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Function MyCInt(ByVal strValue As String) As Integer
        If IsNumeric(strValue) Then
            ' CInt rounds to the nearest even number: "2.5" gives 2 and "3.5" gives 4. A numeric
            ' string beyond the Integer range passes IsNumeric and then throws OverflowException.
            Return CInt(strValue)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' 将字符串转换为Long型,如果不是数字则为0
    ''' </summary>
    ''' <param name="strValue">输入字符串</param>
    ''' <returns>Long</returns>
    ''' <remarks></remarks>
    Public Function MyCLng(ByVal strValue As String) As Long
        If IsNumeric(strValue) Then
            ' CLng rounds the same way as CInt and overflows only beyond the Long range.
            Return CLng(strValue)
        Else
            Return 0
        End If
    End Function

End Module
