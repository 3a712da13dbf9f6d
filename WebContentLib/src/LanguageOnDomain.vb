' Wraps a link row pairing a web domain with a language, built either from a bound DataRowView or
' directly from the row. Language and WebDomain are resolved on first read and cached in the
' instance. Language comes from the shared language list; if the code is not there it stays
' Nothing, so the lookup runs again on the next read.
Imports WebContentDBLib.ContentDataSet

Public Class LanguageOnDomain
    Private _Row As WebContentDBLib.ContentDataSet.tblWebDomainLinkRow
    Private _Language As Language
    Private _WebDomain As WebDomain

    Public ReadOnly Property Language() As Language
        Get
            If _Language Is Nothing Then
                _Language = Globals.GetLanguage(CType(_Row.LanguageCode, LanguageCode))
            End If
            Return _Language
        End Get
    End Property

    Public ReadOnly Property LanguageCode() As Integer
        Get
            Return _Row.LanguageCode
        End Get
    End Property

    Public ReadOnly Property WebDomain() As WebDomain
        Get
            If _WebDomain Is Nothing Then
                _WebDomain = New WebDomain(_Row.tblWebDomainRow)
            End If
            Return _WebDomain
        End Get
    End Property
    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            ' Any other bound item, including a view over a different table, throws
            ' InvalidCastException.
            If TypeOf CType(DataBoundItem, DataRowView).Row Is tblWebDomainLinkRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, tblWebDomainLinkRow)
                Exit Sub
            End If
        End If
        Throw New InvalidCastException
    End Sub

    Public Sub New(ByVal aRow As tblWebDomainLinkRow)
        _Row = aRow
    End Sub

End Class
