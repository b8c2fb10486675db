Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.GaugeComponent

Public Class GaugeTests
    Const Refusal As String = "Trial time expired"

    ''' <summary>The screen's timer (a Friend field of INCDemo).</summary>
    Private Shared Function Timer1(ByVal screen As INCDemo.ctlGaugeDemo) As Timer
        Return CType(GetType(INCDemo.ctlGaugeDemo).GetField("_Timer1", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(screen), Timer)
    End Function

    ''' <summary>Where the gauge last drew a pointer (its Friend Rect), which the mouse catches.</summary>
    Private Shared Function Grip(ByVal p As PointerItem) As Rectangle
        Return CType(GetType(PointerItem).GetField("Rect", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(p), Rectangle)
    End Function

    ''' <summary>A 100 x 100 black gauge with no border and one panel from 0 to 10 along its whole length.</summary>
    Private Shared Function PlainGauge(ByVal Orientation As Integer, ByVal Direction As Integer) As Gauge
        Dim g As New Gauge With {.Size = New Size(100, 100), .BorderMode = 0, .OutLineWidth = 0, .BackFillStartColor = Color.Black, .BackGradientMode = 0, .GraphicSmooth = 0}
        g.Panels.Add(New PanelItem With {.Min = 0, .Max = 10, .StartPos = 0, .StopPos = 1, .Orientation = Orientation, .Direction = Direction})
        g.CreateControl()
        Return g
    End Function

    <Fact>
    Sub DemoScreenOpensAnimatesAndItsValuesMeetTheTrialCheck()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            Dim shown = CloseDialogs(Sub() INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodGaugeDemo", True).Single()))
            Dim screen = Find(Of Panel)(f, "panMain").Controls.OfType(Of INCDemo.ctlGaugeDemo)().Single()
            Assert.Equal(7, screen.Controls.OfType(Of Gauge)().Count())
            ' The designer sets five pointers' Value: each is refused and stays 0.
            Assert.True(shown.Count >= 5 AndAlso shown.All(Function(s) s.Contains(Refusal)))
            Assert.Equal(0.0, Find(Of Gauge)(screen, "Gauge3").Pointers(0).Value)
            ' A tick moves Gauge1's range pointer into 20..25 (and Gauge2/3's Values meet the check).
            Dim ticked = CloseDialogs(Sub() Wait(1500))
            Dim stopValue = Find(Of Gauge)(screen, "Gauge1").Pointers(0).StopValue
            Assert.InRange(stopValue, 20.0, 25.0)
            Assert.Contains(ticked, Function(s) s.Contains(Refusal))
            Dim check = Find(Of CheckBox)(screen, "chkHighSpeedDemo")
            Dim timer = Timer1(screen)
            check.Checked = True
            Assert.Equal(10, timer.Interval)
            check.Checked = False
            Assert.Equal(500, timer.Interval)
            screen.Dispose()
        End Using
    End Sub

    <Fact>
    Sub DraggingTheMarkerOfGauge2RaisesCstPointerChanged()
        Using f As New Form()
            Dim host As INCDemo.ctlGaugeDemo = Nothing
            CloseDialogs(Sub()
                             host = New INCDemo.ctlGaugeDemo()
                             f.Controls.Add(host)
                             f.Show()
                             Pump()
                         End Sub)
            Timer1(host).Enabled = False
            Dim g = Find(Of Gauge)(host, "Gauge2")
            Dim seen As New List(Of Double)
            AddHandler g.cstPointerChanged, Sub(id, v) If id = 1 Then seen.Add(v)
            g.cstRedrawDynamic()
            Dim marker = Grip(g.Pointers(1))
            Dim x = marker.Left + marker.Width \ 2, y = marker.Top + marker.Height \ 2
            Dim boxes = CloseDialogs(Sub()
                                         Mouse(g, "OnMouseDown", x, y)
                                         Mouse(g, "OnMouseMove", x + 20, y)
                                         Mouse(g, "OnMouseUp", x + 20, y)
                                     End Sub)
            ' The marker (a range pointer) moves right; the screen's handler then sets the needle's
            ' Value, which the trial check refuses.
            Assert.Single(seen)
            Assert.True(seen(0) > 6 AndAlso g.Pointers(1).StopValue = seen(0))
            Assert.Contains(boxes, Function(s) s.Contains(Refusal))
            Assert.Equal(0.0, g.Pointers(0).Value)
            ' A value pointer under the mouse meets the check itself: refused, no event, drag ended.
            g.Pointers(0).MouseControl = 1
            g.cstRedrawDynamic()
            Dim needle = Grip(g.Pointers(0))
            seen.Clear()
            boxes = CloseDialogs(Sub()
                                     Mouse(g, "OnMouseDown", needle.Left + needle.Width \ 2, needle.Top + needle.Height \ 2)
                                     Mouse(g, "OnMouseMove", needle.Left + needle.Width \ 2 + 20, needle.Top + needle.Height \ 2)
                                     Mouse(g, "OnMouseMove", needle.Left + needle.Width \ 2 + 30, needle.Top + needle.Height \ 2)
                                 End Sub)
            Assert.Empty(seen)
            Assert.Single(boxes)
            host.Dispose()
        End Using
    End Sub

    <Fact>
    Sub PropertyPageAddsABandThroughTheDesignerVerb()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Gauge), surface)
        Dim g = CType(designer.Component, Gauge)
        Dim listed As String = Nothing
        Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                                 Sub(page)
                                     Find(Of TabControl)(page, "tabPropertyPages").SelectedTab = Find(Of TabPage)(page, "tabBand")
                                     Find(Of Button)(page, "cmdBandAdd").PerformClick()
                                     listed = CStr(Find(Of ListBox)(page, "lstBandCollection").SelectedItem)
                                 End Sub)
        Assert.Single(shown)
        Assert.Equal(1, g.Bands.Count)
        Assert.Equal("BandItem1", listed)
        Assert.Same(g.Bands(0), g.Container.Components("BandItem1"))
        surface.Dispose()
    End Sub

    ''' <summary>A red bar from 0 to 5 fills the half of a 0..10 panel that its orientation and direction say.</summary>
    <Theory>
    <InlineData(0, 0, 25, 50, 75, 50)>
    <InlineData(0, 1, 75, 50, 25, 50)>
    <InlineData(1, 0, 50, 25, 50, 75)>
    <InlineData(1, 1, 50, 75, 50, 25)>
    Sub ValueLandsOnThePanelByOrientationAndDirection(ByVal orientation As Integer, ByVal direction As Integer, ByVal inX As Integer, ByVal inY As Integer, ByVal outX As Integer, ByVal outY As Integer)
        Using g = PlainGauge(orientation, direction)
            g.Pointers.Add(New PointerItem With {.DataType = 1, .StartValue = 0, .StopValue = 5, .Inner = 0, .Outer = 1, .FillStartColor = Color.Red, .GradientMode = 0, .BorderWidth = 0})
            Using bmp = Render(g)
                Assert.True(IsRed(bmp.GetPixel(inX, inY)))
                Assert.False(IsRed(bmp.GetPixel(outX, outY)))
            End Using
        End Using
    End Sub

    <Fact>
    Sub MajorTicsAreEveryMajorTicNumthAndHiddenWhenNotVisible()
        Using g = PlainGauge(0, 0)
            ' Num 4 gives tics at 0, 2.5, 5, 7.5, 10 (x 0, 25, 50, 75, 100); tics 0, 2 and 4 are major.
            g.Tics.Add(New TicItem With {.Num = 4, .MajorTicNum = 2, .MajorTicVisible = False, .Numerical = False, .Shape = 1, .Width = 3, .Inner = 0.2, .Outer = 0.8, .FillStartColor = Color.Red, .GradientMode = 0, .BorderWidth = 0})
            Using bmp = Render(g)
                Assert.True(IsRed(bmp.GetPixel(25, 50)))
                Assert.True(IsRed(bmp.GetPixel(75, 50)))
                Assert.False(IsRed(bmp.GetPixel(50, 50)))
            End Using
            g.Tics(0).MajorTicVisible = True
            g.cstRedraw()
            Using bmp = Render(g)
                Assert.True(IsRed(bmp.GetPixel(50, 50)))
            End Using
        End Using
    End Sub

    <Fact>
    Sub RedrawDynamicKeepsTheStaticLayerAndAutoRedrawOffWaitsForCstRedraw()
        Using g = PlainGauge(0, 0)
            g.Bands.Add(New BandItem With {.Shape = 1, .StartValue = 0, .StopValue = 2, .Inner = 0, .Outer = 0.5, .FillStartColor = Color.Red, .GradientMode = 0, .BorderWidth = 0})
            g.Pointers.Add(New PointerItem With {.DataType = 1, .StartValue = 0, .StopValue = 2, .Inner = 0.5, .Outer = 1, .FillStartColor = Color.Red, .GradientMode = 0, .BorderWidth = 0})
            g.AutoRedraw = False
            g.cstRedraw()
            g.Bands(0).StopValue = 8
            g.Pointers(0).StopValue = 8
            g.cstRedrawDynamic()
            Using bmp = Render(g)
                Assert.True(IsRed(bmp.GetPixel(60, 75)))
                Assert.False(IsRed(bmp.GetPixel(60, 25)))
            End Using
            g.BackFillStartColor = Color.Red
            Using bmp = Render(g)
                Assert.False(IsRed(bmp.GetPixel(95, 25)))
            End Using
            g.cstRedraw()
            Using bmp = Render(g)
                Assert.True(IsRed(bmp.GetPixel(60, 25)))
                Assert.True(IsRed(bmp.GetPixel(95, 25)))
            End Using
        End Using
    End Sub

    <Fact>
    Sub SettersRefuseWhatThePageListsDoNotHold()
        Using g As New Gauge()
            g.BackGradientMode = 8
            g.OutLineStyle = 0
            g.BorderShape = 3
            g.Effect = 2
            Assert.Equal({0, 1, 0, 0}, {g.BackGradientMode, g.OutLineStyle, g.BorderShape, g.Effect})
            Dim b As New BandItem()
            b.Shape = 6
            b.BorderWidth = 11
            Assert.Equal({1, 1}, {b.Shape, b.BorderWidth})
        End Using
    End Sub
End Class
