Imports Xunit

Public Class INCDemoTests
    <Fact>
    Sub StartShowsTheTreeAndTheMainPage()
        Dim nodes As Integer = -1
        Dim page As Control = Nothing
        Dim t As New Timer With {.Interval = 500}
        AddHandler t.Tick,
            Sub()
                t.Stop()
                Dim f = Application.OpenForms.OfType(Of INCDemo.frmMain)().Single()
                nodes = Find(Of TreeView)(f, "treINC").Nodes(0).Nodes.Count
                page = Find(Of Panel)(f, "panMain").Controls.Cast(Of Control)().Single()
                f.Close()
            End Sub
        t.Start()
        ' The program's own start: the compiler's Main runs frmMain until it closes.
        GetType(INCDemo.frmMain).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        t.Dispose()
        Assert.Equal(13, nodes)
        Assert.IsType(Of INCDemo.ctlMain)(page)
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
