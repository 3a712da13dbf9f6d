' Lists products fetched from Globals.theSystem.GetAllProducts in a grid and opens a product form
' to add or edit one. ShowProduct sets wait cursors on this form and its MDI parent while LoadForm
' binds the view through bsProduct and shows the form. Add and select open a new frmProduct under
' the same MDI parent, with select passing the current row as a VirtualProduct.
Imports WebContentLib

Public Class frmSelectProduct
    Dim ProductDataView As DataView

    ''' <summary>
    ''' Shows Product datagrid
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ShowProduct()
        ' MdiParent must be set before this call, or reading its Cursor throws; Finally restores
        ' both cursors even if loading fails.
        Try
            MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor

            Call LoadForm()
        Finally
            MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Loads and shows Form.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadForm()

        ProductDataView = Globals.theSystem.GetAllProducts()

        bsProduct.DataSource = ProductDataView
        dgProduct.DataSource = bsProduct

        ' The count is taken once at load, so 12 products shows "No of Data:12".
        ToolStripStatusLabel1.Text = "No of Data:" & ProductDataView.Count

        Me.Show()
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmNew As New frmProduct()
        frmNew.MdiParent = Me.MdiParent

        frmNew.ShowAdd()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Double-clicking the grid also lands here; on an empty grid only the status label changes.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgProduct.DoubleClick
        If (dgProduct.CurrentRow Is Nothing) Then
            ToolStripStatusLabel1.Text = "Invalid selection. Data Not Found"
        Else
            Dim frmNew As New frmProduct()
            frmNew.MdiParent = Me.MdiParent

            Dim SelectedProduct As New VirtualProduct(dgProduct.CurrentRow.DataBoundItem)
            frmNew.ShowEdit(SelectedProduct)
        End If
    End Sub


End Class
