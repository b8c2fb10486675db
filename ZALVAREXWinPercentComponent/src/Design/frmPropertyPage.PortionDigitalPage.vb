Namespace Design
Partial Public Class frmPropertyPage

#Region " Portion digital page "
    ''' <summary>
    ''' The portion handlers write to the selected portion and redraw; the digital settings belong
    ''' to the control and share m_PortionInitFlag with them, as they share the tab.
    ''' </summary>
    Private ReadOnly Property SelectedPortion() As PortionItem
        Get
            Return Me.defMyControl.Portions.Item(Me.lstPortionCollection.SelectedIndex)
        End Get
    End Property

    Private Sub txtPortionValue_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPortionValue.TextChanged
        If Not Me.m_PortionInitFlag Then
            Me.SelectedPortion.Value = MyCDbl(Me.txtPortionValue.Text)
            Me.defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub txtPortionTag_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPortionTag.TextChanged
        If Not Me.m_PortionInitFlag Then
            Me.SelectedPortion.Tag = Me.txtPortionTag.Text
            Me.defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPortionDigitalX_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscPortionDigitalX.ValueChanged
        If Not Me.m_PortionInitFlag Then
            Me.SelectedPortion.DigitalX = Me.vscPortionDigitalX.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub vscPortionDigitalY_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscPortionDigitalY.ValueChanged
        If Not Me.m_PortionInitFlag Then
            Me.SelectedPortion.DigitalY = Me.vscPortionDigitalY.Value
            Me.defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmdPortionDigitalColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPortionDigitalColor.Click
        Dim dlg As New ColorDialog()
        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = Me.cmdPortionDigitalColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            Me.cmdPortionDigitalColor.BackColor = dlg.Color
            If Not Me.m_PortionInitFlag Then
                Me.SelectedPortion.DigitalColor = dlg.Color
                Me.defMyControl.cstRedraw()
            End If
        End If
    End Sub

    ''' <summary>No control shows this font: the dialog starts from the portion's and writes to it.</summary>
    Private Sub cmdPortionDigitalFont_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPortionDigitalFont.Click
        Dim dlg As New FontDialog()
        dlg.Font = Me.SelectedPortion.DigitalFont
        If dlg.ShowDialog() = DialogResult.OK Then
            Me.SelectedPortion.DigitalFont = dlg.Font
            Me.defMyControl.cstRedraw()
        End If
    End Sub

    Private Sub cmbDigitalStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDigitalStyle.SelectedIndexChanged
        If Not Me.m_PortionInitFlag Then
            Me.defMyControl.DigitalStyle = Me.cmbDigitalStyle.SelectedIndex
        End If
    End Sub

    Private Sub cmbDigitalMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDigitalMode.SelectedIndexChanged
        If Not Me.m_PortionInitFlag Then
            Me.defMyControl.DigitalMode = Me.cmbDigitalMode.SelectedIndex
        End If
    End Sub

    Private Sub cmbDigitalTextStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDigitalTextStyle.SelectedIndexChanged
        If Not Me.m_PortionInitFlag Then
            Me.defMyControl.DigitalTextStyle = Me.cmbDigitalTextStyle.SelectedIndex
        End If
    End Sub

    Private Sub txtDigitalFormat_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDigitalFormat.TextChanged
        If Not Me.m_PortionInitFlag Then
            Me.defMyControl.DigitalFormat = Me.txtDigitalFormat.Text
        End If
    End Sub

    Private Sub vscDigitalPosition_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vscDigitalPosition.ValueChanged
        If Not Me.m_PortionInitFlag Then
            Me.defMyControl.DigitalPosition = Me.vscDigitalPosition.Value
        End If
    End Sub

    Private Sub cmdDigitalBackColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDigitalBackColor.Click
        Dim dlg As New ColorDialog()
        dlg.AllowFullOpen = True
        dlg.ShowHelp = False
        dlg.Color = Me.cmdDigitalBackColor.BackColor
        If dlg.ShowDialog() = DialogResult.OK Then
            Me.cmdDigitalBackColor.BackColor = dlg.Color
            If Not Me.m_PortionInitFlag Then
                Me.defMyControl.DigitalBackColor = dlg.Color
            End If
        End If
    End Sub
#End Region

End Class
End Namespace
