' Edits one CountryContent record in a form. ShowCountry keeps the record, copies its values into
' the controls and shows the form without blocking the caller. OK runs ValidateEntry, writes the
' trimmed text back into the stored record and then closes and disposes the form. Cancel closes it
' without writing anything. Country code and language are shown only as labels, so they cannot be
' edited.
Imports WebContentLib

Public Class frmCountryContent
    Private _CountryContent As CountryContent
    Private ReadOnly Property MyContent() As CountryContent
        Get
            Return _CountryContent
        End Get

    End Property
    ''' <summary>
    ''' The record must be stored before the controls are filled, because btnOK_Click writes back
    ''' through MyContent. The status text is cleared so no earlier validation message stays on
    ''' screen.
    ''' </summary>
    Friend Sub ShowCountry(ByVal CountryContent As CountryContent)
        _CountryContent = CountryContent
        lblCountryCode.Text = MyContent.CountryCode
        txtCountryName.Text = MyContent.CountryName
        lblLang.Text = MyContent.Language.Description
        txtPageTitle.Text = MyContent.PageTitle
        txtMetaKeywords.Text = MyContent.MetaKeywords
        txtMetaContent.Text = MyContent.MetaContent
        txtContent.Text = MyContent.Content
        txtLinkDescription.Text = MyContent.LinkDescription
        txtAltTag.Text = MyContent.AltTag
        txtTitleTag.Text = MyContent.TitleTag
        txtCountryName.Focus()
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When validation fails, the form stays open and the stored record is left unchanged.
        If ValidateEntry() = False Then
            Exit Sub
        End If
        ' ValidateEntry does not check link description, alt tag or title tag, so these three can
        ' be saved empty.
        MyContent.CountryName = txtCountryName.Text.Trim
        MyContent.PageTitle = txtPageTitle.Text.Trim
        MyContent.MetaKeywords = txtMetaKeywords.Text.Trim
        MyContent.MetaContent = txtMetaContent.Text.Trim
        MyContent.Content = txtContent.Text.Trim
        MyContent.LinkDescription = txtLinkDescription.Text.Trim
        MyContent.AltTag = txtAltTag.Text.Trim
        MyContent.TitleTag = txtTitleTag.Text.Trim
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Checks five fields in screen order and stops at the first one that is empty after trimming.
    ''' If every field is blank or only spaces, the Country Name message is shown first.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtCountryName.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Country Name"
            txtCountryName.Focus()
            Return False
        End If
        If txtPageTitle.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Page Title"
            txtPageTitle.Focus()
            Return False
        End If

        If txtMetaKeywords.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Meta Keywords"
            txtMetaKeywords.Focus()
            Return False
        End If
        If txtMetaContent.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Meta Content"
            txtMetaContent.Focus()
            Return False
        End If

        If txtContent.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Banner Content"
            txtContent.Focus()
            Return False
        End If
        Return True
    End Function

End Class
