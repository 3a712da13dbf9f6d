' Wraps a per-language virtual product content row, exposing the editable product name and the
' version number. When built from a bound grid item, it also resolves the Language and wraps the
' parent product row. The Friend constructor sets only the row, so Product and Language stay
' Nothing.
Imports WebContentDBLib.ProductDataSet

Public Class VirtualProductContent
    Private _Row As tblVirtualProductContentRow
    Private _Product As VirtualProduct
    Private _Lang As Language
    Private _VersionNo As Integer

    Public Property ProductName() As String
        Get
            Return _Row.ProductName
        End Get
        Set(ByVal Value As String)
            If _Row.ProductName <> Value Then
                _Row.ProductName = Value
            End If
        End Set
    End Property

    Public ReadOnly Property Product() As VirtualProduct
        Get
            Return _Product
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property

    Public ReadOnly Property VersionNo() As Integer
        Get
            Return _Row.VersionNo
        End Get
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        ' Anything other than a DataRowView over a content row raises InvalidCastException. Unlike
        ' VirtualProduct, this constructor does not accept a bare typed row.
        If TypeOf DataBoundItem Is Data.DataRowView AndAlso TypeOf CType(DataBoundItem, Data.DataRowView).Row Is tblVirtualProductContentRow Then
            _Row = CType(CType(DataBoundItem, Data.DataRowView).Row, tblVirtualProductContentRow)
            _Lang = Globals.GetLanguage(_Row.LanguageCode)
            _Product = New VirtualProduct(_Row.tblVirtualProductRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Friend Sub New(ByVal aRow As tblVirtualProductContentRow)
        _Row = aRow
    End Sub
End Class
