''' <summary>
''' Names that the INCDemo screen's designer code gives to the Indicator's numbered settings. The
''' properties stay Integer, as the property page reads them; these only name the numbers, which
''' follow the page's lists.
''' </summary>
Public Enum AlignModeConstants
    AlignMode4 = 4
End Enum

''' <summary>Gradient mode 0-None .. 7-VerticalCenter, as the page lists it.</summary>
Public Enum BackGradientMode
    GrMode0 = 0
    GrMode4 = 4
End Enum

''' <summary>A bar's gradient: 6-HorizontalCenter, 7-VerticalCenter.</summary>
Public Enum BarGradientModeConstants
    gmModeVMId_Yellow = 6
    gmModeVIwId_Yellow = 7
End Enum

''' <summary>A bar's style: 0-Normal.</summary>
Public Enum BarStyleConstants
    cstBar = 0
End Enum

''' <summary>The border shape: 0-Rectangle.</summary>
Public Enum BorderShape
    Ladder = 0
End Enum

''' <summary>The border mode: 1-Simple.</summary>
Public Enum DashStyle
    Solid = 1
End Enum

Public Enum Direction
    Forward = 0
    Backward = 1
End Enum

Public Enum Orientation
    Horizontal = 0
    Vertical = 1
End Enum
