''' <summary>
''' Shows the countries from theSystem.Countries in a grid and opens the selected one in a
''' frmCountry window. Callers use ShowCountryDetails, which sets wait cursors, binds the list
''' through bsCountry to dgCountry, shows the form and restores the cursors in Finally even if
''' loading fails.
''' </summary>
Public Class frmSelectCountry
    Dim CountryList As ArrayList

    Friend Sub ShowCountryDetails()
        Try
            ' MdiParent must be set before this call, since the Finally block reads it too.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        ToolStripStatusLabel1.Text = String.Empty
        CountryList = theSystem.Countries
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        bsCountry.DataSource = CountryList
        dgCountry.DataSource = bsCountry
        ToolStripStatusLabel1.Text = "No of Country:" & bsCountry.Count
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCountry.DoubleClick
        ' Both the button and a grid double-click land here; with no current row or a non-Country
        ' item, only the status text changes.
        If Not dgCountry.CurrentRow Is Nothing AndAlso TypeOf dgCountry.CurrentRow.DataBoundItem Is WebContentLib.Country Then
            Dim frmCountryToShow As New frmCountry
            frmCountryToShow.MdiParent = Me.MdiParent
            frmCountryToShow.ShowCountry(CType(dgCountry.CurrentRow.DataBoundItem, WebContentLib.Country))
        Else
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
        End If
    End Sub
End Class
