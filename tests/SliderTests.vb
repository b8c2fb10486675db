Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.SliderComponent

Public Class SliderTests
    ''' <summary>A slider whose bar fills the control: 0..100 over 200 pixels, no border.</summary>
    Private Shared Function NewSlider(ByVal Orientation As Integer, ByVal Direction As Integer) As Slider
        Dim s As New Slider With {.BorderMode = 0, .Max = 100, .BarStart = 0, .BarStop = 1, .Orientation = Orientation, .Direction = Direction}
        s.Size = If(Orientation = 0, New Size(201, 41), New Size(41, 201))
        Return s
    End Function

    <Fact>
    Sub DemoScreenCouplesSlider9And10AndItsTimerMovesSlider1()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodSliderDemo", True).Single())
            Dim demo = Find(Of Panel)(f, "panMain").Controls.OfType(Of INCDemo.ctlSliderDemo)().Single()
            Dim slider1 = Find(Of Slider)(demo, "Slider1"), slider9 = Find(Of Slider)(demo, "Slider9"), slider10 = Find(Of Slider)(demo, "Slider10")
            Wait(3000, Function() slider1.Value <> 20)
            Assert.InRange(slider1.Value, 58, 63)

            ' Slider10 (vertical, backward, relative): dragging it up moves Slider9 as it slides.
            Mouse(slider10, "OnMouseDown", 30, slider10.Height \ 2)
            Mouse(slider10, "OnMouseMove", 30, slider10.Height \ 4)
            Assert.True(slider10.Value > 1)
            Assert.Equal(slider10.Value, slider9.Value)
            Mouse(slider10, "OnMouseUp", 30, slider10.Height \ 4)

            ' Slider9 passes its value on only when the knob is let go.
            Mouse(slider9, "OnMouseDown", 30, slider9.Height \ 2)
            Mouse(slider9, "OnMouseMove", 30, slider9.Height * 3 \ 4)
            Dim before = slider10.Value
            Assert.True(slider9.Value < before)
            Assert.Equal(before, slider10.Value)
            Mouse(slider9, "OnMouseUp", 30, slider9.Height * 3 \ 4)
            Assert.Equal(slider9.Value, slider10.Value)
        End Using
    End Sub

    <Fact>
    Sub PropertyPageOnADesignSurfaceAddsATic()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Slider), surface)
        Dim slider = CType(designer.Component, Slider)
        slider.AutoRedraw = False
        Dim listed As String = Nothing
        CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                     Sub(page)
                         Find(Of TabControl)(page, "tabPropertyPages").SelectedTab = Find(Of TabPage)(page, "tabTic")
                         Pump()
                         Find(Of Button)(page, "cmdTicAdd").PerformClick()
                         Dim list = Find(Of ListBox)(page, "lstTicCollection")
                         listed = CStr(list.SelectedItem)
                         ' The new tic's editors show its values and edit it.
                         Find(Of TextBox)(page, "txtTicNum").Text = "4"
                         ' The page draws as it edits, and OK gives the caller's AutoRedraw back.
                         Assert.True(slider.AutoRedraw)
                         Find(Of Button)(page, "cmdOK").PerformClick()
                     End Sub)
        Assert.False(slider.AutoRedraw)
        Assert.Equal("TicItem1", listed)
        Assert.Equal(1, slider.Tics.Count)
        Assert.Equal(4, slider.Tics(0).Num)
        Assert.Same(slider.Tics(0), surface.ComponentContainer.Components("TicItem1"))
        surface.Dispose()
    End Sub

    <Theory>
    <InlineData(0, 0, 50, 10, 25.0)>
    <InlineData(0, 1, 50, 10, 75.0)>
    <InlineData(1, 0, 10, 50, 25.0)>
    <InlineData(1, 1, 10, 50, 75.0)>
    Sub ClickSetsTheValueOfTheKnobPosition(ByVal orientation As Integer, ByVal direction As Integer, ByVal x As Integer, ByVal y As Integer, ByVal expected As Double)
        Using s = NewSlider(orientation, direction)
            s.MouseControl = 2
            Mouse(s, "OnMouseDown", x, y)
            Assert.Equal(expected, s.Value, 6)
        End Using
    End Sub

    <Fact>
    Sub DragSnapsMovesRelativelyAndStaysInRange()
        Using s = NewSlider(0, 0)
            s.MouseControl = 2
            s.SnapEnabled = True
            s.SnapValue = 10
            Mouse(s, "OnMouseDown", 57, 10)
            Assert.Equal(30.0, s.Value, 6)
            Mouse(s, "OnMouseMove", 500, 10)
            Assert.Equal(100.0, s.Value, 6)
            Mouse(s, "OnMouseUp", 500, 10)

            ' Relative: the knob moves as far as the mouse, wherever it is pressed.
            s.SnapEnabled = False
            s.MouseControl = 1
            Mouse(s, "OnMouseDown", 20, 10)
            Assert.Equal(100.0, s.Value, 6)
            Mouse(s, "OnMouseMove", 0, 10)
            Assert.Equal(90.0, s.Value, 6)
            Mouse(s, "OnMouseUp", 0, 10)

            ' None: the mouse does nothing.
            s.MouseControl = 0
            Mouse(s, "OnMouseDown", 150, 10)
            Assert.Equal(90.0, s.Value, 6)
        End Using
    End Sub

    <Fact>
    Sub DragRaisesSlideOnEachChangeAndChangedOnRelease()
        Using s = NewSlider(0, 0)
            Dim slides = 0, changes = 0
            AddHandler s.cstKnobSlide, Sub() slides += 1
            AddHandler s.cstKnobChanged, Sub() changes += 1
            s.MouseControl = 2
            Mouse(s, "OnMouseDown", 40, 10)
            Mouse(s, "OnMouseMove", 80, 10)
            Mouse(s, "OnMouseMove", 80, 10)
            Assert.Equal(2, slides)
            Assert.Equal(0, changes)
            Mouse(s, "OnMouseUp", 80, 10)
            Assert.Equal(1, changes)
            ' Setting Value in code raises neither.
            s.Value = 5
            Assert.Equal(2, slides)
            Assert.Equal(1, changes)
        End Using
    End Sub

    <Fact>
    Sub ValueOutsideMinMaxIsRefused()
        Using s = NewSlider(0, 0)
            s.Value = 40
            s.Value = 101
            Assert.Equal(40.0, s.Value)
            s.Value = -1
            Assert.Equal(40.0, s.Value)
            ' Narrowing the range brings the value into it.
            s.Max = 30
            Assert.Equal(30.0, s.Value)
        End Using
    End Sub

    <Fact>
    Sub MajorTicNumIsKeptWhenSetBeforeNumAsDesignerCodeDoes()
        ' Designer code writes MajorTicNum before Num (alphabetical order).
        Using t As New TicItem()
            t.MajorTicNum = 12
            t.Num = 24
            Assert.Equal(12, t.MajorTicNum)
            t.MajorTicNum = 1
            Assert.Equal(12, t.MajorTicNum)
        End Using
    End Sub

    <Fact>
    Sub LibraryPictureStandsForTheCustomPicture()
        Using s As New Slider(), custom As New Bitmap(4, 4)
            s.BarOnPicture = custom
            s.BarOnLibrary = 3
            Assert.NotNull(s.BarOnPicture)
            Assert.NotSame(custom, s.BarOnPicture)
            s.BarOnLibrary = 0
            Assert.Same(custom, s.BarOnPicture)
        End Using
    End Sub

    <Fact>
    Sub RedrawDrawsTheBarOnUpToValueAndTheKnobAtIt()
        Using s = NewSlider(0, 0)
            s.GraphicSmooth = 0
            s.BackGradientMode = 0
            s.BackFillStartColor = Color.White
            s.BarInner = 0.25 : s.BarOuter = 0.5 : s.BarBorderWidth = 0
            s.BarOnColor = Color.Red : s.BarOffColor = Color.Blue
            s.KnobShape = 1 : s.KnobInner = 0.6 : s.KnobOuter = 0.9 : s.KnobWidth = 10
            s.KnobFillStartColor = Color.Lime : s.KnobGradientMode = 0 : s.KnobBorderWidth = 0
            s.Value = 50
            Using bmp = Render(s)
                Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(60, 15).ToArgb())
                Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(140, 15).ToArgb())
                Assert.Equal(Color.Lime.ToArgb(), bmp.GetPixel(100, 30).ToArgb())
                Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(140, 30).ToArgb())
            End Using
            ' BarOnEnabled off: the whole bar takes the off colour.
            s.BarOnEnabled = False
            Using bmp = Render(s)
                Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(60, 15).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Sub WithoutAutoRedrawTheBackgroundWaitsForCstRedraw()
        Using s = NewSlider(0, 0)
            s.BackGradientMode = 0
            s.BackFillStartColor = Color.White
            Render(s).Dispose()
            s.AutoRedraw = False
            s.BackFillStartColor = Color.Yellow
            s.Value = 50
            s.cstRedrawDynamic()
            Using bmp = Render(s)
                Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(5, 38).ToArgb())
            End Using
            s.cstRedraw()
            Using bmp = Render(s)
                Assert.Equal(Color.Yellow.ToArgb(), bmp.GetPixel(5, 38).ToArgb())
            End Using
        End Using
    End Sub
End Class
