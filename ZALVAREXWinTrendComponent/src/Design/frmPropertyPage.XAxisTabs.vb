' Event handlers for a design-time property page that edit a trend control, defMyControl, across
' several tabs: per-variable point border and shadow, digital readout settings, X-axis range and
' labels, the data cursor and its pop-up window, and X-axis bands. Each tab follows the same
' pattern. An InitValues routine raises that tab's init flag, copies the control's current
' properties into the editors, then lowers the flag. Every change handler writes back only while
' the flag is clear, so loading values does not echo them into the control. Per-variable and
' per-band edits go to the item at the list box's SelectedIndex. The band list is kept
' index-aligned with defMyControl.XBands and the designer container.
#Region "Imports"

Imports System.ComponentModel
Imports System.Security.Permissions
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design.Serialization
Imports System.CodeDom
Imports ZALVAREX.Win.TrendComponent.Design

#End Region

Namespace Design

#Region "frmPropertyPage"

    Partial Public Class frmPropertyPage
        Inherits System.Windows.Forms.Form

#Region "用户类型变量,属性以及事件映射"

#Region "选项页——数据变量"

        ''' <summary>
        ''' Opens a colour picker for the selected variable's point border. The alpha channel is
        ''' kept separate from the dialog's RGB choice. The button's BackColor always takes the new
        ''' colour, but the variable is written only while m_VarInitFlag is clear.
        ''' </summary>
        Private Sub cmdVarPointBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdVarPointBorderColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            Dim OldColor As Color = cmdVarPointBorderColor.BackColor
            ' ColorDialog has no alpha support, so the dialog is seeded with an opaque copy of the
            ' current colour.
            m_dlgColor.Color = Color.FromArgb(255, OldColor.R, OldColor.G, OldColor.B)
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Color.FromArgb(alpha, baseColor) keeps the picked RGB and takes alpha from the
                ' scrollbar. For example, scrollbar 128 and a picked (255,0,0) give (128,255,0,0).
                cmdVarPointBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscVarPointBorderColorAlpha.Value), m_dlgColor.Color)
                If m_VarInitFlag = False Then
                    ' Writes to the Vars entry at lstVarCollection.SelectedIndex, so a variable
                    ' must be selected. The redraw then shows the change on the design surface.
                    defMyControl.Vars(lstVarCollection.SelectedIndex).PointBorderColor = cmdVarPointBorderColor.BackColor
                    defMyControl.cstRedraw()
                End If
            End If
        End Sub

        ''' <summary>
        ''' Changes only the alpha of the stored border colour and keeps its RGB. For example, a
        ''' stored (255,0,128,255) with the scrollbar at 64 becomes (64,0,128,255). The button is
        ''' then given the same colour so it stays in step with the property.
        ''' </summary>
        Private Sub vscVarPointBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarPointBorderColorAlpha.ValueChanged
            If m_VarInitFlag = False Then
                With defMyControl.Vars(lstVarCollection.SelectedIndex)
                    .PointBorderColor = Color.FromArgb(Convert.ToInt32(vscVarPointBorderColorAlpha.Value), .PointBorderColor.R, .PointBorderColor.G, .PointBorderColor.B)
                    cmdVarPointBorderColor.BackColor = .PointBorderColor
                End With
                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' The scrollbar value becomes the shadow width in whole units via Convert.ToInt32.
        ''' </summary>
        Private Sub vscVarPointShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarPointShadowWidth.ValueChanged
            If m_VarInitFlag = False Then
                defMyControl.Vars(lstVarCollection.SelectedIndex).PointShadowWidth = Convert.ToInt32(vscVarPointShadowWidth.Value)
                defMyControl.cstRedraw()
            End If
        End Sub

#End Region

#Region "选项页——数字设置"

        ''' <summary>
        ''' DigitalStyle is set on the control itself, not on the selected variable, even though
        ''' this sits with the per-variable editors. The combo box's item order must match the
        ''' control's style numbering, because the raw index is stored.
        ''' </summary>
        Private Sub cmbVarDigitalStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVarDigitalStyle.SelectedIndexChanged
            If m_VarInitFlag = False Then
                defMyControl.DigitalStyle = cmbVarDigitalStyle.SelectedIndex
                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' Runs on every keystroke, so each partial format string is stored and redrawn as it is
        ''' typed.
        ''' </summary>
        Private Sub txtVarDigitalFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVarDigitalFormat.TextChanged
            If m_VarInitFlag = False Then
                defMyControl.DigitalFormat = txtVarDigitalFormat.Text
                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' The font dialog is seeded with the control's current digital font. Unlike the other
        ''' handlers in this group, the result is written without checking m_VarInitFlag.
        ''' </summary>
        Private Sub cmdVarDigitalFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdVarDigitalFont.Click
            Dim dlgFont As New FontDialog
            dlgFont.Font = defMyControl.DigitalFont
            If dlgFont.ShowDialog() = Windows.Forms.DialogResult.OK Then
                defMyControl.DigitalFont = dlgFont.Font
                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' The integer scrollbar position is stored as a Double, so DigitalX only takes
        ''' whole-number steps from this editor.
        ''' </summary>
        Private Sub vscVarDigitalX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarDigitalX.ValueChanged
            If m_VarInitFlag = False Then
                defMyControl.Vars(lstVarCollection.SelectedIndex).DigitalX = Convert.ToDouble(vscVarDigitalX.Value)
                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' Same as DigitalX: the vertical position of the selected variable's readout is set from
        ''' the scrollbar as a Double.
        ''' </summary>
        Private Sub vscVarDigitalY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscVarDigitalY.ValueChanged
            If m_VarInitFlag = False Then
                defMyControl.Vars(lstVarCollection.SelectedIndex).DigitalY = Convert.ToDouble(vscVarDigitalY.Value)
                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' The digital colour takes the dialog result as is, with no separate alpha scrollbar. Any
        ''' alpha held in the button's colour is passed to the dialog and lost on return.
        ''' </summary>
        Private Sub cmdVarDigitalColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdVarDigitalColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            m_dlgColor.Color = cmdVarDigitalColor.BackColor
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cmdVarDigitalColor.BackColor = m_dlgColor.Color
                If m_VarInitFlag = False Then
                    defMyControl.Vars(lstVarCollection.SelectedIndex).DigitalColor = cmdVarDigitalColor.BackColor
                    defMyControl.cstRedraw()
                End If
            End If
        End Sub

#End Region

#Region "选项页——X轴设置"

        ''' <summary>
        ''' Loads the X-axis tab from the control. The flag must be set before any editor is
        ''' touched, because each assignment fires its change handler; without it the partly loaded
        ''' values would be written back. Each scrollbar value must lie within that scrollbar's
        ''' Minimum and Maximum, and each combo index within its item count, or the assignment
        ''' throws.
        ''' </summary>
        Private Sub tabXAxis_InitValues()
            m_XAxisInitFlag = True
            With defMyControl
                cmbXDataType.SelectedIndex = .XDataType
                ' The "#0.00" format shows two decimals, e.g. 3.14159 becomes "3.14". Because the
                ' flag is set, the stored value keeps its full precision until the user edits the
                ' box.
                txtXMin.Text = Format(.XMin, "#0.00")
                txtXMax.Text = Format(.XMax, "#0.00")
                txtXDisplayMin.Text = Format(.XDisplayMin, "#0.00")
                txtXDisplayMax.Text = Format(.XDisplayMax, "#0.00")
                vscXMajorTicNum.Value = .XMajorTicNum
                vscXMinorTicNum.Value = .XMinorTicNum
                chkXGridVisible.Checked = .XGridVisible
                chkXSliderVisible.Checked = .XSliderVisible
                cmdXLabelColor.BackColor = .XLabelColor
                vscXLabelOffset.Value = .XLabelOffset
                cmbXLabelAlign.SelectedIndex = .XLabelAlign
                txtXLabelFormat.Text = .XLabelFormat
                chkXLabelVisible.Checked = .XLabelVisible
            End With
            ' From here on, edits in the tab write straight to defMyControl.
            m_XAxisInitFlag = False
        End Sub

        ''' <summary>
        ''' Stores the data-type index. Choosing index 1 also turns grid movement off, both on the
        ''' checkbox and on the control. Other indices leave GridMove as it was.
        ''' </summary>
        Private Sub cmbXDataType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbXDataType.SelectedIndexChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XDataType = cmbXDataType.SelectedIndex
                If cmbXDataType.SelectedIndex = 1 Then
                    chkGridMove.Checked = False
                    defMyControl.GridMove = chkGridMove.Checked
                End If
            End If
        End Sub

        ''' <summary>
        ''' The text is parsed by MyCDbl on every change, so intermediate entries such as "-" or
        ''' "1." are stored as whatever MyCDbl returns for them. No redraw is requested in this
        ''' X-axis group.
        ''' </summary>
        Private Sub txtXMin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXMin.TextChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XMin = MyCDbl(txtXMin.Text)
            End If
        End Sub

        ''' <summary>
        ''' Like XMin. No ordering between XMin and XMax is enforced here, so a minimum above the
        ''' maximum can be stored.
        ''' </summary>
        Private Sub txtXMax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXMax.TextChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XMax = MyCDbl(txtXMax.Text)
            End If
        End Sub

        ''' <summary>
        ''' The display range is held separately from XMin/XMax and set the same way, parsed through
        ''' MyCDbl on every keystroke.
        ''' </summary>
        Private Sub txtXDisplayMin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXDisplayMin.TextChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XDisplayMin = MyCDbl(txtXDisplayMin.Text)
            End If
        End Sub

        ''' <summary>
        ''' Upper display bound, parsed like the other range boxes and not compared with
        ''' XDisplayMin.
        ''' </summary>
        Private Sub txtXDisplayMax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXDisplayMax.TextChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XDisplayMax = MyCDbl(txtXDisplayMax.Text)
            End If
        End Sub

        ''' <summary>
        ''' The major tick count is taken from the scrollbar position as an Int32.
        ''' </summary>
        Private Sub vscXMajorTicNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscXMajorTicNum.ValueChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XMajorTicNum = Convert.ToInt32(vscXMajorTicNum.Value)
            End If
        End Sub

        ''' <summary>
        ''' The minor tick count is taken from its own scrollbar the same way.
        ''' </summary>
        Private Sub vscXMinorTicNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscXMinorTicNum.ValueChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XMinorTicNum = Convert.ToInt32(vscXMinorTicNum.Value)
            End If
        End Sub

        ''' <summary>
        ''' Toggles the X grid lines on the control.
        ''' </summary>
        Private Sub chkXGridVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkXGridVisible.CheckedChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XGridVisible = chkXGridVisible.Checked
            End If
        End Sub

        ''' <summary>
        ''' Toggles the X slider on the control.
        ''' </summary>
        Private Sub chkXSliderVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkXSliderVisible.CheckedChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XSliderVisible = chkXSliderVisible.Checked
            End If
        End Sub

        ''' <summary>
        ''' The button shows the picked colour even while loading, but the control is updated only
        ''' when the flag is clear. This colour has no alpha scrollbar.
        ''' </summary>
        Private Sub cmdXLabelColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdXLabelColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            m_dlgColor.Color = cmdXLabelColor.BackColor
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cmdXLabelColor.BackColor = m_dlgColor.Color
                If m_XAxisInitFlag = False Then
                    defMyControl.XLabelColor = cmdXLabelColor.BackColor
                End If
            End If
        End Sub

        ''' <summary>
        ''' Seeded with the control's label font. Unlike the digital font handler, this one respects
        ''' the X-axis init flag before writing.
        ''' </summary>
        Private Sub cmdXLabelFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdXLabelFont.Click
            Dim dlgFont As New FontDialog
            dlgFont.Font = defMyControl.XLabelFont
            If dlgFont.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If m_XAxisInitFlag = False Then
                    defMyControl.XLabelFont = dlgFont.Font
                End If
            End If
        End Sub

        ''' <summary>
        ''' The label offset is stored as an integer from the scrollbar.
        ''' </summary>
        Private Sub vscXLabelOffset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscXLabelOffset.ValueChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XLabelOffset = Convert.ToInt32(vscXLabelOffset.Value)
            End If
        End Sub

        ''' <summary>
        ''' The raw combo index is stored as the alignment, so item order must match the control's
        ''' alignment numbering.
        ''' </summary>
        Private Sub cmbXLabelAlign_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbXLabelAlign.SelectedIndexChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XLabelAlign = cmbXLabelAlign.SelectedIndex
            End If
        End Sub

        ''' <summary>
        ''' Stored on every keystroke, including incomplete format strings.
        ''' </summary>
        Private Sub txtXLabelFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXLabelFormat.TextChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XLabelFormat = txtXLabelFormat.Text
            End If
        End Sub

        ''' <summary>
        ''' Shows or hides the X-axis labels.
        ''' </summary>
        Private Sub chkXLabelVisible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkXLabelVisible.CheckedChanged
            If m_XAxisInitFlag = False Then
                defMyControl.XLabelVisible = chkXLabelVisible.Checked
            End If
        End Sub

#End Region

#Region "选项页——数据游标设置"

        ''' <summary>
        ''' Loads the data cursor tab under m_DataCursorInitFlag. DataCursorWidth is 1-based while
        ''' the combo index is 0-based, so a width of 3 selects index 2. The alpha scrollbars are
        ''' seeded from the A channel of each stored colour; the flag stops their ValueChanged
        ''' handlers from rebuilding those colours during the load.
        ''' </summary>
        Private Sub tabDataCursor_InitValues()
            m_DataCursorInitFlag = True
            With defMyControl
                cmbDataCursorMode.SelectedIndex = .DataCursorMode
                cmbDataCursorStyle.SelectedIndex = .DataCursorStyle
                ' A DataCursorWidth of 0 or below would give an invalid SelectedIndex here.
                cmbDataCursorWidth.SelectedIndex = .DataCursorWidth - 1
                cmdDataCursorColor.BackColor = .DataCursorColor
                txtDataCursorWindowText.Text = .DataCursorWindowtext
                cmdDataCursorWindowTextColor.BackColor = .DataCursorWindowTextColor
                cmdDataCursorWindowBackFillStartColor.BackColor = .DataCursorWindowBackFillStartColor
                vscDataCursorWindowBackFillStartColorAlpha.Value = Convert.ToInt32(.DataCursorWindowBackFillStartColor.A)
                cmdDataCursorWindowBackFillEndColor.BackColor = .DataCursorWindowBackFillEndColor
                vscDataCursorWindowBackFillEndColorAlpha.Value = Convert.ToInt32(.DataCursorWindowBackFillEndColor.A)
                cmbDataCursorWindowBackGradientMode.SelectedIndex = .DataCursorWindowBackGradientMode
                vscDataCursorWindowBorderWidth.Value = .DataCursorWindowBorderWidth
                cmdDataCursorWindowBorderColor.BackColor = .DataCursorWindowBorderColor
                vscDataCursorWindowBorderColorAlpha.Value = Convert.ToInt32(.DataCursorWindowBorderColor.A)
                vscDataCursorWindowShadowWidth.Value = .DataCursorWindowShadowWidth
            End With
            m_DataCursorInitFlag = False
        End Sub

        Private Sub cmbDataCursorMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDataCursorMode.SelectedIndexChanged
            If m_DataCursorInitFlag = False Then
                defMyControl.DataCursorMode = cmbDataCursorMode.SelectedIndex
            End If
        End Sub

        Private Sub cmbDataCursorStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDataCursorStyle.SelectedIndexChanged
            If m_DataCursorInitFlag = False Then
                defMyControl.DataCursorStyle = cmbDataCursorStyle.SelectedIndex
            End If
        End Sub

        ''' <summary>
        ''' The reverse of the load mapping: index 0 stores width 1, index 1 stores width 2, and so
        ''' on.
        ''' </summary>
        Private Sub cmbDataCursorWidth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDataCursorWidth.SelectedIndexChanged
            If m_DataCursorInitFlag = False Then
                defMyControl.DataCursorWidth = cmbDataCursorWidth.SelectedIndex + 1
            End If
        End Sub

        ''' <summary>
        ''' The cursor line colour is taken straight from the dialog, with no alpha handling.
        ''' </summary>
        Private Sub cmdDataCursorColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDataCursorColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            m_dlgColor.Color = cmdDataCursorColor.BackColor
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cmdDataCursorColor.BackColor = m_dlgColor.Color
                If m_DataCursorInitFlag = False Then
                    defMyControl.DataCursorColor = cmdDataCursorColor.BackColor
                End If
            End If
        End Sub

        ''' <summary>
        ''' Stores the pop-up window text on every keystroke. The property name's spelling,
        ''' DataCursorWindowtext, is as the control defines it.
        ''' </summary>
        Private Sub txtDataCursorWindowText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDataCursorWindowText.TextChanged
            If m_DataCursorInitFlag = False Then
                defMyControl.DataCursorWindowtext = txtDataCursorWindowText.Text
            End If
        End Sub

        ''' <summary>
        ''' Text colour for the cursor window, set from the dialog with no alpha scrollbar.
        ''' </summary>
        Private Sub cmdDataCursorWindowTextColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDataCursorWindowTextColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            m_dlgColor.Color = cmdDataCursorWindowTextColor.BackColor
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cmdDataCursorWindowTextColor.BackColor = m_dlgColor.Color
                If m_DataCursorInitFlag = False Then
                    defMyControl.DataCursorWindowTextColor = cmdDataCursorWindowTextColor.BackColor
                End If
            End If
        End Sub

        ''' <summary>
        ''' The window text font is written whenever the dialog returns OK, with no init-flag check.
        ''' </summary>
        Private Sub cmdDataCursorWindowTextFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDataCursorWindowTextFont.Click
            Dim dlgFont As New FontDialog
            dlgFont.Font = defMyControl.DataCursorWindowtextFont
            If dlgFont.ShowDialog() = Windows.Forms.DialogResult.OK Then
                defMyControl.DataCursorWindowtextFont = dlgFont.Font
            End If
        End Sub

        ''' <summary>
        ''' Same split as the other alpha-aware pickers. The dialog sees an opaque colour, and the
        ''' result combines the picked RGB with the start-colour alpha scrollbar.
        ''' </summary>
        Private Sub cmdDataCursorWindowBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDataCursorWindowBackFillStartColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            Dim OldColor As Color = cmdDataCursorWindowBackFillStartColor.BackColor
            m_dlgColor.Color = Color.FromArgb(255, OldColor.R, OldColor.G, OldColor.B)
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cmdDataCursorWindowBackFillStartColor.BackColor = Color.FromArgb(Convert.ToInt32(vscDataCursorWindowBackFillStartColorAlpha.Value), m_dlgColor.Color)
                If m_DataCursorInitFlag = False Then
                    defMyControl.DataCursorWindowBackFillStartColor = cmdDataCursorWindowBackFillStartColor.BackColor
                End If
            End If
        End Sub

        ''' <summary>
        ''' Rebuilds the gradient start colour with the new alpha and the existing RGB, then copies
        ''' it to the button so both show the same value.
        ''' </summary>
        Private Sub vscDataCursorWindowBackFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDataCursorWindowBackFillStartColorAlpha.ValueChanged
            If m_DataCursorInitFlag = False Then
                With defMyControl
                    .DataCursorWindowBackFillStartColor = Color.FromArgb(Convert.ToInt32(vscDataCursorWindowBackFillStartColorAlpha.Value), .DataCursorWindowBackFillStartColor.R, .DataCursorWindowBackFillStartColor.G, .DataCursorWindowBackFillStartColor.B)
                    cmdDataCursorWindowBackFillStartColor.BackColor = .DataCursorWindowBackFillStartColor
                End With
            End If
        End Sub

        ''' <summary>
        ''' Gradient end colour. It follows the same opaque-dialog-plus-alpha-scrollbar scheme as
        ''' the start colour.
        ''' </summary>
        Private Sub cmdDataCursorWindowBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDataCursorWindowBackFillEndColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            Dim OldColor As Color = cmdDataCursorWindowBackFillEndColor.BackColor
            m_dlgColor.Color = Color.FromArgb(255, OldColor.R, OldColor.G, OldColor.B)
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cmdDataCursorWindowBackFillEndColor.BackColor = Color.FromArgb(Convert.ToInt32(vscDataCursorWindowBackFillEndColorAlpha.Value), m_dlgColor.Color)
                If m_DataCursorInitFlag = False Then
                    defMyControl.DataCursorWindowBackFillEndColor = cmdDataCursorWindowBackFillEndColor.BackColor
                End If
            End If
        End Sub

        ''' <summary>
        ''' Alpha-only update of the gradient end colour, mirrored to its button.
        ''' </summary>
        Private Sub vscDataCursorWindowBackFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDataCursorWindowBackFillEndColorAlpha.ValueChanged
            If m_DataCursorInitFlag = False Then
                With defMyControl
                    .DataCursorWindowBackFillEndColor = Color.FromArgb(Convert.ToInt32(vscDataCursorWindowBackFillEndColorAlpha.Value), .DataCursorWindowBackFillEndColor.R, .DataCursorWindowBackFillEndColor.G, .DataCursorWindowBackFillEndColor.B)
                    cmdDataCursorWindowBackFillEndColor.BackColor = .DataCursorWindowBackFillEndColor
                End With
            End If
        End Sub

        ''' <summary>
        ''' The combo index is stored as the gradient mode, so the item order must match the mode
        ''' numbering the control expects.
        ''' </summary>
        Private Sub cmbDataCursorWindowBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDataCursorWindowBackGradientMode.SelectedIndexChanged
            If m_DataCursorInitFlag = False Then
                defMyControl.DataCursorWindowBackGradientMode = cmbDataCursorWindowBackGradientMode.SelectedIndex
            End If
        End Sub

        ''' <summary>
        ''' The cursor window's border width is taken from the scrollbar as an Int32.
        ''' </summary>
        Private Sub vscDataCursorWindowBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDataCursorWindowBorderWidth.ValueChanged
            If m_DataCursorInitFlag = False Then
                defMyControl.DataCursorWindowBorderWidth = Convert.ToInt32(vscDataCursorWindowBorderWidth.Value)
            End If
        End Sub

        ''' <summary>
        ''' Border colour picker. The alpha comes from vscDataCursorWindowBorderColorAlpha, not from
        ''' the dialog.
        ''' </summary>
        Private Sub cmdDataCursorWindowBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDataCursorWindowBorderColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            Dim OldColor As Color = cmdDataCursorWindowBorderColor.BackColor
            m_dlgColor.Color = Color.FromArgb(255, OldColor.R, OldColor.G, OldColor.B)
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cmdDataCursorWindowBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscDataCursorWindowBorderColorAlpha.Value), m_dlgColor.Color)
                If m_DataCursorInitFlag = False Then
                    defMyControl.DataCursorWindowBorderColor = cmdDataCursorWindowBorderColor.BackColor
                End If
            End If
        End Sub

        ''' <summary>
        ''' Changes only the border colour's alpha channel, keeping RGB, and refreshes the button to
        ''' match.
        ''' </summary>
        Private Sub vscDataCursorWindowBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDataCursorWindowBorderColorAlpha.ValueChanged
            If m_DataCursorInitFlag = False Then
                With defMyControl
                    .DataCursorWindowBorderColor = Color.FromArgb(Convert.ToInt32(vscDataCursorWindowBorderColorAlpha.Value), .DataCursorWindowBorderColor.R, .DataCursorWindowBorderColor.G, .DataCursorWindowBorderColor.B)
                    cmdDataCursorWindowBorderColor.BackColor = .DataCursorWindowBorderColor
                End With
            End If
        End Sub

        ''' <summary>
        ''' The cursor window shadow width is taken from the scrollbar as an Int32.
        ''' </summary>
        Private Sub vscDataCursorWindowShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscDataCursorWindowShadowWidth.ValueChanged
            If m_DataCursorInitFlag = False Then
                defMyControl.DataCursorWindowShadowWidth = Convert.ToInt32(vscDataCursorWindowShadowWidth.Value)
            End If
        End Sub

#End Region

#Region "选项页——X轴波段"

        ''' <summary>
        ''' Fills the band list with the designer site name of each band in XBands order, so list
        ''' index i always refers to XBands(i). Each band must be sited, because Site.Name is read.
        ''' </summary>
        Private Sub tabXBand_InitValues()
            If defMyControl.XBands.Count > 0 Then
                Dim i As Integer
                For i = 0 To defMyControl.XBands.Count - 1
                    lstXBandCollection.Items.Add(defMyControl.XBands(i).Site.Name)
                Next
                ' Selecting the first entry fires SelectedIndexChanged, which loads that band's
                ' values through InitXBandItem.
                lstXBandCollection.SelectedIndex = 0
            Else
                ' With no bands there is nothing to edit, so the per-band editors start disabled.
                EnableXBandControls(False)
            End If
        End Sub

        ''' <summary>
        ''' Copies the selected band into the editors under m_XBandInitFlag, so the TextChanged
        ''' handlers do not write back. The range check covers SelectedIndex = -1, which happens
        ''' after the last band is removed; then nothing is loaded and the flag is still cleared.
        ''' </summary>
        Private Sub InitXBandItem()
            m_XBandInitFlag = True
            If lstXBandCollection.SelectedIndex >= 0 And lstXBandCollection.SelectedIndex < lstXBandCollection.Items.Count Then
                With defMyControl.XBands(lstXBandCollection.SelectedIndex)
                    cmdXBandColor.BackColor = .Color
                    cmdXBandPicture.Image = .Picture
                    ' Start and stop values are shown with two decimals, e.g. 12.5 becomes
                    ' "12.50".
                    txtXBandStartValue.Text = Format(.StartValue, "#0.00")
                    txtXBandStopValue.Text = Format(.StopValue, "#0.00")
                End With
            End If
            m_XBandInitFlag = False
        End Sub

        ''' <summary>
        ''' Enables or disables every per-band editor together. The Add button is left out so a band
        ''' can always be added when the list is empty.
        ''' </summary>
        Private Sub EnableXBandControls(ByVal Flag As Boolean)
            cmdXBandColor.Enabled = Flag
            cmdXBandPicture.Enabled = Flag
            txtXBandStartValue.Enabled = Flag
            txtXBandStopValue.Enabled = Flag
            cmdXBandRemove.Enabled = Flag
        End Sub

        ''' <summary>
        ''' Any change of selection reloads the editors from the newly selected band.
        ''' </summary>
        Private Sub lstXBandCollection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstXBandCollection.SelectedIndexChanged
            InitXBandItem()
        End Sub

        ''' <summary>
        ''' Adding the BandItem to the designer container first gives it a Site, whose Name is then
        ''' shown in the list. It is then appended to XBands, so list and collection grow at the
        ''' same index. Selecting the new last entry loads its default values through InitXBandItem.
        ''' </summary>
        Private Sub cmdXBandAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXBandAdd.Click
            Dim CurrentItem As BandItem = New BandItem
            defMyControl.Container.Add(CurrentItem)
            defMyControl.XBands.Add(CurrentItem)
            ' A count of exactly 1 means the list was empty and the editors were disabled, so they
            ' are re-enabled.
            If defMyControl.XBands.Count = 1 Then
                EnableXBandControls(True)
            End If
            lstXBandCollection.Items.Add(CurrentItem.Site.Name)
            lstXBandCollection.SelectedIndex = lstXBandCollection.Items.Count - 1
            defMyControl.cstRedraw()
        End Sub

        ''' <summary>
        ''' Removes the selected band from XBands, the designer container and the list, in that
        ''' order, then picks a neighbour. A selection is required, since SelectedIndex is used as
        ''' an index directly.
        ''' </summary>
        Private Sub cmdXBandRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXBandRemove.Click
            Dim NewIndex As Integer = lstXBandCollection.SelectedIndex
            Dim CurrentItem As BandItem = defMyControl.XBands(lstXBandCollection.SelectedIndex)
            defMyControl.XBands.RemoveAt(lstXBandCollection.SelectedIndex)
            defMyControl.Container.Remove(CurrentItem)
            ' The list entry goes last. Removing it can change SelectedIndex, so the collection
            ' and container removals above use the index while it still matches.
            lstXBandCollection.Items.RemoveAt(lstXBandCollection.SelectedIndex)
            lstXBandCollection.Refresh()
            ' Keeps the same position where possible, else moves to the new last item. Removing
            ' index 2 of 3 leaves 2 bands, so NewIndex 2 becomes 1. Removing the only band gives
            ' -1, which clears the selection; InitXBandItem then skips loading.
            If NewIndex >= defMyControl.XBands.Count Then NewIndex = defMyControl.XBands.Count - 1
            lstXBandCollection.SelectedIndex = NewIndex
            If defMyControl.XBands.Count = 0 Then
                EnableXBandControls(False)
            End If
            defMyControl.cstRedraw()
        End Sub

        ''' <summary>
        ''' Picking a colour also discards any band picture, so a band ends up with either a colour
        ''' or an image. The picture is cleared even while m_XBandInitFlag is set; the colour is
        ''' written only when it is clear.
        ''' </summary>
        Private Sub cmdXBandColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdXBandColor.Click
            Dim m_dlgColor As New ColorDialog
            m_dlgColor.AllowFullOpen = True
            m_dlgColor.ShowHelp = False
            m_dlgColor.Color = cmdXBandColor.BackColor
            If m_dlgColor.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cmdXBandColor.BackColor = m_dlgColor.Color
                If Not cmdXBandPicture.Image Is Nothing Then
                    ' Both the button and the band drop the image before it is disposed, so
                    ' neither keeps a reference to a disposed image.
                    Dim OldImage As Image = cmdXBandPicture.Image
                    cmdXBandPicture.Image = Nothing
                    defMyControl.XBands(lstXBandCollection.SelectedIndex).Picture = Nothing
                    OldImage.Dispose()
                End If
                If m_XBandInitFlag = False Then
                    defMyControl.XBands(lstXBandCollection.SelectedIndex).Color = cmdXBandColor.BackColor
                    defMyControl.cstRedraw()
                End If
            End If
        End Sub

        ''' <summary>
        ''' Loads a band picture from a file. Reading the bytes into a MemoryStream avoids keeping
        ''' the file locked, as Image.FromFile would; GDI+ needs the stream to stay open for the
        ''' image's lifetime, so it is not disposed.
        ''' </summary>
        Private Sub cmdXBandPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdXBandPicture.Click
            Dim m_dlgOpen As New OpenFileDialog
            m_dlgOpen.Filter = "Image files(*.bmp;*.jpg;*.gif;*.ico;*.wmf)|*.bmp;*.jpg;*.gif;*.ico;*.wmf|All files (*.*)|*.*"
            m_dlgOpen.RestoreDirectory = True
            If m_dlgOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If Not m_dlgOpen.FileName = "" Then
                    ' The previous image is held so it can be disposed once the band points at the
                    ' new one.
                    Dim OldImage As Image = cmdXBandPicture.Image
                    Try
                        cmdXBandPicture.Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(m_dlgOpen.FileName)))
                    Catch ex As ArgumentException
                        Return
                    End Try
                    ' The band takes the same Image instance the button displays, so the two share
                    ' it.
                    If m_XBandInitFlag = False Then
                        defMyControl.XBands(lstXBandCollection.SelectedIndex).Picture = cmdXBandPicture.Image
                        defMyControl.cstRedraw()
                        If Not OldImage Is Nothing Then OldImage.Dispose()
                    End If
                End If
            End If
        End Sub

        ''' <summary>
        ''' The start value of the selected band is parsed on every keystroke and redrawn at once.
        ''' No check against StopValue is made here.
        ''' </summary>
        Private Sub txtXBandStartValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXBandStartValue.TextChanged
            If m_XBandInitFlag = False Then
                defMyControl.XBands(lstXBandCollection.SelectedIndex).StartValue = MyCDbl(txtXBandStartValue.Text)
                defMyControl.cstRedraw()
            End If
        End Sub

        ''' <summary>
        ''' Stop value of the selected band, handled the same way as the start value.
        ''' </summary>
        Private Sub txtXBandStopValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXBandStopValue.TextChanged
            If m_XBandInitFlag = False Then
                defMyControl.XBands(lstXBandCollection.SelectedIndex).StopValue = MyCDbl(txtXBandStopValue.Text)
                defMyControl.cstRedraw()
            End If
        End Sub

#End Region

#End Region

    End Class

#End Region

End Namespace
