''' <summary>
''' Toggle is the class that implements the toggle control: an on/off button, lamp or switch. The
''' face shows the back colour of its state and, by Library, the state's caption (1-Text) or
''' picture (0-Custom, or 2 and up, a built-in set from this class's resources), in a border.
''' A mouse press changes Value as ClickMode says: 0-SingleState switches it on, 1-TwoState
''' switches it over, 2-Pressed switches it over until the button is let go.
''' </summary>
<Designer(GetType(Design.ToggleDesigner))> _
<Editor(GetType(Design.ToggleComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
<DefaultProperty("Value")> _
Public Class Toggle
    Inherits UserControl

    Private m_AutoRedraw As Boolean = True
    Private m_OutLineWidth As Integer = 2
    Private m_InLineWidth As Integer = 2
    Private m_BorderWidth As Integer = 6
    Private m_OutLineStyle As Integer = 1
    Private m_InLineStyle As Integer = 1
    Private m_BorderLight As Color = Color.White
    Private m_BorderShadow As Color = SystemColors.ControlDark
    Private m_BorderColor As Color = SystemColors.Control
    Private m_GraphicSmooth As Integer = 2

    Private m_ClickMode As Integer = 0
    Private m_MouseControl As Boolean = True
    Private m_BlinkMode As Integer = 0
    Private m_BlinkRate As Integer = 500

    Private m_Library As Integer = 1
    Private m_OffCaption As String = "OFF"
    Private m_OnCaption As String = "ON"
    Private m_OffCaptionX As Double = 0.5
    Private m_OffCaptionY As Double = 0.5
    Private m_OnCaptionX As Double = 0.5
    Private m_OnCaptionY As Double = 0.5
    Private m_OffForeColor As Color = Color.Black
    Private m_OnForeColor As Color = Color.Black
    Private m_OffBackColor As Color = SystemColors.Control
    Private m_OnBackColor As Color = SystemColors.Control
    Private m_OffPicture As Image
    Private m_OnPicture As Image
    Private m_OffSound As String
    Private m_OnSound As String
    Private m_SoundEnabled As Boolean = False
    Private m_Stretch As Boolean = False
    Private m_Value As Boolean = False
    Private m_OnOffPictureTransparent As Boolean = False
    Private m_OnOffPictureTransColor As Color = Color.Blue

    ''' <summary>True while a press in ClickMode 2 holds Value switched over.</summary>
    Private mi_Pressed As Boolean
    ''' <summary>False in the dark half of a blink.</summary>
    Private mi_BlinkOn As Boolean = True
    Private WithEvents mi_BlinkTimer As New Timer

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        mi_BlinkTimer.Interval = m_BlinkRate
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then mi_BlinkTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub

#Region "Properties"

    Private Sub Redraw()
        If m_AutoRedraw Then Invalidate()
    End Sub

    <DefaultValue(True)> _
    Public Property AutoRedraw() As Boolean
        Get
            Return m_AutoRedraw
        End Get
        Set(ByVal Value As Boolean)
            m_AutoRedraw = Value
            Redraw()
        End Set
    End Property

    <DefaultValue(2)> _
    Public Property OutLineWidth() As Integer
        Get
            Return m_OutLineWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_OutLineWidth = Value
            Redraw()
        End Set
    End Property

    <DefaultValue(2)> _
    Public Property InLineWidth() As Integer
        Get
            Return m_InLineWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_InLineWidth = Value
            Redraw()
        End Set
    End Property

    <DefaultValue(6)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_BorderWidth = Value
            Redraw()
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
            Redraw()
        End Set
    End Property

    ''' <summary>1-Raised 2-Lowed.</summary>
    <DefaultValue(1)> _
    Public Property InLineStyle() As Integer
        Get
            Return m_InLineStyle
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Or Value > 2 Then Exit Property
            m_InLineStyle = Value
            Redraw()
        End Set
    End Property

    Public Property BorderLight() As Color
        Get
            Return m_BorderLight
        End Get
        Set(ByVal Value As Color)
            m_BorderLight = Value
            Redraw()
        End Set
    End Property

    Public Property BorderShadow() As Color
        Get
            Return m_BorderShadow
        End Get
        Set(ByVal Value As Color)
            m_BorderShadow = Value
            Redraw()
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            m_BorderColor = Value
            Redraw()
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
            Redraw()
        End Set
    End Property

    ''' <summary>0-SingleState 1-TwoState 2-Pressed.</summary>
    <DefaultValue(0)> _
    Public Property ClickMode() As Integer
        Get
            Return m_ClickMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_ClickMode = Value
        End Set
    End Property

    ''' <summary>Whether a mouse press changes Value.</summary>
    <DefaultValue(True)> _
    Public Property MouseControl() As Boolean
        Get
            Return m_MouseControl
        End Get
        Set(ByVal Value As Boolean)
            m_MouseControl = Value
        End Set
    End Property

    ''' <summary>When the caption or picture blinks: 0-None 1-Always 2-WhenOn 3-WhenOff.</summary>
    <DefaultValue(0)> _
    Public Property BlinkMode() As Integer
        Get
            Return m_BlinkMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 3 Then Exit Property
            m_BlinkMode = Value
            mi_BlinkOn = True
            mi_BlinkTimer.Enabled = (Value > 0)
            Redraw()
        End Set
    End Property

    ''' <summary>Milliseconds between the two halves of a blink.</summary>
    <DefaultValue(500)> _
    Public Property BlinkRate() As Integer
        Get
            Return m_BlinkRate
        End Get
        Set(ByVal Value As Integer)
            If Value < 1 Then Exit Property
            m_BlinkRate = Value
            mi_BlinkTimer.Interval = Value
        End Set
    End Property

    ''' <summary>
    ''' 0-Custom pictures, 1-Text captions, 2 to 28 a built-in picture set, which replaces
    ''' OffPicture and OnPicture.
    ''' </summary>
    <DefaultValue(1)> _
    Public Property Library() As Integer
        Get
            Return m_Library
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 28 Then Exit Property
            m_Library = Value
            If Value > 1 Then
                Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Toggle))
                m_OffPicture = CType(resources.GetObject("Library" & Value & ".OffPicture"), Image)
                m_OnPicture = CType(resources.GetObject("Library" & Value & ".OnPicture"), Image)
            End If
            Redraw()
        End Set
    End Property

    Public Property OffCaption() As String
        Get
            Return m_OffCaption
        End Get
        Set(ByVal Value As String)
            m_OffCaption = Value
            Redraw()
        End Set
    End Property

    Public Property OnCaption() As String
        Get
            Return m_OnCaption
        End Get
        Set(ByVal Value As String)
            m_OnCaption = Value
            Redraw()
        End Set
    End Property

    ''' <summary>The centre of the off caption, relative to the width: -0.5 to 1.5.</summary>
    <DefaultValue(0.5)> _
    Public Property OffCaptionX() As Double
        Get
            Return m_OffCaptionX
        End Get
        Set(ByVal Value As Double)
            If Value < -0.5 Or Value > 1.5 Then Exit Property
            m_OffCaptionX = Value
            Redraw()
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property OffCaptionY() As Double
        Get
            Return m_OffCaptionY
        End Get
        Set(ByVal Value As Double)
            If Value < -0.5 Or Value > 1.5 Then Exit Property
            m_OffCaptionY = Value
            Redraw()
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property OnCaptionX() As Double
        Get
            Return m_OnCaptionX
        End Get
        Set(ByVal Value As Double)
            If Value < -0.5 Or Value > 1.5 Then Exit Property
            m_OnCaptionX = Value
            Redraw()
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property OnCaptionY() As Double
        Get
            Return m_OnCaptionY
        End Get
        Set(ByVal Value As Double)
            If Value < -0.5 Or Value > 1.5 Then Exit Property
            m_OnCaptionY = Value
            Redraw()
        End Set
    End Property

    Public Property OffForeColor() As Color
        Get
            Return m_OffForeColor
        End Get
        Set(ByVal Value As Color)
            m_OffForeColor = Value
            Redraw()
        End Set
    End Property

    Public Property OnForeColor() As Color
        Get
            Return m_OnForeColor
        End Get
        Set(ByVal Value As Color)
            m_OnForeColor = Value
            Redraw()
        End Set
    End Property

    Public Property OffBackColor() As Color
        Get
            Return m_OffBackColor
        End Get
        Set(ByVal Value As Color)
            m_OffBackColor = Value
            Redraw()
        End Set
    End Property

    Public Property OnBackColor() As Color
        Get
            Return m_OnBackColor
        End Get
        Set(ByVal Value As Color)
            m_OnBackColor = Value
            Redraw()
        End Set
    End Property

    <DefaultValue(GetType(Image), Nothing)> _
    Public Property OffPicture() As Image
        Get
            Return m_OffPicture
        End Get
        Set(ByVal Value As Image)
            m_OffPicture = Value
            Redraw()
        End Set
    End Property

    <DefaultValue(GetType(Image), Nothing)> _
    Public Property OnPicture() As Image
        Get
            Return m_OnPicture
        End Get
        Set(ByVal Value As Image)
            m_OnPicture = Value
            Redraw()
        End Set
    End Property

    ''' <summary>A .wav file played when Value turns off, if SoundEnabled.</summary>
    Public Property OffSound() As String
        Get
            Return m_OffSound
        End Get
        Set(ByVal Value As String)
            m_OffSound = Value
        End Set
    End Property

    ''' <summary>A .wav file played when Value turns on, if SoundEnabled.</summary>
    Public Property OnSound() As String
        Get
            Return m_OnSound
        End Get
        Set(ByVal Value As String)
            m_OnSound = Value
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property SoundEnabled() As Boolean
        Get
            Return m_SoundEnabled
        End Get
        Set(ByVal Value As Boolean)
            m_SoundEnabled = Value
        End Set
    End Property

    ''' <summary>Whether the picture fills the face, or keeps its size in the middle.</summary>
    <DefaultValue(False)> _
    Public Property Stretch() As Boolean
        Get
            Return m_Stretch
        End Get
        Set(ByVal Value As Boolean)
            m_Stretch = Value
            Redraw()
        End Set
    End Property

    ''' <summary>On (True) or off.</summary>
    <DefaultValue(False)> _
    Public Property Value() As Boolean
        Get
            Return m_Value
        End Get
        Set(ByVal Value As Boolean)
            If m_Value = Value Then Exit Property
            m_Value = Value
            If m_SoundEnabled Then PlaySound(If(Value, m_OnSound, m_OffSound))
            Redraw()
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property OnOffPictureTransparent() As Boolean
        Get
            Return m_OnOffPictureTransparent
        End Get
        Set(ByVal Value As Boolean)
            m_OnOffPictureTransparent = Value
            Redraw()
        End Set
    End Property

    Public Property OnOffPictureTransColor() As Color
        Get
            Return m_OnOffPictureTransColor
        End Get
        Set(ByVal Value As Color)
            m_OnOffPictureTransColor = Value
            Redraw()
        End Set
    End Property

#End Region

#Region "Mouse, blink and drawing"

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If Not m_MouseControl OrElse e.Button <> MouseButtons.Left Then Exit Sub
        Select Case m_ClickMode
            Case 0
                Value = True
            Case 1
                Value = Not m_Value
            Case 2
                mi_Pressed = True
                Value = Not m_Value
        End Select
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        If Not mi_Pressed Then Exit Sub
        mi_Pressed = False
        Value = Not m_Value
    End Sub

    Private Sub mi_BlinkTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mi_BlinkTimer.Tick
        mi_BlinkOn = Not mi_BlinkOn
        Redraw()
    End Sub

    Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
        MyBase.OnFontChanged(e)
        Redraw()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        SetSmoothing(g, m_GraphicSmooth)
        g.Clear(If(m_Value, m_OnBackColor, m_OffBackColor))
        Using face As GraphicsPath = DrawBorder(g, New RectangleF(0, 0, Width, Height), 0, 1, 0, m_BorderColor, m_BorderLight, m_BorderShadow, m_BorderWidth, m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth)
            ' In the dark half of a blink the state's caption or picture is left out.
            If Not mi_BlinkOn AndAlso (m_BlinkMode = 1 OrElse (m_BlinkMode = 2 And m_Value) OrElse (m_BlinkMode = 3 And Not m_Value)) Then Exit Sub
            If m_Library = 1 Then
                Dim at As New RectangleF(CSng(If(m_Value, m_OnCaptionX, m_OffCaptionX) * Width), CSng(If(m_Value, m_OnCaptionY, m_OffCaptionY) * Height), 0, 0)
                Draw3DText(g, If(m_Value, m_OnCaption, m_OffCaption), Font, at, If(m_Value, m_OnForeColor, m_OffForeColor), 4, 0, 0, Color.Empty)
            Else
                DrawPicture(g, If(m_Value, m_OnPicture, m_OffPicture), face.GetBounds(), m_Stretch, m_OnOffPictureTransparent, m_OnOffPictureTransColor)
            End If
        End Using
    End Sub

#End Region

End Class

Namespace Global.ZALVAREX.Win.ToggleObj
    ' The names that the demo screen gives to Toggle's ClickMode and BlinkMode values.
    Public Enum ToggleClickEnum
        Pressing = 1
        Toggling = 2
    End Enum

    Public Enum ToggleBlinkEnum
        BlinkBackColor = 1
        BlinkText = 2
        BlinkBorderColor = 3
    End Enum
End Namespace
