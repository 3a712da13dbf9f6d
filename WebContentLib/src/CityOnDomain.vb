' Wraps a row that links a city to a domain and language with its LinkDescription, and pairs it
' with a City built for the same language and domain. The City supplies CityName, while the other
' values are read from the row directly.
Imports WebContentDBLib.LocationDataSet
Public Class CityOnDomain
    Private _Row As tblCityOnDomainRow
    Private _City As City

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property City() As WebContentLib.City
        Get
            Return _City
        End Get
    End Property

    Public ReadOnly Property CityCode() As String
        Get
            Return _Row.CityCode
        End Get
    End Property

    Public ReadOnly Property CityName() As String
        Get
            Return Me.City.CityName
        End Get
    End Property

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    Private _Language As WebContentLib.Language
    Public ReadOnly Property Language() As Language
        Get
            ' Resolved on first read and cached. The constructors call this through LanguageCode,
            ' so _Row must be set before the City is built.
            If _Language Is Nothing Then _Language = GetLanguage(CType(_Row.LanguageCode, WebContentLib.LanguageCode))
            Return _Language
        End Get
    End Property

    Public ReadOnly Property LanguageCode() As LanguageCode
        Get
            Return Me.Language.LanguageCode
        End Get
    End Property

    Public Property LinkDescription() As String
        Get
            Return _Row.LinkDescription
        End Get
        Set(ByVal Value As String)
            ' Writes unconditionally, unlike the change-checked setters in CityContent.
            _Row.LinkDescription = Value
        End Set
    End Property

    Public ReadOnly Property OfficeType() As OfficeType
        Get
            ' Converts the stored value to the OfficeType enumeration.
            Return CType(_Row.OfficeType, OfficeType)
        End Get
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf (DataBoundItem) Is System.Data.DataRowView Then
            If TypeOf CType(DataBoundItem, System.Data.DataRowView).Row Is tblCityOnDomainRow Then
                _Row = CType(DataBoundItem, System.Data.DataRowView).Row
                _City = New City(_Row.tblCityRow, Me.LanguageCode, Me.DomainCode)
            Else
                Throw New System.InvalidCastException
            End If
        Else
            Throw New System.InvalidCastException
        End If
    End Sub
    ''' <summary>
    ''' Used by City.GetCityOnDomainList. Each call creates a separate City object for the row's
    ''' parent.
    ''' </summary>
    Public Sub New(ByVal aRow As tblCityOnDomainRow)
        _Row = aRow
        _City = New City(_Row.tblCityRow, Me.LanguageCode, Me.DomainCode)
    End Sub
End Class
