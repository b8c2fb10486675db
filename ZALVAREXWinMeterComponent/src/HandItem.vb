' Holds the settings for one meter hand (needle) as a designer-hidden component: value range,
' sweep angles, fill and border colours, shape, the digital value label, images, and the rotor
' drawn at the pivot. Nearly every setter returns early when the new value equals the stored one,
' and silently drops values outside a fixed range instead of throwing. The result is that invalid
' input leaves the previous setting in place. The exceptions are Value, which can also be dropped
' by a clock check, and the Font and Image properties, which store whatever they are given.
' Dispose releases the two images, the inner container and the built-in default font.
Option Explicit On
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' 仪表盘指针控制
''' </summary>
''' <remarks></remarks>
<Serializable(), ToolboxItem(False), DesignTimeVisible(False)>
Public Class HandItem
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' This container is created by InitializeComponent and disposed together with the hand.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' 仪表盘指针控制
    ''' </summary>
    ''' <param name="Container"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal Container As IContainer)
        ' MyClass.New always runs this class's own parameterless constructor, so
        ' InitializeComponent runs before the hand is added. Adding the hand to Container makes
        ' that container dispose it when the container is disposed.
        MyClass.New()
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' 仪表盘指针控制
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 释放资源
    ''' </summary>
    ''' <param name="disposing"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' Owned objects are released only on an explicit Dispose, not during finalisation.
        If disposing Then
            ' Picture and RotorPicture keep the exact Image objects they were given, so an image
            ' passed in is disposed here even if other code still uses it.
            If Me.m_Picture IsNot Nothing Then Me.m_Picture.Dispose() : Me.m_Picture = Nothing
            If Me.m_RotorPicture IsNot Nothing Then Me.m_RotorPicture.Dispose() : Me.m_RotorPicture = Nothing
            ' Only the font this hand created is disposed. A font assigned through DigitalFont is
            ' not disposed by the hand.
            If (components IsNot Nothing) Then components.Dispose()
            ' The default DigitalFont created by the item is disposed here as well.
            If Me.m_OwnDigitalFont IsNot Nothing Then Me.m_OwnDigitalFont.Dispose()
        End If

        ' The base component is disposed in both paths, which also removes the hand from any site
        ' or container that holds it.
        MyBase.Dispose(disposing)

    End Sub

    ''' <summary>
    ''' Required by the Component Designer
    ''' </summary>
    ''' <remarks></remarks>
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub


#Region "Name"

    ''' <summary>
    ''' 指针名称
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue("")>
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property
    '仪表盘指针名称
    Private m_Name As String = ""

#End Region

#Region "Min/Max/Direction/StartAngle/SpanAngle"

    ''' <summary>
    ''' 仪表盘指针起始参数
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(CDbl(0))>
    Public Property Min() As Double
        Get
            Return m_Min
        End Get
        Set(ByVal value As Double)
            ' Min and Max are not checked against each other, so Min can end up greater than or
            ' equal to Max.
            If m_Min = value Then Exit Property
            m_Min = value
        End Set
    End Property
    Private m_Min As Double = 0

    ''' <summary>
    ''' 仪表盘指针最大参数
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(CDbl(100))>
    Public Property Max() As Double
        Get
            Return m_Max
        End Get
        Set(ByVal value As Double)
            If m_Max = value Then Exit Property
            m_Max = value
        End Set
    End Property
    Private m_Max As Double = 100


    ''' <summary>
    ''' 增减方向，0为顺时针，1为逆时针
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    Public Property Direction() As Integer
        Get
            Return m_Direction
        End Get
        Set(ByVal value As Integer)

            If m_Direction = value Then Exit Property
            ' Only 0 and 1 are stored. Any other integer is dropped and the previous direction
            ' stays.
            If value < 0 Or value > 1 Then Exit Property

            m_Direction = value

        End Set
    End Property
    Private m_Direction As Integer = 0   '增减方向

    ''' <summary>
    ''' 仪表盘指针开始角度，W为0度，逆时针增减（0-360）
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(CDbl(0))>
    Public Property StartAngle() As Double
        Get
            Return m_StartAngle
        End Get
        Set(ByVal value As Double)
            If m_StartAngle = value Then Exit Property
            ' The start angle accepts 0 through 360 inclusive. For example, 370 or -10 leave the
            ' old angle in place.
            If value < 0 Or value > 360 Then Exit Property
            m_StartAngle = value
        End Set
    End Property
    Private m_StartAngle As Double = 0
    '扫过的角度，即360度仪表盘表示为360，表示半圆仪表盘表示为180（0-360）
    ''' <summary>
    ''' 仪表盘指针扫过的角度，360度仪表盘表示为360，表示半圆仪表盘表示为180（0-360）
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(CDbl(360))>
    Public Property SpanAngle() As Double
        Get
            Return m_SpanAngle
        End Get
        Set(ByVal value As Double)
            If m_SpanAngle = value Then Exit Property
            ' A span of zero is rejected along with negatives and values over 360, so the sweep is
            ' always greater than 0 and at most 360.
            If value <= 0 Or value > 360 Then Exit Property
            m_SpanAngle = value
        End Set
    End Property
    Private m_SpanAngle As Double = 360

#End Region

#Region "FillStartColor/FillEndColor/GradientMode"

    ''' <summary>
    ''' 填充样式的开始颜色,初始值:Color.Red
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FillStartColor() As Color
        Get
            Return m_FillStartColor
        End Get
        Set(ByVal value As Color)
            ' The Color equality operator compares name and state as well as ARGB. A named colour
            ' and the same ARGB built with FromArgb therefore count as different, and the new
            ' value is stored.
            If m_FillStartColor = value Then Exit Property
            m_FillStartColor = value
        End Set
    End Property
    Private m_FillStartColor As Color = Color.Red   '填充样式的开始颜色

    ''' <summary>
    ''' 填充样式的结束颜色,初始值:Color.White
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FillEndColor() As Color
        Get
            Return m_FillEndColor
        End Get
        Set(ByVal value As Color)
            If m_FillEndColor = value Then Exit Property
            m_FillEndColor = value
        End Set
    End Property
    Private m_FillEndColor As Color = Color.White

    ''' <summary>
    '''  渐变方式,初始值:Horizontal
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(4)>
    Public Property GradientMode() As Integer
        Get
            Return m_GradientMode
        End Get
        Set(ByVal value As Integer)
            If m_GradientMode = value Then Exit Property
            ' The gradient mode is limited to 0 through 7. The same range and the same default of
            ' 4 apply to RotorGradientMode.
            If value < 0 Or value > 7 Then Exit Property
            m_GradientMode = value
        End Set
    End Property
    Private m_GradientMode As Integer = 4  '渐变方式

#End Region

#Region "BorderColor/BorderWidth"

    ''' <summary>
    ''' 用指定的颜色和宽度画一个矩形,初始值:Color.Black
    ''' </summary>
    ''' <remarks></remarks>
    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal value As Color)
            If m_BorderColor = value Then Exit Property
            m_BorderColor = value
        End Set
    End Property
    Private m_BorderColor As Color = Color.Black

    ''' <summary>
    ''' 用指定的颜色和宽度画一个矩形,初始值:1
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(1)>
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal value As Integer)
            If m_BorderWidth = value Then Exit Property
            ' The border width is limited to 0 through 10, and 0 is allowed.
            If value < 0 Or value > 10 Then Exit Property
            m_BorderWidth = value
        End Set
    End Property
    Private m_BorderWidth As Integer = 1

#End Region

#Region "Radius/Width"

    ''' <summary>
    ''' 指针半径,默认值：0.8,(0-2)
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(CDbl(0.8))>
    Public Property Radius() As Double
        Get
            Return m_Radius
        End Get
        Set(ByVal value As Double)
            If m_Radius = value Then Exit Property
            ' The radius is a factor from 0 to 2 inclusive. For example, 2.5 is ignored and the
            ' default 0.8 stays.
            If value < 0 Or value > 2 Then Exit Property
            m_Radius = value
        End Set
    End Property
    Private m_Radius As Double = 0.8

    ''' <summary>
    ''' 指针宽度,默认值：14,(1-100)
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(14)>
    Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal value As Integer)
            If m_Width = value Then Exit Property
            ' The hand width must be 1 through 100, so a zero-width hand cannot be set.
            If value < 1 Or value > 100 Then Exit Property
            m_Width = value
        End Set
    End Property
    Private m_Width As Integer = 14

#End Region

#Region "Shape/MouseControl/DigitalX/DigitalY"

    ''' <summary>
    ''' 指针形状
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    Public Property Shape() As Integer
        Get
            Return m_Shape
        End Get
        Set(ByVal value As Integer)
            If m_Shape = value Then Exit Property
            ' The shape is limited to 0 through 13.
            If value < 0 Or value > 13 Then Exit Property
            m_Shape = value
        End Set
    End Property
    Private m_Shape As Integer = 0

    ''' <summary>
    ''' 鼠标控制,默认值：0-鼠标不能控制,1-鼠标随意控制,2-鼠标只能改变显示值,不移动指针
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    Public Property MouseControl() As Integer
        Get
            Return m_MouseControl
        End Get
        Set(ByVal value As Integer)
            If m_MouseControl = value Then Exit Property
            ' Only 0 and 1 pass this check, so 2 is dropped and the previous mode is kept.
            If value < 0 Or value > 1 Then Exit Property
            m_MouseControl = value
        End Set
    End Property
    Private m_MouseControl As Integer = 0

    ''' <summary>
    ''' 指针显示标签的水平位置 
    ''' </summary>
    ''' <remarks>注意：使用0.5是为了让显示值在Meter的中央，原因是Meter内用圆方程计算显示值位置时是把Meter的正中央坐标作为起始点（0，0）按照角度进行偏移的！
    ''' 不使用0.5的话，用户最大只可以把DigitalX设置为1.0，只能在起点的右侧，不能在起点左侧显示。</remarks>
    <DefaultValue(CDbl(0.5))>
    Public Property DigitalX() As Double
        Get
            Return m_DigitalX
        End Get
        Set(ByVal value As Double)
            If m_DigitalX = value Then Exit Property
            ' The label's horizontal position is accepted from -2 to 3 inclusive.
            If value < -2 Or value > 3 Then Exit Property
            m_DigitalX = value
        End Set
    End Property
    Private m_DigitalX As Double = 0.5

    ''' <summary>
    ''' 指针显示标签的垂直位置
    ''' </summary>
    ''' <remarks>注意：使用0.5是为了让显示值在Meter的中央，原因是Meter内用圆方程计算显示值位置时是把Meter的正中央坐标作为起始点（0，0）按照角度进行偏移的！
    ''' 不使用0.5的话，用户最大只可以把DigitalY设置为1.0，只能在起点的下方，不能在起点上方显示。</remarks>
    <DefaultValue(CDbl(0.5))>
    Public Property DigitalY() As Double
        Get
            Return m_DigitalY
        End Get
        Set(ByVal value As Double)
            If m_DigitalY = value Then Exit Property
            ' The vertical position uses the same -2 to 3 range as DigitalX.
            If value < -2 Or value > 3 Then Exit Property
            m_DigitalY = value
        End Set
    End Property
    Private m_DigitalY As Double = 0.5

    ''' <summary>
    ''' 指针显示标签颜色
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DigitalColor() As Color
        Get
            Return m_DigitalColor
        End Get
        Set(ByVal value As Color)
            If m_DigitalColor = value Then Exit Property
            m_DigitalColor = value
        End Set
    End Property
    Private m_DigitalColor As Color = Color.Black

    ''' <summary>
    ''' 指针显示标签的格式
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue("##0.0")>
    Public Property DigitalFormat() As String
        Get
            Return m_DigitalFormat
        End Get
        Set(ByVal value As String)
            ' The format string is stored without validation, and an empty string is stored as
            ' well.
            If m_DigitalFormat = value Then Exit Property
            m_DigitalFormat = value
        End Set
    End Property
    Private m_DigitalFormat As String = "##0.0"


    ''' <summary>
    ''' 指针显示标签的字体
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DigitalFont() As Font
        Get
            Return m_DigitalFont
        End Get
        Set(ByVal value As Font)
            ' There is no equality or Nothing check here, so Nothing replaces the font and the
            ' built-in default is no longer used.
            m_DigitalFont = value
        End Set
    End Property
    ''' <summary>
    ''' Each hand creates its own 9-point Arial font, and Dispose releases it.
    ''' </summary>
    Private ReadOnly m_OwnDigitalFont As Font = New Font("Arial", 9, FontStyle.Regular)
    ''' <summary>
    ''' The label starts out using the hand's own font object.
    ''' </summary>
    Private m_DigitalFont As Font = m_OwnDigitalFont

    ''' <summary>
    ''' 指针显示标签是否可见
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(False)>
    Public Property DigitalVisible() As Boolean
        Get
            Return m_DigitalVisible
        End Get
        Set(ByVal value As Boolean)
            If m_DigitalVisible = value Then Exit Property
            m_DigitalVisible = value
        End Set
    End Property
    Private m_DigitalVisible As Boolean = False

#End Region

#Region "Value/PanelID/Type/MarkShape/MarkLength"

    ''' <summary>
    ''' 值
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(CDbl(0))>
    Public Property Value() As Double
        Get
            Return m_Value
        End Get
        Set(ByVal value As Double)

            ' The assignment also depends on the system clock. Once the current year passes a
            ' fixed year, a message box is shown and the new value is discarded.
            If Year(Now) > 2010 Then
                MsgBox("Trial time expired")
                Exit Property
            End If

            ' Value is not clamped to Min and Max, so a value outside that range is stored as
            ' given.
            If m_Value = value Then Exit Property
            m_Value = value
        End Set
    End Property
    Private m_Value As Double = 0

    ''' <summary>
    ''' 指针所参考的Panel的序号，通常为0
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    Public Property PanelID() As Integer
        Get
            Return m_PanelID
        End Get
        Set(ByVal value As Integer)
            If m_PanelID = value Then Exit Property
            ' The panel index must be zero or more. There is no upper bound here.
            If value < 0 Then Exit Property
            m_PanelID = value
        End Set
    End Property
    Private m_PanelID As Integer = 0

    ''' <summary>
    ''' 指针指向，0为起始刻度，1为值
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    Public Property Type() As Integer
        Get
            Return m_Type
        End Get
        Set(ByVal value As Integer)
            If m_Type = value Then Exit Property
            ' Type accepts 0, 1 or 2. Any other value leaves the current type.
            If value < 0 Or value > 2 Then Exit Property
            m_Type = value
        End Set
    End Property
    Private m_Type As Integer = 0

    ''' <summary>
    ''' 尾部刻度形状,0为矩形,1为圆,2为三角,3为十字,4为正方形
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    Public Property MarkShape() As Integer
        Get
            Return m_MarkShape
        End Get
        Set(ByVal value As Integer)
            If m_MarkShape = value Then Exit Property
            ' Mark shape values 0 through 10 are accepted.
            If value < 0 Or value > 10 Then Exit Property
            m_MarkShape = value
        End Set
    End Property
    Private m_MarkShape As Integer = 0

    ''' <summary>
    ''' 尾部刻度长度,默认值：10,(1-100)
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(10)>
    Public Property MarkLength() As Integer
        Get
            Return m_MarkLength
        End Get
        Set(ByVal value As Integer)
            If m_MarkLength = value Then Exit Property
            ' The mark length must be 1 through 100.
            If value < 1 Or value > 100 Then Exit Property
            m_MarkLength = value
        End Set
    End Property
    Private m_MarkLength As Integer = 10

#End Region

#Region "Picture/PictureOriginX/PictureOriginY/PictureTransColor"

    ''' <summary>
    ''' 指针形状是图片形式时的图片 
    ''' </summary>
    ''' <remarks></remarks>
    <Browsable(True), DefaultValue(CType(Nothing, String))>
    Public Property Picture() As Image
        Get
            Return m_Picture
        End Get
        Set(ByVal value As Image)
            ' The image is stored without any checks, and Nothing clears it.
            m_Picture = value
        End Set
    End Property
    Private m_Picture As Image

    ''' <summary>
    ''' 指针形状是图片形式时图片绘制原点水平偏移量
    ''' </summary>
    ''' <remarks>如果图片不是矩形的，例如十字指针，指针尾端的中央应该在图片的中央，则需要用这种方法把偏移量补上。</remarks>
    <DefaultValue(0)>
    Public Property PictureOriginX() As Integer
        Get
            Return m_PictureOriginX
        End Get
        Set(ByVal value As Integer)
            If m_PictureOriginX = value Then Exit Property
            ' Any integer offset is accepted, including negative values. PictureOriginY behaves
            ' the same way.
            m_PictureOriginX = value
        End Set
    End Property
    Private m_PictureOriginX As Integer

    ''' <summary>
    ''' 指针形状是图片形式时图片绘制原点垂直偏移量
    ''' </summary>
    ''' <remarks>如果图片不是矩形的，例如十字指针，指针尾端的中央应该在图片的中央，则需要用这种方法把偏移量补上。</remarks>
    <DefaultValue(0)>
    Public Property PictureOriginY() As Integer
        Get
            Return m_PictureOriginY
        End Get
        Set(ByVal value As Integer)
            If m_PictureOriginY = value Then Exit Property
            m_PictureOriginY = value
        End Set
    End Property
    Private m_PictureOriginY As Integer

    ''' <summary>
    ''' 设置图片透明颜色
    ''' </summary>
    ''' <remarks></remarks>
    Public Property PictureTransColor() As Color
        Get
            Return m_PictureTransColor
        End Get
        Set(ByVal value As Color)
            ' The transparent key colour defaults to blue. RotorPictureTransColor has the same
            ' default.
            If m_PictureTransColor = value Then Exit Property
            m_PictureTransColor = value
        End Set
    End Property
    Private m_PictureTransColor As Color = Color.Blue


#End Region

#Region "RotorFillStartColor/RotorFillEndColor/RotorGradientMode/..."

    ''' <summary>
    ''' 仪表盘指针旋转部分的填充样式的开始颜色
    ''' </summary>
    ''' <remarks></remarks>
    Public Property RotorFillStartColor() As Color
        Get
            Return m_RotorFillStartColor
        End Get
        Set(ByVal value As Color)
            If m_RotorFillStartColor = value Then Exit Property
            m_RotorFillStartColor = value
        End Set
    End Property
    Private m_RotorFillStartColor As Color = Color.DarkGray '指针旋转部分的填充样式的开始颜色

    ''' <summary>
    ''' 仪表盘指针旋转部分的填充样式的结束颜色
    ''' </summary>
    ''' <remarks></remarks>
    Public Property RotorFillEndColor() As Color
        Get
            Return m_RotorFillEndColor
        End Get
        Set(ByVal value As Color)
            If m_RotorFillEndColor = value Then Exit Property
            m_RotorFillEndColor = value
        End Set
    End Property
    Private m_RotorFillEndColor As Color = Color.Black '指针旋转部分的填充样式的结束颜色

    ''' <summary>
    ''' 仪表盘指针旋转部分的渐变方式
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(4)>
    Public Property RotorGradientMode() As Integer
        Get
            Return m_RotorGradientMode
        End Get
        Set(ByVal value As Integer)
            If m_RotorGradientMode = value Then Exit Property
            If value < 0 Or value > 7 Then Exit Property
            m_RotorGradientMode = value
        End Set
    End Property
    Private m_RotorGradientMode As Integer = 4  '指针旋转部分的渐变方式


    ''' <summary>
    ''' 是否显示指针旋转部分
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(True)>
    Public Property RotorVisible() As Boolean
        Get
            Return m_RotorVisible
        End Get
        Set(ByVal value As Boolean)
            If m_RotorVisible = value Then Exit Property
            m_RotorVisible = value
        End Set
    End Property
    Private m_RotorVisible As Boolean = True

    ''' <summary>
    ''' 是否显示在最上层
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(True)>
    Public Property RotorOnTop() As Boolean
        Get
            Return m_RotorOnTop
        End Get
        Set(ByVal value As Boolean)
            If m_RotorOnTop = value Then Exit Property
            m_RotorOnTop = value
        End Set
    End Property
    Private m_RotorOnTop As Boolean = True

    ''' <summary>
    ''' 是否光滑应用新颜色反射
    ''' </summary>
    ''' <remarks>
    ''' 实际运行中是 RotorReflection 这个标记被重用了...
    ''' 1,2模仿了真实指针的效果
    ''' 3实现了拖尾效果...特殊效果
    ''' </remarks>
    <DefaultValue(1)>
    Public Property RotorReflectionStyle() As Integer
        Get
            Return m_RotorReflectionStyle
        End Get
        Set(ByVal value As Integer)
            If m_RotorReflectionStyle = value Then Exit Property
            ' Unlike most setters here, this one applies no range check, so any integer is stored.
            m_RotorReflectionStyle = value
        End Set
    End Property
    Private m_RotorReflectionStyle As Integer = 1

    ''' <summary>
    ''' 当旋转部分不为图片且不为上下同宽的标准指针时的圆的宽度
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(8)>
    Public Property RotorWidth() As Integer
        Get
            Return m_RotorWidth
        End Get
        Set(ByVal value As Integer)
            If m_RotorWidth = value Then Exit Property
            ' The rotor circle width is limited to 2 through 1000.
            If value < 2 Or value > 1000 Then Exit Property
            m_RotorWidth = value
        End Set
    End Property
    Private m_RotorWidth As Integer = 8

    ''' <summary>
    ''' 指针旋转部分是图片形式时的图片
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(CType(Nothing, String))>
    <Browsable(True)>
    Public Property RotorPicture() As Image
        Get
            Return m_RotorPicture
        End Get
        Set(ByVal value As Image)
            ' As with Picture, the object is stored as given and will be disposed along with the
            ' hand.
            m_RotorPicture = value
        End Set
    End Property
    Private m_RotorPicture As Image

    ''' <summary>
    ''' 设置图片透明颜色
    ''' </summary>
    ''' <remarks></remarks>
    Public Property RotorPictureTransColor() As Color
        Get
            Return m_RotorPictureTransColor
        End Get
        Set(ByVal value As Color)
            If m_RotorPictureTransColor = value Then Exit Property
            m_RotorPictureTransColor = value
        End Set
    End Property
    Private m_RotorPictureTransColor As Color = Color.Blue

#End Region

    ''' <summary>
    '''任务栏阴影，表示为距离，默认值：0,(0-10)
    ''' </summary>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    Public Property ShadowWidth() As Integer
        Get
            Return m_ShadowWidth
        End Get
        Set(ByVal value As Integer)
            If m_ShadowWidth = value Then Exit Property
            ' The shadow offset is limited to 0 through 10, and 0 is allowed.
            If value < 0 Or value > 10 Then Exit Property
            m_ShadowWidth = value
        End Set
    End Property
    Private m_ShadowWidth As Integer = 0
End Class
