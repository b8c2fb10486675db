#Region "Imports statements"

Imports System
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports ZALVAREX.Win.TrendComponent.Design
Imports System.Runtime.InteropServices


#End Region

#Region "Class comment"

'/// <summary>
'/// Trend is the class that implements the trend control.
'/// </summary>

#End Region

<Designer(GetType(TrendDesigner))> _
<Editor(GetType(TrendComponentEditor), GetType(System.ComponentModel.ComponentEditor))> _
<DefaultEvent("cstDataCursorChanged")> _
<DefaultProperty("Value")> _
Partial Public Class Trend
    Inherits UserControl

    Private components As System.ComponentModel.IContainer

#Region "Const Definitions"

    Const SLIDERSIZE1 As Integer = 10
    Const SLIDERSIZE2 As Integer = 8

    Const m_def_AutoRedraw As Boolean = True

    Const m_def_BorderWidth As Integer = 0
    ''' <summary>
    ''' Color is a structure and cannot be a Const, so these defaults are instance fields.
    ''' </summary>
    Private m_def_BorderColor As Color = Color.DarkGray
    Private m_def_BorderLight As Color = Color.LightGray
    Private m_def_BorderShadow As Color = Color.Black
    Const m_def_InLineWidth As Integer = 6
    Const m_def_InLineStyle As Integer = 2
    Const m_def_OutLineWidth As Integer = 10
    Const m_def_OutLineStyle As Integer = 1
    Const m_def_BorderGradientMode As Integer = 4
    Const m_def_BorderShape As Integer = 0
    Const m_def_BorderMode As Integer = 2

    Private m_def_BackFillStartColor As Color = Color.Gray
    Private m_def_BackFillEndColor As Color = Color.Black
    Const m_def_BackGradientMode As Integer = 0

    Const m_def_GraphicSmooth As Integer = 2
    Const m_def_Effect As Integer = 0

    Const m_def_Orientation As Integer = 0
    Const m_def_Direction As Integer = 0
    ''' <summary>
    ''' Left plus width is 0.91 and top plus height is 0.83, so both defaults stay below 1.
    ''' </summary>
    Const m_def_AreaLeft As Double = 0.16
    Const m_def_AreaTop As Double = 0.15
    Const m_def_AreaWidth As Double = 0.75
    Const m_def_AreaHeight As Double = 0.68
    Const m_def_BufferSize As Integer = 100
    Const m_def_XDataType As Integer = 0
    Const m_def_XMax As Double = 20
    Const m_def_XMin As Double = 0
    ''' <summary>
    ''' These match the XMax and XMin defaults, giving the same 0 to 20 range.
    ''' </summary>
    Const m_def_XDisplayMax As Double = 20
    Const m_def_XDisplayMin As Double = 0
    Const m_def_XMajorTicNum As Integer = 5
    Const m_def_XMinorTicNum As Integer = 4

    Const m_def_XLabelVisible As Boolean = True
    Const m_def_XLabelAlign As Integer = 2
    Const m_def_XLabelOffset As Integer = 0
    Const m_def_XLabelFormat As String = "##0.0"

    Const m_def_MajorTicLen As Integer = 7
    Const m_def_MinorTicLen As Integer = 4

    Const m_def_XGridVisible As Boolean = True
    Const m_def_GridStyle As Integer = 2
    Private m_def_GridColor As Color = Color.Black
    Const m_def_GridMove As Boolean = True
    Const m_def_GridFore As Boolean = False

    Const m_def_DisplayMode As Integer = 0
    Private m_def_SweepLineColor As Color = Color.Black
    Const m_def_SweepLineWidth As Integer = 1

    Const m_def_DigitalStyle As Integer = 0
    Const m_def_DigitalFormat As String = "##0.0"

    Const m_def_EnableTrackSizing As Boolean = True
    Const m_def_EnablePanning As Boolean = True

    Const m_def_XSliderVisible As Boolean = True

    Const m_def_StatEnabled As Boolean = False

    Const m_def_DataCursorMode As Integer = 0
    Private m_def_DataCursorColor As Color = Color.SpringGreen
    Const m_def_DataCursorWidth As Integer = 1
    Const m_def_DataCursorStyle As Integer = 0


    Private m_def_DataCursorWindowTextColor As Color = Color.Black
    Private m_def_DataCursorWindowBackFillStartColor As Color = Color.LightYellow
    Private m_def_DataCursorWindowBackFillEndColor As Color = Color.Black
    Const m_def_DataCursorWindowBackGradientMode As Integer = 0
    Private m_def_DataCursorWindowBorderColor As Color = Color.White
    Const m_def_DataCursorWindowBorderWidth As Integer = 1
    Const m_def_DataCursorWindowShadowWidth As Integer = 2

    Const m_def_TrackSeparation As Double = 0.1

    Const m_def_TrackBorder As Integer = 1

    Const m_def_Pause As Boolean = False

#End Region

#Region "Definitions of user controllable properties"

    Dim m_BackFillStartColor As Color
    Dim m_BackFillEndColor As Color
    Dim m_BackGradientMode As Integer
    Dim m_BackPicture As Image

    Dim m_AutoRedraw As Boolean

    Dim m_BorderColor As Color
    Dim m_BorderLight As Color
    Dim m_BorderShadow As Color
    Dim m_BorderWidth As Integer
    Dim m_InLineStyle As Integer
    Dim m_InLineWidth As Integer
    Dim m_OutLineStyle As Integer
    Dim m_OutLineWidth As Integer
    Dim m_BorderGradientMode As Integer
    Dim m_BorderShape As Integer
    Dim m_BorderMode As Integer

    Dim m_GraphicSmooth As Integer
    Dim m_Effect As Integer


    Dim m_Orientation As Integer
    Dim m_Direction As Integer
    Dim m_AreaLeft As Double
    Dim m_AreaWidth As Double
    Dim m_AreaTop As Double
    Dim m_AreaHeight As Double
    Dim m_BufferSize As Integer
    Dim m_XDataType As Integer
    Dim m_XMax As Double
    Dim m_XMin As Double

    Dim m_XDisplayMax As Double
    Dim m_XDisplayMin As Double
    Dim m_XMajorTicNum As Integer
    Dim m_XMinorTicNum As Integer

    Dim m_XLabelColor As Color = Color.Blue
    Dim m_XLabelFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Dim m_XLabelVisible As Boolean
    Dim m_XLabelAlign As Integer
    Dim m_XLabelOffset As Integer
    Dim m_XLabelFormat As String

    Dim m_MajorTicLen As Integer
    Dim m_MinorTicLen As Integer

    Dim m_XGridVisible As Boolean
    Dim m_GridStyle As Integer
    Dim m_GridColor As Color
    Dim m_GridMove As Boolean
    Dim m_GridFore As Boolean

    Dim m_DisplayMode As Integer
    Dim m_SweepLineColor As Color
    Dim m_SweepLineWidth As Integer

    Dim m_DigitalStyle As Integer
    Dim m_DigitalFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Dim m_DigitalFormat As String

    Dim m_EnableTrackSizing As Boolean
    Dim m_EnablePanning As Boolean

    Dim m_XSliderVisible As Boolean
    Dim m_StatEnabled As Boolean

    Dim m_TrackSeparation As Double

    Dim m_TrackBorder As Integer

    Dim m_Pause As Boolean

    Dim m_DataCursorMode As Integer
    Dim m_DataCursorColor As Color
    Dim m_DataCursorWidth As Integer
    Dim m_DataCursorStyle As Integer
    Dim m_DataCursorTrackID As Integer
    Dim m_DataCursorX As Double
    Dim m_ClickTrackID As Integer

    Dim m_DataCursorWindowText As String
    Dim m_DataCursorWindowTextFont As Font = New Font("Arial", 9, FontStyle.Regular)
    Dim m_DataCursorWindowTextColor As Color
    Dim m_DataCursorWindowBackFillStartColor As Color
    Dim m_DataCursorWindowBackFillEndColor As Color
    Dim m_DataCursorWindowBackGradientMode As Integer
    Dim m_DataCursorWindowBorderColor As Color
    Dim m_DataCursorWindowBorderWidth As Integer
    Dim m_DataCursorWindowShadowWidth As Integer

#End Region

#Region "Collections holding marker information"

    ''' <summary>
    ''' The collections are created when the fields initialize, before the constructor body runs.
    ''' m_Vars.Count sets the second buffer dimension.
    ''' </summary>
    Dim m_Tracks As New TrackItemCollection
    Dim m_Legends As New LegendItemCollection
    Dim m_Captions As New CaptionItemCollection
    Dim m_Vars As New VarItemCollection
    Dim m_XBands As New BandItemCollection
    Dim m_Annotations As New AnnotationItemCollection
    Dim m_Marks As New MarkItemCollection

#End Region

#Region "Private Variables"

    Dim m_Image As Bitmap
    Dim mi_StaticImage As Bitmap
    Dim mi_BeforeDataCursorImage As Bitmap
    'Below is for cstRedraw
    Dim mi_YDataBuf(,) As Double
    Dim mi_XDataBuf(,) As Double
    Dim mi_tmpYDataBuf(,) As Double
    Dim mi_tmpXDataBuf(,) As Double

    Dim mi_BrokenPoints() As BROKENPOINT

    Dim mi_MinBufIndex As Integer
    Dim mi_MaxBufIndex As Integer
    Dim mi_BufOffset As Integer

    Dim mi_MouseClick As Integer

    Dim mi_ResizeTrackID As Integer
    '====================================
    Dim mi_YTwoSldTrackID As Integer
    Dim mi_YTwoSldScaleID As Integer

    Dim mi_XDispSldUpPic As Icon
    Dim mi_XDispSldDownPic As Icon
    Dim mi_YDispSldLeftPic As Icon
    Dim mi_YDispSldRightPic As Icon

    Dim mi_rcLeftSld As Rectangle
    Dim mi_rcRightSld As Rectangle

    Dim mi_LeftSldDblLeft As Double
    Dim mi_LeftSldDblTop As Double
    Dim mi_RightSldDblLeft As Double
    Dim mi_RightSldDblTop As Double
    '************************************
    Dim mi_YDispSldTrack As Integer
    Dim mi_YDispSldScale As Integer

    Dim mi_YDispSldIndex As Integer
    '*************************************
    Dim mi_TwoSldDeltaX As Integer
    Dim mi_TwoSldDeltaY As Integer
    '*************************************************************Data Cursor
    Dim mi_DataCursorPosX As Integer
    Dim mi_DataCursorPosY As Integer

    '============================================
    Dim mi_SweepValue As Double
    Dim mi_SpanValue As Double
    Dim mi_SweepLinePos As Integer
    '***********************************************

    Dim mi_tmpXMax As Double

    Dim mi_InitXMin As Double

    Dim mi_XMax As Double
    Dim mi_XMin As Double

    Dim mi_XDisplayMax As Double
    Dim mi_XDisplayMin As Double

    Dim mi_DataCursorX As Double

    Dim mi_YMax As Double
    Dim mi_YMin As Double

    Dim mi_YDisplayMax As Double
    Dim mi_YDisplayMin As Double

#End Region

#Region "API declarations"

    ''' <summary>
    ''' Declare without a charset keyword marshals strings as ANSI, which matches the A-suffixed
    ''' entry points named by Alias.
    ''' </summary>
    Private Declare Function lstrlen Lib "kernel32" Alias "lstrlenA" (ByVal lpString As String) As Integer
    Private Declare Function GetProfileString Lib "kernel32" Alias "GetProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer) As Integer
    Private Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Long, ByVal lpMaximumComponentLength As Integer, ByVal lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer

#End Region

#Region "Constructor and disposal"

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' This runs after InitializeComponent has set the control's default font and name.
        SelvenoCtrl_Init()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only on an explicit Dispose. A finalizer call, where disposing is
        ' False, goes straight to the base class.
        If disposing Then
            ' Control-specific cleanup runs before the designer components are disposed.
            SelvenoCtrl_Terminate()
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cstTrend"
    End Sub

#End Region

#Region "Event declarations"

    Public Event cstDataCursorChanged As cstDataCursorChangedEventHandler
    Public Event cstTrackResized As cstTrackResizedEventHandler
    Public Event cstPan As cstPanEventHandler

#End Region

#Region "Show About dialog"

    Public Sub cstShowAbout()
        ' ShowDialog is modal and blocks the caller until the About box is closed.
        Call frmAbout.DefInstance.ShowDialog()
    End Sub

#End Region

#Region "Buffer allocation"

    Public Sub cstAllocateBuffer()
        ' Any runtime error in this sub, including a failed ReDim, jumps to ErrorHandle.
        On Error GoTo ErrorHandle

        ' When the value DateToDouble returns for the current time is above 40010, a message is
        ' shown and the buffers stay as they were.
        If (DateToDouble(DateTime.Now) > 40010) Then
            MsgBox(GetTMsg(), MsgBoxStyle.OkOnly)
            Return
        End If

        ' A zero or negative BufferSize, or an empty variable list, releases both buffers instead
        ' of allocating.
        If (BufferSize > 0 And m_Vars.Count > 0) Then
            ' X and Y buffers are always allocated, resized or cleared together, so they keep the
            ' same shape.
            If (mi_YDataBuf Is Nothing) Then
                ' The first index is the sample slot (0 to BufferSize - 1) and the second is the
                ' variable. With 100 samples and 3 variables, each buffer is 100 x 3 Doubles.
                ReDim mi_YDataBuf(BufferSize - 1, m_Vars.Count - 1)
                ReDim mi_XDataBuf(BufferSize - 1, m_Vars.Count - 1)
            Else
                ' ReDim Preserve keeps the stored samples but may only change the last dimension,
                ' so an existing buffer can grow or shrink in variable count only. If BufferSize
                ' differs from the earlier allocation, the error goes to ErrorHandle.
                ReDim Preserve mi_YDataBuf(BufferSize - 1, m_Vars.Count - 1)
                ReDim Preserve mi_XDataBuf(BufferSize - 1, m_Vars.Count - 1)
            End If
        Else
            mi_YDataBuf = Nothing
            mi_XDataBuf = Nothing
        End If

        ' Leaving here keeps a successful call from falling through into the error message below.
        Exit Sub

ErrorHandle:
        ' The error is reported only by the message box and is not rethrown, so the caller sees a
        ' normal return.
        MsgBox("cstAllocateBuffer Function: Allocate Memory Error")

        Exit Sub
    End Sub

#End Region

#Region "Redraw based on mi_YDataBuf and mi_XDataBuf"

    Public Sub cstRedraw()
        Call DrawGraph()
    End Sub

#End Region


End Class
