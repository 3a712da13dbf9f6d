' Loads every page into a grid bound through a BindingSource and opens a frmPage child in the same
' MDI parent to add a page or edit the selected row; ShowPage is the entry point that loads and
' shows the form.
Imports WebContentLib

Public Class frmSelectPage
    Private PageDataView As DataView

    Friend Sub ShowPage()
        Try
            ' The caller must set MdiParent before calling ShowPage, because this line reads it.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        PageDataView = theSystem.GetAllPages()
        bsPage.DataSource = PageDataView
        dgPage.DataSource = bsPage
        ToolStripStatusLabel1.Text = "No of Data:" & PageDataView.Count
        Me.Show()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim PageDetials As New frmPage
        PageDetials.MdiParent = Me.MdiParent
        PageDetials.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgPage.DoubleClick
        ' Nothing happens when no row is selected, such as on an empty grid.
        If dgPage.CurrentRow Is Nothing Then Exit Sub
        Dim PageDetials As New frmPage
        PageDetials.MdiParent = Me.MdiParent
        ' With a DataView as the source, DataBoundItem is the row's DataRowView, which is wrapped
        ' in a PageTemplate for editing.
        PageDetials.ShowEdit(New PageTemplate(dgPage.CurrentRow.DataBoundItem))
    End Sub

End Class
