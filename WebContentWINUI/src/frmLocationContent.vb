Imports WebContentLib

''' <summary>
''' Adds a location's content for one language and web domain, or edits one. Open it only
''' through ShowAdd or ShowEdit.
''' </summary>
Public Class frmLocationContent

    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit; btnOK reads it to choose between adding and updating.
    ''' </summary>
    Private CurrentMode As Mode

    ''' <summary>
    ''' Only ShowEdit sets this, so it is Nothing in Add mode.
    ''' </summary>
    Private _LocationContent As LocationContent
    Private ReadOnly Property MyLocationContent() As LocationContent
        Get
            Return _LocationContent
        End Get
    End Property

    ''' <summary>
    ''' Only ShowAdd sets _Location, _Language and _WebDomain, so all three are Nothing in Edit
    ''' mode.
    ''' </summary>
    Private _Location As Location
    Private ReadOnly Property MyLocation() As Location
        Get
            Return _Location
        End Get
    End Property

    Private _Language As Language
    Private ReadOnly Property MyLanguage() As Language
        Get
            Return _Language
        End Get
    End Property

    Private _WebDomain As WebDomain
    Private ReadOnly Property MyWebDomain() As WebDomain
        Get
            Return _WebDomain
        End Get
    End Property

    ''' <summary>
    ''' Edit mode sets only _LocationContent; the domain name is looked up in the domain list by
    ''' DomainCode.
    ''' </summary>
    Friend Sub ShowEdit(ByVal LocationContent As LocationContent)
        ' Must be set first, because every following line reads it through MyLocationContent.
        _LocationContent = LocationContent
        CurrentMode = Mode.Edit

        ' The code is a label, so Edit mode can change the name and texts but never the code.
        lblLocationCode.Text = MyLocationContent.LocationCode
        txtLocationName.Text = MyLocationContent.LocationName
        lblLanguage.Text = MyLocationContent.Language.Description
        ' Cleared first so that a DomainCode with no matching domain leaves the label blank. The
        ' loop has no early exit, so the last match wins.
        lblWebDomain.Text = String.Empty
        For Each oDomain As WebDomain In theSystem.WebDomainList
            If oDomain.DomainCode = MyLocationContent.DomainCode Then
                lblWebDomain.Text = oDomain.Description
            End If
        Next
        txtPageTitle.Text = MyLocationContent.PageTitle
        txtHeader.Text = MyLocationContent.Header
        txtHeaderDescription.Text = MyLocationContent.HeaderDescription
        txtMetaKeywords.Text = MyLocationContent.MetaKeywords
        txtMetaContent.Text = MyLocationContent.MetaContent
        txtAltTag.Text = MyLocationContent.AltTag
        txtAddressLine1.Text = MyLocationContent.LocationAddressLine1
        txtAddressLine2.Text = MyLocationContent.LocationAddressLine2
        txtAddressLine3.Text = MyLocationContent.LocationAddressLine3
        txtAboutLocation.Text = MyLocationContent.AboutLocation

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' The new content takes the location's name, so the name is shown but not edited here.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Location As Location, ByVal Language As Language, ByVal WebDomain As WebDomain)
        ' All three arguments are read without a Nothing check just below, so the caller must pass
        ' real objects.
        _Location = Location
        _Language = Language
        _WebDomain = WebDomain
        CurrentMode = Mode.Add

        lblLocationCode.Text = MyLocation.LocationCode
        txtLocationName.Text = MyLocation.LocationName
        ' Locked because AddLocationContent receives no name argument, so anything typed here in
        ' Add mode would be ignored.
        txtLocationName.ReadOnly = True
        lblLanguage.Text = MyLanguage.Description
        lblWebDomain.Text = MyWebDomain.Description
        ' The designer fills each text box with its own name, so every field is cleared here.
        txtPageTitle.Text = String.Empty
        txtHeader.Text = String.Empty
        txtHeaderDescription.Text = String.Empty
        txtMetaKeywords.Text = String.Empty
        txtMetaContent.Text = String.Empty
        txtAltTag.Text = String.Empty
        txtAddressLine1.Text = String.Empty
        txtAddressLine2.Text = String.Empty
        txtAddressLine3.Text = String.Empty
        txtAboutLocation.Text = String.Empty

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
        ' On failure the form stays open, with the reason in the status bar.
        If ValidateEntry() = False Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                ' The arguments follow AddLocationContent's parameter order: about text, address
                ' lines, meta keywords and content, page title, header, alt tag, header
                ' description, then domain. This is not the order the form fills them, so keep the
                ' positions aligned when editing this call.
                theSystem.AddLocationContent(MyLocation, MyLanguage, txtAboutLocation.Text.Trim, txtAddressLine1.Text.Trim, txtAddressLine2.Text.Trim, txtAddressLine3.Text.Trim, txtMetaKeywords.Text.Trim, txtMetaContent.Text.Trim, txtPageTitle.Text.Trim, txtHeader.Text.Trim, txtAltTag.Text.Trim, txtHeaderDescription.Text.Trim, MyWebDomain)
            Else
                ' In Edit mode the name box stays editable, so the content can be renamed. Every
                ' value is trimmed before it is stored.
                MyLocationContent.LocationName = txtLocationName.Text.Trim
                MyLocationContent.PageTitle = txtPageTitle.Text.Trim
                MyLocationContent.Header = txtHeader.Text.Trim
                MyLocationContent.HeaderDescription = txtHeaderDescription.Text.Trim
                MyLocationContent.MetaKeywords = txtMetaKeywords.Text.Trim
                MyLocationContent.MetaContent = txtMetaContent.Text.Trim
                MyLocationContent.AltTag = txtAltTag.Text.Trim
                MyLocationContent.LocationAddressLine1 = txtAddressLine1.Text.Trim
                MyLocationContent.LocationAddressLine2 = txtAddressLine2.Text.Trim
                MyLocationContent.LocationAddressLine3 = txtAddressLine3.Text.Trim
                MyLocationContent.AboutLocation = txtAboutLocation.Text.Trim
            End If
        Catch ex As Exception
            ' After the message, execution falls through to Close, so the form closes even when
            ' the add or update throws.
            MessageBox.Show("Error: " + ex.Message, "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in screen order and stop at the first field that is empty after trimming.
    ''' Header description, alt tag, address lines 2 and 3 and the text about the location may be
    ''' left empty.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        ' In Add mode this box holds the Location's own name, so the check fails only when that
        ' name is blank.
        If txtLocationName.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Location Name"
            txtLocationName.Focus()
            Return False
        End If
        If txtPageTitle.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Page Title"
            txtPageTitle.Focus()
            Return False
        End If
        If txtHeader.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter H1 Header"
            txtHeader.Focus()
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
        If txtAddressLine1.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Address"
            txtAddressLine1.Focus()
            Return False
        End If
        Return True
    End Function

End Class
