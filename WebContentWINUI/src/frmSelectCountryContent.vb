' Lists country content records in a grid, filtered by a country combo box (which starts with a
' view-all entry) and a language combo box. ShowCountryContent is the entry point: it fills both
' combos, then builds a DataView from either the whole system or the selected country, binds it
' through the BindingSource, and shows the form. Changing either combo rebuilds the view.
' Selecting or double-clicking a row opens that content in a new MDI child form.
Imports WebContentLib

Public Class frmSelectCountryContent
    Private theView As DataView

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex > -1 Then
                ' The combo holds languages in LanguageList order, so the index maps straight to
                ' the list; with nothing selected the property returns Nothing.
                Return theSystem.LanguageList(cboLanguage.SelectedIndex)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedCountry() As Country
        Get
            ' Item 0 is the view-all entry, so index 3 maps to Countries(2); index 0 or no
            ' selection yields Nothing, which LoadDataView treats as all countries.
            If cboCountry.SelectedIndex > 0 Then
                Return theSystem.Countries(cboCountry.SelectedIndex - 1)
            End If
        End Get
    End Property

    Friend Sub ShowCountryContent()
        ' The Finally block restores both cursors even if loading throws.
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
        Me.ToolStripStatusLabel1.Text = String.Empty
        ' Both combos must be filled before LoadDataView, since it reads their selections.
        LoadCountry()
        LoadLanguage()
        LoadDataView()

        Me.Show()
    End Sub

    Private Sub LoadDataView()
        If SelectedCountry Is Nothing Then
            theView = theSystem.GetAllCountryContents(SelectedLanguage)
        Else
            theView = SelectedCountry.GetAllCountryContents(SelectedLanguage)
        End If

        bsCountryContent.Filter = theView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsCountryContent.DataSource = theView
        dgCountryContent.DataSource = bsCountryContent

        Me.ToolStripStatusLabel1.Text = "No of Country:" & theView.Count

    End Sub

    Private Sub LoadLanguage()
        Me.cboLanguage.Items.Clear()
        Dim mLanguage As Language
        For Each mLanguage In theSystem.LanguageList
            Me.cboLanguage.Items.Add(mLanguage.Description)
        Next

        If Me.cboLanguage.Items.Count > 0 Then
            Me.cboLanguage.SelectedIndex = 0
        End If

        ' The handler is attached only after the initial selection, so filling the combo does not
        ' trigger an early reload.
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.cboLanguage.SelectedIndex <= -1 Then Exit Sub
        LoadDataView()
    End Sub

    Private Sub LoadCountry()
        Me.cboCountry.Items.Clear()
        Me.cboCountry.Items.Add("- View All - ")
        Dim mCountry As Country
        For Each mCountry In theSystem.Countries
            Me.cboCountry.Items.Add(mCountry.CountryName)
        Next

        If Me.cboCountry.Items.Count > 0 Then
            Me.cboCountry.SelectedIndex = 0
        End If

        ' As with the language combo, attaching after setting index 0 avoids an extra reload.
        AddHandler cboCountry.SelectedIndexChanged, AddressOf cboCountry_SelectedIndexChanged
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.cboCountry.SelectedIndex <= -1 Then Exit Sub
        LoadDataView()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCountryContent.DoubleClick
        If dgCountryContent.CurrentRow Is Nothing Then
            Me.ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
        Else
            Dim myform As New frmCountryContent
            myform.MdiParent = Me.MdiParent
            ' With a DataView source, the row's bound item is its DataRowView, which is wrapped in
            ' a CountryContent for the new MDI child.
            myform.ShowCountry(New CountryContent(dgCountryContent.CurrentRow.DataBoundItem))
        End If

    End Sub
End Class
