' Lets the user browse page contents filtered by page, language and web domain, then open one for
' editing or add one where none exists. ShowPageContent fills the three combo boxes and then
' builds the grid, because LoadDataView reads the combos' current selections. Each combo's
' SelectedIndexChanged handler is attached only after its list is filled and a default is chosen;
' after that, every selection change reloads the grid. The page combo starts with a "- View All -"
' entry, so its indices are one ahead of PageTemplateList, while the language and domain combos
' map one to one. Adding and editing both open a frmPageContent under the same MDI parent.
Imports System.Windows.Forms
Imports WebContentLib
Public Class frmSelectPageContent

    Private PageContentDataView As DataView

    Private ReadOnly Property SelectedPage() As PageTemplate
        Get
            ' Index 0 is "- View All -", so item n maps to PageTemplateList(n - 1); for example,
            ' index 3 gives the list entry at 2. Both View All and no selection yield Nothing.
            If cboPage.SelectedIndex > 0 Then
                Return theSystem.PageTemplateList(cboPage.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            ' Items are added in LanguageList order, so the combo index is the list index.
            If cboLanguage.SelectedIndex > -1 Then
                Return theSystem.LanguageList(cboLanguage.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedDomain() As WebDomain
        Get
            If cboWebDomain.SelectedIndex > -1 Then
                Return theSystem.WebDomainList(cboWebDomain.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Friend Sub ShowPageContent()
        Try

            ' MdiParent must already be set. The Finally block restores both cursors even if
            ' loading throws.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()

        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        ' The combos must be filled first, since LoadDataView depends on their selections.
        LoadPage()
        LoadLanguage()
        LoadWebDomain()
        LoadDataView()
        StatusStrip1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        ' Only the first missing selection is reported, with language checked before domain.
        If SelectedLanguage Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Language"
            cboLanguage.Focus()
        ElseIf SelectedDomain Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Domain"
            cboWebDomain.Focus()
        Else
            ' With View All, contents come from every page; otherwise only from the chosen page.
            If SelectedPage Is Nothing Then
                PageContentDataView = theSystem.GetAllPageContents(SelectedLanguage, SelectedDomain)
            Else
                PageContentDataView = SelectedPage.GetAllPageContents(SelectedLanguage, SelectedDomain)
            End If
            bsPageContent.Filter = PageContentDataView.RowFilter ' Mono's BindingSource would clear the view's filter
            bsPageContent.DataSource = PageContentDataView
            dgPageContent.DataSource = bsPageContent
            ToolStripStatusLabel1.Text = "No of Data:" & PageContentDataView.Count

            ' Add is enabled only when a specific page has no content yet for this language and
            ' domain. This mirrors the checks in ValidateEntry.
            If SelectedPage IsNot Nothing AndAlso PageContentDataView.Count = 0 Then
                btnAdd.Enabled = True
            Else
                btnAdd.Enabled = False
            End If
        End If
    End Sub

    Private Sub LoadPage()
        cboPage.Items.Clear()
        cboPage.Items.Add("- View All -")
        For Each page As PageTemplate In theSystem.PageTemplateList
            cboPage.Items.Add(page.Description)
        Next

        ' The default is set before the handler is attached, so it does not trigger a reload while
        ' the other combos are still empty.
        cboPage.SelectedIndex = 0
        AddHandler cboPage.SelectedIndexChanged, AddressOf Me.cboPage_SelectedIndexChanged
    End Sub

    Private Sub cboPage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        For Each lang As Language In theSystem.LanguageList
            cboLanguage.Items.Add(lang.Description)
        Next
        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
        End If
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf Me.cboLanguage_SelectedIndexChanged
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub LoadWebDomain()
        cboWebDomain.Items.Clear()
        ' -1 means the current domain was not found in the list, and i counts list positions from
        ' 0. If the match is the third domain, the selection is 2; with no match, the first domain
        ' is chosen.
        Dim selectedIndex As Int32 = -1
        Dim i As Int32
        For Each domain As WebDomain In theSystem.WebDomainList
            cboWebDomain.Items.Add(domain.Description)
            If theSystem.CurrentDomain.DomainCode = domain.DomainCode Then
                selectedIndex = i
            End If
            i += 1
        Next

        If selectedIndex > -1 Then
            cboWebDomain.SelectedIndex = selectedIndex
        ElseIf cboWebDomain.Items.Count > 0 Then
            cboWebDomain.SelectedIndex = 0
        End If
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf Me.cboWebDomain_SelectedIndexChanged
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' The checks are repeated here, so a page that already has content is not added twice.
        If Not ValidateEntry() Then Return
        Dim frm As New frmPageContent
        frm.MdiParent = Me.MdiParent
        frm.ShowAdd(SelectedPage, SelectedLanguage, SelectedDomain)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is disposed right after closing, so it cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgPageContent.DoubleClick

        ' CurrentRow is Nothing when the grid is empty. A double-click on the grid also lands
        ' here.
        If dgPageContent.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As New frmPageContent
            frm.MdiParent = Me.MdiParent
            ' The bound item is a row of PageContentDataView, which is wrapped in a new
            ' PageContent for editing.
            frm.ShowEdit(New PageContent(dgPageContent.CurrentRow.DataBoundItem))
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when every check passes. Otherwise it falls through to the default False
    ''' after putting the first failing reason in the status bar.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If SelectedPage Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Page"
            cboPage.Focus()
        ElseIf SelectedLanguage Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Language"
            cboLanguage.Focus()
        ElseIf SelectedDomain Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Domain"
            cboWebDomain.Focus()
        ElseIf dgPageContent.RowCount <> 0 Then
            ToolStripStatusLabel1.Text = "The Page Content has already existed in the system"
        Else
            Return True
        End If
    End Function

End Class
