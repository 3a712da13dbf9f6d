Imports WebContentLib

''' <summary>
''' Adds a facility line to a location in one language, or edits one. Open it only through
''' ShowAdd or ShowEdit.
''' </summary>
Public Class frmLocationFacility

    Private Enum Mode
        Add
        Edit
    End Enum

    Private _FacilityType As FacilityType
    Private ReadOnly Property MyFacilityType() As FacilityType
        Get
            Return _FacilityType
        End Get
    End Property

    Private _Location As Location
    Private ReadOnly Property MyLocation() As Location
        Get
            Return _Location
        End Get
    End Property

    Private _Language As Language
    Private ReadOnly Property MyLanguage() As Language
        Get
            Return _Language
        End Get
    End Property

    Private _LocationFacilityContent As LocationFacilityContent
    Private ReadOnly Property MyFacilityContent() As LocationFacilityContent
        Get
            Return _LocationFacilityContent
        End Get
    End Property

    Private CurrentMode As Mode

    ''' <summary>
    ''' Location is Nothing when the chosen city has no locations; OK then asks for one.
    ''' </summary>
    Friend Sub ShowAdd(ByVal FacilityType As FacilityType, ByVal Location As Location, ByVal Language As Language)
        _FacilityType = FacilityType
        _Location = Location
        _Language = Language
        CurrentMode = Mode.Add

        If Location Is Nothing Then
            lblLocationCode.Text = String.Empty
        Else
            lblLocationCode.Text = Location.LocationCode
        End If
        lblFacilityType.Text = FacilityType.Description
        lblLanguage.Text = Language.Description
        txtContent.Text = String.Empty
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal FacilityContent As LocationFacilityContent)
        _LocationFacilityContent = FacilityContent
        CurrentMode = Mode.Edit

        lblLocationCode.Text = MyFacilityContent.LocationCode
        lblFacilityType.Text = MyFacilityContent.FacilityType.Description
        lblLanguage.Text = MyFacilityContent.Language.Description
        txtContent.Text = MyFacilityContent.Content
        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Neither path saves; the changes reach the server through the main window's Save.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        If CurrentMode = Mode.Add Then
            MyLocation.AddLocationFacilityContent(MyFacilityType, txtContent.Text.Trim, MyLanguage)
        Else
            MyFacilityContent.Content = txtContent.Text.Trim
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.Add AndAlso MyLocation Is Nothing Then
            ToolStripStatusLabel1.Text = "Please select Location"
            Return False
        End If
        If txtContent.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter the content"
            txtContent.Focus()
            Return False
        End If
        Return True
    End Function

End Class
