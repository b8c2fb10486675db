Namespace Global.ZALVAREX.Win.KnobComponent

    ''' <summary>
    ''' A scale of tic lines and numbers on a knob. Its properties are the Meter's TicItem (linked
    ''' into this assembly as Design.TicItem); the knob turns its tics with its own Direction. An item
    ''' may sit in several knobs' Tics: a knob does not own it.
    ''' </summary>
    <Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
    Public Class TicItem
        Inherits Design.TicItem
        Public Sub New()
            MyBase.New()
        End Sub
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    ''' <summary>A band round the knob whose width runs from StartWidth to EndWidth (the Meter's AnnularItem).</summary>
    <Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
    Public Class AnnularItem
        Inherits Design.AnnularItem
        Public Sub New()
            MyBase.New()
        End Sub
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    ''' <summary>A text in a box on the knob (the Meter's CaptionItem).</summary>
    <Serializable(), DesignTimeVisible(False), ToolboxItem(False)> _
    Public Class CaptionItem
        Inherits Design.CaptionItem
        Public Sub New()
            MyBase.New()
        End Sub
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    ' The values follow the property page's lists; the names are those the demo screens use.

    ''' <summary>Caption alignment, 0-TopLeft .. 8-BottomRight.</summary>
    Public Enum AlignModeType
        MiddleCenter = 4
    End Enum

    ''' <summary>Border mode: 0-None 1-Simple 2-Edged.</summary>
    Public Enum BorderModeType
        All = 0
    End Enum

    ''' <summary>Border shape: 0-Rectangle 1-Circular 2-RoundRectangle.</summary>
    Public Enum BorderShapeType
        Picture = 1
    End Enum

    ''' <summary>Caption text style: 0-Flat 1..3 Raised 4..6 Lowed.</summary>
    Public Enum CaptionStyleType
        Rectangle = 1
    End Enum

    ''' <summary>Which way a growing value turns the knob.</summary>
    Public Enum DirectionType
        Clockwise = 0
        Counterclockwise = 1
    End Enum

    Public Enum EffectType
        Normal = 0
        Glass = 1
    End Enum

    ''' <summary>Fill gradient: 0-None 1-LeftRight 2-TopBottom 3-Center 4-DiagonalLeft 5-DiagonalRight 6-HorizontalCenter 7-VerticalCenter.</summary>
    Public Enum GradientModeType
        None = 0
        Radial = 3
        ForwardWardous = 4
        Angular = 5
    End Enum

    ''' <summary>Mark shape: 0-None 1-Rectangle .. 4-Triangle1 (pointing out) 5-Triangle2 (pointing in) .. 10-Star.</summary>
    Public Enum MarkShapeType
        Rectangle = 1
        TriangleUp = 4
        TriangleLeft = 5
    End Enum

    ''' <summary>Mouse control: 0 ("0-None" on the page) leaves the knob to code, 1-Relative lets a drag turn it.</summary>
    Public Enum MouseControlType
        Linear = 0
        Relative = 1
    End Enum

    ''' <summary>Rotor reflection: 0-None 1-One Side 2-Two Side.</summary>
    Public Enum ReflectionStyleType
        SemiCircle = 1
    End Enum

    ''' <summary>Knob body: 0-None 1-Rectangle 2-Ellipse 3-RoundRec 4-Gear12 5-Gear24 6-Gear36 7-Gear72 8-Gear144.</summary>
    Public Enum ShapeType
        Rectangle = 1
        Ellipse = 2
        Triangle = 3
        Pie = 4
    End Enum

End Namespace
