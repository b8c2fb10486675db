' Edits the currently selected caption of the meter from the property page: fill end colour, the
' alpha of three caption colours, gradient mode, shadow width, and border colour and width. Each
' handler reads the caption at lstCaptionCollection.SelectedIndex from defMyControl.Captions,
' changes one property and then calls cstRedraw so the preview shows the change. Every handler
' checks m_CaptionInitFlag first, and while it is set no caption is written. The colour buttons
' double as swatches, so each colour lives both on a button's BackColor and on the caption. OK and
' Cancel close the form after putting back the saved AutoRedraw setting.
Option Explicit On
Imports System.ComponentModel.Design

Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    Private Sub vscCaptionBackFillStartColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillStartColorAlpha.ValueChanged
        ' All caption handlers share m_CaptionInitFlag. While it is True, control changes are not
        ' written back to the caption and no redraw is requested.
        If Not m_CaptionInitFlag Then
            ' The edited caption is chosen by list position, so the entries of
            ' lstCaptionCollection must stay in the same order as defMyControl.Captions.
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                ' Only the alpha channel changes and RGB is taken from the caption's current
                ' colour. For example, a scrollbar value of 128 on an opaque (255,255,0,0) gives
                ' (128,255,0,0).
                .BackFillStartColor = Color.FromArgb(CInt(vscCaptionBackFillStartColorAlpha.Value), .BackFillStartColor.R, .BackFillStartColor.G, .BackFillStartColor.B)
                'set command button fillcolor
                cmdCaptionBackFillStartColor.BackColor = .BackFillStartColor
            End With
            ' The caption property setters are not relied on to repaint, so each handler asks the
            ' control to redraw after its change.
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBackFillEndColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBackFillEndColor.Click
        Dim myColorDialog As New ColorDialog
        Dim WinCol As Color

        'call the colour dialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False

        WinCol = cmdCaptionBackFillEndColor.BackColor
        ' The colour dialog is seeded with an opaque copy of the swatch colour. Alpha is not
        ' carried through the dialog, because it is re-applied from the alpha scrollbar after the
        ' dialog closes.
        myColorDialog.Color = Color.FromArgb(255, WinCol.R, WinCol.G, WinCol.B)

        If myColorDialog.ShowDialog = DialogResult.OK Then
            ' The chosen RGB is combined with the alpha scrollbar value. For example, picking pure
            ' blue with the scrollbar at 64 gives ARGB (64,0,0,255).
            cmdCaptionBackFillEndColor.BackColor = Color.FromArgb(CInt(vscCaptionBackFillEndColorAlpha.Value), myColorDialog.Color)
            ' The swatch is updated even while the init flag is set, but the caption and the
            ' preview are only updated when it is clear.
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackFillEndColor = cmdCaptionBackFillEndColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscCaptionBackFillEndColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackFillEndColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                ' This works the same way as the start-colour alpha handler, but for the end
                ' colour: the existing RGB is kept and only alpha is replaced.
                .BackFillEndColor = Color.FromArgb(CInt(vscCaptionBackFillEndColorAlpha.Value), .BackFillEndColor.R, .BackFillEndColor.G, .BackFillEndColor.B)
                'set command button fillcolor
                cmdCaptionBackFillEndColor.BackColor = .BackFillEndColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbCaptionBackGradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCaptionBackGradientMode.SelectedIndexChanged
        If Not m_CaptionInitFlag Then
            ' The combo's item index is stored directly as the mode number, so the combo items
            ' must be listed in mode order.
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackGradientMode = cmbCaptionBackGradientMode.SelectedIndex
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBackShadowWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBackShadowWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            ' The scrollbar range is the only limit applied here. Any value outside what the
            ' caption accepts is left for the caption's own setter to handle.
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BackShadowWidth = CInt(vscCaptionBackShadowWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdCaptionBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaptionBorderColor.Click
        Dim myColorDialog As New ColorDialog
        Dim WinCol As Color

        'call the colour dialog
        myColorDialog.AllowFullOpen = True
        myColorDialog.ShowHelp = False

        WinCol = cmdCaptionBorderColor.BackColor
        myColorDialog.Color = Color.FromArgb(255, WinCol.R, WinCol.G, WinCol.B)

        If myColorDialog.ShowDialog = DialogResult.OK Then
            ' The border colour follows the same rule as the fill colours: RGB comes from the
            ' dialog and alpha from vscCaptionBorderColorAlpha.
            cmdCaptionBorderColor.BackColor = Color.FromArgb(CInt(vscCaptionBorderColorAlpha.Value), myColorDialog.Color)
            If Not m_CaptionInitFlag Then
                defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderColor = cmdCaptionBorderColor.BackColor
                defMyControl.cstRedraw()
            End If
        End If
    End Sub

    Private Sub vscCaptionBorderColorAlpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderColorAlpha.ValueChanged
        If Not m_CaptionInitFlag Then
            With defMyControl.Captions(lstCaptionCollection.SelectedIndex)
                ' RGB is kept from the caption's current border colour and only alpha is replaced
                ' by the scrollbar value.
                .BorderColor = Color.FromArgb(CInt(vscCaptionBorderColorAlpha.Value), .BorderColor.R, .BorderColor.G, .BorderColor.B)
                'set command button fillcolor
                cmdCaptionBorderColor.BackColor = .BorderColor
            End With
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscCaptionBorderWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vscCaptionBorderWidth.ValueChanged
        If Not m_CaptionInitFlag Then
            ' The border width is copied from the scrollbar and the preview is redrawn.
            defMyControl.Captions(lstCaptionCollection.SelectedIndex).BorderWidth = CInt(vscCaptionBorderWidth.Value)
            defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' AutoRedraw is written only when the saved value is False. When it was saved as True, the
        ' property is left unchanged.
        If Not m_SaveAutoRedraw Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel runs the same steps as OK.
        If Not m_SaveAutoRedraw Then defMyControl.AutoRedraw = m_SaveAutoRedraw
        Me.Close()
    End Sub

End Class
End Namespace
