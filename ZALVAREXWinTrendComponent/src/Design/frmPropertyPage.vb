' Declares the fields of a Windows Forms dialog, a partial class deriving from Form, whose
' controls cover a Trend's buffer size, orientation, area, grid, sweep line, tracks, scales,
' bands, variables, legends, marks and annotations. Because the class is Partial, these
' declarations merge at compile time with every other Partial declaration of frmPropertyPage in
' the same namespace. Its shared state is one Trend reference, one TrackItem, ScaleItem and
' BandItem reference each, and a Boolean flag, all private to the form.
Imports System.ComponentModel

Namespace Design

Partial Public Class frmPropertyPage
    Inherits Form

#Region "Private member"
    ''' <summary>
    ''' Typed with IContainer from System.ComponentModel, which the Imports above lets this file
    ''' name without qualification.
    ''' </summary>
    Private components As IContainer
    ''' <summary>
    ''' Holds a single Trend reference for the whole form; it is Nothing until some code assigns it.
    ''' </summary>
    Private defMyControl As Trend
#End Region

	''' <summary>
	''' Friend makes each control reachable from anywhere in the assembly, and WithEvents lets
	''' methods in any part of this partial class bind to the control's events through Handles
	''' clauses.
	''' </summary>
	Friend WithEvents lblHomePage As LinkLabel
	Friend WithEvents txtBufferSize As TextBox
	Friend WithEvents cmbOrientation As ComboBox
	Friend WithEvents grpArea As GroupBox
	''' <summary>
	''' These four NumericUpDown fields sit next to grpArea and store Decimal values, so code
	''' copying them into integer or single properties has to convert them.
	''' </summary>
	Friend WithEvents vscAreaLeft As NumericUpDown
	Friend WithEvents vscAreaTop As NumericUpDown
	Friend WithEvents vscAreaWidth As NumericUpDown
	Friend WithEvents vscAreaHeight As NumericUpDown
	Friend WithEvents grpGrid As GroupBox
	Friend WithEvents Label23 As Label
	Friend WithEvents chkGridMove As CheckBox
	Friend WithEvents grpSweepLine As GroupBox
	Friend WithEvents Label24 As Label
	Friend WithEvents chkEnablePanning As CheckBox
	Friend WithEvents chkStatEnabled As CheckBox
	Friend WithEvents cmbGridStyle As ComboBox
	Friend WithEvents cmbDisplayMode As ComboBox
	Friend WithEvents cmbDirection As ComboBox
	Friend WithEvents vscSweepLineWidth As NumericUpDown
	Friend WithEvents chkEnableTrackSizing As CheckBox
	Friend WithEvents grpTrack As GroupBox
	Friend WithEvents vscTrackXTicOffset As NumericUpDown
	Friend WithEvents vscTrackStopPos As NumericUpDown
	Friend WithEvents vscTrackStartPos As NumericUpDown
	Friend WithEvents grpScale As GroupBox
	Friend WithEvents cmbScaleDataType As ComboBox
	Friend WithEvents txtScaleMin As TextBox
	Friend WithEvents txtScaleMax As TextBox
	Friend WithEvents txtScaleDisplayMin As TextBox
	Friend WithEvents txtScaleDisplayMax As TextBox
	Friend WithEvents chkScaleInvert As CheckBox
	Friend WithEvents cmdScaleLabelFont As Button
	Friend WithEvents vscScaleLabelOffset As NumericUpDown
	Friend WithEvents cmbScaleLabelAlignMode As ComboBox
	Friend WithEvents txtScaleLabelFormat As TextBox
	Friend WithEvents chkScaleLabelVisible As CheckBox
	Friend WithEvents vscScaleStartPos As NumericUpDown
	Friend WithEvents vscScaleStopPos As NumericUpDown
	Friend WithEvents chkScaleVisible As CheckBox
	Friend WithEvents chkScaleGridVisible As CheckBox
	Friend WithEvents chkScaleSliderVisible As CheckBox
	Friend WithEvents vscScaleMajorTicNum As NumericUpDown
	Friend WithEvents vscScaleMinorTicNum As NumericUpDown
	Friend WithEvents vscScaleTicOffset As NumericUpDown
	Friend WithEvents cmbScaleTicMode As ComboBox
	''' <summary>
	''' The TreeView sits beside the add and remove buttons and the add-type combo box.
	''' </summary>
	Friend WithEvents treTrack As TreeView
	Friend WithEvents cmdTrackAdd As Button
	Friend WithEvents cmdTrackRemove As Button
	Friend WithEvents cmbTrackAddType As ComboBox
	Friend WithEvents grpTrackBand As GroupBox
	Friend WithEvents txtTrackBandStartValue As TextBox
	Friend WithEvents txtTrackBandStopValue As TextBox
	Friend WithEvents cmbTrackXTicMode As ComboBox
	Friend WithEvents grpMisc As GroupBox
	Friend WithEvents vscTrackSeparation As NumericUpDown
	Friend WithEvents vscMajorTicLen As NumericUpDown
	Friend WithEvents vscMinorTicLen As NumericUpDown
	Friend WithEvents chkTrackBorder As CheckBox
	''' <summary>
	''' Like the other NumericUpDown fields, the track and scale ID fields store Decimal values.
	''' </summary>
	Friend WithEvents vscVarTrackID As NumericUpDown
	Friend WithEvents vscVarScaleID As NumericUpDown
	Friend WithEvents vscVarPointSize As NumericUpDown
	Friend WithEvents chkVarAreaFill As CheckBox
	Friend WithEvents txtVarDeltaX As TextBox
	Friend WithEvents txtVarLastX As TextBox
	Friend WithEvents txtVarSetPointValue As TextBox
	Friend WithEvents vscVarLineWidth As NumericUpDown
	Friend WithEvents grpVarDigital As GroupBox
	Friend WithEvents tabCST As TabPage
	Friend WithEvents GroupBox4 As GroupBox
	Friend WithEvents Label148 As Label
	''' <summary>
	''' Alpha is held in a NumericUpDown of its own, apart from any color field.
	''' </summary>
	Friend WithEvents vscLegendBorderColorAlpha As NumericUpDown
	Friend WithEvents Label150 As Label
	Friend WithEvents vscLegendBorderWidth As NumericUpDown
	Friend WithEvents cmdLegendAdd As Button
	Friend WithEvents cmdLegendRemove As Button
	Friend WithEvents Label64 As Label
	Friend WithEvents vscVarPointFillEndColorAlpha As NumericUpDown
	Friend WithEvents Label151 As Label
	Friend WithEvents vscVarPointFillStartColorAlpha As NumericUpDown
	Friend WithEvents cmbVarPointGradientMode As ComboBox
	Friend WithEvents Label155 As Label
	Friend WithEvents vscVarPointShadowWidth As NumericUpDown
	Friend WithEvents GroupBox2 As GroupBox
	Friend WithEvents Label66 As Label
	Friend WithEvents vscVarPointBorderColorAlpha As NumericUpDown
	Friend WithEvents Label157 As Label
	Friend WithEvents vscVarPointBorderWidth As NumericUpDown
	''' <summary>
	''' A TabControl with two TabPage fields, general and appearance, declared alongside it; the
	''' annotation controls further down use the same split.
	''' </summary>
	Friend WithEvents tabMarkPage As TabControl
	Friend WithEvents pagMarkGeneral As TabPage
	Friend WithEvents pagMarkAppearance As TabPage
	Friend WithEvents chkMarkPictureTransparent As CheckBox
	Friend WithEvents Label158 As Label
	Friend WithEvents vscMarkFillEndColorAlpha As NumericUpDown
	Friend WithEvents Label159 As Label
	Friend WithEvents vscMarkFillStartColorAlpha As NumericUpDown
	Friend WithEvents Label160 As Label
	Friend WithEvents vscMarkShadowWidth As NumericUpDown
	Friend WithEvents cmbMarkGradientMode As ComboBox
	Friend WithEvents GroupBox3 As GroupBox
	Friend WithEvents Label164 As Label
	Friend WithEvents vscMarkBorderColorAlpha As NumericUpDown
	Friend WithEvents Label166 As Label
	Friend WithEvents vscMarkBorderWidth As NumericUpDown
	''' <summary>
	''' This pair repeats the general and appearance layout used for marks.
	''' </summary>
	Friend WithEvents tabAnnotationPage As TabControl
	Friend WithEvents pagAnnotationGeneral As TabPage
	Friend WithEvents pagAnnotationAppearance As TabPage
	Friend WithEvents Label93 As Label
	Friend WithEvents vscAnnotationTextColorAlpha As NumericUpDown
	Friend WithEvents GroupBox5 As GroupBox
	Friend WithEvents Label94 As Label
	''' <summary>
	''' The annotation back fill has separate start and end alpha fields, the same as the mark fill
	''' and the variable point fill.
	''' </summary>
	Friend WithEvents vscAnnotationBackFillEndColorAlpha As NumericUpDown
	Friend WithEvents Label101 As Label
	Friend WithEvents vscAnnotationBackFillStartColorAlpha As NumericUpDown

#Region "Private member"
    ''' <summary>
    ''' A Boolean field that stays False, the Visual Basic default, until code assigns it.
    ''' </summary>
    Private m_SaveAutoRedraw As Boolean

    ''' <summary>
    ''' Each of these three item references starts as Nothing, so any code that reads one before
    ''' assigning it has to handle Nothing.
    ''' </summary>
    Private m_Track As TrackItem
    Private m_Scale As ScaleItem
    Private m_TrackBand As BandItem
#End Region

End Class

End Namespace
