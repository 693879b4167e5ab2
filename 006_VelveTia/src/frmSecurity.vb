' Lets the user choose which menu entries a security group may use, shown as a three-level tree of
' check boxes. ShowSecurityMenu builds the tree from theSystem's menu lists, fills the combo with
' the security groups, and ticks the nodes found in the selected group's matrix. Each tree node is
' matched to its menu object purely by position, so the tree order must match the index order of
' GetMenuList, GetMenuList2 and GetMenuList3. Pressing OK writes every node's check state back to
' the group selected at that moment. Cancel closes the form without writing anything.
Imports OTIISSystemLib

Public Class frmSecurity

#Region " Private Members "
    ''' <summary>
    ''' Stays False until both lists are filled, so combo and tree events raised during loading are
    ''' ignored.
    ''' </summary>
    Private _Loaded As Boolean
    Private _Group As SecurityGroup
    ''' <summary>
    ''' Raised while AfterCheck ticks ancestors, so a parent's own AfterCheck does not push its
    ''' check down onto all of the node's siblings.
    ''' </summary>
    Private stopEvent As Boolean
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The tree must be built before the groups are loaded. LoadSecurityGroup selects index 0 and
    ''' then walks the tree nodes. The SelectedIndexChanged that this selection raises is skipped
    ''' because _Loaded is still False, so the matrix is only drawn once.
    ''' </summary>
    Friend Sub ShowSecurityMenu()
        'Load TreeView
        LoadTreeView()
        'Load Security Group
        LoadSecurityGroup()
        'Show form on top
        _Loaded = True
        Me.StatusBar1.Panels(0).Text = "Set up O.T.I.I.S Security Group"
        Me.Show()
        Me.cboSecurityGroup.Focus()
    End Sub

    Private Sub LoadSecurityGroup()

        'Save some time by getting the # to use once
        Dim Tmp As Integer = theSystem.SecuirytGroupCount - 1

        Dim x As Integer
        For x = 0 To Tmp
            'Add to combo box
            Me.cboSecurityGroup.Items.Add(theSystem.GetSecurityGroup(x).GroupName)
        Next

        ' An empty combo leaves every node unchecked, and UpdateSecurityMatrix later exits on
        ' SelectedIndex -1.
        If Me.cboSecurityGroup.Items.Count > 0 Then
            Me.cboSecurityGroup.SelectedIndex = 0
            Me.ShowSecurityMatrix()
        End If

    End Sub

    ''' <summary>
    ''' Each node is added at the same position as the index used to fetch its menu, which
    ''' ShowSecurityMatrix and UpdateSecurityMatrix rely on to map nodes back to menus.
    ''' </summary>
    Private Sub LoadTreeView()

        Dim x1List As MenuList1
        Dim x2List As MenuList2
        Dim x3List As MenuList3

        Dim x1 As Integer = 0
        Dim x2 As Integer = 0
        Dim x3 As Integer

        Dim Tmp As Integer = theSystem.MenuList1Count - 1

        For x1 = 0 To Tmp

            'Get a reference to the Menu 1
            x1List = theSystem.GetMenuList(x1)

            'Add entry to treeview
            Me.tvSecurityMatrix.Nodes.Add(x1List.MenuName)

            Dim Tmp2 As Integer = x1List.MenuList2Count - 1

            For x2 = 0 To Tmp2

                'Get a reference to the Menu 2
                x2List = x1List.GetMenuList2(x2)

                'Add entry to treeview
                Me.tvSecurityMatrix.Nodes(x1).Nodes.Add(x2List.MenuName)

                Dim Tmp3 As Integer = x2List.MenuList3Count - 1

                For x3 = 0 To Tmp3

                    'Get reference to menu 3
                    x3List = x2List.GetMenuList3(x3)

                    'Add entry to treeview
                    Me.tvSecurityMatrix.Nodes(x1).Nodes(x2).Nodes.Add(x3List.MenuName)
                Next

            Next

        Next

    End Sub

    ''' <summary>
    ''' A node is ticked when the group's matrix returns an entry for that menu's index keys (one,
    ''' two or three of them) and unticked when it returns Nothing.
    ''' </summary>
    Private Sub ShowSecurityMatrix()
        'Get a reference to the security group tied to the combo box
        _Group = theSystem.GetSecurityGroup(Me.cboSecurityGroup.SelectedIndex)

        Dim x1 As Integer
        Dim x2 As Integer
        Dim x3 As Integer

        If Not _Group Is Nothing Then
            ' Because _Loaded is already True, ticking a parent fires AfterCheck, which ticks all
            ' its children. Parents are set before their children, so each child's own matrix
            ' value then overrides that cascade. A ticked child also ticks its parents even when
            ' they are not in the matrix.
            For Each x1Node As TreeNode In Me.tvSecurityMatrix.Nodes
                Dim x1Menu As MenuList1 = theSystem.GetMenuList(x1)
                'Loop thru the Menu 1 Nodes searching for matches
                If _Group.GetSecurityMatrix(x1Menu.MenuList1Index) Is Nothing Then
                    x1Node.Checked = False
                Else
                    x1Node.Checked = True
                End If

                For Each x2Node As TreeNode In x1Node.Nodes
                    Dim x2Menu As MenuList2 = x1Menu.GetMenuList2(x2)

                    'Loop thru the Menu 2 Nodes searching for matches
                    If _Group.GetSecurityMatrix(x2Menu.MenuList1Index, x2Menu.MenuList2Index) Is Nothing Then
                        x2Node.Checked = False
                    Else
                        x2Node.Checked = True
                    End If

                    For Each x3Node As TreeNode In x2Node.Nodes
                        Dim x3Menu As MenuList3 = x2Menu.GetMenuList3(x3)

                        'Loop thru the Menu 3 Nodes searching for matches
                        If _Group.GetSecurityMatrix(x3Menu.MenuList1Index, _
                        x3Menu.MenuList2Index, x3Menu.MenuList3Index) Is Nothing Then
                            x3Node.Checked = False
                        Else
                            x3Node.Checked = True
                        End If

                        ' The counters follow node position. For the second child of the first
                        ' root, x1=0 and x2=1, so the menu used is GetMenuList(0).GetMenuList2(1).
                        x3 += 1

                    Next
                    x3 = 0
                    x2 += 1

                Next
                x2 = 0
                x1 += 1

            Next
        End If

    End Sub

    ''' <summary>
    ''' Switching groups redraws the tree from the stored matrix, replacing any unsaved ticks for
    ''' the previous group.
    ''' </summary>
    Private Sub cboSecurityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecurityGroup.SelectedIndexChanged
        If _Loaded Then
            ShowSecurityMatrix()
        End If
    End Sub

    ''' <summary>
    ''' Setting a child's Checked raises AfterCheck for that child, so a change cascades recursively
    ''' down to level three. Ticking also ticks the parent and grandparent, but unticking never
    ''' unticks ancestors.
    ''' </summary>
    Private Sub tvSecurityMatrix_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvSecurityMatrix.AfterCheck
        If Me.stopEvent = False Then
            If _Loaded Then
                'Check the children checkboxes
                Dim state As Boolean = e.Node.Checked
                For Each chNode As TreeNode In e.Node.Nodes
                    chNode.Checked = state
                Next

                ' For example, ticking a level-three node ticks its level-two and level-one
                ' ancestors without their handlers ticking every sibling below them.
                Me.stopEvent = True
                'Check the parent checkboxes
                If e.Node.Checked AndAlso Not (e.Node.Parent Is Nothing) Then
                    e.Node.Parent.Checked = True

                    If Not (e.Node.Parent.Parent Is Nothing) Then
                        e.Node.Parent.Parent.Checked = True
                    End If

                End If
                Me.stopEvent = False

            End If
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        UpdateAllNodes(True)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        UpdateAllNodes(False)
    End Sub

    ''' <summary>
    ''' Each assignment also fires AfterCheck. Parents are set before their children, and every node
    ''' receives the same value, so the final state is all ticked or all unticked.
    ''' </summary>
    Private Sub UpdateAllNodes(ByVal Checked As Boolean)
        For Each x1Node As TreeNode In Me.tvSecurityMatrix.Nodes
            x1Node.Checked = Checked

            For Each x2Node As TreeNode In x1Node.Nodes
                x2Node.Checked = Checked

                For Each x3Node As TreeNode In x2Node.Nodes
                    x3Node.Checked = Checked
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Every node is written, not only the changed ones: ticked nodes are added and unticked nodes
    ''' removed. The selected group's matrix therefore ends up mirroring the tree. Level-two and
    ''' level-three entries also carry the menu's TagOnToolBar.
    ''' </summary>
    Private Sub UpdateSecurityMatrix()
        If Me.cboSecurityGroup.SelectedIndex < 0 Then Exit Sub
        'Get a reference to the security group tied to the combo box
        _Group = theSystem.GetSecurityGroup(Me.cboSecurityGroup.SelectedIndex)

        Dim x1 As Integer
        Dim x2 As Integer
        Dim x3 As Integer

        For Each x1Node As TreeNode In Me.tvSecurityMatrix.Nodes
            Dim x1Menu As MenuList1 = theSystem.GetMenuList(x1)
            'Loop thru the Menu 1 Nodes making updates to the security matrix
            If x1Node.Checked Then
                'add node to security matrix
                _Group.AddSecurityMatrix(x1Menu.MenuList1Index)
            Else
                'Remove node from security matrix
                _Group.RemoveSecurityMatrix(x1Menu.MenuList1Index)
            End If

            For Each x2Node As TreeNode In x1Node.Nodes
                Dim x2Menu As MenuList2 = x1Menu.GetMenuList2(x2)

                'Loop thru the Menu 2 Nodes making updates to the security matrix
                If x2Node.Checked Then
                    _Group.AddSecurityMatrix(x2Menu.MenuList1Index, x2Menu.MenuList2Index, x2Menu.TagOnToolBar)
                Else
                    _Group.RemoveSecurityMatrix(x2Menu.MenuList1Index, x2Menu.MenuList2Index)
                End If

                For Each x3Node As TreeNode In x2Node.Nodes
                    Dim x3Menu As MenuList3 = x2Menu.GetMenuList3(x3)
                    'Loop thru the Menu 3 Nodes making updates to the security matrix
                    If x3Node.Checked Then
                        _Group.AddSecurityMatrix(x3Menu.MenuList1Index, x3Menu.MenuList2Index, x3Menu.MenuList3Index, x3Menu.TagOnToolBar)
                    Else
                        _Group.RemoveSecurityMatrix(x3Menu.MenuList1Index, _
                        x3Menu.MenuList2Index, x3Menu.MenuList3Index)
                    End If

                    x3 += 1

                Next
                ' Resetting the counters after each inner loop restarts the child index at 0 for
                ' the next parent, keeping node-to-menu mapping aligned.
                x3 = 0
                x2 += 1
            Next
            x2 = 0
            x1 += 1

        Next

    End Sub

    ''' <summary>
    ''' Saving happens before closing, so the group's matrix is updated while the tree still holds
    ''' the user's ticks.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        UpdateSecurityMatrix()
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' No write-back happens here, so the group's matrix keeps the state it had when the form
    ''' opened.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()

    End Sub
End Class
