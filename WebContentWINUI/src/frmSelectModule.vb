' Lists module templates in a grid, filtered by a web domain chosen in a combo box whose first
' entry shows every module. ShowModule fills the combo, binds the grid and shows the form.
' Changing the combo rebinds the grid. Add opens a detail form in the same MDI parent for a new
' module, and Select or a double-click opens it for the current row.
Option Strict On
Option Explicit On

Public Class frmSelectModule

    Private ReadOnly Property SelectedDomain() As WebContentLib.WebDomain
        Get
            ' Index 0 is the "--View All--" entry, so combo index 1 maps to WebDomainList(0). This
            ' offset relies on LoadWebDomain adding that entry first.
            If Me.cboWebDomain.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.WebDomainList(Me.cboWebDomain.SelectedIndex - 1), WebContentLib.WebDomain)
        End Get
    End Property

    Dim ModuleDataView As DataView
    Dim ModuleDomainView As DataView

    Friend Sub ShowModule()
        Try
            ' The form's MdiParent must already be set before this is called.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        LoadWebDomain()
        LoadDataView()
        Me.Show()
    End Sub

    Private Sub LoadDataView()
        ' With no domain selected, the grid binds to a DataView of all modules. Otherwise it binds
        ' to the domain's ArrayList, so the type of the bound row item differs between the two
        ' modes.
        If Me.SelectedDomain Is Nothing Then
            Me.ModuleDataView = theSystem.GetAllModule
            Me.bsModule.DataSource = Me.ModuleDataView
            Me.ToolStripStatusLabel1.Text = "No of Data:" & CStr(Me.ModuleDataView.Count)
        Else
            Dim pArrayList As ArrayList = Nothing

            pArrayList = SelectedDomain.ModuleTemplateList
            Me.bsModule.DataSource = pArrayList
            Me.ToolStripStatusLabel1.Text = "No of Data:" & CStr(pArrayList.Count)
        End If
    End Sub

    Private Sub LoadWebDomain()
        Dim pIndex As Integer
        Me.cboWebDomain.Items.Clear()
        Me.cboWebDomain.Items.Add("--View All--")
        Dim pNewSelect As Integer = -1
        For Each pWebDomain As WebContentLib.WebDomain In theSystem.WebDomainList
            Me.cboWebDomain.Items.Add(pWebDomain.Description)
            pIndex += 1
            ' If CurrentDomain matches the second domain, for example, pNewSelect becomes 2, the
            ' combo index just after View All.
            If theSystem.CurrentDomain.DomainCode = pWebDomain.DomainCode Then
                pNewSelect = pIndex
            End If
        Next

        If pNewSelect > -1 Then
            Me.cboWebDomain.SelectedIndex = pNewSelect
        ElseIf Me.cboWebDomain.Items.Count > 0 Then
            ' Without a match, the combo falls back to View All.
            Me.cboWebDomain.SelectedIndex = 0
        End If

        ' The handler is attached only after the initial selection is set, so that setting it does
        ' not reload the grid. LoadForm loads the grid explicitly instead.
        AddHandler Me.cboWebDomain.SelectedIndexChanged, AddressOf cboWebDomain_SelectedIndexChanged
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.LoadDataView()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim ModuleDetails As New frmModule()
        ModuleDetails.MdiParent = Me.MdiParent
        ModuleDetails.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgModule.DoubleClick
        Dim ModuleDetails As New frmModule()
        ModuleDetails.MdiParent = Me.MdiParent
        ' With no current row, a status message is shown and the unused detail form is disposed.
        If Me.dgModule.CurrentRow Is Nothing Then
            Me.ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            ModuleDetails.Dispose()
        Else
            ' In View All mode the row item comes from the DataView and is wrapped in a new
            ' ModuleTemplate. In domain mode the item already is a ModuleTemplate, so it is cast.
            If Me.SelectedDomain Is Nothing Then
                ModuleDetails.ShowEdit(New WebContentLib.ModuleTemplate(Me.dgModule.CurrentRow.DataBoundItem))
            Else
                ModuleDetails.ShowEdit(CType(Me.dgModule.CurrentRow.DataBoundItem, WebContentLib.ModuleTemplate))
            End If
        End If
    End Sub
End Class
