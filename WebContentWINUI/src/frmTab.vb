Imports WebContentLib

''' <summary>
''' Adds a tab to a page template or edits one. Open it only through ShowAdd or ShowEdit.
''' </summary>
Public Class frmTab
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set only in ShowEdit; Nothing in Add mode.
    ''' </summary>
    Private _Tab As Tab
    ''' <summary>
    ''' The page the tab belongs to. ShowAdd receives it as an argument, and ShowEdit takes it from
    ''' the tab's ParentPage.
    ''' </summary>
    Private _PageTemplate As PageTemplate
    Private CurrentMode As Mode

#Region "Properties"
    Private ReadOnly Property MyTab() As Tab
        Get
            Return _Tab
        End Get
    End Property

    Private ReadOnly Property MyPageTemplate() As PageTemplate
        Get
            Return _PageTemplate
        End Get
    End Property

    ''' <summary>
    ''' Item 0 is the "--Select--" placeholder, so combo item n maps to PageTemplateList(n - 1).
    ''' </summary>
    Private ReadOnly Property SelectedLinkToPage() As PageTemplate
        Get
            If cboLinkToPage.SelectedIndex > 0 Then
                Return DirectCast(theSystem.PageTemplateList(cboLinkToPage.SelectedIndex - 1), PageTemplate)
            Else
                Return Nothing
            End If
        End Get
    End Property
#End Region

#Region "Control's methods"

    ''' <summary>
    ''' PageTemplate must not be Nothing, since its Description is read at once. No tab exists yet,
    ''' so a placeholder is shown for the tab ID.
    ''' </summary>
    Friend Sub ShowAdd(ByVal PageTemplate As PageTemplate)
        CurrentMode = Mode.Add
        _PageTemplate = PageTemplate
        lblPageDescription.Text = MyPageTemplate.Description
        lblTabID.Text = "--Calculated--"

        txtDescription.Text = String.Empty
        LoadLinkToPage()
        LoadIndex()
        ' New tabs start with the status box checked.
        chkStatus.Checked = True

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal Tab As Tab)
        ' The mode and tab must be set before LoadLinkToPage and LoadIndex, which read MyTab in
        ' Edit mode.
        CurrentMode = Mode.Edit
        _Tab = Tab
        ' The page is taken from the tab itself, so a tab is always edited under its own page.
        _PageTemplate = Tab.ParentPage
        lblPageDescription.Text = MyPageTemplate.Description
        lblTabID.Text = MyTab.TabID.ToString

        txtDescription.Text = MyTab.Description
        LoadLinkToPage()
        LoadIndex()
        chkStatus.Checked = MyTab.Status

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' Lists every page template after the placeholder. In Edit mode the entry whose PageID equals
    ''' the tab's TabLinkToPageID is selected; otherwise the placeholder stays. Example: if the
    ''' linked page is first in PageTemplateList, Sel becomes 1.
    ''' </summary>
    Private Sub LoadLinkToPage()
        cboLinkToPage.Items.Clear()
        cboLinkToPage.Items.Add("--Select--")
        Dim Sel As Integer = 0
        For Each aPage As PageTemplate In theSystem.PageTemplateList
            cboLinkToPage.Items.Add(aPage.Description)

            If CurrentMode = Mode.Edit AndAlso aPage.PageID = MyTab.TabLinkToPageID Then
                Sel = cboLinkToPage.Items.Count - 1
            End If
        Next
        cboLinkToPage.SelectedIndex = Sel
    End Sub

    ''' <summary>
    ''' In Edit mode the items are 1 to the page's next tab index, and list position i holds
    ''' value i + 1.
    ''' </summary>
    Private Sub LoadIndex()
        cboIndex.Items.Clear()
        Dim SelectedIndex As Integer = 0

        If CurrentMode = Mode.Add Then
            cboIndex.Items.Add("--Calculated--")
        Else
            ' Example: if GetNextTabIndex returns 4, items 1 to 4 are listed, and a tab with
            ' MyIndex 2 selects position 1.
            Dim CurIndex As Integer = theSystem.GetNextTabIndex(MyTab.PageID)
            For i As Integer = 0 To CurIndex - 1
                cboIndex.Items.Add(i + 1)

                If MyTab.MyIndex = i + 1 Then
                    SelectedIndex = i
                End If
            Next
        End If

        ' Position 0 is selected when no item matches the tab's index.
        cboIndex.SelectedIndex = SelectedIndex
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' AddTab saves the new tab at once; an edit stays pending until the main window's Save.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                ' In Add mode the index combo is not read; AddTab gets only the page, description,
                ' linked page and status.
                theSystem.AddTab(MyPageTemplate, txtDescription.Text.Trim, SelectedLinkToPage, chkStatus.Checked)
            Else
                MyTab.Description = txtDescription.Text.Trim
                ' SelectedLinkToPage is not Nothing here, because ValidateEntry has already
                ' rejected the placeholder.
                MyTab.TabLinkToPageID = SelectedLinkToPage.PageID
                ' Edit mode fills the combo with integers, so CInt reads the chosen index back as
                ' a number.
                MyTab.MyIndex = CInt(cboIndex.SelectedItem)
                MyTab.Status = chkStatus.Checked
            End If
        Catch ex As Exception
            ' A failure is only reported; the form still closes below.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Both checks apply in either mode: first a description that is blank after trimming, then the
    ''' placeholder link. The first failure sets the status text and focus, and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtDescription.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Tab Description"
            txtDescription.Focus()
            txtDescription.SelectAll()
            Return False
        End If

        If cboLinkToPage.SelectedIndex <= 0 Then
            ToolStripStatusLabel1.Text = "Please select Link To Page"
            cboLinkToPage.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

End Class
