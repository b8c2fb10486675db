Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.LEDComponent

Public Class LedTests
    ''' <summary>Four 10x10 LEDs 2 apart from x=2 to 48 (no border), red when lit and black when not.</summary>
    Private Shared Function FourLeds() As Led
        Dim l As New Led With {.BorderMode = 0, .OutLineWidth = 0, .PosX = 2, .PosY = 2, .LedWidth = 10, .LedHeight = 10, .LedSeparation = 2, .Size = New Size(50, 14)}
        l.LedStyles.Add(New LedStyleItem With {.OnColor = Color.Red, .OffColor = Color.Black})
        For i As Integer = 1 To 4
            l.Leds.Add(New LedItem())
        Next
        Return l
    End Function

    ''' <summary>Which of the four LEDs are red, read from their centres.</summary>
    Private Shared Function Lit(ByVal l As Led) As String
        Dim s As String = ""
        Using bmp As Bitmap = Render(l)
            For i As Integer = 0 To 3
                s &= If(bmp.GetPixel(7 + i * 12, 7).ToArgb() = Color.Red.ToArgb(), "1", "0")
            Next
        End Using
        Return s
    End Function

    <Fact>
    Sub ScreenOpensFromTheTreeAndAClickOnTheBinaryLedShowsTheNewValue()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodLEDDemo", True).Single())
            Pump()
            Dim screen = Find(Of Panel)(f, "panMain").Controls.OfType(Of INCDemo.ctlLEDDemo)().Single()
            Dim led12 = Find(Of Led)(screen, "Led12")
            Assert.Equal("3", Find(Of Label)(screen, "lblBinary").Text)
            ' The third LED (bit 2) sits at 3 + 4 + 2 * 9 from the left, inside a 3-pixel outline.
            Mouse(led12, "OnMouseDown", 3 + 4 + 2 * 9 + 3, 11)
            Assert.Equal(7, led12.Value)
            Assert.Equal("7", Find(Of Label)(screen, "lblBinary").Text)
            ' The glass effect box switches Led9's effect.
            Find(Of CheckBox)(screen, "chkGlassEffect").Checked = False
            Assert.Equal(LedEffect.Default, Find(Of Led)(screen, "Led9").Effect)
        End Using
    End Sub

    <Fact>
    Sub ValueLightsTheFirstLedsOrTheBitsAsTheValueModeSays()
        Using l As Led = FourLeds()
            l.Value = 3
            Assert.Equal("1110", Lit(l))
            l.Direction = 1
            Assert.Equal("0111", Lit(l))
            l.Direction = 0
            l.ValueMode = Led.ValueModeEnum.InBinary
            l.Value = 5
            Assert.Equal("1010", Lit(l))
        End Using
    End Sub

    <Fact>
    Sub WithAutoRedrawOffTheLedsChangeOnlyOnRedraw()
        Using l As Led = FourLeds()
            l.Value = 1
            Assert.Equal("1000", Lit(l))
            l.AutoRedraw = False
            l.Value = 4
            Assert.Equal("1000", Lit(l))
            l.cstRedrawDynamic()
            Assert.Equal("1111", Lit(l))
        End Using
    End Sub

    <Fact>
    Sub ValueChangedIsRaisedOnAChangeOnlyAndAClickSwitchesTheLed()
        Using l As Led = FourLeds()
            Dim raised As Integer = 0
            AddHandler l.cstValueChanged, Sub() raised += 1
            l.Value = 2
            l.Value = 2
            Assert.Equal(1, raised)
            ' Without mouse control a click does nothing.
            Mouse(l, "OnMouseDown", 31, 7)
            Assert.Equal(2, l.Value)
            l.MouseControl = Led.SwitchEnum.OnClickOn
            Mouse(l, "OnMouseDown", 31, 7)
            Assert.Equal(3, l.Value)
            Mouse(l, "OnMouseDown", 31, 7)
            Assert.Equal(2, l.Value)
            l.ValueMode = Led.ValueModeEnum.InBinary
            Mouse(l, "OnMouseDown", 43, 7)
            Assert.Equal(10, l.Value)
            Assert.Equal(4, raised)
        End Using
    End Sub

    <Fact>
    Sub LibraryLoadsItsIconsAndNoneClearsThem()
        Using s As New LedStyleItem()
            s.Library = 12
            Assert.NotNull(s.OnPicture)
            Assert.NotNull(s.OffPicture)
            s.Library = 18
            Assert.Equal(12, s.Library)
            s.Library = 0
            Assert.Null(s.OnPicture)
            Assert.Null(s.OffPicture)
        End Using
    End Sub

    <Fact>
    Sub PageAddsALedAStyleAndACaption()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Led), surface)
        Using surface
            Dim l = CType(designer.Component, Led)
            Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                Sub(page)
                    Dim tabs = Find(Of TabControl)(page, "tabPropertyPages")
                    tabs.SelectedTab = Find(Of TabPage)(page, "tabLED")
                    Find(Of Button)(page, "cmdLEDAdd").PerformClick()
                    tabs.SelectedTab = Find(Of TabPage)(page, "tabLedStyle")
                    Find(Of Button)(page, "cmdLedStyleAdd").PerformClick()
                    Assert.Equal("LedStyleItem1", Find(Of ListBox)(page, "lstLedStyleCollection").SelectedItem)
                    Find(Of ComboBox)(page, "cmbLedStyleShape").SelectedIndex = 1
                    tabs.SelectedTab = Find(Of TabPage)(page, "tabCaption")
                    Find(Of Button)(page, "cmdCaptionAdd").PerformClick()
                    Find(Of Button)(page, "cmdOK").PerformClick()
                End Sub)
            Assert.Single(shown)
            Assert.Equal(1, l.LedStyles.Count)
            Assert.Equal(CType(1, LedStyleItem.shapeStyle), l.LedStyles(0).Shape)
            Assert.Same(l.LedStyles(0), surface.ComponentContainer.Components("LedStyleItem1"))
            Assert.Equal("CaptionItem1", l.Captions(0).Text)
        End Using
    End Sub
End Class
