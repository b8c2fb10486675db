Namespace Global.ZALVAREX.Win.GaugeComponent

    ' The names that the demo screen gives to the numbers of the gauge's Integer properties. Each
    ' value is the index of the same choice in the property page's lists.

    ''' <summary>Gauge.BackGradientMode and CaptionItem.BackGradientMode (0-None .. 7-VerticalCenter).</summary>
    Public Enum BackFillMode
        GradientMode_FORWARD_HORIZONTAL = 1
        GradientMode_Downward = 2
        GradientMode_ClipElliptic = 3
        GradientMode_FORWARD_DIAGONAL = 4
    End Enum

    ''' <summary>Gauge.BorderGradientMode.</summary>
    Public Enum BorderFillMode
        GradientMode_ClipElliptic = 3
        GradientMode_FORWARD_DIAGONAL = 4
        GradientMode_BACKWARD_DIAOGONAL = 5
    End Enum

    ''' <summary>GradientMode of the pointers, tics and bands.</summary>
    Public Enum FillMode
        GradientMode_Upward = 0
        GradientMode_Forward_Horizontal = 1
        GradientMode_BackwardDiagonal = 5
        GradientMode_BackwardHorizontal = 6
    End Enum

    ''' <summary>Gauge.BorderMode (0-None 1-Simple 2-Edged).</summary>
    Public Enum BorderLoadModeType
        LoadMode_Square = 1
    End Enum

    ''' <summary>Gauge.BorderShape (0-Rectangle 1-Circular 2-RoundRectangle).</summary>
    Public Enum BorderShapeType
        BorderShape_R_RECTANGLE = 2
    End Enum

    ''' <summary>Gauge.OutLineStyle and InLineStyle (1-Raised 2-Lowed).</summary>
    Public Enum OutLineStyleType
        OutLineStyle_SHADOW = 2
    End Enum

    ''' <summary>Gauge.Effect (0-None 1-Glass).</summary>
    Public Enum EffectType
        Effect_Bar = 1
    End Enum

    ''' <summary>CaptionItem.AlignMode (0-TopLeft .. 8-BottomRight).</summary>
    Public Enum AlignModeType
        AlignMode_TOP = 1
    End Enum

    ''' <summary>PanelItem.Orientation (0-Horizontal 1-Vertical).</summary>
    Public Enum OrientationType
        OrientationType_Vertical = 1
    End Enum

    ''' <summary>PanelItem.Direction (0-Forward 1-Backward: Min at StopPos, so values rise upwards on a vertical panel).</summary>
    Public Enum DirectionType
        DirectionType_Increasing = 1
    End Enum

    ''' <summary>PointerItem.DataType (0-Value 1-Range).</summary>
    Public Enum PointerDataType
        DataType_ZeroBased = 1
    End Enum

    ''' <summary>PointerItem.MouseControl (0-None 1-Relative).</summary>
    Public Enum PointerMouseControlType
        MouseControl_Step = 1
    End Enum

    ''' <summary>PointerItem.DigitalStyle (0-None 1-Fixed 2-Floating).</summary>
    Public Enum DigitalStyleType
        DigitalStyle_POINT = 2
    End Enum

    ''' <summary>
    ''' PointerItem.Shape. A Value pointer reads the number in its list (0-None 1-Rectangle 2-Ellipse
    ''' 3-Triangle 4-Diamond 5-Trapezoid 6-Wedge 7-Star), a Range pointer in the band list.
    ''' </summary>
    Public Enum PointerShapeType
        PointerShape_Circle = 2
        PointerShape_TICLINE = 3
        PointerShape_Triangle = 4
        PointerShape_StepLine = 5
        PointerShape_TriangleLine = 6
    End Enum

    ''' <summary>BandItem.Shape (0-None 1-Rectangle 2-Ellipse 3-RoundRect 4-Triangle 5-Thermometer).</summary>
    Public Enum BandShapeType
        BandShape_TriangleLine = 4
        BandShape_StepLine = 5
    End Enum

End Namespace
