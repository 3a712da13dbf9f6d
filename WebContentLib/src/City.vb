' Presents one city row from the location data set in a chosen language and domain, for page
' rendering and editing screens. Text properties scan the city's content rows for the current
' LanguageCode. Locations, virtual offices, country and prices are built on first use and cached
' in fields. Filtered DataViews over the shared tables let callers bind content for the city's
' locations, and CompareTo orders cities by country and then by city code. Prices come from a web
' service call keyed by city code and the country's currency.
Imports WebContentDBLib.LocationDataSet, WebContentDBLib.ProductPriceDataSet
Public Class City
    Implements IComparable
    Private _Row As tblCityRow
    Public ReadOnly Property CityCode() As String
        Get
            Return _Row.CityCode
        End Get
    End Property
    Public ReadOnly Property SEOName() As String
        Get
            Return _Row.SEOName
        End Get
    End Property
    Public ReadOnly Property IsDefault() As Boolean
        Get
            Return _Row.IsDefault
        End Get
    End Property
    Private _Selected As Boolean
    Public Property Selected() As Boolean
        Get
            Return _Selected
        End Get
        Set(ByVal Value As Boolean)
            _Selected = (Value)
        End Set
    End Property

    Public ReadOnly Property CityName() As String
        Get
            ' Returns the name from the first content row whose language matches LanguageCode. The
            ' other text properties below scan the same way and return the literal "==Not Found=="
            ' when no row matches, never Nothing.
            For Each row As tblCityContentRow In Me._Row.GettblCityContentRows
                If Me.LanguageCode = row.LanguageCode Then Return row.CityName
            Next
            Return "==Not Found=="
        End Get
    End Property

    Public ReadOnly Property PageTitle() As String
        Get
            Dim row As tblCityContentRow
            For Each row In Me._Row.GettblCityContentRows
                If row.LanguageCode = Me.LanguageCode Then Return row.PageTitle
            Next
            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property FooterDescription() As String
        Get
            Dim row As tblCityContentRow
            For Each row In Me._Row.GettblCityContentRows
                If row.LanguageCode = Me.LanguageCode Then Return row.FooterDescription
            Next
            Return "==Not Found=="
        End Get
    End Property

    Public ReadOnly Property TitleTag() As String
        Get
            Dim row As tblCityContentRow
            For Each row In Me._Row.GettblCityContentRows
                If row.LanguageCode = Me.LanguageCode Then Return row.TitleTag
            Next
            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property H1Content() As String
        Get
            Dim row As tblCityContentRow
            For Each row In Me._Row.GettblCityContentRows
                If Me.LanguageCode = row.LanguageCode Then Return row.Content
            Next
            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property BannerContent() As String
        Get
            Dim row As tblCityContentRow
            For Each row In Me._Row.GettblCityContentRows
                ' Unlike the others, this skips a matching row with a null banner, so the sentinel
                ' also comes back when the only language match has no banner.
                If Me.LanguageCode = row.LanguageCode AndAlso Not row.IsCityBannerNull Then Return row.CityBanner
            Next
            Return "==Not Found=="
        End Get
    End Property
    Public ReadOnly Property MetaKeywords() As String
        Get
            Dim row As tblCityContentRow
            For Each row In Me._Row.GettblCityContentRows
                If Me.LanguageCode = row.LanguageCode Then Return row.MetaKeywords
            Next
            Return "==Not Found=="
        End Get
    End Property

    Public ReadOnly Property MetaContent() As String
        Get
            Dim row As tblCityContentRow
            For Each row In Me._Row.GettblCityContentRows
                If Me.LanguageCode = row.LanguageCode Then Return row.MetaContent
            Next
            Return "==Not Found=="
        End Get
    End Property

    Private _MyLocationList As ArrayList
    Public ReadOnly Property Locations() As ArrayList
        Get
            ' Built once, on first read. The Location objects keep the LanguageCode and DomainCode
            ' in effect at that moment, even if LanguageCode is set later.
            If _MyLocationList Is Nothing Then LoadLocationList()
            Return _MyLocationList
        End Get
    End Property

#Region "Virtual Office Locations"
    Private _VirtualOfficeLoc As ArrayList
    Public ReadOnly Property VirtualOfficeLocations() As ArrayList
        Get
            ' Filled on first read with only the locations whose HasVirtualOffice is true, then
            ' sorted by the elements' own comparison, which ArrayList.Sort requires Location to
            ' supply.
            If _VirtualOfficeLoc Is Nothing Then
                _VirtualOfficeLoc = New ArrayList
                Dim loc As WebContentLib.Location
                For Each row As WebContentDBLib.LocationDataSet.tblLocationRow In _Row.GettblLocationRows
                    loc = New WebContentLib.Location(row, LanguageCode, DomainCode)
                    If loc.HasVirtualOffice Then
                        _VirtualOfficeLoc.Add(loc)
                    End If
                Next
                _VirtualOfficeLoc.Sort()
            End If
            Return _VirtualOfficeLoc
        End Get
    End Property
#End Region

    Private _Country As Country
    Public ReadOnly Property Country() As Country
        Get
            ' Rebuilt whenever the cached country was made for a different language, so setting
            ' LanguageCode on the city shows up here on the next read.
            If _Country Is Nothing OrElse _Country.LanguageCode <> Me.LanguageCode Then _Country = New Country(Me._Row.tblCountryRow, Me.LanguageCode, DomainCode)
            Return _Country
        End Get
    End Property

    Private _lang As LanguageCode
    Public Property LanguageCode() As LanguageCode
        Get
            Return _lang
        End Get
        Set(ByVal Value As LanguageCode)
            _lang = Value
        End Set
    End Property

    Private _DomainCode As Integer
    ''' <summary>
    ''' Private, because the domain is fixed by the constructor and passed on to every Location and
    ''' Country this city creates.
    ''' </summary>
    Private Property DomainCode() As Integer
        Get
            Return _DomainCode
        End Get
        Set(ByVal Value As Integer)
            _DomainCode = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property DefaultLocation() As Location
        Get
            If _DefaultLocation IsNot Nothing Then Return _DefaultLocation
            ' Takes the first child location row in the order the data set returns it, not the
            ' first item of the sorted Locations list. With no rows the result stays Nothing, and
            ' the check repeats on each read.
            If _Row.GettblLocationRows.Length >= 1 Then _DefaultLocation = New Location(_Row.GettblLocationRows(0), Me.LanguageCode, DomainCode)
            Return _DefaultLocation
        End Get
    End Property
    Private _DefaultLocation As Location

    Public ReadOnly Property MainContent() As String
        Get
            Dim row As tblCityContentRow
            For Each row In Me._Row.GettblCityContentRows
                If Me.LanguageCode = row.LanguageCode Then Return row.MainContent
            Next
            Return "==Not Found=="
        End Get
    End Property

    ''' <summary>
    ''' Only code inside the library creates cities, supplying the row plus the language and domain
    ''' used for every content lookup.
    ''' </summary>
    Friend Sub New(ByVal aRow As tblCityRow, ByVal Lang As LanguageCode, ByVal DomainCode As Integer)
        _Row = aRow
        _lang = Lang
        _DomainCode = DomainCode
    End Sub

    Public Function GetCityOnDomainList() As ArrayList

        Dim MyArray As New ArrayList
        ' Keeps the rows for this city's domain and current language that have a non-empty
        ' LinkDescription. A new list of new CityOnDomain wrappers is built on each call.
        For Each row As WebContentDBLib.LocationDataSet.tblCityOnDomainRow In _Row.GettblCityOnDomainRows
            If row.DomainCode = DomainCode AndAlso row.LanguageCode = Me.LanguageCode AndAlso row.LinkDescription.Length > 0 Then MyArray.Add(New CityOnDomain(row))
        Next
        Return MyArray

    End Function
    Public Function GetAllCityContents(ByVal Language As WebContentLib.Language) As DataView
        ' The view is read-only and covers the shared tblCityContent table. It is filtered to this
        ' city's code and to the given language, not the city's own LanguageCode.
        GetAllCityContents = New DataView(MyLocationData.tblCityContent)
        GetAllCityContents.AllowDelete = False
        GetAllCityContents.AllowEdit = False
        GetAllCityContents.AllowNew = False
        GetAllCityContents.RowFilter = "CityCode='" & CityCode & "' AND LanguageCode=" & Language.LanguageCode
    End Function

    Private Sub LoadLocationList()
        _MyLocationList = New ArrayList
        For Each row As WebContentDBLib.LocationDataSet.tblLocationRow In _Row.GettblLocationRows
            _MyLocationList.Add(New Location(row, Me.LanguageCode, DomainCode))
        Next
        _MyLocationList.Sort()
    End Sub
    Public Function GetAllLocations() As DataView
        ' Rows may be edited through the view but not added or removed. The filter keeps this
        ' city's locations, and they are listed by LocationCode.
        GetAllLocations = New DataView(DirectCast(_Row.Table.DataSet, WebContentDBLib.LocationDataSet).tblLocation)
        GetAllLocations.AllowDelete = False
        GetAllLocations.AllowEdit = True
        GetAllLocations.AllowNew = False
        GetAllLocations.RowFilter = "CityCode='" & CityCode & "'"
        GetAllLocations.Sort = "LocationCode"
    End Function
    ''' <summary>
    ''' Builds an IN list from the cached Locations, then filters tblLocationContent by that list,
    ''' the language and the DomainCode argument, which takes the place of the city's own domain
    ''' here.
    ''' </summary>
    Public Function GetAllLocationContents(ByVal Language As WebContentLib.Language, ByVal DomainCode As Integer) As DataView
        Dim LocSQL As String = String.Empty
        ' With no locations the prefix is a condition that is never true, so the view is empty.
        If Me.Locations.Count > 0 Then
            LocSQL = "LocationCode in ("
            For Each loc As WebContentLib.Location In Me.Locations
                LocSQL &= "'" & loc.LocationCode & "', "
            Next
            ' Drops the trailing comma and space. For codes A and B, the text "LocationCode in
            ' ('A', 'B', " becomes "LocationCode in ('A', 'B') AND ", ready for the language test
            ' appended below.
            LocSQL = Left(LocSQL, LocSQL.Length - 2) & ") AND "
        Else
            LocSQL = "1=0 AND "
        End If

        GetAllLocationContents = New DataView(MyLocationData.tblLocationContent)
        GetAllLocationContents.AllowDelete = False
        GetAllLocationContents.AllowEdit = False
        GetAllLocationContents.AllowNew = False
        GetAllLocationContents.RowFilter = LocSQL & "LanguageCode=" & Language.LanguageCode & " AND DomainCode=" & DomainCode

    End Function
#Region "Transportation"
    ''' <summary>
    ''' Builds the same IN list as GetAllLocationContents, applies it to tblLocationTransportContent
    ''' and filters only by language, with no domain condition.
    ''' </summary>
    Public Function GetAllTransportContents(ByVal Language As WebContentLib.Language) As DataView
        Dim LocSQL As String = String.Empty
        If Me.Locations.Count > 0 Then
            LocSQL = "LocationCode in ("
            For Each loc As WebContentLib.Location In Me.Locations
                LocSQL &= "'" & loc.LocationCode & "', "
            Next
            LocSQL = Left(LocSQL, LocSQL.Length - 2) & ") AND "
        Else
            LocSQL = "1=0 AND "
        End If

        GetAllTransportContents = New DataView(MyLocationData.tblLocationTransportContent)
        GetAllTransportContents.AllowDelete = False
        GetAllTransportContents.AllowEdit = False
        GetAllTransportContents.AllowNew = False
        GetAllTransportContents.RowFilter = LocSQL & "LanguageCode=" & Language.LanguageCode

    End Function
    ''' <summary>
    ''' Adds a TransportID condition to the language filter, so the view holds one transport's
    ''' content across all of this city's locations.
    ''' </summary>
    Public Function GetAllTransportContents(ByVal Transport As Transport, ByVal Language As WebContentLib.Language) As DataView
        Dim LocSQL As String = String.Empty
        If Me.Locations.Count > 0 Then
            LocSQL = "LocationCode in ("
            For Each loc As WebContentLib.Location In Me.Locations
                LocSQL &= "'" & loc.LocationCode & "', "
            Next
            LocSQL = Left(LocSQL, LocSQL.Length - 2) & ") AND "
        Else
            LocSQL = "1=0 AND "
        End If

        GetAllTransportContents = New DataView(MyLocationData.tblLocationTransportContent)
        GetAllTransportContents.AllowDelete = False
        GetAllTransportContents.AllowEdit = False
        GetAllTransportContents.AllowNew = False
        GetAllTransportContents.RowFilter = LocSQL & "LanguageCode=" & Language.LanguageCode & " AND TransportID=" & Transport.TransportID

    End Function
#End Region

    Public ReadOnly Property CurrencyCode() As String
        Get
            ' Goes through Country, so a language change can rebuild the Country object before the
            ' code is read.
            Return Me.Country.CurrencyCode
        End Get
    End Property
    Friend ReadOnly Property MyPriceList() As WebContentDBLib.ProductPriceDataSet
        Get
            ' Fetched once per City from MyWebService using the city code and the country's
            ' currency, then merged into a new typed ProductPriceDataSet so callers get typed
            ' tables.
            If _MyPriceList Is Nothing Then
                Dim priceDS As DataSet = MyWebService.GetPricingDataSet(CityCode, Me.Country.CurrencyCode)
                _MyPriceList = New WebContentDBLib.ProductPriceDataSet
                _MyPriceList.Merge(priceDS)
            End If
            Return _MyPriceList
        End Get
    End Property
    Private _MyPriceList As WebContentDBLib.ProductPriceDataSet
    Public ReadOnly Property PriceLoaded() As Boolean
        Get
            ' Reports whether prices have already been fetched, without triggering the web service
            ' call that MyPriceList would make.
            Return _MyPriceList IsNot Nothing
        End Get
    End Property

    Private ReadOnly Property MyLocationData() As WebContentDBLib.LocationDataSet
        Get
            ' Returns the city row's own data set, which GetAllCityContents,
            ' GetAllLocationContents and the transport views filter.
            Return DirectCast(_Row.Table.DataSet, WebContentDBLib.LocationDataSet)
        End Get
    End Property

  
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' Orders by country first, using Country's own comparison, and then by CityCode within the
        ' same country. For two cities in one country with codes AMS and ROT, the result is
        ' negative. Any argument that is not a City compares as equal.
        If TypeOf (obj) Is City Then
            Dim y As City = DirectCast(obj, City)
            If y.Country.CountryCode = Me.Country.CountryCode Then
                Return String.Compare(Me.CityCode, y.CityCode)
            Else
                Return Me.Country.CompareTo(y.Country)
            End If
        End If
        Return 0
    End Function
End Class
