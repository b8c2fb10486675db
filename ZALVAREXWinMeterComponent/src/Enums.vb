''' <summary>
''' Named values for the Meter's Integer properties, as the demo screens write them. The numbers
''' follow the property page's lists (gradient mode 0-None 1-LeftRight .. 4-DiagonalLeft; border
''' mode 0-None 1-Simple 2-Edged; border shape 0-Rectangle; hand type 0-Needle 1-Mark 2-Annular...).
''' </summary>
Public Enum FillMode
    Horizontal = 1
    Rectangle = 3
    Diamond = 4
End Enum

Public Enum BorderMode
    Raised = 1
    Sunken = 2
End Enum

Public Enum BorderShape
    Round = 0
End Enum

Public Enum CaptionAlignMode
    Custom = 4
End Enum

Public Enum MeterDirection
    CounterClockwise = 1
End Enum

Public Enum PanelEffect
    None = 0
    Glass = 1
End Enum

Public Enum MarkShape
    Ellipse = 3
    Triangle1 = 4
    Star = 10
End Enum

Public Enum HandControl
    Value = 1
End Enum

Public Enum ReflectionStyle
    Strong = 2
End Enum

Public Enum HandShape
    C = 2
    D = 3
    G = 6
    H = 7
    I = 8
    J = 9
    M = 12
End Enum

Public Enum TicShape
    Line = 5
    RectangleInside = 6
    Wedge = 7
    TriangleInside = 10
End Enum

Public Enum HandType
    Mark = 1
    Annular = 2
End Enum
