' Shows one CityContent's fields in editable boxes and writes the edits back into that same object
' when OK is clicked. ShowCityContent must be called first, because it stores the object that
' btnOK_Click later updates. OK copies nothing until ValidateEntry passes. Cancel closes the form
' without copying anything.
Option Explicit On

Imports WebContentLib

Public Class frmCityContent

#Region "Class Variable"
    ''' <summary>
    ''' Set only by ShowCityContent. MyContent returns this field, so it is Nothing until that
    ''' method has run.
    ''' </summary>
    Private _CityContent As CityContent
#End Region

#Region "Private Properties"
    Private ReadOnly Property MyContent() As CityContent
        Get
            Return _CityContent
        End Get
    End Property
#End Region


#Region "Public Function"

    ''' <summary>
    ''' Fills each control from the object, clears any leftover validation message and opens the
    ''' form with Show. Show does not wait, so this method returns before the user edits anything.
    ''' City code and language go into labels, so they are shown but cannot be edited.
    ''' </summary>
    Friend Sub ShowCityContent(ByVal CityContent As CityContent)
        _CityContent = CityContent
        lblCityCode.Text = MyContent.CityCode
        txtCityName.Text = MyContent.CityName
        lblLang.Text = MyContent.Language.Description
        txtPageTitle.Text = MyContent.PageTitle
        txtMetaKeywords.Text = MyContent.MetaKeywords
        txtMetaContent.Text = MyContent.MetaContent
        txtH1Tag.Text = MyContent.H1Tag
        rtxtCityBanner.Text = MyContent.BannerContent
        txtFooterDescription.Text = MyContent.FooterDescription
        txtTitleTag.Text = MyContent.TitleTag
        txtMainContent.Text = MyContent.MainContent
        txtCityName.Focus()
        ToolStripStatusLabel1.Text = String.Empty
        Show()
    End Sub
#End Region

#Region "Private Event"

#Region "Windows Form Event"
    ''' <summary>
    ''' Leaves MyContent exactly as it was, because no field is copied back.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub
    ''' <summary>
    ''' City code and language are not written back, since they appear only in labels.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open, with the message in the status bar and focus on the box
        ' that failed.
        If Not ValidateEntry() Then Exit Sub
        MyContent.CityName = txtCityName.Text
        MyContent.PageTitle = txtPageTitle.Text
        MyContent.MetaKeywords = txtMetaKeywords.Text
        MyContent.MetaContent = txtMetaContent.Text
        MyContent.H1Tag = txtH1Tag.Text
        MyContent.BannerContent = rtxtCityBanner.Text
        MyContent.FooterDescription = txtFooterDescription.Text
        MyContent.TitleTag = txtTitleTag.Text
        MyContent.MainContent = txtMainContent.Text
        Close()
        Dispose()
    End Sub

#End Region

#End Region

#Region "Private Function"

    ''' <summary>
    ''' Checks the boxes in a fixed order and stops at the first one whose trimmed text is empty.
    ''' For example, a city name of "   " fails, while "x" passes. Main content is never checked, so
    ''' it may be left empty.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtCityName.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter City Name"
            txtCityName.Focus()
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
        If txtH1Tag.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter H1 Tag"
            txtH1Tag.Focus()
            Return False
        End If
        If rtxtCityBanner.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Banner Content"
            rtxtCityBanner.Focus()
            Return False
        End If
        If txtFooterDescription.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Description in Footer"
            txtFooterDescription.Focus()
            Return False
        End If
        If txtTitleTag.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Title Tag"
            txtTitleTag.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

End Class
