' The names that INCDemo's ctlSliderDemo gives to the Slider's Integer properties. Each number is the
' item of the property page's list that the name stands for; where a name is serialized beside
' the property's default, it is another item than the default.

''' <summary>Orientation: the page's 0-Horizontal, 1-Vertical.</summary>
Public Enum OrientationType
    Horizontal = 0
    Vertical = 1
End Enum

''' <summary>BarStyle: the page's 1-Raised and 2-Lowed (0-Flat is the default).</summary>
Public Enum BarStyleType
    Fill = 1
    Slide = 2
End Enum

''' <summary>BorderMode: the page's 1-Simple (a ring of BorderColor) and 2-Edged (light to shadow).</summary>
Public Enum BorderModeType
    Sunken = 1
    Raised = 2
End Enum

''' <summary>CaptionItem.AlignMode 4-MiddleCenter.</summary>
Public Enum CaptionAlignType
    Centered = 4
End Enum

''' <summary>CaptionItem.Style 1-Raised-1 (0-Flat is the default).</summary>
Public Enum CaptionStyleType
    Outline = 1
End Enum

''' <summary>DigitalStyle 2-Floating (0-None is the default, 1-Fixed is written as a number).</summary>
Public Enum DigitalStyleType
    Digital = 2
End Enum

Public Enum GraphicSmoothType
    AntiAlias = 2
End Enum

Public Enum InLineStyleType
    Lowered = 2
End Enum

Public Enum OutLineStyleType
    Raised = 1
End Enum

''' <summary>MouseControl 0-None: the sliders the demo's timer moves take no mouse.</summary>
Public Enum MouseControlType
    Focus = 0
End Enum

''' <summary>The gradient modes 0-None, 1-LeftRight, 3-Center and 4-DiagonalLeft.</summary>
Public Enum RadialGradientModeType
    Planar0 = 0
    Linear1Cylinder = 1
    Spherical = 3
    Rectangular = 4
End Enum

Namespace Global.ZALVAREX.Win.[Shared]
    ''' <summary>
    ''' The shapes of BorderShape (Box: 0-Rectangle), BarShape (4-Triangle, 5-Thermometer),
    ''' KnobShape (1-Rectangle, 2-Ellipse) and TicItem.Shape (7-Star).
    ''' </summary>
    Public Enum SymbolType
        Box = 0
        Rectangle = 1
        Circle = 2
        Triangle = 4
        Wedge = 5
        Star = 7
    End Enum
End Namespace
