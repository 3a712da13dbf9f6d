' Lists the fixed meta data of one web domain in a grid and lets the user add, edit or remove
' entries. Loading fills the domain combo first, then binds the grid to the view that theSystem
' returns for the selected domain. Picking another domain rebuilds the view. Add and edit open
' frmFixedMetaData in the same MDI parent, while remove deletes the row straight from the bound
' view.
Imports WebContentLib

Public Class frmSelectFixedMeta
    Private MetaDataView As DataView

    ''' <summary>
    ''' Maps the combo index to WebDomainList by position, so the combo items must stay in list
    ''' order; returns Nothing when nothing is selected.
    ''' </summary>
    Private ReadOnly Property SelectedWebDomain() As WebDomain
        Get
            If cboWebDomain.SelectedIndex > -1 Then
                Return CType(theSystem.WebDomainList.Item(cboWebDomain.SelectedIndex), WebDomain)
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Me.MdiParent must be set before this call, because its cursor is changed here; the Finally
    ''' restores both cursors even if loading throws.
    ''' </summary>
    Friend Sub ShowFixedMeta()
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
        ' Domains must load first so SelectedWebDomain resolves when the view is built.
        LoadWebDomain()
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        MetaDataView = theSystem.GetAllFixedMetaData(SelectedWebDomain)
        bsFixedMetaData.Filter = MetaDataView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsFixedMetaData.DataSource = MetaDataView
        dgFixedMetaData.DataSource = bsFixedMetaData
        ' The count shown is that of the view after its row filter is applied.
        ToolStripStatusLabel1.Text = "No of Data:" & MetaDataView.Count
    End Sub

    Private Sub LoadWebDomain()
        cboWebDomain.Items.Clear()
        Dim selectedIndex As Integer = -1
        Dim idx As Integer
        For Each wd As WebContentLib.WebDomain In theSystem.WebDomainList
            cboWebDomain.Items.Add(wd.Description)
            idx += 1
        Next

        If cboWebDomain.Items.Count > 0 Then
            cboWebDomain.SelectedIndex = 0
        End If
        ' The handler is attached only after index 0 is set, so that first selection does not
        ' trigger a reload that LoadForm already performs.
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf cboWebDomain_SelectedIndexChanged
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Clearing the items sets the index to -1, and there is no domain to load for it.
        If cboWebDomain.SelectedIndex <= -1 Then Exit Sub

        LoadDataView()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If SelectedWebDomain Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Domain"
            cboWebDomain.Focus()
            Exit Sub
        End If

        Dim frmFixedMeta As New frmFixedMetaData
        frmFixedMeta.MdiParent = Me.MdiParent
        frmFixedMeta.ShowAdd(SelectedWebDomain)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If dgFixedMetaData.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
        Else
            If MessageBox.Show("Are you sure you wish to remove this meta data?", "Remove Meta Data", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Delete marks the row in its DataTable, so the grid drops it through the view;
                ' the confirm dialog defaults to No.
                CType(dgFixedMetaData.CurrentRow.DataBoundItem, Data.DataRowView).Row.Delete()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the grid runs the same edit path as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgFixedMetaData.DoubleClick
        If dgFixedMetaData.CurrentRow Is Nothing Then Exit Sub

        Dim frmFixedMeta As New frmFixedMetaData
        frmFixedMeta.MdiParent = Me.MdiParent
        frmFixedMeta.ShowEdit(New FixedMetaData(dgFixedMetaData.CurrentRow.DataBoundItem))

    End Sub
End Class
