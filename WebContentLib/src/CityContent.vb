' Wraps one city content row, which holds one language's text for a city, so an editing grid can
' read and change its page texts through properties. The constructor accepts only a DataRowView
' over that row type and resolves the row's language once. Each setter writes the row only when
' the new value differs, and the parent city row supplies CityCode.
Imports WebContentDBLib.LocationDataSet
Public Class CityContent
    Private _Row As tblCityContentRow

    ''' <summary>
    ''' Maps to the row's Content column, the same column City.H1Content reads.
    ''' </summary>
    Public Property H1Tag() As String
        Get

            Return _Row.Content
        End Get
        Set(ByVal Value As String)

            If _Row.Content <> Value Then _Row.Content = Value

        End Set
    End Property

    Public Property BannerContent() As String
        Get
            ' A null banner reads as an empty string, so bound controls never see DBNull.
            If _Row.IsCityBannerNull Then
                Return String.Empty
            Else
                Return _Row.CityBanner
            End If
        End Get
        Set(ByVal Value As String)

            ' The empty branch means nothing is written when the stored banner equals the value. A
            ' null banner is always overwritten, even with an empty string.
            If _Row.IsCityBannerNull = False AndAlso _Row.CityBanner = Value Then
            Else
                _Row.CityBanner = Value
            End If

        End Set
    End Property

    Public Property PageTitle() As String
        Get
            Return _Row.PageTitle
        End Get
        Set(ByVal Value As String)

            If _Row.PageTitle <> Value Then _Row.PageTitle = Value
        End Set
    End Property

    Public Property MetaKeywords() As String
        Get
            Return _Row.MetaKeywords
        End Get
        Set(ByVal Value As String)

            If _Row.MetaKeywords <> Value Then _Row.MetaKeywords = Value

        End Set
    End Property

    Public Property MetaContent() As String
        Get
            Return _Row.MetaContent
        End Get
        Set(ByVal Value As String)

            If _Row.MetaContent <> Value Then _Row.MetaContent = Value

        End Set
    End Property

    Public ReadOnly Property CityCode() As String
        Get
            ' Read through the parent city row, so the content row must still be linked to a city.
            Return _Row.tblCityRow.CityCode
        End Get
    End Property
    Public Property CityName() As String
        Get
            Return _Row.CityName
        End Get
        Set(ByVal Value As String)

            If _Row.CityName <> Value Then _Row.CityName = Value

        End Set
    End Property

#Region "Country Content"
    Public Property FooterDescription() As String
        Get
            Return _Row.FooterDescription
        End Get
        Set(ByVal Value As String)
            If _Row.FooterDescription <> Value Then _Row.FooterDescription = Value

        End Set
    End Property
    

#End Region

    Public Property MainContent() As String
        Get
            Return _Row.MainContent
        End Get
        Set(ByVal Value As String)
            If _Row.MainContent <> Value Then _Row.MainContent = Value
        End Set
    End Property

    Public Property TitleTag() As String
        Get
            Return _Row.TitleTag
        End Get
        Set(ByVal Value As String)
            If Value <> _Row.TitleTag Then _Row.TitleTag = Value
        End Set
    End Property

    Private _Lang As Language
    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf (DataBoundItem) Is System.Data.DataRowView Then
            If TypeOf CType(DataBoundItem, System.Data.DataRowView).Row Is tblCityContentRow Then
                _Row = CType(DataBoundItem, System.Data.DataRowView).Row
                ' The language is resolved here, once, by casting the row's code to LanguageCode.
                _Lang = GetLanguage(CType(_Row.LanguageCode, WebContentLib.LanguageCode))
            Else
                ' Rows from any other table are rejected the same way as items that are not a
                ' DataRowView.
                Throw New System.InvalidCastException
            End If
        Else
            Throw New System.InvalidCastException
        End If

    End Sub
End Class
