' Edits the link description and Google URL of one CountryOnDomain record in a form.
' ShowCountryOnDomain must be called first: it stores the record, fills the labels and text boxes,
' finds the matching WebDomain in theSystem.WebDomainList and shows the form. On OK the entry is
' validated. If the change-all box is checked, each row for that domain and language becomes a
' CountryOnDomain carrying the entered URL. The record's own fields are then updated and the form
' closes.
Imports WebContentLib
Public Class frmCountryOnDomain
    ''' <summary>
    ''' Filled only in btnOK_Click when the change-all box is checked.
    ''' </summary>
    Dim CODDataView As DataView

    Private ReadOnly Property MyCountryOnDomain() As CountryOnDomain
        Get
            Return _CountryOnDomain
        End Get
    End Property
    Private _CountryOnDomain As CountryOnDomain

    Private ReadOnly Property SelectedWebDomain() As WebDomain
        Get
            Return _SelectedWebDomain
        End Get
    End Property
    Private _SelectedWebDomain As WebDomain


    Friend Sub ShowCountryOnDomain(ByVal CountryOnDomain As CountryOnDomain)
        Me._CountryOnDomain = CountryOnDomain
        lblCountryCode.Text = MyCountryOnDomain.CountryCode
        lblLanguage.Text = MyCountryOnDomain.Language.Description
        LoadWebDomain()
        txtDescription.Text = MyCountryOnDomain.LinkDescription
        txtGoogleURL.Text = MyCountryOnDomain.GoogleURL
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub LoadWebDomain()
        ' If several domains match, the last one wins. If none match, lblWebDomain keeps its old
        ' text and SelectedWebDomain keeps its previous value, which is Nothing on first use.
        For Each objWebDomain As WebDomain In theSystem.WebDomainList
            If objWebDomain.DomainCode = MyCountryOnDomain.DomainCode Then
                lblWebDomain.Text = objWebDomain.Description
                Me._SelectedWebDomain = objWebDomain
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() = False Then
            Exit Sub
        Else

            If chkChangeAll.Checked Then
                CODDataView = theSystem.GetCountryOnDomainList(SelectedWebDomain, MyCountryOnDomain.Language)
                Dim objCOD As CountryOnDomain
                ' Rows whose DomainCode differs from the selected domain's code are skipped.
                For idx As Integer = 0 To CODDataView.Count - 1
                    ' domain code on coutry on domain table is 1 not 2 as it is with webcotent table 
                    If CInt(CODDataView.Item(idx).Item("DomainCode")) = SelectedWebDomain.DomainCode Then
                        objCOD = New CountryOnDomain(CODDataView.Item(idx))
                        objCOD.GoogleURL = txtGoogleURL.Text
                    End If
                Next
            End If

            MyCountryOnDomain.LinkDescription = txtDescription.Text
            MyCountryOnDomain.GoogleURL = txtGoogleURL.Text
            Me.Close()
            Me.Dispose()

        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean

        ' Only the description is required, so an empty Google URL passes.
        If Not (txtDescription.Text.Length > 0) Then
            ToolStripStatusLabel1.Text = "Please Enter Link Description"
            txtDescription.Focus()
            Return False
        End If

        Return True
    End Function

End Class
