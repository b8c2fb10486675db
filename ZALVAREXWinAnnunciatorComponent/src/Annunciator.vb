''' <summary>
''' Annunciator is the class that implements the annunciator control: a face in a border, lit by
''' the active alarm, the AlarmItem with the highest StartValue not above Value. Its fill, picture
''' and text show on the face; the digital value and the captions are drawn over it. When the
''' active alarm changes, its Sound plays and cstAlarm is raised with its index (-1 for none).
''' The background and the border are kept in a static image that cstRedraw rebuilds; the rest is
''' drawn over it at each paint, which cstRedrawDynamic asks for.
''' </summary>
<Designer(GetType(Design.AnnunciatorDesigner))> _
<Editor(GetType(Design.AnnunciatorComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
<DefaultEvent("cstAlarm")> _
<DefaultProperty("Value")> _
Public Class Annunciator
    Inherits UserControl

    Public Event cstAlarm(ByVal AlarmID As Integer)

    Private m_AutoRedraw As Boolean = True
    Private m_Value As Double = 0
    Private m_BlinkMode As Integer = 0
    Private m_BlinkRate As Integer = 500
    Private m_AlarmEventEnabled As Boolean = True

    Private m_DigitalX As Double = 0.5
    Private m_DigitalY As Double = 0.5
    Private m_DigitalFormat As String = "##0.0"
    Private m_DigitalColor As Color = Color.Black
    Private m_DigitalFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Private m_DigitalVisible As Boolean = True

    Private m_BackFillStartColor As Color = Color.Gray
    Private m_BackFillEndColor As Color = Color.Black
    Private m_BackGradientMode As Integer = 4
    Private m_BackPicture As Image

    Private m_OutLineWidth As Integer = 10
    Private m_InLineWidth As Integer = 6
    Private m_BorderWidth As Integer = 20
    Private m_OutLineStyle As Integer = 1
    Private m_InLineStyle As Integer = 2
    Private m_BorderLight As Color = Color.LightGray
    Private m_BorderShadow As Color = Color.Black
    Private m_BorderColor As Color = Color.DarkGray
    Private m_BorderShape As Integer = 0
    Private m_BorderMode As Integer = 2
    Private m_BorderGradientMode As Integer = 4
    Private m_GraphicSmooth As Integer = 2
    Private m_Effect As Integer = 0

    Private m_Alarms As New AlarmItemCollection
    Private m_Captions As New CaptionItemCollection

    ''' <summary>The alarm that the last Value set made active, -1 for none.</summary>
    Private mi_AlarmID As Integer = -1
    ''' <summary>False in the dark half of a blink.</summary>
    Private mi_BlinkOn As Boolean = True
    Private WithEvents mi_BlinkTimer As New Timer
    Private mi_StaticImage As Bitmap
    Private mi_FacePath As GraphicsPath

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        mi_BlinkTimer.Interval = m_BlinkRate
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            mi_BlinkTimer.Dispose()
            If mi_StaticImage IsNot Nothing Then mi_StaticImage.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Properties"

    ''' <summary>Redraws after a change of a property: the whole control, or only the part over the static image.</summary>
    Private Sub Changed(ByVal StaticLayer As Boolean)
        If Not m_AutoRedraw Then Exit Sub
        If StaticLayer Then cstRedraw() Else cstRedrawDynamic()
    End Sub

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

    <DefaultValue(0.0)> _
    Public Property Value() As Double
        Get
            Return m_Value
        End Get
        Set(ByVal Value As Double)
            m_Value = Value
            Dim id As Integer = GetAlarmID()
            If id <> mi_AlarmID Then
                mi_AlarmID = id
                If id >= 0 Then PlaySound(m_Alarms(id).Sound)
                If m_AlarmEventEnabled Then RaiseEvent cstAlarm(id)
            End If
            Changed(False)
        End Set
    End Property

    ''' <summary>0-Disabled 1-ColorBlinked 2-PictureBlinked 3-TextBlinked 4-Text and Picture Blinked.</summary>
    <DefaultValue(0)> _
    Public Property BlinkMode() As Integer
        Get
            Return m_BlinkMode
        End Get
        Set(ByVal Value As Integer)
            If m_BlinkMode = Value Then Exit Property
            If Value < 0 Or Value > 4 Then Exit Property
            m_BlinkMode = Value
            mi_BlinkOn = True
            mi_BlinkTimer.Enabled = (Value > 0)
            Changed(False)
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

    <DefaultValue(True)> _
    Public Property AlarmEventEnabled() As Boolean
        Get
            Return m_AlarmEventEnabled
        End Get
        Set(ByVal Value As Boolean)
            m_AlarmEventEnabled = Value
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property DigitalX() As Double
        Get
            Return m_DigitalX
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_DigitalX = Value
            Changed(False)
        End Set
    End Property

    <DefaultValue(0.5)> _
    Public Property DigitalY() As Double
        Get
            Return m_DigitalY
        End Get
        Set(ByVal Value As Double)
            If Value < 0 Or Value > 1 Then Exit Property
            m_DigitalY = Value
            Changed(False)
        End Set
    End Property

    <DefaultValue("##0.0")> _
    Public Property DigitalFormat() As String
        Get
            Return m_DigitalFormat
        End Get
        Set(ByVal Value As String)
            m_DigitalFormat = Value
            Changed(False)
        End Set
    End Property

    Public Property DigitalColor() As Color
        Get
            Return m_DigitalColor
        End Get
        Set(ByVal Value As Color)
            m_DigitalColor = Value
            Changed(False)
        End Set
    End Property

    Public Property DigitalFont() As Font
        Get
            Return m_DigitalFont
        End Get
        Set(ByVal Value As Font)
            m_DigitalFont = Value
            Changed(False)
        End Set
    End Property

    <DefaultValue(True)> _
    Public Property DigitalVisible() As Boolean
        Get
            Return m_DigitalVisible
        End Get
        Set(ByVal Value As Boolean)
            m_DigitalVisible = Value
            Changed(False)
        End Set
    End Property

    Public Property BackFillStartColor() As Color
        Get
            Return m_BackFillStartColor
        End Get
        Set(ByVal Value As Color)
            m_BackFillStartColor = Value
            Changed(True)
        End Set
    End Property

    Public Property BackFillEndColor() As Color
        Get
            Return m_BackFillEndColor
        End Get
        Set(ByVal Value As Color)
            m_BackFillEndColor = Value
            Changed(True)
        End Set
    End Property

    <DefaultValue(4)> _
    Public Property BackGradientMode() As Integer
        Get
            Return m_BackGradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Exit Property
            m_BackGradientMode = Value
            Changed(True)
        End Set
    End Property

    ''' <summary>Drawn stretched over the background fill. The caller may dispose the image it gets.</summary>
    <DefaultValue(GetType(Image), Nothing)> _
    Public Property BackPicture() As Image
        Get
            Return m_BackPicture
        End Get
        Set(ByVal Value As Image)
            m_BackPicture = Value
            Changed(True)
        End Set
    End Property

    <DefaultValue(10)> _
    Public Property OutLineWidth() As Integer
        Get
            Return m_OutLineWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_OutLineWidth = Value
            Changed(True)
        End Set
    End Property

    <DefaultValue(6)> _
    Public Property InLineWidth() As Integer
        Get
            Return m_InLineWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_InLineWidth = Value
            Changed(True)
        End Set
    End Property

    <DefaultValue(20)> _
    Public Property BorderWidth() As Integer
        Get
            Return m_BorderWidth
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 100 Then Exit Property
            m_BorderWidth = Value
            Changed(True)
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
            Changed(True)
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
            Changed(True)
        End Set
    End Property

    Public Property BorderLight() As Color
        Get
            Return m_BorderLight
        End Get
        Set(ByVal Value As Color)
            m_BorderLight = Value
            Changed(True)
        End Set
    End Property

    Public Property BorderShadow() As Color
        Get
            Return m_BorderShadow
        End Get
        Set(ByVal Value As Color)
            m_BorderShadow = Value
            Changed(True)
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal Value As Color)
            m_BorderColor = Value
            Changed(True)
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
            Changed(True)
        End Set
    End Property

    ''' <summary>0-None 1-Simple 2-Edged.</summary>
    <DefaultValue(2)> _
    Public Property BorderMode() As Integer
        Get
            Return m_BorderMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 2 Then Exit Property
            m_BorderMode = Value
            Changed(True)
        End Set
    End Property

    <DefaultValue(4)> _
    Public Property BorderGradientMode() As Integer
        Get
            Return m_BorderGradientMode
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 7 Then Exit Property
            m_BorderGradientMode = Value
            Changed(True)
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
            Changed(True)
        End Set
    End Property

    ''' <summary>0-None 1-Glass.</summary>
    <DefaultValue(0)> _
    Public Property Effect() As Integer
        Get
            Return m_Effect
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Or Value > 1 Then Exit Property
            m_Effect = Value
            Changed(False)
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Alarms() As AlarmItemCollection
        Get
            Return m_Alarms
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Captions() As CaptionItemCollection
        Get
            Return m_Captions
        End Get
    End Property

#End Region

#Region "Drawing"

    ''' <summary>Rebuilds the background and the border, then the rest.</summary>
    Public Sub cstRedraw()
        If mi_StaticImage IsNot Nothing Then
            mi_StaticImage.Dispose()
            mi_StaticImage = Nothing
        End If
        cstRedrawDynamic()
    End Sub

    ''' <summary>Redraws the alarm face, the digital value, the captions and the glass over the kept background.</summary>
    Sub cstRedrawDynamic()
        Invalidate()
    End Sub

    ''' <summary>The index of the alarm with the highest StartValue not above Value; -1 when Value is below them all.</summary>
    Private Function GetAlarmID() As Integer
        Dim id As Integer = -1
        For i As Integer = 0 To m_Alarms.Count - 1
            If m_Alarms(i).StartValue <= m_Value AndAlso (id < 0 OrElse m_Alarms(i).StartValue > m_Alarms(id).StartValue) Then id = i
        Next
        Return id
    End Function

    Private Sub DrawStatic()
        mi_StaticImage = New Bitmap(Width, Height)
        Using g As Graphics = Graphics.FromImage(mi_StaticImage)
            SetSmoothing(g, m_GraphicSmooth)
            g.Clear(BackColor)
            Dim rc As New RectangleF(0, 0, Width, Height)
            Using shape As GraphicsPath = GetShapePath(m_BorderShape, rc)
                DrawBackground(g, shape, m_BackFillStartColor, m_BackFillEndColor, m_BackGradientMode, m_BackPicture)
            End Using
            If mi_FacePath IsNot Nothing Then mi_FacePath.Dispose()
            mi_FacePath = DrawBorder(g, rc, m_BorderShape, m_BorderMode, m_BorderGradientMode, m_BorderColor, m_BorderLight, m_BorderShadow, m_BorderWidth, m_OutLineStyle, m_OutLineWidth, m_InLineStyle, m_InLineWidth)
        End Using
    End Sub

    Private Sub DrawDynamic(ByVal g As Graphics)
        SetSmoothing(g, m_GraphicSmooth)
        Dim face As RectangleF = mi_FacePath.GetBounds()
        Dim id As Integer = GetAlarmID()
        If id >= 0 Then
            With m_Alarms(id)
                ' In the dark half of a blink the blinked parts are left out: the colour shows the
                ' background, the picture and the text are not drawn.
                If mi_BlinkOn OrElse m_BlinkMode <> 1 Then DrawGradientPath(g, mi_FacePath, face, .FillStartColor, .FillEndColor, .GradientMode)
                If .Picture IsNot Nothing AndAlso (mi_BlinkOn OrElse (m_BlinkMode <> 2 And m_BlinkMode <> AnnunciatorComponent.BlinkMode.Text_And_Picture)) Then
                    Dim old As Region = g.Clip
                    g.SetClip(mi_FacePath, CombineMode.Intersect)
                    DrawPicture(g, .Picture, face, False, .PictureTransparent, .PictureTransColor)
                    g.Clip = old
                End If
                If .TextVisible AndAlso (mi_BlinkOn OrElse (m_BlinkMode <> 3 And m_BlinkMode <> AnnunciatorComponent.BlinkMode.Text_And_Picture)) Then
                    Draw3DText(g, .Text, .TextFont, New RectangleF(CSng(.TextX * Width), CSng(.TextY * Height), 0, 0), .TextColor, CaptionAlign.Center, 0, 0, Color.Empty)
                End If
            End With
        End If
        If m_DigitalVisible Then
            Draw3DText(g, Format(m_Value, m_DigitalFormat), m_DigitalFont, New RectangleF(CSng(m_DigitalX * Width), CSng(m_DigitalY * Height), 0, 0), m_DigitalColor, CaptionAlign.Center, 0, 0, Color.Empty)
        End If
        PrintCaptions(g, m_Captions)
        If m_Effect = 1 Then DrawGlassEffect(g, mi_FacePath)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If Width < 1 OrElse Height < 1 Then Exit Sub
        If mi_StaticImage Is Nothing OrElse mi_StaticImage.Size <> Size Then DrawStatic()
        e.Graphics.DrawImage(mi_StaticImage, 0, 0)
        DrawDynamic(e.Graphics)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        cstRedraw()
    End Sub

    Private Sub mi_BlinkTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mi_BlinkTimer.Tick
        mi_BlinkOn = Not mi_BlinkOn
        cstRedrawDynamic()
    End Sub

#End Region

End Class

#Region "Enums"
' The names that the demo screens give to the Integer properties' values.
Public Enum GradientMode
    Horizontal = 0
End Enum

Public Enum AnnunciatorBorder
    Raised = 1
    Paned = 2
End Enum

Public Enum AnnunciatorEffect
    None = 0
    Outline = 1
End Enum

Public Enum BlinkMode
    None = 0
    Text_And_Picture = 4
End Enum

Public Enum CaptionAlign
    Center = 4
End Enum
#End Region
