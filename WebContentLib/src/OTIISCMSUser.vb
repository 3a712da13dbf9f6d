Imports WebContentDBLib

''' <summary>
''' Read-only wrapper over one view_OTIISCMSUserRow.
''' </summary>
Public Class OTIISCMSUser

    ''' <summary>
    ''' Each property reads its column from this row on every call, so the values follow any later
    ''' edits to the row.
    ''' </summary>
    Private _Row As CMSDataSet.view_OTIISCMSUserRow
    ''' <summary>
    ''' Created by the CMSUser getter and kept after that, so child rows added later never replace
    ''' it.
    ''' </summary>
    Private _CMSUser As CMSUser

    Public ReadOnly Property UserName() As String
        Get
            Return _Row.Username
        End Get
    End Property

    Public ReadOnly Property UserID() As Integer
        Get
            Return _Row.UserID
        End Get
    End Property

    Public ReadOnly Property FirstName() As String
        Get
            Return _Row.Firstname
        End Get
    End Property

    Public ReadOnly Property LastName() As String
        Get
            Return _Row.Lastname
        End Get
    End Property

    Public ReadOnly Property Title() As String
        Get
            Return _Row.Title
        End Get
    End Property

    Public ReadOnly Property Status() As Integer
        Get
            Return _Row.Status
        End Get
    End Property

    Public ReadOnly Property Password() As String
        Get
            Return _Row.Password
        End Get
    End Property

    ''' <summary>
    ''' Only the first child row from the related user table is wrapped; any further rows are
    ''' ignored.
    ''' </summary>
    Public ReadOnly Property CMSUser() As CMSUser
        Get
            ' The CMS user row of this user, when one has been added; Nothing otherwise.
            If _CMSUser Is Nothing AndAlso _Row.GettblCMSUserRows.Length > 0 Then _CMSUser = New CMSUser(_Row.GettblCMSUserRows(0))
            Return _CMSUser
        End Get

    End Property

    ''' <summary>
    ''' Accepts only a DataRowView over a view_OTIISCMSUserRow. Anything else throws
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        ' Both type checks run before any cast, so a Nothing argument fails the first check and
        ' also throws InvalidCastException.
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf (CType(DataBoundItem, DataRowView)).Row Is CMSDataSet.view_OTIISCMSUserRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, CMSDataSet.view_OTIISCMSUserRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Used within the library by callers that already hold the typed row, so the DataRowView
    ''' checks are skipped.
    ''' </summary>
    Friend Sub New(ByVal arow As CMSDataSet.view_OTIISCMSUserRow)
        _Row = arow
    End Sub
End Class
