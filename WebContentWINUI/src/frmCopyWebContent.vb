''' <summary>
''' Copies all web content from one domain-and-language pair to another. ShowDomainAndLanguage fills
''' both domain lists from theSystem.WebDomainList. Each domain change then refills its language
''' list from theSystem.LanguageOnDomain. The Selected properties turn combo indexes back into
''' objects by indexing those same lists, so they rely on the lists keeping the order they had when
''' the combos were filled. OK runs ValidateEntry, asks for confirmation, calls
''' theSystem.CopyDomainContent and reports the outcome in the status label.
''' </summary>
Public Class frmCopyWebContent

#Region "Private Properties"
    Private ReadOnly Property SelectedFromDomain() As WebContentLib.WebDomain
        Get
            ' Works because LoadWebDomain adds one combo item per domain in list order, so index n
            ' in the combo is item n in WebDomainList.
            Return CType(theSystem.WebDomainList(cboFromDomain.SelectedIndex), WebContentLib.WebDomain)
        End Get
    End Property
    Private ReadOnly Property SelectedToDomain() As WebContentLib.WebDomain
        Get
            Return CType(theSystem.WebDomainList(cboToDomain.SelectedIndex), WebContentLib.WebDomain)
        End Get
    End Property
    Private ReadOnly Property SelectedFromLanguage() As WebContentLib.Language
        Get
            ' A -1 index, left when the chosen domain has no languages, yields Nothing, which
            ' ValidateEntry checks before anything else.
            If cboFromLanguage.SelectedIndex > -1 Then
                Return CType(theSystem.LanguageOnDomain(SelectedFromDomain)(cboFromLanguage.SelectedIndex), WebContentLib.LanguageOnDomain).Language
            End If
            Return Nothing
        End Get
    End Property
    Private ReadOnly Property SelectedToLanguage() As WebContentLib.Language
        Get
            If cboToLanguage.SelectedIndex > -1 Then
                Return CType(theSystem.LanguageOnDomain(SelectedToDomain)(cboToLanguage.SelectedIndex), WebContentLib.LanguageOnDomain).Language
            End If
            Return Nothing
        End Get
    End Property
#End Region

#Region "Events Procedure Sections"
    ''' <summary>
    ''' Domains are loaded before showing so both language lists are filled when the form appears,
    ''' and any status from an earlier run is cleared.
    ''' </summary>
    Friend Sub ShowDomainAndLanguage()
        Call LoadWebDomain()
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
#End Region

#Region "Private Procedure Sections"
    Private Sub LoadWebDomain()
        cboFromDomain.Items.Clear()
        cboToDomain.Items.Clear()
        Dim i As Int32
        ' Stays -1 when no domain matches the current domain's code, and then the first domain
        ' becomes the target.
        Dim select_index As Int32 = -1
        For Each the_domain As WebContentLib.WebDomain In theSystem.WebDomainList
            cboFromDomain.Items.Add(the_domain.Description)
            cboToDomain.Items.Add(the_domain.Description)
            ' If several domains share the current code, the last match wins because select_index
            ' is overwritten.
            If theSystem.CurrentDomain.DomainCode = the_domain.DomainCode Then
                select_index = i
            End If
            i += 1
        Next
        If select_index > -1 Then
            ' Setting SelectedIndex raises SelectedIndexChanged, which refills the target language
            ' list through LoadToLanguage.
            cboToDomain.SelectedIndex = select_index
        Else
            If cboToDomain.Items.Count > 0 Then
                cboToDomain.SelectedIndex = 0
            End If
        End If
        ' The source defaults to the first domain, and this selection loads its languages through
        ' the change event.
        cboFromDomain.SelectedIndex = 0
    End Sub


    Private Sub cboFromDomain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFromDomain.SelectedIndexChanged
        Call LoadFromLanguage()
    End Sub

    Private Sub cboToDomain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboToDomain.SelectedIndexChanged
        Call LoadToLanguage()
    End Sub

    Private Sub LoadFromLanguage()
        ' Clearing first keeps combo positions equal to LanguageOnDomain positions, which
        ' SelectedFromLanguage depends on.
        cboFromLanguage.Items.Clear()
        For Each ldomain As WebContentLib.LanguageOnDomain In theSystem.LanguageOnDomain(SelectedFromDomain)
            cboFromLanguage.Items.Add(ldomain.Language.Description)
        Next
        If cboFromLanguage.Items.Count > 0 Then
            cboFromLanguage.SelectedIndex = 0
        End If
    End Sub
    Private Sub LoadToLanguage()
        cboToLanguage.Items.Clear()
        For Each ldomain As WebContentLib.LanguageOnDomain In theSystem.LanguageOnDomain(SelectedToDomain)
            cboToLanguage.Items.Add(ldomain.Language.Description)
        Next
        If cboToLanguage.Items.Count > 0 Then
            cboToLanguage.SelectedIndex = 0
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form is disposed as well as closed, so this instance cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A failed check leaves its message in the status label and skips both prompts.
        If Not Me.ValidateEntry Then Exit Sub
        Try
            If MessageBox.Show(String.Format("Are you sure you wish to copy all content from {0} in {1} to {2} in {3}?", _
                                             SelectedFromDomain.Description, SelectedFromLanguage.Description, SelectedToDomain.Description, SelectedToLanguage.Description), "Copy Content", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' An empty target is copied straight away; one that holds content only after the overwrite prompt.
                If Not theSystem.CheckContentExist(SelectedToDomain.DomainCode, CInt(SelectedToLanguage.LanguageCode)) OrElse _
                   MessageBox.Show("The Web Contents have already existed in the system. Are you sure you want to overwrite them?", "CopyContent", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' A False result only sets the status text, with no prompt or exception.
                    If Not theSystem.CopyDomainContent(SelectedFromDomain.DomainCode, SelectedToDomain.DomainCode, CInt(SelectedFromLanguage.LanguageCode), CInt(SelectedToLanguage.LanguageCode)) Then
                        ToolStripStatusLabel1.Text = "Cannot Copy"
                        Exit Sub
                    Else
                        ToolStripStatusLabel1.Text = "All contents are copied, please refresh data."
                    End If
                End If
            End If
        Catch ex As Exception
            ' Exceptions from the prompts, the existence check or the copy all end here, and the
            ' status label keeps its old text.
            MessageBox.Show("Error: " + ex.Message, "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure. Example: same domain, English to French,
    ''' with chkNewLanguage unchecked fails the fourth check but passes when it is checked. Equal
    ''' languages with the box checked fail the second check on the same domain, or the fifth on
    ''' different domains.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If SelectedFromLanguage Is Nothing OrElse SelectedToLanguage Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Language"
            Return False
        End If
        If SelectedFromDomain.DomainCode = SelectedToDomain.DomainCode AndAlso SelectedFromLanguage.LanguageCode = SelectedToLanguage.LanguageCode Then
            ToolStripStatusLabel1.Text = "Domain and Language are the same. Cannot be copied over"
            cboToDomain.Focus()
            Return False
        End If
        ' A different WebSiteType is refused even when the languages match.
        If SelectedFromDomain.WebSiteType <> SelectedToDomain.WebSiteType Then
            ToolStripStatusLabel1.Text = "Different Web Site Type cannot be copied over"
            cboToDomain.Focus()
            Return False
        End If
        If SelectedFromLanguage.LanguageCode <> SelectedToLanguage.LanguageCode AndAlso Not chkNewLanguage.Checked Then
            ToolStripStatusLabel1.Text = "The From Language (Copy From Language) and To Language (Copy To Language) must be the same"
            cboToLanguage.Focus()
            Return False
        End If
        ' With chkNewLanguage checked the languages must differ, so the box switches between a
        ' same-language copy and a copy into another language.
        If chkNewLanguage.Checked AndAlso SelectedToLanguage.LanguageCode = SelectedFromLanguage.LanguageCode Then
            ToolStripStatusLabel1.Text = "The From Language (Copy From Language) and To Language (Copy To Language) cannot be the same"
            cboToLanguage.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

End Class
