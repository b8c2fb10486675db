Imports Xunit
Imports ZALVAREX.Win.LEDComponent

Public Class WindowsApplication1CSTests
    <Fact>
    Sub MainOpensForm1AndItsTimerSetsTheLeds()
        Dim leds As New Dictionary(Of String, Integer)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 1200}
        AddHandler t.Tick,
            Sub()
                t.Stop()
                Dim f = Application.OpenForms.OfType(Of WindowsApplication1.Form1)().Single()
                For i As Integer = 1 To 30
                    leds("Led" & i) = Find(Of Led)(f, "Led" & i).Value
                Next
                f.Close()
            End Sub
        t.Start()
        ' The program's own start: Main runs Form1 until it closes.
        GetType(WindowsApplication1.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        t.Dispose()
        ' Each bar jitters over four steps from its base; the designer's values lie outside them.
        For Each bar In {("Led1", 24), ("Led2", 32), ("Led3", 8), ("Led6", 35), ("Led7", 6), ("Led8", 12), ("Led11", 30)}
            Assert.InRange(leds(bar.Item1), bar.Item2, bar.Item2 + 3)
        Next
        Assert.InRange(leds("Led9"), 0, 5)
        For i As Integer = 13 To 30
            Assert.InRange(leds("Led" & i), 0, 1)
        Next
        ' Led12 is left to the mouse.
        Assert.Equal(3, leds("Led12"))
    End Sub
End Class
