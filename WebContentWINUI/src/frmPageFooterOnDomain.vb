' A Windows Forms dialog that adds or edits a footer link tied to a web domain for a page
' template. ShowAdd or ShowEdit sets the mode, the template and, in edit mode, the footer. They
' then fill the domain and index combo boxes and show the form. OK validates the four inputs and
' then either asks theSystem to create a new footer or writes the edited values onto the existing
' footer object. The form closes and disposes itself after OK or Cancel.
Imports ValbeRel.clsUtility
Imports WebContentLib

Public Class frmPageFooterOnDomain
    Private Enum Mode
        Add
        Edit
    End Enum

    Private _PageFooter As PageFooterOnDomain
    Private _PageTemplate As PageTemplate
    Private CurrentMode As Mode

#Region "Properties"
    Private ReadOnly Property MyPageFooter() As WebContentLib.PageFooterOnDomain
        Get
            Return _PageFooter
        End Get
    End Property

    Private ReadOnly Property MyPageTemplate() As PageTemplate
        Get
            Return _PageTemplate
        End Get
    End Property

    ''' <summary>
    ''' Combo item 0 is the "--Select--" placeholder, so combo index n maps to WebDomainList(n - 1);
    ''' for example, index 3 returns list item 2, and the placeholder returns Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedDomain() As WebDomain
        Get
            If cboWebDomain.SelectedIndex > 0 Then
                Return DirectCast( _
                    theSystem.WebDomainList(cboWebDomain.SelectedIndex - 1), WebDomain)
            Else
                Return Nothing
            End If
        End Get
    End Property
#End Region

#Region "Control's methods"

    ''' <summary>
    ''' _PageFooter is not set here, because LoadDomain and LoadIndex read MyPageFooter only in Edit
    ''' mode.
    ''' </summary>
    Friend Sub ShowAdd(ByVal PageTemplate As PageTemplate)
        CurrentMode = Mode.Add
        _PageTemplate = PageTemplate
        lblPageDescription.Text = PageTemplate.Description

        LoadDomain()
        txtLinkURL.Text = String.Empty
        LoadIndex()
        txtLinkDescription.Text = String.Empty
        txtLinkTag.Text = String.Empty

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal PageTemplate As PageTemplate, _
        ByVal PageFooterOnDomain As PageFooterOnDomain)
        ' CurrentMode and _PageFooter must be assigned before LoadDomain and LoadIndex run, since
        ' both read MyPageFooter in Edit mode.
        CurrentMode = Mode.Edit
        _PageTemplate = PageTemplate
        _PageFooter = PageFooterOnDomain
        lblPageDescription.Text = PageTemplate.Description

        LoadDomain()
        txtLinkURL.Text = MyPageFooter.LinkURL
        LoadIndex()
        txtLinkDescription.Text = MyPageFooter.LinkDescription
        txtLinkTag.Text = MyPageFooter.LinkTag

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub LoadDomain()
        cboWebDomain.Items.Clear()
        cboWebDomain.Items.Add("--Select--")
        Dim Sel As Integer = 0
        Dim I As Integer = 0
        For Each aDomain As WebDomain In theSystem.WebDomainList
            cboWebDomain.Items.Add(aDomain.Description)
            I += 1

            If CurrentMode = Mode.Edit Then
                If aDomain.DomainCode = MyPageFooter.DomainCode Then
                    Sel = I
                End If
            End If
        Next

        If cboWebDomain.Items.Count > 0 Then 'select none was added
            ' Sel stays 0 when no domain matches, or in Add mode, so the placeholder is selected.
            If Sel > 0 Then
                cboWebDomain.SelectedIndex = Sel
            Else
                cboWebDomain.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub LoadIndex()
        cboIndex.Items.Clear()
        Dim SelectedIndex As Integer = 0

        ' In Add mode the only item is a fixed "--Calculated--" entry, and the chosen index is not
        ' passed when adding.
        If CurrentMode = Mode.Add Then
            cboIndex.Items.Add("--Calculated--")
        Else
            ' Edit mode lists 1 to CurIndex; for example, CurIndex 4 gives items 1 to 4, and a
            ' MyIndex of "3" selects position 2. A non-numeric or unmatched MyIndex leaves
            ' position 0, which is item 1.
            Dim CurIndex As Integer = theSystem.GetNextFooterOnDomainIndex(MyPageTemplate)
            For i As Integer = 0 To CurIndex - 1
                cboIndex.Items.Add(i + 1)

                If IsNumeric(MyPageFooter.MyIndex) AndAlso _
                        CInt(MyPageFooter.MyIndex) = i + 1 Then
                    SelectedIndex = i
                End If
            Next
        End If

        If cboIndex.Items.Count > 0 Then
            cboIndex.SelectedIndex = SelectedIndex
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                ' ValidateEntry has already rejected the placeholder in Add mode, so
                ' SelectedDomain is set here.
                If SelectedDomain IsNot Nothing Then
                    theSystem.AddFooterOnDomainContent(MyPageTemplate, SelectedDomain, _
                    txtLinkURL.Text, txtLinkDescription.Text, txtLinkTag.Text)
                End If
            Else
                ' Edit mode changes the footer object in place; the domain combo is not read back.
                MyPageFooter.MyIndex = CStr(cboIndex.SelectedItem)
                MyPageFooter.LinkURL = txtLinkURL.Text
                MyPageFooter.LinkDescription = txtLinkDescription.Text
                MyPageFooter.LinkTag = txtLinkTag.Text
            End If
        Catch ex As Exception
            ' An error is reported, but the form still closes below.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The checks run in order and stop at the first failure, which sets the status label and
        ' focuses that field; the domain is required only in Add mode.
        If CurrentMode = Mode.Add AndAlso cboWebDomain.SelectedIndex = 0 Then
            ToolStripStatusLabel1.Text = "Please select Page Domain"
            cboWebDomain.Focus()
            cboWebDomain.SelectAll()
            Return False
        End If

        ' Trim makes whitespace-only input count as empty.
        If txtLinkURL.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Link URL"
            txtLinkURL.Focus()
            txtLinkURL.SelectAll()
            Return False
        End If

        If txtLinkDescription.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Link Description"
            txtLinkDescription.Focus()
            txtLinkDescription.SelectAll()
            Return False
        End If

        If txtLinkTag.Text.Trim.Length = 0 Then
            ToolStripStatusLabel1.Text = "Please enter Link Tag"
            txtLinkTag.Focus()
            txtLinkTag.SelectAll()
            Return False
        End If

        Return True
    End Function


#End Region


End Class
