''' <summary>
''' Lists business service content for the chosen language and web domain in a grid, and lets the
''' user open a row for editing, add a new record or delete one. ShowBusinessServiceContent fills
''' both combo boxes, then loads the grid, and later combo changes reload it. The combo indices map
''' straight to positions in theSystem's lists because the combos are filled in list order.
''' </summary>
Public Class frmSelectBusinessServiceContent

	Private theView As DataView

	Private ReadOnly Property SelectedLanguage() As WebContentLib.Language
		Get
			' An index of -1 means nothing is selected, so Nothing is passed on as the language
			' filter.
			If cboLanguage.SelectedIndex > -1 Then
				Return theSystem.LanguageList(cboLanguage.SelectedIndex)
			Else
				Return Nothing
			End If
		End Get
	End Property

	Private ReadOnly Property SelectedWebDomain() As WebContentLib.WebDomain
		Get
			If cboWebDomain.SelectedIndex > -1 Then
				Return theSystem.WebDomainList(cboWebDomain.SelectedIndex)
			Else
				Return Nothing
			End If
		End Get
	End Property

	Friend Sub ShowBusinessServiceContent()
		ToolStripStatusLabel1.Text = String.Empty
		LoadLanguage()
		LoadWebDomain()
		' The data view is loaded once here, after both combos have their first item selected, so
		' both filters are set.
		LoadDataView()
		Me.Show()
	End Sub

	Private Sub LoadDataView()
		theView = theSystem.GetAllBusinessServiceContents(SelectedLanguage, SelectedWebDomain)
		bsBusinessServiceContent.Filter = theView.RowFilter ' Mono's BindingSource would clear the view's filter
		bsBusinessServiceContent.DataSource = theView
		dgBusinessServiceContent.DataSource = bsBusinessServiceContent
		' Count is the number of rows left after the view's row filter is applied.
		ToolStripStatusLabel1.Text = "No of Data:" & theView.Count
	End Sub

	Private Sub LoadLanguage()
		cboLanguage.Items.Clear()
		For Each theLanguage As WebContentLib.Language In theSystem.LanguageList
			cboLanguage.Items.Add(theLanguage.Description)
		Next
		If cboLanguage.Items.Count > 0 Then
			cboLanguage.SelectedIndex = 0
		End If
		' The handler is attached after the initial selection, so setting index 0 does not reload
		' the grid before the web domain combo is filled.
		AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
	End Sub

	Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
		' Clearing the items sets the index to -1, and that case is ignored.
		If cboLanguage.SelectedIndex < 0 Then Exit Sub
		LoadDataView()
	End Sub

	Private Sub LoadWebDomain()
		cboWebDomain.Items.Clear()
		For Each theWebDomain As WebContentLib.WebDomain In theSystem.WebDomainList
			cboWebDomain.Items.Add(theWebDomain.Description)
		Next
		If cboWebDomain.Items.Count > 0 Then
			cboWebDomain.SelectedIndex = 0
		End If
		AddHandler cboWebDomain.SelectedIndexChanged, AddressOf cboWebDomain_SelectedIndexChanged
	End Sub

	Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
		If cboWebDomain.SelectedIndex < 0 Then Exit Sub
		LoadDataView()
	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
		Me.Dispose()
	End Sub

	''' <summary>
	''' Both the button and a double-click on the grid open the current row for editing.
	''' </summary>
	Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgBusinessServiceContent.DoubleClick
		If dgBusinessServiceContent.CurrentRow Is Nothing Then Exit Sub
		Dim theForm As New frmBusinessServiceContent
		theForm.MdiParent = Me.MdiParent
		theForm.ShowEdit(New WebContentLib.BusinessServiceContent(dgBusinessServiceContent.CurrentRow.DataBoundItem))
	End Sub

	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
		Dim theForm As New frmBusinessServiceContent
		theForm.MdiParent = Me.MdiParent
		' The new record starts with the current language and domain, either of which is Nothing
		' if its list is empty.
		theForm.ShowAdd(SelectedLanguage, SelectedWebDomain)
	End Sub

	Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
		If dgBusinessServiceContent.CurrentRow Is Nothing Then Exit Sub
		Dim theBusinessServiceContent As New WebContentLib.BusinessServiceContent(dgBusinessServiceContent.CurrentRow.DataBoundItem)
		' Button2 (No) is the default, so pressing Enter does not delete the row.
		If System.Windows.Forms.MessageBox.Show("Are you sure you wish to remove this data?", "Remove Business Service Content", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
			theBusinessServiceContent.Delete()
		End If
	End Sub
End Class
