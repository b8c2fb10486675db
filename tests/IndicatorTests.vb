Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.IndicatorComponent

Public Class IndicatorScreenTests
    <Fact>
    Sub ScreenOpensAndTheTrialRefusesEachBarValue()
        Using f As New INCDemo.frmMain()
            Dim boxes As List(Of String) = Nothing
            Dim screen = OpenScreen(f, "nodIndicatorDemo", boxes)
            Assert.Equal("ctlIndicatorDemo", screen.GetType().Name)
            Assert.True(boxes.Count >= 8)
            Assert.All(boxes, Sub(b) Assert.Equal("Trial time expired", b.Substring(b.IndexOf(": ") + 2)))
            Dim ind = Find(Of Indicator)(screen, "Indicator1")
            ' The designer's 70 and every tick's value were refused.
            Assert.All(ind.Bars.Cast(Of BarItem)(), Sub(b) Assert.Equal(0.0, b.Value))
            ' The screen's Load turned the indicator to match its checked radio buttons.
            Assert.Equal(1, ind.Orientation)
            Assert.Equal(1, ind.Direction)
            Assert.Equal(40, ind.Bars(0).Width)
        End Using
    End Sub

    <Fact>
    Sub ButtonsTurnAndMarkTheIndicator()
        Using f As New INCDemo.frmMain()
            Dim boxes As List(Of String) = Nothing
            Dim screen = OpenScreen(f, "nodIndicatorDemo", boxes)
            Dim ind = Find(Of Indicator)(screen, "Indicator1")
            Find(Of RadioButton)(screen, "radHorizontal").PerformClick()
            Find(Of RadioButton)(screen, "radForward").PerformClick()
            Assert.Equal(0, ind.Orientation)
            Assert.Equal(0, ind.Direction)
            Assert.Equal(24, ind.Bars(0).Width)
            Assert.Equal(11, ind.Captions(1).X)
            For Each name In {"chkSetPoint", "chkBorder", "chkSlider", "chkTag"}
                ' A click checks the box, then runs the screen's Click handler.
                Dim c = Find(Of CheckBox)(screen, name)
                c.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
                Assert.True(c.Checked)
            Next
            Assert.Equal(50.0, ind.SetPointValue)
            Assert.Equal(1, ind.AreaBorder)
            Assert.Equal(1, ind.Slider)
            Assert.Equal("PDA", ind.Bars(0).Tag)
        End Using
    End Sub

    <Fact>
    Sub PrintReachesThePrintDialog()
        Using f As New INCDemo.frmMain()
            Dim boxes As List(Of String) = Nothing
            Dim screen = OpenScreen(f, "nodIndicatorDemo", boxes)
            Dim shown = CloseDialogs(Sub() Find(Of Button)(screen, "btnPrint").PerformClick())
            Assert.Single(shown)
            Assert.StartsWith("Print: Printer", shown(0))
        End Using
    End Sub
End Class

Public Class IndicatorDrawingTests
    ''' <summary>
    ''' A 200 x 200 indicator whose area runs from 20 to 180 both ways, black, with one red bar in
    ''' the lane 60..100 and its value 0 halfway along the axis (-50..50).
    ''' </summary>
    Private Shared Function Plain() As Indicator
        Dim ind As New Indicator With {.Size = New Size(200, 200), .AreaLeft = 0.1, .AreaTop = 0.1, .AreaWidth = 0.8, .AreaHeight = 0.8,
            .AreaBackFillStartColor = Color.Black, .AreaBackGradientMode = 0, .GridStyle = 0, .YTicMode = 0, .YLabel = False,
            .AreaBorder = 0, .DigitalStyle = 0, .YDisplayMin = -50, .YDisplayMax = 50, .YMin = -100}
        ind.Bars.Add(New BarItem With {.Start = 40, .Width = 40, .FillStartColor = Color.Red, .GradientMode = 0, .BorderWidth = 0})
        Return ind
    End Function

    <Theory>
    <InlineData(1, 1, 80, 140, 80, 60)>
    <InlineData(1, 0, 80, 60, 80, 140)>
    <InlineData(0, 0, 60, 80, 140, 80)>
    <InlineData(0, 1, 140, 80, 60, 80)>
    Sub BarRunsFromTheAxisStartToItsValue(ByVal orientation As Integer, ByVal direction As Integer, ByVal inX As Integer, ByVal inY As Integer, ByVal outX As Integer, ByVal outY As Integer)
        Using ind = Plain()
            ind.Orientation = orientation
            ind.Direction = direction
            Assert.Equal(Color.Red.ToArgb(), ind.Image.GetPixel(inX, inY).ToArgb())
            Assert.Equal(Color.Black.ToArgb(), ind.Image.GetPixel(outX, outY).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub ValueOutsideYMinToYMaxIsHeldToIt()
        Using ind = Plain()
            ind.YMin = 20
            ' 0 is held to 20, which stands at 100 - 20 * 160 / 100 = 68 on the upward axis.
            Assert.Equal(Color.Red.ToArgb(), ind.Image.GetPixel(80, 75).ToArgb())
            Assert.Equal(Color.Black.ToArgb(), ind.Image.GetPixel(80, 62).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub TrialRefusesABarValue()
        Dim bar As New BarItem
        Dim shown = CloseDialogs(Sub() bar.Value = 30)
        Assert.Equal({"Trial time expired"}, shown.Select(Function(s) s.Substring(s.IndexOf(": ") + 2)).ToArray())
        Assert.Equal(0.0, bar.Value)
    End Sub

    <Theory>
    <InlineData(False, &HFFFF0000)>
    <InlineData(True, &HFF0000FF)>
    Sub BandsStandBehindOrInFrontOfTheBars(ByVal fore As Boolean, ByVal expected As Integer)
        Using ind = Plain()
            ind.Bands.Add(New BandItem With {.StartValue = -30, .StopValue = -10, .Color = Color.Blue})
            ind.BandFore = fore
            ' Inside the bar and the band (value -20 at y 132), and in the band beside the bar.
            Assert.Equal(expected, ind.Image.GetPixel(80, 132).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), ind.Image.GetPixel(140, 132).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub LinkLinesJoinTheBarTopsUntilTheNextDynamicRedraw()
        Using ind = Plain()
            ind.Bars.Add(New BarItem With {.Start = 100, .Width = 40, .FillStartColor = Color.Red, .GradientMode = 0, .BorderWidth = 0})
            ind.cstLinkBarByLine(New Integer(,) {{0, 1}}, 1, {Color.Lime}, 2)
            ' The line runs at the bars' tops (y 100) from x 80 to x 120.
            Assert.Equal(Color.Lime.ToArgb(), ind.Image.GetPixel(100, 100).ToArgb())
            ind.cstRedrawDynamic()
            Assert.NotEqual(Color.Lime.ToArgb(), ind.Image.GetPixel(100, 100).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub WithoutAutoRedrawChangesWaitForCstRedraw()
        Using ind = Plain()
            ind.AutoRedraw = False
            Assert.Equal(Color.Black.ToArgb(), ind.Image.GetPixel(150, 40).ToArgb())
            ind.AreaBackFillStartColor = Color.White
            Assert.Equal(Color.Black.ToArgb(), ind.Image.GetPixel(150, 40).ToArgb())
            ind.cstRedraw()
            Assert.Equal(Color.White.ToArgb(), ind.Image.GetPixel(150, 40).ToArgb())
        End Using
    End Sub
End Class

Public Class IndicatorPageTests
    <Fact>
    Sub DesignerKeepsACaptionAlignModeOfZero()
        ' The designer writes a property only where ShouldSerializeValue says so; a reload starts
        ' from a new item, whose AlignMode is 4.
        Dim prop = System.ComponentModel.TypeDescriptor.GetProperties(GetType(CaptionItem))("AlignMode")
        Dim saved As New CaptionItem With {.AlignMode = 0}
        Dim reloaded As New CaptionItem
        If prop.ShouldSerializeValue(saved) Then prop.SetValue(reloaded, prop.GetValue(saved))
        Assert.Equal(0, reloaded.AlignMode)
        Assert.False(prop.ShouldSerializeValue(New CaptionItem))
    End Sub

    <Fact>
    Sub ShowAboutOpensTheAboutBox()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Indicator), surface)
        Using surface
            Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowAbout"))
            Assert.Single(shown)
            Assert.StartsWith("About Indicator.NET", shown(0))
        End Using
    End Sub

    <Fact>
    Sub PageAddsABandAndALegendAndOkKeepsThem()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Indicator), surface)
        Using surface
            Dim ind = CType(designer.Component, Indicator)
            CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                Sub(page)
                    Assert.False(Find(Of Button)(page, "cmdBandRemove").Enabled)
                    Press(page, "cmdBandAdd")
                    Find(Of TextBox)(page, "txtBandStartValue").Text = "20"
                    Find(Of TextBox)(page, "txtBandStopValue").Text = "40"
                    Press(page, "cmdLegendAdd")
                    Find(Of TextBox)(page, "txtLegendText").Text = "Sales"
                    Find(Of NumericUpDown)(page, "vscLegendFillStartColorAlpha").Value = 100
                    Press(page, "cmdOK")
                End Sub)
            Assert.Equal(1, ind.Bands.Count)
            Assert.Equal("BandItem1", ind.Bands(0).Site.Name)
            Assert.Equal(20.0, ind.Bands(0).StartValue)
            Assert.Equal(40.0, ind.Bands(0).StopValue)
            Assert.Equal("Sales", ind.Legends(0).Text)
            Assert.Equal(100, ind.Legends(0).FillStartColor.A)
            ' The band is drawn across the area at 30, in its default red.
            Dim area = New RectangleF(ind.Width * 0.12F, ind.Height * 0.13F, ind.Width * 0.8F, ind.Height * 0.77F)
            Assert.Equal(Color.Red.ToArgb(), ind.Image.GetPixel(CInt(area.X + area.Width / 2), CInt(area.Bottom - area.Height * 0.3)).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub BarAppearanceAndRemoveHandlersChangeTheControl()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Indicator), surface)
        Using surface
            Dim ind = CType(designer.Component, Indicator)
            CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                Sub(page)
                    Press(page, "cmdBarAdd")
                    Find(Of NumericUpDown)(page, "vscBarBorderWidth").Value = 5
                    Find(Of ComboBox)(page, "cmbBarGradientMode").SelectedIndex = 3
                    Find(Of NumericUpDown)(page, "vscBarFillEndColorAlpha").Value = 64
                    Find(Of CheckBox)(page, "chkBarPictureTransparent").Checked = True
                    Find(Of CheckBox)(page, "chkBandFore").Checked = True
                    Press(page, "cmdBandAdd")
                    Press(page, "cmdBandRemove")
                    Assert.False(Find(Of Button)(page, "cmdBandRemove").Enabled)
                End Sub)
            Assert.Equal(1, ind.Bars.Count)
            Assert.Equal(5, ind.Bars(0).BorderWidth)
            Assert.Equal(3, ind.Bars(0).GradientMode)
            Assert.Equal(64, ind.Bars(0).FillEndColor.A)
            Assert.True(ind.Bars(0).PictureTransparent)
            Assert.True(ind.BandFore)
            Assert.Equal(0, ind.Bands.Count)
        End Using
    End Sub
End Class
