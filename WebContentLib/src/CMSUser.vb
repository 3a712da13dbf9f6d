' Wraps one CMS user row so that bound UI code can read its user name, change its security group
' and delete it. Objects built from a DataRowView also get an OTIISCMSUser from the row's
' view_OTIISCMSUserRow link. The Friend constructor sets only the row, so OTIISCMSUSer stays
' Nothing for objects made that way.
Imports WebContentDBLib.CMSDataSet
Public Class CMSUser
    Private _Row As tblCMSUserRow
    Private _OTIISCMSUser As OTIISCMSUser
    Public ReadOnly Property OTIISCMSUSer() As OTIISCMSUser
        Get
            Return _OTIISCMSUser
        End Get
    End Property
    Public ReadOnly Property UserName() As String
        Get
            Return _Row.UserName
        End Get
    End Property

    Public Property SecurityGroupID() As Integer
        Get
            Return _Row.SecurityGroupID
        End Get
        Set(ByVal Value As Integer)
            ' Writes only when the value differs, so assigning the current group leaves the row
            ' untouched.
            If _Row.SecurityGroupID <> Value Then _Row.SecurityGroupID = Value
        End Set
    End Property

    Friend Sub New(ByVal arow As tblCMSUserRow)
        _Row = arow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf (DataBoundItem) Is System.Data.DataRowView Then
            If TypeOf CType(DataBoundItem, System.Data.DataRowView).Row Is tblCMSUserRow Then
                _Row = CType(DataBoundItem, System.Data.DataRowView).Row
                _OTIISCMSUser = New OTIISCMSUser(_Row.view_OTIISCMSUserRow)
            Else
                Throw New System.InvalidCastException
            End If
        Else
            Throw New System.InvalidCastException
        End If
    End Sub
    Public Sub Delete()
        ' The state check makes a second call do nothing.
        If _Row.RowState <> DataRowState.Deleted Then _Row.Delete()
    End Sub
End Class
