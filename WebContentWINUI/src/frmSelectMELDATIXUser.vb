Imports WebContentLib

''' <summary>
''' Modal picker of the OTIIS users (view_OTIISCMSUser) for frmCMSUser's Search. It has no
''' MdiParent: an MDI child cannot be shown modally.
''' </summary>
Public Class frmSelectMELDATIXUser
    Private UserDataView As DataView

    Private _SelectedMELDATIXUser As OTIISCMSUser
    ''' <summary>
    ''' The user chosen with OK; Nothing otherwise.
    ''' </summary>
    Friend ReadOnly Property SelectedMELDATIXUser() As OTIISCMSUser
        Get
            Return _SelectedMELDATIXUser
        End Get
    End Property

    ''' <summary>
    ''' Lists all users and waits until the window is closed; the caller then reads DialogResult.
    ''' </summary>
    Friend Sub ShowUser()
        txtFilter.Text = String.Empty
        LoadDataView()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The filter text matches the start of the user name, first name or last name.
    ''' </summary>
    Private Sub LoadDataView()
        Me.Cursor = Cursors.WaitCursor
        Try
            If txtFilter.Text.Trim.Length > 0 Then
                Dim criteria As String = Replace(txtFilter.Text.Trim, "'", "''")
                UserDataView = theSystem.GetAllOTIISCMSUser("Username Like '" & criteria & "%' OR Firstname Like '" & criteria & "%' OR Lastname Like '" & criteria & "%'")
            Else
                UserDataView = theSystem.GetAllOTIISCMSUser()
            End If
            dgUser.DataSource = UserDataView
            ToolStripStatusLabel1.Text = "No of Data:" & UserDataView.Count
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    ''' <summary>
    ''' This also handles grid double-clicks. CurrentRow is Nothing when the grid has no rows.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, dgUser.DoubleClick
        If dgUser.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        _SelectedMELDATIXUser = New OTIISCMSUser(dgUser.CurrentRow.DataBoundItem)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
