''' <summary>
''' Hosts one demo user control at a time in the panel `panMain`, chosen by double-clicking a node
''' in the tree `treINC`. Level-0 nodes reload the main control. Deeper nodes whose names end in
''' "Demo" load a control class found by name through reflection. Nodes ending in "Help" open a .chm
''' file from a sibling Help folder. `m_OldNodeName` records the last handled node so that
''' double-clicking it again does nothing, and `LoadMain` presets it at startup.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Empty until the first load; `LoadMain` sets it to "nodRoot", and each handled double-click
    ''' sets it to that node's name, even when the name matches neither suffix.
    ''' </summary>
    Private m_OldNodeName As String

    Private Sub treINC_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles treINC.NodeMouseDoubleClick
        Dim ctlClassName As String
        Dim ctlSize As New System.Drawing.Size(621, 607)
        Dim ctlLocation As New System.Drawing.Point(0, 0)
        Dim nodeLevel As Integer
        Dim i As Integer
        Dim ctlType As Type
        Dim ctlControl As Control
        Dim Helpname, Helppath As String
        Dim s As String

        If Not m_OldNodeName = "" Then
            If e.Node.Name = m_OldNodeName Then
                Exit Sub
            End If
        End If

        nodeLevel = e.Node.Level

        If nodeLevel = 0 Then
            Call LoadMain()
        Else
            ' The last four characters of the node name choose the action; any other suffix does
            ' nothing.
            s = Microsoft.VisualBasic.Right(e.Node.Name, 4)
            Select Case s
                Case "Demo"
                    Me.Cursor = Cursors.WaitCursor

                    ' Drops the first three characters of the node name, e.g. "nodGridDemo"
                    ' becomes "INCDemo.ctlGridDemo".
                    ctlClassName = "INCDemo.ctl" & Mid(e.Node.Name.ToString(), 4, Len(e.Node.Name.ToString()))

                    ' Passing False makes a missing class return Nothing instead of throwing. A
                    ' name-only lookup searches the calling assembly and mscorlib.
                    ctlType = Type.GetType(ctlClassName, False)
                    If ctlType Is Nothing Then
                        MsgBox(ctlClassName & " could not be found")
                    Else
                        If panMain.Controls.Count > 0 Then
                            For i = 0 To panMain.Controls.Count - 1
                                panMain.Controls(i).Dispose()
                            Next
                        End If

                        panMain.Controls.Clear()
                        ctlControl = CreateNewControl(panMain.Controls, ctlClassName, ctlType, ctlSize, ctlLocation)
                        ctlControl.Show()
                        ctlControl.Focus()
                    End If
                    Me.Cursor = Cursors.Default
                Case "Help"
                    ' Removes the three-character prefix and the four-character "Help" suffix,
                    ' e.g. "nodGridHelp" gives "Grid.chm".
                    Helpname = Mid(e.Node.Name.ToString(), 4, Len(e.Node.Name.ToString()) - 3 - 4) & ".chm"
                    Helppath = System.Windows.Forms.Application.StartupPath
                    ' Cuts the last four characters of the startup folder, e.g. "C:\App\bin"
                    ' becomes "C:\App\", so the result is "C:\App\Help".
                    Helppath = Mid(Helppath, 1, Len(Helppath) - 4)
                    Helppath &= "Help"
                    Helpname = Helppath & "\" & Helpname
                    If Not System.IO.File.Exists(Helpname) Then
                        MsgBox("您当前所使用的版本中可能没有包含帮助文档，您需要联系我们 010-55501234")

                    Else
                        ' Opens the file with the program the shell associates with .chm files.
                        System.Diagnostics.Process.Start(Helpname)

                    End If
            End Select

        End If
        m_OldNodeName = e.Node.Name
    End Sub
    Private Function CreateNewControl(ByVal targetContainer As Control.ControlCollection, ByVal ctlClassName As String, ByVal ctlType As System.Type, ByVal ctlSize As System.Drawing.Size, ByVal ctlLocation As System.Drawing.Point) As Control
        ' Requires a public parameterless constructor, and the created object must derive from
        ' Control.
        Dim newControl As Control = Activator.CreateInstance(ctlType)
        ' The suffix is the container's count before the add, so it is 0 right after the panel is
        ' cleared.
        newControl.Name = ctlClassName & targetContainer.Count.ToString
        newControl.Size = ctlSize
        newControl.Location = ctlLocation
        targetContainer.Add(newControl)
        Return newControl
    End Function
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim i As Integer
        If panMain.Controls.Count > 0 Then
            For i = 0 To panMain.Controls.Count - 1
                panMain.Controls.Item(i).Dispose()
            Next i
        End If
        panMain.Controls.Clear()

    End Sub
    Private Sub LoadMain()
        Dim ctlClassName As String
        Dim ctlSize As New System.Drawing.Size(621, 607)
        Dim ctlLocation As New System.Drawing.Point(0, 0)
        Dim i As Integer
        Dim ctlType As Type
        Dim ctlControl As Control

        Me.Cursor = Cursors.WaitCursor
        ctlClassName = "INCDemo.ctlMain"

        ctlType = Type.GetType(ctlClassName, False)
        If ctlType Is Nothing Then
            ' Unlike the demo path, a missing main control throws instead of showing a message.
            Throw New Exception(ctlClassName & " could not be found")
        End If
        If panMain.Controls.Count > 0 Then
            For i = 0 To panMain.Controls.Count - 1
                panMain.Controls(i).Dispose()
            Next i
        End If

        panMain.Controls.Clear()
        ctlControl = CreateNewControl(panMain.Controls, ctlClassName, ctlType, ctlSize, ctlLocation)
        ctlControl.Show()
        ctlControl.Focus()

        m_OldNodeName = "nodRoot"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub menuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menuExit.Click
        Me.Close()
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call LoadMain()
    End Sub
End Class
