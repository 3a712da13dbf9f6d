' Lets the user pick a language, country and city, then lists the matching city content in a grid
' through a BindingSource. ShowCityContent fills the language and country combos, builds the
' DataView and shows the form. Selecting a country refills the city combo. Changing the language
' or city rebuilds the view. The Select button or a grid double-click opens the current row in
' frmCityContent. The Selected properties map combo positions directly onto list positions, so
' each combo must be filled in the same order as its list.
Imports WebContentLib

Public Class frmSelectCityContent

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex > -1 Then
                Return theSystem.LanguageList.Item(cboLanguage.SelectedIndex)
            End If
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex > -1 Then
                Return theSystem.Countries.Item(cboCountry.SelectedIndex)
            End If
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property SelectedCity() As City
        Get
            ' City position 0 is the "- View All -" entry, so it yields Nothing, and every other
            ' position is shifted by one: position 3 gives the city at list position 2.
            If cboCity.SelectedIndex > 0 Then
                Return SelectedCountry.Cities.Item(cboCity.SelectedIndex - 1)
            End If
            Return Nothing
        End Get
    End Property

    Private theView As DataView
    ''' <summary>
    ''' Callers must set MdiParent first, since its cursor is changed here; Finally restores both
    ''' cursors even if loading throws.
    ''' </summary>
    Friend Sub ShowCityContent()

        Try
            MdiParent.Cursor = Cursors.WaitCursor
            Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            MdiParent.Cursor = Cursors.Default
            Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub LoadForm()

        ToolStripStatusLabel1.Text = String.Empty

        ' Order matters: the language is selected first. Selecting the first country raises
        ' cboCountry_SelectedIndexChanged, which fills the cities before LoadDataView reads
        ' SelectedCity.
        LoadLanguage()
        LoadCountry()
        LoadDataView()

        Show()

    End Sub

    Private Sub LoadDataView()
        ' With "- View All -" selected, the view covers every city of the selected country.
        If SelectedCity Is Nothing Then
            theView = SelectedCountry.GetAllCityContents(SelectedLanguage)
        Else
            theView = SelectedCity.GetAllCityContents(SelectedLanguage)
        End If
        bsCountryContent.Filter = theView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsCountryContent.DataSource = theView

        dgCityContent.DataSource = bsCountryContent
        ToolStripStatusLabel1.Text = "No of City Content Data:" & theView.Count
    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        For Each aCountry As Country In theSystem.Countries
            cboCountry.Items.Add(aCountry.CountryName)
        Next
        If cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged

        If cboCountry.SelectedIndex > -1 Then
            LoadCity()
        End If

    End Sub
    Private Sub LoadCity()
        cboCity.Items.Clear()
        If SelectedCountry Is Nothing Then Return
        cboCity.Items.Add("- View All - ")
        For Each aCity As City In SelectedCountry.Cities
            cboCity.Items.Add(aCity.CityName)
        Next
        ' On the first fill, the city handler is not yet attached, so this selection does not load
        ' the view early. On later country changes it is attached, so resetting to "- View All -"
        ' refreshes the grid. Removing before adding keeps a single subscription.
        cboCity.SelectedIndex = 0

        RemoveHandler cboCity.SelectedIndexChanged, AddressOf cboCity_SelectedIndexChanged
        AddHandler cboCity.SelectedIndexChanged, AddressOf cboCity_SelectedIndexChanged
    End Sub

    Private Sub cboCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cboCity.SelectedIndex > -1 Then
            LoadDataView()
        End If
    End Sub
    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        For Each aLanguage As Language In theSystem.LanguageList
            cboLanguage.Items.Add(aLanguage.Description)
        Next
        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
        End If
        ' Attached after the initial selection so that choosing the first language does not build
        ' a view before the countries are loaded.
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If cboLanguage.SelectedIndex > -1 Then
            LoadDataView()
        End If

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgCityContent.DoubleClick, btnSelect.Click
        ' CurrentRow is Nothing when the grid has no rows.
        If dgCityContent.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Return
        End If

        With New frmCityContent
            .MdiParent = MdiParent
            ' The row's DataBoundItem from the current view seeds the new CityContent, and the
            ' detail form shares this form's MDI parent.
            .ShowCityContent(New CityContent(dgCityContent.CurrentRow.DataBoundItem))
        End With


    End Sub

End Class
