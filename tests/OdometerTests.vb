Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.OdometerComponent

Public Class OdometerTests
    ''' <summary>Wheels 20x30 side by side from x=0, no border, a flat white fill, black digits.</summary>
    Private Shared Function Counter(ByVal digits As Integer, ByVal decimals As Integer, ByVal value As Double) As Odometer
        Return New Odometer With {.BorderMode = 0, .OutLineWidth = 0, .WheelWidth = 20, .WheelHeight = 30, .WheelBorderWidth = 0,
            .WheelGradientMode = 0, .WheelFillStartColor = Color.White, .DigitColor = Color.Black, .DigitNum = digits,
            .Decimals = decimals, .DecimalBackColor = Color.White, .DecimalColor = Color.Black, .Value = value,
            .Size = New Size(20 * digits, 30)}
    End Function

    ''' <summary>The pixels of wheel i, as one string.</summary>
    Private Shared Function Wheel(ByVal o As Odometer, ByVal i As Integer) As String
        Using bmp = Render(o)
            Dim sb As New Text.StringBuilder
            For x As Integer = i * 20 To i * 20 + 19
                For y As Integer = 0 To 29
                    sb.Append(bmp.GetPixel(x, y).ToArgb()).Append(",")
                Next
            Next
            Return sb.ToString()
        End Using
    End Function

    Private Shared Function Shown(ByVal digits As Integer, ByVal decimals As Integer, ByVal value As Double, Optional ByVal decay As Boolean = True) As String()
        Using o As Odometer = Counter(digits, decimals, value)
            o.DecayEnabled = decay
            Return Enumerable.Range(0, digits).Select(Function(i) Wheel(o, i)).ToArray()
        End Using
    End Function

    <Fact>
    Sub ScreenCountsOnItsTimersAndResetSetsTheCounterToZero()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodOdometerDemo", True).Single())
            Dim screen = Find(Of Panel)(f, "panMain").Controls.OfType(Of INCDemo.ctlOdometerDemo)().Single()
            Dim odo4 = Find(Of Odometer)(screen, "Odometer4")
            Dim odo3 = Find(Of Odometer)(screen, "Odometer3")
            Wait(1000)
            Assert.True(odo4.Value > 0)
            Assert.True(odo3.Value < 12876)
            Find(Of Button)(screen, "btnReset").PerformClick()
            Assert.Equal(0.0, odo4.Value)
        End Using
    End Sub

    <Fact>
    Sub DecimalsTakeTheLastWheelsAndANegativeValueShowsAMinus()
        ' 12.34 with two decimals reads as 1234 on four wheels.
        Assert.Equal(Shown(4, 0, 1234), Shown(4, 2, 12.34))
        ' -5 shows 5 on the last wheel and a minus, not 0, on the first.
        Dim minus = Shown(2, 0, -5), plus = Shown(2, 0, 5)
        Assert.Equal(plus(1), minus(1))
        Assert.NotEqual(plus(0), minus(0))
        ' Decimal wheels are filled with DecimalBackColor.
        Using o As Odometer = Counter(3, 1, 0)
            o.DecimalBackColor = Color.Yellow
            Using bmp = Render(o)
                Assert.Equal(Color.Yellow.ToArgb(), bmp.GetPixel(42, 2).ToArgb())
                Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(22, 2).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Sub AWheelRollsBetweenTwoDigitsWithTheWheelsToItsRight()
        Dim half = Shown(2, 0, 8.5)
        Assert.NotEqual(Shown(2, 0, 8)(1), half(1))
        Assert.NotEqual(Shown(2, 0, 9)(1), half(1))
        ' The first wheel stays at 0 while the last goes from 8 to 9, and rolls as it goes from 9 to 0.
        Assert.Equal(Shown(2, 0, 8)(0), half(0))
        Assert.NotEqual(Shown(2, 0, 9)(0), Shown(2, 0, 9.5)(0))
        ' Without decay each wheel shows its whole digit.
        Assert.Equal(Shown(2, 0, 8), Shown(2, 0, 8.5, False))
    End Sub

    <Fact>
    Sub ResetSetsTheValueToZeroByCallOrByAClickOnTheButton()
        Using o As Odometer = Counter(3, 0, 7)
            o.cstReset()
            Assert.Equal(0.0, o.Value)
            o.Value = 7
            ' No button, no reset: the click falls right of the wheels.
            o.Width = 80
            Mouse(o, "OnMouseDown", 70, 15)
            Assert.Equal(7.0, o.Value)
            o.ResetButton = True
            Mouse(o, "OnMouseDown", 70, 15)
            Assert.Equal(0.0, o.Value)
        End Using
    End Sub

    <Fact>
    Sub PageOKKeepsTheEditsAndTheRedrawSetting()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Odometer), surface)
        Using surface
            Dim o = CType(designer.Component, Odometer)
            o.AutoRedraw = False
            Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                Sub(page)
                    Assert.True(o.AutoRedraw)
                    Find(Of TabControl)(page, "tabPropertyPages").SelectedTab = Find(Of TabPage)(page, "tabGeneral")
                    Find(Of TextBox)(page, "txtValue").Text = "42.5"
                    Find(Of NumericUpDown)(page, "vscDigitNum").Value = 7
                    Find(Of Button)(page, "cmdOK").PerformClick()
                End Sub)
            Assert.Single(shown)
            Assert.Equal(42.5, o.Value)
            Assert.Equal(7, o.DigitNum)
            Assert.False(o.AutoRedraw)
        End Using
    End Sub
End Class
