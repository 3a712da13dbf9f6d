' The form adds a CMS user, or edits an existing one, by setting the user's security group and the
' web domains the user may access. ShowAdd or ShowEdit sets the mode and the user fields, then
' fills the security group combo and the domain grid. In edit mode, the grid marks the domains the
' user already has. OK validates the entry, then either creates the user or changes its group, and
' then writes every grid row's access through add or remove calls. The form closes and disposes
' afterwards. In add mode, Search fills the name labels from a selection dialog.
Imports WebContentLib


Public Class frmCMSUser

    ''' <summary>
    ''' All web domains, bound to the grid through bsUserOnDomain; UODDataView holds the user's
    ''' existing domain rows and is filled only in edit mode.
    ''' </summary>
    Private DomainDataView As DataView
    Private UODDataView As DataView

#Region "Private enum Mode : To identify CMSUser View-to-be mode"

    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

#Region "Private _CMSUser as CMSUser ; to encapsulte currently viewed/added CMSUser"

    Private _CMSUser As CMSUser
    Private _OTIISCMSUser As OTIISCMSUser
    Private ReadOnly Property MyCMSUser() As CMSUser
        Get
            Return _CMSUser
        End Get
    End Property
    Private ReadOnly Property MyOTIISCMSUser() As OTIISCMSUser
        Get
            Return _OTIISCMSUser
        End Get
    End Property

#End Region

#Region "Private _DefaultSecurityGroup as SecurityGroup ; to encapsulte default security group"

    Private _DefaultSecurityGroup As SecurityGroup
    Private ReadOnly Property DefaultSecurityGroup() As SecurityGroup
        Get
            Return _DefaultSecurityGroup
        End Get
    End Property

#End Region

#Region "Private ReadOnly Property SelectedSecurityGroup : To return user selected security group from the combo box ; nothing if none selected"

    Private ReadOnly Property SelectedSecurityGroup() As SecurityGroup
        Get
            ' Index 0 is the "--Select--" placeholder, so combo index n maps to
            ' SecurityGroupList(n - 1); for example, index 3 returns the third list entry. An
            ' index of 0 or -1 returns Nothing.
            If Not cboSecurityGroup.SelectedIndex > 0 Then
                Return Nothing
            Else
                Return CType(theSystem.SecurityGroupList(cboSecurityGroup.SelectedIndex - 1), SecurityGroup)
            End If
        End Get
    End Property

#End Region

#Region "Sub ShowEdit(CMSUser as cmsuser); to show the window in edit mode for the specified user"

    ''' <summary>
    ''' _CMSUser must be set before LoadSecurityGroup, which reads its SecurityGroupID. lblUserName
    ''' must be set before LoadUserOnDomain, which queries by that text. Search stays disabled, so
    ''' the edited user cannot be swapped.
    ''' </summary>
    Friend Sub ShowEdit(ByVal CMSUser As CMSUser)
        CurrentMode = Mode.Edit

        _CMSUser = CMSUser

        lblUserName.Text = MyCMSUser.UserName
        lblFirstName.Text = MyCMSUser.OTIISCMSUSer.FirstName
        lblLastName.Text = MyCMSUser.OTIISCMSUSer.LastName

        LoadSecurityGroup()
        chkAccessible.Checked = True
        LoadUserOnDomain()
        btnSearch.Enabled = False
        Show()
    End Sub

#End Region

#Region "Sub ShowAdd(SecurityGroup as SecurityGroup) ; to show the window in add mode for the specified default security group"

    Friend Sub ShowAdd(ByVal SecurityGroup As SecurityGroup)
        CurrentMode = Mode.Add

        ' LoadSecurityGroup dereferences DefaultSecurityGroup in add mode, so this must be set
        ' first and must not be Nothing.
        _DefaultSecurityGroup = SecurityGroup

        lblUserName.Text = String.Empty
        lblFirstName.Text = String.Empty
        lblLastName.Text = String.Empty
        LoadSecurityGroup()
        chkAccessible.Checked = True
        LoadUserOnDomain()

        btnSearch.Enabled = True
        Show()
    End Sub

#End Region

#Region "Private CurrentMode as Mode ; to identify current CMSuser view mode ; Mode.Add or Mode.Edit"

    Private CurrentMode As Mode

#End Region

#Region "Sub LoadSecurityGroup() ; to load all security group into cboSecurityGroup ; CurrentMode, MyCMSUser, DefaultSecurityGroup need to be populated"

    Private Sub LoadSecurityGroup()
        Dim SecuritiGroup As SecurityGroup
        cboSecurityGroup.Items.Clear()
        cboSecurityGroup.Items.Add("--Select--")
        ' ItemCount counts the groups after the placeholder, so it equals each group's combo
        ' index. If the matching group is second in the list, IndexToSelect becomes 2. With no
        ' match it stays 0, the placeholder; with duplicate IDs, the last match wins.
        Dim ItemCount As Integer = 0
        Dim IndexToSelect As Integer = 0

        For Each SecuritiGroup In theSystem.SecurityGroupList
            cboSecurityGroup.Items.Add(SecuritiGroup.SecurityGroupname)
            ItemCount += 1

            If CurrentMode = Mode.Edit Then
                If SecuritiGroup.SecurityGroupID = MyCMSUser.SecurityGroupID Then
                    IndexToSelect = ItemCount
                End If
            Else
                If Me.DefaultSecurityGroup.SecurityGroupID = SecuritiGroup.SecurityGroupID Then
                    IndexToSelect = ItemCount
                End If
            End If

        Next

        ' The placeholder guarantees at least one item, so a selection is always applied.
        If cboSecurityGroup.Items.Count > 0 Then cboSecurityGroup.SelectedIndex = IndexToSelect
    End Sub

#End Region

#Region "Sub LoaduserOnDomain() ; to load all user on domain"

    Private Sub LoadUserOnDomain()
        DomainDataView = theSystem.GetAllWebDomain()
        ' In add mode the domain view is bound as returned, and no Accessible marking happens
        ' here.
        If CurrentMode = Mode.Edit Then
            UODDataView = theSystem.GetAllUserOnDomain(lblUserName.Text.Trim(), 0)
            DomainDataView.AllowEdit = True
            Dim i As Integer
            ' A missing Accessible column is added. An existing one is reset to False on every
            ' row, so marks left from an earlier load do not carry over.
            If Not DomainDataView.Table.Columns.Contains("Accessible") Then
                DomainDataView.Table.Columns.Add("Accessible", GetType(Boolean))
            Else
                For i = 0 To DomainDataView.Count - 1
                    DomainDataView(i)("Accessible") = False
                Next
            End If
            ' A domain is marked Accessible when any user-on-domain row matches both the untrimmed
            ' label user name and its DomainCode, compared as strings.
            For i = 0 To DomainDataView.Count - 1
                Dim cnt As Integer
                For cnt = 0 To UODDataView.Count - 1
                    If UODDataView(cnt)("username").ToString() = lblUserName.Text() AndAlso UODDataView(cnt)("DomainCode").ToString() = DomainDataView(i)("DomainCode").ToString() Then
                        DomainDataView(i)("Accessible") = True
                    End If
                Next
            Next
        End If
        bsUserOnDomain.DataSource = DomainDataView
        dgUserOnDomain.DataSource = bsUserOnDomain
        ToolStripStatusLabel1.Text = "No of Data:" & DomainDataView.Count
    End Sub

#End Region

#Region "Sub btnOK_Click(sender as object, e as system.eventargs) ; to save cms user and close window"


    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Nothing is saved if validation fails, and the form stays open.
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                theSystem.AddCMSUser(lblUserName.Text.Trim(), SelectedSecurityGroup)
            Else
                ' SelectedSecurityGroup is not Nothing here because ValidateEntry has already
                ' checked it.
                MyCMSUser.SecurityGroupID = SelectedSecurityGroup.SecurityGroupID
            End If
            ' Domain access is written after the user is created or updated. Any exception is
            ' shown, but the form still closes, whether or not saving finished.
            SaveUserOnDomain()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        Close()
        Me.Dispose()
    End Sub

#End Region

#Region "Function ValidateEntry() as boolean ; validate frmCMSUser for errors ; Return True if valid ; False otherwise"

    ''' <summary>
    ''' Checks run in order and stop at the first failure, reporting it in the status bar and
    ''' focusing the related control.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        ' A user name and a security group are required.
        If lblUserName.Text.Trim().Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please select User"
            lblUserName.Focus()
            Return False
        End If

        If SelectedSecurityGroup Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Security Group"
            cboSecurityGroup.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

#Region "Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click"

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim frmSourceMELDATIXUser As frmSelectMELDATIXUser = New frmSelectMELDATIXUser
        frmSourceMELDATIXUser.ShowUser()


        ' DialogResult is read right after ShowUser returns. Only OK copies the chosen user's
        ' names into the labels; otherwise they keep their previous values.
        If frmSourceMELDATIXUser.DialogResult = DialogResult.OK Then
            lblUserName.Text = frmSourceMELDATIXUser.SelectedMELDATIXUser.UserName
            lblFirstName.Text = frmSourceMELDATIXUser.SelectedMELDATIXUser.FirstName
            lblLastName.Text = frmSourceMELDATIXUser.SelectedMELDATIXUser.LastName
        End If
        lblUserName.Focus()
        frmSourceMELDATIXUser.Dispose()
    End Sub
#End Region
    ''' <summary>
    ''' Every grid row with a DomainCode other than "0" gets a call, not just the changed ones.
    ''' Accessible text equal to "true", in any case, adds access; anything else, including an empty
    ''' cell, removes it. For example, rows 5 checked and 7 unchecked give AddUserOnDomain(user, 5)
    ''' and RemoveUserOnDomain(user, 7). Rows whose DomainCode is Nothing are skipped.
    ''' </summary>
    Private Sub SaveUserOnDomain()
        Dim cnt As Integer
        For cnt = 0 To dgUserOnDomain.Rows.Count - 1
            If Not dgUserOnDomain("DomainCode", cnt).Value Is Nothing AndAlso dgUserOnDomain("DomainCode", cnt).Value.ToString() <> "0" Then
                Dim DomainCode As Integer = CInt(dgUserOnDomain("DomainCode", cnt).Value)
                If Not dgUserOnDomain("Accessible", cnt).Value Is Nothing AndAlso dgUserOnDomain("Accessible", cnt).Value.ToString().ToLower() = "true" Then
                    theSystem.AddUserOnDomain(lblUserName.Text.Trim(), DomainCode)
                Else
                    theSystem.RemoveUserOnDomain(lblUserName.Text.Trim(), DomainCode)

                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Me.Dispose()
    End Sub
End Class
