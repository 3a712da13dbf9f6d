Imports WebContentDBLib.ContentDataSet.tblMetaFixKeywordRow
''' <summary>
''' Wraps one tblMetaFixKeywordRow, a fixed meta name and content that belong to a domain.
''' </summary>
Public Class FixedMetaData
    Private _Row As WebContentDBLib.ContentDataSet.tblMetaFixKeywordRow
    Public Property Name() As String
        Get
            Return _Row.Name
        End Get
        Set(ByVal Value As String)
            ' Writes only on a real change, so rebinding the same value does not mark the row
            ' modified. EndEdit commits the write when a grid has left the row in an edit of its own.
            If _Row.Name <> Value Then _Row.Name = Value : _Row.EndEdit()
        End Set
    End Property

    Public Property Content() As String
        Get
            Return _Row.Content
        End Get
        Set(ByVal Value As String)
            If _Row.Content <> Value Then _Row.Content = Value : _Row.EndEdit()
        End Set
    End Property


    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    ''' <summary>
    ''' Used inside the library when the row is already at hand. The public constructor is for
    ''' grid-bound items.
    ''' </summary>
    Friend Sub New(ByVal aRow As WebContentDBLib.ContentDataSet.tblMetaFixKeywordRow)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Throws InvalidCastException unless given a DataRowView over a tblMetaFixKeywordRow.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is WebContentDBLib.ContentDataSet.tblMetaFixKeywordRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, WebContentDBLib.ContentDataSet.tblMetaFixKeywordRow)
                Exit Sub
            End If
        End If
        Throw New InvalidCastException
    End Sub
End Class
