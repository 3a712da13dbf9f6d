Imports WebContentLib

''' <summary>
''' Adds a news item for a language and domain, or edits one. Open it only through ShowAdd or
''' ShowEdit.
''' </summary>
Public Class frmNews

    Private Enum Mode
        Add
        Edit
    End Enum

    Private _News As News
    Private _Language As Language
    Private _WebDomain As WebDomain
    Private CurrentMode As Mode

#Region "Properties"
    Private ReadOnly Property MyNews() As News
        Get
            Return _News
        End Get
    End Property
    Private ReadOnly Property MyLanguage() As Language
        Get
            Return _Language
        End Get
    End Property
    Private ReadOnly Property MyWebDomain() As WebDomain
        Get
            Return _WebDomain
        End Get
    End Property
#End Region

#Region "Show in Add and Edit Mode"
    Friend Sub ShowAdd(ByVal Language As Language, ByVal WebDomain As WebDomain)
        CurrentMode = Mode.Add
        _Language = Language
        _WebDomain = WebDomain
        lblNewsID.Text = "--Calculated--"
        lblLanguage.Text = MyLanguage.Description
        lblWebDomain.Text = MyWebDomain.Description

        txtNewsName.Text = String.Empty
        txtNewsTitle.Text = String.Empty
        txtNewsDescription.Text = String.Empty
        txtGreyBoxDescription.Text = String.Empty
        LoadIndex()
        chkStatus.Checked = True

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' Edit mode sets only _News; the domain name is looked up in the domain list by DomainCode.
    ''' </summary>
    Friend Sub ShowEdit(ByVal News As News)
        CurrentMode = Mode.Edit
        _News = News
        lblNewsID.Text = MyNews.NewsID.ToString
        lblLanguage.Text = MyNews.Language.Description
        LoadWebDomain()

        txtNewsName.Text = MyNews.NewsName
        txtNewsTitle.Text = MyNews.NewsTitle
        txtNewsDescription.Text = MyNews.NewsDescription
        txtGreyBoxDescription.Text = MyNews.GreyBoxDescription
        LoadIndex()
        chkStatus.Checked = MyNews.Status

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
#End Region

    Private Sub LoadWebDomain()
        For Each oDomain As WebDomain In theSystem.WebDomainList
            If oDomain.DomainCode = MyNews.DomainCode Then
                lblWebDomain.Text = oDomain.Description
            End If
        Next
    End Sub

    ''' <summary>
    ''' In Edit mode the items are 1 to the next index of the news item's domain and language,
    ''' and list position i holds value i + 1.
    ''' </summary>
    Private Sub LoadIndex()
        cboIndex.Items.Clear()
        Dim SelectedIndex As Integer = 0

        If CurrentMode = Mode.Add Then
            cboIndex.Items.Add("--Calculated--")
        Else
            Dim CurIndex As Integer = theSystem.GetNextNewsIndex(MyNews.DomainCode, MyNews.Language.LanguageCode)
            For i As Integer = 0 To CurIndex - 1
                cboIndex.Items.Add(i + 1)

                If CInt(MyNews.MyIndex) = i + 1 Then
                    SelectedIndex = i
                End If
            Next
        End If

        cboIndex.SelectedIndex = SelectedIndex
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A new item goes after the highest index of its domain and language. Neither path saves;
    ''' the changes reach the server through the main window's Save.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                theSystem.AddNews(MyWebDomain, MyLanguage, txtNewsTitle.Text.Trim, txtNewsName.Text.Trim, _
                    txtNewsDescription.Text.Trim, txtGreyBoxDescription.Text.Trim, chkStatus.Checked, _
                    CShort(theSystem.GetNextNewsIndex(MyWebDomain.DomainCode, MyLanguage.LanguageCode)))
            Else
                MyNews.NewsName = txtNewsName.Text.Trim
                MyNews.NewsTitle = txtNewsTitle.Text.Trim
                MyNews.NewsDescription = txtNewsDescription.Text.Trim
                MyNews.GreyBoxDescription = txtGreyBoxDescription.Text.Trim
                MyNews.MyIndex = CStr(cboIndex.SelectedItem)
                MyNews.Status = chkStatus.Checked
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in screen order and stop at the first empty field; the grey box text may be
    ''' left empty.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtNewsName.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter News Name"
            txtNewsName.Focus()
            Return False
        End If

        If txtNewsTitle.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter News Title"
            txtNewsTitle.Focus()
            Return False
        End If

        If txtNewsDescription.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter News Description"
            txtNewsDescription.Focus()
            Return False
        End If

        Return True
    End Function

End Class
