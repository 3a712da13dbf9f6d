' Lets the user browse locations by country and city and open one for editing. ShowLocaiton fills
' the country combo, and its first selection cascades through the city combo's handler into
' _LocationList and the grid. The handlers map combo indices back to theSystem.Countries and each
' country's Cities by position, so both combos must keep collection order. A selected row, chosen
' by button or double-click, is handed to frmLocation.
Imports WebContentLib
Imports ValbeRel

Public Class frmSelectLocation

    ''' <summary>
    ''' Starts empty and is later replaced by the Locations list of the chosen city or country, not
    ''' copied into.
    ''' </summary>
    Private _LocationList As New ArrayList

#Region "   Main    "
    Friend Sub ShowLocaiton()
        Try
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Purpose : Form controling
    ''' </summary>
    Private Sub LoadForm()
        ' Selecting the first country already fills the cities and the grid through the change
        ' handlers, so LoadDataView then rebinds the same list.
        Call LoadCountry()
        Call LoadDataView()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Purpose : Set Country Information
    ''' </summary>
    Private Sub LoadCountry()
        Dim theCountry As Country
        cboCountry.Items.Clear()
        For Each theCountry In theSystem.Countries
            cboCountry.Items.Add(theCountry.CountryName)
        Next
        If cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Purpose : User Event
    ''' </summary>
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            LoadCity()
        End If
    End Sub

    ''' <summary>
    ''' Purpose :Set City Information
    ''' </summary>
    Private Sub LoadCity()
        Dim theCountry As Country
        Dim theCity As City

        ' Countries were added in collection order, so the combo index is also the country index.
        theCountry = theSystem.Countries(cboCountry.SelectedIndex)
        cboCity.Items.Clear()
        ' This entry sits at index 0, which shifts every city one place down in the combo.
        cboCity.Items.Add("-- View All --")
        For Each theCity In theCountry.Cities
            cboCity.Items.Add(theCity.CityName)
        Next
        cboCity.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Purpose : User event
    ''' </summary>
    Private Sub cboCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        Dim theCountry As Country
        Dim theCity As City
        ' Index 0 shows all of the country's locations; otherwise, for example, index 3 picks
        ' Cities(2).
        If cboCity.SelectedIndex > 0 Then
            theCountry = theSystem.Countries(cboCountry.SelectedIndex)
            theCity = theCountry.Cities(cboCity.SelectedIndex - 1)
            Me._LocationList = theCity.Locations
            LoadDataView()
        Else
            theCountry = theSystem.Countries(cboCountry.SelectedIndex)
            Me._LocationList = theCountry.Locations
            LoadDataView()
        End If
    End Sub

    ''' <summary>
    ''' Purpose : Load Data View
    ''' </summary>
    Private Sub LoadDataView()
        BindingSource1.DataSource = _LocationList
        dgLocation.DataSource = _LocationList
        ToolStripStatusLabel1.Text = "No of Location:" & _LocationList.Count
    End Sub

    ''' <summary>
    ''' Purpose : Close this form
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Purpose : Call Locaiton form
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocation.DoubleClick
        ' Both the button and a grid double-click land here, and nothing opens when there is no
        ' current row.
        If dgLocation.CurrentRow Is Nothing Then : Exit Sub : End If

        Dim LocationDetails As New frmLocation()
        LocationDetails.MdiParent = Me.MdiParent
        ' DataBoundItem is the element of _LocationList behind the selected row.
        LocationDetails.ShowEdit(dgLocation.CurrentRow.DataBoundItem)

    End Sub

#End Region


End Class
