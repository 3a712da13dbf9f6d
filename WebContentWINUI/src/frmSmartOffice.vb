Imports WebContentLib

''' <summary>
''' Adds or edits a smart office entry. The mode set by ShowAdd or ShowEdit decides how the index
''' combo is filled and what OK writes back.
''' </summary>
Public Class frmSmartOffice

    ''' <summary>
    ''' Set only in ShowEdit; it stays Nothing in Add mode.
    ''' </summary>
    Private _SmartOffice As SmartOffice
    Private CurrentMode As Mode
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum
    Private ReadOnly Property MySmartOffice() As SmartOffice
        Get
            Return _SmartOffice
        End Get
    End Property
    ''' <summary>
    ''' No smart office object is kept in Add mode, so LoadIndex must take its Add branch here.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtProductName.Text = String.Empty
        txtImageFileName.Text = String.Empty
        LoadIndex()
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
    Friend Sub ShowEdit(ByVal SmartOffice As SmartOffice)
        ' The mode and smart office must be set before LoadIndex, which reads MySmartOffice in Edit
        ' mode.
        CurrentMode = Mode.Edit
        _SmartOffice = SmartOffice
        txtProductName.Text = MySmartOffice.ProductName
        txtImageFileName.Text = MySmartOffice.ImageFileName
        LoadIndex()
        ToolStripStatusLabel1.Text = String.Empty
        txtProductName.SelectAll()
        txtProductName.Focus()
        Me.Show()
    End Sub
    ''' <summary>
    ''' In Add mode the only item is a placeholder, because the new entry's index is taken from
    ''' GetNextSOIndex when OK is pressed.
    ''' </summary>
    Private Sub LoadIndex()
        cboIndex.Items.Clear()
        Dim SelectedIndex As Integer = 0

        If CurrentMode = Mode.Add Then
            cboIndex.Items.Add("--Calculated--")
        Else
            ' Items are 1 to the highest index in use; list position i holds value i + 1.
            Dim CurIndex As Integer = theSystem.GetNextSOIndex - 1
            ' Example: if GetNextSOIndex returns 5, CurIndex is 4 and the items are 1 to 4; an
            ' entry with MyIndex 3 selects position 2.
            For i As Integer = 0 To CurIndex - 1
                cboIndex.Items.Add(i + 1)
                If MySmartOffice.MyIndex = i + 1 Then
                    SelectedIndex = i
                End If
            Next
        End If

        ' If no item matches, position 0 (value 1) stays selected; with no items, no selection is
        ' made.
        If cboIndex.Items.Count > 0 Then
            cboIndex.SelectedIndex = SelectedIndex
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                ' AddSmartOffice saves and refreshes by itself.
                theSystem.AddSmartOffice(txtProductName.Text.Trim, _
                    txtImageFileName.Text.Trim, _
                    theSystem.GetNextSOIndex)
            ElseIf CurrentMode = Mode.Edit Then
                ' CInt reads the choice back as a number because Edit mode fills the combo with
                ' integers.
                MySmartOffice.MyIndex = CInt(cboIndex.SelectedItem)
                MySmartOffice.ProductName = txtProductName.Text.Trim
                MySmartOffice.ImageFileName = txtImageFileName.Text.Trim
            End If

        Catch Ex As Exception
            ' A failure is only reported; the form closes below in either case.
            MsgBox("Error: " & Ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Both text fields are checked after trimming, in order, stopping at the first empty one; the
    ''' index combo is not checked here.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtProductName.Text.Trim.Length = 0 Then
            ToolStripStatusLabel1.Text = "Please enter Product Name"
            txtProductName.Focus()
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
