' Event handlers that let the page edit the caption item selected in lstCaptionCollection: its
' back fill start and end colours, gradient mode, shadow width, and border colour and width. Each
' handler writes straight into defMyControl.Captions at the list's SelectedIndex and then calls
' cstRedraw, so changes show at once. All of this is skipped while m_CaptionInitFlag is True, so
' control values set during that time are not written back. Each colour button's BackColor holds
' the full colour. The matching alpha scroll bar supplies its alpha, because the colour dialog
' edits only RGB.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Windows.Forms
Imports System.Security.Permissions

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "Caption"

    Private Sub cmdCaptionBackFillStartColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillStartColor.Click
        Dim Dlg As ColorDialog
        Dlg = New ColorDialog
        Dlg.AllowFullOpen = True
        Dlg.ShowHelp = False
        ' The dialog gets an opaque copy of the button colour. For example, a button colour of
        ' (128,10,20,30) opens the dialog at (255,10,20,30).
        Dlg.Color = Color.FromArgb(255, cmdCaptionBackFillStartColor.BackColor.R, cmdCaptionBackFillStartColor.BackColor.G, cmdCaptionBackFillStartColor.BackColor.B)
        If (Dlg.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
            ' FromArgb(alpha, colour) keeps the picked RGB and replaces its alpha with the scroll
            ' value. Picking (200,0,0) with the scroll at 64 gives (64,200,0,0). The button is
            ' updated even while the init flag is set; only the write to the item is guarded.
            cmdCaptionBackFillStartColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), Dlg.Color)
            If m_CaptionInitFlag = False Then
                defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BackFillStartColor = cmdCaptionBackFillStartColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then

            Dim ThisItem As CaptionItem = defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
            ' Only the alpha changes; the RGB comes from the item's current colour. Alpha 64
            ' applied to (255,10,20,30) gives (64,10,20,30).
            ThisItem.BackFillStartColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillStartColorAlpha.Value), ThisItem.BackFillStartColor.R, ThisItem.BackFillStartColor.G, ThisItem.BackFillStartColor.B)

            ' The button mirrors the item so the next colour dialog starts from the updated
            ' colour.
            cmdCaptionBackFillStartColor.BackColor = ThisItem.BackFillStartColor
            ThisItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
        Dim Dlg As ColorDialog
        Dlg = New ColorDialog
        Dlg.AllowFullOpen = True
        Dlg.ShowHelp = False
        Dlg.Color = Color.FromArgb(255, cmdCaptionBackFillEndColor.BackColor.R, cmdCaptionBackFillEndColor.BackColor.G, cmdCaptionBackFillEndColor.BackColor.B)
        If (Dlg.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
            ' Same alpha merge as for the start colour, using the end colour's scroll bar.
            cmdCaptionBackFillEndColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), Dlg.Color)
            If m_CaptionInitFlag = False Then
                defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BackFillEndColor = cmdCaptionBackFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then

            Dim ThisItem As CaptionItem = defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)
            ' Replaces only the alpha of the stored end colour and keeps its RGB.
            ThisItem.BackFillEndColor = Color.FromArgb(Convert.ToInt32(vscCaptionBackFillEndColorAlpha.Value), ThisItem.BackFillEndColor.R, ThisItem.BackFillEndColor.G, ThisItem.BackFillEndColor.B)

            cmdCaptionBackFillEndColor.BackColor = ThisItem.BackFillEndColor
            ThisItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If m_CaptionInitFlag = False Then
            ' The gradient mode is stored as the combo box's index, so the combo's item order must
            ' match the numbering BackGradientMode uses.
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            ' The scroll value is converted to Int32 before it is stored as the shadow width.
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BackShadowWidth = Convert.ToInt32(vscCaptionBackShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
        Dim Dlg As ColorDialog
        Dlg = New ColorDialog
        Dlg.AllowFullOpen = True
        Dlg.ShowHelp = False
        Dlg.Color = Color.FromArgb(255, cmdCaptionBorderColor.BackColor.R, cmdCaptionBorderColor.BackColor.G, cmdCaptionBorderColor.BackColor.B)
        If (Dlg.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
            ' The picked border colour takes its alpha from vscCaptionBorderColorAlpha, not from
            ' the dialog.
            cmdCaptionBorderColor.BackColor = Color.FromArgb(Convert.ToInt32(vscCaptionBorderColorAlpha.Value), Dlg.Color)
            If m_CaptionInitFlag = False Then
                defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BorderColor = cmdCaptionBorderColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
        If m_CaptionInitFlag = False Then
            Dim ThisItem As CaptionItem = defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex)

            ' Keeps the border's RGB and applies the new alpha from the scroll bar.
            ThisItem.BorderColor = Color.FromArgb(Convert.ToInt32(vscCaptionBorderColorAlpha.Value), ThisItem.BorderColor.R, ThisItem.BorderColor.G, ThisItem.BorderColor.B)

            cmdCaptionBorderColor.BackColor = ThisItem.BorderColor
            ThisItem = Nothing
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
        If m_CaptionInitFlag = False Then
            ' The border width is taken directly from the scroll value and converted to Int32.
            defMyControl.Captions.Item(lstCaptionCollection.SelectedIndex).BorderWidth = Convert.ToInt32(vscCaptionBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

#End Region
#Region "Botões Principais"

    ''' <summary>
    ''' OK and Cancel close the page in the same way.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' AutoRedraw is written back only when the saved value was False. When it was True, the
        ' control's current AutoRedraw is left unchanged. Caption edits were already applied to
        ' defMyControl as they were made.
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Runs the same steps as OK, so closing with Cancel does not undo edits already written to
        ' the captions.
        If m_SaveAutoRedraw = False Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub

#End Region


End Class
End Namespace
