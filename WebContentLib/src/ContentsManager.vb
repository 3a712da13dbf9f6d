' Serves localized site content, locations, products, prices, deposits and enquiries for one
' domain and language from typed DataSets. Content, location, corporate-governance,
' business-service and smart-office data are read from XML cache files. Each load first calls
' IsContentVersionUptoDate and, when that returns False, a refresh call. Product data comes from
' Globals.MyProducts, and prices are fetched city by city from MyWebService and merged into one
' in-memory ProductPriceDataSet. Price, tax, discount and deposit lookups read only rows that
' LoadPriceByCity has already merged, so a city's prices must be loaded before those lookups
' return real values.
Imports System.Web
Imports WebContentDBLib
Imports WebContentDBLib.ContentDataSet
Imports WebContentDBLib.LocationDataSet
Imports WebContentDBLib.CorporateGovDataSet
''' <summary>
''' One instance is bound to a single DomainCode fixed at construction and a LanguageCode that can
''' change later. Most public lookups filter their rows by those two values and wrap each match in a
''' domain object.
''' </summary>
Public Class ContentsManager
    Private _MyContents As ContentDataSet
    Private _MyLocations As LocationDataSet
    Private _MyCorpGovFiles As CorporateGovDataSet


    ''' <summary>
    ''' Loaded lazily and then kept for the life of this instance. The version check and any
    ''' RefreshCacheData call run only on the first access, before ReadXml, so later accesses never
    ''' re-check the cache file.
    ''' </summary>
    Friend ReadOnly Property MyContents() As ContentDataSet
        Get
            If _MyContents Is Nothing Then
                ' Both the check and the refresh take this instance's DomainCode, and
                ' CacheType.Contents selects which cache is checked.
                If IsContentVersionUptoDate(Me.DomainCode, CacheType.Contents) = False Then
                    RefreshCacheData(Me.DomainCode)
                End If
                _MyContents = New ContentDataSet
                _MyContents.ReadXml(ContentFilePath, XmlReadMode.ReadSchema)
            End If
            Return _MyContents
        End Get
    End Property
    ''' <summary>
    ''' Same lazy pattern as MyContents, but for location data. A refresh goes through
    ''' RefreshLocationCacheData rather than RefreshCacheData, and the data is read from
    ''' LocationContentFilePath.
    ''' </summary>
    Friend ReadOnly Property MyLocations() As LocationDataSet
        Get
            If _MyLocations Is Nothing Then
                If IsContentVersionUptoDate(Me.DomainCode, CacheType.Locations) = False Then
                    RefreshLocationCacheData(Me.DomainCode)
                End If
                _MyLocations = New LocationDataSet
                _MyLocations.ReadXml(LocationContentFilePath, XmlReadMode.ReadSchema)
            End If
            Return _MyLocations
        End Get
    End Property

    ''' <summary>
    ''' Same lazy pattern again. Here the refresh uses the RefreshCacheData overload that takes the
    ''' CacheType first.
    ''' </summary>
    Friend ReadOnly Property MyCorpGovFiles() As CorporateGovDataSet
        Get
            If _MyCorpGovFiles Is Nothing Then
                If IsContentVersionUptoDate(Me.DomainCode, CacheType.CorporateGov) = False Then
                    RefreshCacheData(CacheType.CorporateGov, Me.DomainCode)
                End If
                _MyCorpGovFiles = New CorporateGovDataSet
                _MyCorpGovFiles.ReadXml(CorporateGovContentFilePath, XmlReadMode.ReadSchema)
            End If
            Return _MyCorpGovFiles
        End Get
    End Property
    ''' <summary>
    ''' The default language is ENG until the constructor or the setter replaces it. Changing it
    ''' later affects only lookups that read LanguageCode at call time; lists already cached in
    ''' fields keep the language they were built with.
    ''' </summary>
    Private _LanguageCode As LanguageCode = WebContentLib.LanguageCode.ENG
    Public Property LanguageCode() As LanguageCode
        Get
            Return _LanguageCode
        End Get
        Set(ByVal value As LanguageCode)
            _LanguageCode = value
        End Set
    End Property
    Private _DomainCode As Integer
    Friend ReadOnly Property DomainCode() As Integer
        Get
            Return _DomainCode
        End Get
    End Property

    Public ReadOnly Property FixMetaDataCount() As Integer
        Get
            Return Me.MyContents.tblMetaFixKeyword.Select("DomainCode=" & Me.DomainCode).Length
        End Get
    End Property

    ''' <summary> To create new Content Manager with Domain Code, Language and WebServiceURL </summary>
    ''' <param name="DomainCode">The Domain Code</param>
    ''' <param name="LanguageCode">The Language Code</param>
    ''' <param name="WebServiceURL">The URL of web service</param>
    Public Sub New(ByVal DomainCode As Integer, ByVal LanguageCode As LanguageCode, ByVal WebServiceURL As String, ByVal IsPreview As Boolean, Optional ByVal ProductVersionNo As Integer = 1)
        ' Only DomainCode and LanguageCode are stored on the instance. The other arguments are
        ' written onto Globals, where other code reading Globals sees them.
        _DomainCode = DomainCode
        _LanguageCode = LanguageCode
        Globals.WebServiceURL = WebServiceURL
        Globals.PreviewMode = IsPreview
        ' MapPath is called through HttpContext.Current, so construction needs a current web
        ' request. Outside one, HttpContext.Current is Nothing and this line throws a
        ' NullReferenceException.
        Globals.BaseCacheFilePath = HttpContext.Current.Server.MapPath("~/Contents/")
        Globals.ProductVersionNo = ProductVersionNo
    End Sub
#Region " Business Services "
    Private _MyBusinessServiceData As BusinessServiceDataSet
    ''' <summary>
    ''' Unlike MyContents, nothing is cached here. Each access repeats the version check and reads
    ''' the XML file again into a new DataSet.
    ''' </summary>
    Private ReadOnly Property MyBusinessServiceData() As BusinessServiceDataSet
        Get
            If IsContentVersionUptoDate(DomainCode, CacheType.BusinessService) = False Then
                RefreshCacheData(CacheType.BusinessService, DomainCode)
            End If
            _MyBusinessServiceData = New BusinessServiceDataSet
            _MyBusinessServiceData.ReadXml(BusinessServiceContentFilePath, XmlReadMode.ReadSchema)

            Return _MyBusinessServiceData
        End Get
    End Property

    Private _BusinessServices As ArrayList
    ''' <summary>
    ''' Rebuilt from the file on every access, so repeated reads in one request each cost a full XML
    ''' load. The list holds rows matching both the current LanguageCode and DomainCode, sorted by
    ''' BusinessServiceContent's own ordering.
    ''' </summary>
    Public ReadOnly Property BusinessServices() As ArrayList
        Get
            _BusinessServices = New ArrayList
            ' The enum is concatenated as its numeric value. For example, with DomainCode 4 the
            ' filter reads "LanguageCode=<number> AND DomainCode=4".
            Dim rows() As System.Data.DataRow = MyBusinessServiceData.tblBusinessServiceContent.Select("LanguageCode=" & LanguageCode & " AND DomainCode=" & DomainCode)
            For i As Integer = 0 To rows.Length - 1
                Dim row As BusinessServiceDataSet.tblBusinessServiceContentRow = rows(i)
                If row.DomainCode = DomainCode And row.LanguageCode = LanguageCode Then
                    _BusinessServices.Add(New BusinessServiceContent(row))
                End If

            Next
            _BusinessServices.Sort()
            Return _BusinessServices
        End Get
    End Property

#End Region


    Private _MyCityList As ArrayList
    ''' <summary>
    ''' Built once, on first access, with the LanguageCode current at that moment. It is then
    ''' returned unchanged, even if LanguageCode is set to another value later.
    ''' </summary>
    Public ReadOnly Property Cities() As ArrayList
        Get
            If _MyCityList Is Nothing Then LoadCityList()
            Return _MyCityList
        End Get
    End Property
    ''' <summary>
    ''' Matches the SEO name after trimming and upper-casing both sides, so " paris " and "PARIS"
    ''' find the same row. It returns a new City on every call, and Nothing when no row matches.
    ''' </summary>
    Public Function GetCity(ByVal SEOName As String) As City
        For Each Row As tblCityRow In MyLocations.tblCity.Rows
            If Row.SEOName.Trim.ToUpper = SEOName.Trim.ToUpper Then
                Return New City(Row, Me.LanguageCode, DomainCode)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Searches the cached Cities list rather than the table, so the returned City is the shared
    ''' cached instance and carries the cached language. The comparison is trimmed and
    ''' case-insensitive.
    ''' </summary>
    Public Function GetCityByCode(ByVal CityCode As String) As City
        For Each City As City In Me.Cities
            If City.CityCode.Trim.ToUpper = CityCode.Trim.ToUpper Then
                Return City
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes every tblCity row with no DomainCode filter; the domain is passed to each City
    ''' constructor instead. The list is sorted by City's own comparison.
    ''' </summary>
    Private Sub LoadCityList()
        _MyCityList = New ArrayList
        For Each Row As tblCityRow In MyLocations.tblCity.Rows
            _MyCityList.Add(New City(Row, Me.LanguageCode, DomainCode))
        Next
        _MyCityList.Sort()
    End Sub

    Private _MyCountryList As ArrayList
    ''' <summary>
    ''' Unlike Cities, the cached list is rebuilt when LanguageCode differs from the language of its
    ''' first Country. The list built for the previous language is discarded.
    ''' </summary>
    Public ReadOnly Property Countries() As ArrayList
        Get
            ' OrElse matters here: when the list is Nothing the index is never evaluated. The
            ' language check reads element 0, so it assumes the list is not empty once built.
            If _MyCountryList Is Nothing OrElse Me.LanguageCode <> DirectCast(_MyCountryList(0), Country).LanguageCode Then LoadCountryList()
            Return _MyCountryList
        End Get
    End Property
    Public Function GetCountry(ByVal SEOName As String) As Country
        For Each Row As tblCountryRow In MyLocations.tblCountry.Rows
            If Row.SEOName.Trim.ToUpper = SEOName.Trim.ToUpper Then
                Return New Country(Row, Me.LanguageCode, DomainCode)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetCountryByCode(ByVal CountryCode As String) As Country
        For Each Row As tblCountryRow In MyLocations.tblCountry.Rows
            If Row.CountryCode.Trim.ToUpper = CountryCode.Trim.ToUpper Then
                Return New Country(Row, Me.LanguageCode, DomainCode)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Like LoadCityList, it takes every tblCountry row with no domain filter and sorts the result.
    ''' </summary>
    Private Sub LoadCountryList()
        _MyCountryList = New ArrayList
        For Each Row As tblCountryRow In MyLocations.tblCountry.Rows
            _MyCountryList.Add(New Country(Row, Me.LanguageCode, DomainCode))
        Next
        _MyCountryList.Sort()
    End Sub

    Private _MyCorporateGovFileList As ArrayList
    ''' <summary>
    ''' The full sorted list of corporate-governance files, built once. GetCorporateGovFiles filters
    ''' it by content type.
    ''' </summary>
    Private ReadOnly Property MyCorporateGovFiles() As ArrayList
        Get
            If _MyCorporateGovFileList Is Nothing Then
                LoadCorporateGovFiles()
            End If
            Return _MyCorporateGovFileList
        End Get
    End Property
    Private Sub LoadCorporateGovFiles()
        _MyCorporateGovFileList = New ArrayList
        For Each CorpGovFile As tblCorporateGovFileRow In MyCorpGovFiles.tblCorporateGovFile.Rows
            _MyCorporateGovFileList.Add(New CorporateGovFile(CorpGovFile))
        Next
        _MyCorporateGovFileList.Sort()
    End Sub
    ''' <summary>
    ''' Returns a new list on each call holding only files of the requested type, in the sorted
    ''' order of the cached list. An unmatched type gives an empty list, never Nothing.
    ''' </summary>
    Public Function GetCorporateGovFiles(ByVal ContentType As CorpGovContentType) As ArrayList
        Dim FileList As New ArrayList
        For Each CorpGovFile As CorporateGovFile In MyCorporateGovFiles
            If CorpGovFile.CorpGovContentType = ContentType Then
                FileList.Add(CorpGovFile)
            End If
        Next
        Return FileList
    End Function

    ''' <summary>
    ''' Walks every location of every cached city and returns the name in the requested language,
    ''' which can differ from this instance's LanguageCode. It returns Nothing when no location code
    ''' matches after trimming and upper-casing.
    ''' </summary>
    Public Function GetLocationName(ByVal LocationCode As String, ByVal Lang As LanguageCode) As String
        For Each City As City In Me.Cities
            For Each Location As Location In City.Locations
                If Location.LocationCode.Trim.ToUpper = LocationCode.Trim.ToUpper Then
                    Return Location.GetLocationName(Lang)
                End If
            Next
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Same walk as GetLocationName, but matching the trimmed, case-insensitive SEO name. It
    ''' returns the shared Location instance from the cached city list.
    ''' </summary>
    Public Function GetLocation(ByVal SEOName As String) As Location
        For Each City As City In Me.Cities
            For Each Location As Location In City.Locations
                If Location.SEOName.Trim.ToUpper = SEOName.Trim.ToUpper Then
                    Return Location
                End If
            Next
        Next
        Return Nothing
    End Function

    Public Function GetLocationByCode(ByVal LocationCode As String) As Location
        For Each City As City In Me.Cities
            For Each Location As Location In City.Locations
                ' This comparison is exact and case-sensitive, unlike the trimmed upper-case match
                ' in GetLocationName. "abc1" therefore does not find "ABC1" here.
                If Location.LocationCode = LocationCode Then
                    Return Location
                End If
            Next
        Next
        Return Nothing
    End Function

    Private _MyLocationList As ArrayList
    ''' <summary>
    ''' A flat, sorted list of all locations across the cached cities, built once. It holds the same
    ''' Location instances that the cities hold.
    ''' </summary>
    Public ReadOnly Property Locations() As ArrayList
        Get
            If _MyLocationList Is Nothing Then LoadLocationList()
            Return _MyLocationList
        End Get
    End Property
    ''' <summary>
    ''' Goes through Me.Cities, so building this list also builds the city list if it has not been
    ''' built yet.
    ''' </summary>
    Private Sub LoadLocationList()
        _MyLocationList = New ArrayList
        For Each City As City In Me.Cities
            For Each Location As Location In City.Locations
                _MyLocationList.Add(Location)
            Next
        Next
        _MyLocationList.Sort()
    End Sub

    ''' <summary>
    ''' Looks up the language row by the enum's integer value. The row's Active flag is ignored
    ''' here, unlike OtherLanguageList.
    ''' </summary>
    Public Function GetLanguage(ByVal LanguageCode As WebContentLib.LanguageCode) As Language
        For Each row As tblLanguageRow In MyContents.tblLanguage.Rows
            If row.LanguageCode = CInt(LanguageCode) Then
                Return New Language(row)
            End If
        Next
        Return Nothing
    End Function

    Private _Langlist As ArrayList
    ''' <summary>
    ''' Returns the active languages other than DefaultLang, in table order and unsorted. A new list
    ''' is built on each call.
    ''' </summary>
    Public Function OtherLanguageList(ByVal DefaultLang As LanguageCode) As ArrayList
        Dim Langlist As New ArrayList

        For Each row As tblLanguageRow In MyContents.tblLanguage.Rows
            If row.Active And row.LanguageCode <> CInt(DefaultLang) Then
                Langlist.Add(New Language(row))
            End If

        Next

        Return Langlist

    End Function

    ''' <summary>
    ''' Returns only the first row matching module, item, current language and domain. The content
    ''' is trimmed and has every carriage return and line feed removed. For example,
    ''' "&lt;p&gt;A&lt;/p&gt;\r\n&lt;p&gt;B&lt;/p&gt;" becomes
    ''' "&lt;p&gt;A&lt;/p&gt;&lt;p&gt;B&lt;/p&gt;".
    ''' </summary>
    Public Function GetContent(ByVal ModuleID As Integer, ByVal ModuleItemID As Integer) As String
        Dim MyTable As tblModuleContentDataTable = MyContents.tblModuleContent
        Dim Content As String
        Dim Row As tblModuleContentRow
        Dim Rows() As System.Data.DataRow = MyTable.Select("ModuleID=" & ModuleID & " AND " & _
        "ModuleItemID=" & ModuleItemID & _
        " AND LanguageCode=" & LanguageCode & _
        " AND DomainCode=" & DomainCode)
        For i As Integer = 0 To Rows.Length - 1
            Row = Rows(i)
            Content = Row.Content.Trim
            ' The pattern includes the slash characters literally. Removal of ordinary line breaks
            ' is done by the two single-character replacements below, which between them strip all
            ' CR and LF characters.
            Content = System.Text.RegularExpressions.Regex.Replace(Content, "/\n\r|\r\n/", String.Empty)
            Content = System.Text.RegularExpressions.Regex.Replace(Content, "\r", String.Empty)
            Content = System.Text.RegularExpressions.Regex.Replace(Content, "\n", String.Empty)
            Return Content
        Next
        ' When no row matches, the result is a visible placeholder instead of Nothing. For module
        ' 5 and item 12 it is "=Module:5|Item:12=".
        Return "=Module:" & ModuleID & "|Item:" & ModuleItemID & "="
    End Function
    ''' <summary>
    ''' Same as the overload above, but the language comes from the argument instead of the
    ''' instance. The domain still comes from the instance.
    ''' </summary>
    Public Function GetContent(ByVal ModuleID As Integer, ByVal ModuleItemID As Integer, ByVal Lang As WebContentLib.LanguageCode) As String
        Dim MyTable As tblModuleContentDataTable = MyContents.tblModuleContent
        Dim Content As String
        Dim Row As tblModuleContentRow
        Dim Rows() As System.Data.DataRow = MyTable.Select("ModuleID=" & ModuleID & " AND " & _
        "ModuleItemID=" & ModuleItemID & _
        " AND LanguageCode=" & Lang & _
        " AND DomainCode=" & DomainCode)
        For i As Integer = 0 To Rows.Length - 1
            Row = Rows(i)
            Content = Row.Content.Trim
            Content = System.Text.RegularExpressions.Regex.Replace(Content, "/\n\r|\r\n/", String.Empty)
            Content = System.Text.RegularExpressions.Regex.Replace(Content, "\r", String.Empty)
            Content = System.Text.RegularExpressions.Regex.Replace(Content, "\n", String.Empty)
            Return Content
        Next
        Return "=Module:" & ModuleID & "|Item:" & ModuleItemID & "="
    End Function
    ''' <summary>
    ''' Matches on PageID alone, with no domain or language filter on the row. The language and
    ''' domain are handed to BasePage. It returns Nothing if no page has that ID.
    ''' </summary>
    Public Function GetPage(ByVal PageID As Integer) As BasePage
        For Each Row As tblPageRow In Me.MyContents.tblPage.Rows
            If Row.PageID = PageID Then Return New BasePage(Row, Me.LanguageCode, DomainCode)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a PageContent for every page-content row of this domain and current language, in
    ''' table order.
    ''' </summary>
    Public Function GetAllPageByDomain() As ArrayList
        Dim PageList As New ArrayList
        For Each Row As tblPageContentRow In MyContents.tblPageContent.Rows
            If Row.DomainCode = DomainCode AndAlso Row.LanguageCode = Me.LanguageCode Then
                PageList.Add(New PageContent(Row))
            End If
        Next
        Return PageList
    End Function

    ''' <summary>
    ''' Same filter as GetAllPageByDomain, but rows whose FooterDescription is null or empty are
    ''' skipped. The null check comes first because reading a null typed column throws.
    ''' </summary>
    Public Function GetAllFooterPage() As ArrayList
        Dim PageList As New ArrayList
        For Each Row As tblPageContentRow In MyContents.tblPageContent.Rows
            If Row.DomainCode = DomainCode AndAlso Row.LanguageCode = Me.LanguageCode Then
                If Not Row.IsFooterDescriptionNull Then
                    If Not String.IsNullOrEmpty(Row.FooterDescription) Then
                        PageList.Add(New PageContent(Row))
                    End If
                End If
            End If
        Next
        Return PageList
    End Function

    Private _Products As ProductDataSet
    ''' <summary>
    ''' Fetched once from Globals.MyProducts for this domain, then kept for this instance.
    ''' GetProductType and GetProduct read through it.
    ''' </summary>
    Private ReadOnly Property ProductData() As ProductDataSet
        Get
            If _Products Is Nothing Then
                _Products = Globals.MyProducts(DomainCode)
            End If
            Return _Products
        End Get
    End Property
    Private _MyPriceDataSet As ProductPriceDataSet
    ''' <summary>
    ''' Starts as an empty DataSet. Rows appear in it only through LoadPriceByCity, and they
    ''' accumulate there for the life of the instance.
    ''' </summary>
    Private ReadOnly Property MyPriceDataSet() As ProductPriceDataSet
        Get
            If _MyPriceDataSet Is Nothing Then
                _MyPriceDataSet = New ProductPriceDataSet
            End If
            Return _MyPriceDataSet
        End Get
    End Property
    ''' <summary>
    ''' City codes whose prices have already been merged. LoadPriceByCity checks it so each city is
    ''' fetched from the web service at most once per instance.
    ''' </summary>
    Dim _CityList As New ArrayList
    Private ReadOnly Property CityPriceListLoaded() As ArrayList
        Get
            Return _CityList
        End Get
    End Property

    ''' <summary>
    ''' The loaded-city check uses CityCode only. A second call for the same city with a different
    ''' CurrencyCode returns without fetching, and the earlier prices stay in place.
    ''' </summary>
    Public Sub LoadPriceByCity(ByVal CityCode As String, ByVal CurrencyCode As String)
        If CityPriceListLoaded.Contains(CityCode) = False Then
            Dim PriceData As DataSet = MyWebService.GetPricingDataSet(CityCode, CurrencyCode)
            ' Merge with preserveChanges True adds the fetched tables into the shared price
            ' DataSet. AcceptChanges then marks all rows as unchanged.
            MyPriceDataSet.Merge(PriceData, True)
            MyPriceDataSet.AcceptChanges()
            ' The city is recorded only after the merge succeeds. If the web service call or the
            ' merge throws, a later call will try again.
            CityPriceListLoaded.Add(CityCode)
        End If
    End Sub

    ''' <summary>
    ''' The only price lookup that loads the city's prices itself. GetTaxAmount, GetDiscountPrice,
    ''' the deposit methods and GetExchangeRate read only what is already merged, so they are
    ''' normally called after this method for the same location.
    ''' </summary>
    Public Function GetLocationPrice(ByVal Location As Location, ByVal ProductType As ProductType) As String
        LoadPriceByCity(Location.City.CityCode, Location.City.CurrencyCode)
        Dim Prices() As DataRow = MyPriceDataSet.tblProductPrice.Select("LocationCode='" & Location.LocationCode & "'")
        For i As Integer = 0 To Prices.Length - 1
            Dim Row As ProductPriceDataSet.tblProductPriceRow = Prices(i)
            ' The first row whose location matches and whose ItemID maps to the requested product
            ' type wins. The Select narrows by exact code, and this test then repeats it trimmed
            ' and case-insensitive.
            If Row.LocationCode.Trim.ToUpper = Location.LocationCode.Trim.ToUpper AndAlso _
            Not Row.IsItemIDNull AndAlso _
                GetProductType(Row.ItemID) = ProductType Then

                Return GetPriceDesc(Row, False)
            End If
        Next
        ' Returned when no price row matches, so callers receive a display string rather than
        ' Nothing.
        Return "--"
    End Function

    ''' <summary>
    ''' Returns "0" when prices for the location are not loaded or no row matches. Each matching row
    ''' sets the amount from its percentage TaxRate and then adds its ServiceTaxRate part.
    ''' </summary>
    Public Function GetTaxAmount(ByVal LocationCode As String, ByVal Price As Decimal, ByVal ProductType As ProductType) As String
        Dim TaxAmount As Decimal = 0
        Dim Prices As DataRow() = MyPriceDataSet.tblProductPrice.Select("LocationCode='" & LocationCode & "'")

        For i As Integer = 0 To Prices.Length - 1
            Dim Row As ProductPriceDataSet.tblProductPriceRow = Prices(i)
            If Row.LocationCode = LocationCode AndAlso _
            Not Row.IsItemIDNull AndAlso _
                GetProductType(Row.ItemID) = ProductType Then
                If Not Row.IsTaxRateNull Then
                    ' TaxRate is a percentage. A price of 200 at TaxRate 5 gives 200 * 5 / 100 =
                    ' 10.
                    TaxAmount = (Price * Row.TaxRate) / 100
                End If
                If Not Row.IsServiceTaxRateNull Then
                    ' ServiceTaxRate is applied as a plain multiplier, not divided by 100, and
                    ' rounded to whole units. Decimal.Round uses banker's rounding, so 2.5 becomes
                    ' 2. A price of 200 at 0.1 adds 20, so the example above gives 30.
                    TaxAmount = TaxAmount + Decimal.Round(Price * Row.ServiceTaxRate, 0)
                End If
            End If
        Next
        ' The format drops trailing zeros: 30 gives "30" and 12.50 gives "12.5".
        Return Format(Decimal.Round(TaxAmount, 2), "#0.##")
    End Function

    ''' <summary>
    ''' When TaskTimerOffset is null, the value comes from GetPriceDesc with the discount applied.
    ''' Otherwise it is Price times TaskTimerOffset rounded to whole units. It returns "---" when no
    ''' row matches, including when the city's prices were never loaded.
    ''' </summary>
    Public Function GetDiscountPrice(ByVal LocationCode As String, ByVal ProductType As ProductType) As String
        Dim Prices() As DataRow = MyPriceDataSet.tblProductPrice.Select("LocationCode='" & LocationCode & "'")

        For i As Integer = 0 To Prices.Length - 1
            Dim Row As ProductPriceDataSet.tblProductPriceRow = Prices(i)
            If Row.LocationCode = LocationCode AndAlso _
            Not Row.IsItemIDNull AndAlso _
            ProductType = GetProductType(Row.ItemID) Then
                If Row.IsTaskTimerOffsetNull Then
                    Return GetPriceDesc(Row, True)
                Else
                    ' The Decimal is converted to the String return type implicitly. A Price of
                    ' 100 with an offset of 0.85 gives "85".
                    Return Decimal.Round(Row.TaskTimerOffset * Row.Price, 0)
                End If
            End If
        Next
        Return "---"
    End Function

    <System.ComponentModel.Browsable(False)> _
    Private Function GetProductType(ByVal ItemID As String) As ProductType
        For Each Row As ProductDataSet.tblVirtualProductRow In ProductData.tblVirtualProduct.Rows
            If Not Row.IsItemIDNull AndAlso Row.ItemID = ItemID Then
                Return CType(Row.ProductCode, ProductType)
            End If
        Next

    End Function

    ''' <summary>
    ''' Returns the first loaded price row for the location and product type, with the location
    ''' compared trimmed and case-insensitive, or Nothing if none matches.
    ''' </summary>
    Private Function GetPriceDataRow(ByVal LocationCode As String, ByVal ProductType As ProductType) As ProductPriceDataSet.tblProductPriceRow
        For Each Row As ProductPriceDataSet.tblProductPriceRow In Me.MyPriceDataSet.tblProductPrice.Rows
            If Row.LocationCode.Trim.ToUpper = LocationCode.Trim.ToUpper AndAlso _
            Not Row.IsItemIDNull AndAlso _
            Me.GetProductType(Row.ItemID.Trim.ToUpper) = ProductType Then
                Return Row
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' A null or non-positive Price always gives "--". With ApplyDis set, a null DiscountRate gives
    ''' "0" and otherwise DiscountRate * Price. For example, a DiscountRate of 0.9 on 1500 formats
    ''' as "1,350". Without ApplyDis the plain price is formatted, so 1234.5 gives "1,234.5".
    ''' </summary>
    Private Function GetPriceDesc(ByVal PriceRow As ProductPriceDataSet.tblProductPriceRow, ByVal ApplyDis As Boolean) As String
        If Not PriceRow.IsPriceNull AndAlso PriceRow.Price > 0 Then
            If ApplyDis Then
                If PriceRow.IsDiscountRateNull Then
                    Return "0"

                Else
                    Return Format((CDec(PriceRow.DiscountRate) * PriceRow.Price), "#,##0.##")
                End If
            Else
                Return Format(PriceRow.Price, "#,##0.##")
            End If
        Else
            Return "--"
        End If
    End Function


    ''' <summary>
    ''' Finds the first custom deposit rule for the location's default site whose item maps to the
    ''' product type and whose deposit is not zero. It returns "---" if there is none or the rules
    ''' were never loaded.
    ''' </summary>
    Public Function GetCustomDeposit(ByVal Location As WebContentLib.Location, ByVal ProductType As ProductType) As String
        Dim Deposits() As DataRow = MyPriceDataSet.tblSiteCustomDepositRule.Select("SiteID='" & Location.DefaultSiteID & "'")
        For i As Integer = 0 To Deposits.Length - 1
            Dim Row As ProductPriceDataSet.tblSiteCustomDepositRuleRow = Deposits(i)
            If Row.SiteID = Location.DefaultSiteID AndAlso _
            ProductType = GetProductType(Row.ItemID) AndAlso _
            Row.Deposit <> 0 Then

                Return Format(Row.Deposit, "#,##0.##")
            End If
        Next
        Return "---"
    End Function

    ''' <summary>
    ''' Same rule search as GetCustomDeposit, with the deposit multiplied by GetExchangeRate. For
    ''' example, a deposit of 1000 at rate 0.27 gives "270", and any currency other than "USD" gives
    ''' a rate of 1.
    ''' </summary>
    Public Function GetCustomDepositUSD(ByVal Location As WebContentLib.Location, ByVal ProductType As ProductType, ByVal CurrencyCode As String) As String
        Dim rate As Decimal
        rate = GetExchangeRate(Location, CurrencyCode)
        Dim Deposits() As DataRow = MyPriceDataSet.tblSiteCustomDepositRule.Select("SiteID='" & Location.DefaultSiteID & "'")
        For i As Integer = 0 To Deposits.Length - 1
            Dim Row As ProductPriceDataSet.tblSiteCustomDepositRuleRow = Deposits(i)
            If Row.SiteID = Location.DefaultSiteID AndAlso _
            ProductType = GetProductType(Row.ItemID) AndAlso _
            Row.Deposit <> 0 Then

                Return Format(Row.Deposit * rate, "#,##0.##")
            End If
        Next
        Return "---"
    End Function

    ''' <summary>
    ''' Like GetCustomDeposit, but it reads the default deposit rules and ignores product type. The
    ''' first non-zero deposit for the site wins.
    ''' </summary>
    Public Function GetDefaultDeposit(ByVal Location As WebContentLib.Location) As String
        Dim Deposits() As DataRow = MyPriceDataSet.tblSiteDefaultDepositRule.Select("SiteID='" & Location.DefaultSiteID & "'")
        For i As Integer = 0 To Deposits.Length - 1
            Dim Row As ProductPriceDataSet.tblSiteDefaultDepositRuleRow = Deposits(i)
            If Row.SiteID = Location.DefaultSiteID AndAlso _
            Row.Deposit <> 0 Then

                Return Format(Row.Deposit, "#,##0.##")
            End If
        Next
        Return "---"
    End Function

    ''' <summary>
    ''' The default deposit multiplied by the same exchange rate that GetCustomDepositUSD uses.
    ''' </summary>
    Public Function GetDefaultDepositUSD(ByVal Location As WebContentLib.Location, ByVal CurrencyCode As String) As String
        Dim rate As Decimal = GetExchangeRate(Location, CurrencyCode)
        Dim Deposits() As DataRow = MyPriceDataSet.tblSiteDefaultDepositRule.Select("SiteID='" & Location.DefaultSiteID & "'")
        For i As Integer = 0 To Deposits.Length - 1
            Dim Row As ProductPriceDataSet.tblSiteDefaultDepositRuleRow = Deposits(i)
            If Row.SiteID = Location.DefaultSiteID AndAlso _
            Row.Deposit <> 0 Then

                Return Format(Row.Deposit * rate, "#,##0.##")
            End If
        Next
        Return "---"
    End Function

    ''' <summary>
    ''' Returns the ExchangeRate of the first loaded price row for the location that has one, but
    ''' only when CurrencyCode is exactly "USD". In every other case, including unloaded prices, it
    ''' returns 1, leaving amounts unchanged.
    ''' </summary>
    Private Function GetExchangeRate(ByVal location As WebContentLib.Location, ByVal CurrencyCode As String) As Decimal
        Dim Prices() As DataRow = MyPriceDataSet.tblProductPrice.Select("LocationCode='" & location.LocationCode & "'")
        For i As Integer = 0 To Prices.Length - 1
            Dim Row As ProductPriceDataSet.tblProductPriceRow = Prices(i)
            If Row.LocationCode = location.LocationCode AndAlso _
            Not Row.IsExchangeRateNull AndAlso _
            CurrencyCode = "USD" Then

                Return Row.ExchangeRate
            End If
        Next
        Return 1
    End Function
#Region " Smart Office "
    Private _MySmartOfficeData As SmartOfficeDataSet
    ''' <summary>
    ''' Like MyBusinessServiceData, this has no caching. Each access re-checks the version and
    ''' re-reads the XML file.
    ''' </summary>
    Private ReadOnly Property MySmartOfficeData() As SmartOfficeDataSet
        Get
            If IsContentVersionUptoDate(DomainCode, CacheType.SmartOffice) = False Then
                RefreshCacheData(CacheType.SmartOffice, DomainCode)
            End If
            _MySmartOfficeData = New SmartOfficeDataSet
            _MySmartOfficeData.ReadXml(SmartOfficeContentFilePath, XmlReadMode.ReadSchema)
            Return _MySmartOfficeData
        End Get
    End Property

    Private _SmartOfficelist As ArrayList
    ''' <summary>
    ''' Rebuilt on every access and sorted. It filters by LanguageCode only, so rows from every
    ''' domain in the file are included.
    ''' </summary>
    Public ReadOnly Property SmartOfficeProducts() As ArrayList
        Get
            _SmartOfficelist = New ArrayList
            Dim rows() As System.Data.DataRow = MySmartOfficeData.tblSmartOfficeContent.Select("LanguageCode=" & LanguageCode)
            For i As Integer = 0 To rows.Length - 1
                Dim row As SmartOfficeDataSet.tblSmartOfficeContentRow = rows(i)
                _SmartOfficelist.Add(New SmartOfficeProduct(row))
            Next
            _SmartOfficelist.Sort()
            Return _SmartOfficelist
        End Get
    End Property
#End Region

    Private _TabContentList As ArrayList
    ''' <summary>
    ''' Returns the tabs of the page that are marked ShowTab, for the current language and domain,
    ''' sorted. The filter string uses lower-case "and", which DataTable.Select accepts.
    ''' </summary>
    Public Function GetTabContentList(ByVal PageID As Integer) As ArrayList
        _TabContentList = New ArrayList
        Dim rows() As System.Data.DataRow = MyContents.tblTabContent.Select("LanguageCode=" & LanguageCode & " and DomainCode=" & DomainCode)
        For i As Integer = 0 To rows.Length - 1
            Dim row As ContentDataSet.tblTabContentRow = rows(i)
            If row.PageID = PageID AndAlso row.ShowTab Then _TabContentList.Add(New TabContent(row))
        Next
        _TabContentList.Sort()
        Return _TabContentList
    End Function

    ''' <summary>
    ''' Applies the same filter plus ContentIncluded, but unlike GetTabContentList the result is
    ''' left in table order. Both methods overwrite the shared _TabContentList field.
    ''' </summary>
    Public Function GetExpandTabContentList(ByVal PageID As Integer) As ArrayList
        _TabContentList = New ArrayList
        Dim rows() As System.Data.DataRow = MyContents.tblTabContent.Select("LanguageCode=" & LanguageCode & " and DomainCode=" & DomainCode)
        For i As Integer = 0 To rows.Length - 1
            Dim row As ContentDataSet.tblTabContentRow = rows(i)
            If row.PageID = PageID AndAlso row.ContentIncluded AndAlso row.ShowTab Then _TabContentList.Add(New TabContent(row))
        Next
        Return _TabContentList
    End Function

    Public Function GetFixMetaData(ByVal idx As Integer) As FixedMetaData
        Dim rows() As System.Data.DataRow = MyContents.tblMetaFixKeyword.Select("DomainCode=" & Me.DomainCode)
        Return New FixedMetaData(DirectCast(rows(idx), ContentDataSet.tblMetaFixKeywordRow))
    End Function

    Dim _FixMetaList As ArrayList
    ''' <summary>
    ''' The list is built on the first call for that call's domainCode and then returned as it is.
    ''' Later calls get the first list whatever domainCode they pass.
    ''' </summary>
    Public Function GetFixMetaDataList(ByVal domainCode As Integer) As ArrayList
        If _FixMetaList Is Nothing Then
            _FixMetaList = New ArrayList
            For Each row As ContentDataSet.tblMetaFixKeywordRow In MyContents.tblMetaFixKeyword.Rows
                If row.DomainCode = domainCode Then
                    _FixMetaList.Add(New FixedMetaData(row))
                End If
            Next
        End If
        Return _FixMetaList
    End Function

    Private _NewsList As ArrayList = Nothing
    ''' <summary>
    ''' Returns news rows for the current language, with no domain filter, unsorted, and rebuilt on
    ''' each call.
    ''' </summary>
    Public Function GetNewsDataList() As ArrayList
        _NewsList = New ArrayList
        For Each row As ContentDataSet.tblNewsRow In MyContents.tblNews.Rows
            If row.LanguageCode = LanguageCode Then
                _NewsList.Add(New News(row))
            End If
        Next
        Return _NewsList
    End Function

    ''' <summary>
    ''' Builds one enquiry row with EnquiryTypeID 1 and an empty CityCode and sends it through
    ''' SaveEnquiryWithEmail with the recipient. Exceptions from the web service call are not caught
    ''' here.
    ''' </summary>
    Public Sub AddContactUs(ByVal Title As String, ByVal Firstname As String, ByVal Lastname As String, ByVal Email As String, ByVal PhoneNo As String, ByVal CompanyName As String, ByVal ClientCountry As String, ByVal ClientCity As String, ByVal PostCode As String, ByVal Contactmethod As ContactMethod, ByVal Comment As String, ByVal Recepient As String)
        Dim MyDataset As New EnquiryDataSet
        ' Called on the new DataSet before any row is created, so the row created below is made
        ' after whatever SetAutoNumberIDs sets on it.
        SetAutoNumberIDs(MyDataset)
        Dim EpEnquiry As EnquiryDataSet.tblEnquiryRow
        EpEnquiry = MyDataset.tblEnquiry.NewtblEnquiryRow
        EpEnquiry.CompanyName = CompanyName
        EpEnquiry.CityCode = ""
        EpEnquiry.ClientCountry = ClientCountry
        EpEnquiry.ClientCity = ClientCity
        EpEnquiry.PostCode = PostCode
        EpEnquiry.Comments = Comment
        EpEnquiry.ContactMethod = Contactmethod
        EpEnquiry.DateCreated = Now
        EpEnquiry.DomainCode = DomainCode
        EpEnquiry.Email = Email
        EpEnquiry.EnquiryTypeID = 1
        EpEnquiry.Firstname = Firstname
        EpEnquiry.LanguageCode = Me.LanguageCode
        EpEnquiry.Lastname = Lastname
        EpEnquiry.PhoneNo = PhoneNo
        EpEnquiry.Title = Title
        MyDataset.tblEnquiry.Rows.Add(EpEnquiry)
        ' The DataSet returned by the service is merged into a fresh local EnquiryDataSet, which
        ' goes out of scope when the method ends.
        Dim CompleteDataset As DataSet = MyWebService.SaveEnquiryWithEmail(MyDataset, Recepient)
        MyDataset = Nothing
        MyDataset = New EnquiryDataSet
        MyDataset.Merge(CompleteDataset)
        MyDataset.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Identical to the overload above, except that LocationCode is also stored on the enquiry row.
    ''' </summary>
    Public Sub AddContactUs(ByVal Title As String, ByVal Firstname As String, ByVal Lastname As String, ByVal Email As String, ByVal PhoneNo As String, ByVal CompanyName As String, ByVal ClientCountry As String, ByVal ClientCity As String, ByVal PostCode As String, ByVal Contactmethod As ContactMethod, ByVal Comment As String, ByVal Recepient As String, ByVal LocationCode As String)
        Dim MyDataset As New EnquiryDataSet
        SetAutoNumberIDs(MyDataset)
        Dim EpEnquiry As EnquiryDataSet.tblEnquiryRow
        EpEnquiry = MyDataset.tblEnquiry.NewtblEnquiryRow
        EpEnquiry.CompanyName = CompanyName
        EpEnquiry.CityCode = ""
        EpEnquiry.ClientCountry = ClientCountry
        EpEnquiry.ClientCity = ClientCity
        EpEnquiry.PostCode = PostCode
        EpEnquiry.Comments = Comment
        EpEnquiry.ContactMethod = Contactmethod
        EpEnquiry.DateCreated = Now
        EpEnquiry.DomainCode = DomainCode
        EpEnquiry.Email = Email
        EpEnquiry.EnquiryTypeID = 1
        EpEnquiry.Firstname = Firstname
        EpEnquiry.LanguageCode = Me.LanguageCode
        EpEnquiry.Lastname = Lastname
        EpEnquiry.PhoneNo = PhoneNo
        EpEnquiry.Title = Title
        EpEnquiry.LocationCode = LocationCode
        MyDataset.tblEnquiry.Rows.Add(EpEnquiry)
        Dim CompleteDataset As DataSet = MyWebService.SaveEnquiryWithEmail(MyDataset, Recepient)
        MyDataset = Nothing
        MyDataset = New EnquiryDataSet
        MyDataset.Merge(CompleteDataset)
        MyDataset.AcceptChanges()
    End Sub



    ''' <summary>
    ''' Saves an enquiry with EnquiryTypeID 3 and a linked book-tour row in one SaveEnquiry call.
    ''' The notification email is then sent as a separate call. Unlike AddContactUs, the CityCode
    ''' comes from the tour location's city.
    ''' </summary>
    Public Sub AddBookTour(ByVal Title As String, ByVal Firstname As String, ByVal Lastname As String, ByVal Email As String, ByVal PhoneNo As String, ByVal CompanyName As String, ByVal ClientCountry As String, ByVal ClientCity As String, ByVal PostCode As String, ByVal Contactmethod As ContactMethod, ByVal Comment As String, ByVal LocationToTour As Location, ByVal TourDateTime As DateTime, ByVal Recepient As String)
        Dim MyDataset As New EnquiryDataSet
        SetAutoNumberIDs(MyDataset)
        Dim EpEnquiry As EnquiryDataSet.tblEnquiryRow
        EpEnquiry = MyDataset.tblEnquiry.NewtblEnquiryRow
        EpEnquiry.CityCode = LocationToTour.City.CityCode
        EpEnquiry.Comments = Comment
        EpEnquiry.CompanyName = CompanyName
        EpEnquiry.ContactMethod = Contactmethod
        EpEnquiry.DateCreated = Now
        EpEnquiry.DomainCode = DomainCode
        EpEnquiry.Email = Email
        EpEnquiry.EnquiryTypeID = 3
        EpEnquiry.Firstname = Firstname
        EpEnquiry.LanguageCode = Me.LanguageCode
        EpEnquiry.Lastname = Lastname
        EpEnquiry.PhoneNo = PhoneNo
        EpEnquiry.Title = Title
        EpEnquiry.ClientCountry = ClientCountry
        EpEnquiry.ClientCity = ClientCity
        EpEnquiry.PostCode = PostCode
        MyDataset.tblEnquiry.Rows.Add(EpEnquiry)
        Dim EpBookTour As EnquiryDataSet.tblBookTourRow
        EpBookTour = MyDataset.tblBookTour.NewtblBookTourRow
        EpBookTour.LocationCode = LocationToTour.LocationCode
        ' RefNo is read only after SetAutoNumberIDs and the enquiry row's Rows.Add, so the tour
        ' row gets whatever value the enquiry row holds at that point.
        EpBookTour.RefNo = EpEnquiry.RefNo
        ' Builds a yyyyMMdd string. Month 3 and day 7 are padded to "03" and "07", so the parts
        ' join with no separators.
        EpBookTour.TourDate = TourDateTime.Year & Format(TourDateTime.Month, "00") & Format(TourDateTime.Day, "00")
        EpBookTour.TourHour = TourDateTime.Hour
        EpBookTour.TourMin = TourDateTime.Minute
        MyDataset.tblBookTour.Rows.Add(EpBookTour)
        ' Unlike AddContactUs, saving and emailing are separate service calls. An exception from
        ' this save propagates, and no email is attempted.
        Dim CompleteDataset As DataSet = MyWebService.SaveEnquiry(MyDataset)
        MyDataset = Nothing
        MyDataset = New EnquiryDataSet
        MyDataset.Merge(CompleteDataset)
        MyDataset.AcceptChanges()
        ' Only reading the ID and sending the email are guarded. An error there is logged through
        ' LogFunction.WriteErrLog and not rethrown, so the enquiry the save already handled is
        ' left as it is.
        Try
            With MyDataset.tblBookTour
                Dim I As Integer = .Rows.Count - 1
                If I >= 0 Then
                    ' Takes the first column of the last book-tour row in the returned data and
                    ' converts its text to Integer implicitly. Text that is not numeric throws
                    ' here and lands in the Catch.
                    Dim EnquiryID As Integer = .Rows(I)(0).ToString
                    MyWebService.SendEnquiryEmailTo(EnquiryID, Recepient)
                End If
            End With
        Catch ex As Exception
            LogFunction.WriteErrLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the first product-content row matching the product code and the current language, or
    ''' Nothing. The non-short-circuit And evaluates both comparisons.
    ''' </summary>
    Public Function GetProduct(ByVal ProductCode As ProductType) As Product
        For Each Row As ProductDataSet.tblVirtualProductContentRow In Me.ProductData.tblVirtualProductContent.Rows
            If Row.ProductCode = ProductCode And Row.LanguageCode = Me.LanguageCode Then
                Return New Product(Row)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as above, but for an explicit language instead of the instance's.
    ''' </summary>
    Public Function GetProduct(ByVal ProductCode As ProductType, ByVal lang As WebContentLib.LanguageCode) As Product
        For Each Row As ProductDataSet.tblVirtualProductContentRow In Me.ProductData.tblVirtualProductContent.Rows
            If Row.ProductCode = ProductCode And Row.LanguageCode = lang Then
                Return New Product(Row)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Every domain with non-empty FooterLinkText, across all domains and not only this one. The
    ''' null check comes first because reading a null typed column throws.
    ''' </summary>
    Public Function GetFooterDomainList() As ArrayList
        Dim DomainList As New ArrayList
        For Each Row As tblWebDomainRow In Me.MyContents.tblWebDomain.Rows
            If Not Row.IsFooterLinkTextNull AndAlso Row.FooterLinkText.Length > 0 Then
                DomainList.Add(New WebDomain(Row))
            End If
        Next
        Return DomainList
    End Function
    ''' <summary>
    ''' Wraps every tblWebDomain row, unfiltered and in table order.
    ''' </summary>
    Public Function GetDomainList() As ArrayList
        Dim DomainList As New ArrayList
        For Each Row As tblWebDomainRow In Me.MyContents.tblWebDomain.Rows
            DomainList.Add(New WebDomain(Row))
        Next
        Return DomainList
    End Function

    ''' <summary>
    ''' The parameter shadows the DomainCode property, so any domain can be asked for. The domain's
    ''' CountryCode goes through GetCountryByCode, which returns Nothing when that code has no
    ''' country row.
    ''' </summary>
    Public Function GetDefaultCountry(ByVal DomainCode As Integer) As Country
        For Each Row As tblWebDomainRow In Me.MyContents.tblWebDomain.Rows
            If Row.DomainCode = DomainCode Then
                Return GetCountryByCode(Row.CountryCode)
            End If
        Next
        Return Nothing
    End Function

#Region "Get Other Domain Footer Link"
    ''' <summary>
    ''' Matches footer-link rows by PageID only, with no domain or language filter, and sorts them
    ''' by PageFooterOnDomain's own ordering.
    ''' </summary>
    Public Function GetExternalDomainLinkList(ByVal PageID As Integer) As ArrayList
        Dim DomainLinkList As New ArrayList
        For Each Row As tblPageFooterOnDomainRow In MyContents.tblPageFooterOnDomain.Rows
            If Row.PageID = PageID Then
                DomainLinkList.Add(New PageFooterOnDomain(Row))
            End If
        Next
        DomainLinkList.Sort()
        Return DomainLinkList
    End Function
#End Region

    ''' <summary>
    ''' Country links for this domain in the current language, unsorted.
    ''' </summary>
    Public Function GetCountryLinkList() As ArrayList
        Dim localCountryLinkList As New ArrayList
        For Each row As tblCountryOnDomainRow In Me.MyLocations.tblCountryOnDomain.Rows
            If row.DomainCode = DomainCode AndAlso row.LanguageCode = LanguageCode Then
                localCountryLinkList.Add(New CountryOnDomain(row, Me.LanguageCode, DomainCode))
            End If
        Next
        Return localCountryLinkList
    End Function

    ''' <summary>
    ''' True when the country has a country-on-domain row for this instance's domain in the given
    ''' language. Select narrows by country first, and the loop checks domain and language.
    ''' </summary>
    Public Function IsLanguageExistInDomain(ByVal CountryCode As String, ByVal Lang As WebContentLib.LanguageCode) As Boolean
        Dim rows() As DataRow = Me.MyLocations.tblCountryOnDomain.Select("CountryCode='" & CountryCode & "'")
        For i As Integer = 0 To rows.Length - 1
            Dim row As LocationDataSet.tblCountryOnDomainRow = rows(i)
            If row.DomainCode = Me.DomainCode AndAlso _
            row.LanguageCode = Lang Then
                Return True
            End If
        Next

        Return False
    End Function

End Class
