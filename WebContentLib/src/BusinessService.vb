' Gives named access to one row of the business-service table, reading and writing its columns
' directly so changes land in the underlying dataset. It can be built from the row itself inside
' the library or from a data-bound DataRowView. Delete marks the row deleted in that same table.
Option Strict On
Imports WebContentDBLib.BusinessServiceDataSet

Public Class BusinessService

#Region " Private Members "
    Private _Row As tblBusinessServiceRow
#End Region

#Region " Properties "
    Public ReadOnly Property BSProductID() As Integer
        Get
            Return _Row.BSProductID
        End Get
    End Property

    Public Property ServiceName() As String
        Get
            Return _Row.ServiceName
        End Get
        Set(ByVal Value As String)
            ' The column is assigned only when the new value differs, so setting back the value
            ' just read does not write to the row.
            If _Row.ServiceName <> Value Then _
                    _Row.ServiceName = Value
        End Set
    End Property

    Public ReadOnly Property MyIndex() As Integer
        Get
            Return _Row.Idx
        End Get
    End Property

    Public Property ImageFileName() As String
        Get
            Return _Row.ImageFileName
        End Get
        Set(ByVal Value As String)
            If _Row.ImageFileName <> Value Then _
                _Row.ImageFileName = Value
        End Set
    End Property
#End Region

#Region " Constructor "
    Friend Sub New(ByVal aRow As tblBusinessServiceRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        ' Anything other than a DataRowView over a tblBusinessServiceRow, Nothing included, throws
        ' InvalidCastException.
        If TypeOf DataBoundItem Is DataRowView AndAlso _
            TypeOf CType(DataBoundItem, DataRowView).Row Is tblBusinessServiceRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, tblBusinessServiceRow)
        Else
            Throw New InvalidCastException()
        End If
    End Sub
#End Region

#Region " Public Functions "
    Public Sub Delete()
        ' Delete is skipped for a row already marked deleted, so a second call does nothing.
        If _Row.RowState <> DataRowState.Deleted Then _Row.Delete()
    End Sub
#End Region

End Class
