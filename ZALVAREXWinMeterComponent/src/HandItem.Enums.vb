Partial Public Class HandItem
    ''' <summary>What a hand draws, as its Type says: the page's list 0-Needle, 1-Mark, 2-Annular.</summary>
    Public Enum HandTypeEnum
        Needle = 0
        Mark = 1
        Digital = 2
    End Enum
End Class
