' Lets the user pick a web domain and a language, lists the matching city-on-domain rows in a
' grid, and opens the chosen row in a detail form. ShowCityOnDomain fills both combo boxes, builds
' the first view and shows the form. Each combo's selection-changed handler is attached only after
' that combo is filled and selected, so filling does not trigger refreshes. Both combos index
' straight into theSystem's lists, so combo item order must match list order.
Imports WebContentLib
Public Class frmSelectCityOnDomain
    Dim theDataView As DataView

    Private ReadOnly Property SelectedDomain() As WebDomain
        Get
            ' Combo positions map one-to-one to WebDomainList positions because LoadWebDomain adds
            ' one item per domain in list order.
            If cboWebDomain.SelectedIndex > -1 Then
                Return theSystem.WebDomainList(cboWebDomain.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex > -1 Then
                Return theSystem.LanguageList(cboLanguage.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private Sub Updatedataview()

        ' With no language selected the grid keeps whatever source it already had.
        If SelectedLanguage Is Nothing Then Exit Sub

        theDataView = theSystem.GetCountryOnDomainList(Me.SelectedDomain, SelectedLanguage)
        If SelectedDomain Is Nothing Then Exit Sub

        theDataView = theSystem.GetCityOnDomainList(Me.SelectedDomain, SelectedLanguage)

        bsCityOnDomain.Filter = theDataView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsCityOnDomain.DataSource = theDataView
        dgCityOnDomain.DataSource = bsCityOnDomain
        ' The count reflects the view after its row filter is applied.
        ToolStripStatusLabel1.Text = "No of Data:" & theDataView.Count

    End Sub

    Friend Sub ShowCityOnDomain()
        Try
            StatusStrip1.Text = String.Empty
            LoadLanguage()
            Me.LoadWebDomain()
            Updatedataview()
            Me.Show()
        Finally
            ' Runs even if loading throws, and requires the caller to have set MdiParent
            ' beforehand.
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Updatedataview()
    End Sub
    Private Sub LoadWebDomain()
        Dim dom As WebDomain
        Dim i As Integer
        Dim idx As Integer
        cboWebDomain.Items.Clear()
        ' idx stays -1 when no domain code matches CurrentDomain; with codes A, B, C and current
        ' B, idx ends at 1.
        idx = -1
        For Each dom In theSystem.WebDomainList
            cboWebDomain.Items.Add(dom.Description)
            If theSystem.CurrentDomain.DomainCode = dom.DomainCode Then
                idx = i
            End If
            i += 1
        Next
        If idx > -1 Then
            cboWebDomain.SelectedIndex = idx
        ElseIf cboWebDomain.Items.Count > 0 Then
            cboWebDomain.SelectedIndex = 0
        End If
        ' ShowCityOnDomain calls Updatedataview once itself, so the initial selection needs no
        ' event.
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf cboWebDomain_SelectedIndexChanged
    End Sub
    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Updatedataview()
    End Sub
    Private Sub LoadLanguage()
        Dim lang As Language
        cboLanguage.Items.Clear()

        For Each lang In theSystem.LanguageList
            cboLanguage.Items.Add(lang.Description)

        Next
        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
        End If
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCityOnDomain.DoubleClick

        ' Shared by the Select button and a grid double-click, both of which need a current row.
        If dgCityOnDomain.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim frmcl As New frmCityOnDomain
        frmcl.MdiParent = Me.MdiParent

        ' The row's bound item from the view is wrapped and handed to a new detail form; this list
        ' form stays open.
        Dim ctx As New CityOnDomain(dgCityOnDomain.CurrentRow.DataBoundItem)
        frmcl.ShowCityOnDomain(ctx)

    End Sub
End Class
