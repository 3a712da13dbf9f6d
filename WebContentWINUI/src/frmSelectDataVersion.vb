' Lists the last six months of data versions for a chosen web domain. From there the user can roll
' the domain's content back to a selected version, view a version's comment, or open a form to add
' a version. LoadWebDomain fills the combo box from theSystem.WebDomainList in list order, so a
' combo index is also a list index. Changing the selection rebinds the grid through bsDataVersion.
' A rollback offers to save pending changes, closes every MDI child, asks for confirmation, rolls
' back and then closes this form.
Imports WebContentLib

Public Class frmSelectDataVersion
    Private theView As DataView

    Friend Sub ShowWebDomain()
        LoadWebDomain()
        StatusStrip1.Text = String.Empty
        Show()
    End Sub

    Private Sub LoadWebDomain()
        Dim idx As Integer
        cboWebDomain.Items.Clear()
        ' i stays -1 unless the current domain's code matches an entry. If several entries share
        ' the code, the last match wins.
        Dim i As Integer = -1
        For Each o As WebDomain In theSystem.WebDomainList
            cboWebDomain.Items.Add(o.Description)
            If theSystem.CurrentDomain.DomainCode = o.DomainCode Then
                i = idx
            End If
            idx += 1
        Next

        ' Setting SelectedIndex raises SelectedIndexChanged, which loads the grid. With no domains
        ' nothing is selected and the grid stays unbound.
        If i > -1 Then
            cboWebDomain.SelectedIndex = i
        Else
            If cboWebDomain.Items.Count > 0 Then
                cboWebDomain.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWebDomain.SelectedIndexChanged
        If cboWebDomain.SelectedIndex <= -1 Then Exit Sub
        Dim theDomain As WebDomain = CType(theSystem.WebDomainList(cboWebDomain.SelectedIndex), WebDomain)

        ' Passes the date six months before today together with the selected domain's code.
        theView = theSystem.GetAllDataVersionList(Today.AddMonths(-6), theDomain.DomainCode)
        bsDataVersion.Filter = theView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsDataVersion.DataSource = theView
        dgDataVersion.DataSource = bsDataVersion
        ' The count is taken from theView after its RowFilter applies.
        ToolStripStatusLabel1.Text = "No of Data:" & theView.Count
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnRollback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If cboWebDomain.SelectedIndex <= -1 Then Exit Sub

        If dgDataVersion.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select the version first"
            dgDataVersion.SelectAll()
            Exit Sub
        End If

        ' DataBoundItem can be Nothing, for instance on the grid's new-row placeholder.
        If dgDataVersion.CurrentRow.DataBoundItem Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select the version first"
            dgDataVersion.SelectAll()
            Exit Sub
        End If

        Dim theView As DataRowView = CType(dgDataVersion.CurrentRow.DataBoundItem, DataRowView)
        ' The version number is read here, before any save or form closing takes place.
        Dim iVerNo As Integer = CInt(theView.Row("VersionNo"))

        ' Cancel stops with nothing closed. No continues without saving.
        If theSystem.HasChanges Then
            Select Case MessageBox.Show("Do you wish to save changes before rollback the data?", "Save Changes", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                Case Windows.Forms.DialogResult.Yes
                    theSystem.SaveChanges()
                Case Windows.Forms.DialogResult.Cancel
                    Exit Sub
            End Select
        End If

        ' Children are closed before the confirmation, so they stay closed even if the user then
        ' declines.
        CloseAllMDIChild()

        Dim theDomain As WebDomain = CType(theSystem.WebDomainList(cboWebDomain.SelectedIndex), WebDomain)
        If MessageBox.Show("Are you sure you wish to rollback current content for " & theDomain.Description & " ?", _
                    "Commit Content Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            DoRollBack(theDomain, iVerNo)
        End If

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub CloseAllMDIChild()
        Dim m As Form = Nothing
        ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
        ' enumeration.
        For Each m In MdiParent.MdiChildren
            m.Close()
            m.Dispose()
        Next
    End Sub

    Private Sub DoRollBack(ByVal SelectedDomain As WebDomain, ByVal VersionNo As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The Refresh call runs only after a successful rollback. Errors are shown rather than
            ' rethrown, and the Finally block restores the cursor on both paths.
            theSystem.RollbackContentData(SelectedDomain.DomainCode, VersionNo)
            theSystem.Refresh()

            MessageBox.Show("Data has been rolled back sucessfully." & SelectedDomain.Description, _
                        "Rollback Successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Failed to rollback", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        If dgDataVersion.CurrentRow Is Nothing Then Exit Sub

        Dim theDomain As WebDomain = CType(theSystem.WebDomainList(cboWebDomain.SelectedIndex), WebDomain)
        ' Opens the version form as a sibling under the same MDI parent. It passes the selected
        ' row's Comment column and the domain.
        Dim frm As New frmDataVersion
        frm.MdiParent = Me.MdiParent
        frm.ShowEdit(CStr(CType(dgDataVersion.CurrentRow.DataBoundItem, DataRowView).Row("Comment")), theDomain)
    End Sub

    Private Sub btnPublish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPublish.Click
        ' A current row is required here, although only the domain is passed on to ShowAdd.
        If dgDataVersion.CurrentRow Is Nothing Then Exit Sub

        Dim theDomain As WebDomain = CType(theSystem.WebDomainList(cboWebDomain.SelectedIndex), WebDomain)
        Dim frm As New frmDataVersion
        frm.MdiParent = Me.MdiParent
        frm.ShowAdd(theDomain)
    End Sub
End Class
