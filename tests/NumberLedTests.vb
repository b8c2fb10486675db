Imports Xunit
Imports ZALVAREX.Win.NumberLedComponent

Public Class NumberLedTests
    <Fact>
    Sub TheNumberLedScreenOpensFromItsNodeAndItsTimerCounts()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodNumberLEDDemo", True).Single())
            Dim screen = Find(Of Panel)(f, "panMain").Controls.Cast(Of Control)().Single()
            Assert.Equal("ctlNumberLEDDemo", screen.GetType().Name)
            Dim counter = Find(Of NumberLed)(screen, "NumberLed1"), falling = Find(Of NumberLed)(screen, "NumberLed2")
            Wait(1200)
            Assert.True(counter.Value > 123.45)
            Assert.True(falling.Value < 500)
        End Using
    End Sub

    ''' <summary>Shows a NumberLed on a form and returns what the screen shows of it.</summary>
    Private Shared Function Shot(ByVal led As NumberLed) As Bitmap
        led.Refresh()
        Pump()
        Dim b As New Bitmap(led.Width, led.Height)
        Using g = Graphics.FromImage(b)
            g.CopyFromScreen(led.PointToScreen(Point.Empty), Point.Empty, led.Size)
        End Using
        Return b
    End Function

    Private Shared Function Host(ByVal led As NumberLed) As Form
        Dim f As New Form With {.StartPosition = FormStartPosition.Manual, .Location = New Point(0, 0), .ClientSize = New Size(400, 120)}
        led.Location = Point.Empty
        led.Size = New Size(380, 100)
        f.Controls.Add(led)
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>The middle of each segment of a cell at (x, y, w, h): top, upper right, lower right, bottom, lower left, upper left, middle.</summary>
    Private Shared Function SegmentCentres(ByVal rc As Rectangle, ByVal s As Integer) As Point()
        Dim h = s \ 2
        Return {New Point(rc.X + rc.Width \ 2, rc.Y + h), New Point(rc.Right - h - 1, rc.Y + rc.Height \ 4), New Point(rc.Right - h - 1, rc.Y + rc.Height * 3 \ 4),
                New Point(rc.X + rc.Width \ 2, rc.Bottom - h - 1), New Point(rc.X + h, rc.Y + rc.Height * 3 \ 4), New Point(rc.X + h, rc.Y + rc.Height \ 4),
                New Point(rc.X + rc.Width \ 2, rc.Y + rc.Height \ 2)}
    End Function

    <Fact>
    Sub EachDigitLightsItsSegments()
        Dim expected = {"1111110", "0110000", "1101101", "1111001", "0110011", "1011011", "1011111", "1110000", "1111111", "1111011"}
        Dim led As New NumberLed With {.DigitCount = 1, .LedOnColor = Color.Red, .LedOffColor = Color.Blue}
        Using f = Host(led)
            ' One digit cell after the sign cell, laid out as the control does it from its size.
            Dim n = 2, pad = Math.Max(2, led.ClientSize.Height \ 10), cellH = led.ClientSize.Height - 2 * pad
            Dim cellW = CInt(Int((led.ClientSize.Width - 2 * pad) / (n + 0.4 * (n - 1))))
            If cellW > cellH * 0.6 Then cellW = CInt(Int(cellH * 0.6))
            Dim sep = CInt(Math.Round(cellW * 0.4)), total = n * cellW + sep
            Dim cell As New Rectangle((led.ClientSize.Width - total) \ 2 + cellW + sep, (led.ClientSize.Height - cellH) \ 2, cellW, cellH)
            For d = 0 To 9
                led.Value = d
                Using b = Shot(led)
                    Dim lit = String.Concat(SegmentCentres(cell, Math.Max(2, cellW \ 6)).Select(Function(p) If(b.GetPixel(p.X, p.Y).R > 128, "1", "0")))
                    Assert.Equal(expected(d), lit)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Sub TheSignCellShowsMinusForANegativeValueAndPlusOtherwise()
        Dim led As New NumberLed With {.DigitCount = 3, .LedOnColor = Color.Red, .LedOffColor = Color.Blue}
        Using f = Host(led)
            Dim redRows As Func(Of Bitmap, Integer()) =
                Function(b) Enumerable.Range(0, b.Height).Where(Function(y) Enumerable.Range(0, b.Width \ 3).Any(Function(x) b.GetPixel(x, y).R > 128)).ToArray()
            led.Value = -5
            Dim minus = redRows(Shot(led))
            led.Value = 5
            Dim plus = redRows(Shot(led))
            ' Left of the first digit cell: the minus is one short bar low in the sign cell; the plus is taller and sits above it.
            Assert.True(minus.Min() > led.Height \ 2)
            Assert.True(plus.Max() < minus.Min())
            Assert.True(plus.Length > minus.Length)
        End Using
    End Sub

    <Fact>
    Sub AResizeLaysTheCellsOutAgainAcrossTheNewWidth()
        Dim led As New NumberLed With {.DigitCount = 4, .LedOnColor = Color.Red, .LedOffColor = Color.Blue}
        Using f = Host(led)
            led.Value = 8888
            Dim span As Func(Of Bitmap, Integer) =
                Function(b) Enumerable.Range(0, b.Width).Where(Function(x) Enumerable.Range(0, b.Height).Any(Function(y) b.GetPixel(x, y).R > 128)).Max()
            Dim wide = span(Shot(led))
            led.Size = New Size(190, 100)
            Pump()
            Dim narrow = span(Shot(led))
            Assert.True(wide > 250)
            Assert.True(narrow < 190 AndAlso narrow < wide - 100)
        End Using
    End Sub
End Class
