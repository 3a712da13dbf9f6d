' Lists every SmartOffice record from theSystem in a grid bound through bsSmartOffice, and opens
' frmSmartOffice under the same MDI parent to edit the current row or add a record.
' ShowSmartOffice is the entry point that loads the data and shows the form.
Imports WebContentLib

Public Class frmSelectSmartOffice
    Dim SmartOfficeView As DataView

    ''' <summary>
    ''' MdiParent must be set before this call; both wait cursors are reset in Finally even if
    ''' loading throws.
    ''' </summary>
    Friend Sub ShowSmartOffice()
        Try
            MdiParent.Cursor = Cursors.WaitCursor
            Cursor = Cursors.WaitCursor
            LoadForm()

        Finally
            MdiParent.Cursor = Cursors.Default
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadForm()
        ToolStripStatusLabel1.Text = String.Empty
        LoadDataView()
        Show()
    End Sub

    Private Sub LoadDataView()
        SmartOfficeView = theSystem.GetAllSmartOffice
        bsSmartOffice.DataSource = SmartOfficeView
        dgSmartOffice.DataSource = bsSmartOffice
        ' With 12 rows the status reads "No of Data:12".
        ToolStripStatusLabel1.Text = "No of Data:" & SmartOfficeView.Count
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgSmartOffice.DoubleClick
        ' CurrentRow is Nothing when the grid is empty, so no edit form opens.
        If dgSmartOffice.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Return
        End If
        Dim oFrmSmartOffice As New frmSmartOffice
        oFrmSmartOffice.MdiParent = Me.MdiParent
        ' The edit form gets a SmartOffice built from the row's bound item.
        Dim aSmartOffice As SmartOffice = New SmartOffice(dgSmartOffice.CurrentRow.DataBoundItem)
        oFrmSmartOffice.ShowEdit(aSmartOffice)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadDataView()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim oFrmSmartOffice As New frmSmartOffice
        oFrmSmartOffice.MdiParent = Me.MdiParent

        oFrmSmartOffice.ShowAdd()
    End Sub

End Class
