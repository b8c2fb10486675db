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

    ''' <summary>
    ''' Runs an action that opens modal dialogs (message boxes, a property page) and closes each
    ''' dialog that appears, after handing it to the inspect action. Returns the titles and texts of
    ''' the dialogs closed (a message box gives its message), in order.
    ''' </summary>
    Function CloseDialogs(ByVal action As Action, Optional ByVal inspect As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim t As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not before.Contains(f) AndAlso f.Visible AndAlso f.Modal Then
                        ' Mono's message box draws its text itself and keeps it in msgbox_text.
                        Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                        seen.Add(f.Text & ": " & If(text IsNot Nothing, CStr(text.GetValue(f)), String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text))))
                        If inspect IsNot Nothing Then inspect(f)
                        f.Close()
                    End If
                Next
            End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Finds a control by name anywhere under a parent.</summary>
    Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True).Single(), T)
    End Function
End Module
