' Adds a virtual product or edits an existing product's item ID and description. ShowAdd or
' ShowEdit sets the mode and fills the fields. btnOK_Click then either calls AddVirtualProduct or
' writes onto the held product, and closes and disposes the form even after reporting an error.
Imports WebContentLib

Public Class frmProduct

    Private _Product As VirtualProduct
    Private CurrentMode As Mode
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum
    Private ReadOnly Property MyProduct() As VirtualProduct
        Get
            Return _Product
        End Get
    End Property
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        ' This is a placeholder; the code box is never read back in either mode.
        txtProductCode.Text = "--Calculated--"
        txtItemID.Text = String.Empty
        txtDescription.Text = String.Empty
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
    Friend Sub ShowEdit(ByVal Product As VirtualProduct)
        CurrentMode = Mode.Edit
        _Product = Product
        ' CInt runs before display, so a ProductCode that cannot convert to Integer throws here,
        ' before Show.
        txtProductCode.Text = CStr(CInt(MyProduct.ProductCode))
        txtItemID.Text = MyProduct.ItemID
        txtDescription.Text = MyProduct.Description
        ToolStripStatusLabel1.Text = String.Empty
        txtDescription.SelectAll()
        txtDescription.Focus()
        Me.Show()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnOK.Click
        ' Only the description is required; the item ID may be left blank.
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                ' AddVirtualProduct takes the next product code and saves by itself.
                theSystem.AddVirtualProduct(txtItemID.Text.Trim, txtDescription.Text.Trim)
            ElseIf CurrentMode = Mode.Edit Then
                ' A blank Item ID is stored as null.
                MyProduct.ItemID = txtItemID.Text.Trim
                MyProduct.Description = txtDescription.Text.Trim
            End If

        Catch Ex As Exception
            MsgBox("Error: " & Ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        ' This runs even after an error message, so the entry is lost rather than left for
        ' correction.
        Me.Close()
        Me.Dispose()
    End Sub
    Private Function ValidateEntry() As Boolean
        If txtDescription.Text.Trim.Length = 0 Then
            ToolStripStatusLabel1.Text = "Please enter Description"
            txtDescription.Focus()
            Return False
        End If

        Return True
    End Function

End Class
