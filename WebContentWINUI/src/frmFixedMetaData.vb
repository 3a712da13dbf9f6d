Imports WebContentLib

''' <summary>
''' Adds a fixed meta name and content to a domain, or edits one. Open it only through ShowAdd
''' or ShowEdit.
''' </summary>
Public Class frmFixedMetaData
    Private Enum Mode
        Add
        Edit
    End Enum

    Private _FixedMetaData As FixedMetaData
    Private _WebDomain As WebDomain
    Private CurrentMode As Mode

    Private ReadOnly Property MyFixedMetaData() As FixedMetaData
        Get
            Return _FixedMetaData
        End Get
    End Property

    Private ReadOnly Property MyWebDomain() As WebDomain
        Get
            Return _WebDomain
        End Get
    End Property

    Friend Sub ShowAdd(ByVal WebDomain As WebDomain)
        CurrentMode = Mode.Add
        _WebDomain = WebDomain
        lblWebDomain.Text = MyWebDomain.Description

        txtName.Text = String.Empty
        txtContent.Text = String.Empty

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' Edit mode sets only _FixedMetaData; the domain name is looked up in the domain list by
    ''' DomainCode.
    ''' </summary>
    Friend Sub ShowEdit(ByVal FixedMetaData As FixedMetaData)
        CurrentMode = Mode.Edit
        _FixedMetaData = FixedMetaData
        For Each oDomain As WebDomain In theSystem.WebDomainList
            If oDomain.DomainCode = MyFixedMetaData.DomainCode Then
                lblWebDomain.Text = oDomain.Description
            End If
        Next

        txtName.Text = MyFixedMetaData.Name
        txtContent.Text = MyFixedMetaData.Content

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Neither path saves; the changes reach the server through the main window's Save.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                theSystem.AddFixedMetaData(MyWebDomain, txtName.Text.Trim, txtContent.Text.Trim)
            Else
                MyFixedMetaData.Name = txtName.Text.Trim
                MyFixedMetaData.Content = txtContent.Text.Trim
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        If txtName.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Name"
            txtName.Focus()
            txtName.SelectAll()
            Return False
        End If

        If txtContent.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Content"
            txtContent.Focus()
            txtContent.SelectAll()
            Return False
        End If

        Return True
    End Function

End Class
