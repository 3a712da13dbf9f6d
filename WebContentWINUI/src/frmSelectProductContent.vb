' Lists the product contents for the chosen language and version in a grid and opens them in a
' frmProductContent child for adding or editing. ShowProductContent is the entry point; it fills
' both combos and then the grid through LoadDataView. Changing either combo reloads the grid, and
' the Add, Select and grid double-click actions pass the current choice to a new child in the same
' MDI parent.
Imports WebContentLib

Public Class frmSelectProductContent

#Region "Class Variables"
    Private ProductContentDataView As DataView
#End Region

#Region "Class Properties"
    ''' <summary>
    ''' The combo index is used directly as a LanguageList index, so LoadLanguage must add
    ''' descriptions in list order.
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex < 0 Then Return Nothing
            Return CType(Globals.theSystem.LanguageList(cboLanguage.SelectedIndex), Language)
        End Get
    End Property
#End Region

#Region "Class Methods"

    ''' <summary>
    ''' The form needs an MdiParent before this is called, because the parent's cursor is set.
    ''' Finally restores both cursors even if loading throws.
    ''' </summary>
    Friend Sub ShowProductContent()
        Try
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            Me.LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        ToolStripStatusLabel1.Text = String.Empty
        ' Both combos are filled before the grid so that LoadDataView has a language and version
        ' to query.
        Me.LoadLanguage()
        Me.LoadVersion()
        Me.LoadDataView()
        Me.Show()
    End Sub

#Region "Load DataView"
    Private Sub LoadDataView()
        ' The early return happens only when neither combo has a selection.
        If cboVersion.SelectedIndex <= -1 AndAlso cboLanguage.SelectedIndex <= -1 Then Return
        ProductContentDataView = Globals.theSystem.GetAllProductContents(SelectedLanguage, cboVersion.SelectedItem.ToString)
        bsProductContent.Filter = ProductContentDataView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsProductContent.DataSource = ProductContentDataView
        dgProductContent.DataSource = bsProductContent
        ' The status bar shows the row count of the filtered view, not the table.
        Me.ToolStripStatusLabel1.Text = "No of Data:" + CStr(ProductContentDataView.Count)
    End Sub
#End Region

#Region "Load Language"
    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        Dim lang As Language
        For Each lang In Globals.theSystem.LanguageList
            cboLanguage.Items.Add(lang.Description)
        Next
        ' Index 0 is selected before the handler is attached, so filling the combo does not reload
        ' the grid.
        If cboLanguage.Items.Count > 0 Then cboLanguage.SelectedIndex = 0
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf Me.cboLanguage_SelectedIndexChanged
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

#End Region

#Region "Load Version"
    Private Sub LoadVersion()
        cboVersion.Items.Clear()
        cboVersion.Items.Add("1")
        cboVersion.Items.Add("2")
        cboVersion.SelectedIndex = 0
        AddHandler cboVersion.SelectedIndexChanged, AddressOf Me.cboVersion_SelectedIndexChanged
    End Sub

    Private Sub cboVersion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVersion.SelectedIndexChanged
        LoadDataView()
    End Sub
#End Region

#End Region

#Region "Event Handler"

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim Child As New frmProductContent
        Child.MdiParent = Me.MdiParent
        If cboVersion.SelectedIndex < 0 Then
            ToolStripStatusLabel1.Text = "Please select Version"
            cboVersion.Focus()
            Return
        End If
        ' The version number is the index plus one, so "1" maps to 1 and "2" maps to 2.
        Child.ShowAdd(SelectedLanguage, Me.cboVersion.SelectedIndex + 1)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs for both the Select button and a grid double-click.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgProductContent.DoubleClick
        If Me.dgProductContent.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim Child As New frmProductContent
        Child.MdiParent = Me.MdiParent

        ' The bound row object is wrapped so the child edits that row's data.
        Child.ShowEdit(New VirtualProductContent(Me.dgProductContent.CurrentRow.DataBoundItem))

    End Sub

#End Region

End Class
