' Commits the current content of a chosen web domain with a comment in add mode, or shows an
' existing comment and its domain read-only in view mode. Each Show method sets the mode before
' LoadWebDomain fills the combo box, because the fill depends on the mode. The select button runs
' PublishContent, which reads the domain through SelectedWebDomain and passes its code and the
' comment to theSystem.CommitContentData.
Imports WebContentLib

Public Class frmDataVersion

#Region "Private Variables"

  Private _WebDomain As WebDomain
  Private Enum Mode
    Add = 0
    View = 1
  End Enum
  Private CurrentMode As Mode

#End Region

#Region "Properties"
  ''' <summary>
  ''' The getter also overwrites _WebDomain with the entry of theSystem.WebDomainList at the combo's
  ''' selected index, so combo positions must follow that list's order. With no selection it returns
  ''' whatever _WebDomain last held, possibly Nothing.
  ''' </summary>
  Private ReadOnly Property SelectedWebDomain() As WebDomain
    Get
      If Me.cboWebDomain.SelectedIndex > -1 Then
        _WebDomain = DirectCast(theSystem.WebDomainList(Me.cboWebDomain.SelectedIndex), WebDomain)
      End If
      Return _WebDomain
    End Get
  End Property
#End Region

#Region "Form Show"
  Friend Sub ShowAdd()
    Me.CurrentMode = Mode.Add
    LoadWebDomain()

    Me.txtComment.Text = String.Empty
    Me.ToolStripStatusLabel1.Text = String.Empty
    Me.Show()
  End Sub

  ''' <summary>
  ''' Preselects the given domain instead of the system's current domain.
  ''' </summary>
  Friend Sub ShowAdd(ByVal WebDomain As WebDomain)
    Me.CurrentMode = Mode.Add
    _WebDomain = WebDomain
    LoadWebDomain()

    Me.txtComment.Text = String.Empty
    Me.ToolStripStatusLabel1.Text = String.Empty
    Me.Show()
  End Sub

  Friend Sub ShowEdit(ByVal Comment As String, ByVal WebDomain As WebDomain)
    Me.CurrentMode = Mode.View
    _WebDomain = WebDomain
    LoadWebDomain()

    Me.txtComment.BorderStyle = BorderStyle.FixedSingle
    Me.txtComment.ReadOnly = True

    Me.txtComment.Text = Comment
    Me.btnSelect.Enabled = False ' 02 Jul 2008
    Me.ToolStripStatusLabel1.Text = String.Empty
    Me.Show()
  End Sub

  Private Sub LoadWebDomain()

    Dim i As Integer
    Dim j As Integer
    Dim theWebDomain As WebDomain

    Me.cboWebDomain.Items.Clear()

    'Load Web Domain
    If Me.CurrentMode = Mode.View Then
      ' Clear has just left no selection, so SelectedWebDomain here returns the domain stored by
      ' ShowEdit.
      Me.cboWebDomain.Items.Add(Me.SelectedWebDomain.Description)
      Me.cboWebDomain.SelectedIndex = 0
    Else
      ' j keeps the index of the last matching domain. With three domains and the match second, j
      ' ends as 1. If none matches, the first item is selected.
      j = -1
      For Each theWebDomain In theSystem.WebDomainList
        Me.cboWebDomain.Items.Add(theWebDomain.Description)
        If _WebDomain Is Nothing Then
          If theSystem.CurrentDomain.DomainCode = theWebDomain.DomainCode Then
            j = i
          End If
        Else
          If theWebDomain.DomainCode = _WebDomain.DomainCode Then
            j = i
          End If
        End If
        i = i + 1
      Next
      If j > -1 Then
        Me.cboWebDomain.SelectedIndex = j
      ElseIf Me.cboWebDomain.Items.Count > 0 Then
        Me.cboWebDomain.SelectedIndex = 0
      End If
    End If
  End Sub
#End Region

#Region "Commit Content Data"
  Private Sub PublishContent()
    ' Nothing is committed when no domain is selected, such as with an empty domain list.
    If Me.SelectedWebDomain Is Nothing Then Exit Sub

    If MessageBox.Show("Are you sure you wish to commit current content for " & _
      Me.SelectedWebDomain.Description & " ?", "Commit Content Data", _
      MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

      Try
        ' On failure the exception message is shown, and the Finally block restores the cursor
        ' either way.
        Me.Cursor = Cursors.WaitCursor ' added on 04 Jul 2008
        theSystem.CommitContentData(Me.SelectedWebDomain.DomainCode, Me.txtComment.Text)
        MessageBox.Show("Content for " & Me.SelectedWebDomain.Description & " has been published successfully", "Publish Successful", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
      Catch ex As Exception
        MessageBox.Show(ex.Message, "Error in publishing content", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Finally
        Me.Cursor = Cursors.Default ' added on 04 Jul 2008
      End Try
    End If
  End Sub
#End Region

#Region "Button Click"

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Me.Close()
    Me.Dispose()
  End Sub

  Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
    ' Only add mode publishes. The form then closes whether or not the user confirmed.
    If Me.CurrentMode = Mode.Add Then
      Me.PublishContent()
      Me.Close()
      Me.Dispose() ' added this line on 04 Jul 2008
    End If
  End Sub
#End Region

End Class
