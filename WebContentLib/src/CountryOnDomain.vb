''' <summary>
''' Wraps the row linking a country to a web domain and language, exposes its fields to data
''' binding, and builds a Country from the related country row at construction. Both constructors
''' give that Country the row's own language code and a domain code, and SEOName reads through it.
''' Language is looked up in the shared language list on first read and then cached. It stays
''' Nothing if the code is not listed. GoogleURL shows a null column as an empty string, and the
''' setters write straight to the row without comparing. A bound item that is not a view over such a
''' row throws InvalidCastException.
''' </summary>
Public Class CountryOnDomain
    Private _Row As WebContentDBLib.LocationDataSet.tblCountryOnDomainRow
    Private _Country As Country
    Private _Language As Language

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Country() As Country
        Get
            Return _Country
        End Get
    End Property

    Public ReadOnly Property SEOName() As String
        Get
            Return _Country.SEOName
        End Get
    End Property

    Public ReadOnly Property CountryCode() As String
        Get
            Return _Row.CountryCode
        End Get
    End Property

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            If _Language Is Nothing Then _Language = Globals.GetLanguage(CType(_Row.LanguageCode, LanguageCode))
            Return _Language
        End Get
    End Property

    Public ReadOnly Property LanguageCode() As LanguageCode
        Get
            Return CType(_Row.LanguageCode, LanguageCode)
        End Get
    End Property

    Public Property LinkDescription() As String
        Get
            Return _Row.LinkDescription
        End Get
        Set(ByVal Value As String)
            _Row.LinkDescription = Value
        End Set
    End Property

    Public Property GoogleURL() As String
        Get
            If _Row.IsGoogleURLNull Then
                Return String.Empty
            Else
                Return _Row.GoogleURL
            End If
        End Get
        Set(ByVal Value As String)
            _Row.GoogleURL = Value
        End Set
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is WebContentDBLib.LocationDataSet.tblCountryOnDomainRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, WebContentDBLib.LocationDataSet.tblCountryOnDomainRow)
                _Country = New Country(_Row.tblCountryRow, Me.LanguageCode, Me.DomainCode)
                Exit Sub
            End If
        End If
        Throw New InvalidCastException
    End Sub

    Public Sub New(ByVal aRow As WebContentDBLib.LocationDataSet.tblCountryOnDomainRow, ByVal lang As LanguageCode, ByVal DomainCode As Integer)
        _Row = aRow
        _Country = New Country(_Row.tblCountryRow, Me.LanguageCode, DomainCode)
    End Sub
End Class
