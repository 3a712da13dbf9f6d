' The form lets a user choose a security group and tick which entries of a three-level menu
' hierarchy that group may use, then saves the ticks. ShowSecurityMenu builds the tree from
' theSystem's menu lists and fills the group combo. Picking a group runs ShowSecurityMatrix, which
' sets each check box from the stored matrix. OK runs UpdateSecurityMatrix, which walks the tree
' again and adds or removes a matrix entry per node. Both walks match tree nodes to menu objects
' only by position, so they rely on theSystem returning the lists in the same order used to build
' the tree.
Imports System.Collections.ArrayList
Imports System.Data.SqlClient
Imports WebContentLib

Public Class frmSecurity
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Stays False until both loads finish, so tvSecurityMatrix_AfterCheck does no cascading while
    ''' the form is being filled.
    ''' </summary>
    Dim _Loaded As Boolean
    Dim _Group As SecurityGroup
#Region " Initialize "
    ''' <summary>
    ''' The tree is built before the combo. Setting the combo to index 0 raises
    ''' SelectedIndexChanged, but the placeholder maps to no group, so nothing is shown yet.
    ''' </summary>
    Friend Sub ShowSecurityMenu()
        LoadTreeView()
        LoadSecurityGroup()
        _Loaded = True
        ToolStripStatusLabel1.Text = "Set up CMS Security Group"
        Me.Show()
        cboSecurityGroup.Focus()
    End Sub

    Private Sub LoadSecurityGroup()
        cboSecurityGroup.Items.Clear()
        ' This placeholder shifts every group down one slot, which SelectedSecurityGroup undoes by
        ' subtracting one.
        cboSecurityGroup.Items.Add("--View All--")

        For Each _SG As SecurityGroup In theSystem.SecurityGroupList
            cboSecurityGroup.Items.Add(_SG.SecurityGroupname)
        Next
        If cboSecurityGroup.Items.Count > 0 Then
            cboSecurityGroup.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadTreeView()

        ' Nodes.Add appends, so menu1Index always equals the index of the top-level node just
        ' added.
        Dim menu1Index As Integer
        Dim menu2Index As Integer
        Dim _mnu1 As MenuList1 = Nothing
        Dim _mnu2 As MenuList2
        Dim _mnu3 As MenuList3
        For Each _mnu1 In theSystem.Menu1List
            tvSecurityMatrix.Nodes.Add(_mnu1.MenuName)
            ' menu2Index advances once for every item in this list, whether or not a node was
            ' added for it.
            For Each _mnu2 In theSystem.Menu2List(_mnu1.MenuList1ID)
                ' Only items whose parent menu has the same name as the current top-level menu get
                ' a child node.
                If _mnu2.MenuList1.MenuName = _mnu1.MenuName Then
                    tvSecurityMatrix.Nodes(menu1Index).Nodes.Add(_mnu2.MenuName)
                    For Each _mnu3 In theSystem.Menu3List(_mnu1.MenuList1ID, _mnu2.MenuList2ID)
                        If _mnu3.MenuList1.MenuList1ID = _mnu1.MenuList1ID AndAlso _mnu3.MenuList2.MenuList2ID = _mnu2.MenuList2ID Then
                            tvSecurityMatrix.Nodes(menu1Index).Nodes(menu2Index).Nodes.Add(_mnu3.MenuName)
                        End If
                    Next
                End If
                menu2Index += 1
            Next
            menu2Index = 0
            menu1Index += 1
        Next

    End Sub

    Private ReadOnly Property SelectedSecurityGroup() As SecurityGroup
        Get
            ' Index 0 is the placeholder and -1 means no selection; both give Nothing. For
            ' example, SelectedIndex 3 returns SecurityGroupList(2).
            If cboSecurityGroup.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.SecurityGroupList(cboSecurityGroup.SelectedIndex - 1)
            End If
        End Get
    End Property
    Private Sub ShowSecurityMatrix()
        If SelectedSecurityGroup Is Nothing Then Exit Sub
        Dim menu1Index As Integer = 0
        Dim menu2Index As Integer = 0
        Dim menu3Index As Integer = 0
        Dim _mnu1 As MenuList1 = Nothing
        Dim _mnu2 As MenuList2 = Nothing
        Dim _mnu3 As MenuList3 = Nothing
        ' Each node is matched to its menu by position. The third top-level node reads
        ' Menu1List(2), and the second child under it reads Menu2List of that menu's ID at index
        ' 1.
        For Each _MN1TreeNode As TreeNode In tvSecurityMatrix.Nodes
            _mnu1 = theSystem.Menu1List(menu1Index)
            If theSystem.GetSecurityMatrix1(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID) IsNot Nothing Then
                _MN1TreeNode.Checked = True
            Else
                _MN1TreeNode.Checked = False
                ' When a top-level menu has no matrix entry, its child menus are not looked up at
                ' all.
                GoTo EndLoopLevel1
            End If
            For Each _MN2TreeNode As TreeNode In _MN1TreeNode.Nodes
                _mnu2 = theSystem.Menu2List(_mnu1.MenuList1ID)(menu2Index)
                If theSystem.GetSecurityMatrix2(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID, _mnu2.MenuList2ID) IsNot Nothing Then
                    _MN2TreeNode.Checked = True
                Else
                    _MN2TreeNode.Checked = False
                End If
                If _MN2TreeNode.Nodes.Count <> 0 Then
                    For Each _MN3TreeNode As TreeNode In _MN2TreeNode.Nodes
                        _mnu3 = theSystem.Menu3List(_mnu1.MenuList1ID, _mnu2.MenuList2ID)(menu3Index)
                        If theSystem.GetSecurityMatrix3(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID, _mnu2.MenuList2ID, _mnu3.MenuList3ID) IsNot Nothing Then
                            _MN3TreeNode.Checked = True
                        Else
                            _MN3TreeNode.Checked = False
                        End If
                        menu3Index += 1
                    Next
                End If
                menu2Index += 1 ' MenuList2 loop
                ' menu3Index restarts for each second-level node because Menu3List is fetched per
                ' parent pair.
                menu3Index = 0
            Next
EndLoopLevel1:
            menu2Index = 0
            menu3Index = 0
            menu1Index += 1 ' MenuList1 Loop
        Next
    End Sub
#End Region
#Region " Event handlers "
    Private Sub cboSecurityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecurityGroup.SelectedIndexChanged
        ShowSecurityMatrix()
    End Sub

    ''' <summary>
    ''' Setting a parent's Checked raises AfterCheck again. This flag keeps those raised events from
    ''' cascading back down.
    ''' </summary>
    Private stopEvent As Boolean
    Private Sub tvSecurityMatrix_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvSecurityMatrix.AfterCheck

        If stopEvent Then Exit Sub
        If _Loaded Then

            Dim isChecked As Boolean = e.Node.Checked
            ' stopEvent is still False here, so each child's own AfterCheck runs in full and the
            ' change reaches grandchildren as well.
            For Each tmpNode As TreeNode In e.Node.Nodes
                tmpNode.Checked = isChecked
            Next

            stopEvent = True

            ' Checking a node also ticks its parent and grandparent, so an item is never granted
            ' without its ancestors. Unchecking leaves ancestors as they are.
            If e.Node.Checked Then
                If e.Node.Parent IsNot Nothing Then
                    e.Node.Parent.Checked = True
                    If e.Node.Parent.Parent IsNot Nothing Then e.Node.Parent.Parent.Checked = True
                End If
            End If

            stopEvent = False
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        UpdateAllNodes(True)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        UpdateAllNodes(False)
    End Sub

    ''' <summary>
    ''' Each assignment raises AfterCheck, which also cascades. Setting every level explicitly still
    ''' ends with every node equal to Checked.
    ''' </summary>
    Private Sub UpdateAllNodes(ByVal Checked As Boolean)
        For Each MN1TreeNode As TreeNode In tvSecurityMatrix.Nodes
            MN1TreeNode.Checked = Checked
            For Each MN2TreeNode As TreeNode In MN1TreeNode.Nodes
                MN2TreeNode.Checked = Checked
                For Each MN3TreeNode As TreeNode In MN2TreeNode.Nodes
                    MN3TreeNode.Checked = Checked
                Next
            Next
        Next
    End Sub

#End Region
#Region " Update Security Matrix "
    ''' <summary>
    ''' Uses the same positional matching as ShowSecurityMatrix. An unchecked top-level node removes
    ''' only its own level-1 entry and skips its children, so their level-2 and level-3 entries are
    ''' neither added nor removed.
    ''' </summary>
    Private Sub UpdateSecurityMatrix()
        If SelectedSecurityGroup Is Nothing Then Exit Sub
        Dim menu1Index As Integer = 0
        Dim menu2Index As Integer = 0
        Dim menu3Index As Integer = 0
        Dim _mnu1 As MenuList1 = Nothing
        Dim _mnu2 As MenuList2 = Nothing
        Dim _mnu3 As MenuList3 = Nothing
        For Each _MN1TreeNode As TreeNode In tvSecurityMatrix.Nodes
            _mnu1 = theSystem.Menu1List(menu1Index)
            If _MN1TreeNode.Checked Then
                theSystem.AddSecurityMatrix1(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID)
            Else
                theSystem.RemoveSecurityMatrix1(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID)
                GoTo EndLoopLevel1
            End If
            For Each _MN2TreeNode As TreeNode In _MN1TreeNode.Nodes
                _mnu2 = theSystem.Menu2List(_mnu1.MenuList1ID)(menu2Index)
                If _MN2TreeNode.Checked Then
                    theSystem.AddSecurityMatrix2(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID, _mnu2.MenuList2ID)
                Else
                    theSystem.RemoveSecurityMatrix2(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID, _mnu2.MenuList2ID)
                End If
                If _MN2TreeNode.Nodes.Count <> 0 Then
                    For Each _MN3TreeNode As TreeNode In _MN2TreeNode.Nodes
                        _mnu3 = theSystem.Menu3List(_mnu1.MenuList1ID, _mnu2.MenuList2ID)(menu3Index)
                        If _MN3TreeNode.Checked Then
                            theSystem.AddSecurityMatrix3(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID, _mnu2.MenuList2ID, _mnu3.MenuList3ID)
                        Else
                            theSystem.RemoveSecurityMatrix3(SelectedSecurityGroup.SecurityGroupID, _mnu1.MenuList1ID, _mnu2.MenuList2ID, _mnu3.MenuList3ID)
                        End If
                        menu3Index += 1
                    Next
                End If
                menu2Index += 1 ' MenuList2 loop
                menu3Index = 0
            Next
EndLoopLevel1:
            menu2Index = 0
            menu3Index = 0
            menu1Index += 1 ' MenuList1 Loop
        Next
    End Sub
#End Region
#Region " Update / Close "
    ''' <summary>
    ''' The matrix is written only here. Cancel closes without calling UpdateSecurityMatrix, so it
    ''' drops every tick made since the form opened.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        UpdateSecurityMatrix()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

End Class
