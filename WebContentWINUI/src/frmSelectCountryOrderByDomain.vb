' Lists the country-order rows of one chosen web domain and opens the detail form for a picked
' row. ShowCOByDomain shows a wait cursor while LoadForm fills the domain combo, binds the grid to
' that domain's view and shows the form. The combo's change handler is attached only after the
' first selection is set, so later choices rebind the grid. Select or a grid double-click wraps
' the current row's bound item in a CountryOrderByDomain for the detail form.
Imports WebContentLib
Public Class frmSelectCountryOrderByDomain
    Private theView As DataView

    Private ReadOnly Property SelectedWebDomain() As WebDomain
        Get
            ' A combo index equals a WebDomainList position because LoadWebDomain adds
            ' descriptions in list order; -1 means no selection.
            Dim cboIndex = cboWebDomain.SelectedIndex()
            If cboIndex > -1 Then
                Return theSystem.WebDomainList(cboIndex)
            End If
            Return Nothing
        End Get
    End Property

    Friend Sub ShowCOByDomain()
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
        ToolStripStatusLabel1.Text = String.Empty
        LoadWebDomain()
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        theView = theSystem.GetCountryOrderByDomainList(SelectedWebDomain)
        bsCOByDomain.Filter = theView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsCOByDomain.DataSource = theView
        dgCOByDomain.DataSource = bsCOByDomain
        ' Counts the rows visible through the view's filter.
        ToolStripStatusLabel1.Text = "No of Country:" & theView.Count
    End Sub

    Private Sub LoadWebDomain()
        cboWebDomain.Items.Clear()
        Dim domainIndex As Integer = -1
        Dim i As Integer
        For Each domain As WebDomain In theSystem.WebDomainList
            cboWebDomain.Items.Add(domain.Description)
            ' Remembers where the current domain sits; if the third domain matches, i is 2 and
            ' that entry is preselected.
            If theSystem.CurrentDomain.DomainCode = domain.DomainCode Then
                domainIndex = i
            End If
            i += 1
        Next

        If domainIndex > -1 Then
            cboWebDomain.SelectedIndex = domainIndex
        Else
            ' With no match the first entry is chosen; an empty list leaves no selection.
            If cboWebDomain.Items.Count > 0 Then
                cboWebDomain.SelectedIndex = 0
            End If
        End If
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf cboWebDomain_SelectedIndexChanged
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCOByDomain.DoubleClick
        ' CurrentRow is Nothing when the grid has no rows.
        If dgCOByDomain.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As New frmCountryOrderByDomain
            frm.MdiParent = Me.MdiParent
            frm.ShowCOByDomain(New CountryOrderByDomain(dgCOByDomain.CurrentRow.DataBoundItem))
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub


    Private Sub frmSelectCountryOrderByDomain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
