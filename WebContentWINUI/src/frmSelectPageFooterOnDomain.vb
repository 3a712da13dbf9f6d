''' <summary>
''' Lets the user pick a page from the system's page-footer-on-domain list and browse, add, edit or
''' delete that page's footer rows in a grid. LoadPage fills the combo box, LoadDataView binds the
''' selected page's data view to the grid, and later combo changes reload the grid through the
''' SelectedIndexChanged handler. ValidateEntry guards every action that needs a page. Editing and
''' adding happen in a separate frmPageFooterOnDomain window under the same MDI parent.
''' </summary>
Public Class frmSelectPageFooterOnDomain

    Dim PageFooterOnDomainView As DataView

#Region " Properties "

    ''' <summary>
    ''' Combo index maps to the list by position, because LoadPage adds descriptions in list order;
    ''' index 2 returns the third list entry.
    ''' </summary>
    Private ReadOnly Property SelectedPage() As WebContentLib.PageTemplate
        Get
            If cboPage.SelectedIndex > -1 Then
                Return CType(Globals.theSystem.PageFooterOnDomainList(cboPage.SelectedIndex), WebContentLib.PageTemplate)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region " Method "

    Friend Sub ShowAllPageFooterOnDomain()

        ' LoadPage must run first so a page is selected before LoadDataView reads SelectedPage.
        LoadPage()
        LoadDataView()

        Me.Show()

        'Add handler
        AddHandler cboPage.SelectedIndexChanged, AddressOf Me.cboPage_SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' When no page is selected, the grid keeps whatever it was bound to before and only the status
    ''' text changes.
    ''' </summary>
    Private Sub LoadDataView()

        'Check user enter all entries
        If ValidateEntry() = False Then
            Exit Sub
        End If

        PageFooterOnDomainView = Globals.theSystem.GetFooterOnDomainContent(SelectedPage.PageID)
        bsPageFooterOnDomain.Filter = PageFooterOnDomainView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsPageFooterOnDomain.DataSource = PageFooterOnDomainView
        dgPageFooterOnDomain.DataSource = bsPageFooterOnDomain

        'Show data count 
        ToolStripStatusLabel1.Text = "No of data:" & PageFooterOnDomainView.Count

    End Sub

    Private Sub LoadPage()

        cboPage.Items.Clear()

        Dim oPage As WebContentLib.PageTemplate

        'Load page list to user
        For Each oPage In Globals.theSystem.PageFooterOnDomainList
            cboPage.Items.Add(oPage.Description)
        Next

        ' Setting index 0 here, before the handler below is attached, does not trigger a reload;
        ' LoadDataView is called separately afterwards.
        If cboPage.Items.Count > 0 Then cboPage.SelectedIndex = 0

        AddHandler cboPage.SelectedIndexChanged, AddressOf Me.cboPage_SelectedIndexChanged

    End Sub


#End Region

#Region " Event "

    Private Sub cboPage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Load footer data of SelectedPage
        LoadDataView()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        'Check user enter all entries
        If ValidateEntry() = False Then
            Exit Sub
        End If

        Dim oFrm As New frmPageFooterOnDomain
        oFrm.MdiParent = Me.MdiParent
        ' The add form opens non-modally, so this grid is not reloaded when it closes.
        oFrm.ShowAdd(SelectedPage)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If dgPageFooterOnDomain.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim oPageFooterOnDomain As New WebContentLib.PageFooterOnDomain(dgPageFooterOnDomain.CurrentRow.DataBoundItem)

        ' Button2 makes No the default, so pressing Enter does not delete.
        If MessageBox.Show("Are you sure you wish to remove this data?", "Remove Page Footer Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            oPageFooterOnDomain.Delete()
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking the grid takes the same path as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgPageFooterOnDomain.DoubleClick

        'Check user select data in dg
        If dgPageFooterOnDomain.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim oFrm As New frmPageFooterOnDomain
        oFrm.MdiParent = Me.MdiParent
        oFrm.ShowEdit(SelectedPage, New WebContentLib.PageFooterOnDomain(dgPageFooterOnDomain.CurrentRow.DataBoundItem))

    End Sub

    ''' <summary>
    ''' Writes its warning to the status label instead of showing a dialog, and moves focus to the
    ''' combo.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        'Check user select cboPage 
        If cboPage.SelectedIndex < 0 Then

            'Show warning message
            ToolStripStatusLabel1.Text = "Please select Page"
            cboPage.Focus()
            Return False

        End If

        Return True

    End Function

#End Region

End Class
