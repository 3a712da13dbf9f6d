' Shows location-on-domain records for one web domain in a grid and opens a chosen record for
' editing. ShowLocationOnDomain fills the domain combo, preselecting the system's current domain,
' then binds the grid through a BindingSource before showing the form. Changing the combo rebinds
' the grid, and Select or a grid double-click wraps the current row's bound item in a
' LocationOnDomain and passes it to a new frmLocationOnDomain that shares this form's MDI parent.
Imports WebContentLib
Imports System.Windows.Forms

Public Class frmSelectLocationOnDomain

    Private ReadOnly Property SelectedDomain() As WebDomain
        Get
            If cboWebDomain.SelectedIndex > -1 Then
                ' Combo items are added in WebDomainList order, so the combo index maps directly
                ' to the list index.
                Return CType(theSystem.WebDomainList(cboWebDomain.SelectedIndex), WebDomain)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private LODDataView As DataView
    Private Sub Updatedataview()
        If Not SelectedDomain Is Nothing Then
            LODDataView = theSystem.GetLocationOnDomainList(SelectedDomain)
        Else
            LODDataView = theSystem.GetLocationOnDomainList(Nothing)
        End If
        bsLocationOnDomain.Filter = LODDataView.RowFilter ' Mono's BindingSource would clear the view's filter
        bsLocationOnDomain.DataSource = LODDataView
        dgLocationOnDomain.DataSource = bsLocationOnDomain
        ToolStripStatusLabel1.Text = "No of Data:" & LODDataView.Count
    End Sub
    Friend Sub ShowLocationOnDomain()
        Try
            StatusStrip1.Text = String.Empty

            LoadWebDomain()
            Updatedataview()
            Me.Show()
        Finally
            ' Both cursors are reset even when loading throws; MdiParent must already be set, or
            ' this line raises a null reference.
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cboWebDomain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Updatedataview()
    End Sub

    Private Sub LoadWebDomain()
        Dim i As Integer
        cboWebDomain.Items.Clear()
        Dim lngSelectedIndex As Integer = -1
        Dim aDomain As WebDomain
        For Each aDomain In theSystem.WebDomainList()
            cboWebDomain.Items.Add(aDomain.Description)
            ' If no domain matches the current one, the first item is selected; with an empty list
            ' nothing is selected and SelectedDomain returns Nothing.
            If theSystem.CurrentDomain.DomainCode = aDomain.DomainCode Then
                lngSelectedIndex = i
            End If
            i += 1
        Next
        If lngSelectedIndex > -1 Then
            cboWebDomain.SelectedIndex = lngSelectedIndex
        ElseIf cboWebDomain.Items.Count > 0 Then
            cboWebDomain.SelectedIndex = 0
        End If
        ' The handler is attached only after the initial selection, so setting SelectedIndex above
        ' does not run Updatedataview; ShowLocationOnDomain binds once itself.
        AddHandler cboWebDomain.SelectedIndexChanged, AddressOf Me.cboWebDomain_SelectedIndexChanged
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnSelect.Click, dgLocationOnDomain.DoubleClick
        ' With no current row, nothing is opened and the status bar reports it.
        If dgLocationOnDomain.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Return
        End If
        Dim frmLoDOmain As New frmLocationOnDomain
        frmLoDOmain.MdiParent = Me.MdiParent
        frmLoDOmain.ShowEdit(New LocationOnDomain(dgLocationOnDomain.CurrentRow.DataBoundItem))

    End Sub
End Class
