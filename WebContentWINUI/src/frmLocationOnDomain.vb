' Edits one LocationOnDomain: ShowEdit stores it, fills the labels, text box and checkbox from it
' and shows the form without blocking. OK writes the SEO name and show flag back into that same
' object, so the caller sees the edits through its own reference, while Cancel leaves it
' unchanged.
#Region " Imports "

Imports WebContentLib
#End Region

#Region " Control "

Public Class frmLocationOnDomain

    Private ReadOnly Property MyLocationOnDomain() As LocationOnDomain
        Get
            Return _LocationOnDomain
        End Get
    End Property

    Friend Sub ShowEdit(ByVal LocationOnDomain As LocationOnDomain)
        ' Must be set before loading, because LoadLocationonDomain reads through
        ' MyLocationOnDomain and would fail on Nothing.
        _LocationOnDomain = LocationOnDomain
        LoadLocationonDomain()
        Me.Show()
    End Sub

    Private Sub LoadLocationonDomain()
        lblWebDomain.Text = MyLocationOnDomain.DomainCode.ToString
        lblLocationCode.Text = MyLocationOnDomain.LocationCode
        txtSEOName.Text = MyLocationOnDomain.SEOName
        chkShowLocation.Checked = MyLocationOnDomain.ShowLocation

        ' Selecting the whole name before focusing lets typing replace it at once.
        txtSEOName.SelectAll()
        txtSEOName.Focus()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        ' Line breaks the multiline box allows are removed, then spaces are trimmed.
        MyLocationOnDomain.SEOName = txtSEOName.Text.Replace(vbCr, "").Replace(vbLf, "").Trim
        MyLocationOnDomain.ShowLocation = chkShowLocation.Checked
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean

        Return True

    End Function

#Region " Private Variables "

    ''' <summary>
    ''' Set only by ShowEdit.
    ''' </summary>
    Private _LocationOnDomain As LocationOnDomain

#End Region


End Class
#End Region
