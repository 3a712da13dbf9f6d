' Wraps a virtual product row with an editable description and item ID, plus a read-only extension
' flag and product code. Its public constructor accepts either a DataRowView over such a row or
' the typed row itself.
Imports WebContentDBLib.ProductDataSet
Public Class VirtualProduct
    Private _Row As tblVirtualProductRow

    Public Property Description() As String
        Get
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            If _Row.Description <> Value Then
                _Row.Description = Value
            End If
        End Set
    End Property

    Public ReadOnly Property OfferExtensionNumber() As Boolean
        Get
            Return _Row.OfferExtension
        End Get
    End Property

    Public ReadOnly Property ProductCode() As ProductType
        Get
            Return _Row.ProductCode
        End Get
    End Property

    Public Property ItemID() As String
        Get
            If _Row.IsItemIDNull Then
                Return String.Empty
            Else
                Return _Row.ItemID
            End If
        End Get
        Set(ByVal Value As String)
            ' Empty or whitespace-only input stores null, so "  " and "" both read back as
            ' String.Empty. Other values are written when the column is null or different, and the
            ' null check comes first because the typed getter throws on a null column.
            If Value.Trim.Length = 0 Then
                _Row.SetItemIDNull()
            ElseIf _Row.IsItemIDNull OrElse _Row.ItemID <> Value Then
                _Row.ItemID = Value
            End If
        End Set
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is Data.DataRowView AndAlso TypeOf CType(DataBoundItem, Data.DataRowView).Row Is tblVirtualProductRow Then
            _Row = CType(CType(DataBoundItem, Data.DataRowView).Row, tblVirtualProductRow)
        ElseIf TypeOf DataBoundItem Is tblVirtualProductRow Then
            _Row = CType(DataBoundItem, tblVirtualProductRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub
End Class
