' Lets the user browse location content records, filtered by a country, city and location cascade
' plus a language and a web domain, and then open a record for editing or start adding one.
' Loading fills the country, language and web domain lists and selects the first entry of each;
' selecting a country rebuilds the city list, and selecting a city rebuilds the location list.
' Each filter change ends in LoadDataView, which asks the narrowest selected level (location, else
' city, else country) for its contents and binds the returned DataView to the grid. The city,
' location, language and web domain handlers are attached in code rather than by Handles clauses.
Imports WebContentLib

Public Class frmSelectLocationContent
    ''' <summary>
    ''' Holds the DataView from the latest GetAllLocationContents call; LoadDataView replaces it on
    ''' every refresh.
    ''' </summary>
    Private theView As DataView

    ''' <summary>
    ''' The combo index maps straight to theSystem.Countries because LoadCountry adds one item per
    ''' country in list order; with nothing selected the property returns Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex > -1 Then
                Return theSystem.Countries(cboCountry.SelectedIndex)
            End If


        End Get
    End Property

    ''' <summary>
    ''' Index 0 is the "-- View All --" entry, so it yields Nothing and the real index is shifted by
    ''' one: for example, SelectedIndex 3 gives Cities(2).
    ''' </summary>
    Private ReadOnly Property SelectedCity() As City
        Get
            If cboCity.SelectedIndex > 0 AndAlso Not SelectedCountry Is Nothing Then
                Return SelectedCountry.Cities(cboCity.SelectedIndex - 1)
            End If
        End Get

    End Property
    ''' <summary>
    ''' Uses the same one-place shift as SelectedCity, because of the "- View All -" entry; Nothing
    ''' means all locations of the city.
    ''' </summary>
    Private ReadOnly Property SelectedLocation() As Location
        Get
            If cboLocation.SelectedIndex > 0 AndAlso Not SelectedCity Is Nothing Then
                Return SelectedCity.Locations(cboLocation.SelectedIndex - 1)
            End If
        End Get

    End Property
    ''' <summary>
    ''' One combo item per language, in list order, so the index is used unshifted.
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex > -1 Then
                Return theSystem.LanguageList(cboLanguage.SelectedIndex)
            End If

        End Get

    End Property

    ''' <summary>
    ''' One combo item per web domain, in list order, so the index is used unshifted.
    ''' </summary>
    Private ReadOnly Property SelectedWebDomain() As WebDomain
        Get
            If cboWebDomain.SelectedIndex > -1 Then
                Return theSystem.WebDomainList(cboWebDomain.SelectedIndex)
            End If

        End Get

    End Property
    ''' <summary>
    ''' Shows the wait cursor on this form and on the MDI parent during loading; the Finally block
    ''' restores both cursors even if loading throws.
    ''' </summary>
    Friend Sub ShowLocaitonContent()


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

        ' Selecting the first country fires cboCountry_SelectedIndexChanged, so the city list is
        ' filled before the first LoadDataView.
        LoadCountry()
        LoadLanguage()
        LoadWebDomain()

        LoadDataView()
        Me.Show()

        ' Attached after the defaults are set and the view is loaded, so selecting index 0 during
        ' loading does not cause extra refreshes.
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf cboWebDomain_SelectedIndexChanged

    End Sub


    Private Sub LoadCountry()
        Dim c As Country


        For Each c In theSystem.Countries
            cboCountry.Items.Add(c.CountryName)
        Next


        If cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0

        End If


    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        ' Skips the -1 index that the combo reports when it has no selection.
        If cboCountry.SelectedIndex < 0 Then Exit Sub
        LoadCity()

    End Sub
    Private Sub LoadCity()

        Dim cou As Country = theSystem.Countries(cboCountry.SelectedIndex)
        Dim cit As City

        cboCity.Items.Clear()
        ' This placeholder sits at index 0, which is why SelectedCity subtracts one.
        cboCity.Items.Add("-- View All --")

        For Each cit In cou.Cities
            cboCity.Items.Add(cit.CityName)
        Next
        If cboCity.Items.Count > 0 Then
            cboCity.SelectedIndex = 0
        End If

        ' Attached after the default selection, so on the first fill setting index 0 does not run
        ' LoadLocations.
        AddHandler cboCity.SelectedIndexChanged, AddressOf cboCity_SelectedIndexChanged

    End Sub
    Private Sub cboCity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        LoadLocations()
    End Sub

    Private Sub LoadLocations()
        Dim loc As Location

        cboLocation.Items.Clear()
        ' The location list is disabled when no city is chosen or the city has no locations.
        cboLocation.Enabled = Not (SelectedCity Is Nothing OrElse SelectedCity.Locations.Count = 0)
        ' With "View All" cities selected, the grid shows the whole country and no location list
        ' is built.
        If SelectedCity Is Nothing Then
            LoadDataView()
            Exit Sub
        End If

        cboLocation.Items.Add("- View All -")

        For Each loc In SelectedCity.Locations
            cboLocation.Items.Add(loc.LocationName)
        Next
        AddHandler cboLocation.SelectedIndexChanged, AddressOf cboLocation_SelectedIndexChanged
        If cboLocation.Items.Count > 0 Then
            ' Selecting the placeholder fires cboLocation_SelectedIndexChanged, which shows every
            ' location of the city.
            cboLocation.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub
    Private Sub LoadLanguage()

        Dim l As Language

        cboLanguage.Items.Clear()

        For Each l In theSystem.LanguageList
            cboLanguage.Items.Add(l.Description)
        Next

        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
        End If


    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboLanguage.SelectedIndex < 0 Then Exit Sub

        LoadDataView()

    End Sub

    Private Sub LoadWebDomain()

        Dim wd As WebDomain

        cboWebDomain.Items.Clear()

        For Each wd In theSystem.WebDomainList
            cboWebDomain.Items.Add(wd.Description)
        Next

        If cboWebDomain.Items.Count > 0 Then
            cboWebDomain.SelectedIndex = 0
        End If


    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboWebDomain.SelectedIndex < 0 Then Exit Sub

        LoadDataView()

    End Sub


    Private Sub LoadDataView()
        ' The narrowest selection wins: for example, a chosen city with location index 0 loads the
        ' city's contents.
        If SelectedCity Is Nothing Then
            theView = SelectedCountry.GetAllLocationContents(SelectedLanguage, SelectedWebDomain.DomainCode)
        ElseIf SelectedLocation Is Nothing Then
            theView = SelectedCity.GetAllLocationContents(SelectedLanguage, SelectedWebDomain.DomainCode)
        Else
            theView = SelectedLocation.GetAllLocationContents(SelectedLanguage, SelectedWebDomain.DomainCode)


        End If
        ' Add is enabled only when a specific location is selected and it has no content yet for
        ' the chosen language and domain.
        btnAdd.Enabled = Not (SelectedLocation Is Nothing OrElse Not SelectedLocation.GetLocationContent(SelectedLanguage, SelectedWebDomain.DomainCode) Is Nothing)

        bsLocationContent.Filter = theView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsLocationContent.DataSource = theView
        dgLocation.DataSource = bsLocationContent
        ' The count comes from the view, so it reflects any row filter on it.
        ToolStripStatusLabel1.Text = "No of Location Content:" & theView.Count

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
        ' Disposes the form after closing so that its controls are released.
        Me.Dispose()


    End Sub

    ''' <summary>
    ''' Double-clicking a grid row opens the same edit form as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocation.DoubleClick

        If dgLocation.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim frm As New frmLocationContent
        frm.MdiParent = Me.MdiParent
        ' Builds the LocationContent from the data row bound to the current grid row.
        frm.ShowEdit(New LocationContent(dgLocation.CurrentRow.DataBoundItem))


    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Not ValidateEntry() Then Exit Sub

        Dim frm As New frmLocationContent
        frm.MdiParent = Me.MdiParent
        ' Opens the add form with the current location, language and web domain preset.
        frm.ShowAdd(SelectedLocation, SelectedLanguage, SelectedWebDomain)
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Rejects an add when content already exists for this location, language and domain; the
        ' matching status message is shown and focus is moved.
        If Not SelectedLocation.GetLocationContent(SelectedLanguage, SelectedWebDomain.DomainCode) Is Nothing Then
            ToolStripStatusLabel1.Text = "The content data already exits in the system"
            cboLocation.Focus()
            Return False

        End If

        If SelectedLocation Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Location"
            cboLocation.Focus()


            Return False
        End If

        If SelectedLocation Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Language"
            cboLanguage.Focus()


            Return False
        End If
        Return True

    End Function


End Class
