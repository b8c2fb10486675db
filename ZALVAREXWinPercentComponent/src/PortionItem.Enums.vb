Partial Public Class PortionItem

    ''' <summary>Names the INCDemo screen gives to a portion's gradient mode: 6-HorizontalCenter, 7-VerticalCenter.</summary>
    Public Enum PortionGradientMode
        cross = 6
        fore_back_cross = 7
    End Enum

End Class
