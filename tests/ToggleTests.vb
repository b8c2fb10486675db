Imports System.ComponentModel.Design
Imports Xunit
Imports ZALVAREX.Win.ToggleComponent

Public Class ToggleTests
    Private Shared Sub Click(ByVal t As Toggle)
        Mouse(t, "OnMouseDown", 5, 5)
        Mouse(t, "OnMouseUp", 5, 5)
    End Sub

    <Fact>
    Sub DemoScreenOpensWithItsTogglesAndAClickSwitchesOne()
        Using f As New INCDemo.frmMain()
            f.Show()
            Pump()
            Dim tree = Find(Of TreeView)(f, "treINC")
            INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find("nodToggleDemo", True).Single())
            Pump()
            Dim screen = Find(Of Panel)(f, "panMain").Controls.Cast(Of Control)().Single()
            Assert.Equal(41, screen.Controls.OfType(Of Toggle)().Count())
            Dim startStop = Find(Of Toggle)(screen, "Toggle2")
            Click(startStop)
            Assert.True(startStop.Value)
        End Using
    End Sub

    <Fact>
    Sub ClickChangesValueAsClickModeSaysUnlessMouseControlIsOff()
        Dim t As New Toggle()
        t.ClickMode = 0
        Click(t)
        Assert.True(t.Value)
        Click(t)
        Assert.True(t.Value)

        t.ClickMode = 1
        Click(t)
        Assert.False(t.Value)
        Click(t)
        Assert.True(t.Value)

        t.ClickMode = 2
        Mouse(t, "OnMouseDown", 5, 5)
        Assert.False(t.Value)
        Mouse(t, "OnMouseUp", 5, 5)
        Assert.True(t.Value)

        t.MouseControl = False
        t.ClickMode = 1
        Click(t)
        Assert.True(t.Value)
    End Sub

    <Fact>
    Sub PictureOfTheStateShowsAndBlinksOnlyInTheStateBlinkModeNames()
        Dim onPic As New Bitmap(4, 4), offPic As New Bitmap(4, 4)
        Using g = Graphics.FromImage(onPic) : g.Clear(Color.Red) : End Using
        Using g = Graphics.FromImage(offPic) : g.Clear(Color.Lime) : End Using
        Dim t As New Toggle() With {.Size = New Size(40, 40), .Library = 0, .Stretch = True, .BorderWidth = 0, .OutLineWidth = 0,
                                    .OnPicture = onPic, .OffPicture = offPic, .OnBackColor = Color.Blue, .Value = True, .BlinkMode = 2}
        Dim pixel = Function()
                        Using bmp = Render(t)
                            Return bmp.GetPixel(20, 20).ToArgb()
                        End Using
                    End Function
        Dim tick = GetType(Toggle).GetMethod("mi_BlinkTimer_Tick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Assert.Equal(Color.Red.ToArgb(), pixel())
        tick.Invoke(t, New Object() {Nothing, EventArgs.Empty})
        Assert.Equal(Color.Blue.ToArgb(), pixel())
        t.Value = False
        Assert.Equal(Color.Lime.ToArgb(), pixel())
    End Sub

    <Fact>
    Sub LibraryAboveTextReplacesBothPictures()
        Dim mine As New Bitmap(4, 4)
        Dim t As New Toggle() With {.Library = 0, .OffPicture = mine, .OnPicture = mine}
        t.Library = 5
        Assert.NotNull(t.OffPicture)
        Assert.NotSame(mine, t.OffPicture)
        Assert.NotSame(mine, t.OnPicture)
    End Sub

    ''' <summary>Opens the property page through the designer verb, edits a caption on the On/Off tab and leaves by a button.</summary>
    Private Shared Function EditCaption(ByVal box As String, ByVal text As String, ByVal button As String) As Toggle
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Toggle), surface)
        Dim t = CType(designer.Component, Toggle)
        t.AutoRedraw = False
        CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowPropertyPage"),
                     Sub(page)
                         Find(Of TabControl)(page, "tabPropertyPages").SelectedIndex = 3
                         Pump()
                         Find(Of TextBox)(page, box).Text = text
                         Find(Of Button)(page, button).PerformClick()
                     End Sub)
        surface.Dispose()
        Return t
    End Function

    <Fact>
    Sub PropertyPageKeepsAnEditOnOkAndOnCancelAsItsCodeSays()
        Dim t = EditCaption("txtOnCaption", "GO", "cmdOK")
        Assert.Equal("GO", t.OnCaption)
        Assert.False(t.AutoRedraw)
        ' Cancel only closes: the edit was made on the control as it was typed, and stays.
        t = EditCaption("txtOffCaption", "HALT", "cmdCancel")
        Assert.Equal("HALT", t.OffCaption)
        Assert.False(t.AutoRedraw)
    End Sub

    <Fact>
    Sub AboutVerbShowsTheAboutBox()
        Dim surface As DesignSurface = Nothing
        Dim designer = DesignHost.DesignHost.Design(GetType(Toggle), surface)
        Dim shown = CloseDialogs(Sub() DesignHost.DesignHost.Invoke(designer, "ShowAbout"))
        Assert.Single(shown)
        Assert.StartsWith("About Toggle.NET", shown(0))
        surface.Dispose()
    End Sub
End Class
