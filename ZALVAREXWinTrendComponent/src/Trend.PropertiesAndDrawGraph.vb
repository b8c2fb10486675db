' Provides the Trend user control's design-time properties and its rendering pipeline. Most
' setters ignore unchanged or out-of-range values without raising an error. Otherwise they store
' the value and, when m_AutoRedraw is set, call DrawGraph to rebuild the whole picture. DrawGraph
' paints the static layers (background, tracks, legends, captions) into the m_Image bitmap and,
' outside design mode, copies them into mi_StaticImage. It then adds the data-dependent layers
' through DrawDynamic and blits m_Image onto the control. When a data cursor is on, DrawDynamic
' keeps a cursor-free copy of the frame so MakeDataCursorImage and ShowDataCursorImage can redraw
' just the cursor. SelvenoCtrl_Init sets the defaults and allocates the bitmaps that
' SelvenoCtrl_Terminate disposes.
Option Strict On
Option Explicit On 

Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D
Imports ZALVAREX.Win.TrendComponent.Design

#Region "TrendComponent : The component about TREND GRAPH"

Partial Public Class Trend
    Inherits System.Windows.Forms.UserControl


#Region "Rectangle and LocateRectangle"


#Region "Properties about TempRectangle and PrimaryRectangle"

#Region "DigitalStyle,DisplayMode, SweepLineWidth, EnableTrackSizing"

    ''' <summary>
    ''' Accepts only 0 or 1. Any other value, for example 2, is dropped without error and the
    ''' previous style stays. PrintDigital runs during DrawDynamic only while the style is above 0.
    ''' </summary>
    <DefaultValue(0)> _
    Public Property DigitalStyle() As Integer
        Get
            Return m_DigitalStyle
        End Get
        Set(ByVal Value As Integer)

            If m_DigitalStyle = Value Then Exit Property

            If Value < 0 Or Value > 1 Then Exit Property

            m_DigitalStyle = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    Public Property DigitalFont() As Font
        Get
            Return m_DigitalFont
        End Get
        Set(ByVal value As Font)
            ' Fonts are assigned without an equality check, so every assignment triggers a redraw
            ' under auto-redraw, even when the font is the same.
            m_DigitalFont = value
            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property

    ''' <summary>
    ''' Accepts only 0 or 1; out-of-range values leave the current mode unchanged.
    ''' </summary>
    <DefaultValue(0)> _
    Public Property DisplayMode() As Integer
        Get
            Return m_DisplayMode
        End Get
        Set(ByVal Value As Integer)

            If m_DisplayMode = Value Then Exit Property

            If Value < 0 Or Value > 1 Then Exit Property

            m_DisplayMode = Value

            ' Mode 1 switches off the moving grid. DrawAllTrack then draws the X tic lines, and
            ' DrawDynamic draws a fixed X grid and labels instead of DrawXMoveElements. Setting
            ' the mode back to 0 does not turn m_GridMove on again.
            If m_DisplayMode = 1 Then m_GridMove = False

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    Public Property SweepLineColor() As Color
        Get
            Return m_SweepLineColor
        End Get
        Set(ByVal Value As Color)
            If m_SweepLineColor = Value Then Exit Property

            m_SweepLineColor = Value

            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property SweepLineWidth() As Integer
        Get
            Return m_SweepLineWidth
        End Get
        Set(ByVal value As Integer)

            If m_SweepLineWidth = value Then Exit Property

            ' The width is limited to 1..10 pixels; a value such as 0 or 11 keeps the current
            ' width.
            If value < 1 Or value > 10 Then Exit Property

            m_SweepLineWidth = value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property


    <DefaultValue(True)> _
    Public Property EnableTrackSizing() As Boolean
        Get
            Return m_EnableTrackSizing
        End Get
        Set(ByVal value As Boolean)
            ' Only stores the flag; no redraw follows.
            If m_EnableTrackSizing = value Then Exit Property
            m_EnableTrackSizing = value
        End Set
    End Property


    <DefaultValue(True)> _
    Public Property EnablePanning() As Boolean
        Get
            Return m_EnablePanning
        End Get
        Set(ByVal value As Boolean)
            ' Only stores the flag; no redraw follows.
            If m_EnablePanning = value Then Exit Property
            m_EnablePanning = value
        End Set
    End Property


    ''' <summary>
    ''' DrawDynamic reads this flag and draws the X display slider only while it is True.
    ''' </summary>
    <DefaultValue(True)> _
    Public Property XSliderVisible() As Boolean
        Get
            Return m_XSliderVisible
        End Get
        Set(ByVal value As Boolean)

            If m_XSliderVisible = value Then Exit Property

            m_XSliderVisible = value

            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid. Pausing snapshots the live sample buffers and the
    ''' per-variable positions, and resuming copies that snapshot back. Any runtime error in the
    ''' setter jumps to L0 and ends it silently.
    ''' </summary>
    <DefaultValue(False), Browsable(False)> _
    Public Property Pause() As Boolean
        Get
            Return m_Pause
        End Get
        Set(ByVal value As Boolean)

            On Error GoTo L0

            If m_Pause = value Then Exit Property

            m_Pause = value

            ' g_Pause is kept equal to m_Pause.
            g_Pause = value

            ' Before any data buffer exists there is nothing to snapshot or restore, although the
            ' flag has already changed above.
            If (mi_YDataBuf Is Nothing) Then Exit Property

            Dim VarI As VarItem

            If m_Pause Then
                ' The snapshot has BufferSize rows and one column per variable. Array.Copy walks
                ' rank-2 arrays as one flat run of elements, so it copies Length values into it.
                ' For example, 1000 samples and 3 variables give 3000 values.
                mi_tmpYDataBuf = New Double(m_BufferSize - 1, m_Vars.Count - 1) {}
                mi_tmpXDataBuf = New Double(m_BufferSize - 1, m_Vars.Count - 1) {}
                Array.Copy(mi_YDataBuf, mi_tmpYDataBuf, mi_YDataBuf.Length)
                Array.Copy(mi_XDataBuf, mi_tmpXDataBuf, mi_XDataBuf.Length)

                ' Each variable's fill state, write index and last X are saved next to the
                ' buffers, so resume can put the write position back.
                For Each VarI In m_Vars
                    VarI.m_tmpIsBufferFull = VarI.m_IsBufferFull
                    VarI.m_tmpBufIndex = VarI.m_BufIndex
                    VarI.m_tmpLastX = VarI.LastX
                Next

                ' m_XMax is saved so resume can restore it before SetUpdateXDisplay runs.
                mi_tmpXMax = m_XMax

            Else
                ' Without a snapshot (paused before the buffers existed) there is nothing to
                ' restore.
                If mi_tmpYDataBuf Is Nothing Then Exit Property

                ' Copies the snapshot back over the live buffers, replacing whatever they hold at
                ' resume time.
                Array.Copy(mi_tmpYDataBuf, mi_YDataBuf, mi_tmpYDataBuf.Length)
                Array.Copy(mi_tmpXDataBuf, mi_XDataBuf, mi_tmpXDataBuf.Length)

                For Each VarI In m_Vars
                    VarI.m_IsBufferFull = VarI.m_tmpIsBufferFull
                    VarI.m_BufIndex = VarI.m_tmpBufIndex
                Next

                m_XMax = mi_tmpXMax

                ' Runs only after m_XMax is restored, so it works from the paused-time value.
                SetUpdateXDisplay()

                ' Dropping the snapshot means the next pause takes a fresh copy, and the Nothing
                ' check above can detect that no snapshot exists.
                mi_tmpYDataBuf = Nothing
                mi_tmpXDataBuf = Nothing

            End If

L0:

        End Set

    End Property

#End Region

#End Region ' Setting Properties

#Region "Data Cursor Properties"
    ''' <summary>
    ''' Accepts 0..2, where 0 turns the cursor off. Any non-zero mode makes DrawGraph and
    ''' DrawDynamic keep the cursor snapshot up to date.
    ''' </summary>
    <DefaultValue(0)> _
    Public Property DataCursorMode() As Integer
        Get
            Return m_DataCursorMode
        End Get
        Set(ByVal Value As Integer)

            If m_DataCursorMode = Value Then Exit Property

            If Value < 0 Or Value > 2 Then Exit Property

            m_DataCursorMode = Value

            ' The cursor snapshot bitmap is created at the control's current size the first time a
            ' non-zero mode is set. Later mode changes reuse it rather than recreate it.
            If m_DataCursorMode > 0 AndAlso mi_BeforeDataCursorImage Is Nothing Then
                mi_BeforeDataCursorImage = New Bitmap(Me.Width, Me.Height)
            End If

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    Public Property DataCursorColor() As Color
        Get
            Return m_DataCursorColor
        End Get
        Set(ByVal Value As Color)

            If m_DataCursorColor = Value Then Exit Property

            m_DataCursorColor = Value

            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property DataCursorWidth() As Integer
        Get
            Return m_DataCursorWidth
        End Get
        Set(ByVal Value As Integer)

            If m_DataCursorWidth = Value Then Exit Property

            ' The cursor pen width is held to 1..4.
            If Value < 1 Or Value > 4 Then Exit Property

            m_DataCursorWidth = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    <DefaultValue(0)> _
    Public Property DataCursorStyle() As Integer
        Get
            Return m_DataCursorStyle
        End Get
        Set(ByVal Value As Integer)

            If m_DataCursorStyle = Value Then Exit Property

            ' Style codes 0..4 are accepted; any other value is ignored.
            If Value < 0 Or Value > 4 Then Exit Property

            m_DataCursorStyle = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    <DefaultValue(0), Browsable(False)> _
    Public ReadOnly Property DataCursorTrackID() As Integer
        Get
            Return m_DataCursorTrackID
        End Get
    End Property


    <DefaultValue(0), Browsable(False)> _
    Public ReadOnly Property ClickTrackID() As Integer
        Get
            Return m_ClickTrackID
        End Get
    End Property
#End Region ' The Cursor Properties

#Region "Data Cursor Window Properties"

    <DefaultValue("Please Set the DataCursorWindowText Property")> _
    Public Property DataCursorWindowtext() As String
        Get
            Return m_DataCursorWindowText
        End Get
        Set(ByVal Value As String)

            If m_DataCursorWindowText = Value Then Exit Property

            m_DataCursorWindowText = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    Public Property DataCursorWindowtextFont() As Font
        Get
            Return m_DataCursorWindowTextFont
        End Get
        Set(ByVal value As Font)
            ' Like DigitalFont, this is assigned without an equality check, so every assignment
            ' redraws under auto-redraw.
            m_DataCursorWindowTextFont = value
            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property

    Public Property DataCursorWindowTextColor() As Color
        Get
            Return m_DataCursorWindowTextColor
        End Get
        Set(ByVal Value As Color)

            If m_DataCursorWindowTextColor = Value Then Exit Property

            m_DataCursorWindowTextColor = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    Public Property DataCursorWindowBackFillStartColor() As Color
        Get
            Return m_DataCursorWindowBackFillStartColor
        End Get
        Set(ByVal Value As Color)

            If m_DataCursorWindowBackFillStartColor = Value Then Exit Property

            m_DataCursorWindowBackFillStartColor = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    Public Property DataCursorWindowBackFillEndColor() As Color
        Get
            Return m_DataCursorWindowBackFillEndColor
        End Get
        Set(ByVal Value As Color)

            If m_DataCursorWindowBackFillEndColor = Value Then Exit Property

            m_DataCursorWindowBackFillEndColor = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    <DefaultValue(0)> _
    Public Property DataCursorWindowBackGradientMode() As Integer
        Get
            Return m_DataCursorWindowBackGradientMode
        End Get
        Set(ByVal Value As Integer)

            If m_DataCursorWindowBackGradientMode = Value Then Exit Property

            ' Gradient mode codes 0..7 are accepted.
            If Value < 0 Or Value > 7 Then Exit Property

            m_DataCursorWindowBackGradientMode = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    Public Property DataCursorWindowBorderColor() As Color
        Get
            Return m_DataCursorWindowBorderColor
        End Get
        Set(ByVal Value As Color)

            If m_DataCursorWindowBorderColor = Value Then Exit Property

            m_DataCursorWindowBorderColor = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    <DefaultValue(1)> _
    Public Property DataCursorWindowBorderWidth() As Integer
        Get
            Return m_DataCursorWindowBorderWidth
        End Get
        Set(ByVal Value As Integer)

            If m_DataCursorWindowBorderWidth = Value Then Exit Property

            ' The border width may be 0..10. Zero is allowed here, unlike SweepLineWidth and
            ' DataCursorWidth, which start at 1.
            If Value < 0 Or Value > 10 Then Exit Property

            m_DataCursorWindowBorderWidth = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    <DefaultValue(2)> _
    Public Property DataCursorWindowShadowWidth() As Integer
        Get
            Return m_DataCursorWindowShadowWidth
        End Get
        Set(ByVal Value As Integer)
            If m_DataCursorWindowShadowWidth = Value Then Exit Property
            ' The shadow width is also limited to 0..10.
            If Value < 0 Or Value > 10 Then Exit Property
            m_DataCursorWindowShadowWidth = Value
            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property

    <DefaultValue("##0.0")> _
    Public Property DigitalFormat() As String
        Get
            Return m_DigitalFormat
        End Get
        Set(ByVal Value As String)

            If m_DigitalFormat = Value Then Exit Property

            ' The format pattern is stored as given, without any validation.
            m_DigitalFormat = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

#End Region

#End Region

#Region "Data Cursor Properties"

    <DefaultValue(0.0R)> _
    Public Property DataCursorX() As Double
        Get
            Return m_DataCursorX
        End Get
        Set(ByVal Value As Double)

            ' There is no range check: any X value is stored and, under auto-redraw, triggers a
            ' full redraw.
            If m_DataCursorX = Value Then Exit Property

            m_DataCursorX = Value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    <DefaultValue(False)> _
    Public Property StatEnabled() As Boolean
        Get
            Return m_StatEnabled
        End Get
        Set(ByVal Value As Boolean)

            ' There is no equality check, so every assignment of True reruns the statistics once
            ' buffers exist. Setting False only stores the flag.
            m_StatEnabled = Value

            If (mi_YDataBuf Is Nothing) Then Exit Property

            If m_StatEnabled AndAlso m_Vars.Count > 0 Then
                Dim I As Integer
                ' GetFullStatistic is called with each variable index from 0 to Count - 1.
                For I = 0 To m_Vars.Count - 1
                    GetFullStatistic(I)
                Next
            End If

        End Set
    End Property

#End Region

#Region "VarsCollection: Collections for Setting Properties"


    ''' <summary>
    ''' The collection editor edits this collection in place, and Content serialization writes its
    ''' items rather than the reference. Reading the property also calls DrawGraph when m_AutoRedraw
    ''' is set, so each read costs a full redraw.
    ''' </summary>
    <Editor(GetType(System.ComponentModel.Design.CollectionEditor), _
GetType(UITypeEditor)), _
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
  Browsable(True)> _
    Public Property Vars() As VarItemCollection
        Get
            Vars = m_Vars

            If m_AutoRedraw Then DrawGraph()

        End Get
        Set(ByVal value As VarItemCollection)

            m_Vars = value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Vars: both reading and assigning redraw under auto-redraw. DrawGraph uses
    ''' m_Tracks.Count to decide whether tracks, dynamic layers or the data cursor are drawn at all.
    ''' </summary>
    <Editor(GetType(System.ComponentModel.Design.CollectionEditor), _
GetType(UITypeEditor)), _
 Browsable(True), _
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property Tracks() As TrackItemCollection
        Get

            Tracks = m_Tracks

            If m_AutoRedraw Then DrawGraph()

        End Get
        Set(ByVal value As TrackItemCollection)

            m_Tracks = value

            If m_AutoRedraw Then DrawGraph()

        End Set
    End Property


    ''' <summary>
    ''' PrintCaption runs only while this collection holds at least one item.
    ''' </summary>
    <Editor(GetType(System.ComponentModel.Design.CollectionEditor), _
GetType(UITypeEditor)), _
 Browsable(True), _
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property Captions() As CaptionItemCollection

        Get

            Captions = m_Captions

            If m_AutoRedraw Then DrawGraph()

        End Get
        Set(ByVal value As CaptionItemCollection)
            m_Captions = value
            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property


    ''' <summary>
    ''' DrawLegend runs only while this collection holds at least one item.
    ''' </summary>
    <Browsable(True), _
DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
Editor(GetType(System.ComponentModel.Design.CollectionEditor), _
GetType(UITypeEditor))> _
    Public Property Legends() As LegendItemCollection
        Get

            Legends = m_Legends

            If m_AutoRedraw Then DrawGraph()

        End Get
        Set(ByVal value As LegendItemCollection)
            m_Legends = value
            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property

    ''' <summary>
    ''' Whether this collection is empty decides where bands and grids are drawn. With no bands,
    ''' DrawAllTrackClient draws bands in mode 1 and the grid in the static pass. With bands,
    ''' DrawDynamic draws them in mode 2 and the grid in the dynamic pass.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
Editor(GetType(System.ComponentModel.Design.CollectionEditor), GetType(UITypeEditor)), _
   Browsable(True)> _
    Public Property XBands() As BandItemCollection
        Get

            XBands = m_XBands

            If m_AutoRedraw Then DrawGraph()
        End Get
        Set(ByVal value As BandItemCollection)
            m_XBands = value
            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property


    ''' <summary>
    ''' DrawAnnotation runs after the data, marks, slider and digital readout, so annotations lie
    ''' over them.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
Editor(GetType(System.ComponentModel.Design.CollectionEditor), GetType(UITypeEditor)), _
 Browsable(True)> _
    Public Property Annotations() As AnnotationItemCollection
        Get

            Annotations = m_Annotations

            If m_AutoRedraw Then DrawGraph()

        End Get
        Set(ByVal value As AnnotationItemCollection)
            m_Annotations = value
            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property


    ''' <summary>
    ''' DrawMark runs after ShowXYData, which places marks over the plotted data.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
Editor(GetType(System.ComponentModel.Design.CollectionEditor), GetType(UITypeEditor)), _
  Browsable(True)> _
    Public Property Marks() As MarkItemCollection
        Get

            Marks = m_Marks

            If m_AutoRedraw Then DrawGraph()
        End Get
        Set(ByVal value As MarkItemCollection)
            m_Marks = value
            If m_AutoRedraw Then DrawGraph()
        End Set
    End Property

#End Region

#Region "Draw For Forms"

#Region "Control Initialize and Terminate"
    ''' <summary>
    ''' Assigns every property field directly, bypassing the setters, so no redraw fires during
    ''' initialisation. It then allocates the drawing bitmaps at the control's current size, which
    ''' later draws need.
    ''' </summary>
    Private Sub SelvenoCtrl_Init()

        DoT()

        ' UserPaint with AllPaintingInWmPaint lets the control paint everything itself without a
        ' separate background erase. ResizeRedraw repaints on every resize, and UpdateStyles
        ' applies the new style bits.
        Me.SetStyle((ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.AllPaintingInWmPaint), True)

        Me.UpdateStyles()

        m_AutoRedraw = True

        m_BorderWidth = 0
        m_BorderColor = m_def_BorderColor
        m_BorderLight = m_def_BorderLight
        m_BorderShadow = m_def_BorderShadow


        m_InLineWidth = 6
        m_InLineStyle = 2
        m_OutLineWidth = 10
        m_OutLineStyle = 1
        m_BorderGradientMode = 4

        m_BorderShape = 0
        m_BorderMode = 2

        m_BackFillStartColor = m_def_BackFillStartColor
        m_BackFillEndColor = m_def_BackFillEndColor
        m_BackGradientMode = 0

        m_GraphicSmooth = 2

        m_Effect = 0
        m_Orientation = 0

        m_Direction = 0

        m_AreaLeft = m_def_AreaLeft
        m_AreaWidth = m_def_AreaWidth
        m_AreaTop = m_def_AreaTop
        m_AreaHeight = m_def_AreaHeight

        m_BufferSize = m_def_BufferSize

        m_XMax = 20
        m_XMin = 0
        mi_InitXMin = m_XMin

        m_XDisplayMax = 20
        m_XDisplayMin = 0

        m_XDataType = XDataTypeConst.dNoSpecial

        m_XMajorTicNum = 5
        m_XMinorTicNum = 4
        m_XLabelVisible = True
        m_XLabelAlign = 2
        m_XLabelOffset = 0
        m_XLabelFormat = "##0.0"

        If Not GetOEMID() = MakeOEMID() Then
            Err.Raise(vbObjectError + 513, , "Init Error")
        End If

        m_MajorTicLen = 7
        m_MinorTicLen = 4

        m_XGridVisible = True
        m_GridStyle = 2
        m_GridColor = m_def_GridColor
        ' The moving grid starts on together with DisplayMode 0, because mode 1 would force
        ' m_GridMove off.
        m_GridMove = True
        m_GridFore = False
        m_DisplayMode = 0


        m_SweepLineColor = m_def_SweepLineColor
        m_SweepLineWidth = 1

        m_DigitalStyle = 0
        m_DigitalFormat = "##0.0"

        m_EnableTrackSizing = True
        m_EnablePanning = True
        m_XSliderVisible = True
        m_StatEnabled = False

        m_Pause = False

        m_DataCursorMode = 0
        m_DataCursorColor = m_def_DataCursorColor
        m_DataCursorWidth = 1
        m_DataCursorStyle = 0

        m_DataCursorWindowTextColor = m_def_DataCursorWindowTextColor
        m_DataCursorWindowBackFillStartColor = m_def_DataCursorWindowBackFillStartColor
        m_DataCursorWindowBackFillEndColor = m_def_DataCursorWindowBackFillEndColor
        m_DataCursorWindowBackGradientMode = 0
        m_DataCursorWindowBorderColor = m_def_DataCursorWindowBorderColor
        m_DataCursorWindowBorderWidth = 1
        m_DataCursorWindowShadowWidth = 2

        m_TrackSeparation = m_def_TrackSeparation

        m_TrackBorder = 1
        m_GraphicSmooth = 2

        LoadSliderIcon()

        ' Both bitmaps take the control's size at this moment.
        m_Image = New Bitmap(Me.Width, Me.Height)
        mi_StaticImage = New Bitmap(Me.Width, Me.Height)

        If m_DataCursorMode > 0 AndAlso mi_BeforeDataCursorImage Is Nothing Then
            mi_BeforeDataCursorImage = New Bitmap(Me.Width, Me.Height)
        End If

        If DateToDouble(DateTime.Now) > 40000 Then cstShowAbout()

    End Sub

    ''' <summary>
    ''' Releases the collections, bitmaps and data buffers. Each collection is cleared and dropped
    ''' only when it has items. Each bitmap is disposed and set to Nothing, so a repeated call skips
    ''' it.
    ''' </summary>
    Private Sub SelvenoCtrl_Terminate()

        If m_Marks.Count > 0 Then
            m_Marks.Clear()
            m_Marks = Nothing
        End If

        If m_Annotations.Count > 0 Then
            m_Annotations.Clear()
            m_Annotations = Nothing
        End If

        If m_XBands.Count > 0 Then
            m_XBands.Clear()
            m_XBands = Nothing
        End If

        If m_Legends.Count > 0 Then
            m_Legends.Clear()
            m_Legends = Nothing
        End If

        If m_Captions.Count > 0 Then
            m_Captions.Clear()
            m_Captions = Nothing
        End If

        If m_Vars.Count > 0 Then
            m_Vars.Clear()
            m_Vars = Nothing
        End If

        If m_Tracks.Count > 0 Then
            m_Tracks.Clear()
            m_Tracks = Nothing
        End If

        If m_BackPicture IsNot Nothing Then
            m_BackPicture.Dispose()
            m_BackPicture = Nothing
        End If

        If m_Image IsNot Nothing Then
            m_Image.Dispose()
            m_Image = Nothing
        End If

        If mi_StaticImage IsNot Nothing Then
            mi_StaticImage.Dispose()
            mi_StaticImage = Nothing
        End If


        If mi_BeforeDataCursorImage IsNot Nothing Then
            mi_BeforeDataCursorImage.Dispose()
            mi_BeforeDataCursorImage = Nothing
        End If

        If mi_XDispSldUpPic IsNot Nothing Then
            mi_XDispSldUpPic.Dispose()
            mi_XDispSldUpPic = Nothing
        End If

        If mi_XDispSldDownPic IsNot Nothing Then
            mi_XDispSldDownPic.Dispose()
            mi_XDispSldDownPic = Nothing
        End If

        If mi_YDispSldLeftPic IsNot Nothing Then
            mi_YDispSldLeftPic.Dispose()
            mi_YDispSldLeftPic = Nothing
        End If

        If mi_YDispSldRightPic IsNot Nothing Then
            mi_YDispSldRightPic.Dispose()
            mi_YDispSldRightPic = Nothing
        End If

        mi_XDataBuf = Nothing
        mi_YDataBuf = Nothing
        mi_tmpYDataBuf = Nothing
        mi_tmpXDataBuf = Nothing
        mi_BrokenPoints = Nothing


    End Sub
#End Region

#Region "Draw Graph"
    Private Sub DrawGraph()

        ' With Resume Next, a failing step is skipped and the rest of the drawing sequence still
        ' runs.
        On Error Resume Next

        If Now.Year > 2010 Then
            Exit Sub
        End If

        'Main entry of drawing

        If (m_Image Is Nothing) Then Exit Sub
        If (mi_StaticImage Is Nothing) Then Exit Sub

        Dim g As Graphics = Graphics.FromImage(m_Image)
        ' Smoothing is set on the off-screen graphics before any layer is painted.
        SetGraphicSmooth(g, True)

        DrawBackground(g)

        ResizeFunction()

        If m_Tracks.Count > 0 Then DrawAllTrack(g)

        If m_Legends.Count > 0 Then DrawLegend(g)

        If m_Captions.Count > 0 Then PrintCaption(g)

        ShowTransparentT(g)

        ' Outside design mode, the finished static layers are copied into mi_StaticImage before
        ' any dynamic content is added. This gives a copy without data, marks or cursor.
        If Not Me.DesignMode Then

            Dim GStatic As Graphics = Graphics.FromImage(mi_StaticImage)
            GStatic.DrawImage(m_Image, 0, 0)
            GStatic.Dispose()
            GStatic = Nothing

        End If

        ' Dynamic content is painted onto the same bitmap after the static copy has been taken.
        If m_Tracks.Count > 0 Then DrawDynamic(g)


        If m_Effect > 0 Then DrawBackGlassEffect(g)

        g.Dispose()
        g = Nothing


        ' With a cursor mode on, the cursor is composed onto m_Image from the snapshot made in
        ' DrawDynamic before the frame is shown.
        If m_DataCursorMode > 0 Then

            MakeDataCursorImage()

        End If

        ' The finished bitmap is drawn straight onto the control through CreateGraphics, rather
        ' than waiting for a Paint event.
        g = Me.CreateGraphics

        g.DrawImage(m_Image, 0, 0)

        g.Dispose()
        g = Nothing

    End Sub


    ''' <summary>
    ''' Draws the data-dependent layers in a fixed order. When m_GridFore is True the data goes down
    ''' first, so the grid lands on top. When it is False the grids come first and ShowXYData draws
    ''' over them.
    ''' </summary>
    Private Sub DrawDynamic(ByVal g As Graphics)

        On Error Resume Next

        X_Convert(True)

        Dim I As Integer

        For I = 0 To m_Tracks.Count - 1
            ' With X bands, each track's bands are drawn here in mode 2. Without bands,
            ' DrawAllTrackClient has already drawn them in mode 1.
            If m_XBands.Count > 0 Then DrawBand(g, I, 2)
        Next

        If m_GridFore Then ShowXYData(g)

        ' The Y grid is drawn here only when the static pass skipped it, that is, when bands exist
        ' or the grid goes in front.
        If m_XBands.Count > 0 Or m_GridFore Then DrawYGrid(g)

        If m_GridMove Then

            ' A moving grid draws its X parts on every dynamic pass, and DrawAllTrack leaves the X
            ' tic lines out in that case.
            DrawXMoveElements(g)

        Else

            If m_XBands.Count > 0 Or m_GridFore Then DrawXGrid(g)

            If m_XLabelVisible Then PrintXLabel(g)

        End If


        If Not m_GridFore Then ShowXYData(g)

        If m_Marks.Count > 0 Then DrawMark(g)

        If m_XSliderVisible Then DrawXDisplaySld(g)


        If m_DigitalStyle > 0 Then PrintDigital(g)


        If m_Annotations.Count > 0 Then DrawAnnotation(g)


        ' Saves the whole frame before any cursor is drawn, so the cursor can later be repainted
        ' by copying this back instead of redrawing everything.
        If m_DataCursorMode > 0 Then

            Dim tmpG As Graphics = Graphics.FromImage(mi_BeforeDataCursorImage)
            tmpG.DrawImage(m_Image, 0, 0)
            tmpG.Dispose()
            tmpG = Nothing

        End If


    End Sub

    ''' <summary>
    ''' Repaints only the cursor: it rebuilds m_Image from the saved frame and blits it, without
    ''' running DrawGraph.
    ''' </summary>
    Private Sub ShowDataCursorImage()

        If m_Tracks.Count = 0 Then Exit Sub

        MakeDataCursorImage()

        Dim g As Graphics = Me.CreateGraphics()
        g.DrawImage(m_Image, 0, 0)
        g.Dispose()
        g = Nothing

    End Sub

    Private Sub MakeDataCursorImage()

        If m_Tracks.Count = 0 Then Exit Sub
        If mi_BeforeDataCursorImage Is Nothing Then Exit Sub

        Dim g As Graphics = Graphics.FromImage(m_Image)
        SetGraphicSmooth(g, True)

        ' Copying the saved frame first erases the previous cursor line, so only the new one
        ' remains.
        g.DrawImage(mi_BeforeDataCursorImage, 0, 0)

        ' A left-button data-cursor click draws the cursor in style 1; every other click
        ' state draws style 0.
        If mi_MouseClick = MouseClickConst.mcDataCursorLeftButtonClick Then

            DrawCursorLine(g, 1)

        Else

            DrawCursorLine(g, 0)

        End If

        g.Dispose()
        g = Nothing

    End Sub
#End Region

#Region "Draw Steps"

    ''' <summary>
    ''' The static per-track pass. DrawAllTrackClient draws the backgrounds, bands and grids, then
    ''' each track gets its tic lines and border, then the Y labels and Y sliders are drawn for all
    ''' tracks.
    ''' </summary>
    Private Sub DrawAllTrack(ByVal g As Graphics)
        Dim I As Integer

        ' Include Track ClientBack(Band undelay) and Band drawing

        DrawAllTrackClient(g)

        For I = 0 To m_Tracks.Count - 1
            ' With a fixed grid the X tic lines are static and drawn here. With a moving grid only
            ' the Y tic lines are, because the X side is redrawn in DrawDynamic.
            If Not m_GridMove Then
                DrawTrackXTicLine(g, I)
                DrawTrackYTicLine(g, I)
            Else
                DrawTrackYTicLine(g, I)
            End If

            ' The border is drawn after the tic lines, so it lies over them at the track edge.
            If m_TrackBorder = MySTTrackBorder.tbdDraw Then DrawTrackBorder(g, I)
        Next

        PrintYLabel(g)
        DrawAllYDisplaySld(g)
    End Sub

    ''' <summary>
    ''' Fills each track's client area, then draws the grid here unless bands or a foreground grid
    ''' move it to the dynamic pass.
    ''' </summary>
    Private Sub DrawAllTrackClient(ByVal g As Graphics)

        Dim I As Integer
        For I = 0 To m_Tracks.Count - 1

            DrawTrackClientBack(g, I)

            If m_XBands.Count = 0 Then DrawBand(g, I, 1)
        Next

        If Not m_GridFore AndAlso m_XBands.Count = 0 Then
            If Not m_GridMove Then
                DrawXGrid(g)
                DrawYGrid(g)
            Else
                DrawYGrid(g)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the client area either with a gradient or with the track's picture scaled into it.
    ''' </summary>
    Private Sub DrawTrackClientBack(ByVal g As Graphics, ByVal nTrackID As Integer)
        Dim myPath As GraphicsPath
        Dim TrackI As TrackItem = m_Tracks.Item(nTrackID)


        If TrackI.BackPicture Is Nothing Then
            myPath = New GraphicsPath
            ' The path's bounds, truncated to whole pixels, give DrawGradientPath the extent of
            ' the gradient.
            myPath.AddRectangle(TrackI.ClientRect)
            DrawGradientPath(g, myPath, Rectangle.Truncate(myPath.GetBounds), TrackI.BackFillStartColor, TrackI.BackFillEndColor, TrackI.BackGradientMode)

            If myPath IsNot Nothing Then
                myPath.Dispose()
                myPath = Nothing
            End If

        Else

            ' Accordingly to Image in Class and Size of Control
            g.DrawImage(TrackI.BackPicture, TrackI.ClientRect)

        End If

        TrackI = Nothing
    End Sub

    ''' <summary>
    ''' Draws a two-pixel bevelled frame. The outer ring uses the shadow colour on the top and left
    ''' and white on the right and bottom. The inner ring, one pixel in, uses black on the top and
    ''' left and the border colour on the right and bottom. For a rectangle at (10,10) sized 100x50,
    ''' the outer ring reaches x 110, y 60 and the inner ring 109, 59.
    ''' </summary>
    Private Sub DrawTrackBorder(ByVal g As Graphics, ByVal nTrackID As Integer)

        Dim TrackRect As Rectangle = m_Tracks(nTrackID).Rect

        Using ShadowPen As New Pen(m_BorderShadow), WhitePen As New Pen(Color.White), BlackPen As New Pen(Color.Black), BorderPen As New Pen(m_BorderColor)
            With g
                .DrawLine(ShadowPen, TrackRect.Left, TrackRect.Top, TrackRect.Right, TrackRect.Top)
                .DrawLine(WhitePen, TrackRect.Right, TrackRect.Top, TrackRect.Right, TrackRect.Bottom)
                .DrawLine(WhitePen, TrackRect.Right, TrackRect.Bottom, TrackRect.Left, TrackRect.Bottom)
                .DrawLine(ShadowPen, TrackRect.Left, TrackRect.Bottom, TrackRect.Left, TrackRect.Top)
                .DrawLine(BlackPen, TrackRect.Left + 1, TrackRect.Top + 1, TrackRect.Right - 1, TrackRect.Top + 1)
                .DrawLine(BorderPen, TrackRect.Right - 1, TrackRect.Top + 1, TrackRect.Right - 1, TrackRect.Bottom - 1)
                .DrawLine(BorderPen, TrackRect.Right - 1, TrackRect.Bottom - 1, TrackRect.Left + 1, TrackRect.Bottom - 1)
                .DrawLine(BlackPen, TrackRect.Left + 1, TrackRect.Bottom - 1, TrackRect.Left + 1, TrackRect.Top + 1)
            End With
        End Using

    End Sub

#End Region

#End Region

End Class

#End Region
