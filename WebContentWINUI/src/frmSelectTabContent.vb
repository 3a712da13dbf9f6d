' Lets the user browse tab content filtered by domain, language, page and tab, and open an add or
' edit form from it. ShowAllTabContent fills the domain, language and page combos, binds the grid,
' shows the form, and only then attaches the page, domain and language change handlers. The
' Selected properties map combo indexes back to objects in theSystem's lists. Each selection
' change ends in LoadDataView, which rebinds the grid and decides whether Add is enabled.
Imports WebContentLib
Public Class frmSelectTabContent
    ''' <summary>
    ''' Replaced with a fresh view from theSystem on every successful LoadDataView.
    ''' </summary>
    Dim TabContentDataView As Data.DataView

    Private ReadOnly Property SelectedPage() As PageTemplate
        Get
            ' Index 0 is the "--View All--" entry, so combo index n maps to list item n-1; for
            ' example, index 2 gives the second page and index 0 gives Nothing.
            If cboPage.SelectedIndex > 0 Then
                Return CType(theSystem.PageTemplateList(cboPage.SelectedIndex - 1), PageTemplate)
            End If
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedTab() As Tab
        Get
            If cboTab.SelectedIndex > 0 Then
                ' The index is relative to the tab list of the currently selected page, with the
                ' same one-item offset for "--View All--".
                Return CType(theSystem.TabListByPage(SelectedPage)(cboTab.SelectedIndex - 1), Tab)
            End If
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            ' The language and domain combos have no "--View All--" entry, so their index maps
            ' straight onto the list.
            If cboLanguage.SelectedIndex > -1 Then
                Return CType(theSystem.LanguageList(cboLanguage.SelectedIndex), Language)
            End If
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedDomain() As WebDomain
        Get
            If cboDomain.SelectedIndex > -1 Then
                Return CType(theSystem.WebDomainList(cboDomain.SelectedIndex), WebDomain)
            End If
            Return Nothing
        End Get
    End Property

    Friend Sub ShowAllTabContent()
        Try
            ' The Finally block restores both cursors even if loading throws; this relies on the
            ' form already having an MdiParent.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor

            LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        LoadDomain()
        LoadLanguage()
        LoadPage()
        btnAdd.Enabled = False
        LoadDataView()
        Me.Show()

        ' The handlers are attached after the initial fill, so setting SelectedIndex inside
        ' LoadDomain, LoadLanguage and LoadPage does not run LoadTab or LoadDataView during
        ' loading.
        AddHandler cboPage.SelectedIndexChanged, AddressOf cboPage_SelectedIndexChanged
        AddHandler cboDomain.SelectedIndexChanged, AddressOf cboDomain_SelectedIndexChanged
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
    End Sub

    Private Sub LoadPage()
        cboPage.Items.Clear()

        cboPage.Items.Add("--View All--")

        Dim Page As PageTemplate
        For Each Page In theSystem.PageTemplateList
            cboPage.Items.Add(Page.Description)
        Next

        cboPage.SelectedIndex = 0
    End Sub

    Private Sub cboPage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadTab()
    End Sub

    Private Sub LoadTab()
        ' With a specific page, setting the tab combo to index 0 raises
        ' cboTab_SelectedIndexChanged, which reloads the grid.
        If cboPage.SelectedIndex > 0 Then
            cboTab.Items.Clear()

            cboTab.Items.Add("--View All--")
            cboTab.Enabled = True
            Dim tabItem As Tab

            For Each tabItem In theSystem.TabListByPage(SelectedPage)
                cboTab.Items.Add(tabItem.Description)
            Next

            If cboTab.Items.Count > 0 Then
                cboTab.SelectedIndex = 0
            End If
        Else
            ' With "--View All--" the tab list is emptied and disabled, and the grid is reloaded
            ' directly without a tab.
            cboTab.Items.Clear()
            cboTab.Enabled = False
            LoadDataView()
        End If
    End Sub

    Private Sub cboTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTab.SelectedIndexChanged
        LoadDataView()
    End Sub

    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        Dim Language As Language

        For Each Language In theSystem.LanguageList
            cboLanguage.Items.Add(Language.Description)
        Next

        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub LoadDomain()
        cboDomain.Items.Clear()

        Dim i As Integer
        Dim defaultindex As Integer = -1
        Dim domain As WebDomain
        For Each domain In theSystem.WebDomainList
            cboDomain.Items.Add(domain.Description)
            ' Remembers the position of theSystem.CurrentDomain; if several entries match, the
            ' last one wins. If none match, the first domain is used.
            If theSystem.CurrentDomain.DomainCode = domain.DomainCode Then defaultindex = i
            i += 1
        Next

        If defaultindex > -1 Then
            cboDomain.SelectedIndex = defaultindex
        Else
            If cboDomain.Items.Count > 0 Then
                cboDomain.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub cboDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A domain change resets the page to "--View All--" and rebuilds the tab list before
        ' requerying.
        LoadPage()
        LoadTab()
        LoadDataView()
    End Sub

    Private Sub LoadDataView()
        ' Language is checked before domain. When either is missing, the grid keeps its previous
        ' data.
        If SelectedLanguage Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Language"
            cboLanguage.Focus()
        ElseIf SelectedDomain Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Domain"
            cboDomain.Focus()
        Else
            TabContentDataView = theSystem.GetAllTabContents(SelectedLanguage, SelectedDomain, SelectedPage, SelectedTab)

            bsTabContent.Filter = TabContentDataView.RowFilter ' Mono's BindingSource would clear the view's filter
            bsTabContent.DataSource = TabContentDataView
            dgTabContent.DataSource = bsTabContent

            ToolStripStatusLabel1.Text = "No of Data:" & TabContentDataView.Count

            ' Add is allowed only for a specific tab that has no content for the chosen language
            ' and domain. For example, a chosen tab with 0 rows enables Add, while "--View All--"
            ' leaves it disabled.
            If Not SelectedTab Is Nothing AndAlso TabContentDataView.Count = 0 Then
                btnAdd.Enabled = True
            Else
                btnAdd.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Not ValidateEntry() Then Exit Sub

        Dim tabcontententry As New frmTabContent()
        tabcontententry.MdiParent = Me.MdiParent

        tabcontententry.ShowAdd(SelectedTab, SelectedLanguage, SelectedDomain)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid. The current row's bound item is wrapped in a
    ''' TabContent and opened for editing in a new child form.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTabContent.DoubleClick
        If dgTabContent.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim tabcontententry As New frmTabContent()
        tabcontententry.MdiParent = Me.MdiParent

        tabcontententry.ShowEdit(New TabContent(dgTabContent.CurrentRow.DataBoundItem))
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Index 0 ("--View All--") passes this check; only btnAdd's enabled state requires a real
        ' tab.
        If cboTab.SelectedIndex <= -1 Then
            ToolStripStatusLabel1.Text = "Please select Tab"
            cboTab.Focus()
        ElseIf cboLanguage.SelectedIndex <= -1 Then
            ToolStripStatusLabel1.Text = "Please select Language"
            cboLanguage.Focus()
        ElseIf cboDomain.SelectedIndex <= -1 Then
            ToolStripStatusLabel1.Text = "Please select Domain"
            cboDomain.Focus()
        ElseIf dgTabContent.RowCount <> 0 Then
            ToolStripStatusLabel1.Text = "The content data has already existed in the system"
            cboTab.Focus()
        Else
            Return True
        End If
    End Function
End Class
