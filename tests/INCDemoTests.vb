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

Public Class INCDemoTreeTests
    ''' <summary>Double-clicks a tree node as a user does, through the tree's own event.</summary>
    Friend Shared Sub DoubleClick(ByVal tree As TreeView, ByVal node As TreeNode)
        Dim onDouble = GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onDouble.Invoke(tree, New Object() {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 2, 0, 0)})
    End Sub

    <Fact>
    Sub HelpNodeSaysTheHelpFileIsMissing()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            Dim shown = CloseDialogs(Sub() DoubleClick(tree, tree.Nodes.Find("nodGaugeHelp", True).Single()))
            Assert.Single(shown)
            Assert.Contains("010-55501234", shown(0))
        End Using
    End Sub
End Class

Public Class INCDemoMenuTests
    <Fact>
    Sub FileExitClosesTheProgram()
        Dim f As New INCDemo.frmMain()
        f.Show()
        Pump()
        f.menuExit.PerformClick()
        Pump()
        Assert.True(f.IsDisposed)
    End Sub
End Class
