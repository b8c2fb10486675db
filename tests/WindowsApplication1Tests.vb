Imports Xunit

Public Class WindowsApplication1Tests
    <Fact>
    Sub StartOpensFrmTimeWhoseTrendIsRefused()
        ' The program's own entry point (the compiler's My.MyApplication.Main): My.Application.Run
        ' makes frmTime through My.Forms, and its screen's Trend meets the licence check.
        Dim main = GetType(WindowsApplication1.ctlTrendTimeDemo).Assembly.EntryPoint
        Assert.Equal("MyApplication", main.DeclaringType.Name)
        Dim refused As Exception = Nothing
        Dim shown = CloseDialogs(Sub() refused = Record.Exception(Sub() main.Invoke(Nothing, New Object() {New String() {}})))
        Assert.All(shown, Sub(s) Assert.StartsWith("About Trend.NET", s))
        While TypeOf refused Is Reflection.TargetInvocationException
            refused = refused.InnerException
        End While
        ' My.Forms reports a form that could not be made; inside is the Trend's refusal (its OEM id
        ' is read through Windows' kernel32, which is not here; on Windows a mismatch is "Init Error").
        Assert.IsType(Of InvalidOperationException)(refused)
        Dim cause = refused.InnerException
        Assert.True(TypeOf cause Is DllNotFoundException OrElse cause.Message = "Init Error", refused.ToString())
        Assert.Contains("frmTime", refused.StackTrace)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType().Assembly Is main.DeclaringType.Assembly)
    End Sub
End Class
