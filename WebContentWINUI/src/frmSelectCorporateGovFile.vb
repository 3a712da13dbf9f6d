' Provides an MDI child window for browsing, searching, adding, editing and removing corporate
' governance files. ShowCorporateGovFiles fills the type drop-down and loads the grid, and every
' later reload goes through LoadDataView. LoadDataView builds its query from the drop-down and the
' search text, binding the result through bsCorpGoveFiles to the grid. Select and Remove turn the
' grid's current row back into a CorporateGovFile through theSystem, and report a missing row or
' failed lookup in the status bar instead of acting.
Imports WebContentLib

Public Class frmSelectCorporateGovFile

    Private theView As DataView
    ''' <summary>
    ''' The drop-down's item order is cast directly to the content type, so it must stay aligned
    ''' with CorpGovContentType, with index 0 meaning no type filter.
    ''' </summary>
    Private ReadOnly Property SelectedContentType() As CorpGovContentType
        Get
            Return cboField.SelectedIndex
        End Get
    End Property

    ''' <summary>
    ''' The MDI parent must already be set, because its cursor is changed here. Finally restores
    ''' both cursors even if loading throws.
    ''' </summary>
    Friend Sub ShowCorporateGovFiles()
        Try
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        txtCriteria.Text = String.Empty
        ToolStripStatusLabel1.Text = String.Empty
        ' The drop-down is filled first so that index 0 is selected before the first query runs.
        LoadFieldOption()
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        ' Picks one of four overloads from the type and the search text. For example, "Results &
        ' Presentations" (index 3) with blank text calls the type-only overload.
        If SelectedContentType = 0 Then
            If txtCriteria.Text.Trim.Length > 0 Then
                theView = theSystem.GetAllCorporateGovFiles(txtCriteria.Text)
            Else
                theView = theSystem.GetAllCorporateGovFiles
            End If
        Else
            If txtCriteria.Text.Trim.Length > 0 Then
                theView = theSystem.GetAllCorporateGovFiles(txtCriteria.Text, SelectedContentType)
            Else
                theView = theSystem.GetAllCorporateGovFiles(SelectedContentType)
            End If
        End If

        bsCorpGoveFiles.Filter = theView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsCorpGoveFiles.DataSource = theView
        dgGovFile.DataSource = bsCorpGoveFiles
        ToolStripStatusLabel1.Text = "No of Data:" & theView.Count
    End Sub

    Private Sub LoadFieldOption()
        cboField.Items.Clear()
        cboField.Items.Add("- View All -")
        cboField.Items.Add("- Market Announcements -")
        cboField.Items.Add("- Annual Reports & Notices -")
        cboField.Items.Add("- Results & Presentations -")
        cboField.SelectedIndex = 0

        ' The handler is attached only after SelectedIndex is set to 0, so filling the list does
        ' not trigger an extra load.
        AddHandler cboField.SelectedIndexChanged, AddressOf cboField_SelectedIndexChanged
    End Sub

    Private Sub cboField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid, so both actions open the same edit form.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgGovFile.DoubleClick
        If dgGovFile.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        Dim theFile As CorporateGovFile
        theFile = theSystem.GetCorporateGovFile(dgGovFile.CurrentRow.DataBoundItem)
        If theFile Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim wAddCorpGovFile As New frmCorporateGovFile
        wAddCorpGovFile.MdiParent = Me.MdiParent
        wAddCorpGovFile.ShowEdit(theFile)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim wAdd As New frmCorporateGovFile
        wAdd.MdiParent = Me.MdiParent
        wAdd.ShowAdd()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If dgGovFile.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        Dim theFile As CorporateGovFile
        theFile = theSystem.GetCorporateGovFile(dgGovFile.CurrentRow.DataBoundItem)
        If theFile Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        ' Button2 makes "No" the default, so pressing Enter does not delete.
        If MessageBox.Show("Are you sure you wish to remove this data?", _
            "Remove Corporate Governance Data", _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
            theFile.Delete()
            ' Reloads with the current type and search text so the removed row leaves the grid and
            ' the count updates.
            LoadDataView()
        End If
    End Sub

End Class
