''' <summary>
''' A form that either edits an existing page content record or collects the fields for a new one.
''' The caller must open it with ShowEdit or ShowAdd. Each stores its inputs in the private fields,
''' sets CurrentMode, fills the labels and text boxes, and shows the form. On OK, ValidateEntry
''' checks the required fields. In Add mode the trimmed text then goes to
''' Globals.theSystem.AddPageContent; in Edit mode it is written back onto the held PageContent
''' object. The form closes and disposes itself after OK or Cancel.
''' </summary>
Public Class frmPageContent

    ''' <summary>
    ''' Set only by ShowEdit or ShowAdd, and read by btnOK_Click to choose between adding a record
    ''' and changing the held one.
    ''' </summary>
    Dim CurrentMode As Mode
    ''' <summary>
    ''' Assigned only in ShowEdit; Add mode uses the template, language and domain fields below
    ''' instead.
    ''' </summary>
    Dim _PageContent As WebContentLib.PageContent
    Private ReadOnly Property MyPageContent() As WebContentLib.PageContent
        Get
            Return _PageContent
        End Get
    End Property
    ''' <summary>
    ''' These three are assigned only in ShowAdd and are passed on to AddPageContent when OK is
    ''' pressed.
    ''' </summary>
    Dim _PageTemplate As WebContentLib.PageTemplate
    Private ReadOnly Property MyPageTemplate() As WebContentLib.PageTemplate
        Get
            Return _PageTemplate
        End Get
    End Property
    Dim _Language As WebContentLib.Language
    Private ReadOnly Property MyLanguage() As WebContentLib.Language
        Get
            Return _Language
        End Get
    End Property
    Dim _WebDomain As WebContentLib.WebDomain
    Private ReadOnly Property MyWebDomain() As WebContentLib.WebDomain
        Get
            Return _WebDomain
        End Get
    End Property


#Region "Show in Edit Mode"
    Friend Sub ShowEdit(ByVal PageContent As WebContentLib.PageContent)

        ' Must be assigned before LoadWebDomain runs, because that method reads
        ' MyPageContent.DomainCode.
        _PageContent = PageContent
        CurrentMode = Mode.Edit

        lblPageID.Text = MyPageContent.PageID
        lblPage.Text = MyPageContent.Description
        lblLanguage.Text = MyPageContent.Language.Description
        LoadWebDomain()
        txtPageContentDesc.Text = MyPageContent.PageContentDescription
        txtPageTitle.Text = MyPageContent.PageTitle
        txtMetaContent.Text = MyPageContent.MetaContent
        txtMetaKeywords.Text = MyPageContent.MetaKeywords
        txtHeaderDescription.Text = MyPageContent.HeaderDescription
        txtLinkText.Text = MyPageContent.LinkDescription
        txtPostBackURL.Text = MyPageContent.PostbackURL
        txtSEOName.Text = MyPageContent.SEOName
        txtFooterDescription.Text = MyPageContent.FooterDescription

        ' Clears any validation message left by ValidateEntry.
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

#End Region

#Region "Show in Add Mode"
    Friend Sub ShowAdd(ByVal PageTemplate As WebContentLib.PageTemplate, ByVal Language As WebContentLib.Language, ByVal WebDomain As WebContentLib.WebDomain)
        _PageTemplate = PageTemplate
        _Language = Language
        _WebDomain = WebDomain
        CurrentMode = Mode.Add
        ' A placeholder, because no page ID exists before the record is added.
        lblPageID.Text = "--Calculated--"
        lblPage.Text = PageTemplate.Description
        lblLanguage.Text = MyLanguage.Description
        lblWebDomain.Text = MyWebDomain.Description
        txtPageContentDesc.Text = String.Empty
        txtPageTitle.Text = String.Empty
        txtMetaKeywords.Text = String.Empty
        txtMetaContent.Text = String.Empty
        txtHeaderDescription.Text = String.Empty
        txtLinkText.Text = String.Empty
        txtSEOName.Text = String.Empty
        txtPostBackURL.Text = String.Empty
        txtFooterDescription.Text = String.Empty

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

#End Region

#Region "Cancel from_click() button"
    ''' <summary>
    ''' Discards the entry: in Edit mode nothing has touched the PageContent yet, since values are
    ''' copied onto it only in btnOK_Click.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()

    End Sub
#End Region

#Region "Ok from_click button()"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' On failure the form stays open, showing the status message and focus that ValidateEntry
        ' set.
        If ValidateEntry() = False Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                Globals.theSystem.AddPageContent(MyPageTemplate, MyLanguage, MyWebDomain, txtPageContentDesc.Text.Trim, txtPageTitle.Text.Trim, txtMetaKeywords.Text.Trim, txtMetaContent.Text.Trim, txtHeaderDescription.Text.Trim, txtLinkText.Text.Trim, txtSEOName.Text.Trim, txtPostBackURL.Text.Trim, txtFooterDescription.Text.Trim)
            Else
                ' Properties are written straight onto the object given to ShowEdit, one at a
                ' time. If a setter throws, the earlier ones keep their new values.
                MyPageContent.PageContentDescription = txtPageContentDesc.Text.Trim
                MyPageContent.PageTitle = txtPageTitle.Text.Trim
                MyPageContent.MetaKeywords = txtMetaKeywords.Text.Trim
                MyPageContent.MetaContent = txtMetaContent.Text.Trim
                MyPageContent.HeaderDescription = txtHeaderDescription.Text.Trim
                MyPageContent.LinkDescription = txtLinkText.Text.Trim
                MyPageContent.SEOName = txtSEOName.Text.Trim
                MyPageContent.PostbackURL = txtPostBackURL.Text.Trim
                MyPageContent.FooterDescription = txtFooterDescription.Text.Trim
            End If

        Catch ex As Exception
            ' After the message the code still falls through to Close, so the typed text is lost.
            MessageBox.Show("Error: " + ex.Message, "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        Me.Close()
        Me.Dispose()

    End Sub
#End Region

#Region "Validate entries"
    ''' <summary>
    ''' Checks six fields in form order and stops at the first one that is empty after trimming. For
    ''' example, "   " trims to length 0 and fails. SEO name, postback URL and footer may be left
    ''' blank.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtPageContentDesc.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Page Content Description"
            txtPageContentDesc.Focus()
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
            ToolStripStatusLabel1.Text = "Please enter Meata Content"
            txtMetaContent.Focus()
            Return False
        End If
        If txtHeaderDescription.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Text in Header"
            txtHeaderDescription.Focus()
            Return False
        End If

        If txtLinkText.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Navigation Text"
            txtLinkText.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

#Region "Loading Web Domain"
    ''' <summary>
    ''' Scans the whole WebDomainList comparing DomainCode. If several domains match, the last one
    ''' sets the label; if none match, the label keeps its earlier text.
    ''' </summary>
    Private Sub LoadWebDomain()
        Dim oDomain As WebContentLib.WebDomain
        For Each oDomain In Globals.theSystem.WebDomainList
            If oDomain.DomainCode = MyPageContent.DomainCode Then
                lblWebDomain.Text = oDomain.Description

            End If
        Next
    End Sub

#End Region

#Region "Mode Enumnertaor"
    ''' <summary>
    ''' Set by the two Show methods and read only in btnOK_Click.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum
#End Region

End Class
