' Lists news items for the chosen language and web domain in a grid, and opens frmNews to add or
' edit an item. ShowAllNews fills both combo boxes, loads the grid and shows the form. Only after
' that are the SelectedIndexChanged handlers attached, so each later change of either combo
' reloads the grid. The selected language and domain are read by index from theSystem's lists, so
' each combo's item order must match its list.
Imports WebContentLib
Public Class frmSelectNews
    Dim NewsDataView As DataView
#Region "Selectitem"
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            ' The combo index maps to the same position in LanguageList, because LoadLanguage adds
            ' descriptions in list order.
            If cboLanguage.SelectedIndex > -1 Then
                Return CType(theSystem.LanguageList.Item(cboLanguage.SelectedIndex), Language)
            End If
            Return Nothing
        End Get
    End Property
    Private ReadOnly Property SelectedDomain() As WebDomain
        Get
            If cboWebDomain.SelectedIndex > -1 Then
                Return CType(theSystem.WebDomainList.Item(cboWebDomain.SelectedIndex), WebDomain)
            End If
            Return Nothing
        End Get
    End Property
#End Region
    Friend Sub ShowAllNews()
        Try
            ' MdiParent must already be set, since its cursor is changed here.
            MdiParent.Cursor = Cursors.WaitCursor
            Cursor = Cursors.WaitCursor
            'Load Form with data
            LoadForm()
        Finally
            ' Runs in Finally so both cursors are restored even if loading throws.
            MdiParent.Cursor = Cursors.Default
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub LoadForm()

        LoadDomain()
        LoadLanguage()
        ToolStripStatusLabel1.Text = String.Empty
        LoadDataView()
        Show()

        ' Handlers are added after the combos are filled, so setting SelectedIndex during loading
        ' does not reload the grid again; LoadDataView has already run once above.
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf Me.cboDomain_SelectedIndexChanged
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf Me.cboLanguage_SelectedIndexChanged
    End Sub
    Private Sub LoadLanguage()
        Dim lang As Language
        cboLanguage.Items.Clear()
        For Each lang In theSystem.LanguageList
            cboLanguage.Items.Add(lang.Description)
        Next
        If cboLanguage.Items.Count > 0 Then cboLanguage.SelectedIndex = 0
    End Sub
    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub LoadDomain()
        ' i starts at 0 and counts items added, so it equals each domain's combo index.
        Dim i, selected As Integer
        cboWebDomain.Items.Clear()
        ' Stays -1 when no domain matches CurrentDomain; for example, a match on the third domain
        ' gives 2.
        selected = -1
        Dim dcn As WebDomain
        For Each dcn In theSystem.WebDomainList
            cboWebDomain.Items.Add(dcn.Description)
            If theSystem.CurrentDomain.DomainCode = dcn.DomainCode Then
                selected = i
            End If
            i += 1
        Next
        If selected > -1 Then
            cboWebDomain.SelectedIndex = selected
        Else
            If cboWebDomain.Items.Count > 0 Then cboWebDomain.SelectedIndex = 0
        End If
    End Sub
    Private Sub cboDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub
    Private Sub LoadDataView()
        ' Language is checked first, so if both are missing only the language prompt appears.
        If SelectedLanguage Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Language"
            cboLanguage.Focus()
        ElseIf SelectedDomain Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Domain"
            cboWebDomain.Focus()
        Else
            NewsDataView = theSystem.GetAllNews(SelectedLanguage, SelectedDomain)
            bsNews.Filter = NewsDataView.RowFilter ' Mono's BindingSource would clear the view's filter
            bsNews.DataSource = NewsDataView
            dgNews.DataSource = bsNews
            ' Count is taken after the view's row filter is applied.
            ToolStripStatusLabel1.Text = "No of Data:" & NewsDataView.Count
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim AddNews As frmNews = New frmNews
        AddNews.MdiParent = Me.MdiParent
        ' Either value is Nothing if its combo has no items.
        AddNews.ShowAdd(SelectedLanguage, SelectedDomain)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgNews.DoubleClick
        ' The grid may be empty; this handler serves both the button and a double-click on the
        ' grid.
        If dgNews.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        Dim EditNews As frmNews = New frmNews
        EditNews.MdiParent = Me.MdiParent
        ' The row's DataBoundItem is the DataRowView from NewsDataView, which is passed to News.
        EditNews.ShowEdit(New News(dgNews.CurrentRow.DataBoundItem))
    End Sub
End Class
