' Shows the smart office content for the chosen language and web domain in a grid, and opens
' editor forms to add or edit entries or deletes the current one. ShowSmartOfficeContent fills
' both combo boxes, picks their first items, then builds the view. Changing either combo rebuilds
' the view. Combo items are added in the same order as theSystem's LanguageList and WebDomainList,
' so a selected index maps straight back to its list entry.
Imports WebContentLib
Public Class frmSelectSmartOfficeContent
    Dim SOContentDataView As DataView

    Private ReadOnly Property SelectedLanguage() As Language
        Get
            ' An index of -1 means nothing is chosen, for example when the list is empty, and
            ' Nothing is then passed on as the filter argument.
            If cboLanguage.SelectedIndex > -1 Then
                Return theSystem.LanguageList(cboLanguage.SelectedIndex)
            End If
            Return Nothing
        End Get
    End Property
    Private ReadOnly Property SelectedWebDomain() As WebDomain
        Get
            If cboWebDomain.SelectedIndex > -1 Then
                Return theSystem.WebDomainList(cboWebDomain.SelectedIndex)
            End If
            Return Nothing
        End Get
    End Property
    Friend Sub ShowSmartOfficeContent()
        ToolStripStatusLabel1.Text = String.Empty
        LoadLanguage()
        LoadWebDomain()
        LoadDataView()
        Me.Show()
    End Sub
    Private Sub LoadDataView()
        ' The view is fetched anew on each call, so both combos must already hold their selections
        ' before this runs.
        SOContentDataView = theSystem.GetAllSmartOfficeContents(SelectedLanguage, SelectedWebDomain)
        bsSmartOfficeContent.Filter = SOContentDataView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsSmartOfficeContent.DataSource = SOContentDataView
        dgSmartOfficeContent.DataSource = bsSmartOfficeContent
        ' Count comes from the DataView, so it counts only rows that pass its RowFilter.
        ToolStripStatusLabel1.Text = "No of Data:" & SOContentDataView.Count

    End Sub

    Private Sub LoadWebDomain()
        Dim aWebDomain As WebDomain
        cboWebDomain.Items.Clear()
        For Each aWebDomain In theSystem.WebDomainList
            cboWebDomain.Items.Add(aWebDomain.Description)
        Next
        If cboWebDomain.Items.Count > 0 Then

            cboWebDomain.SelectedIndex = 0
        End If
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf cboWebDomain_SelectedIndexChanged
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWebDomain.SelectedIndexChanged
        ' Clearing the items resets the index to -1 and raises this event, so the guard keeps that
        ' empty state from reloading the grid.
        If cboWebDomain.SelectedIndex <= -1 Then Exit Sub
        LoadDataView()
    End Sub

    Private Sub LoadLanguage()
        Dim aLanguage As Language
        cboLanguage.Items.Clear()
        For Each aLanguage In theSystem.LanguageList
            cboLanguage.Items.Add(aLanguage.Description)
        Next
        If cboLanguage.Items.Count > 0 Then

            ' The handler is attached only after this first selection, so picking index 0 does not
            ' reload the view here; ShowSmartOfficeContent loads it afterwards.
            cboLanguage.SelectedIndex = 0
        End If
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboLanguage.SelectedIndex <= -1 Then Exit Sub
        LoadDataView()
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid does the same as Select, opening the current row's bound item for
    ''' editing.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgSmartOfficeContent.DoubleClick
        If dgSmartOfficeContent.CurrentRow Is Nothing Then Exit Sub
        Dim aForm As New frmSmartOfficeContent
        ' Sharing the MDI parent opens the editor inside the same container window.
        aForm.MdiParent = Me.MdiParent
        aForm.ShowEdit(New SmartOfficeContent((dgSmartOfficeContent.CurrentRow.DataBoundItem)))
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim newfrmSmartOfficeContent As New frmSmartOfficeContent
        newfrmSmartOfficeContent.MdiParent = Me.MdiParent
        newfrmSmartOfficeContent.ShowAdd(SelectedLanguage, SelectedWebDomain)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If dgSmartOfficeContent.CurrentRow Is Nothing Then Exit Sub
        Dim SmartOfficeContent As New SmartOfficeContent(dgSmartOfficeContent.CurrentRow.DataBoundItem)
        ' The default button is No, so pressing Enter does not delete.
        If MessageBox.Show("Are you sure you wish to remove this data?", "Remove Smart Office Content", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            SmartOfficeContent.Delete()

        End If
    End Sub
End Class
