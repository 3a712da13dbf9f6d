' Lets the user pick a web domain and a language from two combo boxes, lists the matching
' country-on-domain rows in a grid, and opens a detail form for the chosen row.
' ShowCountryOnDomain opens it by filling the languages, then the domains, then loading the grid.
' Each selection-change handler is attached only after its combo is filled and preselected, so
' filling does not reload the grid, but any later change does.
Imports WebContentLib

Public Class frmSelectCountryOnDomain
    Dim theDataView As DataView

    ''' <summary>
    ''' The combo index maps straight into theSystem.WebDomainList, so the items must stay in that
    ''' list's order, as LoadWebDomain adds them.
    ''' </summary>
    Private ReadOnly Property SelectedDomain() As WebDomain
        Get
            If cboWebDomain.SelectedIndex > -1 Then
                Return theSystem.WebDomainList(cboWebDomain.SelectedIndex)
            Else
                Return Nothing
            End If

        End Get
    End Property


    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If Me.cboLanguage.SelectedIndex > -1 Then
                Return theSystem.LanguageList(Me.cboLanguage.SelectedIndex)
            Else
                Return Nothing
            End If

        End Get
    End Property
    Friend Sub ShowCountryOnDomain()
        Try
            Me.StatusStrip1.Text = String.Empty

            Call LoadLanguage()
            Call LoadWebDomain()

            Call LoadDataView()

            Me.Show()

        Finally
            ' Runs even if loading throws, and needs the caller to have set MdiParent before this
            ' call.
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub LoadWebDomain()

        Me.cboWebDomain.Items.Clear()

        Dim IndexOfCurrentDomain As Integer = -1
        Dim i As Integer

        For Each theChildWebDomain As WebDomain In theSystem.WebDomainList
            Me.cboWebDomain.Items.Add(theChildWebDomain.Description)

            ' For example, if the current domain is third in the list, i is 2 and that entry is
            ' preselected; with no match the first entry is selected.
            If theSystem.CurrentDomain.DomainCode = theChildWebDomain.DomainCode Then
                IndexOfCurrentDomain = i
            End If
            i = i + 1
        Next

        If IndexOfCurrentDomain > -1 Then
            Me.cboWebDomain.SelectedIndex = IndexOfCurrentDomain
        ElseIf Me.cboWebDomain.Items.Count > 0 Then
            Me.cboWebDomain.SelectedIndex = 0
        End If

        AddHandler Me.cboWebDomain.SelectedIndexChanged, AddressOf Me.cboWebDomain_SelectedIndexChanged

    End Sub


    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call LoadDataView()
    End Sub

    Private Sub LoadLanguage()

        Me.cboLanguage.Items.Clear()

        For Each theLanguage As Language In theSystem.LanguageList
            Me.cboLanguage.Items.Add(theLanguage.Description)
        Next

        If Me.cboLanguage.Items.Count > 0 Then
            Me.cboLanguage.SelectedIndex = 0
        End If

        AddHandler Me.cboLanguage.SelectedIndexChanged, AddressOf Me.cboLanguage_SelectedIndexChanged

    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call LoadDataView()
    End Sub

    Private Sub LoadDataView()
        ' An empty combo leaves its index at -1, and then nothing loads and the grid keeps its
        ' previous source.
        If Me.SelectedLanguage Is Nothing OrElse Me.SelectedDomain Is Nothing Then
            Exit Sub
        End If

        theDataView = theSystem.GetCountryOnDomainList(Me.SelectedDomain, Me.SelectedLanguage)
        Me.bsCountryOnDomain.Filter = theDataView.RowFilter ' Mono's BindingSource would clear the view's filter
        Me.bsCountryOnDomain.DataSource = theDataView
        Me.dgCountryOnDomain.DataSource = Me.bsCountryOnDomain
        ' Counts the rows visible through the view's filter.
        ToolStripStatusLabel1.Text = "No of Data:" & theDataView.Count

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Call Me.Close()
        Call Me.Dispose()
    End Sub

    ''' <summary>
    ''' Serves both the button and a grid double-click; the row's bound item is wrapped in a
    ''' CountryOnDomain for a detail form that shares this form's MDI parent.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgCountryOnDomain.DoubleClick
        If Me.dgCountryOnDomain.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If

        Dim frm As New frmCountryOnDomain
        frm.MdiParent = Me.MdiParent
        frm.ShowCountryOnDomain(New CountryOnDomain(Me.dgCountryOnDomain.CurrentRow.DataBoundItem))
    End Sub
End Class
