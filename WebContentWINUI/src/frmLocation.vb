Imports WebContentLib

''' <summary>
''' Edits one location's own row: contact numbers, map position and status. The per-language
''' content is edited in frmLocationContent. Open it only through ShowEdit.
''' </summary>
Public Class frmLocation
    Private _Location As Location
    Private ReadOnly Property MyLocation() As Location
        Get
            Return _Location
        End Get
    End Property

    ''' <summary>
    ''' The select window hands on its grid's bound item, which is a Location.
    ''' </summary>
    Friend Sub ShowEdit(ByVal Location As Location)
        _Location = Location
        lblLocationCode.Text = MyLocation.LocationCode
        lblLocationName.Text = MyLocation.LocationName
        txtContactPhoneNumber.Text = MyLocation.ContactPhoneNumber
        txtContactVOPhoneNumber.Text = MyLocation.ContactVOPhoneNumber
        txtContactFaxNumber.Text = MyLocation.ContactFaxNumber
        txtCountryPrefix.Text = MyLocation.CountryPrefix
        cboMappingType.Items.Clear()
        For Each aType As GoogleMapType In [Enum].GetValues(GetType(GoogleMapType))
            cboMappingType.Items.Add(aType)
        Next
        cboMappingType.SelectedItem = MyLocation.MappingType
        chkIsActive.Checked = MyLocation.IsActive
        txtHorizontalPosition.Text = MyLocation.HorizontalPosition.ToString
        txtVerticalPosition.Text = MyLocation.VerticalPosition.ToString
        txtEnlargementSize.Text = MyLocation.EnlargementSize.ToString
        txtContactPhoneNumber.Focus()
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The location is changed only after every field passes; the changes reach the server
    ''' through the main window's Save.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub
        MyLocation.ContactPhoneNumber = txtContactPhoneNumber.Text.Trim
        MyLocation.ContactVOPhoneNumber = txtContactVOPhoneNumber.Text.Trim
        MyLocation.ContactFaxNumber = txtContactFaxNumber.Text.Trim
        MyLocation.CountryPrefix = txtCountryPrefix.Text.Trim
        If cboMappingType.SelectedIndex > -1 Then MyLocation.MappingType = CType(cboMappingType.SelectedItem, GoogleMapType)
        MyLocation.IsActive = chkIsActive.Checked
        MyLocation.HorizontalPosition = CDec(txtHorizontalPosition.Text.Trim)
        MyLocation.VerticalPosition = CDec(txtVerticalPosition.Text.Trim)
        MyLocation.EnlargementSize = CInt(txtEnlargementSize.Text.Trim)
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The phone numbers may stay empty; the map position and enlargement must be numbers.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Not IsNumeric(txtHorizontalPosition.Text.Trim) Then
            ToolStripStatusLabel1.Text = "Please enter Horizontal Position as a number"
            txtHorizontalPosition.Focus()
            Return False
        End If
        If Not IsNumeric(txtVerticalPosition.Text.Trim) Then
            ToolStripStatusLabel1.Text = "Please enter Vertical Position as a number"
            txtVerticalPosition.Focus()
            Return False
        End If
        Dim aSize As Integer
        If Not Integer.TryParse(txtEnlargementSize.Text.Trim, aSize) Then
            ToolStripStatusLabel1.Text = "Please enter Enlargement Size as a whole number"
            txtEnlargementSize.Focus()
            Return False
        End If
        Return True
    End Function

End Class
