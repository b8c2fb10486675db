Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.PercentComponent

Public Class PercentScreenTests
    <Fact>
    Sub ScreenOpensAndTheTrialRefusesEachPortionValue()
        Using f As New INCDemo.frmMain()
            Dim boxes As List(Of String) = Nothing
            Dim screen = OpenScreen(f, "nodPercentDemo", boxes)
            Assert.Equal("ctlPercentDemo", screen.GetType().Name)
            Assert.True(boxes.Count >= 11)
            Assert.All(boxes, Sub(b) Assert.Equal("Trial time expired", b.Substring(b.IndexOf(": ") + 2)))
            Assert.Equal(13, screen.Controls.OfType(Of Percent)().Count())
            ' The designer's values and the timer's were refused.
            Assert.Equal(0.0, Find(Of Percent)(screen, "Percent1").Portions(0).Value)
            Assert.Equal(0.0, Find(Of Percent)(screen, "Percent12").Portions(4).Value)
        End Using
    End Sub

    <Fact>
    Sub GridBoxSwitchesTheGridStyle()
        Using f As New INCDemo.frmMain()
            Dim boxes As List(Of String) = Nothing
            Dim screen = OpenScreen(f, "nodPercentDemo", boxes)
            Dim grid = Find(Of CheckBox)(screen, "chkGrid")
            Dim click = grid.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            click.Invoke(grid, New Object() {EventArgs.Empty})
            Assert.Equal(0, Find(Of Percent)(screen, "Percent8").PercentStyle)
            click.Invoke(grid, New Object() {EventArgs.Empty})
            Assert.Equal(2, Find(Of Percent)(screen, "Percent8").PercentStyle)
        End Using
    End Sub
End Class

Public Class PercentDrawingTests
    ''' <summary>
    ''' A 200 x 200 percent whose frame runs from 20 to 180 both ways, yellow, with one red portion
    ''' of value 0 between Min -50 and Max 50: the portion fills half the whole.
    ''' </summary>
    Private Shared Function Plain() As Percent
        Dim p As New Percent With {.Size = New Size(200, 200), .FrameLeft = 0.1, .FrameTop = 0.1, .FrameWidth = 0.8, .FrameHeight = 0.8,
            .FrameFillStartColor = Color.Yellow, .FrameGradientMode = 0, .FrameBorderWidth = 0, .DigitalStyle = 0, .Min = -50, .Max = 50}
        p.Portions.Add(New PortionItem With {.FillStartColor = Color.Red, .GradientMode = 0})
        Return p
    End Function

    Private Shared Function PixelAt(ByVal p As Percent, ByVal x As Integer, ByVal y As Integer) As Integer
        Using bmp = Render(p)
            Return bmp.GetPixel(x, y).ToArgb()
        End Using
    End Function

    <Theory>
    <InlineData(0, 0, 60, 100, 140, 100)>
    <InlineData(0, 1, 140, 100, 60, 100)>
    <InlineData(1, 0, 100, 60, 100, 140)>
    <InlineData(1, 1, 100, 140, 100, 60)>
    Sub LinearPortionTakesItsShareOfTheLength(ByVal orientation As Integer, ByVal direction As Integer, ByVal inX As Integer, ByVal inY As Integer, ByVal outX As Integer, ByVal outY As Integer)
        Using p = Plain()
            p.Orientation = orientation
            p.Direction = direction
            Assert.Equal(Color.Red.ToArgb(), PixelAt(p, inX, inY))
            Assert.Equal(Color.Yellow.ToArgb(), PixelAt(p, outX, outY))
        End Using
    End Sub

    <Theory>
    <InlineData(0, 0, 100, 150, 100, 50)>
    <InlineData(0, 1, 100, 50, 100, 150)>
    <InlineData(90, 0, 50, 100, 150, 100)>
    Sub RadialPortionTakesItsShareOfTheTurn(ByVal startAngle As Integer, ByVal direction As Integer, ByVal inX As Integer, ByVal inY As Integer, ByVal outX As Integer, ByVal outY As Integer)
        Using p = Plain()
            p.DisplayMode = 1
            p.StartAngle = startAngle
            p.Direction = direction
            ' Half a turn from StartAngle, clockwise forward: from three o'clock that is the lower half.
            Assert.Equal(Color.Red.ToArgb(), PixelAt(p, inX, inY))
            Assert.Equal(Color.Yellow.ToArgb(), PixelAt(p, outX, outY))
        End Using
    End Sub

    <Fact>
    Sub RatioModeSharesTheSumAndLeavesMinOut()
        Using p = Plain()
            p.PercentMode = 1
            ' All values are 0 (the trial keeps them there): no share, so nothing is filled.
            Assert.Equal(Color.Yellow.ToArgb(), PixelAt(p, 60, 100))
        End Using
    End Sub

    <Fact>
    Sub GridStyleFillsCellsWithGapsAndDarkensTheRest()
        Using p = Plain()
            p.PercentStyle = 2
            p.GridWidth = 10
            p.GridHeight = 100
            ' 13 cells 10 wide and 2 apart, centred from x 23: a lit cell at 25, a gap at 34, an
            ' unlit cell at 150.
            Assert.Equal(Color.Red.ToArgb(), PixelAt(p, 25, 100))
            Assert.Equal(Color.Yellow.ToArgb(), PixelAt(p, 34, 100))
            Assert.NotEqual(Color.Yellow.ToArgb(), PixelAt(p, 150, 100))
            Assert.NotEqual(Color.Red.ToArgb(), PixelAt(p, 150, 100))
        End Using
    End Sub

    ''' <summary>A Percent that a test drags with the mouse.</summary>
    Private Class Dragged
        Inherits Percent
        Public Slides As Integer, Changes As Integer
        Sub New()
            AddHandler cstSlide, Sub() Slides += 1
            AddHandler cstValueChanged, Sub() Changes += 1
        End Sub
        Sub Drag(ByVal x As Integer, ByVal y As Integer)
            OnMouseDown(New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
            OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
        End Sub
    End Class

    <Fact>
    Sub DraggingSlidesTheLastPortionAndTheTrialRefusesIt()
        Using p As New Dragged With {.Size = New Size(200, 60), .MouseControl = 1}
            p.Portions.Add(New PortionItem())
            Dim shown = CloseDialogs(Sub() p.Drag(150, 30))
            Assert.Single(shown)
            Assert.EndsWith("Trial time expired", shown(0))
            Assert.Equal(1, p.Slides)
            Assert.Equal(0, p.Changes)
            Assert.Equal(0.0, p.Portions(0).Value)
        End Using
    End Sub

    <Fact>
    Sub WithoutMouseControlDraggingDoesNothing()
        Using p As New Dragged With {.Size = New Size(200, 60)}
            p.Portions.Add(New PortionItem())
            Assert.Empty(CloseDialogs(Sub() p.Drag(150, 30)))
            Assert.Equal(0, p.Slides)
        End Using
    End Sub
End Class

Public Class PercentPageTests
    <Fact>
    Sub ShowAboutOpensTheAboutBox()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Percent), surface)
        Using surface
            Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowAbout"))
            Assert.Single(shown)
            Assert.StartsWith("About Percent.NET", shown(0))
        End Using
    End Sub

    <Fact>
    Sub PageEditsPortionsLegendsAndCaptionsAndOkKeepsThem()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Percent), surface)
        Using surface
            Dim p = CType(designer.Component, Percent)
            CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                Sub(page)
                    Press(page, "cmdPortionAdd")
                    Find(Of TextBox)(page, "txtPortionTag").Text = "Disk"
                    Find(Of NumericUpDown)(page, "vscPortionDigitalY").Value = 0.25D
                    Find(Of ComboBox)(page, "cmbDigitalMode").SelectedIndex = 1
                    Find(Of TextBox)(page, "txtDigitalFormat").Text = "0.0"
                    Press(page, "cmdLegendAdd")
                    Find(Of TextBox)(page, "txtLegendText").Text = "Used"
                    Find(Of NumericUpDown)(page, "vscLegendBorderWidth").Value = 3
                    Press(page, "cmdCaptionAdd")
                    Find(Of TextBox)(page, "txtCaptionText").Text = "Space"
                    Find(Of NumericUpDown)(page, "vscCaptionX").Value = 30
                    Find(Of ComboBox)(page, "cmbCaptionStyle").SelectedIndex = 2
                    Press(page, "cmdOK")
                End Sub)
            Assert.Equal("PortionItem1", p.Portions(0).Site.Name)
            Assert.Equal("Disk", p.Portions(0).Tag)
            Assert.Equal(0.25, p.Portions(0).DigitalY)
            Assert.Equal(1, p.DigitalMode)
            Assert.Equal("0.0", p.DigitalFormat)
            Assert.Equal("Used", p.Legends(0).Text)
            Assert.Equal(3, p.Legends(0).BorderWidth)
            Assert.Equal("Space", p.Captions(0).Text)
            Assert.Equal(30, p.Captions(0).X)
            Assert.Equal(2, p.Captions(0).Style)
        End Using
    End Sub

    <Fact>
    Sub RemovingTheLastLegendAndCaptionDisablesTheirControls()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Percent), surface)
        Using surface
            Dim p = CType(designer.Component, Percent)
            CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                Sub(page)
                    Press(page, "cmdLegendAdd")
                    Press(page, "cmdLegendRemove")
                    Assert.False(Find(Of TextBox)(page, "txtLegendText").Enabled)
                    Press(page, "cmdCaptionAdd")
                    Press(page, "cmdCaptionRemove")
                    Assert.False(Find(Of TextBox)(page, "txtCaptionText").Enabled)
                End Sub)
            Assert.Equal(0, p.Legends.Count)
            Assert.Equal(0, p.Captions.Count)
            Assert.Empty(surface.ComponentContainer.Components.OfType(Of LegendItem)())
        End Using
    End Sub
End Class
