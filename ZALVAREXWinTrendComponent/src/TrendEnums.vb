' Named values of the Trend part.

#Region "Used inside the part"
''' <summary>Orientation 0: the time axis runs along the bottom.</summary>
Friend Enum TrendOrientation
    Landscape = 0
End Enum

''' <summary>A track's XTicMode: 1 tics below the track (near), 2 above it (far), 3 both.</summary>
Friend Enum TrendTicMode
    Inner = 1
    Outer = 2
    InnerAndOuter = 3
End Enum

''' <summary>Direction 0: values grow along the axis.</summary>
Friend Enum TrendTicDirection
    Normal = 0
End Enum

''' <summary>XDataType and a scale's DataType 0: linear.</summary>
Friend Enum TrendAxisDataType
    Normal = 0
End Enum

Friend Enum XDataTypeConst
    dNoSpecial = 0
End Enum

''' <summary>A mark's or annotation's XAlignMode and YAlignMode: 0 its start on the value, 1 its end, 2 (any other) its centre.</summary>
Friend Enum MarkAlignModeEnum
    Start = 0
    [Stop] = 1
End Enum

''' <summary>What lies under the mouse, as SetCursor shows it.</summary>
Friend Enum MouseCursorTypeE
    cstXCursLeftSld = 1
    cstXCursRightSld = 2
    cstYCursSld = 3
    cstChnSep = 4
    cstXSldBetween = 6
    cstYSldBetween = 7
    cstInTrack = 8
End Enum

''' <summary>The drag that a mouse press starts: 5 moves the data cursor, which then follows the mouse freely in DataCursorMode 1.</summary>
Friend Enum MouseClickConst
    mcDataCursorLeftButtonClick = 5
End Enum

''' <summary>Gradient mode 0: a solid fill.</summary>
Friend Enum ShowMode
    None = 0
End Enum

''' <summary>TrackBorder: 0 none, 1 the sunken frame round each track.</summary>
Friend Enum MySTTrackBorder
    tbdNone = 0
    tbdDraw = 1
End Enum
#End Region

#Region "Named by the demo screens"
' The screens name values of the Trend's and its items' Integer properties. Each name is a class
' of Integer constants, so that VB and C# callers assign them to those properties as they are.
' Values follow the property pages' lists.

Public NotInheritable Class AlignMode
    Public Const TopCenter As Integer = 1
    Public Const CenterBottom As Integer = 4
End Class

Public NotInheritable Class AlignModeEnum
    Public Const BottomCenter As Integer = 7
End Class

Public NotInheritable Class BackGradientMode
    Public Const Horizontal As Integer = 0
    Public Const VerticalRight As Integer = 5
End Class

Public NotInheritable Class BackGradientModeConstants
    Public Const cstLeftTopCorner As Integer = 0
    Public Const cstNoneBackGradientMode As Integer = 0
End Class

Public NotInheritable Class BorderMode
    Public Const ThreeD As Integer = 2
End Class

Public NotInheritable Class BorderModeConstants
    Public Const cstBorder3D As Integer = 2
End Class

Public NotInheritable Class BorderShapeEnum
    Public Const BorderRectangle As Integer = 2
End Class

Public NotInheritable Class BrushStyle
    Public Const Semitransparent As Integer = 1
End Class

Public NotInheritable Class CaptionAlignConstants
    Public Const cstXCenter As Integer = 7
End Class

Public NotInheritable Class CaptionAlignMode
    Public Const Centered As Integer = 7
End Class

Public NotInheritable Class CaptionAlignModeEnum
    Public Const CaptionHCenter As Integer = 4
End Class

Public NotInheritable Class CaptionStyleConstants
    Public Const cstBackFillStyle As Integer = 1
End Class

Public NotInheritable Class CursorMode
    Public Const Disabled As Integer = 0
    Public Const Enabled As Integer = 1
    Public Const SnapDisplay As Integer = 2
End Class

Public NotInheritable Class DataCursorModeConstants
    Public Const cstXY As Integer = 1
End Class

Public NotInheritable Class DataCursorModeEnum
    Public Const DataCursorWindow As Integer = 2
    Public Const Realtime As Integer = 1
End Class

Public NotInheritable Class DataCursorType
    Public Const ThinLine As Integer = 2
End Class

Public NotInheritable Class DataPointShapeEnum
    Public Const Cone As Integer = 2
    Public Const Plus As Integer = 4
End Class

Public NotInheritable Class DigitalStyle
    Public Const DisplaySpace As Integer = 1
End Class

Public NotInheritable Class Direction
    Public Const Forward As Integer = 0
    Public Const Backward As Integer = 1
End Class

Public NotInheritable Class DrawBorderModeEnum
    Public Const PerspexBorder As Integer = 0
End Class

Public NotInheritable Class DrawGradientFillModeEnum
    Public Const GradientNone As Integer = 2
    Public Const GradientOnHV As Integer = 4
End Class

Public NotInheritable Class GradientMode
    Public Const Horizontal As Integer = 0
    Public Const Vertical As Integer = 4
    Public Const None As Integer = 0
    Public Const LeftRight As Integer = 1
    Public Const RightBottom As Integer = 4
End Class

Public NotInheritable Class GradientModeEnum
    Public Const Center As Integer = 0
End Class

Public NotInheritable Class GraphicsType
    Public Const Point As Integer = 0
    Public Const Bar As Integer = 3
End Class

Public NotInheritable Class GridStyle
    Public Const DashDotDot As Integer = 3
End Class

Public NotInheritable Class GridStyleEnum
    Public Const GridDotLine As Integer = 5
End Class

Public NotInheritable Class LineStyle
    Public Const Dot As Integer = 2
    Public Const DashDotDot As Integer = 4
End Class

Public NotInheritable Class LineStyleEnum
    Public Const FullLine As Integer = 2
    Public Const DotLine As Integer = 4
    Public Const Point As Integer = 2
End Class

Public NotInheritable Class MarkItemXAlignMode
    Public Const Left As Integer = 2
End Class

Public NotInheritable Class MarkItemYAlignMode
    Public Const Bottom As Integer = 2
End Class

Public NotInheritable Class MarkShape
    Public Const UpArrow As Integer = 9
    Public Const DownArrow As Integer = 10
End Class

Public NotInheritable Class PointShape
    Public Const Rectangle As Integer = 2
End Class

Public NotInheritable Class PointShapeEnum
    Public Const PointRectangle As Integer = 0
End Class

Public NotInheritable Class PointShapeType
    Public Const NoPointSet As Integer = 0
End Class

Public NotInheritable Class Position
    Public Const Horizontal As Integer = 0
    Public Const Vertical As Integer = 1
End Class

Public NotInheritable Class Smooth
    Public Const Normal As Integer = 1
    Public Const High As Integer = 2
End Class

Public NotInheritable Class SuperFontStyle
    Public Const Underline As Integer = 4
End Class

Public NotInheritable Class TextAlign
    Public Const Left As Integer = 1
End Class

Public NotInheritable Class TextStyleEnum
    Public Const RaisedText As Integer = 1
End Class

Public NotInheritable Class TicLineStyle
    Public Const Dotted As Integer = 2
    Public Const RoundDot As Integer = 4
End Class

Public NotInheritable Class TicLineStyleConstants
    Public Const cstDotStyle As Integer = 2
End Class

Public NotInheritable Class TicMode
    Public Const MajorAndMinor As Integer = 1
End Class

Public NotInheritable Class TrackBorderMode
    Public Const None As Integer = 0
End Class

Public NotInheritable Class TrackBorderModeEnum
    Public Const LeftAndBottom As Integer = 0
End Class

Public NotInheritable Class TrendShape
    Public Const ThreeD As Integer = 2
End Class

Public NotInheritable Class Type3D
    Public Const Pattern As Integer = 1
End Class

Public NotInheritable Class VarPointShapeConstants
    Public Const cstBigDot As Integer = 2
    Public Const cstBar As Integer = 4
End Class

Public NotInheritable Class XAlignMode
    Public Const CenterUp As Integer = 2
    Public Const NearDisplay As Integer = 2
    Public Const Left As Integer = 1
End Class

Public NotInheritable Class XDataType
    Public Const LOG As Integer = 1
End Class

Public NotInheritable Class XTicModeConstants
    Public Const cstInTicMode As Integer = 3
End Class

Public NotInheritable Class XTicModeEnum
    Public Const XTicOutside As Integer = 1
    Public Const InAndOut As Integer = 3
End Class

Public NotInheritable Class YAlignMode
    Public Const NearDisplay As Integer = 2
    Public Const Top As Integer = 1
End Class

Public NotInheritable Class cstAlignMode
    Public Const AlignRight As Integer = 4
End Class

Public NotInheritable Class cstDirection
    Public Const Forward As Integer = 0
    Public Const Backward As Integer = 1
End Class

Public NotInheritable Class cstDisplayMode
    Public Const Scroll As Integer = 0
    Public Const Sweep As Integer = 1
End Class

Public NotInheritable Class cstGradientMode
    Public Const Horizontal As Integer = 0
End Class

Public NotInheritable Class cstGraphType
    Public Const Bar As Integer = 1
    Public Const Point As Integer = 2
    Public Const Histogram As Integer = 3
End Class

Public NotInheritable Class cstLineStyle
    Public Const Dot As Integer = 2
End Class

Public NotInheritable Class cstOrientation
    Public Const Horizontal As Integer = 0
    Public Const Vertical As Integer = 1
End Class

Public NotInheritable Class cstOutIn
    Public Const MidOut As Integer = 1
    Public Const Out As Integer = 2
End Class

Public NotInheritable Class cstPointShape
    Public Const Linear As Integer = 0
End Class

Public NotInheritable Class cstSmooth
    Public Const Low As Integer = 1
End Class

' The C# screens (WindowsApplication1CS) name some of these values as types nested in Trend.
Partial Public Class Trend
    Public NotInheritable Class AlignModeEnum
        Public Const cstAlignModeCenter As Integer = 2
    End Class

    Public NotInheritable Class CaptionAlignModeEnum
        Public Const cstCaptionAlignModeCustom As Integer = 1
    End Class

    Public NotInheritable Class CaptionStyleEnum
        Public Const cstCaptionStyleRaised As Integer = 1
    End Class

    Public NotInheritable Class DataCursorModeEnum
        Public Const cstDataCursorModeDisabled As Integer = 0
        Public Const cstDataCursorModeEnabled As Integer = 1
        Public Const cstDataCursorModeSnaptoValue As Integer = 2
    End Class

    Public NotInheritable Class DigitalStyleEnum
        Public Const cstDigitalStyleNormal As Integer = 1
    End Class

    Public NotInheritable Class DirectionConstants
        Public Const cstForward As Integer = 0
        Public Const cstBackward As Integer = 1
    End Class

    Public NotInheritable Class DisplayModeConstants
        Public Const cstScroll As Integer = 0
        Public Const cstSweep As Integer = 1
    End Class

    Public NotInheritable Class GradientModeEnum
        Public Const cstGradientModeNone As Integer = 0
        Public Const cstGradientModeBackwardDiagonal As Integer = 5
    End Class

    Public NotInheritable Class LegendTextAlignEnum
        Public Const cstLegendTextAlignRight As Integer = 1
    End Class

    Public NotInheritable Class LineStyleEnum
        Public Const cstLineStyleDash As Integer = 2
        Public Const cstLineStyleDashDotDot As Integer = 3
        Public Const cstLineStyleDashDot As Integer = 4
    End Class

    Public NotInheritable Class OrientationConstants
        Public Const cstOrientationHorizontal As Integer = 0
        Public Const cstOrientationVertical As Integer = 1
    End Class

    Public NotInheritable Class PointShapeEnum
        Public Const cstPointShapeNone As Integer = 0
    End Class

    Public NotInheritable Class TicModeEnum
        Public Const cstTicModeRight As Integer = 1
    End Class
End Class
#End Region
