Imports System.ComponentModel

''' <summary>
''' A row or column of LEDs. Each LedItem is drawn in the shape, colours or pictures of its
''' LedStyleItem, lit or unlit as Value says: in value mode the first Value LEDs are lit (a bar),
''' in binary mode bit i of Value lights LED i. Behind them are the background and the border
''' ring (outline, border, inline), with the captions over them; the glass effect goes on top.
''' The picture is built in two layers, as Trend does: the static one (background, border,
''' captions) and the LEDs over it. With AutoRedraw off only cstRedraw and cstRedrawDynamic draw.
''' </summary>
<Designer(GetType(Design.LedDesigner))> _
<Editor(GetType(Design.LedComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
<DefaultEvent("cstValueChanged")> _
<DefaultProperty("Value")> _
Public Class Led
    Inherits UserControl

#Region "Enums"
    ' The names are those the C# demo writes; the numbers are the page's lists.

    ''' <summary>Gradient modes 0-None .. 7-VerticalCenter.</summary>
    Public Enum BackGradientEnum
        None = 0
        FromLeft = 6
    End Enum

    ''' <summary>Border modes 0-None 1-Simple 2-Edged.</summary>
    Public Enum BorderModeEnum
        Flat = 0
    End Enum

    ''' <summary>0-Forward (left to right, top to bottom), 1-Backward.</summary>
    Public Enum LedDirectEnum
        Positive = 1
    End Enum

    ''' <summary>0-Horizontal 1-Vertical.</summary>
    Public Enum LedOrientationEnum
        Vertical = 1
    End Enum

    ''' <summary>Line styles 1-Raised 2-Lowed.</summary>
    Public Enum LedViewStyleEnum
        Deposit = 1
    End Enum

    ''' <summary>Mouse control 0-Off 1-a click switches the LED under the mouse.</summary>
    Public Enum SwitchEnum
        OnClickOn = 1
    End Enum

    ''' <summary>0-Value (the first Value LEDs are lit) 1-BitWise (bit i lights LED i).</summary>
    Public Enum ValueModeEnum
        InBinary = 1
    End Enum

#End Region

    ''' <summary>Raised when Value changes, by code or by a click.</summary>
    Public Event cstValueChanged()

    Private components As System.ComponentModel.IContainer

    Private m_AutoRedraw As Boolean = True
    Private m_BackFillStartColor As Color = Color.Gray
    Private m_BackFillEndColor As Color = Color.Black
    Private m_BackGradientMode As BackGradientEnum = 2
    Private m_BackPicture As Image = Nothing
    Private m_BorderColor As Color = SystemColors.Control
    Private m_BorderLight As Color = Color.White
    Private m_BorderShadow As Color = SystemColors.ControlDark
    Private m_BorderGradientMode As BackGradientEnum = 4
    Private m_BorderMode As BorderModeEnum = 2
    Private m_BorderShape As Integer = 0
    Private m_BorderWidth As Integer = 0
    Private m_InLineWidth As Integer = 2
    Private m_InLineStyle As LedViewStyleEnum = 2
    Private m_OutLineWidth As Integer = 2
    Private m_OutLineStyle As Drawing2D.DashStyle = 1
    Private m_GraphicSmooth As CSTPainter.GraphicSmooth = 2
    Private m_Effect As LedEffect = LedEffect.Default
    Private m_Orientation As LedOrientationEnum = 0
    Private m_Direction As LedDirectEnum = 0
    Private m_ValueMode As ValueModeEnum = 0
    Private m_MouseControl As SwitchEnum = 0
    Private m_SizeMode As Integer = 0
    Private m_PosX As Integer = 1
    Private m_PosY As Integer = 1
    Private m_LedWidth As Integer = 24
    Private m_LedHeight As Integer = 18
    Private m_LedSeparation As Integer = 3
    Private m_Value As Integer = 0
    Private m_Leds As New LedItemCollection
    Private m_LedStyles As New LedStyleItemCollection
    Private m_Captions As New CaptionItemCollection

    ' The static layer and the whole frame.
    Private mi_StaticImage As Bitmap
    Private m_Image As Bitmap
    ' Drawn for an LED whose style ID names no style: a new style's red and black.
    Private mi_DefaultStyle As New LedStyleItem

    Public Sub New()
        MyBase.New()
        components = New System.ComponentModel.Container()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Me.Size = New Size(120, 30)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then components.Dispose()
            If mi_StaticImage IsNot Nothing Then mi_StaticImage.Dispose()
            If m_Image IsNot Nothing Then m_Image.Dispose()
            mi_DefaultStyle.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Properties"

    ''' <summary>When True each property set redraws the control; when False only cstRedraw and cstRedrawDynamic do.</summary>
    <DefaultValue(True)> _
    Public Property AutoRedraw() As Boolean
        Get
            Return m_AutoRedraw
        End Get
        Set(ByVal Value As Boolean)
            If m_AutoRedraw = Value Then Exit Property
            m_AutoRedraw = Value
            If Value Then cstRedraw()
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

    <DefaultValue(GetType(BackGradientEnum), "2")> _
    Public Property BackGradientMode() As BackGradientEnum
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As BackGradientEnum)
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

    <DefaultValue(GetType(BackGradientEnum), "4")> _
    Public Property BorderGradientMode() As BackGradientEnum
        Get
            Return m_BorderGradientMode
        End Get
        Set(ByVal Value As BackGradientEnum)
            If Value < 0 Or Value > 7 Then Exit Property
            m_BorderGradientMode = Value
            Changed()
        End Set
    End Property

    ''' <summary>0-None: no ring, 1-Simple: the ring in BorderColor, 2-Edged: a gradient from BorderLight to BorderShadow.</summary>
    <DefaultValue(GetType(BorderModeEnum), "2")> _
    Public Property BorderMode() As BorderModeEnum
        Get
            Return m_BorderMode
        End Get
        Set(ByVal Value As BorderModeEnum)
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
    <DefaultValue(GetType(LedViewStyleEnum), "2")> _
    Public Property InLineStyle() As LedViewStyleEnum
        Get
            Return m_InLineStyle
        End Get
        Set(ByVal Value As LedViewStyleEnum)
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

    ''' <summary>1-Raised 2-Lowed (the C# demo writes these numbers as DashStyle values).</summary>
    <DefaultValue(GetType(Drawing2D.DashStyle), "1")> _
    Public Property OutLineStyle() As Drawing2D.DashStyle
        Get
            Return m_OutLineStyle
        End Get
        Set(ByVal Value As Drawing2D.DashStyle)
            If Value < 1 Or Value > 2 Then Exit Property
            m_OutLineStyle = Value
            Changed()
        End Set
    End Property

    ''' <summary>0-HighSpeed 1-Default 2-AntiAlias.</summary>
    <DefaultValue(GetType(CSTPainter.GraphicSmooth), "2")> _
    Public Property GraphicSmooth() As CSTPainter.GraphicSmooth
        Get
            Return m_GraphicSmooth
        End Get
        Set(ByVal Value As CSTPainter.GraphicSmooth)
            If Value < 0 Or Value > 2 Then Exit Property
            m_GraphicSmooth = Value
            Changed()
        End Set
    End Property

    ''' <summary>0-None 1-Glass: a sheen over the LEDs, drawn with them.</summary>
    <DefaultValue(GetType(LedEffect), "Default")> _
    Public Property Effect() As LedEffect
        Get
            Return m_Effect
        End Get
        Set(ByVal Value As LedEffect)
            If Value < 0 Or Value > 1 Then Exit Property
            m_Effect = Value
            ChangedDynamic()
        End Set
    End Property

    <DefaultValue(GetType(LedOrientationEnum), "0")> _
    Public Property Orientation() As LedOrientationEnum
        Get
            Return m_Orientation
        End Get
        Set(ByVal Value As LedOrientationEnum)
            If Value < 0 Or Value > 1 Then Exit Property
            m_Orientation = Value
            LedsMoved()
        End Set
    End Property

    <DefaultValue(GetType(LedDirectEnum), "0")> _
    Public Property Direction() As LedDirectEnum
        Get
            Return m_Direction
        End Get
        Set(ByVal Value As LedDirectEnum)
            If Value < 0 Or Value > 1 Then Exit Property
            m_Direction = Value
            ChangedDynamic()
        End Set
    End Property

    <DefaultValue(GetType(ValueModeEnum), "0")> _
    Public Property ValueMode() As ValueModeEnum
        Get
            Return m_ValueMode
        End Get
        Set(ByVal Value As ValueModeEnum)
            If Value < 0 Or Value > 1 Then Exit Property
            m_ValueMode = Value
            ChangedDynamic()
        End Set
    End Property

    <DefaultValue(GetType(SwitchEnum), "0")> _
    Public Property MouseControl() As SwitchEnum
        Get
            Return m_MouseControl
        End Get
        Set(ByVal Value As SwitchEnum)
            If Value < 0 Or Value > 1 Then Exit Property
            m_MouseControl = Value
        End Set
    End Property

    ''' <summary>0-None; 1-LED: the LEDs are sized to fill the control; 2-Control: the control is sized to hold the LEDs.</summary>
    <DefaultValue(0)> _
    Public Property SizeMode() As Integer
        Get
            Return m_SizeMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_SizeMode = Value
            LedsMoved()
        End Set
    End Property

    ''' <summary>Where the first LED starts, from the inner edge of the border.</summary>
    <DefaultValue(1)> _
    Public Property PosX() As Integer
        Get
            Return m_PosX
        End Get
        Set(ByVal Value As Integer)
            m_PosX = Value
            LedsMoved()
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property PosY() As Integer
        Get
            Return m_PosY
        End Get
        Set(ByVal Value As Integer)
            m_PosY = Value
            LedsMoved()
        End Set
    End Property

    <DefaultValue(24)> _
    Public Property LedWidth() As Integer
        Get
            Return m_LedWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Then Exit Property
            m_LedWidth = Value
            LedsMoved()
        End Set
    End Property

    <DefaultValue(18)> _
    Public Property LedHeight() As Integer
        Get
            Return m_LedHeight
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Then Exit Property
            m_LedHeight = Value
            LedsMoved()
        End Set
    End Property

    <DefaultValue(3)> _
    Public Property LedSeparation() As Integer
        Get
            Return m_LedSeparation
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then Exit Property
            m_LedSeparation = Value
            LedsMoved()
        End Set
    End Property

    ''' <summary>In value mode the number of lit LEDs; in binary mode bit i lights LED i.</summary>
    <DefaultValue(0)> _
    Public Property Value() As Integer
        Get
            Return m_Value
        End Get
        Set(ByVal Value As Integer)
            If m_Value = Value Then Exit Property
            m_Value = Value
            ChangedDynamic()
            RaiseEvent cstValueChanged()
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Leds() As LedItemCollection
        Get
            Return m_Leds
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LedStyles() As LedStyleItemCollection
        Get
            Return m_LedStyles
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Captions() As CaptionItemCollection
        Get
            Return m_Captions
        End Get
    End Property

#End Region

#Region "Redraw"

    ''' <summary>Draws the whole control again: background, border, captions, then the LEDs.</summary>
    Public Sub cstRedraw()
        If m_SizeMode = 2 Then FitControl()
        DrawStatic()
        cstRedrawDynamic()
    End Sub

    ''' <summary>Draws the LEDs (and the glass effect) again over the static layer kept from the last cstRedraw.</summary>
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
            For i As Integer = 0 To m_Leds.Count - 1
                DrawLed(g, i)
            Next
            If m_Effect = LedEffect.Glass Then
                Using inner As Drawing2D.GraphicsPath = InnerPath()
                    DrawGlassEffect(g, inner)
                End Using
            End If
        End Using
        Invalidate()
    End Sub

    Private Sub Changed()
        If m_AutoRedraw Then cstRedraw()
    End Sub

    Private Sub ChangedDynamic()
        If m_AutoRedraw Then cstRedrawDynamic()
    End Sub

    Private Sub LedsMoved()
        If m_SizeMode = 2 Then FitControl()
        ChangedDynamic()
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
            PrintCaptions(g, m_Captions)
        End Using
    End Sub

#End Region

#Region "LEDs"

    ''' <summary>Whether LED Index is lit for the present Value and ValueMode.</summary>
    Private Function IsLedOn(ByVal Index As Integer) As Boolean
        If m_ValueMode = ValueModeEnum.InBinary Then
            If Index < 0 Or Index > 31 Then Return False
            Return (m_Value And (1 << Index)) <> 0
        End If
        Return Index < m_Value
    End Function

    ''' <summary>
    ''' The rectangle of LED Index: LedWidth by LedHeight, LedSeparation apart along the
    ''' orientation, from PosX, PosY inside the border; backward counts from the far end. In SizeMode
    ''' 1 the LEDs share out the room inside the border instead.
    ''' </summary>
    Private Function LedRect(ByVal Index As Integer) As RectangleF
        Dim inset As Integer = BorderInset()
        Dim w As Single = m_LedWidth, h As Single = m_LedHeight
        Dim n As Integer = Math.Max(1, m_Leds.Count)
        If m_SizeMode = 1 Then
            Dim aw As Single = ClientSize.Width - 2 * (inset + m_PosX), ah As Single = ClientSize.Height - 2 * (inset + m_PosY)
            If m_Orientation = 0 Then
                w = (aw - (n - 1) * m_LedSeparation) / n : h = ah
            Else
                w = aw : h = (ah - (n - 1) * m_LedSeparation) / n
            End If
        End If
        Dim x As Single = inset + m_PosX, y As Single = inset + m_PosY
        If m_Orientation = 0 Then
            x += Index * (w + m_LedSeparation)
            If m_Direction = 1 Then x = ClientSize.Width - x - w
        Else
            y += Index * (h + m_LedSeparation)
            If m_Direction = 1 Then y = ClientSize.Height - y - h
        End If
        Return New RectangleF(x, y, Math.Max(1, w), Math.Max(1, h))
    End Function

    ''' <summary>Sizes the control to hold the LEDs, the positions and the border (SizeMode 2).</summary>
    Private Sub FitControl()
        If m_Leds.Count = 0 Then Exit Sub
        Dim inset As Integer = BorderInset()
        Dim along As Integer = m_Leds.Count * (If(m_Orientation = 0, m_LedWidth, m_LedHeight) + m_LedSeparation) - m_LedSeparation
        If m_Orientation = 0 Then
            Me.ClientSize = New Size(2 * (inset + m_PosX) + along, 2 * (inset + m_PosY) + m_LedHeight)
        Else
            Me.ClientSize = New Size(2 * (inset + m_PosX) + m_LedWidth, 2 * (inset + m_PosY) + along)
        End If
    End Sub

    Private Sub DrawLed(ByVal g As Graphics, ByVal Index As Integer)
        Dim style As LedStyleItem = mi_DefaultStyle
        Dim id As Integer = m_Leds(Index).LedStyleID
        If id < m_LedStyles.Count Then style = m_LedStyles(id)
        Dim rc As RectangleF = LedRect(Index)
        Dim lit As Boolean = IsLedOn(Index)
        Dim pic As Image = If(lit, style.OnPicture, style.OffPicture)
        If pic IsNot Nothing Then
            DrawPicture(g, pic, rc, True, style.PictureTransparent, style.PictureTransColor)
        Else
            Using path As Drawing2D.GraphicsPath = GetShapePath(style.Shape, rc)
                DrawGradientPath(g, path, rc, If(lit, style.OnColor, style.OffColor), Color.Empty, 0)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' With MouseControl on, a click switches the LED under the mouse: in binary mode its bit is
    ''' flipped; in value mode the bar is set to end at it, or to end before it when it already
    ''' ends there.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If m_MouseControl = 0 OrElse e.Button <> MouseButtons.Left Then Exit Sub
        For i As Integer = 0 To m_Leds.Count - 1
            If LedRect(i).Contains(e.X, e.Y) Then
                If m_ValueMode = ValueModeEnum.InBinary Then
                    If i <= 31 Then Me.Value = m_Value Xor (1 << i)
                ElseIf m_Value = i + 1 Then
                    Me.Value = i
                Else
                    Me.Value = i + 1
                End If
                ' A click always shows at once, whatever AutoRedraw says.
                If Not m_AutoRedraw Then cstRedrawDynamic()
                Exit For
            End If
        Next
    End Sub

#End Region

#Region "Painting"

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If m_Image Is Nothing OrElse m_Image.Size <> Me.ClientSize Then cstRedraw()
        If m_Image IsNot Nothing Then e.Graphics.DrawImageUnscaled(m_Image, 0, 0)
        MyBase.OnPaint(e)
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        ' The frame covers the whole control; only the designer gets the default background.
        If Me.DesignMode Then MyBase.OnPaintBackground(e)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        cstRedraw()
    End Sub

    Protected Overrides Sub OnBackColorChanged(ByVal e As EventArgs)
        MyBase.OnBackColorChanged(e)
        Changed()
    End Sub

#End Region

End Class

''' <summary>0-None 1-Glass (the names the C# demo writes).</summary>
Public Enum LedEffect
    [Default] = 0
    Glass = 1
End Enum

''' <summary>Holds the smoothing modes the C# demo names: 0-HighSpeed 1-Default 2-AntiAlias on the page.</summary>
Public NotInheritable Class CSTPainter
    Public Enum GraphicSmooth
        AntiAlias = 1
    End Enum
End Class

''' <summary>The caption alignment the C# demo names; AlignMode takes 0-TopLeft .. 8-BottomRight.</summary>
Partial Public Class CaptionItem
    Public NotInheritable Class enumCaptionAlign
        Public Const Center As Integer = 4
    End Class
End Class
