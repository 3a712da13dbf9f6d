''' <summary>
''' Lets the user either create a new corporate governance file entry or change an existing one.
''' ShowAdd or ShowEdit must be called first: each sets CurrentMode before LoadCorpGovContentType,
''' which reads it. On OK, ValidateEntry runs first. In Add mode the values go to
''' theSystem.AddCorporateGovFile; in Edit mode they are written onto the object given to ShowEdit.
''' The form closes and disposes itself after a successful OK or a Cancel.
''' </summary>
Public Class frmCorporateGovFile

    Private _CorporateGovFile As WebContentLib.CorporateGovFile
    Private CurrentMode As Mode
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum
    Private ReadOnly Property SelectedContentType As WebContentLib.CorpGovContentType
        Get
            ' The combo index is zero-based and the content type is one higher, so index 0 gives
            ' type 1 and index 2 gives type 3.
            Return cboField.SelectedIndex + 1
        End Get
    End Property
    Private ReadOnly Property MyCorporateGovFile As WebContentLib.CorporateGovFile
        Get
            Return _CorporateGovFile
        End Get
    End Property
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtFilename.Text = String.Empty
        txtLinkText.Text = String.Empty
        ' This placeholder is only for display; btnOK_Click never reads txtIdx.
        txtIdx.Text = "--Calculated--"
        chkIsHTML.Checked = False
        ToolStripStatusLabel1.Text = String.Empty
        LoadCorpGovContentType()
        Me.Show()
    End Sub
    Friend Sub ShowEdit(ByVal CorporateGovFile As WebContentLib.CorporateGovFile)
        CurrentMode = Mode.Edit
        _CorporateGovFile = CorporateGovFile
        txtFilename.Text = MyCorporateGovFile.Filename
        txtLinkText.Text = MyCorporateGovFile.Description
        txtIdx.Text = MyCorporateGovFile.MyIndex
        chkIsHTML.Checked = MyCorporateGovFile.IsHTML
        ToolStripStatusLabel1.Text = String.Empty
        txtFilename.SelectAll()
        txtFilename.Focus()
        LoadCorpGovContentType()
        Me.Show()
    End Sub
    Private Sub LoadCorpGovContentType()
        cboField.Items.Clear()
        cboField.Items.Add("- Market Announcements -")
        cboField.Items.Add("- Annual Reports & Notices -")
        cboField.Items.Add("- Results & Presentations -")
        cboField.SelectedIndex = 0

        If CurrentMode = Mode.Edit Then
            ' This is the reverse of SelectedContentType, so type 3 selects index 2. The combo is
            ' disabled because the Edit branch of btnOK_Click never writes a content type.
            cboField.SelectedIndex = MyCorporateGovFile.CorpGovContentType - 1
            cboField.Enabled = False
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnOK.Click
        ' When validation fails, the status label already says why, so the form just stays open.
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                ' The filename is trimmed but the link text is passed as typed, even though
                ' validation checks its trimmed length.
                theSystem.AddCorporateGovFile _
                (SelectedContentType, _
                    txtFilename.Text.Trim, _
                    txtLinkText.Text, _
                    chkIsHTML.Checked)
            ElseIf CurrentMode = Mode.Edit Then
                MyCorporateGovFile.Description = txtLinkText.Text
                MyCorporateGovFile.Filename = txtFilename.Text.Trim
                MyCorporateGovFile.IsHTML = chkIsHTML.Checked
            End If

        Catch Ex As Exception
            MsgBox("Error: " & Ex.Message, MsgBoxStyle.OkOnly, "Error !!")
            ' After an error the form stays open, so the user can correct the input and press OK
            ' again.
            Exit Sub
        End Try

        Me.Close()
        Me.Dispose()
    End Sub
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add AndAlso Not cboField.SelectedIndex > -1 Then
            ToolStripStatusLabel1.Text = "Please select content type"
            cboField.Focus()
            Return False
        End If

        If txtFilename.Text.Trim.Length = 0 Then
            ToolStripStatusLabel1.Text = "Please enter File Name"
            txtFilename.Focus()
            Return False
        End If
        If txtLinkText.Text.Trim.Length = 0 Then
            ToolStripStatusLabel1.Text = "Please enter Link Text"
            txtLinkText.Focus()
            Return False
        End If

        Return True
    End Function

End Class
