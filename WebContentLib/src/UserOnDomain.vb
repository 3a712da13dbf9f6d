' Wraps a user-on-domain row from the CMS data set and can mark it deleted; once the row is
' already marked, a second call does nothing. The data-bound constructor takes only a DataRowView
' over that row type and throws InvalidCastException for anything else.
Imports WebContentDBLib.CMSDataSet
Public Class UserOnDomain
    Private _Row As tblUserOnDomainRow
    Private _CMSUser As CMSUser
    Private _WebDomain As WebDomain

    Public ReadOnly Property CMSUSer() As CMSUser
        Get
            Return _CMSUser
        End Get
    End Property

    Public ReadOnly Property WebDomain() As WebDomain
        Get
            Return _WebDomain
        End Get
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is Data.DataRowView AndAlso TypeOf CType(DataBoundItem, Data.DataRowView).Row Is tblUserOnDomainRow Then
            _Row = CType(CType(DataBoundItem, Data.DataRowView).Row, tblUserOnDomainRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Friend Sub New(ByVal arow As tblUserOnDomainRow)
        _Row = arow
    End Sub

    Public Sub Delete()
        If _Row.RowState <> DataRowState.Deleted Then
            _Row.Delete()
        End If
    End Sub
End Class
