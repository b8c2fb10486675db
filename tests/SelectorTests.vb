Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.SelectorComponent

Public Class SelectorTests
    ''' <summary>A selector 200 pixels across with no border and its origin in the middle, with n selections round the whole circle.</summary>
    Private Shared Function NewSelector(ByVal n As Integer, ByVal Direction As Integer) As Selector
        Dim s As New Selector With {.BorderMode = 0, .StartAngle = 0, .SpanAngle = 360, .Direction = Direction, .Size = New Size(201, 201)}
        For i As Integer = 1 To n
            s.Selections.Add(New SelectionItem())
        Next
        Return s
    End Function

    <Fact>
    Sub DemoScreenTimerTurnsSelector5AndClicksShowTheirValue()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodSelectorDemo", True).Single())
            Dim demo = Find(Of Panel)(f, "panMain").Controls.OfType(Of INCDemo.ctlSelectorDemo)().Single()
            Dim selector5 = Find(Of Selector)(demo, "Selector5")
            Wait(3000, Function() selector5.Value <> 0)
            Assert.Equal(1, selector5.Value)

            ' The screen's combo sets Selector1's mouse mode.
            Find(Of ComboBox)(demo, "cmbMouseControl").SelectedIndex = 2
            Assert.Equal(2, Find(Of Selector)(demo, "Selector1").MouseControl)

            ' Selector2 (SnapTo; its wave files are absent, so nothing plays): a click at the
            ' bottom selects the item there, and the label shows it.
            Dim selector2 = Find(Of Selector)(demo, "Selector2")
            Mouse(selector2, "OnMouseDown", selector2.Width \ 2, selector2.Height - 10)
            Mouse(selector2, "OnMouseUp", selector2.Width \ 2, selector2.Height - 10)
            Assert.Equal(5, selector2.Value)
            Assert.Equal("5", Find(Of Label)(demo, "lblValue").Text)

            ' Selector6 shows the picture of its selection.
            Dim selector6 = Find(Of Selector)(demo, "Selector6")
            selector6.Value = 3
            Assert.Same(Find(Of PictureBox)(demo, "picSelectorItem3").Image, selector6.BackPicture)
        End Using
    End Sub

    <Fact>
    Sub PropertyPageOnADesignSurfaceAddsASelection()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Selector), surface)
        Dim selector = CType(designer.Component, Selector)
        Dim listed As String = Nothing
        CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                     Sub(page)
                         Find(Of TabControl)(page, "tabPropertyPages").SelectedTab = Find(Of TabPage)(page, "tabSelection")
                         Pump()
                         Find(Of Button)(page, "cmdSelectionAdd").PerformClick()
                         listed = CStr(Find(Of ListBox)(page, "lstSelectionCollection").SelectedItem)
                         Find(Of ComboBox)(page, "cmbSelectionShape").SelectedIndex = 10
                     End Sub)
        Assert.Equal("SelectionItem1", listed)
        Assert.Equal(1, selector.Selections.Count)
        Assert.Equal(10, selector.Selections(0).Shape)
        Assert.Same(selector.Selections(0), surface.ComponentContainer.Components("SelectionItem1"))
        surface.Dispose()
    End Sub

    ''' <summary>Four selections at right, bottom, left and top (forward), or right, top, left and bottom (backward).</summary>
    <Theory>
    <InlineData(0, 1)>
    <InlineData(1, 3)>
    Sub SnapToSelectsTheSelectionAtTheMouseAngle(ByVal direction As Integer, ByVal expected As Integer)
        Using s = NewSelector(4, direction)
            s.MouseControl = 2
            Mouse(s, "OnMouseDown", 110, 190)
            Assert.Equal(expected, s.Value)
            ' Dragging on follows the mouse to the nearest selection.
            Mouse(s, "OnMouseMove", 20, 110)
            Assert.Equal(2, s.Value)
        End Using
    End Sub

    <Fact>
    Sub RelativeTurnsTheKnobAsFarAsTheMouseTurns()
        Using s = NewSelector(4, 0)
            s.MouseControl = 1
            s.Value = 3
            ' Pressed at the right and turned a quarter clockwise, wherever the knob points.
            Mouse(s, "OnMouseDown", 190, 100)
            Assert.Equal(3, s.Value)
            Mouse(s, "OnMouseMove", 170, 170)
            Mouse(s, "OnMouseMove", 100, 190)
            Assert.Equal(0, s.Value)
            Mouse(s, "OnMouseUp", 100, 190)
        End Using
    End Sub

    <Fact>
    Sub ClickSelectsOnReleaseAndNoneTakesNoMouse()
        Using s = NewSelector(4, 0)
            s.MouseControl = 3
            Mouse(s, "OnMouseDown", 10, 100)
            Mouse(s, "OnMouseMove", 100, 10)
            Assert.Equal(0, s.Value)
            Mouse(s, "OnMouseUp", 100, 10)
            Assert.Equal(3, s.Value)

            s.MouseControl = 0
            Mouse(s, "OnMouseDown", 10, 100)
            Mouse(s, "OnMouseUp", 10, 100)
            Assert.Equal(3, s.Value)
        End Using
    End Sub

    <Fact>
    Sub ValueChangedIsRaisedOnlyForANewSelection()
        Using s = NewSelector(3, 0)
            Dim raised = 0
            AddHandler s.cstValueChanged, Sub() raised += 1
            s.Value = 2
            s.Value = 2
            s.Value = 3
            s.Value = -1
            Assert.Equal(2, s.Value)
            Assert.Equal(1, raised)
        End Using
    End Sub

    <Fact>
    Sub KnobIsDrawnPointingToTheSelection()
        Using s = NewSelector(4, 0)
            s.BackGradientMode = 0
            s.BackFillStartColor = Color.White
            s.RotorVisible = False
            s.MarkShape = 0
            s.KnobShape = 9
            s.KnobLength = 120
            s.KnobWidth = 20
            s.KnobGradientMode = 0
            s.KnobFillStartColor = Color.Lime
            s.KnobBorderWidth = 0
            s.Value = 1
            Using bmp = Render(s)
                Assert.Equal(Color.Lime.ToArgb(), bmp.GetPixel(100, 140).ToArgb())
                Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(140, 100).ToArgb())
            End Using
        End Using
    End Sub
End Class
