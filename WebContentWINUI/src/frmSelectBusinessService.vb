' Lists every business service in a grid and opens an editor form to add one or edit the chosen
' one. ShowBusinessService shows wait cursors, then LoadForm fetches the data view, binds it to
' the grid through the binding source, shows the row count and shows the form.
Imports WebContentLib
Public Class frmSelectBusinessService
    Private BSDataView As DataView

#Region " Public Subs "

    Friend Sub ShowBusinessService()
        Try
            ' The caller must set MdiParent first, since both Try and Finally use it.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadForm()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Private Subs"


    Private Sub LoadForm()
        ToolStripStatusLabel1.Text = String.Empty
        LoadDataView()

        Me.Show()
    End Sub

    Private Sub LoadDataView()
        BSDataView = theSystem.GetAllBusinessService
        bsBusinessService.DataSource = BSDataView
        dgBusinessService.DataSource = bsBusinessService
        ' With 12 rows this shows "No of Data:12".
        ToolStripStatusLabel1.Text = "No of Data:" & BSDataView.Count
    End Sub

#End Region

#Region "Button Click"

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim MyForm As New frmBusinessService
        MyForm.MdiParent = Me.MdiParent
        MyForm.ShowAdd()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A double-click on the grid opens the same editor as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgBusinessService.DoubleClick
        If dgBusinessService.CurrentRow Is Nothing Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
            Exit Sub
        End If
        Dim MyForm As New frmBusinessService
        MyForm.MdiParent = Me.MdiParent
        ' The service is built from the row's bound item.
        Dim theServ As New BusinessService(dgBusinessService.CurrentRow.DataBoundItem)
        MyForm.ShowEdit(theServ)

    End Sub

#End Region

End Class
