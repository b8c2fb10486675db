Imports System.Runtime.Serialization
Imports Xunit
Imports ZALVAREX.Win.TrendComponent

Public Class TrendTests
    ''' <summary>
    ''' The refusal of the Trend's licence check: its OEM id is read through Windows' kernel32,
    ''' which is not here (on Windows a mismatch raises "Init Error").
    ''' </summary>
    Friend Shared Sub AssertRefused(ByVal ex As Exception)
        Assert.NotNull(ex)
        While TypeOf ex Is Reflection.TargetInvocationException
            ex = ex.InnerException
        End While
        Assert.True(TypeOf ex Is DllNotFoundException OrElse ex.Message = "Init Error", ex.ToString())
    End Sub

    <Fact>
    Sub ConstructorRefusesAfterTheDayStamp()
        Dim refused As Exception = Nothing
        Dim shown = CloseDialogs(Sub() refused = Record.Exception(Function() New Trend()))
        AssertRefused(refused)
        ' The day stamp opens the About box on the first run and after 60 days.
        Assert.All(shown, Sub(s) Assert.StartsWith("About Trend.NET", s))
    End Sub

    <Fact>
    Sub EachTrendScreenOfTheTreeReachesTheRefusal()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            For Each name In {"Chart", "Time", "AddArray", "Log", "HistoryData", "DiscontinuousCurve"}
                Dim refused As Exception = Nothing
                Dim shown = CloseDialogs(Sub() refused = Record.Exception(Sub() INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodTrend" & name & "Demo", True).Single())))
                AssertRefused(refused)
                Assert.DoesNotContain(shown, Function(s) s.Contains("could not be found"))
            Next
        End Using
    End Sub

    <Fact>
    Sub DesignerShowAboutOpensTheAboutBox()
        Dim designer As New Design.TrendDesigner()
        Dim shown = CloseDialogs(Sub() designer.Verbs.Cast(Of ComponentModel.Design.DesignerVerb)().First(Function(v) v.Text = "ShowAbout").Invoke())
        Assert.Single(shown)
        Assert.StartsWith("About Trend.NET", shown(0))
    End Sub
End Class

Public Class TrendItemTests
    ''' <summary>A helper of the part's module (Friend), by name.</summary>
    Private Shared Function Helper(Of T)(ByVal name As String, ParamArray args() As Object) As T
        Dim m = GetType(Trend).Assembly.GetType("ZALVAREX.Win.TrendComponent.TrendModule").GetMethod(name, Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
        Return CType(m.Invoke(Nothing, args), T)
    End Function

    <Fact>
    Sub ScaleKeepsItsValuesAndRefusesOutOfRange()
        Dim s As New ScaleItem()
        s.MajorTicNum = 1 : s.MinorTicNum = -1 : s.StartPos = 1.5 : s.StopPos = -0.1
        s.DataType = 2 : s.TicMode = 2 : s.TicLineStyle = 5 : s.LabelAlignMode = 3 : s.TicOffset = 101
        Assert.Equal({5, 4, 0, 0, 0, 1, 0}, {s.MajorTicNum, s.MinorTicNum, s.DataType, s.TicMode, s.TicLineStyle, s.LabelAlignMode, s.TicOffset})
        Assert.Equal({0.0, 1.0}, {s.StartPos, s.StopPos})
        s.MajorTicNum = 2
        Assert.Equal(2, s.MajorTicNum)
        ' The designer writes DisplayMax, DisplayMin, Max, Min in that order, and panning writes the
        ' display range back in either direction: none of them depends on another.
        s.DisplayMax = -50 : s.DisplayMin = -100 : s.Max = -50 : s.Min = -100
        Assert.Equal({-100.0, -50.0, -100.0, -50.0}, {s.DisplayMin, s.DisplayMax, s.Min, s.Max})
    End Sub

    <Fact>
    Sub MarkAnnotationAndTrackRefuseOutOfRange()
        Dim m As New MarkItem()
        m.Shape = 13 : m.Width = 0 : m.Height = 101 : m.XAlignMode = 3 : m.YOffset = -101 : m.TrackID = -1 : m.GradientMode = 8 : m.BorderWidth = 11
        Assert.Equal({1, 10, 10, 2, 0, 0, 0, 1}, {m.Shape, m.Width, m.Height, m.XAlignMode, m.YOffset, m.TrackID, m.GradientMode, m.BorderWidth})
        m.Shape = 12
        Assert.Equal(12, m.Shape)
        Dim a As New AnnotationItem()
        a.XOffset = 101 : a.YAlignMode = 3 : a.BackShadowWidth = 11 : a.ScaleID = -1 : a.Font = Nothing
        Assert.Equal({0, 0, 0, 0}, {a.XOffset, a.YAlignMode, a.BackShadowWidth, a.ScaleID})
        Assert.NotNull(a.Font)
        Dim t As New TrackItem()
        t.XTicMode = 4 : t.XTicLineStyle = -1 : t.BackGradientMode = 8 : t.StopPos = 1.01
        Assert.Equal({1, 0, 0}, {t.XTicMode, t.XTicLineStyle, t.BackGradientMode})
        Assert.Equal(1.0, t.StopPos)
    End Sub

    <Fact>
    Sub DoubleToDateUndoesTheScreensDateToDouble()
        ' The screen's own conversion, called on an object whose constructor (and so its Trend) never runs.
        Dim screen = FormatterServices.GetUninitializedObject(GetType(INCDemo.ctlTrendTimeDemo))
        Dim toDouble = GetType(INCDemo.ctlTrendTimeDemo).GetMethod("DateToDouble", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each d In {New Date(1899, 12, 30), New Date(2009, 7, 6, 0, 0, 0), New Date(2024, 2, 29, 23, 59, 58, 500)}
            Assert.Equal(d, Helper(Of Date)("DoubleToDate", toDouble.Invoke(screen, New Object() {d})))
        Next
        Assert.Equal(New Date(2009, 7, 6), Helper(Of Date)("DoubleToDate", 40000.0))
    End Sub

    <Fact>
    Sub MyEqualForgivesRoundingOnly()
        Assert.True(Helper(Of Boolean)("MyEqual", 0.1 + 0.2, 0.3))
        Assert.True(Helper(Of Boolean)("MyEqual", 40000.0 + 3 * 0.1, 40000.3))
        Assert.False(Helper(Of Boolean)("MyEqual", 40000.0, 40000 + 1 / 86400))
        Assert.False(Helper(Of Boolean)("MyEqual", 0.000001, 0.0))
    End Sub
End Class

Public Class TrendPageTests
    ''' <summary>
    ''' The names of the events that a method joins, read from its IL: VB joins a Handles clause in
    ''' the WithEvents property's setter (the form's own events in its constructor), by a call to
    ''' the event's add_ method.
    ''' </summary>
    Private Shared Function JoinedEvents(ByVal m As Reflection.MethodBase) As List(Of String)
        Dim codes = GetType(Reflection.Emit.OpCodes).GetFields().Select(Function(f) CType(f.GetValue(Nothing), Reflection.Emit.OpCode)).ToDictionary(Function(c) CUShort(c.Value And &HFFFF))
        Dim il = m.GetMethodBody().GetILAsByteArray()
        Dim joined As New List(Of String)
        Dim i = 0
        While i < il.Length
            Dim code = codes(If(il(i) = &HFE, CUShort(&HFE00 Or il(i + 1)), CUShort(il(i))))
            i += code.Size
            Dim size = 4
            Select Case code.OperandType
                Case Reflection.Emit.OperandType.InlineNone : size = 0
                Case Reflection.Emit.OperandType.ShortInlineBrTarget, Reflection.Emit.OperandType.ShortInlineI, Reflection.Emit.OperandType.ShortInlineVar : size = 1
                Case Reflection.Emit.OperandType.InlineVar : size = 2
                Case Reflection.Emit.OperandType.InlineI8, Reflection.Emit.OperandType.InlineR : size = 8
                Case Reflection.Emit.OperandType.InlineSwitch : size = 4 + 4 * BitConverter.ToInt32(il, i)
            End Select
            If code.OperandType = Reflection.Emit.OperandType.InlineMethod Then
                Dim called = m.Module.ResolveMethod(BitConverter.ToInt32(il, i))
                If called.Name.StartsWith("add_") Then joined.Add(called.Name.Substring(4))
            End If
            i += size
        End While
        Return joined
    End Function

    <Fact>
    Sub EachEditControlOfThePageAnswersItsEvent()
        Dim page = GetType(Design.frmPropertyPage)
        Dim events = New Dictionary(Of String, String) From {{"cmd", "Click"}, {"chk", "CheckedChanged"}, {"cmb", "SelectedIndexChanged"}, {"lst", "SelectedIndexChanged"}, {"txt", "TextChanged"}, {"vsc", "ValueChanged"}}
        Dim controls = page.GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Where(Function(p) events.ContainsKey(Left(p.Name, 3)) AndAlso GetType(Control).IsAssignableFrom(p.PropertyType)).ToList()
        ' The page's 247 edit controls, each found.
        Assert.Equal(247, controls.Count)
        Dim unanswered = controls.Where(Function(p) Not JoinedEvents(p.GetSetMethod(True)).Contains(events(Left(p.Name, 3)))).Select(Function(p) p.Name).ToList()
        Assert.Empty(unanswered)
        ' The form's Load, the tab switch and the track tree's selection.
        Dim joined = Function(name As String) JoinedEvents(page.GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetSetMethod(True))
        Assert.Contains("Load", page.GetConstructors().SelectMany(Function(c) JoinedEvents(c)))
        Assert.Contains("SelectedIndexChanged", joined("tabPropertyPages"))
        Assert.Contains("AfterSelect", joined("treTrack"))
    End Sub

    ''' <summary>
    ''' The page opens on a Trend that a designer has put on its surface; the Trend is refused there,
    ''' so no page opens and nothing reaches the Trend's values.
    ''' </summary>
    <Fact>
    Sub ThePageIsReachedOnlyThroughTheRefusedTrend()
        Dim surface As ComponentModel.Design.DesignSurface = Nothing
        Dim refused As Exception = Nothing
        Dim shown = CloseDialogs(Sub() refused = Record.Exception(Sub() DesignHost.DesignHost.Invoke(DesignHost.DesignHost.Design(GetType(Trend), surface), "ShowPropertyPage")))
        TrendTests.AssertRefused(refused)
        Assert.All(shown, Sub(s) Assert.StartsWith("About Trend.NET", s))
        surface.Dispose()
    End Sub
End Class
