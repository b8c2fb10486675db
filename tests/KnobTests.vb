Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.KnobComponent

Public Class KnobTests
    ''' <summary>Turns a knob with the mouse: presses at fromAngle on a circle round its centre and moves round to toAngle in steps of 30 degrees.</summary>
    Private Shared Sub Drag(ByVal k As Knob, ByVal fromAngle As Double, ByVal toAngle As Double)
        Dim cx As Double = k.Width * k.OriginX, cy As Double = k.Height * k.OriginY
        Dim at = Sub(handlerName As String, a As Double) Mouse(k, handlerName, CInt(cx + 40 * Math.Cos(a * Math.PI / 180)), CInt(cy + 40 * Math.Sin(a * Math.PI / 180)))
        at("OnMouseDown", fromAngle)
        Dim steps As Integer = CInt(Math.Ceiling(Math.Abs(toAngle - fromAngle) / 30))
        For i As Integer = 1 To steps
            at("OnMouseMove", fromAngle + (toAngle - fromAngle) * i / steps)
        Next
        at("OnMouseUp", toAngle)
    End Sub

    ''' <summary>A 200 x 200 knob showing only a red bar mark, 60 to 90 pixels out from the centre; the mark starts at the top.</summary>
    Private Shared Function MarkOnly() As Knob
        Return New Knob() With {.Size = New Size(200, 200), .BorderMode = 0, .BackGradientMode = 0, .BackFillStartColor = Color.White,
            .KnobShape = 0, .RotorVisible = False, .MarkShape = 1, .MarkGradientMode = 0, .MarkFillStartColor = Color.Red,
            .MarkBorderWidth = 0, .MarkRadius = 0.9, .MarkLength = 30, .MarkWidth = 8, .StartAngle = 270, .Max = 1000}
    End Function

    Private Shared Function PixelAt(ByVal k As Knob, ByVal x As Integer, ByVal y As Integer) As Color
        Using bmp = Render(k)
            Return bmp.GetPixel(x, y)
        End Using
    End Function

    <Fact>
    Sub DemoScreenOpensAndItsTimerButtonsAndKnobsWork()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodKnobDemo", True).Single())
            Pump()
            Dim demo = Find(Of Panel)(f, "panMain").Controls.Cast(Of Control)().Single()
            Assert.Equal("ctlKnobDemo", demo.GetType().Name)
            ' The timer turns Knob6 a step each 500 ms until Stop.
            Dim knob6 = Find(Of Knob)(demo, "Knob6")
            Dim before As Double = knob6.Value
            Wait(1800)
            Assert.NotEqual(before, knob6.Value)
            Dim button = Find(Of Button)(demo, "btnStoporRun")
            button.PerformClick()
            Assert.Equal("Run", button.Text)
            Find(Of ComboBox)(demo, "cmbDirection").SelectedIndex = 1
            Assert.Equal(1, knob6.Direction)
            Find(Of CheckBox)(demo, "chkGlassEffect").Checked = False
            Assert.Equal(0, Find(Of Knob)(demo, "Knob1").Effect)
            ' Turning Knob2 by hand moves the cursor to its value.
            Dim knob2 = Find(Of Knob)(demo, "Knob2")
            Drag(knob2, -90, 90)
            Assert.Equal(25, knob2.Value, 0)
            Assert.Equal(25, Find(Of PictureBox)(demo, "picCursor").Left)
        End Using
    End Sub

    <Fact>
    Sub PropertyPageAddsAndEditsATicItem()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Knob), surface)
        Dim k = CType(designer.Component, Knob)
        Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
            Sub(page)
                Find(Of TabControl)(page, "tabPropertyPages").SelectedTab = Find(Of TabPage)(page, "tabTic")
                Find(Of Button)(page, "cmdTicAdd").PerformClick()
                Find(Of TextBox)(page, "txtTicLineNum").Text = "20"
                Find(Of NumericUpDown)(page, "vscTicLineRadius").Value = 0.8D
            End Sub)
        Assert.Single(shown)
        Assert.Equal(1, k.Tics.Count)
        Assert.IsType(Of TicItem)(k.Tics(0))
        Assert.Equal("TicItem1", k.Tics(0).Site.Name)
        Assert.Equal(20, k.Tics(0).Num)
        Assert.Equal(0.8, k.Tics(0).Radius)
        surface.Dispose()
    End Sub

    <Fact>
    Sub MarkTurnsToTheValueEitherWayAndOverSeveralTurns()
        Using k = MarkOnly()
            Assert.Equal(Color.Red.ToArgb(), PixelAt(k, 100, 25).ToArgb())
            k.Value = 25
            Assert.Equal(Color.Red.ToArgb(), PixelAt(k, 175, 100).ToArgb())
            Assert.Equal(Color.White.ToArgb(), PixelAt(k, 100, 25).ToArgb())
            k.Direction = DirectionType.Counterclockwise
            Assert.Equal(Color.Red.ToArgb(), PixelAt(k, 25, 100).ToArgb())
            k.Direction = DirectionType.Clockwise
            k.Value = 250
            Assert.Equal(Color.Red.ToArgb(), PixelAt(k, 100, 175).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub DraggingStopsAtMinAndMaxOverSeveralTurnsAndTurnsBackAtOnce()
        Using k As New Knob() With {.Size = New Size(200, 200), .Max = 200, .ValuePerTurn = 50}
            Drag(k, 0, 5 * 360)
            Assert.Equal(200, k.Value)
            Drag(k, 0, -90)
            Assert.Equal(187.5, k.Value, 6)
            Drag(k, 0, -6 * 360)
            Assert.Equal(0, k.Value)
            k.Value = 500
            Assert.Equal(200, k.Value)
            ' An empty or partial entry on the page gives 0 turns, which the knob refuses.
            k.ValuePerTurn = 0
            Assert.Equal(50, k.ValuePerTurn)
        End Using
    End Sub

    <Fact>
    Sub DraggingSnapsAndFollowsTheDirection()
        Using k As New Knob() With {.Size = New Size(200, 200), .ValuePerTurn = 120, .SnapEnabled = True, .SnapValue = 10}
            Drag(k, 0, 33)
            Assert.Equal(10, k.Value)
            k.Direction = DirectionType.Counterclockwise
            Drag(k, 0, -60)
            Assert.Equal(30, k.Value)
            Drag(k, 0, 60)
            Assert.Equal(10, k.Value)
        End Using
    End Sub

    <Fact>
    Sub KnobTurnIsRaisedOnlyWhenTheMouseTurnsIt()
        Using k As New Knob() With {.Size = New Size(200, 200)}
            Dim turns As Integer = 0
            AddHandler k.cstKnobTurn, Sub() turns += 1
            k.Value = 40
            Assert.Equal(0, turns)
            Drag(k, 0, 90)
            Assert.Equal(3, turns)
            Assert.Equal(65, k.Value, 6)
            k.MouseControl = MouseControlType.Linear
            Drag(k, 0, 90)
            Assert.Equal(3, turns)
            Assert.Equal(65, k.Value, 6)
        End Using
    End Sub
End Class
