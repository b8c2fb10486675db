Imports System.ComponentModel

Namespace Global.ZALVAREX.Win.OdometerComponent

    ' The names the demo screen writes; the numbers are the page's lists.

    ''' <summary>Gradient modes 0-None 1-LeftRight 2-TopBottom 3-Center 4-DiagonalLeft 5-DiagonalRight 6-HorizontalCenter 7-VerticalCenter.</summary>
    Public Enum LinearGradientMode
        Horizontal = 1
        Vertical = 2
        ForwardDiagonal = 4
    End Enum

    ''' <summary>Border modes 0-None 1-Simple 2-Edged.</summary>
    Public Enum OdometerBorderMode
        XP = 1
    End Enum

    ''' <summary>Digit styles 0-Flat 1..3 Raised 4..6 Lowed by that many pixels.</summary>
    Public Enum OdometerDigitStyleEnum
        LCD = 4
        LCD3 = 6
    End Enum

    ''' <summary>Wheel shapes 0-Rectangle 1-Ellipse 2-RoundRectangle.</summary>
    Public Enum WheelShape
        Convex = 2
    End Enum

    ''' <summary>
    ''' A counter of DigitNum wheels showing Value, the last Decimals wheels holding the decimals in
    ''' their own colours. As the value grows the last wheel rolls up towards the next digit, and a
    ''' wheel to its left rolls with it while every wheel to its right is rolling from 9 to 0, as
    ''' on a mechanical counter; with DecayEnabled off each wheel shows its whole digit. A negative
    ''' value shows a minus on the first wheel. An optional reset button after the wheels sets the
    ''' value to 0. Behind them are the background and the border ring; the glass effect goes on
    ''' top. With AutoRedraw off only cstRedrawDynamic and cstReset draw.
    ''' </summary>
    <Designer(GetType(Design.OdometerDesigner))> _
    <Editor(GetType(Design.OdometerComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
    <DefaultProperty("Value")> _
    Public Class Odometer
        Inherits UserControl

        Private components As System.ComponentModel.IContainer

        Private m_AutoRedraw As Boolean = True
        Private m_BackFillStartColor As Color = Color.Gray
        Private m_BackFillEndColor As Color = Color.Black
        Private m_BackGradientMode As LinearGradientMode = LinearGradientMode.Vertical
        Private m_BackPicture As Image = Nothing
        Private m_BorderColor As Color = SystemColors.Control
        Private m_BorderLight As Color = Color.White
        Private m_BorderShadow As Color = SystemColors.ControlDark
        Private m_BorderGradientMode As LinearGradientMode = LinearGradientMode.ForwardDiagonal
        Private m_BorderMode As OdometerBorderMode = 2
        Private m_BorderShape As Integer = 0
        Private m_BorderWidth As Integer = 0
        Private m_InLineWidth As Integer = 2
        Private m_InLineStyle As Integer = 2
        Private m_OutLineWidth As Integer = 2
        Private m_OutLineStyle As Integer = 1
        Private m_GraphicSmooth As Integer = 2
        Private m_Effect As Integer = 0
        Private m_DigitNum As Integer = 5
        Private m_DigitSeparation As Integer = 0
        Private m_DigitColor As Color = Color.Black
        Private m_DigitStyle As OdometerDigitStyleEnum = 0
        Private m_ResetButton As Boolean = False
        Private m_ResetButtonWidth As Integer = 20
        Private m_ResetColor As Color = Color.Red
        Private m_ResetPicture As Image = Nothing
        Private m_ResetPictureTransparent As Boolean = False
        Private m_ResetPictureTransColor As Color = Color.Blue
        Private m_Decimals As Integer = 1
        Private m_DecimalColor As Color = Color.White
        Private m_DecimalBackColor As Color = Color.Red
        Private m_Value As Double = 0
        Private m_DecayEnabled As Boolean = True
        Private m_WheelWidth As Integer = 20
        Private m_WheelHeight As Integer = 30
        Private m_WheelShape As WheelShape = 0
        Private m_WheelFillStartColor As Color = Color.White
        Private m_WheelFillEndColor As Color = Color.Gray
        Private m_WheelGradientMode As LinearGradientMode = LinearGradientMode.Vertical
        Private m_WheelPicture As Image = Nothing
        Private m_WheelPictureTransparent As Boolean = False
        Private m_WheelPictureTransColor As Color = Color.Blue
        Private m_WheelBorderWidth As Integer = 1
        Private m_WheelBorderColor As Color = Color.Black
        Private m_WheelShadowWidth As Integer = 0

        ' The static layer (background and border) and the whole frame.
        Private mi_StaticImage As Bitmap
        Private m_Image As Bitmap

        Public Sub New()
            MyBase.New()
            components = New System.ComponentModel.Container()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Me.Size = New Size(120, 40)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If components IsNot Nothing Then components.Dispose()
                If mi_StaticImage IsNot Nothing Then mi_StaticImage.Dispose()
                If m_Image IsNot Nothing Then m_Image.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

#Region "Properties"

        ''' <summary>When True each property set redraws the control; when False only cstRedrawDynamic and cstReset do.</summary>
        <DefaultValue(True)> _
        Public Property AutoRedraw() As Boolean
            Get
                Return m_AutoRedraw
            End Get
            Set(ByVal Value As Boolean)
                If m_AutoRedraw = Value Then Exit Property
                m_AutoRedraw = Value
                If Value Then DrawGraph()
            End Set
        End Property

        Public Property BackFillStartColor() As Color
            Get
                Return m_BackFillStartColor
            End Get
            Set(ByVal Value As Color)
                m_BackFillStartColor = Value
                Changed()
            End Set
        End Property

        Public Property BackFillEndColor() As Color
            Get
                Return m_BackFillEndColor
            End Get
            Set(ByVal Value As Color)
                m_BackFillEndColor = Value
                Changed()
            End Set
        End Property

        <DefaultValue(GetType(LinearGradientMode), "2")> _
        Public Property BackGradientMode() As LinearGradientMode
            Get
                Return m_BackGradientMode
            End Get
            Set(ByVal Value As LinearGradientMode)
                If Value < 0 Or Value > 7 Then Exit Property
                m_BackGradientMode = Value
                Changed()
            End Set
        End Property

        ''' <summary>A picture stretched over the background inside the border.</summary>
        <DefaultValue(CStr(Nothing))> _
        Public Property BackPicture() As Image
            Get
                Return m_BackPicture
            End Get
            Set(ByVal Value As Image)
                m_BackPicture = Value
                Changed()
            End Set
        End Property

        Public Property BorderColor() As Color
            Get
                Return m_BorderColor
            End Get
            Set(ByVal Value As Color)
                m_BorderColor = Value
                Changed()
            End Set
        End Property

        Public Property BorderLight() As Color
            Get
                Return m_BorderLight
            End Get
            Set(ByVal Value As Color)
                m_BorderLight = Value
                Changed()
            End Set
        End Property

        Public Property BorderShadow() As Color
            Get
                Return m_BorderShadow
            End Get
            Set(ByVal Value As Color)
                m_BorderShadow = Value
                Changed()
            End Set
        End Property

        <DefaultValue(GetType(LinearGradientMode), "4")> _
        Public Property BorderGradientMode() As LinearGradientMode
            Get
                Return m_BorderGradientMode
            End Get
            Set(ByVal Value As LinearGradientMode)
                If Value < 0 Or Value > 7 Then Exit Property
                m_BorderGradientMode = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-None: no ring, 1-Simple: the ring in BorderColor, 2-Edged: a gradient from BorderLight to BorderShadow.</summary>
        <DefaultValue(GetType(OdometerBorderMode), "2")> _
        Public Property BorderMode() As OdometerBorderMode
            Get
                Return m_BorderMode
            End Get
            Set(ByVal Value As OdometerBorderMode)
                If Value < 0 Or Value > 2 Then Exit Property
                m_BorderMode = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-Rectangle 1-Circular 2-RoundRectangle.</summary>
        <DefaultValue(0)> _
        Public Property BorderShape() As Integer
            Get
                Return m_BorderShape
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 2 Then Exit Property
                m_BorderShape = Value
                Changed()
            End Set
        End Property

        ''' <summary>The width of the ring between the outline and the inline.</summary>
        <DefaultValue(0)> _
        Public Property BorderWidth() As Integer
            Get
                Return m_BorderWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Then Exit Property
                m_BorderWidth = Value
                Changed()
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property InLineWidth() As Integer
            Get
                Return m_InLineWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Then Exit Property
                m_InLineWidth = Value
                Changed()
            End Set
        End Property

        ''' <summary>1-Raised 2-Lowed.</summary>
        <DefaultValue(2)> _
        Public Property InLineStyle() As Integer
            Get
                Return m_InLineStyle
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 2 Then Exit Property
                m_InLineStyle = Value
                Changed()
            End Set
        End Property

        <DefaultValue(2)> _
        Public Property OutLineWidth() As Integer
            Get
                Return m_OutLineWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Then Exit Property
                m_OutLineWidth = Value
                Changed()
            End Set
        End Property

        ''' <summary>1-Raised 2-Lowed.</summary>
        <DefaultValue(1)> _
        Public Property OutLineStyle() As Integer
            Get
                Return m_OutLineStyle
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Or Value > 2 Then Exit Property
                m_OutLineStyle = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-HighSpeed 1-Default 2-AntiAlias.</summary>
        <DefaultValue(2)> _
        Public Property GraphicSmooth() As Integer
            Get
                Return m_GraphicSmooth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 2 Then Exit Property
                m_GraphicSmooth = Value
                Changed()
            End Set
        End Property

        ''' <summary>0-None 1-Glass: a sheen over the wheels.</summary>
        <DefaultValue(0)> _
        Public Property Effect() As Integer
            Get
                Return m_Effect
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 1 Then Exit Property
                m_Effect = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>The number of wheels, the decimal ones included.</summary>
        <DefaultValue(5)> _
        Public Property DigitNum() As Integer
            Get
                Return m_DigitNum
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Then Exit Property
                m_DigitNum = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>The gap between two wheels, and between the last wheel and the reset button.</summary>
        <DefaultValue(0)> _
        Public Property DigitSeparation() As Integer
            Get
                Return m_DigitSeparation
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Then Exit Property
                m_DigitSeparation = Value
                ChangedDynamic()
            End Set
        End Property

        Public Property DigitColor() As Color
            Get
                Return m_DigitColor
            End Get
            Set(ByVal Value As Color)
                m_DigitColor = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>0-Flat 1..3 Raised 4..6 Lowed, in the control's Font.</summary>
        <DefaultValue(GetType(OdometerDigitStyleEnum), "0")> _
        Public Property DigitStyle() As OdometerDigitStyleEnum
            Get
                Return m_DigitStyle
            End Get
            Set(ByVal Value As OdometerDigitStyleEnum)
                If Value < 0 Or Value > 6 Then Exit Property
                m_DigitStyle = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>Shows a button after the wheels; a click on it sets the value to 0.</summary>
        <DefaultValue(False)> _
        Public Property ResetButton() As Boolean
            Get
                Return m_ResetButton
            End Get
            Set(ByVal Value As Boolean)
                m_ResetButton = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(20)> _
        Public Property ResetButtonWidth() As Integer
            Get
                Return m_ResetButtonWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Then Exit Property
                m_ResetButtonWidth = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>The button's colour, drawn when it has no picture.</summary>
        Public Property ResetColor() As Color
            Get
                Return m_ResetColor
            End Get
            Set(ByVal Value As Color)
                m_ResetColor = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(CStr(Nothing))> _
        Public Property ResetPicture() As Image
            Get
                Return m_ResetPicture
            End Get
            Set(ByVal Value As Image)
                m_ResetPicture = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property ResetPictureTransparent() As Boolean
            Get
                Return m_ResetPictureTransparent
            End Get
            Set(ByVal Value As Boolean)
                m_ResetPictureTransparent = Value
                ChangedDynamic()
            End Set
        End Property

        Public Property ResetPictureTransColor() As Color
            Get
                Return m_ResetPictureTransColor
            End Get
            Set(ByVal Value As Color)
                m_ResetPictureTransColor = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>How many of the last wheels hold decimals.</summary>
        <DefaultValue(1)> _
        Public Property Decimals() As Integer
            Get
                Return m_Decimals
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Or Value > 10 Then Exit Property
                m_Decimals = Value
                ChangedDynamic()
            End Set
        End Property

        Public Property DecimalColor() As Color
            Get
                Return m_DecimalColor
            End Get
            Set(ByVal Value As Color)
                m_DecimalColor = Value
                ChangedDynamic()
            End Set
        End Property

        Public Property DecimalBackColor() As Color
            Get
                Return m_DecimalBackColor
            End Get
            Set(ByVal Value As Color)
                m_DecimalBackColor = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(0.0R)> _
        Public Property Value() As Double
            Get
                Return m_Value
            End Get
            Set(ByVal Value As Double)
                m_Value = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>When True the wheels roll between digits with the value; when False each shows its whole digit.</summary>
        <DefaultValue(True)> _
        Public Property DecayEnabled() As Boolean
            Get
                Return m_DecayEnabled
            End Get
            Set(ByVal Value As Boolean)
                m_DecayEnabled = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(20)> _
        Public Property WheelWidth() As Integer
            Get
                Return m_WheelWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Then Exit Property
                m_WheelWidth = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(30)> _
        Public Property WheelHeight() As Integer
            Get
                Return m_WheelHeight
            End Get
            Set(ByVal Value As Integer)
                If Value < 1 Then Exit Property
                m_WheelHeight = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(GetType(WheelShape), "0")> _
        Public Property WheelShape() As WheelShape
            Get
                Return m_WheelShape
            End Get
            Set(ByVal Value As WheelShape)
                If Value < 0 Or Value > 2 Then Exit Property
                m_WheelShape = Value
                ChangedDynamic()
            End Set
        End Property

        Public Property WheelFillStartColor() As Color
            Get
                Return m_WheelFillStartColor
            End Get
            Set(ByVal Value As Color)
                m_WheelFillStartColor = Value
                ChangedDynamic()
            End Set
        End Property

        Public Property WheelFillEndColor() As Color
            Get
                Return m_WheelFillEndColor
            End Get
            Set(ByVal Value As Color)
                m_WheelFillEndColor = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(GetType(LinearGradientMode), "2")> _
        Public Property WheelGradientMode() As LinearGradientMode
            Get
                Return m_WheelGradientMode
            End Get
            Set(ByVal Value As LinearGradientMode)
                If Value < 0 Or Value > 7 Then Exit Property
                m_WheelGradientMode = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>A picture drawn on each wheel instead of the fill.</summary>
        <DefaultValue(CStr(Nothing))> _
        Public Property WheelPicture() As Image
            Get
                Return m_WheelPicture
            End Get
            Set(ByVal Value As Image)
                m_WheelPicture = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(False)> _
        Public Property WheelPictureTransparent() As Boolean
            Get
                Return m_WheelPictureTransparent
            End Get
            Set(ByVal Value As Boolean)
                m_WheelPictureTransparent = Value
                ChangedDynamic()
            End Set
        End Property

        Public Property WheelPictureTransColor() As Color
            Get
                Return m_WheelPictureTransColor
            End Get
            Set(ByVal Value As Color)
                m_WheelPictureTransColor = Value
                ChangedDynamic()
            End Set
        End Property

        <DefaultValue(1)> _
        Public Property WheelBorderWidth() As Integer
            Get
                Return m_WheelBorderWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Then Exit Property
                m_WheelBorderWidth = Value
                ChangedDynamic()
            End Set
        End Property

        Public Property WheelBorderColor() As Color
            Get
                Return m_WheelBorderColor
            End Get
            Set(ByVal Value As Color)
                m_WheelBorderColor = Value
                ChangedDynamic()
            End Set
        End Property

        ''' <summary>A shadow this many pixels down and right of each wheel.</summary>
        <DefaultValue(0)> _
        Public Property WheelShadowWidth() As Integer
            Get
                Return m_WheelShadowWidth
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 Then Exit Property
                m_WheelShadowWidth = Value
                ChangedDynamic()
            End Set
        End Property

#End Region

#Region "Redraw"

        ''' <summary>Sets the value to 0 and draws the wheels again.</summary>
        Public Sub cstReset()
            m_Value = 0
            cstRedrawDynamic()
        End Sub

        ''' <summary>Draws the wheels, the reset button and the glass effect again over the static layer.</summary>
        Public Sub cstRedrawDynamic()
            If mi_StaticImage Is Nothing OrElse mi_StaticImage.Size <> Me.ClientSize Then DrawStatic()
            If mi_StaticImage Is Nothing Then Exit Sub
            If m_Image Is Nothing OrElse m_Image.Size <> mi_StaticImage.Size Then
                If m_Image IsNot Nothing Then m_Image.Dispose()
                m_Image = New Bitmap(mi_StaticImage.Width, mi_StaticImage.Height)
            End If
            Using g As Graphics = Graphics.FromImage(m_Image)
                g.DrawImageUnscaled(mi_StaticImage, 0, 0)
                SetSmoothing(g, m_GraphicSmooth)
                DrawWheels(g)
                If m_ResetButton Then DrawResetButton(g)
                If m_Effect = 1 Then
                    Using inner As Drawing2D.GraphicsPath = InnerPath()
                        DrawGlassEffect(g, inner)
                    End Using
                End If
            End Using
            Invalidate()
        End Sub

        Private Sub DrawGraph()
            DrawStatic()
            cstRedrawDynamic()
        End Sub

        Private Sub Changed()
            If m_AutoRedraw Then DrawGraph()
        End Sub

        Private Sub ChangedDynamic()
            If m_AutoRedraw Then cstRedrawDynamic()
        End Sub

        ''' <summary>The ring's width: the outline, and when there is a border the border and the inline.</summary>
        Private Function BorderInset() As Integer
            If m_BorderMode = 0 Then Return m_OutLineWidth
            Return m_OutLineWidth + m_BorderWidth + m_InLineWidth
        End Function

        Private Function InnerPath() As Drawing2D.GraphicsPath
            Dim w As Integer = BorderInset()
            Return GetShapePath(m_BorderShape, New RectangleF(w, w, Math.Max(1, ClientSize.Width - 2 * w), Math.Max(1, ClientSize.Height - 2 * w)))
        End Function

        Private Sub DrawStatic()
            If ClientSize.Width < 1 OrElse ClientSize.Height < 1 Then Exit Sub
            If mi_StaticImage IsNot Nothing Then mi_StaticImage.Dispose()
            mi_StaticImage = New Bitmap(ClientSize.Width, ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(mi_StaticImage)
                SetSmoothing(g, m_GraphicSmooth)
                g.Clear(Me.BackColor)
                Using inner As Drawing2D.GraphicsPath = InnerPath()
                    DrawBackground(g, inner, m_BackFillStartColor, m_BackFillEndColor, m_BackGradientMode, m_BackPicture)
                End Using
                DrawBorder(g, New RectangleF(0, 0, ClientSize.Width, ClientSize.Height), m_BorderShape, m_BorderMode, m_BorderGradientMode, m_BorderColor, m_BorderLight, m_BorderShadow, BorderInset(), m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth).Dispose()
            End Using
        End Sub

#End Region

#Region "Wheels"

        ''' <summary>The wheels and the reset button sit in one row, centred inside the border.</summary>
        Private Function WheelRect(ByVal Index As Integer) As Rectangle
            Dim total As Integer = m_DigitNum * (m_WheelWidth + m_DigitSeparation) - m_DigitSeparation
            If m_ResetButton Then total += m_DigitSeparation + m_ResetButtonWidth
            Dim x As Integer = (ClientSize.Width - total) \ 2 + Index * (m_WheelWidth + m_DigitSeparation)
            Return New Rectangle(x, (ClientSize.Height - m_WheelHeight) \ 2, m_WheelWidth, m_WheelHeight)
        End Function

        Private Function ResetRect() As Rectangle
            Dim rc As Rectangle = WheelRect(m_DigitNum)
            Return New Rectangle(rc.X, rc.Y, m_ResetButtonWidth, rc.Height)
        End Function

        ''' <summary>
        ''' The position of each wheel, 0 for the leftmost: its digit, plus the part of the way it
        ''' has rolled towards the next digit. The value is counted in units of the last decimal;
        ''' the last wheel rolls with the fraction of that count, and a wheel rolls with it while
        ''' all the wheels to its right show 9. Each position is given as digit + fraction.
        ''' </summary>
        Private Function WheelPositions() As Double()
            Dim pos(m_DigitNum - 1) As Double
            Dim count As Double = Math.Round(Math.Abs(m_Value) * 10 ^ m_Decimals, 6)
            Dim whole As Double = Math.Floor(count)
            Dim roll As Double = If(m_DecayEnabled, count - whole, 0)
            For j As Integer = 0 To m_DigitNum - 1
                Dim digit As Double = Math.Floor(whole / 10 ^ j) Mod 10
                ' The wheels to the right all read 9 when the count below this wheel is 10^j - 1.
                Dim rolling As Boolean = (j = 0) OrElse (whole Mod 10 ^ j = 10 ^ j - 1)
                pos(m_DigitNum - 1 - j) = digit + If(rolling, roll, 0)
            Next
            Return pos
        End Function

        Private Sub DrawWheels(ByVal g As Graphics)
            Dim pos() As Double = WheelPositions()
            For i As Integer = 0 To m_DigitNum - 1
                Dim rc As Rectangle = WheelRect(i)
                Dim isDecimal As Boolean = i >= m_DigitNum - m_Decimals
                Using path As Drawing2D.GraphicsPath = GetShapePath(m_WheelShape, rc)
                    If m_WheelShadowWidth > 0 Then
                        Using sh As Drawing2D.GraphicsPath = GetShapePath(m_WheelShape, New RectangleF(rc.X + m_WheelShadowWidth, rc.Y + m_WheelShadowWidth, rc.Width, rc.Height))
                            DrawGradientPath(g, sh, sh.GetBounds(), Color.FromArgb(96, Color.Black), Color.Empty, 0)
                        End Using
                    End If
                    If isDecimal Then
                        DrawGradientPath(g, path, rc, m_DecimalBackColor, Color.Empty, 0)
                    ElseIf m_WheelPicture IsNot Nothing Then
                        DrawPicture(g, m_WheelPicture, rc, True, m_WheelPictureTransparent, m_WheelPictureTransColor)
                    Else
                        DrawGradientPath(g, path, rc, m_WheelFillStartColor, m_WheelFillEndColor, m_WheelGradientMode)
                    End If
                    ' The digit rolls up: the present one leaves at the top as the next comes in
                    ' from below.
                    Dim state As Drawing2D.GraphicsState = g.Save()
                    g.SetClip(path, Drawing2D.CombineMode.Intersect)
                    Dim textColor As Color = If(isDecimal, m_DecimalColor, m_DigitColor)
                    If i = 0 AndAlso m_Value < 0 Then
                        Draw3DText(g, "-", Me.Font, rc, textColor, 4, m_DigitStyle, 0, Color.Empty)
                    Else
                        Dim digit As Integer = CInt(Math.Floor(pos(i)))
                        Dim shift As Single = CSng((pos(i) - digit) * rc.Height)
                        Draw3DText(g, CStr(digit), Me.Font, New RectangleF(rc.X, rc.Y - shift, rc.Width, rc.Height), textColor, 4, m_DigitStyle, 0, Color.Empty)
                        If shift > 0 Then Draw3DText(g, CStr((digit + 1) Mod 10), Me.Font, New RectangleF(rc.X, rc.Bottom - shift, rc.Width, rc.Height), textColor, 4, m_DigitStyle, 0, Color.Empty)
                    End If
                    g.Restore(state)
                    If m_WheelBorderWidth > 0 Then
                        Using pen As New Pen(m_WheelBorderColor, m_WheelBorderWidth)
                            g.DrawPath(pen, path)
                        End Using
                    End If
                End Using
            Next
        End Sub

        Private Sub DrawResetButton(ByVal g As Graphics)
            Dim rc As Rectangle = ResetRect()
            If m_ResetPicture IsNot Nothing Then
                DrawPicture(g, m_ResetPicture, rc, True, m_ResetPictureTransparent, m_ResetPictureTransColor)
            Else
                Using path As Drawing2D.GraphicsPath = GetShapePath(2, rc)
                    DrawGradientPath(g, path, rc, ControlPaint.Light(m_ResetColor), m_ResetColor, LinearGradientMode.Vertical)
                    If m_WheelBorderWidth > 0 Then
                        Using pen As New Pen(m_WheelBorderColor, m_WheelBorderWidth)
                            g.DrawPath(pen, path)
                        End Using
                    End If
                End Using
            End If
        End Sub

        ''' <summary>A click on the reset button sets the value to 0.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If m_ResetButton AndAlso e.Button = MouseButtons.Left AndAlso ResetRect().Contains(e.X, e.Y) Then cstReset()
        End Sub

#End Region

#Region "Painting"

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If m_Image Is Nothing OrElse m_Image.Size <> Me.ClientSize Then DrawGraph()
            If m_Image IsNot Nothing Then e.Graphics.DrawImageUnscaled(m_Image, 0, 0)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            ' The frame covers the whole control; only the designer gets the default background.
            If Me.DesignMode Then MyBase.OnPaintBackground(e)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            DrawGraph()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            ChangedDynamic()
        End Sub

        Protected Overrides Sub OnBackColorChanged(ByVal e As EventArgs)
            MyBase.OnBackColorChanged(e)
            Changed()
        End Sub

#End Region

    End Class

End Namespace
