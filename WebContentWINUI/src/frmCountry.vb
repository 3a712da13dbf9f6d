Imports WebContentLib

''' <summary>
''' Edits one country's own row and its contact numbers. The per-language content (name, titles,
''' meta data) is edited in frmCountryContent. Open it only through ShowCountry.
''' </summary>
Public Class frmCountry
    Private _Country As Country
    Private ReadOnly Property MyCountry() As Country
        Get
            Return _Country
        End Get
    End Property

    Friend Sub ShowCountry(ByVal Country As Country)
        _Country = Country
        lblCountryCode.Text = MyCountry.CountryCode
        lblCountryName.Text = MyCountry.CountryName
        txtSEOName.Text = MyCountry.SEOName
        txtCurrencyCode.Text = MyCountry.CurrencyCode
        txtGoogleURL.Text = MyCountry.GoogleURL
        txtOfficeContactNumber.Text = MyCountry.OfficeContactNumber
        txtVirtualContactNumber.Text = MyCountry.VirtualContactNumber
        txtSEOName.Focus()
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The country is changed only after every required field passes; the changes reach the
    ''' server through the main window's Save.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then
            Exit Sub
        End If
        MyCountry.SEOName = txtSEOName.Text.Trim
        MyCountry.CurrencyCode = txtCurrencyCode.Text.Trim
        MyCountry.GoogleURL = txtGoogleURL.Text.Trim
        MyCountry.OfficeContactNumber = txtOfficeContactNumber.Text.Trim
        MyCountry.VirtualContactNumber = txtVirtualContactNumber.Text.Trim
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run top to bottom and stop at the first blank field. Currency code and Google URL
    ''' may stay empty.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtSEOName.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter SEO Name"
            txtSEOName.Focus()
            Return False
        End If
        If txtOfficeContactNumber.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Office Contact Number"
            txtOfficeContactNumber.Focus()
            Return False
        End If
        If txtVirtualContactNumber.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Virtual Contact Number"
            txtVirtualContactNumber.Focus()
            Return False
        End If
        Return True
    End Function

End Class
