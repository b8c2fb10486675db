''' <summary>
''' State that the Trend shares with its items, and value helpers of the part.
''' </summary>
Module TrendModule
    ''' <summary>Kept equal to Trend.Pause: while set, VarItem.LastX also fills the paused copy.</summary>
    Friend g_Pause As Boolean
    ''' <summary>Kept equal to Trend.BufferSize: VarItem.CurrentBufIndex reports it for a full buffer.</summary>
    Friend g_BufferSize As Integer = 100

    ''' <summary>Equal within rounding: the difference is at most 1E-10 of the larger value (or of 1).</summary>
    Friend Function MyEqual(ByVal a As Double, ByVal b As Double) As Boolean
        Return Math.Abs(a - b) <= 0.0000000001 * Math.Max(1.0, Math.Max(Math.Abs(a), Math.Abs(b)))
    End Function

    ''' <summary>The inverse of Trend's DateToDouble: d days after 1899-12-30 00:00.</summary>
    Friend Function DoubleToDate(ByVal d As Double) As Date
        Return New Date(1899, 12, 30, 12, 0, 0).AddDays(d - 0.5)
    End Function
End Module
