''' <summary>
''' Wraps one location row of a typed LocationDataSet and exposes its fields, per-language content,
''' contact numbers, file paths and prices for one language and domain. Plain fields read and write
''' _Row directly. Language-dependent text goes through MyContentRow, which picks the content child
''' row for the current language; the setters create that row on first write. Transport, area,
''' facility and nearby-location lists are built lazily and cached until Language is set again.
''' Prices come from the City's price list, with product types looked up in this domain's product
''' data, and the Add and Get methods work on the dataset that owns _Row.
''' </summary>
Public Class Location
    Implements System.IComparable
    ''' <summary>
    ''' Backing row for the location. Every stored field is read from or written to it, and its
    ''' table's DataSet is where all other lookups and insertions happen.
    ''' </summary>
    Private _Row As WebContentDBLib.LocationDataSet.tblLocationRow
    ''' <summary>
    ''' Cached SEO name for this domain. Nothing means not loaded yet, and it is not cleared when
    ''' the language changes.
    ''' </summary>
    Private _MySEOName As String
    ''' <summary>
    ''' Holds the last ShowLocation value found; the property recomputes it on every read and does
    ''' not read this field back.
    ''' </summary>
    Private _ShowLocation As Boolean
    ''' <summary>
    ''' Supplies the country code, currency and price list used by the phone formatting and price
    ''' properties.
    ''' </summary>
    Private _City As City
    Private _lang As Language
    ''' <summary>
    ''' Set at construction. It selects the domain-specific display row, the SEO name and the
    ''' product data, and it is stamped on content rows created by AddNewContentRow.
    ''' </summary>
    Private _DomainCode As Integer

    ''' <summary>
    ''' Lazily built lists for the current language: each stays Nothing until first read, and
    ''' ResetLanguage sets it back to Nothing.
    ''' </summary>
    Private _LocationTransportList As ArrayList
    Private _AreaInfoList As ArrayList
    Private _NearLocations As ArrayList
    ''' <summary>
    ''' Product data for this domain, loaded on first need by ProductData and kept for the object's
    ''' life, including after a language change.
    ''' </summary>
    Private _Products As WebContentDBLib.ProductDataSet
    Private _ServiceContentList As ArrayList
    Private _MeetingRoomContentList As ArrayList
    Private _TechnologyContentList As ArrayList
    ''' <summary>
    ''' The location code is the key used by every filter and lookup in this class.
    ''' </summary>
    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property
    ''' <summary>
    ''' Browsable(False) hides a property from a designer property grid; only the three
    ''' Contact*Number properties are explicitly marked Browsable(True).
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property SEOName() As String
        Get
            ' The lookup runs once. After that the cached value is returned, even when it came
            ' from the fallback in LoadSEONameByDomain.
            If _MySEOName Is Nothing Then
                LoadSEONameByDomain()
            End If
            Return _MySEOName
        End Get
    End Property
    Private Sub LoadSEONameByDomain()
        ' Scans every domain row (an empty filter selects all) for this location and domain, and
        ' the first match wins. For example, rows for domains 1 and 2 with this code and
        ' DomainCode 2 give the domain-2 SEO name.
        For Each aRow As WebContentDBLib.LocationDataSet.tblLocationOnDomainRow In MyLocationDataSet.tblLocationOnDomain.Select("")
            If aRow.LocationCode = LocationCode AndAlso aRow.DomainCode = DomainCode Then
                _MySEOName = aRow.SEOName
                Exit Sub
            End If
        Next
        ' No domain-specific row exists, so the location's own SEOName column is used.
        _MySEOName = _Row.SEOName
    End Sub
    Public Property IsActive() As Boolean
        Get
            Return _Row.IsActive
        End Get
        Set(ByVal Value As Boolean)
            ' Assigns only when the value differs, so setting the same value leaves the row
            ' untouched; the position, size and mapping setters follow the same pattern.
            If Not Value = _Row.IsActive Then
                _Row.IsActive = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property ShowLocation() As Boolean
        Get
            ' Uses the same scan as LoadSEONameByDomain but caches nothing: the flag is re-read
            ' from the first domain row for this location and domain on every call.
            For Each aRow As WebContentDBLib.LocationDataSet.tblLocationOnDomainRow In MyLocationDataSet.tblLocationOnDomain.Select("")
                If aRow.LocationCode = LocationCode AndAlso aRow.DomainCode = DomainCode Then
                    _ShowLocation = aRow.ShowLocation
                    Return _ShowLocation
                End If
            Next
            ' With no row for this domain the location counts as shown, so LocationsNearMe
            ' includes it.
            Return True
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property HorizontalPosition() As Decimal
        Get
            Return _Row.HorizontalPosition
        End Get
        Set(ByVal Value As Decimal)
            If Not _Row.HorizontalPosition = Value Then
                _Row.HorizontalPosition = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property VerticalPosition() As Decimal
        Get
            Return _Row.VerticalPosition
        End Get
        Set(ByVal Value As Decimal)
            If Not _Row.VerticalPosition = Value Then
                _Row.VerticalPosition = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property EnlargementSize() As Integer
        Get
            Return _Row.EnlargementSize
        End Get
        Set(ByVal Value As Integer)
            If Not _Row.EnlargementSize = Value Then
                _Row.EnlargementSize = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property MappingType() As GoogleMapType
        Get
            Return _Row.MappingType
        End Get
        Set(ByVal Value As GoogleMapType)
            If Not _Row.MappingType = Value Then
                _Row.MappingType = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property AltTag() As String
        Get
            ' MyContentRow is the content row for the current language. When none exists, the
            ' getter returns the marker text instead of failing; the other content getters do the
            ' same.
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            End If
            Return MyContentRow.AltTag
        End Get
        Set(ByVal Value As String)
            ' A missing row is created by AddNewContentRow with empty strings in every text column
            ' and then given only this value. Otherwise the existing row is written only when the
            ' value differs.
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .AltTag = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.AltTag = Value Then
                MyContentRow.AltTag = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property IntPhoneNumber() As String
        Get
            ' A null phone yields an empty string rather than a prefix on its own.
            If _Row.IsContactPhoneNull Then
                Return String.Empty
            End If
            ' Example: CountryPrefix "+852" and ContactPhone "2123 4567" give "+852 2123 4567".
            ' With no prefix stored, the result starts with a space: " 2123 4567".
            Return CountryPrefix & " " & _Row.ContactPhone
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocalPhoneNumber() As String
        Get
            If _Row.IsContactPhoneNull Then
                Return String.Empty
            End If
            ' Numbers for a city whose country code is "HK" are returned as stored. Every other
            ' country gets a leading "0", so "1234 5678" becomes "01234 5678".
            If City.Country.CountryCode = "HK" Then
                Return _Row.ContactPhone
            End If
            Return "0" & _Row.ContactPhone
        End Get
    End Property
    <System.ComponentModel.Browsable(True)> _
    Public Property ContactPhoneNumber() As String
        Get
            If _Row.IsContactPhoneNull Then
                Return String.Empty
            End If
            Return _Row.ContactPhone
        End Get
        Set(ByVal Value As String)
            ' A null column cannot be read through the typed row for comparison, so the value is
            ' written at once. A non-null column is written only when it differs.
            If _Row.IsContactPhoneNull Then
                _Row.ContactPhone = Value
            ElseIf Not _Row.ContactPhone = Value Then
                _Row.ContactPhone = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property IntVOPhoneNumber() As String
        Get
            If _Row.IsContactVOPhoneNull Then
                Return String.Empty
            End If
            ' Built the same way as IntPhoneNumber, from the VO phone column.
            Return CountryPrefix & " " & _Row.ContactVOPhone
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocalVOPhoneNumber() As String
        Get
            If _Row.IsContactVOPhoneNull Then
                Return String.Empty
            End If
            ' Same country rule as LocalPhoneNumber: "HK" numbers are returned as stored, all
            ' others get a leading "0".
            If City.Country.CountryCode = "HK" Then
                Return _Row.ContactVOPhone
            End If
            Return "0" & _Row.ContactVOPhone
        End Get
    End Property
    <System.ComponentModel.Browsable(True)> _
    Public Property ContactVOPhoneNumber() As String
        Get
            If _Row.IsContactVOPhoneNull Then
                Return String.Empty
            End If
            Return _Row.ContactVOPhone
        End Get
        Set(ByVal Value As String)
            If _Row.IsContactVOPhoneNull Then
                _Row.ContactVOPhone = Value
            ElseIf Not _Row.ContactVOPhone = Value Then
                _Row.ContactVOPhone = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property IntFaxNumber() As String
        Get
            If _Row.IsContactFaxNull Then
                Return String.Empty
            End If
            Return CountryPrefix & " " & _Row.ContactFax
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocalFaxNumber() As String
        Get
            If _Row.IsContactFaxNull Then
                Return String.Empty
            End If
            If City.Country.CountryCode = "HK" Then
                Return _Row.ContactFax
            End If
            Return "0" & _Row.ContactFax
        End Get
    End Property
    <System.ComponentModel.Browsable(True)> _
    Public Property ContactFaxNumber() As String
        Get
            If _Row.IsContactFaxNull Then
                Return String.Empty
            End If
            Return _Row.ContactFax
        End Get
        Set(ByVal Value As String)
            If _Row.IsContactFaxNull Then
                _Row.ContactFax = Value
            ElseIf Not _Row.ContactFax = Value Then
                _Row.ContactFax = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property CountryPrefix() As String
        Get
            ' A null prefix gives an empty string, which is what the Int*Number properties
            ' concatenate.
            If _Row.IsCountryPrefixNull Then
                Return String.Empty
            End If
            Return _Row.CountryPrefix
        End Get
        Set(ByVal Value As String)
            ' The null check must come first, and OrElse skips the comparison, so a null column is
            ' never read.
            If _Row.IsCountryPrefixNull OrElse Not _Row.CountryPrefix = Value Then
                _Row.CountryPrefix = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property City() As City
        Get
            Return _City
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property Language() As Language
        Get
            Return _lang
        End Get
        Set(ByVal Value As Language)
            ' Changing the language invalidates every language-filtered list cache. MyContentRow
            ' needs no reset because it searches afresh on each access.
            _lang = Value
            Call ResetLanguage()
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Friend ReadOnly Property LanguageCode() As LanguageCode
        Get
            ' All language filtering in this class goes through this property; reading it while
            ' Language is Nothing raises a NullReferenceException.
            Return Language.LanguageCode
        End Get
    End Property
    Private Sub ResetLanguage()
        ' SEOName and the product data are not cleared here because neither is filtered by
        ' language.
        _AreaInfoList = Nothing
        _LocationTransportList = Nothing
        _MeetingRoomContentList = Nothing
        _ServiceContentList = Nothing
        _TechnologyContentList = Nothing
        _NearLocations = Nothing
    End Sub
    <System.ComponentModel.Browsable(False)> _
    Private Property DomainCode() As Integer
        Get
            Return _DomainCode
        End Get
        Set(ByVal Value As Integer)
            _DomainCode = Value
        End Set
    End Property
    Friend Function GetLocationName(ByVal Lang As LanguageCode) As String
        ' Looks among this location's content rows for the requested language, which may differ
        ' from the current one. The first match is returned, and a missing row gives an empty
        ' string rather than the marker text used by LocationName.
        For Each aRow As WebContentDBLib.LocationDataSet.tblLocationContentRow In _Row.GettblLocationContentRows
            If Lang = aRow.LanguageCode Then
                Return aRow.LocationName
            End If
        Next
        Return String.Empty
    End Function
    Private ReadOnly Property MyContentRow() As WebContentDBLib.LocationDataSet.tblLocationContentRow
        Get
            ' Matches on language only, not on domain, so the first child content row in the
            ' current language is used whatever domain it was stamped with. Each call repeats the
            ' scan, and most getters call it twice.
            For Each aRow As WebContentDBLib.LocationDataSet.tblLocationContentRow In _Row.GettblLocationContentRows
                If LanguageCode = aRow.LanguageCode Then
                    Return aRow
                End If
            Next
            Return Nothing
        End Get
    End Property
    Public Property LocationName() As String
        Get
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            End If
            Return MyContentRow.LocationName
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .LocationName = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.LocationName = Value Then
                MyContentRow.LocationName = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property Header() As String
        Get
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            End If
            Return MyContentRow.Header
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .Header = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.Header = Value Then
                MyContentRow.Header = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property HeaderDescription() As String
        Get
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            End If
            Return MyContentRow.HeaderDescription
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .HeaderDescription = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.HeaderDescription = Value Then
                MyContentRow.HeaderDescription = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property PageTitle() As String
        Get
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            End If
            Return MyContentRow.PageTitle
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .PageTitle = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.PageTitle = Value Then
                MyContentRow.PageTitle = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property MetaKeywords() As String
        Get
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            End If
            Return MyContentRow.MetaKeywords
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .MetaKeywords = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.MetaKeywords = Value Then
                MyContentRow.MetaKeywords = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property MetaContent() As String
        Get
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            End If
            Return MyContentRow.MetaContents
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .MetaContents = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.MetaContents = Value Then
                MyContentRow.MetaContents = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property AboutLocation() As String
        Get
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            End If
            Return MyContentRow.AboutLocation
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .AboutLocation = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.AboutLocation = Value Then
                MyContentRow.AboutLocation = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property LocationAddressLine1() As String
        Get
            If MyContentRow IsNot Nothing Then
                Return MyContentRow.Addr1
            End If
            Return "==Not Found=="
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .Addr1 = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.Addr1 = Value Then
                MyContentRow.Addr1 = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property LocationAddressLine2() As String
        Get
            If MyContentRow IsNot Nothing Then
                Return MyContentRow.Addr2
            End If
            Return "==Not Found=="
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .Addr2 = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.Addr2 = Value Then
                MyContentRow.Addr2 = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property LocationAddressLine3() As String
        Get
            If MyContentRow IsNot Nothing Then
                Return MyContentRow.Addr3
            End If
            Return "==Not Found=="
        End Get
        Set(ByVal Value As String)
            If MyContentRow Is Nothing Then
                With AddNewContentRow()
                    .Addr3 = Value
                End With
            ElseIf MyContentRow Is Nothing OrElse Not MyContentRow.Addr3 = Value Then
                MyContentRow.Addr3 = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocationTransports() As ArrayList
        Get
            ' Builds the list once per language. For each transport row of this location, the
            ' content rows in the current language are wrapped in LocationTransport objects, so a
            ' transport without content in that language contributes nothing.
            If _LocationTransportList Is Nothing Then
                _LocationTransportList = New ArrayList
                For Each aRow As WebContentDBLib.LocationDataSet.tblLocationTransportRow In _Row.GettblLocationTransportRows
                    For Each aRow2 As WebContentDBLib.LocationDataSet.tblLocationTransportContentRow In aRow.GettblLocationTransportContentRows
                        If LanguageCode = aRow2.LanguageCode And aRow2.LocationCode = LocationCode Then
                            _LocationTransportList.Add(New LocationTransport(aRow2))
                        End If
                    Next
                Next
            End If
            Return _LocationTransportList
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocationTransportCount() As Integer
        Get
            ' Reading the count builds and caches the transport list if it does not exist yet.
            Return LocationTransports.Count
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property AreaInfoList() As ArrayList
        Get
            ' Each content row in the current language adds one LocationAreaInfo, built from that
            ' row's parent area row, so the list holds one entry per matching content row.
            If _AreaInfoList Is Nothing Then
                _AreaInfoList = New ArrayList
                For Each aRow As WebContentDBLib.LocationDataSet.tblLocationAreaInfoContentRow In _Row.GettblLocationAreaInfoContentRows
                    If aRow.LanguageCode = LanguageCode Then
                        _AreaInfoList.Add(New LocationAreaInfo(aRow.tblLocationAreaInfoRow, LanguageCode))
                    End If
                Next
            End If
            Return _AreaInfoList
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocationImageFile() As String
        Get
            ' Image paths are built from the location code alone: a code "ABC" gives
            ' "/CONTENTS/LOCATION/ABC.jpg", and the thumbnail sits under "THUMB".
            Return "/CONTENTS/LOCATION/" & _Row.LocationCode & ".jpg"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocationThumbImageFile() As String
        Get
            Return "/CONTENTS/LOCATION/THUMB/" & _Row.LocationCode & ".jpg"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property MapImageFile() As String
        Get
            ' The map path includes the current language's code in upper case, so each language
            ' has its own map image; the overload below takes the language explicitly.
            Return "/CONTENTS/LOCATION/MAP/" & Language.LanguageCode.ToString.ToUpper & "/" & _Row.LocationCode & ".gif"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property MapImageFile(ByVal Language As LanguageCode) As String
        Get
            Return "/CONTENTS/LOCATION/MAP/" & Language.ToString.ToUpper & "/" & _Row.LocationCode & ".gif"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocationPDFFile() As String
        Get
            ' Starts from DownloadURLPath, then adds the upper-cased language code and the
            ' location's PDF file name.
            Return DownloadURLPath & LanguageCode.ToString().ToUpper & "/Location/" & _Row.LocationCode & ".pdf"
        End Get
    End Property
    Public ReadOnly Property LocationPDFFile(ByVal Language As LanguageCode) As String
        Get
            Return DownloadURLPath & Language.ToString().ToUpper & "/Location/" & _Row.LocationCode & ".pdf"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LocationsNearMe() As ArrayList
        Get
            If _NearLocations Is Nothing Then
                ' Built once per language and cleared by ResetLanguage like the other lists.
                _NearLocations = New ArrayList

                ' Near locations are the other locations under the same city row that are shown
                ' on this domain. Each one is created with this object's language and domain and
                ' builds its own City through the first constructor.
                For Each aRow As WebContentDBLib.LocationDataSet.tblLocationRow In _Row.tblCityRow.GettblLocationRows
                    ' A Location is created for every row under the city, including this one,
                    ' before the filter runs; because And does not short-circuit, ShowLocation is
                    ' evaluated for each of them.
                    Dim NearLocation As New Location(aRow, LanguageCode, DomainCode)
                    If Not aRow.LocationCode = LocationCode And NearLocation.ShowLocation Then
                        _NearLocations.Add(NearLocation)
                    End If
                Next
            End If
            Return _NearLocations
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property HasVirtualOffice() As Boolean
        Get
            ' True when any row of the virtual primary site view carries this location code;
            ' DefaultSiteID reads its site from the first such row.
            For Each aRow As WebContentDBLib.LocationDataSet.view_VirtualPrimarySiteRow In MyLocationDataSet.view_VirtualPrimarySite.Rows
                If aRow.LocationCode = LocationCode Then
                    Return True
                End If
            Next
            Return False
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Friend ReadOnly Property CurrencyCode() As String
        Get
            Return City.CurrencyCode
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property DefaultSiteID() As String
        Get
            For Each aRow As WebContentDBLib.LocationDataSet.view_VirtualPrimarySiteRow In MyLocationDataSet.view_VirtualPrimarySite.Rows
                If aRow.LocationCode = LocationCode Then
                    Return aRow.SiteID
                End If
            Next
            ' With no matching view row, the result is an empty string.
            Return String.Empty
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property OfficeRentPrice() As String
        Get
            ' The Select filter already limits rows to this code, and the first row found is used.
            ' The format "#0.##" drops trailing zeros and keeps up to two decimals, so MinPrice
            ' 1200 and MaxPrice 1850.5 give "1200 - 1850.5". With no row the result is "---".
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblSuitePriceRow In City.MyPriceList.tblSuitePrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode Then
                    Return Format(aRow.MinPrice, "#0.##") & " - " & Format(aRow.MaxPrice, "#0.##")
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property OfficeRentPriceWithFormat() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblSuitePriceRow In City.MyPriceList.tblSuitePrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode Then
                    ' Chooses the row the same way as OfficeRentPrice, but formats each bound
                    ' through GetPriceFormat with the city's country code.
                    Return GetPriceFormat(aRow.MinPrice, City.Country.CountryCode) & " - " & GetPriceFormat(aRow.MaxPrice, City.Country.CountryCode)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property MeetingRoomPriceWithFormat() As String
        Get
            ' Takes the first price row for this location whose ItemID is not null and maps to the
            ' meeting-room product type; rows with a null ItemID are skipped before GetProductType
            ' is called.
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.MeetingRoom Then
                    Return GetPriceFormat(aRow.Price, City.Country.CountryCode)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property MeetingRoomPrice() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.MeetingRoom Then
                    ' GetPriceDesc is called without discount, so the result is the plain
                    ' formatted price, or "---" when the price is null or not positive.
                    Return GetPriceDesc(aRow, False)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property AddressPrice() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                ' Same selection as the meeting-room prices but for the Address product type. The
                ' WithFormat variants differ only in formatting through GetPriceFormat with the
                ' country code.
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.Address Then
                    Return GetPriceDesc(aRow, False)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property AddressPriceWithFormat() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.Address Then
                    Return GetPriceFormat(aRow.Price, City.Country.CountryCode)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property CommunicationPrice() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                ' The communication, platinum and boardroom pairs below repeat this selection,
                ' each for its own product type.
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.Communicaiton Then
                    Return GetPriceDesc(aRow, False)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property CommunicationPriceWithFormat() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.Communicaiton Then
                    Return GetPriceFormat(aRow.Price, City.Country.CountryCode)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property PlatinumPrice() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.VirutalPlutimun Then
                    Return GetPriceDesc(aRow, False)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property PlatinumPriceWithFormat() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.VirutalPlutimun Then
                    Return GetPriceFormat(aRow.Price, City.Country.CountryCode)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property BoardRoomPrice() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.Boardroom Then
                    Return GetPriceDesc(aRow, False)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property BoardRoomPriceWithFormat() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.Boardroom Then
                    Return GetPriceFormat(aRow.Price, City.Country.CountryCode)
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TypeAndServicePrice() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.TypeAndService Then
                    ' Without a task timer offset, the plain price description is returned. With
                    ' one, price times offset is rounded to a whole number and returned as text.
                    ' Decimal.Round rounds halves to even, so offset 2.5 and price 5 give 12.5,
                    ' which becomes 12.
                    If aRow.IsTaskTimerOffsetNull Then
                        Return GetPriceDesc(aRow, False)
                    Else
                        Return Decimal.Round(aRow.TaskTimerOffset * aRow.Price, 0)
                    End If
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TypeAndServicePriceWithFormat() As String
        Get
            For Each aRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow In City.MyPriceList.tblProductPrice.Select("LocationCode='" & LocationCode & "'")
                If aRow.LocationCode = LocationCode AndAlso Not aRow.IsItemIDNull AndAlso GetProductType(aRow.ItemID) = ProductType.TypeAndService Then
                    ' With a null offset, the price goes straight to GetPriceFormat, without the
                    ' positive-price check that GetPriceDesc applies in TypeAndServicePrice.
                    If aRow.IsTaskTimerOffsetNull Then
                        Return GetPriceFormat(aRow.Price, City.Country.CountryCode)
                    Else
                        Return GetPriceFormat(Decimal.Round(aRow.TaskTimerOffset * aRow.Price, 0), City.Country.CountryCode)
                    End If
                End If
            Next
            Return "---"
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Private Function GetPriceDesc(ByVal PriceRow As WebContentDBLib.ProductPriceDataSet.tblProductPriceRow, ByVal ApplyDis As Boolean) As String
        ' Only a non-null, positive price is described; anything else gives "---". With ApplyDis
        ' the price is scaled by DiscountRate, so 250 and 0.9 give "225", and a null rate gives
        ' "0". The format turns 0.456 into "0.46" and 12.00 into "12".
        If Not PriceRow.IsPriceNull AndAlso PriceRow.Price > 0 Then
            If ApplyDis Then
                If PriceRow.IsDiscountRateNull Then
                    Return "0"
                End If
                Return Format((PriceRow.DiscountRate * PriceRow.Price), "#0.##")
            End If
            Return Format(PriceRow.Price, "#0.##")
        End If
        Return "---"
    End Function
    <System.ComponentModel.Browsable(False)> _
    Private Function GetProductType(ByVal ItemID As String) As ProductType
        ' Returns the product code of the first virtual product row for this domain with the given
        ' ItemID. If none matches, the function ends without a Return and yields the default
        ' ProductType value.
        For Each aRow As WebContentDBLib.ProductDataSet.tblVirtualProductRow In ProductData.tblVirtualProduct.Rows
            If Not aRow.IsItemIDNull AndAlso aRow.ItemID = ItemID Then
                Return aRow.ProductCode
            End If
        Next
    End Function
    Private ReadOnly Property ProductData() As WebContentDBLib.ProductDataSet
        Get
            ' Loaded once through MyProducts for this object's domain.
            If _Products Is Nothing Then
                _Products = MyProducts(DomainCode)
            End If
            Return _Products
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property ServiceContentList() As ArrayList
        Get
            If _ServiceContentList Is Nothing Then
                _ServiceContentList = New ArrayList
                For Each aRow As WebContentDBLib.LocationDataSet.tblLocationFacilityContentRow In _Row.GettblLocationFacilityContentRows
                    ' Facility rows with FacilityTypeID 1 in the current language fill this list,
                    ' as type 2 fills MeetingRoomContentList and type 3 fills
                    ' TechnologyContentList. Only the Content text is kept, in child-row order.
                    If aRow.LanguageCode = LanguageCode And aRow.FacilityTypeID = 1 Then
                        _ServiceContentList.Add(aRow.Content)
                    End If
                Next
            End If
            Return _ServiceContentList
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property MeetingRoomContentList() As ArrayList
        Get
            If _MeetingRoomContentList Is Nothing Then
                _MeetingRoomContentList = New ArrayList
                For Each aRow As WebContentDBLib.LocationDataSet.tblLocationFacilityContentRow In _Row.GettblLocationFacilityContentRows
                    If aRow.LanguageCode = LanguageCode And aRow.FacilityTypeID = 2 Then
                        _MeetingRoomContentList.Add(aRow.Content)
                    End If
                Next
            End If
            Return _MeetingRoomContentList
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TechnologyContentList() As ArrayList
        Get
            If _TechnologyContentList Is Nothing Then
                _TechnologyContentList = New ArrayList
                For Each aRow As WebContentDBLib.LocationDataSet.tblLocationFacilityContentRow In _Row.GettblLocationFacilityContentRows
                    If aRow.LanguageCode = LanguageCode And aRow.FacilityTypeID = 3 Then
                        _TechnologyContentList.Add(aRow.Content)
                    End If
                Next
            End If
            Return _TechnologyContentList
        End Get
    End Property
#Region " Constructors "
    Friend Sub New(ByVal aRow As WebContentDBLib.LocationDataSet.tblLocationRow, _
                   ByVal Lang As LanguageCode, ByVal DomainCode As Integer)
        ' Builds a new City from this location's city row with the same language and domain, so
        ' each Location made through this constructor has its own City.
        _Row = aRow
        ' _lang is set directly rather than through the Language setter; the caches are still
        ' Nothing here, so no reset is needed.
        _lang = GetLanguage(Lang)
        _City = New City(_Row.tblCityRow, Lang, DomainCode)
        _DomainCode = DomainCode
    End Sub
    Friend Sub New(ByVal aRow As WebContentDBLib.LocationDataSet.tblLocationRow, _
                   ByVal Lang As LanguageCode, ByVal DomainCode As Integer, _
                   ByVal City As City)
        _Row = aRow
        _lang = GetLanguage(Lang)
        ' Reuses the given City instead of building one. The caller must pass the City that
        ' matches this row, because the phone and price properties read country and price data
        ' from it.
        _City = City
        _DomainCode = DomainCode
    End Sub
#End Region
    ' GetNewLocationContentObject
    Public Function GetNewLocationContentObject(ByVal Language As Language, ByVal DomainCode As Integer) As LocationContent
        ' Creates a detached content row for the given language and domain, with empty text fields
        ' and placeholder meta texts. It stays out of the table until AddLocationContent is called
        ' with the wrapping object.
        Dim aRow As WebContentDBLib.LocationDataSet.tblLocationContentRow = MyLocationDataSet.tblLocationContent.NewtblLocationContentRow
        aRow.LocationCode = LocationCode
        aRow.DomainCode = DomainCode
        aRow.AboutLocation = String.Empty
        aRow.Addr1 = String.Empty
        aRow.Addr2 = String.Empty
        aRow.Addr3 = String.Empty
        aRow.Header = String.Empty
        aRow.HeaderDescription = String.Empty
        aRow.LanguageCode = Language.LanguageCode
        aRow.LocationName = String.Empty
        aRow.MetaContents = "Meta Content"
        aRow.MetaKeywords = "Meta Keywords"
        aRow.PageTitle = String.Empty
        Return New LocationContent(aRow)
    End Function
    ' AddLocationContent
    Public Sub AddLocationContent(ByVal LocationContent As LocationContent)
        ' Adds the row only when no content yet exists for this location, language and domain; a
        ' duplicate is ignored without an error.
        If GetLocationContent(LocationContent.Language, LocationContent.DomainCode) Is Nothing Then
            MyLocationDataSet.tblLocationContent.Rows.Add(LocationContent.GetDataRow)
        End If
    End Sub
    Public Function GetLocationContent(ByVal Language As Language, ByVal DomainCode As Integer) As LocationContent
        ' Scans the whole content table rather than this row's children, matching location,
        ' language and domain together.
        For Each aRow As WebContentDBLib.LocationDataSet.tblLocationContentRow In MyLocationDataSet.tblLocationContent.Rows
            If aRow.LocationCode = LocationCode And aRow.LanguageCode = Language.LanguageCode AndAlso DomainCode = aRow.DomainCode Then
                Return New LocationContent(aRow)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllLocationContents(ByVal Language As Language, ByVal DomainCode As Integer) As DataView
        ' Returns a read-only DataView over the live table, filtered to this location, language
        ' and domain. It follows later changes to the table rather than being a snapshot.
        Dim aDataView As New DataView(MyLocationDataSet.tblLocationContent)
        aDataView.AllowDelete = False
        aDataView.AllowEdit = False
        aDataView.AllowNew = False
        aDataView.RowFilter = "LocationCode='" & LocationCode & "' AND LanguageCode=" & Language.LanguageCode & " AND DomainCode=" & DomainCode
        Return aDataView
    End Function
    ' AddLocationTransportContent
    Public Sub AddLocationTransportContent(ByVal Title As String, ByVal Transport As Transport, _
                                           ByVal Content As String, ByVal Language As Language)
        ' The parent transport row is created first, so that GetLocationTransportContent, which
        ' reaches content rows only through their transport parent, can find the content added
        ' here.
        If GetLocationTransport(Transport.TransportID) Is Nothing Then
            Dim aRow As WebContentDBLib.LocationDataSet.tblLocationTransportRow = MyLocationDataSet.tblLocationTransport.NewtblLocationTransportRow
            aRow.LocationCode = LocationCode
            aRow.TransportID = Transport.TransportID
            MyLocationDataSet.tblLocationTransport.Rows.Add(aRow)
        End If
        Dim aTransportContent As LocationTransportContent = GetLocationTransportContent(Transport.TransportID, Language.LanguageCode)
        If aTransportContent Is Nothing Then
            Dim aRow As WebContentDBLib.LocationDataSet.tblLocationTransportContentRow = MyLocationDataSet.tblLocationTransportContent.NewtblLocationTransportContentRow
            aRow.Content = Content
            aRow.TransportID = Transport.TransportID
            aRow.LanguageCode = Language.LanguageCode
            aRow.LocationCode = LocationCode
            aRow.Title = Title
            MyLocationDataSet.tblLocationTransportContent.Rows.Add(aRow)
        Else
            ' A second content row for the same transport and language is rejected with an
            ' exception, whereas AddLocationContent ignores duplicates.
            Throw New Exception("The Location Transport Content record has already existed")
        End If
    End Sub
    Private Function GetLocationTransportContent(ByVal Transport As TransportType, ByVal LanguageCode As LanguageCode) As LocationTransportContent
        ' Walks transport rows and then their content rows, so content whose transport row is
        ' missing is never found.
        For Each aRow As WebContentDBLib.LocationDataSet.tblLocationTransportRow In _Row.GettblLocationTransportRows
            For Each aRow2 As WebContentDBLib.LocationDataSet.tblLocationTransportContentRow In aRow.GettblLocationTransportContentRows
                If aRow2.TransportID = Transport And aRow2.LanguageCode = LanguageCode And aRow2.LocationCode = LocationCode Then
                    Return New LocationTransportContent(aRow2)
                End If
            Next
        Next
        Return Nothing
    End Function
    Private Function GetLocationTransport(ByVal Transport As TransportType) As WebContentDBLib.LocationDataSet.tblLocationTransportRow
        For Each aRow As WebContentDBLib.LocationDataSet.tblLocationTransportRow In _Row.GettblLocationTransportRows
            If aRow.TransportID = Transport Then
                Return aRow
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllTransportContents(ByVal Language As Language) As DataView
        Dim aDataView As New DataView(MyLocationDataSet.tblLocationTransportContent)
        aDataView.AllowDelete = False
        aDataView.AllowEdit = False
        aDataView.AllowNew = False
        ' Gives a read-only view of this location's transport content in one language; the
        ' overload below also narrows it to one transport.
        aDataView.RowFilter = "LocationCode='" & LocationCode & "' AND LanguageCode=" & Language.LanguageCode
        Return aDataView
    End Function
    Public Function GetAllTransportContents(ByVal Transport As Transport, ByVal Language As Language) As DataView
        Dim aDataView As New DataView(MyLocationDataSet.tblLocationTransportContent)
        aDataView.AllowDelete = False
        aDataView.AllowEdit = False
        aDataView.AllowNew = False
        aDataView.RowFilter = "LocationCode='" & LocationCode & "' AND TransportID=" & Transport.TransportID & " AND LanguageCode=" & Language.LanguageCode
        Return aDataView
    End Function
    Public Sub AddLocationFacilityContent(ByVal FacilityType As FacilityType, ByVal Content As String, ByVal Language As Language)
        Dim aRow As WebContentDBLib.LocationDataSet.tblLocationFacilityContentRow = MyLocationDataSet.tblLocationFacilityContent.NewtblLocationFacilityContentRow
        aRow.Content = Content
        aRow.FacilityTypeID = FacilityType.FacilityTypeID
        ' The new row is placed after the existing ones: its idx is one above the highest idx for
        ' this location, facility type and language.
        aRow.idx = GetNextOrderIndex(FacilityType, Language.LanguageCode)
        aRow.LanguageCode = Language.LanguageCode
        aRow.LocationCode = LocationCode
        MyLocationDataSet.tblLocationFacilityContent.Rows.Add(aRow)
    End Sub
    Public Function GetLocationFacilityContent(ByVal FacilityType As FacilityType, ByVal idx As Integer, ByVal LanguageCode As LanguageCode) As LocationFacilityContent
        ' The Select filter has no location condition, so the loop rechecks LocationCode to skip
        ' rows of other locations with the same type, index and language.
        For Each aRow As WebContentDBLib.LocationDataSet.tblLocationFacilityContentRow In MyLocationDataSet.tblLocationFacilityContent.Select("FacilityTypeID=" & FacilityType.FacilityTypeID & " AND idx=" & idx & " AND LanguageCode=" & LanguageCode)
            If aRow.FacilityTypeID = FacilityType.FacilityTypeID And aRow.idx = idx And aRow.LanguageCode = LanguageCode And aRow.LocationCode = LocationCode Then
                Return New LocationFacilityContent(aRow)
            End If
        Next
        Return Nothing
    End Function
    Private Function GetNextOrderIndex(ByVal FacilityType As FacilityType, ByVal LanguageCode As LanguageCode) As Short
        ' Starting at 0 makes the first index 1; existing idx values 1, 2 and 5 give 6.
        Dim maxIdx As Integer = 0
        For Each aRow As WebContentDBLib.LocationDataSet.tblLocationFacilityContentRow In MyLocationDataSet.tblLocationFacilityContent.Select( _
            "LocationCode='" & LocationCode & "' AND FacilityTypeID=" & FacilityType.FacilityTypeID & " AND LanguageCode=" & LanguageCode, "idx")
            If aRow.FacilityTypeID = FacilityType.FacilityTypeID And aRow.LanguageCode = LanguageCode And aRow.LocationCode = LocationCode Then
                If aRow.idx >= maxIdx Then
                    maxIdx = aRow.idx
                End If
            End If
        Next
        ' The result is computed as an Integer and returned as a Short.
        Return maxIdx + 1
    End Function
    Public Function GetAllFacilityContents(ByVal LanguageCode As LanguageCode) As DataView
        Dim aDataView As New DataView(MyLocationDataSet.tblLocationFacilityContent)
        aDataView.AllowDelete = False
        aDataView.AllowEdit = False
        aDataView.AllowNew = False
        aDataView.RowFilter = "LocationCode='" & LocationCode & "' AND LanguageCode=" & LanguageCode
        ' Sorted by facility type, then by idx, so each type's entries appear in the order
        ' GetNextOrderIndex assigned.
        aDataView.Sort = "FacilityTypeID, Idx"
        Return aDataView
    End Function
    Public Function GetAllFacilityContents(ByVal FacilityTypeID As LocationFacilityType, ByVal LanguageCode As LanguageCode) As DataView
        Dim aDataView As New DataView(MyLocationDataSet.tblLocationFacilityContent)
        aDataView.AllowDelete = False
        aDataView.AllowEdit = False
        aDataView.AllowNew = False
        aDataView.RowFilter = "LocationCode='" & LocationCode & "' AND FacilityTypeID=" & FacilityTypeID & " AND LanguageCode=" & LanguageCode
        aDataView.Sort = "Idx"
        Return aDataView
    End Function
    Private Function AddNewContentRow() As WebContentDBLib.LocationDataSet.tblLocationContentRow
        ' Creates a content row for the current language, location and domain and adds it to the
        ' table at once, with every text column empty, so the caller's single assignment is the
        ' only non-empty field. Unlike GetNewLocationContentObject, the meta fields are empty too.
        Dim aRow As WebContentDBLib.LocationDataSet.tblLocationContentRow = MyLocationDataSet.tblLocationContent.NewtblLocationContentRow
        aRow.AboutLocation = String.Empty
        aRow.Addr1 = String.Empty
        aRow.Addr2 = String.Empty
        aRow.Addr3 = String.Empty
        aRow.Header = String.Empty
        aRow.HeaderDescription = String.Empty
        aRow.LanguageCode = LanguageCode
        aRow.LocationCode = LocationCode
        aRow.DomainCode = DomainCode
        aRow.LocationName = String.Empty
        aRow.MetaContents = String.Empty
        aRow.MetaKeywords = String.Empty
        aRow.PageTitle = String.Empty
        MyLocationDataSet.tblLocationContent.Rows.Add(aRow)
        Return aRow
    End Function
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        ' Locations are ordered by LocationName in each one's current language, and a missing
        ' content row compares as the marker text. Any other object compares as equal (0).
        If TypeOf (obj) Is Location Then
            Dim aObj As Location = obj
            Return String.Compare(LocationName, aObj.LocationName)
        End If
        Return 0
    End Function
    Private ReadOnly Property MyLocationDataSet() As WebContentDBLib.LocationDataSet
        Get
            ' The dataset comes from the row's own table, so every lookup and insert here works on
            ' the dataset that holds _Row; the row must belong to a table inside a dataset.
            Return _Row.Table.DataSet
        End Get
    End Property
    Friend Function GetDataRow() As WebContentDBLib.LocationDataSet.tblLocationRow
        ' Returns the backing row itself, so any change made through it shows up in this object.
        Return _Row
    End Function
End Class
