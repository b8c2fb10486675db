Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

    ''' <summary>Loads the Trend's values into the tabs.</summary>
    Private Sub AllPages_InitValues()
        tabVar_InitValues()
        tabXAxis_InitValues()
        tabDataCursor_InitValues()
        tabXBand_InitValues()
        tabLegend_InitValues()
    End Sub

End Class
End Namespace
