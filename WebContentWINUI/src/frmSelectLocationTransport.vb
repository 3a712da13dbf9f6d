' Lets the user narrow location transport content by transport type, country, city, location and
' language, shows the matching rows in a grid, and opens frmLocationTransportContent to add or
' edit an entry. The combo boxes are filled from theSystem. Choosing a country refills the cities,
' choosing a city refills the locations, and changes to transport, location or language rebuild
' the grid through LoadDataView. The Selected properties turn combo indices back into list items.
' The transport and location combos carry a "- View All -" entry at index 0, which shifts every
' real item up by one.
Imports WebContentLib
Public Class frmSelectLocationTransport
    Private LocationTransportDataView As DataView

#Region "Read Only Properties"

    Private ReadOnly Property SelectedTransport() As Transport
        Get
            ' Index 0 is "- View All -", so combo index n maps to list item n-1; for example,
            ' index 3 gives TransportList item 2. View All and no selection both return Nothing.
            If cboTransportType.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.TransportList.Item(cboTransportType.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex <= -1 Then Return Nothing
            Return theSystem.Countries(cboCountry.SelectedIndex)
        End Get
    End Property

    Private ReadOnly Property SelectedCity() As City
        Get
            If cboCity.SelectedIndex <= -1 Then Return Nothing
            ' Relies on SelectedCountry being set, because cboCity is filled only from the
            ' selected country's Cities, so its indices line up with that list.
            Return SelectedCountry.Cities(cboCity.SelectedIndex)
        End Get
    End Property

    Private ReadOnly Property SelectedLocation() As Location
        Get
            If cboLocation.SelectedIndex <= 0 Then Return Nothing
            ' Uses the same one-step offset as SelectedTransport, over the selected city's
            ' Locations.
            Return SelectedCity.Locations(cboLocation.SelectedIndex - 1)
        End Get
    End Property

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex <= -1 Then Return Nothing
            Return theSystem.LanguageList.Item(cboLanguage.SelectedIndex)
        End Get
    End Property

#End Region

#Region "Form Events"

    ''' <summary>
    ''' Entry point for showing the form; MdiParent must already be assigned. Finally restores both
    ''' cursors even if loading throws.
    ''' </summary>
    Friend Sub ShowLocationTransContent()
        Try
            MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            ' Begine loading the form 
            LoadForm()
        Finally
            MdiParent.Cursor = Cursors.Default ' Get the form back to default cursor
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    Private Sub LoadForm()
        StatusStrip1.Text = String.Empty
        ' Order matters. Selecting the first country in LoadCountry fires
        ' cboCountry_SelectedIndexChanged, which runs LoadCity, then LoadLocation, then
        ' LoadDataView. By that point the transport and language combos are already filled, so the
        ' Selected properties can resolve.
        LoadTransportType()
        LoadLanguage()
        LoadCountry()
        ' Attached only after LoadLanguage, so its initial selection does not run LoadDataView
        ' before any country or city is loaded.
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
        Me.Show()
    End Sub

#End Region

#Region "Combo Box Event"

#Region "Transport Combo"

    Private Sub LoadTransportType()
        cboTransportType.Items.Clear()
        cboTransportType.Items.Add("- View All -")

        'Add each Transport in the System
        For Each m_Transport As Transport In theSystem.TransportList
            cboTransportType.Items.Add(m_Transport.Description)
        Next

        ' Set the first item is selected 
        cboTransportType.SelectedIndex = 0
        ' Attached after the initial selection, so setting index 0 does not trigger a premature
        ' LoadDataView.
        AddHandler cboTransportType.SelectedIndexChanged, AddressOf cboTransportType_SelectedIndexChanged
    End Sub

    Private Sub cboTransportType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

#End Region

#Region "Language combobox"

    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()

        'Add each Language in the System
        For Each m_Language As Language In theSystem.LanguageList
            cboLanguage.Items.Add(m_Language.Description)
        Next

        ' Set the first item is selected 

        If cboLanguage.Items.Count > 0 Then cboLanguage.SelectedIndex = 0

    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clearing the items resets the index to -1, which is ignored here.
        If cboLanguage.SelectedIndex <= -1 Then Exit Sub

        LoadDataView()
    End Sub

#End Region

#Region "Country combobox"

    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        'Add each Country in the System
        For Each m_Country As Country In theSystem.Countries
            cboCountry.Items.Add(m_Country.CountryName)
        Next

        ' Set the first item is selected 
        If cboCountry.Items.Count > 0 Then cboCountry.SelectedIndex = 0

    End Sub

    ' When user select an new Country
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex <= -1 Then Exit Sub

        LoadCity()

    End Sub

#End Region

#Region "City Combobox"

    Private Sub LoadCity()
        cboCity.Items.Clear()

        ' With no country selected the city list stays empty and nothing further is loaded.
        If SelectedCountry Is Nothing Then Exit Sub

        'Add each city to Items Collection
        For Each m_City As City In SelectedCountry.Cities
            cboCity.Items.Add(m_City.CityName)
        Next

        ' Set first city is selected
        If cboCity.Items.Count > 0 Then
            ' Clear left the index at -1, so setting 0 always changes it and fires
            ' cboCity_SelectedIndexChanged, which loads the locations.
            cboCity.SelectedIndex = 0
        Else
            ' A country with no cities still goes through LoadLocation, so the grid is refreshed
            ' with no data instead of keeping the previous city's rows.
            LoadLocation()
        End If

    End Sub

    ' When user select a new city they need to refresh the locations drop down box
    Private Sub cboCity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged

        If cboCity.SelectedIndex <= -1 Then Exit Sub

        LoadLocation()

    End Sub

#End Region

#Region "Location combo"

    Private Sub LoadLocation()

        cboLocation.Items.Clear()
        If SelectedCity Is Nothing Then
            ' Shows an empty grid with a count of 0 when no city is selected.
            LoadDataView()
            Exit Sub
        End If

        cboLocation.Items.Add("- View All -")
        For Each m_Location As Location In SelectedCity.Locations
            cboLocation.Items.Add(m_Location.LocationName)
        Next

        ' Fires cboLocation_SelectedIndexChanged, which loads the grid for "- View All -"
        ' locations.
        cboLocation.SelectedIndex = 0

    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        If cboLocation.SelectedIndex <= -1 Then Exit Sub

        LoadDataView()
    End Sub
#End Region

#End Region

#Region "Load DataView"

    ''' <summary>
    ''' Picks the query from the transport and location selections. A null SelectedTransport or
    ''' SelectedLocation means View All, which widens the query to all transports or to the whole
    ''' city. For example, with transport View All and location index 2, the rows come from the
    ''' second location's GetAllTransportContents for the chosen language. With no city the view
    ''' stays Nothing.
    ''' </summary>
    Private Sub LoadDataView()

        LocationTransportDataView = Nothing

        If SelectedTransport Is Nothing Then
            If SelectedLocation Is Nothing Then
                If Not SelectedCity Is Nothing Then
                    LocationTransportDataView = SelectedCity.GetAllTransportContents(SelectedLanguage)
                End If
            Else
                LocationTransportDataView = SelectedLocation.GetAllTransportContents(SelectedLanguage)
            End If
        Else
            If SelectedLocation Is Nothing Then
                If Not SelectedCity Is Nothing Then
                    LocationTransportDataView = SelectedCity.GetAllTransportContents(SelectedTransport, SelectedLanguage)
                End If
            Else
                LocationTransportDataView = SelectedLocation.GetAllTransportContents(SelectedTransport, SelectedLanguage)
            End If
        End If

        ' Add is offered only for a specific transport, location and language that have no content
        ' yet. That branch reads the view built by SelectedLocation.GetAllTransportContents in the
        ' last Else above.
        If SelectedTransport Is Nothing OrElse SelectedLocation Is Nothing OrElse SelectedLanguage Is Nothing Then
            btnAdd.Enabled = False
        ElseIf LocationTransportDataView.Count = 0 Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If

        If LocationTransportDataView IsNot Nothing Then bsLocationTransportContent.Filter = LocationTransportDataView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsLocationTransportContent.DataSource = LocationTransportDataView

        ' Rebinding the grid to the BindingSource each time makes it pick up the new DataSource.
        dgLocationTransContent.DataSource = bsLocationTransportContent
        If LocationTransportDataView Is Nothing Then
            ToolStripStatusLabel1.Text = "No of Location Transport:0"
        Else
            ToolStripStatusLabel1.Text = "No of Location Transport:" & LocationTransportDataView.Count
        End If

    End Sub

#End Region

#Region "Validate Event"

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Repeats the selection checks so that the status text names the missing field and focus
        ' moves to its combo.
        If ValidateEntry() Then
            Dim m_frmLocationTransportContent As New frmLocationTransportContent
            m_frmLocationTransportContent.MdiParent = Me.MdiParent
            m_frmLocationTransportContent.ShowAdd(SelectedTransport, SelectedLocation, SelectedLanguage)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Dispose follows Close because a new instance of this form is shown each time.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A double-click on the grid does the same thing as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocationTransContent.DoubleClick
        If dgLocationTransContent.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
        Else
            Dim m_frmLocationtransportContent As New frmLocationTransportContent
            m_frmLocationtransportContent.MdiParent = Me.MdiParent
            ' The bound item of a row from the DataView is passed to LocationTransportContent to
            ' build the entry to edit.
            m_frmLocationtransportContent.ShowEdit(New LocationTransportContent(dgLocationTransContent.CurrentRow.DataBoundItem))
        End If

    End Sub

    ''' <summary>
    ''' Checks transport, then location, then language. Only the first missing one is reported and
    ''' focused.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If SelectedTransport Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Transport"
            cboTransportType.Focus()
            Return False 'terminates function
        ElseIf SelectedLocation Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Location"
            cboLocation.Focus()
            Return False
        ElseIf SelectedLanguage Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Language"
            cboLanguage.Focus()
            Return False
        End If
        Return True
    End Function

#End Region

End Class
