' Shows one CityOnDomain's office type, city, language and web domain as labels, and lets the user
' edit only its link description, which OK writes back before closing.
Imports WebContentLib

Public Class frmCityOnDomain
    Private _CityOnDomain As CityOnDomain

    Private ReadOnly Property MyCityOnDomain() As CityOnDomain
        Get
            Return _CityOnDomain
        End Get
    End Property

    Friend Sub ShowCityOnDomain(ByVal CityOnDomain As CityOnDomain)
        ' Stored first because LoadWebDomain and the labels below read it through MyCityOnDomain.
        _CityOnDomain = CityOnDomain

        Me.LoadWebDomain()

        ' Any office type other than VIRTUAL_OFFICE shows as Serviced Office.
        If CityOnDomain.OfficeType = OfficeType.VIRTUAL_OFFICE Then
            lblOfficeType.Text = "Virtual Office"
        Else
            lblOfficeType.Text = "Serviced Office"
        End If

        lblCityCode.Text = MyCityOnDomain.CityCode
        lblLanguage.Text = MyCityOnDomain.Language.Description
        txtLinkDescription.Text = MyCityOnDomain.LinkDescription
        ToolStripStatusLabel1.Text = String.Empty

        Me.Show()
    End Sub

    Private Sub LoadWebDomain()
        ' The loop doesn't stop at a match, so the last matching domain sets the label; with none,
        ' the label keeps its earlier text.
        For Each _WebDomain As WebDomain In theSystem.WebDomainList
            If _WebDomain.DomainCode = MyCityOnDomain.DomainCode Then
                lblWebDomain.Text = _WebDomain.Description
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then Exit Sub

        ' Whitespace-only input is saved as empty; other text is saved untrimmed.
        If txtLinkDescription.Text.Trim.Length = 0 Then txtLinkDescription.Text = String.Empty

        MyCityOnDomain.LinkDescription = txtLinkDescription.Text

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel writes nothing back.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        Return True
    End Function

End Class
