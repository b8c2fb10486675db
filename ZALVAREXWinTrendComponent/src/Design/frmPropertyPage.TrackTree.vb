Namespace Design
Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "tabTrack"

    ''' <summary>
    ''' What each level of the track tree holds under a node: the root "Tracks" holds tracks, a
    ''' track its scales, a scale its bands; a band holds nothing.
    ''' </summary>
    Private Shared ReadOnly m_TrackAddTypes() As String = {"TrackItem", "ScaleItem", "BandItem"}

    ''' <summary>
    ''' Fills the tree under its root "Tracks": each track, its scales under it, each scale's
    ''' bands under the scale. A node's Tag is its item.
    ''' </summary>
    Private Sub tabTrack_InitValues()
        Dim TrackNode, ScaleNode As TreeNode
        For Each Track As TrackItem In defMyControl.Tracks
            TrackNode = AddTrackNode(treTrack.Nodes(0), Track)
            For Each Scale As ScaleItem In Track.Scales
                ScaleNode = AddTrackNode(TrackNode, Scale)
                For Each Band As BandItem In Scale.Bands
                    AddTrackNode(ScaleNode, Band)
                Next
            Next
        Next
        treTrack.ExpandAll()
        treTrack.SelectedNode = treTrack.Nodes(0)
        SelectTrackNode(treTrack.Nodes(0))
    End Sub

    Private Function AddTrackNode(ByVal Parent As TreeNode, ByVal Item As Component) As TreeNode
        Dim Node As TreeNode = Parent.Nodes.Add(Item.Site.Name)
        Node.Tag = Item
        Return Node
    End Function

    ''' <summary>The collection that holds the items under a node: the Trend's tracks, a track's scales, a scale's bands.</summary>
    Private Function TrackNodeItems(ByVal Node As TreeNode) As IList
        Select Case Node.Level
            Case 0 : Return defMyControl.Tracks
            Case 1 : Return CType(Node.Tag, TrackItem).Scales
            Case Else : Return CType(Node.Tag, ScaleItem).Bands
        End Select
    End Function

    ''' <summary>
    ''' Shows the group of the selected node's item and loads it: the Misc group for the root,
    ''' the Track, Scale or Band group with m_Track, m_Scale or m_TrackBand for the others. The
    ''' type list under the Add button offers what the node can hold.
    ''' </summary>
    Private Sub SelectTrackNode(ByVal Node As TreeNode)
        grpMisc.Visible = (Node.Level = 0)
        grpTrack.Visible = (Node.Level = 1)
        grpScale.Visible = (Node.Level = 2)
        grpTrackBand.Visible = (Node.Level = 3)
        ' The Scale group is wider than the room beside the tree: the tree gives way to it.
        If Node.Level = 2 Then treTrack.Width = grpScale.Left - treTrack.Left Else treTrack.Width = grpTrack.Left - 6
        Select Case Node.Level
            Case 1
                m_Track = CType(Node.Tag, TrackItem)
                GetTrackValue(m_Track)
            Case 2
                m_Track = CType(Node.Parent.Tag, TrackItem)
                m_Scale = CType(Node.Tag, ScaleItem)
                GetScaleValue(m_Scale)
            Case 3
                m_Scale = CType(Node.Parent.Tag, ScaleItem)
                m_TrackBand = CType(Node.Tag, BandItem)
                GetTrackBandValue(m_TrackBand)
        End Select

        m_AddTypeChangeFlag = True
        cmbTrackAddType.Items.Clear()
        If Node.Level < m_TrackAddTypes.Length Then cmbTrackAddType.Items.Add(m_TrackAddTypes(Node.Level))
        cmdTrackAdd.Enabled = (cmbTrackAddType.Items.Count > 0)
        cmbTrackAddType.Enabled = cmdTrackAdd.Enabled
        cmdTrackRemove.Enabled = (Node.Level > 0)
        m_AddTypeChangeFlag = False
    End Sub

    Private Sub treTrack_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treTrack.AfterSelect
        SelectTrackNode(e.Node)
    End Sub

    Private Sub GetTrackValue(ByVal nTrackItem As TrackItem)
        m_TrackInitFlag = True
        With nTrackItem
            vscTrackStartPos.Value = CDec(.StartPos)
            vscTrackStopPos.Value = CDec(.StopPos)
            cmdTrackBackFillStartColor.BackColor = .BackFillStartColor
            cmdTrackBackFillEndColor.BackColor = .BackFillEndColor
            cmbTrackBackGradientMode.SelectedIndex = .BackGradientMode
            cmdTrackBackPicture.Image = .BackPicture
            cmdTrackXTicColor.BackColor = .XTicColor
            cmbTrackXTicMode.SelectedIndex = .XTicMode
            vscTrackXTicOffset.Value = .XTicOffset
            cmbTrackXTicLineStyle.SelectedIndex = .XTicLineStyle
        End With
        m_TrackInitFlag = False
    End Sub

    ''' <summary>The Add button lies over the type list: it opens the list, and picking a type adds one.</summary>
    Private Sub cmdTrackAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTrackAdd.Click
        cmbTrackAddType.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Adds an item of the picked type under the selected node, sited in the Trend's container
    ''' (which names it), and selects it. The list then shows no type, so the same pick adds again.
    ''' </summary>
    Private Sub cmbTrackAddType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTrackAddType.SelectedIndexChanged
        If m_AddTypeChangeFlag = True OrElse cmbTrackAddType.SelectedIndex < 0 Then Exit Sub
        Dim Parent As TreeNode = treTrack.SelectedNode
        Dim Item As Component
        Select Case Parent.Level
            Case 0 : Item = New TrackItem
            Case 1 : Item = New ScaleItem
            Case Else : Item = New BandItem
        End Select
        defMyControl.Container.Add(Item)
        TrackNodeItems(Parent).Add(Item)
        Parent.Expand()
        treTrack.SelectedNode = AddTrackNode(Parent, Item)
        m_AddTypeChangeFlag = True
        cmbTrackAddType.SelectedIndex = -1
        m_AddTypeChangeFlag = False
        defMyControl.cstRedraw()
    End Sub

    ''' <summary>
    ''' Removes the selected item from its owner and the container, with the scales and bands it
    ''' holds, and selects its owner's node. The root stays.
    ''' </summary>
    Private Sub cmdTrackRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTrackRemove.Click
        Dim Node As TreeNode = treTrack.SelectedNode
        If Node Is Nothing OrElse Node.Parent Is Nothing Then Exit Sub
        TrackNodeItems(Node.Parent).Remove(Node.Tag)
        RemoveTrackNodeItems(Node)
        treTrack.SelectedNode = Node.Parent
        Node.Remove()
        defMyControl.cstRedraw()
    End Sub

    Private Sub RemoveTrackNodeItems(ByVal Node As TreeNode)
        For Each Child As TreeNode In Node.Nodes
            RemoveTrackNodeItems(Child)
        Next
        defMyControl.Container.Remove(CType(Node.Tag, Component))
    End Sub

#End Region

#Region "Misc"

    Private Sub tabMisc_InitValues()
        m_MiscInitFlag = True
        With defMyControl
            vscMajorTicLen.Value = .MajorTicLen
            vscMinorTicLen.Value = .MinorTicLen
            vscTrackSeparation.Value = CDec(.TrackSeparation)
            chkTrackBorder.Checked = (.TrackBorder = MySTTrackBorder.tbdDraw)
        End With
        m_MiscInitFlag = False
    End Sub

#End Region

End Class
End Namespace
