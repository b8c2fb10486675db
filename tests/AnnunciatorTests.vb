Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.AnnunciatorComponent

Public Class AnnunciatorTests
    Private Shared Function MakeAnnunciator(ParamArray starts() As Double) As Annunciator
        Dim a As New Annunciator() With {.Size = New Size(120, 120), .DigitalVisible = False}
        For Each s In starts
            a.Alarms.Add(New AlarmItem() With {.StartValue = s, .TextVisible = False, .GradientMode = 0})
        Next
        Return a
    End Function

    Private Shared Function FacePixel(ByVal a As Annunciator) As Color
        Using bmp = Render(a)
            Return bmp.GetPixel(a.Width \ 2, a.Height \ 2)
        End Using
    End Function

    <Fact>
    Sub DemoScreenRunsItsTimersEventAndGlassBox()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodAnnunciatorDemo", True).Single())
            Pump()
            Dim screen = Find(Of Panel)(f, "panMain").Controls.Cast(Of Control)().Single()
            Dim ann1 = Find(Of Annunciator)(screen, "Ann1")
            Dim ann8 = Find(Of Annunciator)(screen, "Ann8")
            Dim v1 = ann1.Value, v8 = ann8.Value
            Wait(2000)
            Assert.True(ann1.Value > v1)
            Assert.Equal(v8 + 50, ann8.Value)

            ' Back to the first alarm the screen stops the blinking; to another it blinks as the box says.
            ann8.Value = 0
            Assert.Equal(0, ann8.BlinkMode)
            ann8.Value = 300
            Assert.Equal(Find(Of ComboBox)(screen, "cmbAlarmBlinkMode").SelectedIndex, ann8.BlinkMode)

            Find(Of CheckBox)(screen, "chkGlassEffect").Checked = False
            Assert.Equal(0, ann8.Effect)
        End Using
    End Sub

    <Fact>
    Sub ActiveAlarmIsTheHighestStartNotAboveValueAndEachChangeRaisesOneEvent()
        Dim a = MakeAnnunciator(500, 0, 250)
        Dim seen As New List(Of Integer)
        AddHandler a.cstAlarm, Sub(id) seen.Add(id)
        For Each v As Double In {-10, 0, 100, 249.9, 250, 600, 10000, 10, -5}
            a.Value = v
        Next
        Assert.Equal(New Integer() {1, 2, 0, 1, -1}, seen.ToArray())

        a.AlarmEventEnabled = False
        a.Value = 600
        Assert.Equal(5, seen.Count)
    End Sub

    <Fact>
    Sub FaceShowsTheActiveAlarmsFillAndTheBackgroundBelowAllAlarmsOrInTheDarkHalfOfABlink()
        Dim a = MakeAnnunciator(0, 100)
        a.BackGradientMode = 0
        a.BackFillStartColor = Color.FromArgb(255, 10, 20, 30)
        a.Alarms(0).FillStartColor = Color.FromArgb(255, 0, 0, 255)
        a.Alarms(1).FillStartColor = Color.FromArgb(255, 255, 0, 0)
        a.Value = 150
        Assert.Equal(Color.FromArgb(255, 255, 0, 0).ToArgb(), FacePixel(a).ToArgb())
        a.Value = 50
        Assert.Equal(Color.FromArgb(255, 0, 0, 255).ToArgb(), FacePixel(a).ToArgb())
        a.Value = -1
        Assert.Equal(a.BackFillStartColor.ToArgb(), FacePixel(a).ToArgb())

        a.Value = 50
        a.BlinkMode = 1
        Dim tick = GetType(Annunciator).GetMethod("mi_BlinkTimer_Tick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        tick.Invoke(a, New Object() {Nothing, EventArgs.Empty})
        Assert.Equal(a.BackFillStartColor.ToArgb(), FacePixel(a).ToArgb())
        tick.Invoke(a, New Object() {Nothing, EventArgs.Empty})
        Assert.Equal(Color.FromArgb(255, 0, 0, 255).ToArgb(), FacePixel(a).ToArgb())
    End Sub

    <Fact>
    Sub PropertyPageAddsAnAlarmItemOnTheDesignSurface()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Annunciator), surface)
        Dim ann = CType(designer.Component, Annunciator)
        Dim listed As String = Nothing
        Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                                 Sub(page)
                                     Find(Of TabControl)(page, "tabPropertyPages").SelectedIndex = 3
                                     Pump()
                                     Find(Of Button)(page, "cmdAlarmAdd").PerformClick()
                                     listed = CStr(Find(Of ListBox)(page, "lstAlarmCollection").SelectedItem)
                                 End Sub)
        Assert.Single(shown)
        Assert.Equal(1, ann.Alarms.Count)
        Assert.Equal("AlarmItem1", listed)
        Assert.Equal("AlarmItem1", ann.Alarms(0).Text)
        surface.Dispose()
    End Sub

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
    Sub AboutVerbShowsTheAboutBox()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Annunciator), surface)
        Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowAbout"))
        Assert.Single(shown)
        Assert.StartsWith("About Annunciator.NET", shown(0))
        surface.Dispose()
    End Sub
End Class
