' Sets up a form that works on one Slider instance. The constructor stores that Slider, sets five
' initialization flags to True, builds the designer controls and then calls AllPages_InitValues.
' Dispose releases the designer component container before the base Form cleans up.
Namespace Design

    Partial Public Class frmPropertyPage
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Declared WithEvents, so any handler elsewhere in the partial class that names one of
        ''' these controls in a Handles clause is attached automatically when the field is assigned.
        ''' </summary>
        Public WithEvents lblTitle5 As System.Windows.Forms.Label
        Public WithEvents Frame2 As System.Windows.Forms.GroupBox
        Public WithEvents lblTitle1 As System.Windows.Forms.Label
        Public WithEvents lblTitle2 As System.Windows.Forms.Label
        Public WithEvents lblTitle0 As System.Windows.Forms.Label
        Friend WithEvents tabCST As System.Windows.Forms.TabPage
        Public WithEvents Label10 As System.Windows.Forms.Label
        Public WithEvents Label11 As System.Windows.Forms.Label
        Public WithEvents Label14 As System.Windows.Forms.Label
        Public WithEvents Label15 As System.Windows.Forms.Label
        Public WithEvents Label41 As System.Windows.Forms.Label
        Public WithEvents imgIcon As System.Windows.Forms.PictureBox
        Public WithEvents Label58 As System.Windows.Forms.Label
        Public WithEvents Label59 As System.Windows.Forms.Label
        Public WithEvents Label60 As System.Windows.Forms.Label
        Public WithEvents Label61 As System.Windows.Forms.Label
        Public WithEvents Label62 As System.Windows.Forms.Label
        Public WithEvents Label63 As System.Windows.Forms.Label
        Public WithEvents cmbDirection As System.Windows.Forms.ComboBox
        Public WithEvents cmbOrientation As System.Windows.Forms.ComboBox
        Public WithEvents cmdBarOnPicture As System.Windows.Forms.Button
        Public WithEvents cmdBarOnColor As System.Windows.Forms.Button
        Public WithEvents cmdBarOffPicture As System.Windows.Forms.Button
        Public WithEvents cmdBarOffColor As System.Windows.Forms.Button
        Public WithEvents Label49 As System.Windows.Forms.Label
        Public WithEvents Label46 As System.Windows.Forms.Label
        Public WithEvents Label40 As System.Windows.Forms.Label
        Public WithEvents Label39 As System.Windows.Forms.Label
        Public WithEvents Label48 As System.Windows.Forms.Label
        Public WithEvents cmdDigitalColor As System.Windows.Forms.Button

#Region " Initialize Functions "

        Sub New(ByVal component As Slider)
            MyBase.New()
            ' All five flags are True before InitializeComponent and AllPages_InitValues run, so
            ' both calls see them set.
            m_BackgroundInitFlag = True
            m_BarInitFlag = True
            m_TicInitFlag = True
            m_KnobInitFlag = True
            m_CaptionInitFlag = True
            ' 선언 : 개체 변수
            defMyControl = component
            ' 지시자 : 디자이너 관리 구성 요소에서 이 호출은 필수
            InitializeComponent()
            ' 추가 : InitializeComponent() 호출 뒤에 초기화 코드 추가
            AllPages_InitValues()
        End Sub

        ''' <summary>
        ''' The components container is Nothing when the designer added no components to it, so it
        ''' is checked before use. MyBase.Dispose runs whether or not disposing is True.
        ''' </summary>
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

#End Region

    End Class

End Namespace
