' Converts strings to Double, Integer or Long, returning zero for any text that IsNumeric rejects.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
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
			' CInt rounds half to even, so "2.5" gives 2; numeric text beyond Integer range still
			' throws.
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
