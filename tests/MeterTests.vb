Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.MeterComponent

Public Class MeterTests
    ''' <summary>A 200 x 200 meter at the corner of a shown form, with no frame and one white panel over it all.</summary>
    Shared Function NewMeter(ByVal host As Form) As Meter
        Dim m As New Meter With {.Size = New Size(200, 200), .OutLineWidth = 0, .BackFillStartColor = Color.Black}
        m.Panels.Add(New PanelItem With {.Left = 0, .Top = 0, .Width = 200, .Height = 200, .BorderMode = 0, .BorderShape = 0, .FillStartColor = Color.White, .GradientMode = 0})
        host.Controls.Add(m)
        host.Show()
        Pump()
        Return m
    End Function

    Shared Function RedIn(ByVal bmp As Bitmap, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer) As Integer
        Dim n As Integer
        For i As Integer = x To x + w - 1
            For j As Integer = y To y + h - 1
                If IsRed(bmp.GetPixel(i, j)) Then n += 1
            Next
        Next
        Return n
    End Function

    <Fact>
    Sub ScreenOpensFromItsNodeAndItsTimersMeetTheTrialCheck()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            Dim shown = CloseDialogs(Sub() INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodMeterDemo", True).Single()))
            Dim screen = Find(Of Panel)(f, "panMain").Controls.Cast(Of Control)().Single()
            Assert.IsType(Of INCDemo.ctlMeterDemo)(screen)
            Assert.Equal(6, screen.Controls.OfType(Of Meter)().Count())
            ' The 12 hand values that InitializeComponent sets are each refused.
            Assert.True(shown.Count >= 12)
            Assert.All(shown, Sub(s) Assert.Equal("Trial time expired", s.Substring(s.IndexOf(": ") + 2)))
            Dim meter1 = Find(Of Meter)(screen, "Meter1")
            ' Timer2 sets nine values every 500 ms; each is refused and the hand stays where it was.
            Dim ticks = CloseDialogs(Sub() Wait(1200))
            Assert.True(ticks.Count >= 9)
            Assert.Equal(0.0, meter1.Hands(0).Value)
        End Using
    End Sub

    <Fact>
    Sub ScreenCombosTurnMeter6sHandAndTheChecksSetGlassAndSpeed()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            CloseDialogs(Sub() INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodMeterDemo", True).Single()))
            Dim screen = Find(Of Panel)(f, "panMain").Controls(0)
            Dim meter6 = Find(Of Meter)(screen, "Meter6")
            Dim meter2 = Find(Of Meter)(screen, "Meter2")
            CloseDialogs(
                Sub()
                    Dim needle = Render(meter6)
                    Find(Of ComboBox)(screen, "cmbHandType").SelectedIndex = 1
                    Find(Of ComboBox)(screen, "cmbHandMarkShape").SelectedIndex = 1
                    Find(Of ComboBox)(screen, "cmbHandShape").SelectedIndex = 1
                    Assert.Equal(1, meter6.Hands(0).Type)
                    Assert.Equal(1, meter6.Hands(0).MarkShape)
                    Assert.Equal(1, meter6.Hands(0).Shape)
                    ' The needle ran east from the origin at (40, 126); the mark is at its radius only.
                    Dim mark = Render(meter6)
                    Assert.NotEqual(needle.GetPixel(90, 126), mark.GetPixel(90, 126))

                    Dim glass = Render(meter2)
                    Find(Of CheckBox)(screen, "chkGlassEffect").Checked = False
                    Assert.Equal(0, meter2.Panels(0).Effect)
                    Assert.NotEqual(glass.GetPixel(60, 30), Render(meter2).GetPixel(60, 30))

                    Find(Of CheckBox)(screen, "chkHighSpeedDemo").Checked = True
                    Assert.Equal(10, CType(screen.GetType().GetField("_Timer2", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(screen), Timer).Interval)
                End Sub)
        End Using
    End Sub

    <Fact>
    Sub HandValueIsRefusedByTheTrialCheck()
        Dim h As New HandItem()
        Dim shown = CloseDialogs(Sub() h.Value = 5)
        Assert.Single(shown)
        Assert.Contains("Trial time expired", shown(0))
        Assert.Equal(0.0, h.Value)
    End Sub

    <Fact>
    Sub PropertyPageOnADesignSurfaceAddsAHandAndAPanel()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Meter), surface)
        Dim m = CType(designer.Component, Meter)
        Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
            Sub(page)
                Dim tabs = Find(Of TabControl)(page, "tabPropertyPages")
                tabs.SelectedTab = Find(Of TabPage)(page, "tabPanel")
                Find(Of Button)(page, "cmdPanelAdd").PerformClick()
                Find(Of NumericUpDown)(page, "vscPanelLeft").Value = 30
                tabs.SelectedTab = Find(Of TabPage)(page, "tabHand")
                Find(Of Button)(page, "cmdHandAdd").PerformClick()
                Assert.Equal("HandItem1", Find(Of ListBox)(page, "lstHandCollection").Items(0))
                Find(Of Button)(page, "cmdOK").PerformClick()
            End Sub)
        Assert.Equal("PropertyPage", shown.Single().Split(":"c)(0))
        Assert.Equal(1, m.Panels.Count)
        Assert.Equal(30, m.Panels(0).Left)
        Assert.Same(m.Hands(0), m.Container.Components("HandItem1"))
        surface.Dispose()
    End Sub

    <Fact>
    Sub AboutVerbShowsTheAboutBox()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Meter), surface)
        Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowAbout"))
        Assert.StartsWith("About Meter.NET:", shown.Single())
        surface.Dispose()
    End Sub

    <Fact>
    Sub CaptionAlignModeSurvivesTheDesignerCode()
        ' The designer writes a value only where ShouldSerializeValue says so; reloading sets it on a new caption.
        Dim align = System.ComponentModel.TypeDescriptor.GetProperties(GetType(CaptionItem))("AlignMode")
        For Each mode As Integer In {0, 4, 8}
            Dim saved As New CaptionItem With {.AlignMode = mode}
            Dim loaded As New CaptionItem()
            If align.ShouldSerializeValue(saved) Then align.SetValue(loaded, align.GetValue(saved))
            Assert.Equal(mode, loaded.AlignMode)
        Next
    End Sub

    <Fact>
    Sub TicsAndNumbersFollowTheArcInBothDirections()
        Using f As New Form()
            Dim m = NewMeter(f)
            Dim t As New TicItem With {.Num = 1, .Radius = 0.9, .Length = 20, .Width = 6, .FillStartColor = Color.Red, .FillEndColor = Color.Red,
                                       .BorderWidth = 0, .SpanAngle = 90, .NumberRadius = 0.5, .NumberColor = Color.Red,
                                       .NumberFont = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Bold)}
            m.Tics.Add(t)
            m.cstRedraw()
            ' Clockwise from east: the tics at 0 and 90 degrees (east, south), "0" and "100" at half radius.
            Dim cw = Render(m)
            Assert.True(IsRed(cw.GetPixel(180, 100)))
            Assert.True(IsRed(cw.GetPixel(100, 180)))
            Assert.False(IsRed(cw.GetPixel(100, 20)))
            Assert.True(RedIn(cw, 85, 140, 30, 20) > 10)
            Assert.Equal(0, RedIn(cw, 85, 40, 30, 20))
            t.Direction = 1
            m.cstRedraw()
            ' Counter-clockwise: the second tic and its number go north.
            Dim ccw = Render(m)
            Assert.True(IsRed(ccw.GetPixel(180, 100)))
            Assert.True(IsRed(ccw.GetPixel(100, 20)))
            Assert.False(IsRed(ccw.GetPixel(100, 180)))
            Assert.True(RedIn(ccw, 85, 40, 30, 20) > 10)
            Assert.Equal(0, RedIn(ccw, 85, 140, 30, 20))
        End Using
    End Sub

    <Fact>
    Sub EachHandTypeDrawsItsOwnShape()
        Using f As New Form()
            Dim m = NewMeter(f)
            ' Value stays 0 (the trial check), half way from -100 to 100: 90 degrees, south.
            Dim h As New HandItem With {.Min = -100, .Max = 100, .SpanAngle = 180, .Radius = 0.9, .Width = 10, .Shape = 1,
                                        .MarkShape = 1, .MarkLength = 20, .FillStartColor = Color.Red, .GradientMode = 0,
                                        .BorderWidth = 0, .RotorVisible = False}
            m.Hands.Add(h)
            m.cstRedrawDynamic()
            Dim needle = Render(m)
            Assert.True(IsRed(needle.GetPixel(100, 130)))
            Assert.True(IsRed(needle.GetPixel(100, 180)))
            h.Type = HandItem.HandTypeEnum.Mark
            m.cstRedrawDynamic()
            Dim mark = Render(m)
            Assert.False(IsRed(mark.GetPixel(100, 130)))
            Assert.True(IsRed(mark.GetPixel(100, 180)))
            h.Type = HandItem.HandTypeEnum.Digital
            m.cstRedrawDynamic()
            ' An annular band from the start (east) to the value, 10 wide inside the radius.
            Dim band = Render(m)
            Assert.True(IsRed(band.GetPixel(160, 160)))
            Assert.False(IsRed(band.GetPixel(40, 160)))
            Assert.False(IsRed(band.GetPixel(100, 130)))
        End Using
    End Sub

    <Fact>
    Sub PanelClipsItsHands()
        Using f As New Form()
            Dim m = NewMeter(f)
            m.Panels(0).Width = 100
            m.Panels(0).Height = 100
            ' Twice the panel's radius: the bar would reach x = 150, but the panel ends at 100.
            m.Hands.Add(New HandItem With {.Radius = 2, .Width = 10, .Shape = 1, .FillStartColor = Color.Red, .GradientMode = 0, .BorderWidth = 0, .RotorVisible = False})
            m.cstRedraw()
            Dim bmp = Render(m)
            Assert.True(IsRed(bmp.GetPixel(90, 50)))
            Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(130, 50).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub MeterPropertiesRedrawOnlyWithAutoRedraw()
        Using f As New Form()
            Dim m = NewMeter(f)
            m.Panels.Clear()
            m.cstRedraw()
            m.AutoRedraw = False
            m.BackFillStartColor = Color.Blue
            Assert.Equal(Color.Black.ToArgb(), Render(m).GetPixel(100, 100).ToArgb())
            m.AutoRedraw = True
            Assert.Equal(Color.Blue.ToArgb(), Render(m).GetPixel(100, 100).ToArgb())
            m.BackFillStartColor = Color.Red
            Assert.Equal(Color.Red.ToArgb(), Render(m).GetPixel(100, 100).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub DraggingAHandOnItsArcMeetsTheTrialCheck()
        Using f As New Form()
            Dim m = NewMeter(f)
            m.Hands.Add(New HandItem With {.MouseControl = 1, .SpanAngle = 90})
            ' South-east lies on the arc from east to south: the hand takes the value, which is refused.
            Dim shown = CloseDialogs(Sub() Mouse(m, "OnMouseDown", 140, 140))
            Assert.Contains("Trial time expired", shown.Single())
            Assert.Equal(0.0, m.Hands(0).Value)
            ' North-east is off the arc, and beyond the radius nothing is held.
            Assert.Empty(CloseDialogs(Sub() Mouse(m, "OnMouseDown", 140, 60)))
            Assert.Empty(CloseDialogs(Sub() Mouse(m, "OnMouseDown", 195, 195)))
        End Using
    End Sub
End Class
