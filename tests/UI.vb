Imports System.Threading
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Test helpers for Windows Forms under Mono and Xvfb.</summary>
Module UI
    ''' <summary>Lets queued window messages run, as the program's message loop would.</summary>
    Sub Pump(Optional ByVal times As Integer = 5)
        For i As Integer = 1 To times
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Lets the program run for ms milliseconds, or until done says so, pumping its messages.</summary>
    Sub Wait(ByVal ms As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until AndAlso (done Is Nothing OrElse Not done())
            Pump()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Runs an action that opens modal dialogs (message boxes, a property page) and closes each
    ''' dialog that appears, after handing it to the inspect action. A dialog is closed as soon as
    ''' the program waits (or within 10 ms inside DoEvents, where no Idle comes), so that a screen
    ''' whose timers keep setting values that the trial check refuses can finish loading. Returns
    ''' the titles and texts of the dialogs closed (a message box gives its message) as
    ''' "Title: text", in order.
    ''' </summary>
    Function CloseDialogs(ByVal action As Action, Optional ByVal inspect As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        ' Each dialog is read once, and left alone while it is inspected (the closer runs again
        ' inside inspect). A box under a newer box takes no close, so a close is tried again.
        Dim taken As New HashSet(Of Form), inspecting As New HashSet(Of Form)
        Dim close As EventHandler =
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If before.Contains(f) OrElse Not f.Visible OrElse Not f.Modal OrElse inspecting.Contains(f) Then Continue For
                    If taken.Add(f) Then
                        ' Mono's message box draws its text itself and keeps it in msgbox_text.
                        Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                        seen.Add(f.Text & ": " & If(text IsNot Nothing, CStr(text.GetValue(f)), String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text))))
                        inspecting.Add(f)
                        Try
                            If inspect IsNot Nothing Then inspect(f)
                        Finally
                            inspecting.Remove(f)
                        End Try
                    End If
                    f.Close()
                Next
            End Sub
        Dim t As New System.Windows.Forms.Timer With {.Interval = 10}
        AddHandler t.Tick, close
        AddHandler Application.Idle, close
        t.Start()
        Try
            action()
        Finally
            RemoveHandler Application.Idle, close
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Finds a control by name anywhere under a parent.</summary>
    Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>The control as it shows on screen, drawn by its own painting into a bitmap.</summary>
    Function Render(ByVal control As Control) As Bitmap
        Dim bmp As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(bmp, New Rectangle(0, 0, control.Width, control.Height))
        Return bmp
    End Function

    ''' <summary>Whether a pixel is plainly red.</summary>
    Function IsRed(ByVal c As Color) As Boolean
        Return c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80
    End Function

    ''' <summary>Sends a left-button mouse event to a control through its own protected handler (OnMouseDown, OnMouseMove or OnMouseUp), as Windows Forms does.</summary>
    Sub Mouse(ByVal control As Control, ByVal handlerName As String, ByVal x As Integer, ByVal y As Integer)
        Dim handler = GetType(Control).GetMethod(handlerName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        handler.Invoke(control, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ''' <summary>
    ''' Opens an INCDemo screen from its tree node and stops its timer, as leaving the screen does.
    ''' Boxes gets the trial boxes that opening it showed.
    ''' </summary>
    Function OpenScreen(ByVal main As Form, ByVal node As String, ByRef boxes As List(Of String)) As UserControl
        main.Show()
        Pump()
        Dim tree = Find(Of TreeView)(main, "treINC")
        boxes = CloseDialogs(Sub()
                                 INCDemoTreeTests.DoubleClick(tree, tree.Nodes.Find(node, True).Single())
                                 Pump()
                             End Sub)
        Dim screen = CType(Find(Of Panel)(main, "panMain").Controls(0), UserControl)
        Dim timer = screen.GetType().GetProperty("Timer1", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        CType(timer.GetValue(screen), System.Windows.Forms.Timer).Enabled = False
        CloseDialogs(Sub() Pump(10))
        Return screen
    End Function

    ''' <summary>
    ''' Clicks a button on a property page as a user does: its tab (and sub-tab) is brought up
    ''' first, since a hidden button takes no click.
    ''' </summary>
    Sub Press(ByVal page As Form, ByVal name As String)
        Dim b = Find(Of Button)(page, name)
        Dim c As Control = b
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        Pump()
        b.PerformClick()
    End Sub
End Module
