' ShowAdd or ShowEdit sets the mode and fills the fields, then shows the form without blocking the
' caller. btnOK_Click validates, then either passes the trimmed name and description to
' theSystem.AddPage or writes them onto the held PageTemplate. The form closes and disposes itself
' after OK or Cancel. A failed validation is the only case that keeps it open.
Imports WebContentLib

''' <summary>
''' Adds a page template or edits one. Open it only through ShowAdd or ShowEdit.
''' </summary>
Public Class frmPage

    ''' <summary>
    ''' Set only by ShowEdit and stays Nothing in Add mode, so MyPageTemplate may be read only on
    ''' the Edit path.
    ''' </summary>
    Private _PageTemplate As PageTemplate
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum

    Private ReadOnly Property MyPageTemplate() As PageTemplate
        Get
            Return _PageTemplate
        End Get
    End Property

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        ' This is a placeholder only; Add mode never reads the label back.
        lblPageID.Text = "--Calculated--"
        txtName.Text = String.Empty
        txtDescription.Text = String.Empty

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal PageTemplate As PageTemplate)
        CurrentMode = Mode.Edit
        _PageTemplate = PageTemplate

        lblPageID.Text = MyPageTemplate.PageID.ToString
        txtName.Text = MyPageTemplate.PageName
        txtDescription.Text = MyPageTemplate.Description

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' AddPage saves the new page at once; an edit stays pending until the main window's Save.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open, with the status message shown and focus on the first
        ' empty field.
        If ValidateEntry() = False Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                theSystem.AddPage(txtName.Text.Trim, txtDescription.Text.Trim)
            Else
                MyPageTemplate.PageName = txtName.Text.Trim
                MyPageTemplate.Description = txtDescription.Text.Trim
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' This runs after the Try even when an error was reported, so the typed text is lost on a
        ' failed add or edit.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Both fields are required and whitespace counts as empty. The checks stop at the first empty
    ''' field.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtName.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Page Name"
            txtName.Focus()
            Return False
        End If

        If txtDescription.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Page Description"
            txtDescription.Focus()
            Return False
        End If

        Return True
    End Function

End Class
