' Lets the user browse module content filtered by language, web domain, module and module item,
' and open a content item for adding or editing. ShowModuleContent fills the combo boxes, loads
' the grid and only then attaches the change handlers, so the initial selections do not each
' trigger a reload. Each later combo change ends in LoadDataView, which asks theSystem for
' matching contents and binds the result to the grid. The module and module item combos start with
' a "View All" entry, so their Selected* properties subtract one from the index and return Nothing
' for that entry.
Imports WebContentLib

Public Class frmSelectModuleContent

    ''' <summary>
    ''' Returns Nothing when no language is selected, because the getter has no other Return.
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex > -1 Then
                Return theSystem.LanguageList(cboLanguage.SelectedIndex)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedDomain() As WebDomain

        Get
            If cboWebDomain.SelectedIndex > -1 Then
                Return theSystem.WebDomainList(cboWebDomain.SelectedIndex)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is "- View All -", so index 3 maps to ModuleTemplateList(2); index 0 or -1 yields
    ''' Nothing, meaning no module filter.
    ''' </summary>
    Private ReadOnly Property SelectedModule() As ModuleTemplate
        Get
            If cboModule.SelectedIndex > 0 Then
                Return SelectedDomain.ModuleTemplateList(cboModule.SelectedIndex - 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Relies on SelectedModule not being Nothing whenever the item combo has an index above 0; the
    ''' module handler clears and disables the item combo when no module is chosen.
    ''' </summary>
    Private ReadOnly Property SelectedModuleItem() As ModuleItem
        Get
            If cboModuleItem.SelectedIndex > 0 Then
                Return SelectedModule.ModuleItemList(cboModuleItem.SelectedIndex - 1)
            End If
        End Get
    End Property

    Friend WithEvents ModuleContentDataView As ModuleContentView

    ''' <summary>
    ''' The Finally block restores both cursors even if loading throws.
    ''' </summary>
    Friend Sub ShowModuleContent()
        Try
            MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Language and domain must be loaded before LoadModule, which reads SelectedDomain, and all
    ''' combos before LoadDataView, which reads every filter.
    ''' </summary>
    Private Sub LoadForm()
        LoadLanguage()
        LoadWebDomain()
        LoadModule()
        LoadDataView()
        btnAdd.Enabled = False
        ' Handlers are attached here rather than through Handles so that setting SelectedIndex
        ' during loading does not fire them.
        AddHandler cboModule.SelectedIndexChanged, AddressOf cboModule_SelectedIndexChanged
        AddHandler cboModuleItem.SelectedIndexChanged, AddressOf cboModuleItem_SelectedIndexChanged
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf cboWebDomain_SelectedIndexChanged

        Me.Show()
    End Sub

    Private Sub LoadDataView()
        ModuleContentDataView = _
                theSystem.GetAllModuleContents(SelectedDomain, SelectedLanguage, _
                                               SelectedModule, SelectedModuleItem, _
                                               TextBox1.Text)
        dgModuleContent.DataSource = ModuleContentDataView
        ToolStripStatusLabel1.Text = "No of Data:" & ModuleContentDataView.Count

        ' Adding is offered only when a specific module and item are chosen and no content exists
        ' yet for that combination and language.
        If Not SelectedModule Is Nothing AndAlso Not SelectedModuleItem Is Nothing AndAlso _
            ModuleContentDataView.Count = 0 Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Raised by the bound view when a content row changes, so the grid, count and Add button are
    ''' refreshed.
    ''' </summary>
    Private Sub theView_ContentRowChanged() _
        Handles ModuleContentDataView.ContentRowChanged
        LoadDataView()
    End Sub

    Private Sub LoadModule()

        cboModule.Items.Clear()
        cboModule.Items.Add("- View All -")

        For Each theObject As ModuleTemplate In SelectedDomain.ModuleTemplateList
            cboModule.Items.Add(theObject.ModuleName)
        Next

        ' Resets the module filter to "View All" whenever the domain's modules are reloaded.
        cboModule.SelectedIndex = 0
    End Sub

    Private Sub cboModule_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' When a module is chosen, LoadModuleItems sets the item index to 0 after clearing, which
        ' raises the item combo's change event and so reloads the grid.
        If Not SelectedModule Is Nothing Then
            LoadModuleItems()
        Else
            cboModuleItem.Items.Clear()

            cboModuleItem.Enabled = False
            LoadDataView()
        End If
    End Sub

    Private Sub LoadModuleItems()
        cboModuleItem.Enabled = True

        cboModuleItem.Items.Clear()
        cboModuleItem.Items.Add("--View All--")

        For Each theObject As ModuleItem In SelectedModule.ModuleItemList
            cboModuleItem.Items.Add(theObject.ModuleItemDesc)
        Next

        cboModuleItem.SelectedIndex = 0
    End Sub

    Private Sub cboModuleItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        For Each theObject As Language In theSystem.LanguageList
            cboLanguage.Items.Add(theObject.Description)
        Next

        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub LoadWebDomain()
        Dim i As Integer
        cboWebDomain.Items.Clear()
        ' Stays -1 if no domain matches CurrentDomain. With three domains and the current one
        ' second in the list, i is 1 at the match and that entry is preselected; otherwise the
        ' first entry is used.
        Dim iDomainIndex As Integer = -1
        For Each item As WebDomain In theSystem.WebDomainList
            cboWebDomain.Items.Add(item.Description)
            If theSystem.CurrentDomain.DomainCode = item.DomainCode Then
                iDomainIndex = i
            End If
            i = i + 1
        Next

        If iDomainIndex > -1 Then
            cboWebDomain.SelectedIndex = iDomainIndex
        ElseIf cboWebDomain.Items.Count > 0 Then
            cboWebDomain.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Modules depend on the domain, so they are rebuilt before the grid is reloaded.
        LoadModule()
        LoadDataView()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDataView()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Rechecks the selection and reports the first missing filter in the status bar.
        If Not ValidateEntry() Then Return
        Dim theForm As New frmModuleContent
        theForm.MdiParent = Me.MdiParent
        theForm.ShowAdd(SelectedModule, SelectedModuleItem, SelectedLanguage, SelectedDomain)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Dispose follows Close so the form's resources are released.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Handles both the Select button and a grid double-click; the view maps the row's bound item
    ''' back to its module content for editing.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnSelect.Click, dgModuleContent.DoubleClick
        If dgModuleContent.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        Dim theForm As New frmModuleContent
        theForm.MdiParent = Me.MdiParent
        theForm.ShowEdit(ModuleContentDataView.GetModuleContent(dgModuleContent.CurrentRow.DataBoundItem))
    End Sub

    Private Function ValidateEntry() As Boolean
        If SelectedModule Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Module"
            cboModule.Focus()
            Return False
        End If
        If SelectedModuleItem Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Module Item"
            cboModuleItem.Focus()
            Return False
        End If
        Return True
    End Function

End Class
