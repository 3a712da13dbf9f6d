' Read-only view of one product's language-specific content row. The item ID and extension flag
' are read from the parent tblVirtualProductRow through the typed relation. MyService reads the
' code and description when it is built.
Imports WebContentDBLib

Public Class Product
    Private _Row As ProductDataSet.tblVirtualProductContentRow
    Private _lang As LanguageCode

    Public ReadOnly Property Description() As String
        Get
            Return _Row.ProductName
        End Get
    End Property

    Public ReadOnly Property ProductCode() As ProductType
        Get
            Return _Row.ProductCode
        End Get
    End Property
    Private Property Language() As LanguageCode
        Get
            Return _lang
        End Get
        Set(ByVal Value As LanguageCode)
            _lang = Value
        End Set
    End Property
    Public ReadOnly Property ItemID() As String
        Get
            ' A null item ID on the parent row reads as an empty string.
            If _Row.tblVirtualProductRow.IsItemIDNull Then Return String.Empty Else Return _Row.tblVirtualProductRow.ItemID
        End Get

    End Property
    Public ReadOnly Property OfferExtension() As Boolean
        Get
            Return _Row.tblVirtualProductRow.OfferExtension
        End Get
    End Property
    Friend Sub New(ByVal aRow As ProductDataSet.tblVirtualProductContentRow)
        _Row = aRow
    End Sub

End Class
