' Lets the user browse, add, edit and delete facility content for one location, filtered by
' facility type and language. The country, city and location combo boxes cascade: selecting an
' item in one reloads the next. Choosing a location, facility type or language refreshes the grid
' through UpdateDataView. The Selected properties turn combo indexes back into objects in
' theSystem's lists, so each combo must be filled in the same order as its source collection.
Imports WebContentLib

Public Class frmSelectLocationFacility

    Private ReadOnly Property SelectedFacilityType() As FacilityType
        Get
            ' Index 0 is the "- View All -" entry, so positions are shifted by one. For example,
            ' index 3 maps to FacilityTypeList(2), and index 0 returns Nothing, which means no
            ' specific type.
            If cboFacilityType.SelectedIndex > 0 Then
                Return CType(theSystem.FacilityTypeList(cboFacilityType.SelectedIndex - 1), FacilityType)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex > -1 Then
                Return CType(theSystem.Countries(cboCountry.SelectedIndex), Country)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedCity() As City
        Get
            If cboCity.SelectedIndex > -1 Then
                ' Resolves through SelectedCountry, because cboCity holds only the current
                ' country's cities, in the order of its Cities collection.
                Return CType(SelectedCountry.Cities(cboCity.SelectedIndex), City)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedLocation() As Location
        Get
            If cboLocation.SelectedIndex > -1 Then
                ' Resolves through SelectedCity in the same way.
                Return CType(SelectedCity.Locations(cboLocation.SelectedIndex), Location)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex > -1 Then
                Return CType(theSystem.LanguageList(cboLanguage.SelectedIndex), Language)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Friend Sub ShowLocationContent()
        Try
            ' Sets the wait cursor on both this form and its MDI parent, so MdiParent must be
            ' assigned before this is called. Finally restores both cursors even if loading
            ' throws.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub LoadForm()
        ' Language is loaded first because UpdateDataView reads SelectedLanguage.LanguageCode, and
        ' the country cascade ends in UpdateDataView.
        LoadLanguage()
        LoadFacilityType()
        ' Selecting the first country raises cboCountry_SelectedIndexChanged, which loads cities
        ' and then locations, and finally fills the grid for the first location.
        LoadCountry()
        StatusStrip1.Text = String.Empty
        ' Attached only after LoadLanguage has set index 0, so that first selection does not
        ' refresh the grid. The other combos use Handles and fire while loading.
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
        Me.Show()
    End Sub
#Region " Facility Type Ojbects "
    Private Sub LoadFacilityType()
        Dim facilityType As FacilityType
        cboFacilityType.Items.Clear()
        cboFacilityType.Items.Add("- View All -")
        For Each facilityType In theSystem.FacilityTypeList
            cboFacilityType.Items.Add(facilityType.Description)
        Next
        If cboFacilityType.Items.Count > 0 Then cboFacilityType.SelectedIndex = 0
    End Sub
    Private Sub cboFacilityType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFacilityType.SelectedIndexChanged
        'now reload the data view
        UpdateDataView()
    End Sub
#End Region
#Region " Country "
    Private Sub LoadCountry()
        Dim country As Country
        cboCountry.Items.Clear()
        For Each country In theSystem.Countries
            cboCountry.Items.Add(country.CountryName)
        Next
        If cboCountry.Items.Count > 0 Then cboCountry.SelectedIndex = 0
    End Sub
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex <= -1 Then Exit Sub
        LoadCity()
    End Sub
#End Region
#Region " City "
    Private Sub LoadCity()
        Dim city As City
        cboCity.Items.Clear()
        ' Locations are cleared too, so a country with no cities leaves no stale locations in the
        ' list.
        cboLocation.Items.Clear()
        If (SelectedCountry Is Nothing) Then Exit Sub
        For Each city In SelectedCountry.Cities
            cboCity.Items.Add(city.CityName)
        Next
        If cboCity.Items.Count > 0 Then cboCity.SelectedIndex = 0
    End Sub
    Private Sub cboCity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        If cboCity.SelectedIndex <= -1 Then Exit Sub
        LoadLocation()
    End Sub
#End Region
#Region " Location "
    Private Sub LoadLocation()
        Dim location As Location
        If SelectedCity Is Nothing Then Exit Sub
        cboLocation.Items.Clear()
        For Each location In SelectedCity.Locations
            cboLocation.Items.Add(location.LocationName)
        Next
        If cboLocation.Items.Count > 0 Then cboLocation.SelectedIndex = 0
    End Sub
    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        If cboLocation.SelectedIndex <= -1 Then Exit Sub
        UpdateDataView()

    End Sub
#End Region
#Region " Language "
    Private Sub LoadLanguage()
        Dim language As Language
        cboLanguage.Items.Clear()
        For Each language In theSystem.LanguageList
            cboLanguage.Items.Add(language.Description)
        Next
        If cboLanguage.Items.Count > 0 Then cboLanguage.SelectedIndex = 0
    End Sub
    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboLanguage.SelectedIndex <= -1 Then Exit Sub
        UpdateDataView()
    End Sub
#End Region
    Private Sub UpdateDataView()
        ' Nothing here means "- View All -", so the location's contents of every type are fetched;
        ' otherwise the overload filtered by FacilityTypeID is used. With no location selected,
        ' the grid keeps its current data source.
        If SelectedFacilityType Is Nothing Then
            If SelectedLocation IsNot Nothing Then
                dgLocationFacilityContent.DataSource = SelectedLocation.GetAllFacilityContents(SelectedLanguage.LanguageCode)
            End If
        Else
            If SelectedLocation IsNot Nothing Then
                dgLocationFacilityContent.DataSource = SelectedLocation.GetAllFacilityContents(SelectedFacilityType.FacilityTypeID, SelectedLanguage.LanguageCode)
            End If
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Adding needs a real facility type, so "- View All -" is refused with a status message.
        If SelectedFacilityType Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Content Type"
            cboFacilityType.Focus()
        Else
            Dim frm As frmLocationFacility = New frmLocationFacility
            frm.MdiParent = Me.MdiParent
            frm.ShowAdd(SelectedFacilityType, SelectedLocation, SelectedLanguage)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If dgLocationFacilityContent.CurrentRow Is Nothing Then
            Exit Sub
        Else
            ' Wraps the row's bound item in a LocationFacilityContent. The prompt defaults to No
            ' (Button2), and the grid is reloaded after a delete so the removed row disappears.
            Dim toDel As LocationFacilityContent = New LocationFacilityContent(dgLocationFacilityContent.CurrentRow.DataBoundItem)
            If System.Windows.Forms.MessageBox.Show("Are you sure you wish to remove this data?", "Delete Content", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'remove the object from DB
                toDel.Delete()
                UpdateDataView()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs for both the Select button and a double-click on the grid, and opens the edit form in
    ''' the same MDI parent.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocationFacilityContent.DoubleClick
        If dgLocationFacilityContent.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
        Else
            Dim frm As frmLocationFacility = New frmLocationFacility
            frm.MdiParent = Me.MdiParent
            frm.ShowEdit(New LocationFacilityContent(dgLocationFacilityContent.CurrentRow.DataBoundItem))
        End If

    End Sub

End Class
