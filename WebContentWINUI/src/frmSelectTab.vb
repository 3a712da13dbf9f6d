' Lists tabs in a grid, filtered by the page template chosen in a combo box, and opens frmTab to
' add a tab to that page or edit the selected row. ShowTab fills the combo, binds the grid and
' then shows the form, all under a wait cursor. Each later combo change rebinds the grid through
' LoadDataView.
Option Explicit On
Option Strict On

Imports WebContentLib

Public Class frmSelectTab

    Friend Sub ShowTab()
        Try
            MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor

            LoadForm()
        Finally
            MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        LoadPage()
        LoadDataView()
        Me.Show()
    End Sub

    Private TabDataView As DataView

    Private Sub LoadDataView()
        ' SelectedPage is Nothing when "--View All--" is chosen.
        TabDataView = theSystem.GetAllTab(Me.SelectedPage)
        bsTab.DataSource = TabDataView
        dgTab.DataSource = bsTab
        ToolStripStatusLabel1.Text = "No of Data:" & TabDataView.Count
    End Sub

    Private Sub LoadPage()
        cboPage.Items.Clear()

        cboPage.Items.Add("--View All--")
        Dim _pageTemplate As PageTemplate
        For Each _pageTemplate In theSystem.PageTemplateList
            cboPage.Items.Add(_pageTemplate.Description)
        Next
        ' The handler is attached only after this first selection, so filling the combo does not
        ' reload the grid before LoadDataView runs.
        cboPage.SelectedIndex = 0
        AddHandler cboPage.SelectedIndexChanged, AddressOf cboPage_SelectedIndexChanged
    End Sub

    Private ReadOnly Property SelectedPage() As PageTemplate
        Get
            ' Index 0 is "--View All--", so combo index n maps to PageTemplateList(n - 1); for
            ' example, index 2 gives the second template.
            If cboPage.SelectedIndex > 0 Then
                Return CType(theSystem.PageTemplateList(cboPage.SelectedIndex - 1), PageTemplate)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private Sub cboPage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding needs one specific page, so "--View All--" is rejected here.
        If SelectedPage Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Page"
            cboPage.Focus()
            Exit Sub
        End If

        '---- moving to tab case
        Dim _frmTab As New frmTab
        _frmTab.MdiParent = Me.MdiParent
        _frmTab.ShowAdd(SelectedPage)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTab.DoubleClick
        If dgTab.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        '---- moving to tab case
        Dim _frmTab As New frmTab
        _frmTab.MdiParent = Me.MdiParent
        ' The bound row behind the current grid line is wrapped in a new Tab for editing.
        _frmTab.ShowEdit(New Tab(dgTab.CurrentRow.DataBoundItem()))
    End Sub

End Class
