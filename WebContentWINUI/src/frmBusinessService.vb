Imports WebContentLib

Public Class frmBusinessService

    ''' <summary>
    ''' Only ShowEdit sets this. It stays Nothing after ShowAdd, so Edit-only code must not run in
    ''' Add mode.
    ''' </summary>
    Private _BusinessService As BusinessService
    ''' <summary>
    ''' Picks the branch that btnOK takes. ShowAdd or ShowEdit sets it before the form is shown.
    ''' </summary>
    Private CurrentMode As Mode
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum
    Private ReadOnly Property MyBusinessService() As BusinessService
        Get
            Return _BusinessService
        End Get
    End Property
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        ' Placeholder text only. In Add mode the index comes from GetNextBSIndex when OK is
        ' pressed, and this box is never read.
        txtIdx.Text = "--Calculated--"
        txtServiceName.Text = String.Empty
        txtImageFileName.Text = String.Empty
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
    Friend Sub ShowEdit(ByVal BusinessService As BusinessService)
        CurrentMode = Mode.Edit
        _BusinessService = BusinessService
        ' The index cannot be changed through BusinessService, so it is only shown.
        txtIdx.Text = CStr(MyBusinessService.MyIndex)
        txtServiceName.Text = MyBusinessService.ServiceName
        txtImageFileName.Text = MyBusinessService.ImageFileName
        ToolStripStatusLabel1.Text = String.Empty
        txtServiceName.SelectAll()
        txtServiceName.Focus()
        Me.Show()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCancel.Click
        Me.Close()
        ' Dispose follows Close, so this instance cannot be shown again and each use needs a new
        ' form.
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                ' AddBusinessService saves by itself.
                theSystem.AddBusinessService(theSystem.GetNextBSIndex, _
                    txtServiceName.Text.Trim, _
                    txtImageFileName.Text.Trim)
            ElseIf CurrentMode = Mode.Edit Then
                ' Edit mode writes the trimmed values straight onto the existing BusinessService
                ' object.
                MyBusinessService.ServiceName = txtServiceName.Text.Trim
                MyBusinessService.ImageFileName = txtImageFileName.Text.Trim
            End If

        Catch Ex As Exception
            ' The error is only reported. Execution then falls through to Close, so the form
            ' closes whether or not the change was applied.
            MsgBox("Error: " & Ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub
    Private Function ValidateEntry() As Boolean
        ' Checks stop at the first failure. Text made only of spaces counts as empty because of
        ' the Trim.
        If txtServiceName.Text.Trim.Length = 0 Then
            ToolStripStatusLabel1.Text = "Please enter Service Name"
            txtServiceName.Focus()
            Return False
        End If
        If txtImageFileName.Text.Trim.Length = 0 Then
            ToolStripStatusLabel1.Text = "Please enter Image File Name"
            txtImageFileName.Focus()
            Return False
        End If

        Return True
    End Function

End Class
