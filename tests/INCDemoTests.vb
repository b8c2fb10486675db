Imports Xunit

Public Class INCDemoTests
    <Fact>
    Sub MainFormShowsTheTreeAndTheMainPage()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            Assert.Equal(13, tree.Nodes(0).Nodes.Count)
            Dim panel = Find(Of Panel)(f, "panMain")
            Assert.IsType(Of INCDemo.ctlMain)(panel.Controls.Cast(Of Control)().Single())
        End Using
    End Sub
End Class
